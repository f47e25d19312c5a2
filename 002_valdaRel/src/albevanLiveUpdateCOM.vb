Imports System.IO
Imports BibCommons

''' <summary>
''' Class Live update information
''' </summary>
''' <remarks></remarks>
<Serializable()> Public Class albevanLiveUpdateInformationCLS

#Region "Fields"
    Private Const mClassName As String = "LUP COM"
    ''' <summary>
    ''' Nom du produit
    ''' </summary>
    ''' <remarks></remarks>
    Public productName As String
    ''' <summary>
    ''' Nom du dossier ou sont stocké les mises à jours du produit
    ''' </summary>
    ''' <remarks></remarks>
    Public p_folderName As String
    ''' <summary>
    ''' Live Update Folder URL
    ''' </summary>
    ''' <remarks></remarks>
    Public URL_LiveUpdate_Folder As String
    ''' <summary>
    ''' Singleton product ID
    ''' </summary>
    ''' <remarks></remarks>
    Public productID As albevanCommons.ALBEVAN_PRODUCTS
#End Region

#Region "Properties"
    ''' <summary>
    ''' retourne le le nom du dossir de live up date du produit
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property folderName() As String

        Get
            Return p_folderName
        End Get
        Set(ByVal value As String)
            p_folderName = value
        End Set
    End Property
    ''' <summary>
    ''' retourne le nom de fichier info ethat URL
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property url_info_file() As String

        Get
            ' No separator is added between the folder URL and the folder name, so
            ' URL_LiveUpdate_Folder must end with "/". For example, "updates/" and "app" give
            ' "updates/app/LiveUpdateInfo.xml". A part that is Nothing is treated as empty.
            Return URL_LiveUpdate_Folder & p_folderName & "/LiveUpdateInfo.xml"
        End Get

    End Property
    ''' <summary>
    ''' Retourner le nom de fichier de mises a jour ethat URL
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property url_Update_file() As String
        Get
            ' Same joining rule as url_info_file. The file name must match
            ' albevanUpdates.fileFullName.
            Return URL_LiveUpdate_Folder & p_folderName & "/update.pat"
        End Get
    End Property

    Public ReadOnly Property filePath() As String
        Get
            ' Built from the process current directory, not the executable's folder, so the path
            ' changes if the application changes directory.
            Return My.Computer.FileSystem.CurrentDirectory & "\LiveUpdateInfo.xml"
        End Get
    End Property
#End Region

End Class
''' <summary>
''' Class Remember information
''' </summary>
''' <remarks></remarks>
<Serializable()> Public Class albevanRememberInformationCLS


#Region "Fields"
    Private Const mClassName As String = "LUP COM"
    ''' <summary>
    ''' Date à la quelle l'utilisateur à voulue etre rappeller pour faire ses mises à jours
    ''' </summary>
    ''' <remarks></remarks>
    Public rememberDate As Date
    ''' <summary>
    ''' Le nombre de fois à la quelle l'utilisateur voulue etre rappeler
    ''' </summary>
    ''' <remarks></remarks>
    Public tryNumber As Integer
#End Region

#Region "Properties"
    ''' <summary>
    ''' Retourner le chemin ou est stocké le fichier reamermber
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property filePath() As String

        Get
            ' Also resolved against the current directory, each time it is read.
            Return My.Computer.FileSystem.CurrentDirectory & "\liveUpdateRemember.xml"
        End Get

    End Property
#End Region


