Imports Xunit
Imports torteTro

Public Class TorteTroTests

    <Fact>
    Public Sub MxRecordFileIsNamedForItsDomainInTheDailyMailsFolder()
        Dim rec As New albevanMxRecords With {.domain = "example.com"}
        ' The file name is the domain followed by "%.albevan_LibMails".
        Assert.Equal("example.com%.albevan_LibMails", rec.fileName)
        Dim folder = New BibCommons.albevanCommons().labels.dailyMailsDirectoryPath
        Assert.StartsWith(folder, rec.mxRecords_Path)
        ' The expected path joins folder and file name with a backslash, whatever the platform
        ' separator is.
        Assert.EndsWith("\example.com%.albevan_LibMails", rec.mxRecords_Path)
    End Sub

    <Fact>
    Public Sub StatFileCountsTreatedMessagesAndSerializesWithItsFailedList()
        Dim stat As New albevanStat_File With {.success_Number = 40, .failed_Number = 3, .subject = "news",
            .transmissionStat = albevanStat_File.TRANSMISSION_STAT_CONST.PROCESSING,
            .failedList = New List(Of albevan_TransLog) From {New albevan_TransLog With {.address = "a@b.c", .reason = "550", .tryNumber = 2}}}
        ' The treated count is the sum of successes and failures: 40 + 3 = 43.
        Assert.Equal(43, stat.treatedMessages_Number)

        ' After the binary round trip, the derived count, the enum and the nested failedList item
        ' all come back; Assert.Single fails unless exactly one entry is present.
        Dim copy = RoundTrip(stat)
        Assert.Equal(43, copy.treatedMessages_Number)
        Assert.Equal("news", copy.subject)
        Assert.Equal(albevanStat_File.TRANSMISSION_STAT_CONST.PROCESSING, copy.transmissionStat)
        Assert.Equal("550", Assert.Single(copy.failedList).reason)
        Assert.Equal(2, copy.failedList(0).tryNumber)
    End Sub

End Class
