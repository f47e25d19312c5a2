<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBatchScan
    Inherits System.Windows.Forms.Form

    Friend WithEvents PanelTop As System.Windows.Forms.Panel
    Friend WithEvents picTop As System.Windows.Forms.PictureBox
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents PanelFooter As System.Windows.Forms.Panel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents PanelMain As System.Windows.Forms.Panel
    Friend WithEvents grpScannedFile As System.Windows.Forms.GroupBox
    Friend WithEvents lsvList As System.Windows.Forms.ListView

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button1 As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelTop = New System.Windows.Forms.Panel()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.picTop = New System.Windows.Forms.PictureBox()
        Me.PanelMain = New System.Windows.Forms.Panel()
        Me.grpScannedFile = New System.Windows.Forms.GroupBox()
        Me.lsvList = New System.Windows.Forms.ListView()
        Me.PanelFooter = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.PanelTop.SuspendLayout()
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelMain.SuspendLayout()
        Me.grpScannedFile.SuspendLayout()
        Me.PanelFooter.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelTop
        '
        Me.PanelTop.Controls.Add(Me.lblTitle)
        Me.PanelTop.Controls.Add(Me.picTop)
        Me.PanelTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelTop.Location = New System.Drawing.Point(0, 0)
        Me.PanelTop.Name = "PanelTop"
        Me.PanelTop.Size = New System.Drawing.Size(480, 50)
        Me.PanelTop.TabIndex = 0
        '
        'lblTitle
        '
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(50, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(430, 50)
        Me.lblTitle.Text = "Numérisation par lot"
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
        'PanelMain
        '
        Me.PanelMain.Controls.Add(Me.grpScannedFile)
        Me.PanelMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelMain.Location = New System.Drawing.Point(0, 50)
        Me.PanelMain.Name = "PanelMain"
        Me.PanelMain.Padding = New System.Windows.Forms.Padding(8)
        Me.PanelMain.Size = New System.Drawing.Size(480, 265)
        Me.PanelMain.TabIndex = 1
        '
        'grpScannedFile
        '
        Me.grpScannedFile.Controls.Add(Me.lsvList)
        Me.grpScannedFile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpScannedFile.Location = New System.Drawing.Point(8, 8)
        Me.grpScannedFile.Name = "grpScannedFile"
        Me.grpScannedFile.Size = New System.Drawing.Size(464, 249)
        Me.grpScannedFile.TabIndex = 0
        Me.grpScannedFile.TabStop = False
        Me.grpScannedFile.Text = "Fichiers numérisés"
        '
        'lsvList
        '
        Me.lsvList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lsvList.Location = New System.Drawing.Point(3, 16)
        Me.lsvList.Name = "lsvList"
        Me.lsvList.Size = New System.Drawing.Size(458, 230)
        Me.lsvList.TabIndex = 0
        '
        'PanelFooter
        '
        Me.PanelFooter.Controls.Add(Me.Button1)
        Me.PanelFooter.Controls.Add(Me.btnClose)
        Me.PanelFooter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelFooter.Location = New System.Drawing.Point(0, 315)
        Me.PanelFooter.Name = "PanelFooter"
        Me.PanelFooter.Size = New System.Drawing.Size(480, 45)
        Me.PanelFooter.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(302, 10)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 25)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Numériser"
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(388, 10)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(80, 25)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "Fermer"
        '
        'frmBatchScan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(480, 360)
        Me.Controls.Add(Me.PanelMain)
        Me.Controls.Add(Me.PanelFooter)
        Me.Controls.Add(Me.PanelTop)
        Me.Name = "frmBatchScan"
        Me.Text = "Numérisation par lot"
        Me.PanelTop.ResumeLayout(False)
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelMain.ResumeLayout(False)
        Me.grpScannedFile.ResumeLayout(False)
        Me.PanelFooter.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
