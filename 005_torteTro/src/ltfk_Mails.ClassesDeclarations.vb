''' <summary>
''' Holds plain data for an outgoing mail (message, addresses, headers and attachments), the SMTP
''' server to send it through, and the statistics of a send run. A message refers to address, header
''' and attachment objects, and a stat file gathers per-address failure logs in failedList. The only
''' behaviour is one computed count. Only the stat and log classes are marked Serializable.
''' </summary>
Public Class albevanMailMessage
    Const BATCH_NAME As String = "MMSGE"

    Public subject As String
    Public body As String
    Public IsBodyHtml As Boolean

    Public from As albevanEmailAddress

    ''' <summary>
    ''' To needs brackets because it is a Visual Basic keyword. None of these lists is created here,
    ''' so each stays Nothing until a caller assigns it.
    ''' </summary>
    Public [To] As List(Of albevanEmailAddress)

    Public CC As List(Of albevanEmailAddress)

    Public BCC As List(Of albevanEmailAddress)

    Public ReplyTo As albevanEmailAddress

    Public ReturnReceipt As Boolean
    Public returnReceiptToAddress As String

    Public Headers As List(Of albevanHeaders)

    Public Attachments As List(Of albevanMailAttachments)

End Class

Public Class albevanSMTPServer

    Public host As String
    Public userName As String
    Public password As String
    Public port As Integer
    Public isEnableSsl As Boolean
End Class

Public Class albevanEmailAddress

    Public displayName As String
    Public emailAddress As String

End Class

Public Class albevanHeaders
    Public name As String
    Public value As String

End Class

Public Class albevanMailAttachments
    Public fullName As String
    Public fileName As String
    Public Property buffer() As Byte()

End Class

''' <summary>
''' Must stay Serializable because albevanStat_File, itself serialized, holds these in failedList.
''' </summary>
<Serializable()> _
Public Class albevan_TransLog
    Const BATCH_NAME As String = "TRS LOG "
    Public address As String
    Public reason As String

    Public tryNumber As Integer
    Public lastTryDate As Date

End Class

<Serializable()> _
Public Class albevanStat_File
    Const BATCH_NAME As String = "ST FILE"
    'Attributes
    Public senderName As String
    Public sendDate As DateTime
    Public subject As String
    Public replyAddress As String

    Public address As String
    Public success_Number As Integer
    Public failed_Number As Integer
    Public failedList As List(Of albevan_TransLog)
    Public lastSent_At_Range As Integer
    Public filePath As String

    Public total_Mails_ToSend As Long
    Public transmissionStat As TRANSMISSION_STAT_CONST
    Public transmissionMessage As String

    'Properties
    Public ReadOnly Property treatedMessages_Number() As Integer
        Get
            Return success_Number + failed_Number
        End Get
    End Property

    ''' <summary>
    ''' SUCCESS is 0, and FAILED and PROCESSING take 1 and 2 through implicit numbering.
    ''' </summary>
    Public Enum TRANSMISSION_STAT_CONST
        SUCCESS = 0
        FAILED
        PROCESSING
    End Enum

End Class
