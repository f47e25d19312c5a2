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

End Class
