Imports Microsoft.VisualBasic
Imports System
Imports System.Runtime.InteropServices
''' <summary>
''' Holds the scan settings and the EZTW32.DLL entry points. Nothing in this class acquires or saves
''' a page; the settings are only stored here.
''' </summary>
Public Class ltfScan

    ''' <summary>
    ''' Every setting keeps its type default: JPEG format, LZW compression, both flags False and
    ''' tempFolder Nothing.
    ''' </summary>
    Sub New()
    End Sub

    Private Const TOOL_NAME As String = "LTFSCAN"
    Private m_isHideUserInterface As Boolean
    Private m_format_destination As FORMAT_CONSTANT
    Private m_isMultiScan As Boolean
    Private m_format_compression As COMPRESSION_CONSTANT
    ''' <summary>
    ''' Stays Nothing until it is set; it does not fall back to defaut_ScannedDocs_Folder.
    ''' </summary>
    Private m_tempFolder As String

    ''' <summary>
    ''' Values run from 0 to 8 by position, so inserting or reordering members changes any stored
    ''' integer. JPEG and JPG are separate values.
    ''' </summary>
    Public Enum FORMAT_CONSTANT As Integer
        JPEG
        EMG
        GIF
        ICON
        PNG
        TIFF
        WMF
        BMP
        JPG
    End Enum

    ''' <summary>
    ''' LZW is 0, so it is the default compression; Uncompressed is 4.
    ''' </summary>
    Public Enum COMPRESSION_CONSTANT As Integer
        'compression mode
        LZW
        CCITT3
        CCITT4
        RLE
        Uncompressed
    End Enum

