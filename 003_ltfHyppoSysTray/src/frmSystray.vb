' Partial frmSystray on frmModel, adding a module name and three per-instance fields.
Imports BibCommons.ltfCommons

Partial Public Class frmSystray
    Inherits ltfControls.frmModel

    Private Const ___ThisModuleName As String = "SYSTR DLG MN"

    Dim current_time As DateTime
    ''' <summary>
    ''' Typed as ClassDate, not String.
    ''' </summary>
    Dim reminder_name As BibCommons.ClassDate
    Dim reminder_date As DateTime

End Class
