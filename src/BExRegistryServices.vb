Imports Microsoft.Win32
Imports System.Runtime.InteropServices
Imports System.Diagnostics
Imports System.IO
Imports System.ComponentModel
Imports System.Configuration

''' <summary>
''' Registry Services for BEx Products.
''' </summary>
Public Class BExRegistryServices


#Region "Registry (Beginning under HKEY_CURRENT_USER key)"

    ' PLEASE LEAVE AS PRIVATE [Function through RegistryGet...()]
    Private Const HKEY_CURRENT_USER As Integer = &H80000001
    Private Const KEY_QUERY_VALUE As Short = 1
    Private Const KEY_SET_VALUE As Short = 2
    Private Const REG_SZ As Short = 1

    ''' <summary>
    ''' Base Registry Key of BEx Setting under Current User
    ''' </summary>
    ''' <remarks>Shall not be visible to outside functions</remarks>
    Private Const cKeyPrefix As String = "Software\SAP\BEx" ' PLEASE LEAVE AS PRIVATE [Function through RegistryGet...()]

    ''' <summary>
    ''' Base Registry Key of BEx Setting under Local Machine
    ''' </summary>
    Public Const cSAPBEXHKLM As String = "SOFTWARE\SAP\BEx"

#Region "SubKey Relative Setting Restore & Save - Operations only in CURRENT USER"
    ''' <summary>
    ''' Obtains a given entry, based on a delivered key + string value as default
    ''' </summary>
    ''' <param name="iSubKeyName">The KEY</param>
    ''' <param name="iValueName">The ValueID (e.g. "DefaultOpen")</param>
    ''' <param name="iDefault">default String Value if takes place, or cannot retrieve value (e.g. "0")</param>
    ''' <returns>the String Value in Registry (e.g. "1"), or Default Value</returns>
    ''' <remarks>under CURRENTUSER</remarks>
    Public Shared Function RegistryGet(ByVal iSubKeyName As String, ByVal iValueName As String, _
        Optional ByVal iDefault As String = "") As String    ' shall not appear maybe public outside

        Dim lSubKey As Microsoft.Win32.RegistryKey = Nothing ' shall not appear maybe public outside
        Dim lFound As Boolean = False
        Dim lValue As String = ""
        Dim lKey As String

        ' An empty iSubKeyName addresses the base key itself: "OLAP" gives Software\SAP\BEx\OLAP,
        ' and "" gives Software\SAP\BEx.
        lKey = cKeyPrefix & HelperFunctions.IIfString(iSubKeyName <> String.Empty, "\" & iSubKeyName, "")

        Try
            lSubKey = Registry.CurrentUser.OpenSubKey(lKey)
            If lSubKey Is Nothing Then
                RegistryGet = iDefault ' does not exist
                Exit Function
            End If

            ' GetValue returns iDefault when the value is missing. A DWORD value comes back as its
            ' decimal text. A value that cannot convert to String, such as a multi-string, throws,
            ' and the default is used.
            lValue = lSubKey.GetValue(iValueName, iDefault)

            lFound = True
        Catch ex As Exception
        Finally
            If Not lSubKey Is Nothing Then lSubKey.Close()
        End Try

        ' Errors while opening or reading reach the caller only as iDefault, never as an
        ' exception.
        If Not lFound Then lValue = iDefault
        RegistryGet = lValue


    End Function
    ''' <summary>
    ''' Obtains a given entry, based on a delivered key + REG_SZ string value as default
    ''' </summary>
    ''' <param name="iSubKeyName">The KEY</param>
    ''' <param name="iValueName">The ValueID (e.g. "DefaultOpen")</param>
    ''' <param name="iDefault">default String Value if takes place, or cannot retrieve value (e.g. "0")</param>
    ''' <returns>the String Value in Registry (e.g. "1"), or Default Value</returns>
    ''' <remarks>under LOCALMACHINE</remarks>
    Public Shared Function RegistryGetHKLMValue(ByVal iSubKeyName As String, ByVal iValueName As String, _
       Optional ByVal iDefault As String = "") As String    ' shall not appear maybe public outside

        Dim lSubKey As Microsoft.Win32.RegistryKey = Nothing ' shall not appear maybe public outside
        Dim lFound As Boolean = False
        Dim lValue As String = ""
        Dim lKey As String

        ' Registry key names are case-insensitive, so this is the same path as cSAPBEXHKLM, read
        ' under HKEY_LOCAL_MACHINE instead of the current user.
        lKey = cKeyPrefix & HelperFunctions.IIfString(iSubKeyName <> String.Empty, "\" & iSubKeyName, "")

        Try
            lSubKey = Registry.LocalMachine.OpenSubKey(lKey)
            If lSubKey Is Nothing Then
                RegistryGetHKLMValue = iDefault ' does not exist
                Exit Function
            End If

            lValue = lSubKey.GetValue(iValueName, iDefault)

            lFound = True
        Catch ex As Exception
        Finally
            If Not lSubKey Is Nothing Then lSubKey.Close()
        End Try

        If Not lFound Then lValue = iDefault
        RegistryGetHKLMValue = lValue

    End Function

    ''' <summary>
    ''' Obtains a given entry, based on a delivered key + integer value as default
    ''' </summary>
    ''' <param name="iSubKeyName">The KEY</param>
    ''' <param name="iValueName">The ValueID</param>
    ''' <param name="iDefault">default Integer Value if takes place, or cannot retrieve value</param>
    ''' <returns>the Integer Value in Registry, or Default Value</returns>
    ''' <remarks>under CURRENTUSER</remarks>
    Public Shared Function RegistryGetInt(ByVal iSubKeyName As String, ByVal iValueName As String, _
        Optional ByVal iDefault As Integer = 0) As Integer    ' shall not appear maybe public outside

        Try
            ' iDefault goes in as text, so a missing value parses back to itself. Text that is not
            ' a whole number or overflows Integer, such as "abc" or "3000000000", also returns
            ' iDefault.
            RegistryGetInt = Integer.Parse(RegistryGet(iSubKeyName, iValueName, iDefault.ToString))
        Catch ex As Exception
            RegistryGetInt = iDefault
        End Try

    End Function

    ''' <summary>
    ''' Obtains a given entry, based on a delivered key + boolean value as default
    ''' </summary>
    ''' <param name="iSubKeyName">The KEY</param>
    ''' <param name="iValueName">The ValueID</param>
    ''' <param name="iDefault">default Boolean Value if takes place, or cannot retrieve value</param>
    ''' <returns>the Boolean Value in Registry, or Default Value</returns>
    ''' <remarks>under CURRENTUSER</remarks>
    Public Shared Function RegistryGetBool(ByVal iSubKeyName As String, ByVal iValueName As String, _
        Optional ByVal iDefault As Boolean = False) As Boolean    ' shall not appear maybe public outside

        ' local block
        Dim lValue As Boolean
        Dim lSubKey As Microsoft.Win32.RegistryKey = Nothing ' shall not appear maybe public outside
        Dim lFound As Boolean = False
        Dim lVal As String = ""
        Dim lKey As String

        lKey = cKeyPrefix & HelperFunctions.IIfString("" <> iSubKeyName, "\" & iSubKeyName, "")

        ' try to catch the value
        Try
            lSubKey = Registry.CurrentUser.OpenSubKey(lKey)
            If lSubKey Is Nothing Then
                RegistryGetBool = iDefault ' does not exist
                Exit Function
            End If

            ' Without a default, GetValue returns Nothing for a missing value, which leaves lFound
            ' False.
            lVal = lSubKey.GetValue(iValueName)

            If Not lVal Is Nothing Then
                ' Boolean.Parse accepts only "True" or "False" in any case, with surrounding
                ' blanks. "1", "0" or a DWORD value throw, and iDefault is returned.
                ' RegistrySetBool writes "True" or "False", so its values round-trip.
                lValue = Boolean.Parse(lVal)
                lFound = True
            End If
        Catch ex As Exception
        Finally
            If Not lSubKey Is Nothing Then lSubKey.Close()
        End Try

        If Not lFound Then lValue = iDefault
        Return (lValue)

    End Function

    ''' <summary>
    ''' Obtains a given entry (as String), based on a delivered key + boolean value as default, for a ENUM data type of values.
    ''' Convert Enumerated value to string via .GetName(); Use .Format() to show strings in a list box.
    ''' </summary>
    ''' <param name="iSubKeyName">The KEY</param>
    ''' <param name="iValueName">The ValueID</param>
    ''' <param name="iDefault">default ENUM Value if takes place, or cannot retrieve value</param>
    ''' <returns>the ENUM Value in Registry, or Default Value</returns>
    ''' <remarks>under CURRENTUSER</remarks>
    Public Shared Function RegistryGetEnum(ByVal iSubKeyName As String, ByVal iValueName As String, _
ByVal iType As System.Type, Optional ByVal iDefault As [Enum] = Nothing) As [Enum]    ' shall not appear maybe public outside

        ' local block
        Dim lSubKey As Microsoft.Win32.RegistryKey = Nothing ' shall not appear maybe public outside
        Dim lVal As String = ""
        Dim lKey As String
        Dim retVal = iDefault

        lKey = cKeyPrefix & HelperFunctions.IIfString("" <> iSubKeyName, "\" & iSubKeyName, "")

        ' try to catch the value
        Try
            lSubKey = Registry.CurrentUser.OpenSubKey(lKey)
            If lSubKey Is Nothing Then
                Return iDefault ' does not exist
            End If

            lVal = lSubKey.GetValue(iValueName)

            If Not lVal Is Nothing Then
                ' Enum.Parse here is case-sensitive and accepts a member name or a number,
                ' including numbers that match no member. An unknown name, or an iType that is not
                ' an enum, is swallowed and iDefault returned. If iDefault is Nothing and the
                ' value is missing, Nothing is returned.
                retVal = System.Enum.Parse(iType, lVal)
            End If
        Catch ex As Exception
        Finally
            If Not lSubKey Is Nothing Then lSubKey.Close()
        End Try

        Return (retVal)

    End Function
    ''' <summary>
    ''' Parameters used for defining registry key sequrity.    
    ''' </summary>
    Public Structure SECURITY_ATTRIBUTES
        Public nLength As Integer
        Public lpSecurityDescriptor As Integer
        Public bInheritHandle As Integer
    End Structure

    ''' <summary>
    ''' setting a registry entry given a key + value pair and the value itself
    ''' </summary>
    ''' <param name="iSubKeyName">is the Setting Key on which ValueID belongs within the Setting Group (e.g. "OlapProvider")</param>
    ''' <param name="iValueName">is the Value Within the Setting Group (e.g. "DefaultOpen")</param>
    ''' <param name="iValue">is the value to be set</param>
    ''' <remarks>Generally will be setting the setting under CURRENTUSER; <see cref="RegistrySetHKLMNamed">Registry at Local Machine (HKLM) sits in RegistrySetHKLMNamed</see></remarks>
    Public Shared Sub RegistrySet(ByVal iSubKeyName As String, ByVal iValueName As String, ByVal iValue As String)

        Dim lKey As String

        lKey = cKeyPrefix & HelperFunctions.IIfString("" <> iSubKeyName, "\" & iSubKeyName, "")

        Dim lSubKey As Microsoft.Win32.RegistryKey = Nothing

        Try
            ' CreateSubKey opens the key for writing and creates the path if needed. Any failure,
            ' such as missing write access, is swallowed, so the caller cannot tell whether the
            ' value was stored.
            lSubKey = Registry.CurrentUser.CreateSubKey(lKey)
            ' A String argument is stored as REG_SZ. The Int, Bool and Enum setters all pass text,
            ' so these setters only ever store strings.
            lSubKey.SetValue(iValueName, iValue)
            lSubKey.Close()
        Catch ex As Exception
            ' nothing
        Finally
            If Not lSubKey Is Nothing Then lSubKey.Close()
        End Try

    End Sub

    ''' <summary>
    ''' setting a registry ENTRY given a key + value pair and the integer VALUE itself
    ''' </summary>
    ''' <param name="iSubKeyName">is the Setting Key on which ValueID belongs within the Setting Group (e.g. "OlapProvider")</param>
    ''' <param name="iValueName">is the Value Within the Setting Group (e.g. "DefaultOpen")</param>
    ''' <param name="iValue">is the value to be set as integer value</param>
    ''' <remarks>Generally will be setting the setting under CURRENTUSER; <see cref="RegistrySetHKLMNamed">Registry at Local Machine (HKLM) sits in RegistrySetHKLMNamed</see></remarks>
    Public Shared Sub RegistrySetInt(ByVal iSubKeyName As String, ByVal iValueName As String, ByVal iValue As Integer)
        RegistrySet(iSubKeyName, iValueName, iValue.ToString)
    End Sub

    ''' <summary>
    ''' setting a registry ENTRY given a key + value pair and the boolean VALUE itself
    ''' </summary>
    ''' <param name="iSubKeyName">is the Setting Key on which ValueID belongs within the Setting Group (e.g. "OlapProvider")</param>
    ''' <param name="iValueName">is the Value Within the Setting Group (e.g. "DefaultOpen")</param>
    ''' <param name="iValue">is the value to be set as boolean value</param>
    ''' <remarks>Generally will be setting the setting under CURRENTUSER; <see cref="RegistrySetHKLMNamed">Registry at Local Machine (HKLM) sits in RegistrySetHKLMNamed</see></remarks>
    Public Shared Sub RegistrySetBool(ByVal iSubKeyName As String, ByVal iValueName As String, ByVal iValue As Boolean)
        RegistrySet(iSubKeyName, iValueName, iValue.ToString)
    End Sub

    ''' <summary>
    ''' setting a registry entry given a key + value pair and the ENUM VALUE itself
    ''' </summary>
    ''' <param name="iSubKeyName">is the Setting Key on which ValueID belongs within the Setting Group (e.g. "OlapProvider")</param>
    ''' <param name="iValueName">is the Value Within the Setting Group (e.g. "DefaultOpen")</param>
    ''' <param name="iValue">is the value to be set</param>
    ''' <remarks>Generally will be setting the setting under CURRENTUSER</remarks>
    Public Shared Sub RegistrySetEnum(ByVal iSubKeyName As String, ByVal iValueName As String, ByVal iValue As System.Enum)
        ' GetName returns Nothing for a value with no single member name, such as combined flags.
        ' SetValue then fails inside RegistrySet and nothing is written. A Nothing iValue throws
        ' here, before RegistrySet is reached.
        RegistrySet(iSubKeyName, iValueName, System.Enum.GetName(iValue.GetType(), iValue))
    End Sub

    ''' <summary>
    ''' Delete a given subkey via a given hierarchy or a given value under a given subkey hierarchy
    ''' </summary>
    ''' <param name="iSubKeyName">The KEY</param>
    ''' <param name="iValueName">The ValueID (e.g. "DefaultOpen"); if not delivered will delete the Hierarchy upon the SubKey, otherwise just the value under the SubKey</param>
    ''' <remarks>under CURRENTUSER</remarks>
    Public Shared Sub RegistryDelete(ByVal iSubKeyName As String, Optional ByVal iValueName As String = "")

        Dim lKey As String

        lKey = cKeyPrefix & HelperFunctions.IIfString("" <> iSubKeyName, "\" & iSubKeyName, "")

        Dim lSubKey As Microsoft.Win32.RegistryKey = Nothing

        Try
            ' If the key does not exist, lSubKey stays Nothing and DeleteValue fails. That
            ' error, like a missing value or a missing tree, reaches only the trace and never the
            ' caller.
            lSubKey = Registry.CurrentUser.OpenSubKey(lKey, True)

            If Len(iValueName) > 0 Then
                lSubKey.DeleteValue(iValueName)
            Else
                ' With no value name the whole sub-key tree is removed. An empty iSubKeyName here
                ' deletes Software\SAP\BEx with every BEx setting of the current user.
                Registry.CurrentUser.DeleteSubKeyTree(lKey)
            End If

        Catch ex As Exception
            BExTrace.WriteException("-", ex)
        Finally
            If Not lSubKey Is Nothing Then lSubKey.Close()
        End Try

    End Sub

#End Region ' SUB KEY HIERARCHIES SETTINGS - Operations only in CURRENTUSER

#Region "FIXED HIVE Route Operations (directly apply to non SAP BEx-specific hives)"

    ''' <summary>
    ''' generic entry to retrieve what could be in Registry Class Item or 
    ''' </summary>
    ''' <param name="ikey1">Key within Symbol (e.g. InteractiveDesigner)</param>
    ''' <param name="ikey2">Hive Key (e.g. Shell\Open\Command")</param>
    ''' <param name="iLocalMachine">True if decide to collect entry from Local Machine; otherwise false</param>
    ''' <returns>String with the RESULT TO BE OBTAINED</returns>
    ''' <remarks>Work either Standard HKEY_CLASSES_ROOT, or with LOCAL_MACHINE</remarks>
    Public Shared Function registryEntry(ByRef ikey1 As String, ByRef ikey2 As String, Optional ByVal iLocalMachine As Boolean = False) As String

        Dim lSubKey As Microsoft.Win32.RegistryKey = Nothing
        Dim lResult As String = ""

        ' ikey1 is a key path and ikey2 a value name read from that key, not a sub-key. A missing
        ' key gives "", but a missing value gives Nothing.
        If Not iLocalMachine Then
            ' Obtain the results from Symbol 
            Try
                lSubKey = Registry.ClassesRoot.OpenSubKey(ikey1)
                If lSubKey Is Nothing Then
                    registryEntry = lResult
                    Exit Function
                End If

                lResult = lSubKey.GetValue(ikey2)
            Catch ex As Exception
            Finally
                If Not lSubKey Is Nothing Then lSubKey.Close()
            End Try


            Return lResult
        Else
            Try
                lSubKey = Registry.LocalMachine.OpenSubKey(ikey1)
                If lSubKey Is Nothing Then
                    registryEntry = lResult
                    Exit Function
                End If

                lResult = lSubKey.GetValue(ikey2)
            Catch ex As Exception
            Finally
                If Not lSubKey Is Nothing Then lSubKey.Close()
            End Try

            Return lResult
        End If

    End Function

    ''' <summary>
    ''' Obtains a given HKEY_CLASSES_ROOT entry if takes place, otherwise an empty String, if the universe cannot be parsed
    ''' </summary>
    ''' <param name="ikey1">Key within Symbol (e.g. InteractiveDesigner)</param>
    ''' <param name="ikey2">The ValueID (e.g. shell or "Shell\Open\Command")</param>
    ''' <param name="iDefault">default String Value if takes place, or cannot retrieve value (e.g. "0")</param>
    ''' <returns>the String Value in Registry (e.g. ""C:\Programs...), or Default Value</returns>
    ''' <remarks>under HKCR</remarks>
    Public Shared Function RegistryGetHKCR(ByRef ikey1 As String, ByRef ikey2 As String, Optional ByVal iDefault As String = "") As String    ' shall not appear maybe public outside

        Dim lSubKey As Microsoft.Win32.RegistryKey = Nothing ' shall not appear maybe public outside
        Dim lFound As Boolean = False
        Dim lValue As String = ""

        Try
            lSubKey = Registry.ClassesRoot.OpenSubKey(ikey1 & "\" & ikey2)
            If lSubKey Is Nothing Then
                RegistryGetHKCR = iDefault ' does not exist
                Exit Function
            End If

            ' A key that exists but has no default value yields Nothing with lFound set, so the
            ' caller receives Nothing, not iDefault. VB treats it as equal to "", and Len gives 0.
            lValue = lSubKey.GetValue("")

            lFound = True
        Catch ex As Exception
        Finally
            If Not lSubKey Is Nothing Then lSubKey.Close()
        End Try

        If Not lFound Then lValue = iDefault
        RegistryGetHKCR = lValue

    End Function

    ''' <summary>
    ''' Obtains a given HKEY_LOCAL_MACHINE entry if takes place, otherwise an empty String, if the universe cannot be parsed
    ''' </summary>
    ''' <param name="ikey1">Key within Symbol (e.g. InteractiveDesigner)</param>
    ''' <param name="ikey2">The ValueID (e.g. shell or "Shell\Open\Command")</param>
    ''' <param name="iDefault">default String Value if takes place, or cannot retrieve value (e.g. "0")</param>
    ''' <returns>the String Value in Registry (e.g. ""C:\Programs...), or Default Value</returns>
    ''' <remarks>under HKLM</remarks>
    Public Shared Function RegistryGetHKLM(ByRef ikey1 As String, ByRef ikey2 As String, Optional ByVal iDefault As String = "") As String    ' shall not appear maybe public outside

        Dim lSubKey As Microsoft.Win32.RegistryKey = Nothing ' shall not appear maybe public outside
        Dim lFound As Boolean = False
        Dim lValue As String = ""

        Try
            lSubKey = Registry.LocalMachine.OpenSubKey(ikey1 & "\" & ikey2)
            If lSubKey Is Nothing Then
                RegistryGetHKLM = iDefault ' does not exist
                Exit Function
            End If

            lValue = lSubKey.GetValue("")

            lFound = True
        Catch ex As Exception
        Finally
            If Not lSubKey Is Nothing Then lSubKey.Close()
        End Try

        If Not lFound Then lValue = iDefault
        RegistryGetHKLM = lValue

    End Function

    ''' <summary>
    ''' Obtains a given HKEY_LOCAL_MACHINE entry if takes place, otherwise an empty String, if the universe cannot be parsed
    ''' </summary>
    ''' <param name="ikey1">Key within Symbol (e.g. InteractiveDesigner)</param>
    ''' <param name="ikey2">The ValueID (e.g. shell or "Shell\Open\Command")</param>
    ''' <param name="iName">The NAME of the Value aimed to be retrieved (e.g. ExcludedUsages)</param>
    ''' <param name="iDefault">default String Value if takes place, or cannot retrieve value (e.g. "0")</param>
    ''' <returns>the String Value in Registry (e.g. ""C:\Programs...), or Default Value</returns>
    ''' <remarks>under HKLM</remarks>
    Public Shared Function RegistryGetHKLMNamed(ByRef ikey1 As String, ByRef ikey2 As String, _
       ByRef iName As String, Optional ByVal iDefault As String = "") As String    ' shall not appear maybe public outside

        Dim lSubKey As Microsoft.Win32.RegistryKey = Nothing ' shall not appear maybe public outside
        Dim lFound As Boolean = False
        Dim lValue As String = ""

        Try
            lSubKey = Registry.LocalMachine.OpenSubKey(ikey1 & "\" & ikey2)
            If lSubKey Is Nothing Then
                RegistryGetHKLMNamed = iDefault ' does not exist
                Exit Function
            End If

            ' A missing value name returns Nothing rather than iDefault; iDefault applies only
            ' when the key is missing or reading fails.
            lValue = lSubKey.GetValue(iName)

            lFound = True
        Catch ex As Exception
        Finally
            If Not lSubKey Is Nothing Then lSubKey.Close()
        End Try

        If Not lFound Then lValue = iDefault
        RegistryGetHKLMNamed = lValue

    End Function


    ''' <summary>
    ''' Sets a String Value under a given setting name base under HKEY_LOCAL_MACHINE
    ''' </summary>
    ''' <param name="ikey1">Key within Symbol (e.g. InteractiveDesigner)</param>
    ''' <param name="ikey2">The ValueID (e.g. shell or "Shell\Open\Command")</param>
    ''' <param name="iName">The NAME of the Value aimed to be retrieved (e.g. ExcludedUsages)</param>
    ''' <param name="iValue">the String Value in Registry (e.g. ""C:\Programs...)</param>
    Public Shared Sub RegistrySetHKLMNamed(ByRef ikey1 As String, ByRef ikey2 As String, ByVal iName As String, ByVal iValue As String)

        Dim myKey As Microsoft.Win32.RegistryKey = Nothing

        Try
            myKey = Registry.LocalMachine.OpenSubKey(ikey1 & "\" & ikey2, True)
            ' Opens for writing first and creates the key only if it is missing. Errors are
            ' swallowed, so the caller gets no signal of failure.
            If myKey Is Nothing Then myKey = Registry.LocalMachine.CreateSubKey(ikey1 & "\" & ikey2)

            If myKey Is Nothing Then Exit Sub
            myKey.SetValue(iName, iValue)
        Catch ex As Exception
        Finally
            If Not myKey Is Nothing Then myKey.Close()
        End Try

    End Sub

#End Region

#Region "xx OBSOLETE to be REMOVED"
    ''' <summary>
    ''' Pls try NOT to use this function (name, and real operation are mixed-up. As the name states Current
    ''' User, please use RegistryGetHKCR
    ''' </summary>
    Public Shared Function xGetRegistryEntry(ByRef key1 As String, ByRef key2 As String, _
Optional ByRef local_machine As Boolean = False) As String

        Dim result As String = ""
        Dim key_obj As Microsoft.Win32.RegistryKey = Nothing
        Dim sub_key_obj As Microsoft.Win32.RegistryKey = Nothing

        If Not local_machine Then

            Try
                ' Unlike registryEntry, key2 here is a sub-key of key1 whose default value is
                ' read. Only security and argument errors are caught; any other exception reaches
                ' the caller. The Return statements still run Finally, so both keys are closed.
                key_obj = Registry.ClassesRoot.OpenSubKey(key1)
                If key_obj Is Nothing Then Return result
                sub_key_obj = key_obj.OpenSubKey(key2)
                If sub_key_obj Is Nothing Then Return result
                result = CStr(sub_key_obj.GetValue(""))
            Catch ex As Security.SecurityException
                ' do nothing
            Catch ex As ArgumentException
                ' do nothing
            Finally
                If Not sub_key_obj Is Nothing Then sub_key_obj.Close()
                If Not key_obj Is Nothing Then key_obj.Close()
            End Try

        Else

            Try
                key_obj = Registry.LocalMachine.OpenSubKey(key1)
                If key_obj Is Nothing Then Return result
                sub_key_obj = key_obj.OpenSubKey(key2)
                If sub_key_obj Is Nothing Then Return result
                result = CStr(sub_key_obj.GetValue(""))
            Catch ex As Security.SecurityException
                ' do nothing
            Catch ex As ArgumentException
                ' do nothing
            Finally
                If Not sub_key_obj Is Nothing Then sub_key_obj.Close()
                If Not key_obj Is Nothing Then key_obj.Close()
            End Try

        End If

        Return result

    End Function

#End Region

#End Region ' REGISTRY

#Region "AddIn Component Installed Check"


    ''' <summary>
    ''' Resolves a ProgID to its CLSID from the default value of HKCR\&lt;ProgID&gt;\clsid. It
    ''' returns "" or Nothing when neither ProgID form is registered; VB compares both as equal to
    ''' "".
    ''' </summary>
    Private Shared Function GetClsID(ByVal iCompName As String) As String

        Dim sKey As String
        Dim sClsID As String


        sKey = "clsid"
        sClsID = RegistryGetHKCR(iCompName, sKey)

        If sClsID = "" Then
            ' Falls back to the version-dependent ProgID, so "MICRLGInterface.Connect" becomes
            ' "MICRLGInterface.Connect.1". Only ".1" is tried.
            sKey = iCompName & ".1"
            sClsID = RegistryGetHKCR(sKey, "clsid")
        End If


        Return sClsID

    End Function

    ''' <summary>
    ''' Check if a given Class product is installed, and provide its Version complemented with .
    ''' </summary>
    ''' <param name="iClassName">Add In (e.g. MICRLGInterface.Connect)</param>
    ''' <param name="eVersion">Version (e.g. 8.0.22.0)</param>
    ''' <returns>True if Connection is installed</returns>
    Public Shared Function CheckComponentInstalled(ByVal iClassName As String, Optional ByRef eVersion As Object = Nothing) As Boolean

        ' True means only that a CLSID and an InProcServer32 path are registered. The file itself
        ' is touched only when a version is requested.
        Dim sClsID As String
        Dim sKeyFullPath As String
        Dim sKey As String

        Dim sKeyPath As String


        'use version independent progid to get the classid in HKCR
        sClsID = GetClsID(iClassName)
        'does Extensible ClassKey exists under HKCR

        If Len(sClsID) <> 0 Then

            sKey = "clsid"
            sKeyPath = sClsID & "\" & "InProcServer32"

            ' Reads the default value of HKCR\clsid\{CLSID}\InProcServer32, which holds the server
            ' file path. A component without an InProcServer32 entry counts as not installed.
            sKeyFullPath = RegistryGetHKCR(sKey, sKeyPath)

            If Len(sKeyFullPath) <> 0 Then
                If Not IsNothing(eVersion) Then
                    ' GetFileVersion is not guarded here, so a registered path whose file is gone
                    ' raises FileNotFoundException to the caller instead of returning False.
                    eVersion = GetFileVersion(sKeyFullPath)
                End If
                Return True
            End If

        End If

        Return False

    End Function

    ''' <summary>
    ''' Brought from RegistryServices
    ''' </summary>
    Public Shared Function GetFileVersion(ByRef fileName As String) As String
        Dim versObj As FileVersionInfo = FileVersionInfo.GetVersionInfo(fileName)
        Return versObj.FileMajorPart & "." & versObj.FileMinorPart & "." & versObj.FileBuildPart & "." & versObj.FilePrivatePart
    End Function

#End Region ' AddIn Component Installed Check


#Region "Configuration .config file Settings [will concentrate most of the necessary settings on SSOTicketEXK.Config]"

    ''' <summary>
    ''' Obtains a list of possible SETTINGS within a giving application (e.g. reading SSOTicket.config file if application is SSOTicket) 
    ''' based on a delivered SECTION.
    ''' </summary>
    ''' <param name="iAppName">The AppKEy Name in App.config file</param>
    ''' <param name="iSection">The ValueID under the APP KEY name (e.g. QASCOM)</param>
    ''' <returns>the two column array of settings retrieved or nothing</returns>
    Public Shared Function GetAllSettings(ByVal iAppName As String, ByVal iSection As String) As String(,)
        Try
            ' Reads HKEY_CURRENT_USER\Software\VB and VBA Program Settings\iAppName\iSection, not
            ' the BEx key, as rows of key and value. Callers must handle Nothing, which is
            ' returned on error and when the section holds no settings.
            GetAllSettings = Microsoft.VisualBasic.GetAllSettings(iAppName, iSection)
        Catch ex As Exception
            BExTrace.WriteExceptionADMIN("Lacking Registry Access for GetAllSettings() [HKEY_CURRENT_USER\Software\VB and VBA Program Settings ] AppKEy=" & iAppName & " SECTION=" & iSection, ex)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Saves a given setting in a given APPKEY (e.g. most of the times SSOTicket), in a given SECTION (e.g. QASCOM), in a given KEY (DefaultSystem), in a given SETTING Value (e.g. QA050)
    ''' </summary>
    Public Shared Sub SaveSetting(ByVal AppName As String, ByVal Section As String, ByVal Key As String, ByVal Setting As String)
        Try
            ' Writes under the same VB and VBA Program Settings tree; failures are only traced.
            Microsoft.VisualBasic.SaveSetting(AppName, Section, Key, Setting)
        Catch ex As Exception
            BExTrace.WriteExceptionADMIN("Lacking Registry Access for SaveSetting() [HKEY_CURRENT_USER\Software\VB and VBA Program Settings ] AppKEy=" & AppName & " SECTION=" & Section & " KEY=" & Key & " Setting=" & Setting, ex)
        End Try
    End Sub

    ' based on App Setting file such as SSOTicket.Config file
    ''' <summary>
    ''' Retrieving a basic setting from
    ''' </summary>
    Public Shared Function GetApplicationSetting(ByVal iKey As String, Optional ByVal iDefault As String = "") As String

        BExTrace.WriteLine("Obtaining Application Setting iKey=" & iKey)

        Try
            GetApplicationSetting = System.Configuration.ConfigurationSettings.AppSettings.Item(iKey)
            ' A missing key gives Nothing, and VB's = treats Nothing and "" alike, so an entry
            ' with an empty value also falls back to iDefault.
            If GetApplicationSetting = vbNullString Then
                GetApplicationSetting = iDefault
            End If
        Catch ex As Exception
            BExTrace.WriteLine("not present, set to Default=" & iDefault)
            GetApplicationSetting = iDefault
        End Try

        BExTrace.WriteLine("Obtained Application Setting iKey=" & iKey & " iValue=" & GetApplicationSetting)

    End Function

    ''' <summary>
    ''' Gets Application Setting From Config file if integer value
    ''' </summary>
    Public Shared Function GetApplicationSettingInt(ByVal iKey As String, Optional ByVal iDefault As Integer = 0) As Integer
        Try
            ' iDefault is passed as text, so a missing key parses back to it. A present but
            ' non-numeric entry is traced, and iDefault is returned.
            GetApplicationSettingInt = Integer.Parse(GetApplicationSetting(iKey, iDefault.ToString))
        Catch ex As Exception
            BExTrace.WriteException("$ Bad Format ", ex)
            GetApplicationSettingInt = iDefault
        End Try
    End Function

    ''' <summary>
    ''' Gets Application Setting From Config file if boolean value
    ''' </summary>
    Public Shared Function GetApplicationSettingBool(ByVal iKey As String, Optional ByVal iDefault As Boolean = False) As Boolean
        Try
            GetApplicationSettingBool = Boolean.Parse(GetApplicationSetting(iKey, iDefault.ToString))
        Catch ex As Exception
            BExTrace.WriteException("$ Bad Format ", ex)
            GetApplicationSettingBool = iDefault
        End Try
    End Function

#End Region ' FIND SETTINGS

#Region "Registry and Application Configurations Combined (RegistrySetting and App.Config"
    ''' <summary>
    ''' Retrieve a given setting based on a "SUBKEY" and a "VALUEKEY" pair. If Config file is being overwritten with similar setting it is being obtained from config file.
    ''' </summary>
    ''' <param name="iKey">The KEY Setting Adress (e.g. Software\SAP\BEx\OLAP\DataProviders) parsed as BOTH .config file setting and Registry setting</param>
    ''' <param name="iValueName">The VALUE setting Adress (e.g. SourceWarehouse)</param>
    ''' <param name="iDefault">if exists a default value is returned in case setting not found - e.g. "BW"</param>
    ''' <returns>the value found in registry or the .config appsettings, the iDefault value, otherwise</returns>
    ''' <remarks>restoration should occur from the top-most ancestor to the actual derivation</remarks>
    Public Shared Function GetRegAppSetting(ByVal iKey As String, ByVal iValueName As String, Optional ByVal iDefault As String = "") As String
        ' The registry value is read first and becomes the default for the config lookup, so an
        ' appSettings entry wins over the registry, which wins over iDefault. The config key is
        ' iKey and iValueName joined with no separator: "OLAP\DataProviders" and "SourceWarehouse"
        ' give "OLAP\DataProvidersSourceWarehouse", while the registry path is
        ' Software\SAP\BEx\OLAP\DataProviders. iKey must be relative to Software\SAP\BEx, since
        ' RegistryGet adds that prefix itself.
        GetRegAppSetting = BExRegistryServices.GetApplicationSetting(iKey & iValueName, RegistryGet(iKey, iValueName, iDefault))
        BExTrace.WriteLine("Obtained RegAppSetting iKey=" & iKey & " iValueName=" & iValueName & " iValue=" & GetRegAppSetting)
    End Function

    ''' <summary>
    ''' Retrieves an integer setting based on a "SUBKEY" and a "VALUEKEY" pair from whatever locations (.config file, registrySetting) 
    ''' </summary>
    ''' <param name="iKey">The KeyName for the Registry and VB Configuration Setting (e.g. Software\VB and VBA Program Settings\SSOTicket\OLAP\DataProviders)</param>
    ''' <param name="iValueName">The ValueName for the Registry and VB Configuration Setting (e.g. SourceWarehouse)</param>
    ''' <param name="iDefault">The integer value, if takes place, of the setting integer value</param>
    Public Shared Function GetRegAppSettingInt(ByVal iKey As String, ByVal iValueName As String, Optional ByVal iDefault As Integer = 0) As Integer
        ' Same precedence as GetRegAppSetting: config entry over registry over iDefault. A config
        ' entry that is not a valid integer is traced, and the registry value is used instead.
        GetRegAppSettingInt = BExRegistryServices.GetApplicationSettingInt(iKey & iValueName, BExRegistryServices.RegistryGetInt(iKey, iValueName, iDefault))
        BExTrace.WriteLine("Obtained RegAppSetting iKey=" & iKey & " iValueName=" & iValueName & " iValue=" & (GetRegAppSettingInt))
    End Function

    ''' <summary>
    ''' Retrieves a boolean setting based on a "SUBKEY" and a "VALUEKEY" pair from whatever locations (.config file, registrySetting) 
    ''' </summary>
    ''' <param name="iKey">The KeyName for the Registry and VB Configuration Setting (e.g. Software\VB and VBA Program Settings\SSOTicket\OLAP\DataProviders)</param>
    ''' <param name="iValueName">The ValueName for the Registry and VB Configuration Setting (e.g. SourceWarehouse)</param>
    ''' <param name="iDefault">The bool value, if takes place, of the setting bool value</param>
    Public Shared Function GetRegAppSettingBool(ByVal iKey As String, ByVal iValueName As String, Optional ByVal iDefault As Boolean = False) As Boolean
        ' Same precedence again. A config entry other than True or False falls back to the
        ' registry value.
        GetRegAppSettingBool = BExRegistryServices.GetApplicationSettingBool(iKey & iValueName, BExRegistryServices.RegistryGetBool(iKey, iValueName, iDefault))
        BExTrace.WriteLine("Obtained RegAppSetting iKey=" & iKey & " iValueName=" & iValueName & " iValue=" & (GetRegAppSettingBool))
    End Function

#End Region ' Combine Registry Settings and .Config App Settings

#Region "FrontEndUsage by Add In Install Key under HKEY_LOCAL_MACHINE"

    ''' <summary>
    ''' Keeps a per-add-in usage count as a string value named iAppKey under
    ''' HKLM\SOFTWARE\SAP\BEx\FrontendUsage.
    ''' </summary>
    Public Shared Function RegistryIncrementHKLM(ByVal iAppKey As String) As Integer
        Dim lAppKeys As Integer = 0

        Try
            ' A missing or non-numeric count starts from 0, so the first call for an add-in
            ' returns 1.
            lAppKeys = Integer.Parse(BExRegistryServices.RegistryGetHKLMNamed(cSAPBEXHKLM, "FrontendUsage", iAppKey, "0"))
        Catch ex As Exception
            lAppKeys = 0
        End Try

        lAppKeys = lAppKeys + 1

        Try
            ' Writing under HKEY_LOCAL_MACHINE usually needs elevated rights. RegistrySetHKLMNamed
            ' swallows a failure, so the returned count is the incremented one whether or not it
            ' was stored.
            Call BExRegistryServices.RegistrySetHKLMNamed(cSAPBEXHKLM, "FrontendUsage", iAppKey, lAppKeys.ToString)
        Catch ex As Exception
        End Try

        Return lAppKeys
    End Function

#End Region ' FrontEndUsage under HKLM

#Region "Environment variables: Windows OS / local user. Operations done on domain level"


    Public Shared Function GetEnvironmentVariable(ByVal iString As String) As String
        Try
            ' Returns Nothing for an undefined variable and String.Empty only when access is
            ' denied; both compare equal to "" in VB. A Nothing name raises ArgumentNullException,
            ' which is not caught.
            GetEnvironmentVariable = System.Environment.GetEnvironmentVariable(iString)
        Catch ex As Security.SecurityException
            BExTrace.WriteExceptionADMIN("Unable to access System.Environment " & iString, ex)
            Return String.Empty
        End Try
    End Function

    Public Shared Function GetEnvironmentVariableThrowing(ByVal iString As String) As String
        Try
            Return System.Environment.GetEnvironmentVariable(iString)
        Catch ex As Security.SecurityException
            BExTrace.WriteExceptionADMIN("Unable to access System.Environment " & iString, ex)
            Throw ex
        End Try
    End Function
#End Region ' ENVIRONMENT Variables (Network domain pertinent)

End Class
