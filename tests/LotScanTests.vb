Imports Xunit
Imports lotScan

Public Class LotScanTests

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
        Assert.Equal(System.IO.Path.GetTempPath(), ltfScan.defaut_ScannedDocs_Folder)
    End Sub

End Class
