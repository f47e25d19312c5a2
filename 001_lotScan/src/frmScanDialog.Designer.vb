<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmScanDialog
    Inherits ltfControls.frmModel

    Friend WithEvents panelTop As System.Windows.Forms.Panel
    Friend WithEvents panelFooter As System.Windows.Forms.Panel
    Friend WithEvents panelMain As System.Windows.Forms.Panel
    Friend WithEvents LtfScanControl1 As lotScan.ltfScanControl
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents LtfHeader1 As ltfControls.ltfHeader

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer


    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.panelTop = New System.Windows.Forms.Panel()
        Me.LtfHeader1 = New ltfControls.ltfHeader()
        Me.panelMain = New System.Windows.Forms.Panel()
        Me.LtfScanControl1 = New lotScan.ltfScanControl()
        Me.panelFooter = New System.Windows.Forms.Panel()
        Me.btnApply = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.panelTop.SuspendLayout()
        Me.panelMain.SuspendLayout()
        Me.panelFooter.SuspendLayout()
        Me.SuspendLayout()
        '
        'panelTop
        '
        Me.panelTop.Controls.Add(Me.LtfHeader1)
        Me.panelTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.panelTop.Location = New System.Drawing.Point(0, 0)
        Me.panelTop.Name = "panelTop"
        Me.panelTop.Size = New System.Drawing.Size(700, 50)
        Me.panelTop.TabIndex = 0
        '
        'LtfHeader1
        '
        Me.LtfHeader1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LtfHeader1.Location = New System.Drawing.Point(0, 0)
        Me.LtfHeader1.Name = "LtfHeader1"
        Me.LtfHeader1.Size = New System.Drawing.Size(700, 50)
        Me.LtfHeader1.TabIndex = 0
        Me.LtfHeader1.Text = "Numérisation de documents"
        '
        'panelMain
        '
        Me.panelMain.Controls.Add(Me.LtfScanControl1)
        Me.panelMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelMain.Location = New System.Drawing.Point(0, 50)
        Me.panelMain.Name = "panelMain"
        Me.panelMain.Size = New System.Drawing.Size(700, 425)
        Me.panelMain.TabIndex = 1
        '
        'LtfScanControl1
        '
        Me.LtfScanControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LtfScanControl1.Location = New System.Drawing.Point(0, 0)
        Me.LtfScanControl1.Name = "LtfScanControl1"
        Me.LtfScanControl1.Size = New System.Drawing.Size(700, 425)
        Me.LtfScanControl1.TabIndex = 0
        '
        'panelFooter
        '
        Me.panelFooter.Controls.Add(Me.btnApply)
        Me.panelFooter.Controls.Add(Me.btnCancel)
        Me.panelFooter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.panelFooter.Location = New System.Drawing.Point(0, 475)
        Me.panelFooter.Name = "panelFooter"
        Me.panelFooter.Size = New System.Drawing.Size(700, 45)
        Me.panelFooter.TabIndex = 2
        '
        'btnApply
        '
        Me.btnApply.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnApply.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnApply.Location = New System.Drawing.Point(526, 10)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(80, 25)
        Me.btnApply.TabIndex = 0
        Me.btnApply.Text = "Appliquer"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(612, 10)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 25)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Annuler"
        '
        'frmScanDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 520)
        Me.Controls.Add(Me.panelMain)
        Me.Controls.Add(Me.panelFooter)
        Me.Controls.Add(Me.panelTop)
        Me.Name = "frmScanDialog"
        Me.Text = "Numérisation"
        Me.panelTop.ResumeLayout(False)
        Me.panelMain.ResumeLayout(False)
        Me.panelFooter.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
