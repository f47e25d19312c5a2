<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFTPAccount
    Inherits albevanControls.frmModel

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents panelTop As System.Windows.Forms.Panel
    Friend WithEvents AlbevanHeader1 As albevanControls.albevanHeader
    Friend WithEvents panelFooter As System.Windows.Forms.Panel
    Friend WithEvents panelMain As System.Windows.Forms.Panel
    Friend WithEvents txtFtpTitle As System.Windows.Forms.TextBox
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents txtFTPPort As System.Windows.Forms.TextBox
    Friend WithEvents lblFTPPort As System.Windows.Forms.Label
    Friend WithEvents txtHost As System.Windows.Forms.TextBox
    Friend WithEvents lblHost As System.Windows.Forms.Label
    Friend WithEvents chkIsNeedAuthentication As System.Windows.Forms.CheckBox
    Friend WithEvents panelAuthentication As System.Windows.Forms.Panel
    Friend WithEvents txtFTpUserName As System.Windows.Forms.TextBox
    Friend WithEvents lblFTPUserName As System.Windows.Forms.Label
    Friend WithEvents txtFTPPassword As System.Windows.Forms.TextBox
    Friend WithEvents lblFTPPassword As System.Windows.Forms.Label
    Friend WithEvents chkIsNeedSSLConnexion As System.Windows.Forms.CheckBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.panelTop = New System.Windows.Forms.Panel()
        Me.AlbevanHeader1 = New albevanControls.albevanHeader()
        Me.panelFooter = New System.Windows.Forms.Panel()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.panelMain = New System.Windows.Forms.Panel()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.txtFtpTitle = New System.Windows.Forms.TextBox()
        Me.lblHost = New System.Windows.Forms.Label()
        Me.txtHost = New System.Windows.Forms.TextBox()
        Me.lblFTPPort = New System.Windows.Forms.Label()
        Me.txtFTPPort = New System.Windows.Forms.TextBox()
        Me.chkIsNeedSSLConnexion = New System.Windows.Forms.CheckBox()
        Me.chkIsNeedAuthentication = New System.Windows.Forms.CheckBox()
        Me.panelAuthentication = New System.Windows.Forms.Panel()
        Me.lblFTPUserName = New System.Windows.Forms.Label()
        Me.txtFTpUserName = New System.Windows.Forms.TextBox()
        Me.lblFTPPassword = New System.Windows.Forms.Label()
        Me.txtFTPPassword = New System.Windows.Forms.TextBox()
        Me.panelTop.SuspendLayout()
        Me.panelFooter.SuspendLayout()
        Me.panelMain.SuspendLayout()
        Me.panelAuthentication.SuspendLayout()
        Me.SuspendLayout()
        '
        'panelTop
        '
        Me.panelTop.Controls.Add(Me.AlbevanHeader1)
        Me.panelTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.panelTop.Location = New System.Drawing.Point(0, 0)
        Me.panelTop.Name = "panelTop"
        Me.panelTop.Size = New System.Drawing.Size(360, 50)
        Me.panelTop.TabIndex = 0
        '
        'AlbevanHeader1
        '
        Me.AlbevanHeader1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AlbevanHeader1.Location = New System.Drawing.Point(0, 0)
        Me.AlbevanHeader1.Name = "AlbevanHeader1"
        Me.AlbevanHeader1.Size = New System.Drawing.Size(360, 50)
        Me.AlbevanHeader1.TabIndex = 0
        Me.AlbevanHeader1.Text = "Compte FTP"
        '
        'panelFooter
        '
        Me.panelFooter.Controls.Add(Me.btnSave)
        Me.panelFooter.Controls.Add(Me.btnClose)
        Me.panelFooter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.panelFooter.Location = New System.Drawing.Point(0, 285)
        Me.panelFooter.Name = "panelFooter"
        Me.panelFooter.Size = New System.Drawing.Size(360, 45)
        Me.panelFooter.TabIndex = 2
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(186, 10)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(80, 25)
        Me.btnSave.TabIndex = 0
        Me.btnSave.Text = "Enregistrer"
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(272, 10)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(80, 25)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "Fermer"
        '
        'panelMain
        '
        Me.panelMain.Controls.Add(Me.lblTitle)
        Me.panelMain.Controls.Add(Me.txtFtpTitle)
        Me.panelMain.Controls.Add(Me.lblHost)
        Me.panelMain.Controls.Add(Me.txtHost)
        Me.panelMain.Controls.Add(Me.lblFTPPort)
        Me.panelMain.Controls.Add(Me.txtFTPPort)
        Me.panelMain.Controls.Add(Me.chkIsNeedSSLConnexion)
        Me.panelMain.Controls.Add(Me.chkIsNeedAuthentication)
        Me.panelMain.Controls.Add(Me.panelAuthentication)
        Me.panelMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelMain.Location = New System.Drawing.Point(0, 50)
        Me.panelMain.Name = "panelMain"
        Me.panelMain.Size = New System.Drawing.Size(360, 235)
        Me.panelMain.TabIndex = 1
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Location = New System.Drawing.Point(12, 15)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Text = "Titre :"
        '
        'txtFtpTitle
        '
        Me.txtFtpTitle.Location = New System.Drawing.Point(130, 12)
        Me.txtFtpTitle.Name = "txtFtpTitle"
        Me.txtFtpTitle.Size = New System.Drawing.Size(210, 20)
        Me.txtFtpTitle.TabIndex = 0
        '
        'lblHost
        '
        Me.lblHost.AutoSize = True
        Me.lblHost.Location = New System.Drawing.Point(12, 45)
        Me.lblHost.Name = "lblHost"
        Me.lblHost.Text = "Hôte :"
        '
        'txtHost
        '
        Me.txtHost.Location = New System.Drawing.Point(130, 42)
        Me.txtHost.Name = "txtHost"
        Me.txtHost.Size = New System.Drawing.Size(210, 20)
        Me.txtHost.TabIndex = 1
        '
        'lblFTPPort
        '
        Me.lblFTPPort.AutoSize = True
        Me.lblFTPPort.Location = New System.Drawing.Point(12, 75)
        Me.lblFTPPort.Name = "lblFTPPort"
        Me.lblFTPPort.Text = "Port :"
        '
        'txtFTPPort
        '
        Me.txtFTPPort.Location = New System.Drawing.Point(130, 72)
        Me.txtFTPPort.Name = "txtFTPPort"
        Me.txtFTPPort.Size = New System.Drawing.Size(60, 20)
        Me.txtFTPPort.TabIndex = 2
        '
        'chkIsNeedSSLConnexion
        '
        Me.chkIsNeedSSLConnexion.AutoSize = True
        Me.chkIsNeedSSLConnexion.Location = New System.Drawing.Point(15, 102)
        Me.chkIsNeedSSLConnexion.Name = "chkIsNeedSSLConnexion"
        Me.chkIsNeedSSLConnexion.TabIndex = 3
        Me.chkIsNeedSSLConnexion.Text = "Connexion SSL"
        '
        'chkIsNeedAuthentication
        '
        Me.chkIsNeedAuthentication.AutoSize = True
        Me.chkIsNeedAuthentication.Location = New System.Drawing.Point(15, 128)
        Me.chkIsNeedAuthentication.Name = "chkIsNeedAuthentication"
        Me.chkIsNeedAuthentication.TabIndex = 4
        Me.chkIsNeedAuthentication.Text = "Authentification requise"
        '
        'panelAuthentication
        '
        Me.panelAuthentication.Controls.Add(Me.lblFTPUserName)
        Me.panelAuthentication.Controls.Add(Me.txtFTpUserName)
        Me.panelAuthentication.Controls.Add(Me.lblFTPPassword)
        Me.panelAuthentication.Controls.Add(Me.txtFTPPassword)
        Me.panelAuthentication.Location = New System.Drawing.Point(0, 155)
        Me.panelAuthentication.Name = "panelAuthentication"
        Me.panelAuthentication.Size = New System.Drawing.Size(360, 70)
        Me.panelAuthentication.TabIndex = 5
        '
        'lblFTPUserName
        '
        Me.lblFTPUserName.AutoSize = True
        Me.lblFTPUserName.Location = New System.Drawing.Point(12, 8)
        Me.lblFTPUserName.Name = "lblFTPUserName"
        Me.lblFTPUserName.Text = "Utilisateur :"
        '
        'txtFTpUserName
        '
        Me.txtFTpUserName.Location = New System.Drawing.Point(130, 5)
        Me.txtFTpUserName.Name = "txtFTpUserName"
        Me.txtFTpUserName.Size = New System.Drawing.Size(210, 20)
        Me.txtFTpUserName.TabIndex = 0
        '
        'lblFTPPassword
        '
        Me.lblFTPPassword.AutoSize = True
        Me.lblFTPPassword.Location = New System.Drawing.Point(12, 38)
        Me.lblFTPPassword.Name = "lblFTPPassword"
        Me.lblFTPPassword.Text = "Mot de passe :"
        '
        'txtFTPPassword
        '
        Me.txtFTPPassword.Location = New System.Drawing.Point(130, 35)
        Me.txtFTPPassword.Name = "txtFTPPassword"
        Me.txtFTPPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtFTPPassword.Size = New System.Drawing.Size(210, 20)
        Me.txtFTPPassword.TabIndex = 1
        '
        'frmFTPAccount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(360, 330)
        Me.Controls.Add(Me.panelMain)
        Me.Controls.Add(Me.panelFooter)
        Me.Controls.Add(Me.panelTop)
        Me.Name = "frmFTPAccount"
        Me.Text = "Compte FTP"
        Me.panelTop.ResumeLayout(False)
        Me.panelFooter.ResumeLayout(False)
        Me.panelMain.ResumeLayout(False)
        Me.panelMain.PerformLayout()
        Me.panelAuthentication.ResumeLayout(False)
        Me.panelAuthentication.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
