''' <summary>
''' Exposes a public Boolean, isShowSaveButton, that stays False until assigned, next to a private
''' fn constant.
''' </summary>
Public Class frmScan
    Private Const fn As String = "SCAN DIALOG"
    Public isShowSaveButton As Boolean

End Class
