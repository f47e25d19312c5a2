''' <summary>
''' Creates one BibCommons.ltfCommons and one BibCommons.ClassFile instance as public module fields,
''' which any code in the project can share.
''' </summary>
Module ScanModule
    Private Const fn As String = "SCAN DIALOG"
    Public commons As New BibCommons.ltfCommons()
    Public _fileSystem As New BibCommons.ClassFile()
End Module
