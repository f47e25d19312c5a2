Imports Xunit
Imports ltfHyppoSysTray

''' <summary>
''' Checks the tray window's wiring by building it and reading its controls, without ever showing
''' it.
''' </summary>
Public Class HyppoSysTrayTests

    <Fact>
    Public Sub TrayWindowHoldsItsLabelAndTheTrayIconHoldsTheMenu()
        Using form As New frmSystray()
            Assert.Same(form, form.lbl.Parent)
            Assert.Same(form.ContextMenuStrip1, form.NotifyIcon1.ContextMenuStrip)
            Assert.True(form.NotifyIcon1.Visible)
            Assert.Equal(New ToolStripItem() {form.OpenDocManagerToolStripMenuItem, form.ActivateReminderToolStripMenuItem,
                form.RestartServiceToolStripMenuItem, form.StopAllServicesToolStripMenuItem, form.ExitToolStripMenuItem},
                form.ContextMenuStrip1.Items.Cast(Of ToolStripItem)())
            ' Hides the tray icon before the form is disposed, so the test run leaves no icon
            ' behind in the notification area.
            form.NotifyIcon1.Visible = False
        End Using
    End Sub

End Class
