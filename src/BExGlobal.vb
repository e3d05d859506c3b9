' Holds process-wide shared state and helpers for a desktop add-in. A shared constructor creates a
' hidden message form, reads an "Enjoy" registry setting that may start a native hook, and records
' the default GUI font face and user locale from that form's device context. OS detection runs
' once, on the first read of OSVersion or OSVersionString, and caches a label and an enum value
' that the Unicode-platform checks compare against. Win32 declarations cover GDI, registry,
' version-info and memory calls, and character-set constants let SetProperFont pick a locale font.
' Disposing any instance clears shared state and closes tracing for every user of the class.
Imports System.Drawing
Imports System.IO
Imports System.Web.HttpUtility

''' <summary>
''' COM clients create this class under the ProgId "BExGlobal_NET.BExGlobal", so renaming it breaks
''' late-bound callers that use that string.
''' </summary>
<System.Runtime.InteropServices.ProgId("BExGlobal_NET.BExGlobal")>
Public Class BExGlobal
    Implements IDisposable

#Region " Windows API"
    ' *********************************************************************
    '  Declares for Screen Resolution
    ' *********************************************************************
    Private Const SM_DBCSENABLED As Short = 42

    ' *********************************************************************
    '  Declares for CodePage
    ' *********************************************************************
    Private Const ANSI_CHARSET As Short = 0
    ''' <summary>
    ''' GDI character-set identifiers that SetProperFont assigns to a font object's Charset
    ''' property, chosen by the user's locale.
    ''' </summary>
    Private Const DEFAULT_CHARSET As Short = 1
    Private Const SYMBOL_CHARSET As Short = 2
    Private Const SHIFTJIS_CHARSET As Short = 128
    Private Const HANGUL_CHARSET As Short = 129
    Private Const GB2312_CHARSET As Short = 134
    Private Const CHINESEBIG5_CHARSET As Short = 136
    Private Const GREEK_CHARSET As Short = 161
    Private Const TURKISH_CHARSET As Short = 162
    Private Const HEBREW_CHARSET As Short = 177
    Private Const ARABIC_CHARSET As Short = 178
    Private Const BALTIC_CHARSET As Short = 186
    Private Const RUSSIAN_CHARSET As Short = 204
    Private Const THAI_CHARSET As Short = 222
    Private Const EE_CHARSET As Short = 238
    Private Const OEM_CHARSET As Short = 255

    ''' <summary>
    ''' Simplified Chinese uses the same identifier as GB2312, so both names hold 134.
    ''' </summary>
    Private Const CHINESESIMPLIFIED_CHARSET As Short = GB2312_CHARSET

    ' *********************************************************************
    '  Declares for the enjoy hook
    ' *********************************************************************
    Private Declare Sub SapHookInit Lib "sapfhook.dll" ()
    ''' <summary>
    ''' Called only when the shared constructor has read "HOOK" from the registry and run
    ''' SapHookInit first.
    ''' </summary>
    Private Declare Sub SapHookExit Lib "sapfhook.dll" ()
    Private Declare Sub SAPEnjoySubclass Lib "sapfctrl.dll" (ByVal hWnd As Integer)

    ' *********************************************************************
    '  Declares for Fonts, Device Contexts and Icons
    ' *********************************************************************
    Private Declare Function SelectObject Lib "GDI32" (ByVal hDC As Integer, ByVal hObject As Integer) As Integer
    ''' <summary>
    ''' Functions marked with an "A" alias are the ANSI entry points, so strings are passed as ANSI
    ''' buffers. Handles are typed as 32-bit Integer throughout.
    ''' </summary>
    Private Declare Function GetTextFace Lib "GDI32" Alias "GetTextFaceA" (ByVal hDC As Integer, ByVal nCount As Integer, ByVal lpFacename As String) As Integer
    Private Declare Function GetActiveWindow Lib "user32" () As Integer
    Private Declare Function GetDC Lib "user32" (ByVal hWnd As Integer) As Integer
    Private Declare Function ReleaseDC Lib "user32" (ByVal hWnd As Integer, ByVal hDC As Integer) As Integer
    Private Declare Function CreateBitmap Lib "GDI32" (ByVal dwWidth As Integer, ByVal dwHeight As Integer, ByVal c As Integer, ByVal cb As Integer, ByVal lpvBits As IntPtr) As Integer
    Private Declare Function CreateIconIndirect Lib "user32" (ByRef II As ICONINFO) As Integer
    Private Declare Function DeleteObject Lib "GDI32" (ByVal hObject As Integer) As Integer
    Private Declare Function GetStockObject Lib "GDI32" (ByVal nIndex As Integer) As Integer

    ' *********************************************************************
    '  Declares for Registry access
    ' *********************************************************************
    Private Declare Function RegOpenKeyEx Lib "advapi32.dll" Alias "RegOpenKeyExA" (ByVal hKey As Integer, ByVal lpSubKey As String, ByVal ulOptions As Integer, ByVal samDesired As Integer, ByRef phkResult As Integer) As Integer
    ''' <summary>
    ''' Each key opened with RegOpenKeyEx hands back a handle in phkResult that the caller must
    ''' release with RegCloseKey.
    ''' </summary>
    Private Declare Function RegQueryValueEx Lib "advapi32.dll" Alias "RegQueryValueExA" (ByVal hKey As Integer, ByVal lpValueName As String, ByVal lpReserved As Integer, ByRef lpType As Integer, ByVal lpData As String, ByRef lpcbData As Integer) As Integer
    Private Declare Function RegSetValueEx Lib "advapi32.dll" Alias "RegSetValueExA" (ByVal hKey As Integer, ByVal lpValueName As String, ByVal Reserved As Integer, ByVal dwType As Integer, ByVal lpData As String, ByVal cbData As Integer) As Integer
    Private Declare Function RegCloseKey Lib "advapi32.dll" (ByVal hKey As Integer) As Integer
    Private Declare Function RegDeleteValue Lib "advapi32.dll" Alias "RegDeleteValueA" (ByVal hCurKey As Integer, ByVal lpValueName As String) As Integer
    Private Declare Function SHDeleteKey Lib "Shlwapi" Alias "SHDeleteKeyA" (ByVal hKey As Integer, ByVal lpSubKey As String) As Integer

    ' *********************************************************************
    '  Declares for Temp Path
    ' *********************************************************************
    Private Declare Function GetTempPath Lib "kernel32" Alias "GetTempPathA" (ByVal nBufferLength As Integer, ByVal lpBuffer As String) As Integer

    ' *********************************************************************
    '  Declares for gettinf file version information
    ' *********************************************************************
    Private Declare Function GetFileVersionInfo Lib "Version.dll" Alias "GetFileVersionInfoA" (ByVal lptstrFilename As String, ByVal dwhandle As Integer, ByVal dwlen As Integer, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.AnsiBStr)> ByRef lpData As String) As Integer
    ''' <summary>
    ''' The size query must run before GetFileVersionInfo, because the data buffer has to be at
    ''' least that many bytes long.
    ''' </summary>
    Private Declare Function GetFileVersionInfoSize Lib "Version.dll" Alias "GetFileVersionInfoSizeA" (ByVal lptstrFilename As String, ByRef lpdwHandle As Integer) As Integer
    Private Declare Function VerQueryValue Lib "Version.dll" Alias "VerQueryValueA" (<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.AnsiBStr)> ByRef pBlock As String, ByVal lpSubBlock As String, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.AnsiBStr)> ByRef lplpBuffer As String, ByRef puLen As Integer) As Integer

    ' *********************************************************************
    '  Declares for Loading Metafiles
    ' *********************************************************************
    Private Declare Sub MoveMemory Lib "kernel32" Alias "RtlMoveMemory" (<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.AnsiBStr)> ByRef dest As String, ByVal Source As Integer, ByVal length As Integer)

    ' *********************************************************************
    '  Declares for System Metrics and Language
    ' *********************************************************************
    Private Declare Function GetSystemMetrics Lib "user32" (ByVal nFlags As Short) As Short
    ''' <summary>
    ''' GetUserDefaultLCID feeds both the font choice in SetProperFont and the cached mLCID set in
    ''' SetDefaultFont.
    ''' </summary>
    Private Declare Function GetACP Lib "kernel32" () As Short
    Private Declare Function GetUserDefaultLCID Lib "kernel32" () As Integer
    Private Declare Function GetUserDefaultUILanguage Lib "kernel32" () As Integer

    ''' <summary>
    ''' Mirrors the fixed version-info block, with each 32-bit version value split into two 16-bit
    ''' halves and the low half listed first.
    ''' </summary>
    Private Structure VS_FIXEDFILEINFO
        Dim dwSignature As Integer
        Dim dwStrucVersionl As Short
        Dim dwStrucVersionh As Short
        Dim dwFileVersionMSl As Short
        Dim dwFileVersionMSh As Short
        Dim dwFileVersionLSl As Short
        Dim dwFileVersionLSh As Short
        Dim dwProductVersionMSl As Short
        Dim dwProductVersionMSh As Short
        Dim dwProductVersionLSl As Short
        Dim dwProductVersionLSh As Short
        Dim dwFileFlagsMask As Integer
        Dim dwFileFlags As Integer
        Dim dwFileOS As Integer
        Dim dwFileType As Integer
        Dim dwFileSubtype As Integer
        Dim dwFileDateMS As Integer
        Dim dwFileDateLS As Integer
    End Structure
#End Region

#Region "Common Declares"
    'Global constants
    Private Const RBcColMsgRowNo As String = "ZEILE"
    ''' <summary>
    ''' Column names of the message table rows, such as the row number, the message type and the
    ''' message text.
    ''' </summary>
    Private Const RBcColMsgType As String = "MSGTY"
    Private Const RBcColMsgContent As String = "TEXT"
    Private Const RBcColMsgClass As String = "ARBGB"
    Private Const RBcColMsgNumber As String = "TXTNR"
    Private Const RBcColLangu As String = "LANGU"
    Private Const RBcColTargetID As String = "TARGETID"
    Private Const RBcColCaption As String = "CAPTION"

    'message types
    Private Const RBcMsgError As String = "E"
    ''' <summary>
    ''' Single-letter message type codes stored in the MSGTY column.
    ''' </summary>
    Private Const RBcMsgWarning As String = "W"
    Private Const RBcMsgAbort As String = "A"
    Private Const RBcMsgInfo As String = "I"
    Private Const RBcMsgSuccess As String = "S"

    ' *********************************************************************
    '  Constants for Buffersize of various buffers used by RfcLib
    ' *********************************************************************
    Private Const gcUIDBufferSize As Integer = 100

    ''' <summary>
    ''' Stock object index that SetDefaultFont selects into the window's device context to read the
    ''' default GUI font's face name.
    ''' </summary>
    Private Const gcDefaultGuiFont As Short = 17


    Public Enum tService
        srvNone
        srvBEx
        srvHttps
        srvHttpsBEx
    End Enum

    ''' <summary>
    ''' Numbering starts at 1, so srvFrontColor is 2 and srvGridFixedColor is 6.
    ''' </summary>
    Public Enum RBtColor
        srvBackColor = 1
        srvFrontColor
        srvReadOnlyColor
        srvSelectedColor
        srvGridColor
        srvGridFixedColor
    End Enum

#End Region

#Region "Common Variables"

    Private Shared gIcon As System.Drawing.Icon
    Private Shared gBitmap As Bitmap

    ' Collections for loading images from resource files
    Private Shared gImageCollection As New Collection                   ' Images, referenced by Keystring
    Private Shared gIconCollection As New Collection                    ' Icons, referenced by Keystring
    ''' <summary>
    ''' Public and shared, so every caller in the process reads and writes the same key table.
    ''' </summary>
    Public Shared gImageKeyCollection As New System.Collections.Hashtable()    ' Keys, referenced by cKey... const

    'Common values, filled at startup
    Private Shared mFontName As String
    Private Shared mRecursive As Boolean
    Private Shared mWithFrog As Boolean
    Private Shared mWithColors As Boolean
    Private Shared mWithFonts As Boolean
    ''' <summary>
    ''' Left at 0 by the shared constructor unless the registry value is ON (1) or HOOK (2).
    ''' </summary>
    Private Shared mFrogValue As Byte
    Private Shared mLCID As Integer
    Private Shared mImageListForm As frmHtmlMessage
    Private Shared mUIDIdx As Integer = 0
    ''' <summary>
    ''' Released to Nothing by Destroy. Because it is shared, disposing any instance clears it for
    ''' all of them.
    ''' </summary>
    Private Shared mtUIDs As Object

#End Region

#Region "Class Constructor & Class Destructor"
    ''' <summary>
    ''' Runs once, before the first use of any shared member. The message form must exist before
    ''' SetDefaultFont, because its window handle supplies the device context.
    ''' </summary>
    Shared Sub New()
        mImageListForm = New frmHtmlMessage
        ' Registers the new form as the default instance, so code that uses
        ' frmHtmlMessage.DefInstance gets this same form.
        frmHtmlMessage.DefInstance = mImageListForm

        ' enjoy control
        Select Case UCase(BExRegistryServices.RegistryGet("", "Enjoy", ""))
            ' The registry value is upper-cased first, so "hook" and "Hook" both match HOOK. Any
            ' unmatched or empty value leaves mFrogValue at 0, the same as OFF.
            Case "OFF"
                mFrogValue = 0
            Case "ON"
                mFrogValue = 1
            Case "HOOK"
                mFrogValue = 2
            Case Else
                'nop
        End Select

        If mFrogValue = 2 Then
            SapHookInit()
        End If

        ' These four flags are set to True here whatever the registry holds.
        mRecursive = True
        mWithFonts = True
        mWithFrog = True
        mWithColors = True

        SetDefaultFont(mImageListForm.Handle.ToInt32)
    End Sub

#End Region

#Region "tColor access functions"
    'The functions below are used in the old header definitions.

    Public Shared Function SAPColor(ByRef iId As RBtColor) As Integer
        Dim lColor As Color

        'make the grid pink so any in-place editing cntrls are easy to spot (pink is hard to see through)
        'this color is a logical color that is readonly, always remind that developer 
        'has to set this color in her/his code to make the source or target field(s) uneditable.
        lColor = Color.FromArgb(255, 0, 255)
        ' The value is the same for every iId. FromArgb(255, 0, 255) becomes the OLE color 255 +
        ' 0*256 + 255*65536 = 16711935.
        SAPColor = ColorTranslator.ToOle(lColor)
    End Function
#End Region

    ''' <summary>
    ''' obj is late-bound, so Charset, Name and Size are resolved at run time. If any assignment
    ''' fails, control jumps to L0, the remaining properties are left as they were, and the sub
    ''' returns without raising the error.
    ''' </summary>
    Private Sub SetProperFont(ByRef obj As Object)
        On Error GoTo L0
        Select Case GetUserDefaultLCID()
            Case 1028                          ' Taiwan
                obj.Charset = CHINESEBIG5_CHARSET
                obj.Name = "新細明體"
                obj.Size = 9
            Case 1041                          ' Japan
                obj.Charset = SHIFTJIS_CHARSET
                obj.Name = "ＭＳ Ｐゴシック"
                obj.Size = 9
            Case 1042                          ' Korea
                obj.Charset = HANGUL_CHARSET
                obj.Name = "굴림"
                obj.Size = 9
            Case 2052                          ' China (simplified)
                obj.Charset = CHINESESIMPLIFIED_CHARSET
                obj.Name = "宋体"
                obj.Size = 9
            ' For other locales the face name is set to an empty string with size 8, instead of
            ' size 9 as in the four East Asian cases.
            Case Else                          ' Rest of the world
                obj.Charset = DEFAULT_CHARSET
                obj.Name = ""
                obj.Size = 8
        End Select
        Exit Sub