#Region "Properties"

    Public Property defaultCompressionMode() As COMPRESSION_CONSTANT
        Get
            Return m_format_compression
        End Get
        Set(ByVal Value As COMPRESSION_CONSTANT)
            m_format_compression = Value
        End Set
    End Property

    Public Property isMutiScanMode() As Boolean
        Get
            Return m_isMultiScan
        End Get
        Set(ByVal Value As Boolean)
            m_isMultiScan = Value
        End Set
    End Property

    ''' <summary>
    ''' The setter only stores the flag and makes no TWAIN call.
    ''' </summary>
    Public Property isHideUserInterface() As Boolean
        Get
            Return m_isHideUserInterface
        End Get
        Set(ByVal Value As Boolean)
            m_isHideUserInterface = Value
        End Set
    End Property

    Public Property destinationImageFormat() As FORMAT_CONSTANT
        Get
            Return m_format_destination
        End Get
        Set(ByVal Value As FORMAT_CONSTANT)
            m_format_destination = Value
        End Set
    End Property

    Public Property tempFolder() As String
        'Getter
        Get
            Return m_tempFolder
        End Get
        'Setter
        Set(ByVal Value As String)
            m_tempFolder = Value
        End Set
    End Property

    ''' <summary>
    ''' Shared, so it can be read without an instance. It returns the user's temp path, ending with
    ''' a directory separator, and creates no folder.
    ''' </summary>
    Public Shared ReadOnly Property defaut_ScannedDocs_Folder As String
        Get
            Return System.IO.Path.GetTempPath
        End Get
    End Property

#End Region

    ''' <summary>
    ''' Returns the handle of the active window attached to the calling thread, or zero if there is
    ''' none. In the imports below, VBByRefStr passes the file name as a writable ANSI buffer and
    ''' copies any change back into the caller's String.
    ''' </summary>
    <DllImport("user32", CharSet:=CharSet.Ansi, SetLastError:=True, ExactSpelling:=True)> _
    Public Shared Function GetActiveWindow() As IntPtr
    End Function

    'int  PASCAL TWAIN_AcquireNative(HWND hWndApp, UINT wPixTypes)
    <DllImport("EZTW32.DLL", EntryPoint:="TWAIN_AcquireNative", CharSet:=CharSet.Ansi, SetLastError:=True, ExactSpelling:=True)> _
    Public Shared Function TWAIN_AcquireNative(ByVal hWndApp As Integer, ByVal wPixTypes As Integer) As Integer
    End Function

    ' int  PASCAL TWAIN_AcquireToClipboard(HWND hwndApp, UINT wPixTypes);
    <DllImport("EZTW32.DLL", EntryPoint:="TWAIN_AcquireToClipboard", CharSet:=CharSet.Ansi, SetLastError:=True, ExactSpelling:=True)> _
    Public Shared Function TWAIN_AcquireToClipboard(ByVal hwndApp As Integer, ByVal wPixTypes As Integer) As Integer
    End Function

    '  int  PASCAL TWAIN_AcquireToFilename(HWND hwndApp, LPCTSTR lpszBmpFileName);
    <DllImport("EZTW32.DLL", EntryPoint:="TWAIN_AcquireToFilename", CharSet:=CharSet.Ansi, SetLastError:=True, ExactSpelling:=True)> _
    Public Shared Function TWAIN_AcquireToFilename(ByVal hwndApp As Integer, <MarshalAs(UnmanagedType.VBByRefStr)> ByRef bmpFileName As String) As Integer
    End Function

    'int  PASCAL TWAIN_SelectImageSource(HWND hwndApp);
    <DllImport("EZTW32.DLL", EntryPoint:="TWAIN_SelectImageSource", CharSet:=CharSet.Ansi, SetLastError:=True, ExactSpelling:=True)> _
    Public Shared Function TWAIN_SelectImageSource(ByVal hwndApp As Integer) As Integer
    End Function

    '  int  PASCAL TWAIN_IsAvailable(void);
    <DllImport("EZTW32.DLL", EntryPoint:="TWAIN_IsAvailable", CharSet:=CharSet.Ansi, SetLastError:=True, ExactSpelling:=True)> _
    Public Shared Function TWAIN_IsAvailable() As Integer
    End Function

    '  int  PASCAL TWAIN_EasyVersion(void);
    <DllImport("EZTW32.DLL", EntryPoint:="TWAIN_EasyVersion", CharSet:=CharSet.Ansi, SetLastError:=True, ExactSpelling:=True)> _
    Public Shared Function TWAIN_EasyVersion() As Integer
    End Function

    ' int  PASCAL TWAIN_WriteNativeToFilename(HANDLE hBitmap, LPCTSTR lpszBmpFileName);
    <DllImport("EZTW32.DLL", EntryPoint:="TWAIN_WriteNativeToFilename", CharSet:=CharSet.Ansi, SetLastError:=True, ExactSpelling:=True)> _
    Public Shared Function TWAIN_WriteNativeToFilename(ByVal hBitmap As Integer, <MarshalAs(UnmanagedType.VBByRefStr)> ByRef bmpFileName As String) As Integer
    End Function

    '  int  PASCAL TWAIN_DibDepth(HANDLE hdib);
    <DllImport("EZTW32.DLL", EntryPoint:="TWAIN_DibDepth", CharSet:=CharSet.Ansi, SetLastError:=True, ExactSpelling:=True)> _
    Public Shared Function TWAIN_DibDepth(ByVal hdib As Integer) As Integer
    End Function

    '  int  PASCAL TWAIN_DibWidth(HANDLE hdib);
    <DllImport("EZTW32.DLL", EntryPoint:="TWAIN_DibWidth", CharSet:=CharSet.Ansi, SetLastError:=True, ExactSpelling:=True)> _
    Public Shared Function TWAIN_DibWidth(ByVal hdib As Integer) As Integer
    End Function

    ' int  PASCAL TWAIN_DibHeight(HANDLE hdib);
    <DllImport("EZTW32.DLL", EntryPoint:="TWAIN_DibHeight", CharSet:=CharSet.Ansi, SetLastError:=True, ExactSpelling:=True)> _
    Public Shared Function TWAIN_DibHeight(ByVal hdib As Integer) As Integer
    End Function

    '  int  PASCAL TWAIN_DibNumColors(HANDLE hdib);
    <DllImport("EZTW32.DLL", EntryPoint:="TWAIN_DibNumColors", CharSet:=CharSet.Ansi, SetLastError:=True, ExactSpelling:=True)> _
    Public Shared Function TWAIN_DibNumColors(ByVal hdib As Integer) As Integer
    End Function

    ''' <summary>
    ''' Overloads the DllImport version of the same name above: an Integer window handle selects
    ''' that one, an IntPtr handle selects this one.
    ''' </summary>
    Public Declare Function TWAIN_AcquireToClipboard Lib "EZTW32.DLL" (ByVal hwndApp As IntPtr, ByVal wPixTypes As Integer) As Integer

    ''' <summary>
    ''' Declare members are Shared even without the keyword, so they are called the same way as the
    ''' DllImport ones.
    ''' </summary>
    Public Declare Function TWAIN_SetHideUI Lib "Eztw32.dll" (ByVal ui As Integer) As Integer

    ' int  PASCAL TWAIN_OpenDefaultSource(HWND hwndApp);
    <DllImport("Eztw32.DLL", EntryPoint:="TWAIN_OpenDefaultSource", CharSet:=CharSet.Ansi, SetLastError:=True, ExactSpelling:=True)> _
    Public Shared Function TWAIN_OpenDefaultSource(ByVal hwnd As IntPtr) As Integer
    End Function

    '  int  PASCAL TWAIN_SetCurrentResolution(double DPI);
    Public Declare Function TWAIN_SetCurrentResolution Lib "Eztw32.dll" (ByVal DPI As Double) As Integer

    ' int  PASCAL TWAIN_SetCurrentPixelType(UINT wPixelType);
    Public Declare Function TWAIN_SetCurrentPixelType Lib "Eztw32.dll" (ByVal wPixelType As Integer) As Integer

    ' int  PASCAL TWAIN_LoadSourceManager(void);
    Public Declare Function TWAIN_LoadSourceManager Lib "Eztw32.dll" () As Integer

    '  int  PASCAL TWAIN_SetCurrentUnits(UINT  wPdfUnits);
    Public Declare Function TWAIN_SetCurrentUnits Lib "Eztw32.dll" (ByVal wUnits As Integer) As Integer

    '  int  PASCAL TWAIN_SetBitDepth(UINT bitsperpixel);
    Public Declare Function TWAIN_SetBitDepth Lib "Eztw32.dll" (ByVal bitsPerPixel As Integer) As Integer

    '  int  PASCAL TWAIN_OpenSourceManager(HWND hwnd);
    Public Declare Function TWAIN_OpenSourceManager Lib "EZTW32.DLL" (ByVal hwnd As IntPtr) As Integer

    '  int  PASCAL TWAIN_CloseSource(void);
    Public Declare Function TWAIN_CloseSource Lib "EZTW32.DLL" () As Integer

    ' int  PASCAL TWAIN_SelectImageSource(HWND hwnd);
    Public Declare Function TWAIN_SelectImageSource Lib "EZTW32.DLL" (ByVal hwnd As IntPtr) As Integer

    ' int  PASCAL TWAIN_State(void);
    Public Declare Function TWAIN_State Lib "EZTW32.DLL" () As Integer

