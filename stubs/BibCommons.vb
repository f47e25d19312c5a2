' Stand-in for BibCommons, a library of the maker that cannot be had: only the members the parts use.
Namespace BibCommons

    Public Class albevanCommons

        Public Enum CURRENT_LANGUAGE
            FR_FR
            FRENCH = FR_FR
        End Enum

        Public Enum ALBEVAN_PRODUCTS
            NONE
        End Enum

        Public Class albevanLabels
            ''' <summary>
            ''' Folder for mail files under the user's application data, ending with a separator.
            ''' </summary>
            Public ReadOnly Property dailyMailsDirectoryPath As String
                Get
                    Return System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "DailyMails") & System.IO.Path.DirectorySeparatorChar
                End Get
            End Property
        End Class

        Public labels As New albevanLabels

        Sub New()
        End Sub

        ''' <summary>The parts only pass their language; nothing reads it back.</summary>
        Sub New(ByVal language As CURRENT_LANGUAGE)
        End Sub
    End Class

    Public Class ltfCommons
        Inherits albevanCommons

        Sub New()
        End Sub

        Sub New(ByVal language As CURRENT_LANGUAGE)
            MyBase.New(language)
        End Sub
    End Class

    Public Class ClassFile
    End Class

    Public Class ClassDate
    End Class

End Namespace
