' Stand-in for albevanControls and ltfControls, libraries of the maker that cannot be had: only the
' members the parts use.
Namespace albevanControls

    ''' <summary>The maker's base form.</summary>
    Public Class frmModel
        Inherits Form
    End Class

    ''' <summary>A header that shows its Text.</summary>
    Public Class albevanHeader
        Inherits Label

        Sub New()
            Font = New Font(Font, FontStyle.Bold)
            TextAlign = ContentAlignment.MiddleLeft
        End Sub
    End Class

    ''' <summary>Shows its Text as a title and its Comment beneath it.</summary>
    Public Class albevanMenuItem
        Inherits Control

        Private lblTitle As New Label With {.Dock = DockStyle.Top, .AutoSize = True}
        Private lblComment As New Label With {.Dock = DockStyle.Fill}

        Sub New()
            lblTitle.Font = New Font(Font, FontStyle.Bold)
            Controls.Add(lblComment)
            Controls.Add(lblTitle)
        End Sub

        Public Overrides Property Text As String
            Get
                Return lblTitle.Text
            End Get
            Set(ByVal value As String)
                lblTitle.Text = value
            End Set
        End Property

        Public Property Comment As String
            Get
                Return lblComment.Text
            End Get
            Set(ByVal value As String)
                lblComment.Text = value
            End Set
        End Property
    End Class

End Namespace

Namespace ltfControls

    Public Class frmModel
        Inherits albevanControls.frmModel
    End Class

    Public Class ltfHeader
        Inherits albevanControls.albevanHeader
    End Class

End Namespace
