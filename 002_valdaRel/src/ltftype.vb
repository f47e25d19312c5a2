Imports BibCommons.albevanCommons
Imports System.IO

''' <summary>
''' Classe Live Update Updates 
''' </summary>
''' <remarks></remarks>
<Serializable()> Public Class albevanUpdates

#Region "Fields"
    ''' <summary>
    ''' Reference fields such as folders and Files_list start as Nothing. Nothing in this class
    ''' creates them.
    ''' </summary>
    Private Const mClassName As String = "UPD CLS"
    ''' <summary>
    ''' Titile here
    ''' </summary>
    ''' <remarks></remarks>
    Public title As String

    ''' <summary>
    ''' Update date 
    ''' </summary>
    ''' <remarks></remarks>
    Public updateDate As Date

    ''' <summary>
    ''' Description
    ''' </summary>
    ''' <remarks></remarks>
    Public description As String

    ''' <summary>
    ''' Libre information
    ''' </summary>
    ''' <remarks></remarks>
    Public otherInformation As String

    ''' <summary>
    ''' Nom du produit
    ''' </summary>
    ''' <remarks></remarks>
    Public productName As String

    ''' <summary>
    ''' lien descriptif ou se trouve plus de détail pour les mises a jtours
    ''' </summary>
    ''' <remarks></remarks>
    Public urlDescription As String

    ''' <summary>
    ''' Nom dossier ou se trouve les mises à jours
    ''' </summary>
    ''' <remarks></remarks>
    Public folderName As String

    ''' <summary>
    ''' Taille du fichier
    ''' </summary>
    ''' <remarks></remarks>
    Public fileSize As Long

    ''' <summary>
    ''' Folder Class
    ''' </summary>
    ''' <remarks></remarks>
    Public folders As albevanFolderCLS

    ''' <summary>
    ''' "Application Code"
    ''' </summary>
    ''' <remarks></remarks>
    Public appcode As String

    ''' <summary>
    ''' Fichier to update
    ''' </summary>
    ''' <remarks></remarks>
    Public Files_list As List(Of albevanFile_ToUpdate)
#End Region

#Region "Properties"
    ''' <summary>
    ''' Retourner le nom de fichier de Updates
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property fileFullName() As String
        Get
            ' Fixed name. It must match the "/update.pat" suffix that url_Update_file builds.
            Return "update" & ".pat"
        End Get
    End Property
#End Region


End Class
''' <summary>
''' Class to store folder information 
''' </summary>
''' <remarks></remarks>
<Serializable()> Public Class albevanFolderCLS
#Region "Fields"
    ''' <summary>
    ''' files and subFolders start as Nothing. The tree nests through subFolders, and totalSize is
    ''' not computed from it here.
    ''' </summary>
    Private Const mClassName As String = "FLDU CLS"
    ''' <summary>
    ''' Le nom du dossier
    ''' </summary>
    ''' <remarks></remarks>
    Public fileName As String
    ''' <summary>
    ''' La list des fichier
    ''' </summary>
    ''' <remarks></remarks>
    Public files As List(Of albevanFile_ToUpdate)
    ''' <summary>
    ''' Liste des sous dossiers
    ''' </summary>
    ''' <remarks></remarks>
    Public subFolders As List(Of albevanFolderCLS)
    ''' <summary>
    ''' Taille du dossier
    ''' </summary>
    ''' <remarks></remarks>
    Public totalSize As Long
#End Region

End Class
<Serializable()> Public Class albevanFile_ToUpdate
#Region "Fields"
    Private Const mClassName As String = "FU CLS"
    ''' <summary>
    ''' Binary serialization of this class fails if fileObject holds an object whose type is not
    ''' serializable.
    ''' </summary>
    Public fileObject As Object
    ''' <summary>
    ''' Nom de fichier
    ''' </summary>
    ''' <remarks></remarks>
    Public fileName As String
    ''' <summary>
    ''' Taille de fichier
    ''' </summary>
    ''' <remarks></remarks>
    Public filesize As Long
    ''' <summary>
    ''' Type de fichier: FILE OR FOLDER
    ''' </summary>
    ''' <remarks></remarks>
    Public fileType As FILE_TYPE
    ''' <summary>
    ''' Les sous fichiers
    ''' </summary>
    ''' <remarks></remarks>
    Public files As List(Of albevanFile_ToUpdate)
    ''' <summary>
    ''' Chemin target de fichier qui seurt pour stocker le fichier 
    ''' </summary>
    ''' <remarks></remarks>
    Public targetPath As String
#End Region

#Region "Objects & Enumration"
    ''' <summary>
    ''' Type de fichier
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum FILE_TYPE
        ''' <summary>
        ''' Binary serialization stores the underlying number, so renumbering changes the meaning of
        ''' existing data.
        ''' </summary>
        FILE = 0
        FOLDER = 1
    End Enum

#End Region

End Class

''' <summary>
''' class albevanFTPCLS
''' </summary>
''' <remarks></remarks>
<Serializable()> Public Class albevanFTPCLS
#Region "Fields"
    Private Const mClassName As String = "FTP CLS"
    Public title As String
    Public host As String
    ''' <summary>
    ''' No range check is done here. Values outside 0 to 65535 are not valid TCP ports.
    ''' </summary>
    Public port As Integer
    Public isNeedAuthentication As Boolean
    Public ftpUserName As String
    Public ftpPassword As String
    Public isUseSSl As Boolean
#End Region

End Class
