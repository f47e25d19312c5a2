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

End Class
