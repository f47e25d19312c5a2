''' <summary>
''' Builds the storage path for one domain's MX data. The path joins the daily mails directory from
''' the shared commons labels, the application's product name, a backslash and the domain-based file
''' name.
''' </summary>
<Serializable()> _
Public Class albevanMxRecords
    Const BATCH_NAME As String = "MX REC"

    Public domain As String
    Public mxRecord As String

    Public ReadOnly Property mxRecords_Path() As String
        Get
            Return commons.labels.dailyMailsDirectoryPath + My.Application.Info.ProductName & "\" + fileName
        End Get
    End Property

    Public ReadOnly Property fileName() As String
        Get
            ' For domain example.com this gives example.com%.albevan_LibMails.
            fileName = domain & "%.albevan_LibMails"
        End Get
    End Property


End Class
