Imports Xunit
Imports lotScan

Public Class LotScanTests

    ''' <summary>
    ''' Here ltfScan is only a holder of settings: each one starts at its default and gives back
    ''' exactly what is written to it.
    ''' </summary>
    <Fact>
    Public Sub ScanSettingsKeepTheirDefaultsAndStoreWhatIsSet()
        Dim scan As New ltfScan()
        Assert.Equal(ltfScan.FORMAT_CONSTANT.JPEG, scan.destinationImageFormat)
        Assert.Equal(ltfScan.COMPRESSION_CONSTANT.LZW, scan.defaultCompressionMode)
        Assert.False(scan.isMutiScanMode)
        Assert.False(scan.isHideUserInterface)
        Assert.Null(scan.tempFolder)

        scan.destinationImageFormat = ltfScan.FORMAT_CONSTANT.TIFF
        scan.defaultCompressionMode = ltfScan.COMPRESSION_CONSTANT.CCITT4
        scan.isMutiScanMode = True
        scan.isHideUserInterface = True
        scan.tempFolder = "scans"
        Assert.Equal(ltfScan.FORMAT_CONSTANT.TIFF, scan.destinationImageFormat)
        Assert.Equal(ltfScan.COMPRESSION_CONSTANT.CCITT4, scan.defaultCompressionMode)
        Assert.True(scan.isMutiScanMode)
        Assert.True(scan.isHideUserInterface)
        Assert.Equal("scans", scan.tempFolder)
        ' The default scanned-documents folder is shared rather than kept per instance, and equals
        ' the system temp path.
        Assert.Equal(System.IO.Path.GetTempPath(), ltfScan.defaut_ScannedDocs_Folder)
    End Sub

    <Fact>
    Public Sub IsHideRightPanelHidesAndShowsTheRightPanelAndItsSplitter()
        ' Showing the form matters: a control reports Visible as true only while its parents are
        ' visible too, so without it the True checks could not pass.
        Using form As New Form(), scanControl As New ltfScanControl()
            form.Controls.Add(scanControl)
            form.Show()
            ' Setting isHideRightPanel to False hides both the right panel and its splitter, True
            ' shows both, and the getter reads the value back.
            scanControl.isHideRightPanel = False
            Assert.False(scanControl.panelRight.Visible)
            Assert.False(scanControl.SplitterRight.Visible)
            Assert.False(scanControl.isHideRightPanel)
            scanControl.isHideRightPanel = True
            Assert.True(scanControl.panelRight.Visible)
            Assert.True(scanControl.SplitterRight.Visible)
            Assert.True(scanControl.isHideRightPanel)
        End Using
    End Sub

    <Fact>
    Public Sub ScanScreensHoldEveryDeclaredControl()
        Using dialog As New frmScanDialog()
            AssertEveryDeclaredControlPlaced(dialog)
            ' The helper only looks at properties declared by the owner's own type, so the
            ' embedded scan control needs a check of its own.
            AssertEveryDeclaredControlPlaced(dialog.LtfScanControl1)
            Dim scanControl = dialog.LtfScanControl1
            Assert.Equal(New ToolStripItem() {scanControl.tsScan, scanControl.tsSave}, scanControl.ToolStrip1.Items.Cast(Of ToolStripItem)())
            Assert.Same(scanControl.ImageListPage, scanControl.lsvScannedPage.LargeImageList)
            ' These DialogResult values make ShowDialog return OK or Cancel when the buttons are
            ' clicked.
            Assert.Equal(DialogResult.OK, dialog.btnApply.DialogResult)
            Assert.Equal(DialogResult.Cancel, dialog.btnCancel.DialogResult)
        End Using
        ' Each screen is built up front in the array and then disposed in turn by the Using.
        For Each screen As Form In {New frmScan(), New frmSavePicture(), New frmBatchScan(), New frmSc()}
            Using screen
                AssertEveryDeclaredControlPlaced(screen)
            End Using
        Next
    End Sub

End Class
