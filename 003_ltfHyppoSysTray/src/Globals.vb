Module Globals
    Private Const ___ThisModuleName As String = "DEC"


    'Portées globales à tous les formulaires du programme
    Public commons As New BibCommons.ltfCommons(BibCommons.ltfCommons.CURRENT_LANGUAGE.FR_FR)
    ''' <summary>
    ''' Shared by every form, like commons, and created once on the module's first use.
    ''' </summary>
    Public fso As New BibCommons.ClassFile
End Module
