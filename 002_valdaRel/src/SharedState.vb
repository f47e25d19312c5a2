' Shares one French-language albevanCommons and one ClassFile across the program through public
' module fields.
Imports BibCommons

Module SharedState
    Private Const mClassName As String = "DEC"
    Public commons As albevanCommons = New albevanCommons(albevanCommons.CURRENT_LANGUAGE.FRENCH)
    Public fso As ClassFile = New ClassFile()
End Module
