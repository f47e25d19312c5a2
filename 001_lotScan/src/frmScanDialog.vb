''' <summary>
''' Exposes the public fields cretaed_File, imageWidth and imageHeight, which hold Nothing, 0 and 0
''' until assigned.
''' </summary>
Public Class frmScanDialog
    Private Const fn As String = "SCAN DIALOG"

    Public cretaed_File As String
    Public imageWidth As Integer
    Public imageHeight As Integer


End Class
