' Declares a form whose public defaultFTP field holds an albevanFTPCLS with host, port,
' credentials and SSL flag.
Imports BibCommons
Public Class frmFTPAccount
#Region "Fields"
    Private Const mClassName As String = "FTP ACC DLG"
    Public defaultFTP As albevanFTPCLS
#End Region

End Class