End Class
''' <summary>
''' Component holding the update settings, the status-bar notice and the timer for automatic checks.
''' </summary>
Public Class albevanLiveUpdateCOM
    Inherits System.ComponentModel.Component

    'Component overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is released only on an explicit Dispose, never from
        ' finalization.
        If disposing Then
            If (Not (components) Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()
    End Sub

    'NOTE: The following procedure is required by the Component Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        '
        'Timer1
        '
        Me.Timer1.Interval = 5000
    End Sub

#Region "Fields"
    Private Const mClassName As String = "LUP COM"
    ''' <summary>
    ''' Repperton le nom du produit
    ''' </summary>
    ''' <remarks></remarks>
    Private productName As String

    ''' <summary>
    ''' Le nom du dossier ou sont sockés les mises à jours
    ''' </summary>
    ''' <remarks></remarks>
    Public p_folderName As String

    ''' <summary>
    ''' Lien ou seront stocker les mises à jours
    ''' </summary>
    ''' <remarks></remarks>
    Private p_URL_LiveUpdate_Folder As String

    ''' <summary>
    ''' The father form
    ''' </summary>
    ''' <remarks></remarks>
    Private WithEvents p_parentForm As Form
    ''' <summary>
    ''' Determine si on commence les mises à jours au lancement de l'application ou pas 
    ''' </summary>
    ''' <remarks></remarks>
    Private p_isAutoStart As Boolean
    Private p_notif_control As System.Windows.Forms.ToolStripStatusLabel
    Private p_appCode As String
    Private p_productID As albevanCommons.ALBEVAN_PRODUCTS
#End Region

#Region "Properties"
    ''' <summary>
    ''' Singleton product id 
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property productID() As albevanCommons.ALBEVAN_PRODUCTS
        Get
            Return p_productID
        End Get
        Set(ByVal value As albevanCommons.ALBEVAN_PRODUCTS)
            p_productID = value
        End Set
    End Property

    ''' <summary>
    ''' This method allows you to save  information of this product code to stored the update
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property appCode() As String
        Get
            Return p_appCode
        End Get
        Set(ByVal value As String)
            p_appCode = value
        End Set
    End Property
    ''' <summary>
    ''' Notification controle de live update est de type toolStripStatusLabel
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property notif_control() As System.Windows.Forms.ToolStripStatusLabel
        Get
            Return p_notif_control
        End Get
        Set(ByVal value As System.Windows.Forms.ToolStripStatusLabel)
            p_notif_control = value
        End Set
    End Property

    Public Property isAutoStart() As Boolean
        Get
            Return p_isAutoStart

        End Get
        Set(ByVal value As Boolean)
            p_isAutoStart = value
            ' Assigning True to a stopped timer enables it and divides its interval by 50, so
            ' 5000 ms becomes 100 ms; assigning True again leaves it running at that interval.
            ' Assigning False leaves the timer and its interval unchanged.
            If p_isAutoStart And Not Timer1.Enabled Then
                Timer1.Enabled = True
                Timer1.Interval = Timer1.Interval / 50
            End If
        End Set
    End Property

    ''' <summary>
    ''' this methode allows you to rention the name of the folder where we stored the update files
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property folderName() As String

        Get
            Return p_folderName
        End Get
        Set(ByVal value As String)
            p_folderName = value
        End Set

    End Property

    ''' <summary>
    ''' this methode allows you to rention the name of the information file we stored it at the (liveupdate folder) path
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property url_info_file() As String
        Get
            ' Same joining rule as albevanLiveUpdateInformationCLS.url_info_file: the folder URL
            ' needs a trailing "/".
            Return p_URL_LiveUpdate_Folder & p_folderName & "/LiveUpdateInfo.xml"
        End Get

    End Property
    ''' <summary>
    ''' this methode allows you to rention the name of the updates file we stored it at the (liveupdate folder) path
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property url_Update_file() As String
        Get
            Return p_URL_LiveUpdate_Folder & p_folderName & "/update.pat"
        End Get
    End Property

    ''' <summary>
    ''' Retourne ou (parent form) affecter le live update
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property parentForm() As Form
        Get
            Return p_parentForm
        End Get
        Set(ByVal value As Form)
            p_parentForm = value
        End Set
    End Property
    ''' <summary>
    ''' Retourner le nom du produit
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property product_Name() As String
        Get
            Return productName
        End Get
        Set(ByVal value As String)
            ' Nothing is ignored and the previous name is kept. An empty string is still stored.
            If Not value Is Nothing Then
                productName = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Retourne ou seront mis les mises a jours pour chaque produit
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property URL_LiveUpdate_Folder() As String
        Get
            Return p_URL_LiveUpdate_Folder
        End Get
        Set(ByVal value As String)
            ' Stored as given, with no trailing "/" added; both URL properties depend on that
            ' slash.
            p_URL_LiveUpdate_Folder = value
        End Set
    End Property

#End Region

End Class
