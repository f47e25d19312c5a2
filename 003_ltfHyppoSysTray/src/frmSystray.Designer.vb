<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSystray
    Inherits ltfControls.frmModel

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handler may update lbl and the
    ''' menu directly.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls' events.
    ''' </summary>
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents lbl As System.Windows.Forms.Label
    ''' <summary>
    ''' Tray menu holding the items declared below.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents StopAllServicesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenDocManagerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestartServiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ActivateReminderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem


    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.StopAllServicesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenDocManagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestartServiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActivateReminderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lbl = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Icon = Me.Icon
        Me.NotifyIcon1.Text = "ltfHyppoSysTray"
        Me.NotifyIcon1.Visible = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenDocManagerToolStripMenuItem, Me.ActivateReminderToolStripMenuItem, Me.RestartServiceToolStripMenuItem, Me.StopAllServicesToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        '
        'OpenDocManagerToolStripMenuItem
        '
        Me.OpenDocManagerToolStripMenuItem.Name = "OpenDocManagerToolStripMenuItem"
        Me.OpenDocManagerToolStripMenuItem.Text = "Ouvrir le gestionnaire de documents"
        '
        'ActivateReminderToolStripMenuItem
        '
        Me.ActivateReminderToolStripMenuItem.Name = "ActivateReminderToolStripMenuItem"
        Me.ActivateReminderToolStripMenuItem.Text = "Activer le rappel"
        '
        'RestartServiceToolStripMenuItem
        '
        Me.RestartServiceToolStripMenuItem.Name = "RestartServiceToolStripMenuItem"
        Me.RestartServiceToolStripMenuItem.Text = "Redémarrer le service"
        '
        'StopAllServicesToolStripMenuItem
        '
        Me.StopAllServicesToolStripMenuItem.Name = "StopAllServicesToolStripMenuItem"
        Me.StopAllServicesToolStripMenuItem.Text = "Arrêter tous les services"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Text = "Quitter"
        '
        'lbl
        '
        Me.lbl.AutoSize = True
        Me.lbl.Location = New System.Drawing.Point(12, 12)
        Me.lbl.Name = "lbl"
        Me.lbl.Text = "Aucun rappel"
        '
        'frmSystray
        '
        Me.ClientSize = New System.Drawing.Size(284, 62)
        Me.Controls.Add(Me.lbl)
        Me.Name = "frmSystray"
        Me.Text = "ltfHyppoSysTray"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
