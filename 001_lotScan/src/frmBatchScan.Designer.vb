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
End Class
