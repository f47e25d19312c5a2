''' <summary>
''' Gives a scan control its right-panel visibility, default folder paths and a selected page
''' number. Setting the right-panel flag to True shows both the splitter and the panel, and False
''' hides both; the getter reads the splitter alone.
''' </summary>
Public Class ltfScanControl

    Private Const TOOL_NAME As String = "LTF SCAN CONTROL"

#Region "Properties"

    ''' <summary>
    ''' cacher ou afficher le panneau de droite dans le 
    ''' control
    ''' </summary>
    Public Property isHideRightPanel() As Boolean
        Get
            Return SplitterRight.Visible
        End Get
        Set(ByVal Value As Boolean)
            ' Layout of both main panels is suspended before the two visibility changes, so the
            ' resize is applied once by ResumeLayout(True).
            panelMain.SuspendLayout()
            panelMain2.SuspendLayout()
            SplitterRight.Visible = Value
            panelRight.Visible = Value
            panelMain.ResumeLayout(True)
            panelMain2.ResumeLayout(True)
        End Set
    End Property

    Public ReadOnly Property defaut_File_Path As String
        Get
            Return System.IO.Path.GetTempPath
        End Get
    End Property

    Public ReadOnly Property defaut_ScannedDocs_Folder As String
        Get
            ' Delegates to ltfScan, so both classes return the same system temp path.
            Return ltfScan.defaut_ScannedDocs_Folder
        End Get
    End Property

#End Region

    Private Shared connected_objects As New List(Of WeakReference)
    Private m_selectedPage As Integer

    Public Property selectedPage() As Integer
        Get
            Return m_selectedPage
        End Get
        Set(ByVal Value As Integer)
            m_selectedPage = Value
        End Set
    End Property

End Class
