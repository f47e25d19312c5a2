<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmScan
    Inherits System.Windows.Forms.Form

    Friend WithEvents panelTop As System.Windows.Forms.Panel
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents picTop As System.Windows.Forms.PictureBox
    Friend WithEvents grpResult As System.Windows.Forms.GroupBox
    Friend WithEvents picScan As System.Windows.Forms.PictureBox
    Friend WithEvents btnStartScan As System.Windows.Forms.Button
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents btnSaveAs As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents grpSizeMode As System.Windows.Forms.GroupBox
    Friend WithEvents radStretchMode As System.Windows.Forms.RadioButton
    Friend WithEvents radNormalMode As System.Windows.Forms.RadioButton
    Friend WithEvents btnValidate As System.Windows.Forms.Button
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer


    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.panelTop = New System.Windows.Forms.Panel()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.picTop = New System.Windows.Forms.PictureBox()
        Me.grpResult = New System.Windows.Forms.GroupBox()
        Me.picScan = New System.Windows.Forms.PictureBox()
        Me.grpSizeMode = New System.Windows.Forms.GroupBox()
        Me.radStretchMode = New System.Windows.Forms.RadioButton()
        Me.radNormalMode = New System.Windows.Forms.RadioButton()
        Me.btnStartScan = New System.Windows.Forms.Button()
        Me.btnSaveAs = New System.Windows.Forms.Button()
        Me.btnValidate = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.StatusBar1 = New System.Windows.Forms.StatusBar()
        Me.panelTop.SuspendLayout()
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpResult.SuspendLayout()
        CType(Me.picScan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSizeMode.SuspendLayout()
        Me.SuspendLayout()
        '
        'panelTop
        '
        Me.panelTop.Controls.Add(Me.lblTitle)
        Me.panelTop.Controls.Add(Me.picTop)
        Me.panelTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.panelTop.Location = New System.Drawing.Point(0, 0)
        Me.panelTop.Name = "panelTop"
        Me.panelTop.Size = New System.Drawing.Size(560, 50)
        Me.panelTop.TabIndex = 0
        '
        'lblTitle
        '
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(50, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(510, 50)
        Me.lblTitle.Text = "Numérisation"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picTop
        '
        Me.picTop.Dock = System.Windows.Forms.DockStyle.Left
        Me.picTop.Location = New System.Drawing.Point(0, 0)
        Me.picTop.Name = "picTop"
        Me.picTop.Size = New System.Drawing.Size(50, 50)
        Me.picTop.TabStop = False
        '
        'grpResult
        '
        Me.grpResult.Controls.Add(Me.picScan)
        Me.grpResult.Location = New System.Drawing.Point(12, 60)
        Me.grpResult.Name = "grpResult"
        Me.grpResult.Size = New System.Drawing.Size(400, 340)
        Me.grpResult.TabIndex = 1
        Me.grpResult.TabStop = False
        Me.grpResult.Text = "Résultat"
        '
        'picScan
        '
        Me.picScan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picScan.Location = New System.Drawing.Point(3, 16)
        Me.picScan.Name = "picScan"
        Me.picScan.Size = New System.Drawing.Size(394, 321)
        Me.picScan.TabStop = False
        '
        'grpSizeMode
        '
        Me.grpSizeMode.Controls.Add(Me.radStretchMode)
        Me.grpSizeMode.Controls.Add(Me.radNormalMode)
        Me.grpSizeMode.Location = New System.Drawing.Point(420, 60)
        Me.grpSizeMode.Name = "grpSizeMode"
        Me.grpSizeMode.Size = New System.Drawing.Size(128, 75)
        Me.grpSizeMode.TabIndex = 2
        Me.grpSizeMode.TabStop = False
        Me.grpSizeMode.Text = "Affichage"
        '
        'radStretchMode
        '
        Me.radStretchMode.AutoSize = True
        Me.radStretchMode.Location = New System.Drawing.Point(10, 20)
        Me.radStretchMode.Name = "radStretchMode"
        Me.radStretchMode.TabIndex = 0
        Me.radStretchMode.Text = "Étirer"
        '
        'radNormalMode
        '
        Me.radNormalMode.AutoSize = True
        Me.radNormalMode.Location = New System.Drawing.Point(10, 45)
        Me.radNormalMode.Name = "radNormalMode"
        Me.radNormalMode.TabIndex = 1
        Me.radNormalMode.Text = "Normal"
        '
        'btnStartScan
        '
        Me.btnStartScan.Location = New System.Drawing.Point(420, 145)
        Me.btnStartScan.Name = "btnStartScan"
        Me.btnStartScan.Size = New System.Drawing.Size(128, 25)
        Me.btnStartScan.TabIndex = 3
        Me.btnStartScan.Text = "Numériser"
        '
        'btnSaveAs
        '
        Me.btnSaveAs.Location = New System.Drawing.Point(420, 176)
        Me.btnSaveAs.Name = "btnSaveAs"
        Me.btnSaveAs.Size = New System.Drawing.Size(128, 25)
        Me.btnSaveAs.TabIndex = 4
        Me.btnSaveAs.Text = "Enregistrer sous"
        '
        'btnValidate
        '
        Me.btnValidate.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnValidate.Location = New System.Drawing.Point(420, 344)
        Me.btnValidate.Name = "btnValidate"
        Me.btnValidate.Size = New System.Drawing.Size(128, 25)
        Me.btnValidate.TabIndex = 5
        Me.btnValidate.Text = "Valider"
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(420, 375)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(128, 25)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "Fermer"
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 410)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Size = New System.Drawing.Size(560, 22)
        Me.StatusBar1.TabIndex = 7
        '
        'frmScan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 432)
        Me.Controls.Add(Me.panelTop)
        Me.Controls.Add(Me.grpResult)
        Me.Controls.Add(Me.grpSizeMode)
        Me.Controls.Add(Me.btnStartScan)
        Me.Controls.Add(Me.btnSaveAs)
        Me.Controls.Add(Me.btnValidate)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.StatusBar1)
        Me.Name = "frmScan"
        Me.Text = "Numérisation"
        Me.panelTop.ResumeLayout(False)
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpResult.ResumeLayout(False)
        CType(Me.picScan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSizeMode.ResumeLayout(False)
        Me.grpSizeMode.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
