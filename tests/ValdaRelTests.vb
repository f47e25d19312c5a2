Imports Xunit
Imports valdaRel

Public Class ValdaRelTests

    ''' <summary>
    ''' The trailing slash matters: the expected URLs are this string, then the folder name, a slash
    ''' and the file name, giving ".../updates/app/update.pat".
    ''' </summary>
    Private Const folderUrl As String = "http://localhost/updates/"

    <Fact>
    Public Sub LiveUpdateComponentBuildsItsUrlsKeepsItsNameAndStartsItsTimer()
        ' The Using makes sure the component is disposed even when an assertion fails.
        Using liveUpdate As New albevanLiveUpdateCOM With {.URL_LiveUpdate_Folder = folderUrl, .folderName = "app", .product_Name = "Docs"}
            Assert.Equal(folderUrl & "app/LiveUpdateInfo.xml", liveUpdate.url_info_file)
            Assert.Equal(folderUrl & "app/update.pat", liveUpdate.url_Update_file)
            ' Assigning Nothing is ignored, so the name set earlier stays.
            liveUpdate.product_Name = Nothing
            Assert.Equal("Docs", liveUpdate.product_Name)

            ' The timer starts off with a 5000 ms interval; turning isAutoStart on enables it and
            ' shortens the interval to 100 ms.
            Assert.False(liveUpdate.Timer1.Enabled)
            Assert.Equal(5000, liveUpdate.Timer1.Interval)
            liveUpdate.isAutoStart = True
            Assert.True(liveUpdate.Timer1.Enabled)
            Assert.Equal(100, liveUpdate.Timer1.Interval)
        End Using
    End Sub

    ''' <summary>
    ''' The information class builds the same two URLs as the component, and both of its XML files
    ''' sit in the working directory, joined with a backslash.
    ''' </summary>
    <Fact>
    Public Sub InformationClassesBuildTheSameUrlsAndTheirFilesInTheCurrentDirectory()
        Dim info As New albevanLiveUpdateInformationCLS With {.URL_LiveUpdate_Folder = folderUrl, .folderName = "app"}
        Assert.Equal(folderUrl & "app/LiveUpdateInfo.xml", info.url_info_file)
        Assert.Equal(folderUrl & "app/update.pat", info.url_Update_file)
        Assert.Equal(Environment.CurrentDirectory & "\LiveUpdateInfo.xml", info.filePath)
        Assert.Equal(Environment.CurrentDirectory & "\liveUpdateRemember.xml", New albevanRememberInformationCLS().filePath)
    End Sub

    <Fact>
    Public Sub UpdateDescriptionNamesTheUpdateFileAndSerializesWithItsFoldersAndFiles()
        Dim info As New albevanLiveUpdateInformationCLS With {.URL_LiveUpdate_Folder = folderUrl, .folderName = "app"}
        Dim updates As New albevanUpdates With {.title = "v2", .fileSize = 12}
        ' fileFullName must match the end of the update URL after a slash, which ties
        ' albevanUpdates to the file the information class points at.
        Assert.EndsWith("/" & updates.fileFullName, info.url_Update_file)

        Dim file As New albevanFile_ToUpdate With {.fileName = "app.exe", .filesize = 12, .fileType = albevanFile_ToUpdate.FILE_TYPE.FILE, .targetPath = "bin"}
        updates.Files_list = New List(Of albevanFile_ToUpdate) From {file}
        ' The same file object is listed both directly and inside the folder, and the folder holds
        ' one subfolder, so the round trip has to rebuild a nested tree.
        updates.folders = New albevanFolderCLS With {.fileName = "bin", .totalSize = 12,
            .files = New List(Of albevanFile_ToUpdate) From {file},
            .subFolders = New List(Of albevanFolderCLS) From {New albevanFolderCLS With {.fileName = "fr"}}}

        Dim copy = RoundTrip(updates)
        Assert.Equal("v2", copy.title)
        Assert.Equal("app.exe", Assert.Single(copy.Files_list).fileName)
        Assert.Equal("bin", copy.folders.fileName)
        Assert.Equal(12, Assert.Single(copy.folders.files).filesize)
        Assert.Equal("fr", Assert.Single(copy.folders.subFolders).fileName)
    End Sub

    <Fact>
    Public Sub CheckUpdateControlKeepsItsTextAndColoursOnTheMenuItem()
        Using checkUpdate As New albevanCheckUpdateCTRL()
            checkUpdate.title = "Mise à jour"
            checkUpdate.description = "Version 2"
            ' ForeColor and RightToLeft are ambient in Windows Forms, so when set on the control
            ' they reach the menu item unless it sets its own.
            checkUpdate.ForeColor = Color.DarkRed
            checkUpdate.RightToLeft = RightToLeft.Yes
            Assert.Same(checkUpdate, checkUpdate.AlbevanMenuItem1.Parent)
            ' title and description end up as the menu item's Text and Comment.
            Assert.Equal("Mise à jour", checkUpdate.AlbevanMenuItem1.Text)
            Assert.Equal("Version 2", checkUpdate.AlbevanMenuItem1.Comment)
            Assert.Equal(Color.DarkRed, checkUpdate.AlbevanMenuItem1.ForeColor)
            Assert.Equal(RightToLeft.Yes, checkUpdate.AlbevanMenuItem1.RightToLeft)
        End Using
    End Sub

    <Fact>
    Public Sub FtpAccountDialogHoldsEveryFieldAndClosesWithCancel()
        Using dialog As New frmFTPAccount()
            AssertEveryDeclaredControlPlaced(dialog)
            ' Cancel lets the close button end ShowDialog with that result.
            Assert.Equal(DialogResult.Cancel, dialog.btnClose.DialogResult)
        End Using
    End Sub

End Class