L0:
        Err.Number = Err.Number
    End Sub

#Region "Init (Webdynpro Exchanger Plug-In)"
    ' ***************************************************************************************
    ' ReportDesigner 2005 Backend
    ' Init-Method (only for Plug-In)
    ' Called only once at the start of the app
    ' ***************************************************************************************
    Public Shared Sub InitDialog(Optional ByVal iControl = Nothing, Optional ByVal iControls = Nothing, Optional ByVal iRecursive = Nothing, Optional ByVal iWithFonts = Nothing, Optional ByVal iWithColors = Nothing, Optional ByVal iWithFrog = Nothing)
        'DO NOTHING!
        'This function has to be here as long as this dll is used as Bex-Addon as well as Application launcher.
        'Please remove the InitDialog-sourcecode from the new Options Dialog in Options.frm and leave this function empty.
    End Sub

    ''' <summary>
    ''' Selects the stock font into the window's device context, reads its face name, and then
    ''' restores the previous object and releases the context. The restore must come before
    ''' ReleaseDC so the device context is handed back in its original state.
    ''' </summary>
    Public Shared Sub SetDefaultFont(ByRef ihWnd As Integer)
        Dim lhDC As Integer
        Dim lreturn As Integer
        Dim loldHandle As Integer
        Dim FacenameString As New FixedLengthString(80)

        Try
            'get Active (topmost) window handle
            lreturn = GetActiveWindow()

            lhDC = GetDC(ihWnd)
            loldHandle = SelectObject(lhDC, GetStockObject(gcDefaultGuiFont))
            GetTextFace(lhDC, 80, FacenameString.Value)
            SelectObject(lhDC, loldHandle)
            ReleaseDC(ihWnd, lhDC)

            ' Keeps the characters before the first null terminator. If the buffer holds no null,
            ' InStr returns 0 and Left gets -1, which throws. The Catch then swallows it, so
            ' mFontName and mLCID keep their earlier values.
            mFontName = Left(FacenameString.Value, InStr(FacenameString.Value, vbNullChar) - 1)

            mLCID = GetUserDefaultLCID()
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "Beenden / Class Terminate, Release, Cleanup"

    ''' <summary>
    ''' Errors are ignored here, so a failure in CloseTraceFile still lets Trace.Flush run.
    ''' </summary>
    Private Sub Destroy()
        'clean up
        On Error Resume Next
        mtUIDs = Nothing
        BexDebug.CloseTraceFile()
        System.Diagnostics.Trace.Flush()
        On Error GoTo 0
    End Sub

    ''' <summary>
    ''' Clears shared state, so after one instance is disposed the other instances also see mtUIDs
    ''' as Nothing and tracing closed.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Destroy()
        GC.SuppressFinalize(Me)
    End Sub
#End Region

#Region "Get OS Version (moved from RFCOM component)"
    Private Shared gOSVersionString As String
    Private Shared gOSVersion As EnumOSVersion
    Private Shared gGotOSVersionInfo As Boolean

    Public Enum EnumOSVersion
        PRE95
        WIN95
        WIN98
        WINNT3
        WINME
        WINNT
        W2K
        WXP
    End Enum

    ''' <summary>
    ''' An instance property that reads shared cached data, so it returns the same string on every
    ''' instance.
    ''' </summary>
    Public ReadOnly Property OSVersionString() As String
        Get
            getOSVersionInfo()
            ' result is a string such as Windows 95, Windows 98, Windows NT 4.0 or Windows XP.
            Return gOSVersionString
        End Get
    End Property

    Public Shared ReadOnly Property OSVersion() As EnumOSVersion
        Get
            getOSVersionInfo()
            ' returns a valid OS version.
            Return gOSVersion
        End Get
    End Property

    Public Shared ReadOnly Property IsUnicodePlatform() As Boolean
        Get
            ' WINME is the fifth enum value, so WINME, WINNT, W2K and WXP return True, while
            ' PRE95, WIN95, WIN98 and WINNT3 return False.
            Return OSVersion >= EnumOSVersion.WINME
        End Get
    End Property

    Public Shared ReadOnly Property IsFullUnicodePlatform() As Boolean
        Get
            ' True only for W2K and WXP, the last two enum values.
            Return OSVersion >= EnumOSVersion.W2K
        End Get
    End Property

    Private Shared Sub getOSVersionInfo()
        ' Get version information for current OS
        ' =    0 for Windows 95
        ' =   10 for Windows 98
        ' =   90 for Windows Me
        ' =    4 for Windows NT 4.0
        ' =    0 for Windows 2000
        ' =    1 for Windows XP

        If gGotOSVersionInfo Then
            Exit Sub
        End If

        ' The flag is set before detection runs, so a version the code does not recognize stays
        ' cached. In that case the enum keeps its default PRE95 and the string stays Nothing.
        gGotOSVersionInfo = True

        Dim lMinorVersion As Integer

        ' Determine the Platformtype (OS)
        Select Case Environment.OSVersion.Platform

            Case PlatformID.Win32S
                gOSVersionString = "Win32 on Windows 3.1"
                gOSVersion = EnumOSVersion.PRE95

            Case PlatformID.Win32Windows
                ' On the Win32Windows platform the minor version decides: 0 means 95, 10 means 98
                ' and 90 means Me. Any other minor value leaves both fields unchanged.
                lMinorVersion = Environment.OSVersion.Version.Minor
                If lMinorVersion = 0 Then
                    ' Is Windows 95
                    gOSVersionString = "Windows 95"
                    gOSVersion = EnumOSVersion.WIN95
                ElseIf lMinorVersion = 10 Then
                    ' Is Windows 98
                    gOSVersionString = "Windows 98"
                    gOSVersion = EnumOSVersion.WIN98
                ElseIf lMinorVersion = 90 Then
                    ' Is Windows Me 
                    gOSVersionString = "Windows Me"
                    gOSVersion = EnumOSVersion.WINME
                End If

            Case PlatformID.Win32NT
                ' Is Windows-NT
                Select Case Environment.OSVersion.Version.Major
                    Case 3
                        ' Is Windows NT 3.51	
                        gOSVersionString = "Windows NT 3.51"
                        gOSVersion = EnumOSVersion.WINNT3
                    Case 4
                        ' Is Windows NT >= 4.0
                        gOSVersionString = "Windows NT 4.0"
                        gOSVersion = EnumOSVersion.WINNT
                    Case 5
                        ' For example, a version of 5.1 reaches this branch with a minor version
                        ' of 1 and is labeled Windows XP.
                        Select Case Environment.OSVersion.Version.Minor
                            Case 0
                                ' Is Windows 2000
                                gOSVersionString = "Windows 2000"
                                gOSVersion = EnumOSVersion.W2K
                            Case 1
                                ' Is Windows XP
                                gOSVersionString = "Windows XP"
                                gOSVersion = EnumOSVersion.WXP
                            Case Else
                                ' Unknown Version of Windows XP / NT > 5
                                ' do nothing
                        End Select
                    Case Else
                        'do nothing
                End Select
        End Select

    End Sub

#End Region

#Region "Struct/Enums for the halbs"
    ' Declare a TCHAR string of fixed length.
    ' New initializes it to spaces.
    ' Use it only for fixed length buffers.
    Public Structure FixedLengthString
        ''' <summary>
        ''' The fields are public, so code can write mValue directly and skip the padding or
        ''' truncation the Value setter applies.
        ''' </summary>
        Public mValue As String
        Public mSize As Short

        Public Sub New(ByVal Size As Integer)
            ' CType to Short throws an OverflowException when Size is above 32767.
            Me.mSize = CType(Size, Short)
            Me.mValue = New String(" "c, Me.mSize)
        End Sub

        Public Property Value() As String
            Get
                Return Me.mValue
            End Get
            Set(ByVal Value As String)
                ' Keeps the length at exactly mSize. With mSize 5, "ab" becomes "ab" followed by
                ' three spaces, and "abcdefg" becomes "abcde". Setting Nothing throws, because
                ' Length is read first.
                If Value.Length < Me.mSize Then
                    Me.mValue = Value & New String(" "c, Me.mSize - Value.Length)
                Else
                    Me.mValue = Value.Substring(0, Me.mSize)
                End If
            End Set
        End Property
    End Structure

    ''' <summary>
    ''' These are fixed numeric type codes, and the value 5 is not assigned.
    ''' </summary>
    Private Enum CRfcType
        RfcTypeChar = 0
        RfcTypeDate = 1
        RfcTypeBCD = 2
        RfcTypeTime = 3
        RfcTypeHex = 4
        RfcTypeNum = 6
        RfcTypeFloat = 7
        RfcTypeLong = 8
        RfcTypeShort = 9
        RfcTypeByte = 10
    End Enum
#End Region

#Region "InfoItem Enumerations deleted from RFCOM.dll (were available before NW04)"
    Public Enum PICTYPE
        ''' <summary>
        ''' -1 marks a picture whose type has not been set, which keeps it apart from PICTYPE_NONE
        ''' (0).
        ''' </summary>
        PICTYPE_UNINITIALIZED = (-1)
        PICTYPE_NONE = 0
        PICTYPE_BITMAP = 1
        PICTYPE_METAFILE = 2
        PICTYPE_ICON = 3
        PICTYPE_ENHMETAFILE = 4
    End Enum

    ''' <summary>
    ''' Passed ByRef to CreateIconIndirect. The bitmap handles are 32-bit Integer values, like the
    ''' other handles in this class.
    ''' </summary>
    Public Structure ICONINFO
        Dim fIcon As Boolean
        Dim xHotspot As Integer
        Dim yHotspot As Integer
        Dim hbmMask As Integer
        Dim hbmColor As Integer
    End Structure

#End Region

End Class
