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

End Class