End Class

''' <summary>
''' Repeats the declarations with IntPtr window handles. As a separate class, its names do not
''' clash with the ltfScan overloads.
''' </summary>
Public Class ltfScan2
    '    int  PASCAL TWAIN_AcquireToClipboard(HWND hwndApp, UINT wPixTypes);
    <DllImport("EZTW32.DLL", EntryPoint:="TWAIN_AcquireToClipboard", CharSet:=CharSet.Ansi, SetLastError:=True, ExactSpelling:=True)> _
    Public Shared Function TWAIN_AcquireToClipboard(ByVal hwndApp As IntPtr, ByVal wPixTypes As Integer) As Integer
    End Function

    '    int PASCAL TWAIN_SetHideUI(int flag);
    Public Declare Function TWAIN_SetHideUI Lib "Eztw32.dll" (ByVal ui As Integer) As Integer

    '    int PASCAL TWAIN_OpenDefaultSource(HWND hwndApp);
    <DllImport("Eztw32.DLL", EntryPoint:="TWAIN_OpenDefaultSource", CharSet:=CharSet.Ansi, SetLastError:=True, ExactSpelling:=True)> _
    Public Shared Function TWAIN_OpenDefaultSource(ByVal hwnd As IntPtr) As Integer
    End Function

    '    int PASCAL TWAIN_SetCurrentResolution(double DPI);
    Public Declare Function TWAIN_SetCurrentResolution Lib "Eztw32.dll" (ByVal DPI As Double) As Integer

    '    int PASCAL TWAIN_SetCurrentPixelType(UINT wPixelType);
    Public Declare Function TWAIN_SetCurrentPixelType Lib "Eztw32.dll" (ByVal wPixelType As Integer) As Integer

    '    int PASCAL TWAIN_LoadSourceManager(void);
    Public Declare Function TWAIN_LoadSourceManager Lib "Eztw32.dll" () As Integer

    '    int PASCAL TWAIN_SetCurrentUnits(UINT  wPdfUnits);
    Public Declare Function TWAIN_SetCurrentUnits Lib "Eztw32.dll" (ByVal wUnits As Integer) As Integer

    '    int PASCAL TWAIN_SetBitDepth(UINT bitsperpixel);
    Public Declare Function TWAIN_SetBitDepth Lib "Eztw32.dll" (ByVal bitsPerPixel As Integer) As Integer

    '    int PASCAL TWAIN_OpenSourceManager(HWND hwnd);
    Public Declare Function TWAIN_OpenSourceManager Lib "EZTW32.DLL" (ByVal hwnd As IntPtr) As Integer

    '    int PASCAL TWAIN_CloseSource(void);
    Public Declare Function TWAIN_CloseSource Lib "EZTW32.DLL" () As Integer

    '    int PASCAL TWAIN_SelectImageSource(HWND hwnd);
    Public Declare Function TWAIN_SelectImageSource Lib "EZTW32.DLL" (ByVal hwnd As IntPtr) As Integer

    '    int PASCAL TWAIN_State(void);
    Public Declare Function TWAIN_State Lib "EZTW32.DLL" () As Integer

End Class
