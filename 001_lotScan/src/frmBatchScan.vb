''' <summary>
''' Holds only a private string constant, fn, set to "BS".
''' </summary>
Public Class frmBatchScan
    Private Const fn As String = "BS"

End Class
