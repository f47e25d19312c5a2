Imports valdaRel

''' <summary>
''' Prints the live-update URLs of a folder URL and folder name, shows a check-update control in a
''' window, then the FTP account dialog.
''' </summary>
Module Program
    <STAThread()>
    Function Main(ByVal args As String()) As Integer
        If args.Length <> 2 Then
            Console.WriteLine("usage: mono valdaRelExample.exe folderUrl/ folderName")
            Return 1
        End If
        Dim liveUpdate As New albevanLiveUpdateCOM With {.URL_LiveUpdate_Folder = args(0), .folderName = args(1)}
        Console.WriteLine(liveUpdate.url_info_file)
        Console.WriteLine(liveUpdate.url_Update_file)

        Dim checkUpdate As New albevanCheckUpdateCTRL With {.Dock = DockStyle.Fill}
        checkUpdate.title = "Mise à jour de " & liveUpdate.folderName
        checkUpdate.description = liveUpdate.url_Update_file
        Dim window As New Form With {.Text = "Mises à jour", .ClientSize = New Size(400, 80)}
        window.Controls.Add(checkUpdate)
        Application.Run(window)

        Console.WriteLine(New frmFTPAccount().ShowDialog().ToString())
        Return 0
    End Function
End Module
