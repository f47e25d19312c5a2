' Declares the shared French-language commons object and file helper that other modules reach
' through this module.
Imports BibCommons

Module dec
    Const batch_file As String = "dec"

    Public commons As New albevanCommons(albevanCommons.CURRENT_LANGUAGE.fr_FR)
    Public fso As New ClassFile
End Module
