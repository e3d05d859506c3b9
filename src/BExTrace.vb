#Const TRACE = True

Imports Microsoft.VisualBasic.ControlChars
Imports System.IO
Imports Microsoft.Win32
Imports System.Reflection
Imports System.Text
Imports System.Windows.Forms

Public Class BExTrace
#Region "members"
    ''' <summary>
    ''' Joined with the application prefix by the short OpenTrace overload to form both the
    ''' environment variable key and the file prefix; for example "MYAPP" gives "BEXTRACE_MYAPP".
    ''' </summary>
    Protected Const cBEXTRACE_PREFIX As String = "BEXTRACE_"

    ''' <summary>
    ''' Environment variable naming the output directory; when it is unset or cannot be read,
    ''' OpenTrace uses the temp path.
    ''' </summary>
    Protected Const cBEXTRACE_DIR As String = "BEXTRACE_DIR"
    ''' <summary>
    ''' Read only when TrcAppPerf is still Off after configuration; its value sets that switch
    ''' through the Integer mapping in SetTraceLevel.
    ''' </summary>
    Protected Const cBEXTRACE_PERFORMANCE As String = "BEXTRACE_PERFORMANCE"
    ''' <summary>
    ''' Any value that is set turns reproducible mode on, even one that does not parse, because
    ''' GetTraceLevelFromEnvironment returns -1 only for a missing variable.
    ''' </summary>
    Protected Const cBEXTRACE_REPRODUCE As String = "BEXTRACE_REPRODUCE"

    ''' <summary>
    ''' Prepended to the text by the WriteLineADMIN and WriteExceptionADMIN overloads so these lines
    ''' can be found in the file.
    ''' </summary>
    Private Const cADMIN As String = "ADMIN::"
    Private Const cFATAL As String = "FATAL::"

    ''' <summary>
    ''' Main switch checked by every output method; its Level decides which calls reach the
    ''' listeners.
    ''' </summary>
    Public Shared TrcApp As TraceSwitch = New TraceSwitch("Application", "Trace for Application")
    Public Shared SyncTrcApp As New Object
    ''' <summary>
    ''' Controls only the "#P;" timing prefix; AddPerfInfo emits it when this switch is at Info or
    ''' higher.
    ''' </summary>
    Public Shared TrcAppPerf As New TraceSwitch("ApplicationPerformance", "Trace for ApplicationPerformance")
    Public Shared TrcBatch As TraceSwitch = New TraceSwitch("Batch", "Trace for Batch Operation")
    ''' <summary>
    ''' Set by OpenTrace on every call that passes its already-opened check, including calls with
    ''' lAllowTracing "-1".
    ''' </summary>
    Public Shared APPPrefix As String = "BEXUNKNOWN"
    ''' <summary>
    ''' When true, AddPerfInfo returns nothing, AddThreadInfo writes 0 instead of the thread hash,
    ''' and OutputTraceHead writes only the entry assembly name.
    ''' </summary>
    Private Shared sReproducibleTrace As Boolean = False
    Private Shared Property ReproducibleTrace As Boolean
        Get
            Return sReproducibleTrace
        End Get
        Set(ByVal value As Boolean)
            sReproducibleTrace = value
        End Set
    End Property
    ''' <summary>
    ''' myTextWriterL2 keeps the listener added by the most recent AddFileListener call.
    ''' </summary>
    Public Shared myTextWriterL1 As TextWriterTraceListener
    Public Shared myTextWriterL2 As TextWriterTraceListener

    ''' <summary>
    ''' Set once OpenTrace has tried to add a file listener; later OpenTrace calls only log that
    ''' tracing is already open.
    ''' </summary>
    Private Shared mTraceOpened As Boolean = False
    'Performance
    Private Shared mLast As Long = 0
    Private Shared mStart As Long = 0
    Private Shared mCurr As Long = 0
    Private Shared mDelta As Long = 0
    Private Shared mStartDelta As Long = 0
    ''' <summary>
    ''' Sum of hold-start ticks minus resume ticks over every Hold/Go pair; while a hold is open it
    ''' also holds that hold's start.
    ''' </summary>
    Private Shared mHold As Long = 0
    ''' <summary>
    ''' Guards against nested PerformanceHold calls and against PerformanceGo without a prior hold.
    ''' </summary>
    Private Shared msPerformanceOnHold As Boolean = False
    ''' <summary>
    ''' True when the next fragment begins a new line; the Write paths add the prefix only then and
    ''' set it false, and the WriteLine paths set it true after ending the line.
    ''' </summary>
    Private Shared msIsHead As Boolean = True

    ''' <summary>
    ''' Synchronized wrapper, so threads without a message loop can enqueue at the same time as a
    ''' draining thread dequeues.
    ''' </summary>
    Private Shared mTraceQueue As Queue = Queue.Synchronized(New Queue)

#End Region

#Region "TraceFile Property"
    ''' <summary>
    ''' Walks the listeners from the last one added to the first and returns the file name of the
    ''' first TextWriterTraceListener whose writer is a StreamWriter over a FileStream, flushing it
    ''' first. Listeners of other types throw InvalidCastException and are skipped; any other
    ''' failure ends the search. Returns Nothing when no listener qualifies.
    ''' </summary>
    Public Shared ReadOnly Property GetTraceFileName() As String
        Get
            Try
                SyncLock TrcApp
                    For i As Integer = System.Diagnostics.Trace.Listeners.Count - 1 To 0 Step -1
                        Dim myTR As TraceListener = System.Diagnostics.Trace.Listeners(i)
                        Try
                            Dim myTTR As TextWriterTraceListener = CType(myTR, TextWriterTraceListener)
                            Dim lFileName As String = CType(CType(myTTR.Writer, StreamWriter).BaseStream, FileStream).Name
                            If Not (lFileName Is Nothing) AndAlso (lFileName.Length > 0) Then
                                myTTR.Flush()
                                Return lFileName
                            End If
                        Catch myIC As InvalidCastException
                        End Try
                    Next
                End SyncLock
            Catch myException As Exception
            End Try
            Return Nothing
        End Get
    End Property
#End Region

#Region "Open Trace"

    ''' <summary>
    ''' Initialization of trace outputs
    ''' </summary>
    ''' <param name="iAPPPrefix">Should be unique</param>
    ''' <param name="iFilePrefix">defines the File-Prefix, usually: FilePrefix &lt;Date> &lt;Time>.Txt</param>
    ''' <param name="level"></param>
    ''' <remarks></remarks>
    Public Shared Sub OpenTrace(ByVal iAPPPrefix As String, Optional ByVal level As TraceLevel = TraceLevel.Off, Optional ByVal lAllowTracing As String = "0")
        ' Uses one derived name as both the environment variable key and the file prefix; "MYAPP"
        ' reads BEXTRACE_MYAPP and writes files starting with "bextrace_myapp_".
        OpenTrace(iAPPPrefix, cBEXTRACE_PREFIX + iAPPPrefix, cBEXTRACE_PREFIX + iAPPPrefix, level, lAllowTracing)
    End Sub

    Public Shared Sub OpenTrace(ByVal iAPPPrefix As String, ByVal lEnvStringKey As String, ByVal iFilePrefix As String, Optional ByVal level As TraceLevel = TraceLevel.Off, Optional ByVal lAllowTracing As String = "0")
        ' "-1" for lAllowTracing skips this check and the opening block below, so such a call only
        ' updates APPPrefix and reads the environment; any other value opens tracing once per
        ' process.
        If mTraceOpened And lAllowTracing <> "-1" Then
            Call WriteLine("-----------------------")
            Call WriteLine("OPEN-REQUEST-APP: " + iAPPPrefix)
            Call WriteLine("Trace Already Opened")
            Exit Sub
        End If
        APPPrefix = iAPPPrefix
        ' Returns -1 when the variable is unset, 0 when it is set but not understood, otherwise
        ' the parsed number.
        Dim lTraceLevel As Integer = GetTraceLevelFromEnvironment(lEnvStringKey)
        If lAllowTracing <> "-1" Then
            Dim lCfgDirRoot As String
            Try
                ' GetEnvironmentVariable returns Nothing for an unset variable, which the next
                ' line turns into the temp path; the Catch covers the case where reading it
                ' throws.
                lCfgDirRoot = Environment.GetEnvironmentVariable(cBEXTRACE_DIR)
            Catch lEx As Exception
                lCfgDirRoot = Path.GetTempPath
            End Try
            If lCfgDirRoot Is Nothing Then lCfgDirRoot = Path.GetTempPath
            If Not lCfgDirRoot Is Nothing Then
                ' Normalises separators and adds a trailing one, because OpenTraceListener appends
                ' the file name straight onto the directory.
                lCfgDirRoot = lCfgDirRoot.Replace(Path.AltDirectorySeparatorChar, Path.DirectorySeparatorChar)
                If Not lCfgDirRoot.EndsWith(CStr(Path.DirectorySeparatorChar)) Then lCfgDirRoot = lCfgDirRoot + Path.DirectorySeparatorChar

                ' A positive value from the environment overrides the caller's level; -1 (variable
                ' unset) uses the level argument; 0 leaves TrcApp as configured. These calls run
                ' before the file listener is added, so their log lines reach only listeners
                ' already present or the queue.
                If lTraceLevel > 0 Then Call SetTraceLevel(lTraceLevel)
                If lTraceLevel = -1 Then Call SetTraceLevel(level)
                ' mTraceOpened is set even when OpenTraceListener gives up without adding a
                ' listener.
                OpenTraceListener(iFilePrefix, lCfgDirRoot)
                mTraceOpened = True
                If GetTraceLevelFromEnvironment(cBEXTRACE_REPRODUCE) <> -1 Then ReproducibleTrace = True
                ' The environment can only raise the performance switch from Off; a level set
                ' elsewhere is kept.
                If TrcAppPerf.Level = TraceLevel.Off Then
                    Call SetTraceLevel(TrcAppPerf, GetTraceLevelFromEnvironment(cBEXTRACE_PERFORMANCE))
                End If
                ' Written after the listener exists so the header lands in the new file.
                OutputTraceHead()
            End If
        End If
    End Sub

    'Helper that configures the Tracing environment
    Public Shared Sub OpenTraceListener(ByVal iFilepref As String, ByVal iDirRoot As String)
        Dim lListener As Diagnostics.TextWriterTraceListener
        Dim lFileName As String
        Dim isDirExists As Boolean
        Dim lTraceFN As String
        ' Name pattern: lowercase prefix, "_", then date and 12-hour time to the minute; the "hh"
        ' format carries no AM/PM marker, so morning and afternoon runs of the same hour share a
        ' base name.
        lTraceFN = iFilepref.ToLower
        lTraceFN = lTraceFN + "_" + Date.Now.ToString("yyyyMMdd_hhmm")
        isDirExists = False
        ' Every write is flushed at once, so the file is complete even if the process ends
        ' abruptly.
        System.Diagnostics.Trace.AutoFlush = True
        Dim Inx As Integer
        ' Inx is 1 on the first pass, which uses the base name without a number.
        Inx += 1
        Do While Not isDirExists
            Try
                ' From the second attempt on, the attempt number is appended directly before
                ' ".txt" (for example "...2.txt"), so a file that cannot be opened, such as one
                ' held by another process, is passed over for a new name.
                If Inx >= 2 Then
                    If (Directory.Exists(iDirRoot)) Then
                        lFileName = iDirRoot + lTraceFN + Inx.ToString + ".txt"
                        ' The listener constructor opens the file; if that throws, the Catch below
                        ' counts it as a failed attempt.
                        lListener = New Diagnostics.TextWriterTraceListener(lFileName)
                        System.Diagnostics.Trace.Listeners.Add(lListener)
                        isDirExists = True
                    Else
                        ' A missing directory is also a failed attempt; it only changes once the
                        ' thresholds below replace iDirRoot.
                        isDirExists = False
                    End If
                Else
                    If (Directory.Exists(iDirRoot)) Then
                        lFileName = iDirRoot + lTraceFN + ".txt"
                        lListener = New Diagnostics.TextWriterTraceListener(lFileName)
                        System.Diagnostics.Trace.Listeners.Add(lListener)
                        isDirExists = True
                    Else
                        isDirExists = False
                    End If
                End If
            Catch lEx As Exception
                isDirExists = False
            End Try
            Inx += 1
            ' After the twentieth attempt the temp directory is tried, after the fortieth c:\ and
            ' after the forty-fifth the user directory; the numbering goes on.
            If Inx > 20 Then
                'try to config into temp dir
                iDirRoot = Path.GetTempPath
            End If
            If Inx > 40 Then
                'try to config into root c: - should have write access, since bex is writen
                iDirRoot = "c:\"
            End If
            If Inx > 45 Then
                iDirRoot = BExFileServices.SafeTerminalServerUserDirectory()
            End If
            ' After 100 failed attempts a message box is shown and the loop ends without a
            ' listener; the WriteLine goes only to listeners already registered or to the queue.
            If Inx > 100 Then
                MsgBox("Unable to open Trace File")
                WriteLine("Searching for Trace File directory abandoned")
                isDirExists = True
            End If
        Loop
    End Sub
#End Region


#Region "Assembly Informaitons "

    ''' <summary>
    ''' Builds the same sections as the header as one string, without writing anything; the culture
    ''' part is always the short form here.
    ''' </summary>
    Public Shared Function SystemInformationComplete() As String
        Dim lSB As New StringBuilder
        lSB.Append(GetAssemblyInfoString)
        lSB.Append(GetSystemInfo)
        lSB.Append(GetLocalizationInfo)
        lSB.Append(GetSystemDirectoryInfo)
        Return lSB.ToString
    End Function
    'Write informations about the entry point application and the tracedll  
    Public Shared Sub OutputTraceHead()
        ' In reproducible mode only the short start line is written, since the system, directory
        ' and culture sections vary between machines.
        OutputAssemblyInfoStart()
        If Not sReproducibleTrace Then
            OutputSystemInfo()
            OutputSystemDirectoryInfo()
            ' At Verbose the culture part lists every culture on the system, which makes the
            ' header much longer.
            If TrcApp.TraceVerbose Then
                OutputLocalizationSystemInfoVeryFull()
            Else
                OutputLocalizationInfo()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns the header text for the entry assembly and this assembly; any failure gives an empty
    ''' string so callers can always append the result.
    ''' </summary>
    Private Shared Function GetAssemblyInfoString() As String
        Dim lSB As New StringBuilder
        Try
            lSB.Append("Information at: " _
                & DateTime.Now.ToLongDateString + Space(1) + DateTime.Now.ToLongTimeString + vbCrLf)
            lSB.Append("-----Application-----" + vbCrLf)
            lSB.Append(GetAssemblyInfoString(GetEntryAssemblySafe()))
            lSB.Append("-----TraceDLL:-----" + vbCrLf)
            lSB.Append(GetAssemblyInfoString(Assembly.GetExecutingAssembly))
            msIsHead = True
            Return lSB.ToString
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Private Shared Sub OutputAssemblyInfoStart()
        Try
            ' Only the entry assembly's simple name is written here, leaving out the time, path
            ' and version that vary between runs.
            If sReproducibleTrace Then
                Write("-----" + LF)
                Write("Start of Program " + GetEntryAssemblySafe.GetName.Name + vbCrLf)
            Else
                Write("-----" + LF)
                Write("Start of Program at " _
                    & DateTime.Now.ToLongDateString + Space(1) + DateTime.Now.ToLongTimeString)
                Write("-----Application:" + LF)
                OutputAssemblyInfo(GetEntryAssemblySafe())
                Write("-----TraceDLL:" + LF)
                OutputAssemblyInfo(Assembly.GetExecutingAssembly)
                Write("-----" + LF)
                msIsHead = True
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Shared Sub OutputSystemInfo()
        Write(GetSystemInfo)
    End Sub

    Private Shared Sub OutputSystemDirectoryInfo()
        Write(GetSystemDirectoryInfo())
    End Sub

    ''' <summary>
    ''' Lists every Environment.SpecialFolder value with its path; a folder that fails to resolve is
    ''' reported inline so the rest of the list is still produced.
    ''' </summary>
    Private Shared Function GetSystemDirectoryInfo() As String
        Dim lSB As New StringBuilder
        lSB.Append("-----System Directory Information " + vbCrLf)
        Dim lEnum As Environment.SpecialFolder
        For Each lEnum In [Enum].GetValues(GetType(Environment.SpecialFolder))
            lSB.Append(lEnum.ToString + "=")
            Try
                lSB.Append(Environment.GetFolderPath(lEnum) + vbCrLf)
            Catch lex As Exception
                lSB.Append("Not available " + lex.Message + vbCrLf)
            End Try
        Next
        lSB.Append("Derived information: ")
        lSB.Append("Safe (Terminal Server) User Directory= " + BExFileServices.SafeTerminalServerUserDirectory() + vbCrLf)
        Try
            ' An unset HOMEDRIVE gives Nothing, which VB string concatenation treats as empty, so
            ' the line then reads "Homedrive=".
            lSB.Append("Homedrive=" + Environment.GetEnvironmentVariable("HOMEDRIVE") + vbCrLf)
        Catch lex As Exception
            lSB.Append("Homedrive not available " + lex.Message + vbCrLf)
        End Try
        Return lSB.ToString
    End Function

    Private Shared Sub OutputLocalizationInfo()
        Write(GetLocalizationInfo())
    End Sub

    Private Shared Sub OutputLocalizationSystemInfoVeryFull()
        Write(GetLocalizationSystemInfoFull())
    End Sub

    ''' <summary>
    ''' Each property is read in its own Try, so one failing read adds a "not available" line
    ''' instead of losing the whole block.
    ''' </summary>
    Private Shared Function GetSystemInfo() As String

        Dim lSI As String = "-----System Information " + vbCrLf
        Try
            lSI = lSI + "Environment.OSVersion=" + Environment.OSVersion.ToString + vbCrLf
        Catch ex As Exception
            lSI = lSI + "Environment.OSVersion not available" + ex.Message + Environment.NewLine
        End Try

        Try
            lSI = lSI + "Environment.Version=" + Environment.Version.ToString + vbCrLf
        Catch ex As Exception
            lSI = lSI + "Environment.Version not available" + ex.Message + Environment.NewLine
        End Try

        Try
            lSI = lSI + "Environment.MachineName=" + Environment.MachineName + vbCrLf
        Catch ex As Exception
            lSI = lSI + "Environment.MachineName not available" + ex.Message + Environment.NewLine
        End Try

        Try
            lSI = lSI + "Environment.SystemDirectory=" + Environment.SystemDirectory + vbCrLf
        Catch ex As Exception
            lSI = lSI + "SystemDir not available" + ex.Message + Environment.NewLine
        End Try

        Try
            lSI = lSI + "Environment.UserDomainName=" + Environment.UserDomainName + vbCrLf
        Catch ex As Exception
            lSI = lSI + "Environment.UserDomainName not available" + ex.Message + Environment.NewLine
        End Try

        Try
            lSI = lSI + "Environment.UserName=" + Environment.UserName + vbCrLf
        Catch ex As Exception
            lSI = lSI + "Environment.UserName not available" + ex.Message + Environment.NewLine
        End Try

        Try
            lSI = lSI + "Environment.UserInteractive=" + Environment.UserInteractive.ToString + vbCrLf


        Catch ex As Exception
            lSI = lSI + "Environment.UserInteractive not available" + ex.Message + Environment.NewLine
        End Try

        Try
            lSI = lSI + "TerminalServer= " + BExFileServices.IsTerminalServer().ToString() + vbCrLf
        Catch ex As Exception
            lSI = lSI + "TerminalServer not available" + ex.Message + Environment.NewLine
        End Try

        Return (lSI)

    End Function

    ''' <summary>
    ''' Produces a column header followed by one row each for the thread's CurrentCulture and
    ''' CurrentUICulture.
    ''' </summary>
    Private Shared Function GetLocalizationInfo() As String
        Dim lSW As New StringWriter
        lSW.Write("-----Localization Information (Current Thread) " + vbCrLf)
        Call LCIDLine(lSW, Nothing, True)
        lSW.WriteLine("CurrentCulture:")
        Dim cultVar As System.Globalization.CultureInfo = System.Threading.Thread.CurrentThread.CurrentCulture
        LCIDLine(lSW, cultVar)
        cultVar = System.Threading.Thread.CurrentThread.CurrentUICulture
        lSW.WriteLine("CurrentUICulture:")
        Call LCIDLine(lSW, cultVar)
        Return (lSW.GetStringBuilder.ToString)
    End Function

    ''' <summary>
    ''' With iHead true it writes only the column header and returns, so ci may be Nothing;
    ''' otherwise it writes one left-aligned, fixed-width row. Example: LCID 1033 is written as
    ''' "1033" padded to 6 characters, then " 0x409" padded to the hex column.
    ''' </summary>
    Private Shared Sub LCIDLine(ByVal ls As StringWriter, ByVal ci As Globalization.CultureInfo, Optional ByVal iHead As Boolean = False)
        If iHead Then
            ls.Write("LCID   0xLCID  CULTURE ISO ISO WIN DISPLAYNAME                              ENGLISHNAME  ISNEUT" + vbCrLf)
            Exit Sub
        End If
        ls.Write("{0,-6:d}", ci.LCID)
        ls.Write(" 0x{0,-6:X}", ci.LCID)
        ls.Write(" {0,-7}", ci.Name)
        ls.Write(" {0,-3}", ci.TwoLetterISOLanguageName)
        ls.Write(" {0,-3}", ci.ThreeLetterISOLanguageName)
        ls.Write(" {0,-3}", ci.ThreeLetterWindowsLanguageName)
        ls.Write(" {0,-40}", ci.DisplayName)
        ls.Write(" {0,-40}", ci.EnglishName)
        ls.WriteLine(" {0,-5}", ci.IsNeutralCulture.ToString)
    End Sub


    ''' <summary>
    ''' Starts with the current-thread block, then four sections (all, neutral, installed Win32 and
    ''' specific cultures), each filled by its own GetCultures call.
    ''' </summary>
    Private Shared Function GetLocalizationSystemInfoFull() As String
        Dim lSW As New StringWriter
        lSW.Write(GetLocalizationInfo())
        lSW.Write("-----Localization System Information " + vbCrLf)
        Call LCIDLine(lSW, Nothing, True)
        lSW.WriteLine("All")
        Call LCIDLine(lSW, Nothing, True)
        Dim ciVar As Globalization.CultureInfo
        For Each ciVar In Globalization.CultureInfo.GetCultures(Globalization.CultureTypes.AllCultures)
            Call LCIDLine(lSW, ciVar)
        Next
        lSW.WriteLine("Neutral")
        Call LCIDLine(lSW, Nothing, True)
        For Each ciVar In Globalization.CultureInfo.GetCultures(Globalization.CultureTypes.NeutralCultures)
            Call LCIDLine(lSW, ciVar)
        Next
        lSW.WriteLine("Win32")
        Call LCIDLine(lSW, Nothing, True)
        For Each ciVar In Globalization.CultureInfo.GetCultures(Globalization.CultureTypes.InstalledWin32Cultures)
            Call LCIDLine(lSW, ciVar)
        Next
        lSW.WriteLine("Specific")
        Call LCIDLine(lSW, Nothing, True)
        For Each ciVar In Globalization.CultureInfo.GetCultures(Globalization.CultureTypes.SpecificCultures)
            Call LCIDLine(lSW, ciVar)
        Next
        Return (lSW.GetStringBuilder.ToString)
    End Function


    ''' <summary>
    ''' Full display name of the entry assembly, or of this assembly when no entry assembly exists.
    ''' </summary>
    Public Shared Function GetEntryAssemblyInfoString() As String
        Return GetEntryAssemblySafe().FullName
    End Function


    Public Shared Function GetEntryAssemblySafe() As Reflection.Assembly
        Dim lEntryAssembly As Assembly
        ' GetEntryAssembly returns Nothing when the process was not started from a managed
        ' executable; this assembly is then used instead and the fallback is logged.
        lEntryAssembly = Assembly.GetEntryAssembly()
        If Not lEntryAssembly Is Nothing Then
            GetEntryAssemblySafe = lEntryAssembly
        Else
            Call WriteLine("Fallback: Entry Assembly not determined ? COM? fallback executing: ")
            GetEntryAssemblySafe = Assembly.GetExecutingAssembly
        End If
    End Function

    Public Shared Function GetEntryAssemblyFileVersion() As String
        ' Reads the Win32 file version from the assembly file on disk, which can differ from the
        ' assembly version returned by the method below.
        GetEntryAssemblyFileVersion = FileVersionInfo.GetVersionInfo(GetEntryAssemblySafe().Location).FileVersion
    End Function

    Private Shared Function GetEntryAssemblyAssemblyVersion() As String
        GetEntryAssemblyAssemblyVersion = GetEntryAssemblySafe().GetName.Version.ToString
    End Function

    Private Shared Sub OutputAssemblyInfo(ByVal iAssembly As Assembly)
        Try
            If Not (iAssembly Is Nothing) Then
                Write(GetAssemblyInfoString(iAssembly))
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Returns three tab-aligned lines (full name, file path, file version), an empty string for
    ''' Nothing, and on any failure the exception text prefixed with "--", so the header never
    ''' throws from here.
    ''' </summary>
    Private Shared Function GetAssemblyInfoString(ByVal iAssembly As Assembly) As String
        Try
            Dim SB As New StringBuilder(100)
            If Not (iAssembly Is Nothing) Then
                SB.Append("Assembly.FullName    =" + Tab + iAssembly.FullName + vbCrLf)
                SB.Append("Assembly.Path        =" + Tab + FileVersionInfo.GetVersionInfo(iAssembly.Location).FileName + vbCrLf)
                SB.Append("Assembly.FileVersion =" + Tab + FileVersionInfo.GetVersionInfo(iAssembly.Location).FileVersion + vbCrLf)
            End If
            GetAssemblyInfoString = SB.ToString
        Catch ex As Exception
            GetAssemblyInfoString = "--" + ex.ToString + vbCrLf
        End Try
    End Function

    ''' <summary>
    ''' The "is set" line appears only if the old level allows Info and the "altered" line only if
    ''' the new one does, because both go through WriteLine(String).
    ''' </summary>
    Public Shared Sub SetTraceLevel(ByVal iLevel As TraceLevel)
        Call WriteLine("Tracelevel is set : " + iLevel.ToString)
        TrcApp.Level = iLevel
        Call WriteLine("Tracelevel altered : " + TrcApp.Level.ToString)
    End Sub

    Public Shared Sub SetTraceLevel(ByVal iLevel As Integer)
        SetTraceLevel(TrcApp, iLevel)
    End Sub

    ''' <summary>
    ''' Both log lines are gated by TrcApp, not by iSw, so a change to TrcAppPerf is logged only
    ''' when TrcApp is at Info or higher.
    ''' </summary>
    Private Shared Sub SetTraceLevel(ByVal iSw As TraceSwitch, ByVal iLevel As Integer)
        Call WriteLine("Tracelevel of " + iSw.DisplayName + " is set to : " & iLevel)
        ' Values 0 to 4 follow TraceLevel; anything outside 0 to 4, including -1, turns the switch
        ' off.
        Select Case iLevel
            Case 0
                iSw.Level = TraceLevel.Off
            Case 1
                iSw.Level = TraceLevel.Error
            Case 2
                iSw.Level = TraceLevel.Warning
            Case 3
                iSw.Level = TraceLevel.Info
            Case 4
                iSw.Level = TraceLevel.Verbose
            Case Else
                iSw.Level = TraceLevel.Off
        End Select
        Call WriteLine("Tracelevel of " + iSw.DisplayName + " altered : " + iSw.Level.ToString)
    End Sub

    ''' <summary>
    ''' defines Tracelevel for traceApp, retrieves envstring with given key, parses it as number or TraceLevel value, if value could not be parsed, checks for "On" as verbose
    ''' </summary>
    ''' <param name="iEnvStringKey">[nothing | ""] - use tracefore app, "anystring" Tracefore for any environemntstring, e.g. j: "BEXTRACE_PERFORMANCE"  </param>
    ''' <returns>-1 if Envirnoment String is not existing (to allow compiled trace functions), 0: existings but no value, >0: sets tracelevel</returns>
    Private Shared Function GetTraceLevelFromEnvironment(ByVal iEnvStringKey As String) As Integer
        ' Parse order: integer, then TraceLevel name, then "on" in any case. Examples: unset gives
        ' -1, "3" gives 3, "Warning" gives 2, "ON" gives 4, "yes" falls through and returns the
        ' Integer default 0, and "-1" gives -1, so it acts like an unset variable.
        Dim lEVStr As String = Nothing
        'returns -1 if tracelevel string does not exist
        Try
            lEVStr = Environment.GetEnvironmentVariable(iEnvStringKey)
        Catch lEx As Exception
        End Try
        If lEVStr Is Nothing Then
            Return -1
        Else
            Try
                'hard coded trace level set
                Return Integer.Parse(lEVStr)
            Catch
                Try
                    'use Trace Level from Enum
                    Return CInt([Enum].Parse(GetType(TraceLevel), lEVStr))
                Catch lEx As Exception
                    If String.Compare(lEVStr, "on", True, Globalization.CultureInfo.CurrentCulture) = 0 Then Return TraceLevel.Verbose
                End Try
            End Try
        End If
    End Function

    ''' <summary>
    ''' File.Create creates or truncates the file; each call adds another listener, and
    ''' myTextWriterL2 points to the newest one.
    ''' </summary>
    Public Shared Sub AddFileListener(ByVal fn As String)
        Dim myFs As Stream
        myFs = File.Create(fn)
        myTextWriterL2 = New TextWriterTraceListener(myFs)
        System.Diagnostics.Trace.Listeners.Add(myTextWriterL2)
    End Sub

    ''' <summary>
    ''' Adds the current ticks to mHold; together with the subtraction in PerformanceGo, each pair
    ''' leaves hold start minus resume time in mHold. A nested call is logged and ignored.
    ''' </summary>
    Public Shared Sub PerformanceHold()
        If msPerformanceOnHold Then
            Call WriteLine("PerformanceHold Called Nested!")
            Exit Sub
        End If
        Call WriteLine(TraceLevel.Verbose, "PerformanceHold ")
        mHold = mHold + DateTime.Now.Ticks
        msPerformanceOnHold = True
    End Sub

    ''' <summary>
    ''' Without a prior hold the call is only logged. Pairs accumulate: holds of 1 s and 0.5 s leave
    ''' mHold at -15,000,000 ticks.
    ''' </summary>
    Public Shared Sub PerformanceGo()
        If Not msPerformanceOnHold Then
            Call WriteLine("PerformanceGo Called w.o. Prior Hold!")
            Exit Sub
        End If
        mHold = mHold - DateTime.Now.Ticks
        Call WriteLine(TraceLevel.Verbose, "PerformanceGo ")
        msPerformanceOnHold = False
    End Sub

    Private Shared Function AddPerfInfo() As String
        ' Neither operand of Or short-circuits, but both are plain flag reads, so evaluating both
        ' does no harm.
        If Not TrcAppPerf.TraceInfo Or sReproducibleTrace Then Return ""
        ' First time case - average to .1 second
        If mLast = 0 Then
            ' On the first call mLast and mStart are set to now, so the first prefix shows a delta
            ' of 0 and a total of 0.
            mLast = DateTime.Now.Ticks
            mStart = mLast
        End If

        mCurr = DateTime.Now.Ticks
        ' Milliseconds since the previous prefixed line, by integer division of ticks by 10000.
        mDelta = (mCurr - mLast) \ 10000
        ' After a Hold/Go pair, mHold is negative (hold start minus resume time), so paused time
        ' is taken off the running total but not off mDelta. Example: held for 30,000,000 ticks,
        ' mHold is -30,000,000 and 3000 ms drop out of mStartDelta. During a Hold, mHold still
        ' holds the hold start, so the time held so far is taken off as well.
        mStartDelta = (mCurr - mStart + mHold - If(msPerformanceOnHold, mCurr, 0)) \ 10000
        mLast = mCurr

        ' Format "#P;time;delta;total;". "00,.00" divides by 1000, so a delta of 1234 ms shows as
        ' "01.23" seconds; "d6" pads the total, so 4567 ms shows as "004567". The clock uses
        ' 12-hour hours and hundredths of a second.
        Return "#P;" + DateTime.Now.ToString("hh:mm:ss.ff") + ";" + mDelta.ToString("00,.00") + ";" + mStartDelta.ToString("d6") + ";"
    End Function

    Protected Shared Function AddThreadInfo() As String
        ' An unnamed thread has Name Nothing, which VB's string comparison treats as equal to
        ' String.Empty, so it takes the "NN" branches.
        If System.Threading.Thread.CurrentThread.Name <> String.Empty Then
            If sReproducibleTrace Then
                AddThreadInfo = "#T:0/" + System.Threading.Thread.CurrentThread.Name + "#;"
            Else
                ' Format "#T:hash/name#;", where the hash is the thread's GetHashCode value.
                AddThreadInfo = "#T:" + System.Threading.Thread.CurrentThread.GetHashCode().ToString + "/" + System.Threading.Thread.CurrentThread.Name + "#;"
            End If
        ElseIf sReproducibleTrace Then
            AddThreadInfo = "#T:0/" + "NN#;"
        Else
            AddThreadInfo = "#T:" + System.Threading.Thread.CurrentThread.GetHashCode().ToString + "/" + "NN#;"
        End If
    End Function

    ''' <summary>
    ''' These overloads check Info, join their arguments and continue on the line that is already
    ''' open; they never end the line.
    ''' </summary>
    Public Shared Sub Write(ByVal iStr As String)
        If TrcApp.TraceInfo Then Write(TraceLevel.Info, iStr)
    End Sub

    Public Shared Sub Write(ByVal iStr As String, ByVal istrb As String)
        If TrcApp.TraceInfo Then Write(TraceLevel.Info, iStr + istrb)
    End Sub

    Public Shared Sub Write(ByVal iStra As String, ByVal istrb As String, ByVal istrc As String)
        If TrcApp.TraceInfo Then Write(TraceLevel.Info, iStra + istrb + istrc)
    End Sub

    Public Shared Sub Write(ByVal iStr As String, ByVal iinta As Integer, ByVal istrb As String)
        If TrcApp.TraceInfo Then Write(TraceLevel.Info, iStr + iinta.ToString + istrb)
    End Sub

    Public Shared Sub Write(ByVal iStr As String, ByVal iinta As Integer, ByVal istrb As String, ByVal iintb As Integer)
        If TrcApp.TraceInfo Then Write(TraceLevel.Info, iStr + iinta.ToString + istrb + iintb.ToString)
    End Sub

    ''' <summary>
    ''' Adds perf and thread info at the start of a line, then writes the string
    ''' </summary>
    ''' <param name="us">string to be traced</param>
    ''' <remarks></remarks>
    Public Shared Sub Write(ByVal us As String, ByVal iMinReqTraceLevel As TraceLevel)
        ' Unlike Write(TraceLevel, String), this overload skips mTraceQueue and writes straight to
        ' the listeners, so its text can appear ahead of text still waiting in the queue.
        If TrcApp.Level >= iMinReqTraceLevel Then
            ' The prefix is added only for the first fragment of a line; setting msIsHead false
            ' makes later fragments continue the same line.
            If msIsHead Then System.Diagnostics.Trace.Write(AddPerfInfo() + AddThreadInfo())
            System.Diagnostics.Trace.Write(us)
            msIsHead = False
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Goes through mTraceQueue. Only the parameter order tells this overload apart from
    ''' Write(String, TraceLevel), which writes directly.
    ''' </summary>
    Public Shared Sub Write(ByVal iMinReqTraceLevel As TraceLevel, ByVal us As String)
        If TrcApp.Level >= iMinReqTraceLevel Then
            ' The prefix is computed now but may be queued, so its time is when the call was made,
            ' not when it reaches the file.
            If msIsHead Then InternalWriteTrace(AddPerfInfo() + AddThreadInfo())
            InternalWriteTrace(us)
            msIsHead = False
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' These overloads check Info, join their arguments and write one complete line through
    ''' WriteLine(TraceLevel, String).
    ''' </summary>
    Public Shared Sub WriteLine(ByVal istr As String)
        If TrcApp.TraceInfo Then WriteLine(TraceLevel.Info, istr)
    End Sub

    Public Shared Sub WriteLine(ByVal iStr As String, ByVal istrb As String)
        If TrcApp.TraceInfo Then WriteLine(TraceLevel.Info, iStr + istrb)
    End Sub

    Public Shared Sub WriteLine(ByVal iStra As String, ByVal istrb As String, ByVal istrc As String, ByVal istrd As String)
        If TrcApp.TraceInfo Then WriteLine(TraceLevel.Info, iStra + istrb + istrc + istrd)
    End Sub

    Public Shared Sub WriteLine(ByVal iStra As String, ByVal istrb As String, ByVal istrc As String, ByVal istrd As String, ByVal istre As String)
        If TrcApp.TraceInfo Then WriteLine(TraceLevel.Info, iStra + istrb + istrc + istrd + istre)
    End Sub

    Public Shared Sub WriteLine(ByVal iStra As String, ByVal istrb As String, ByVal istrc As String, ByVal istrd As String, ByVal istre As String, ByVal istrf As String)
        If TrcApp.TraceInfo Then WriteLine(TraceLevel.Info, iStra + istrb + istrc + istrd + istre + istrf)
    End Sub

    Public Shared Sub WriteLine(ByVal iStra As String, ByVal istrb As String, ByVal istrc As String)
        If TrcApp.TraceInfo Then WriteLine(TraceLevel.Info, iStra + istrb + istrc)
    End Sub

    Public Shared Sub WriteLine(ByVal iStr As String, ByVal iinta As Integer, ByVal istrb As String)
        If TrcApp.TraceInfo Then WriteLine(TraceLevel.Info, iStr + iinta.ToString + istrb)
    End Sub

    Public Shared Sub WriteLine(ByVal iStr As String, ByVal iinta As Integer, ByVal istrb As String, ByVal iintb As Integer)
        If TrcApp.TraceInfo Then WriteLine(TraceLevel.Info, iStr + iinta.ToString + istrb + iintb.ToString)
    End Sub

    ''' <summary>
    ''' Adds thread info to string, checks if a new line needs to be started and inserts a \r\n
    ''' </summary>
    ''' <param name="iTraceLevel"></param>
    ''' <param name="istrA"></param>
    ''' <remarks></remarks>
    Public Shared Sub WriteLine(ByVal iTraceLevel As TraceLevel, ByVal istrA As String)
        If TrcApp.Level >= iTraceLevel Then
            ' A line left open by an earlier Write is ended first, so the prefix always starts a
            ' fresh line.
            If Not msIsHead Then InternalWriteTrace(vbCrLf)
            ' Gives up the rest of the time slice before writing.
            System.Threading.Thread.Sleep(0)
            ' The prefix, text and line end go in one call, so the queue holds one entry for the
            ' whole line.
            InternalWriteTrace(AddPerfInfo() + AddThreadInfo() + istrA + vbCrLf)
            msIsHead = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Output waits in mTraceQueue until a call arrives on a thread where Application.MessageLoop
    ''' is true. That call first drains the queue in arrival order, then writes its own text.
    ''' MessageLoop is per thread, so text from threads without a message loop stays queued until
    ''' such a call comes.
    ''' </summary>
    Private Shared Sub InternalWriteTrace(ByVal iStr As String)
        If Application.MessageLoop Then
            'Write from Queue
            While mTraceQueue.Count > 0
                System.Diagnostics.Trace.Write(CStr(mTraceQueue.Dequeue()))
            End While
            System.Diagnostics.Trace.Write(iStr)
            Exit Sub
        End If
        ' Entries stay in the queue until a thread with a message loop calls InternalWriteTrace or
        ' InternalWriteLineTrace, which drain it in order.
        mTraceQueue.Enqueue(iStr)
        Exit Sub
    End Sub

    ''' <summary>
    ''' Same draining as InternalWriteTrace but ends the text with a line break; when the text is
    ''' queued the break is added here, since the queue is drained with Trace.Write.
    ''' </summary>
    Private Shared Sub InternalWriteLineTrace(ByVal iStr As String)
        If Application.MessageLoop Then
            'Write from Queue
            While mTraceQueue.Count > 0
                System.Diagnostics.Trace.Write(CStr(mTraceQueue.Dequeue()))
            End While
            System.Diagnostics.Trace.WriteLine(iStr)
            Exit Sub
        End If
        mTraceQueue.Enqueue(iStr + vbCrLf)
        Exit Sub
    End Sub

    ''' <summary>
    ''' WriteLine with trace level inlcuding 2 strings
    ''' </summary>
    ''' <param name="iTraceLevel"></param>
    ''' <param name="istrA"></param>
    ''' <param name="iStrB"></param>
    ''' <remarks></remarks>
    Public Shared Sub WriteLine(ByVal iTraceLevel As TraceLevel, ByVal istrA As String, ByVal iStrB As String)
        ' The level is checked before joining the strings, so filtered calls skip the
        ' concatenation.
        If TrcApp.Level >= iTraceLevel Then WriteLine(iTraceLevel, istrA + iStrB)
    End Sub

    Public Shared Sub WriteLine(ByVal iTraceLevel As TraceLevel, ByVal istrA As String, ByVal iStrB As String, ByVal iStrC As String)
        If TrcApp.Level >= iTraceLevel Then WriteLine(iTraceLevel, istrA + iStrB + iStrC)
    End Sub

    Public Shared Sub WriteLine(ByVal iTraceLevel As TraceLevel, ByVal istrA As String, ByVal iStrB As String, ByVal iStrC As String, ByVal iStrD As String)
        If TrcApp.Level >= iTraceLevel Then WriteLine(iTraceLevel, istrA + iStrB + iStrC + iStrD)
    End Sub

    Public Shared Sub WriteLine(ByVal iTraceLevel As TraceLevel, ByVal istrA As String, ByVal iStrB As String, ByVal iStrC As String, ByVal iStrD As String, _
                                ByVal iStrE As String)
        If TrcApp.Level >= iTraceLevel Then WriteLine(iTraceLevel, istrA + iStrB + iStrC + iStrD + iStrE)
    End Sub

    Public Shared Sub WriteLine(ByVal iTraceLevel As TraceLevel, ByVal istrA As String, ByVal iStrB As String, ByVal iStrC As String, ByVal iStrD As String, _
                                ByVal iStrE As String, ByVal iStrF As String)
        If TrcApp.Level >= iTraceLevel Then WriteLine(iTraceLevel, istrA + iStrB + iStrC + iStrD + iStrE + iStrF)
    End Sub

    Public Shared Sub WriteLine(ByVal iTraceLevel As TraceLevel, ByVal istrA As String, ByVal iStrB As String, ByVal iStrC As String, ByVal iStrD As String, _
                                ByVal iStrE As String, ByVal iStrF As String, ByVal iStrG As String)
        If TrcApp.Level >= iTraceLevel Then _
            WriteLine(iTraceLevel, istrA + iStrB + iStrC + iStrD + iStrE + iStrF + iStrG)
    End Sub

    ''' <summary>
    ''' Prepends cADMIN and passes the joined text to WriteLine(String).
    ''' </summary>
    Public Shared Sub WriteLineADMIN(ByVal istrA As String, ByVal iStrB As String)
        If TrcApp.TraceError Then WriteLine(cADMIN + istrA + iStrB)
    End Sub

    Public Shared Sub WriteLineADMIN(ByVal istrA As String, ByVal iStrB As String, ByVal iStrc As String)
        If TrcApp.TraceError Then WriteLine(cADMIN + istrA + iStrB + iStrc)
    End Sub

    Public Shared Sub WriteLineADMIN(ByVal istrA As String, ByVal iStrB As String, ByVal iStrc As String, ByVal iStrd As String)
        If TrcApp.TraceError Then WriteLine(cADMIN + istrA + iStrB + iStrc + iStrd)
    End Sub

    Public Shared Sub WriteLineADMIN(ByVal istrA As String, ByVal iStrB As String, ByVal iStrc As String, ByVal iStrd As String, _
                            ByVal iStre As String)
        If TrcApp.TraceError Then WriteLine(cADMIN + istrA + iStrB + iStrc + iStrd + iStre)
    End Sub

    Public Shared Sub WriteLineADMIN(ByVal istrA As String, ByVal iStrB As String, ByVal iStrc As String, ByVal iStrd As String, _
                            ByVal iStre As String, ByVal iStrf As String)
        If TrcApp.TraceError Then WriteLine(cADMIN + istrA + iStrB + iStrc + iStrd + iStre + iStrf)
    End Sub

    Public Shared Sub WriteLineADMIN(ByVal istrA As String, ByVal iStrB As String, ByVal iStrc As String, ByVal iStrd As String, _
                            ByVal iStre As String, ByVal iStrf As String, ByVal iStrg As String)
        If TrcApp.TraceError Then WriteLine(cADMIN + istrA + iStrB + iStrc + iStrd + iStre + iStrf + iStrg)
    End Sub

    ''' <summary>
    ''' Prepends cFATAL and passes the joined text to WriteLine(String).
    ''' </summary>
    Public Shared Sub WriteLineFATAL(ByVal istrA As String, ByVal iStrB As String)
        If TrcApp.TraceError Then WriteLine(cFATAL + istrA + iStrB)
    End Sub

    Public Shared Sub WriteLineFATAL(ByVal istrA As String, ByVal iStrB As String, ByVal iStrc As String)
        If TrcApp.TraceError Then WriteLine(cFATAL + istrA + iStrB + iStrc)
    End Sub

    Public Shared Sub WriteLineFATAL(ByVal istrA As String, ByVal iStrB As String, ByVal iStrc As String, ByVal iStrd As String)
        If TrcApp.TraceError Then WriteLine(cFATAL + istrA + iStrB + iStrc + iStrd)
    End Sub

    Public Shared Sub WriteLineFATAL(ByVal istrA As String, ByVal iStrB As String, ByVal iStrc As String, ByVal iStrd As String, _
                            ByVal iStre As String)
        If TrcApp.TraceError Then WriteLine(cFATAL + istrA + iStrB + iStrc + iStrd + iStre)
    End Sub

    Public Shared Sub WriteLineFATAL(ByVal istrA As String, ByVal iStrB As String, ByVal iStrc As String, ByVal iStrd As String, _
                            ByVal iStre As String, ByVal iStrf As String)
        If TrcApp.TraceError Then WriteLine(cFATAL + istrA + iStrB + iStrc + iStrd + iStre + iStrf)
    End Sub

    Public Shared Sub WriteLineFATAL(ByVal istrA As String, ByVal iStrB As String, ByVal iStrc As String, ByVal iStrd As String, _
                            ByVal iStre As String, ByVal iStrf As String, ByVal iStrg As String)
        If TrcApp.TraceError Then WriteLine(cFATAL + istrA + iStrB + iStrc + iStrd + iStre + iStrf + iStrg)
    End Sub

    ''' <summary>
    ''' Bypasses the queue and adds no prefix; the text goes through
    ''' BExTextServices.StringAddLineNumber with a tab and "&gt;" as its second argument.
    ''' </summary>
    Public Shared Sub WriteLineNumber(ByVal us As String, Optional ByVal iTraceLevel As TraceLevel = TraceLevel.Info)
        If TrcApp.Level >= iTraceLevel Then
            If Not msIsHead Then System.Diagnostics.Trace.Write(vbCrLf)
            System.Diagnostics.Trace.WriteLine(BExTextServices.StringAddLineNumber(us, Tab + ">"))
            msIsHead = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Logged at Error, so it appears whenever TrcApp is at Error or higher; the exception details
    ''' need Verbose.
    ''' </summary>
    Public Shared Sub WriteException(ByVal iComment As String, ByVal iException As Exception)
        WriteException(iComment, iException, TraceLevel.Error)
    End Sub

    Public Shared Sub WriteExceptionADMIN(ByVal iComment As String, ByVal iException As Exception)
        WriteException(cADMIN + iComment, iException, TraceLevel.Error)
    End Sub

    Public Shared Sub WriteExceptionFATAL(ByVal iComment As String, ByVal iException As Exception)
        WriteException(cFATAL + iComment, iException, TraceLevel.Error)
    End Sub

    ''' <summary>
    ''' The comment line is written at iTraceLevel; exception text, stack trace and the chain of
    ''' inner exceptions follow only when TrcApp is at Verbose. The line break for an open line is
    ''' written straight to the listeners, while the rest goes through the queue.
    ''' </summary>
    Public Shared Sub WriteException(ByVal iComment As String, ByVal iException As Exception, ByVal iTraceLevel As TraceLevel)
        If TrcApp.Level >= iTraceLevel Then
            If Not msIsHead Then System.Diagnostics.Trace.Write(vbCrLf)
            InternalWriteLineTrace(AddPerfInfo() + AddThreadInfo() + iComment)
            If TrcApp.TraceVerbose And (Not iException Is Nothing) Then
                InternalWriteLineTrace("Ex:;" + iException.ToString() + ";Msg:;" + iException.Message + ";StackTrace:;" + iException.StackTrace)
                'Index erhöhen
                Dim lInrEx As Exception = iException.InnerException
                ' The outer exception counts as level 1, so the first inner exception is written
                ' as "InrExcLvl;2", its own inner as 3, and so on to the end of the chain.
                Dim lInx As Integer = 1
                While Not lInrEx Is Nothing
                    lInx += 1
                    InternalWriteLineTrace("InrExcLvl;" + lInx.ToString + ": " + _
                                           "Exception String: " + lInrEx.ToString() + ";Message:;" + lInrEx.Message + ";StackTrace:;" + lInrEx.StackTrace)
                    lInrEx = lInrEx.InnerException
                End While
            End If
            msIsHead = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Returns the text instead of writing it; detail depends on the iTraceLevel argument, not on
    ''' TrcApp. The message is always included when an exception is given; at Verbose the outer
    ''' exception is added in two formats, the second with "Source=" when Source is not empty,
    ''' followed by each inner exception numbered from 2.
    ''' </summary>
    Public Shared Function ExceptionString(ByVal iComment As String, ByVal iException As Exception, ByVal iTraceLevel As TraceLevel) As String
        Dim lES As String = AddPerfInfo() + AddThreadInfo() + iComment + vbCrLf
        If Not iException Is Nothing Then lES = lES + iException.Message + vbCrLf
        If iTraceLevel >= TraceLevel.Verbose And Not iException Is Nothing Then
            lES = lES + "Ex:;" + iException.ToString() + ";Mgs:;" + iException.Message + ";StackTrace:;" + iException.StackTrace
            lES = lES + "Ex:;" + iException.ToString() + ";Msg:;" + iException.Message + ";StackTrace:;" + _
                 HelperFunctions.IIfString(iException.Source <> String.Empty, "Source=" + iException.Source, "") + iException.StackTrace
            'Index erhöhen
            Dim lInrEx As Exception = iException.InnerException
            Dim lInx As Integer = 1
            While Not lInrEx Is Nothing
                lInx += 1
                lES = lES + "InrExcLvl;" + lInx.ToString + ";" + "Ex:;" + lInrEx.ToString() + ";Msg:;" + lInrEx.Message + ";StackTrace:;" + _
                    HelperFunctions.IIfString(lInrEx.Source <> String.Empty, "Source=" + lInrEx.Source, "") + lInrEx.StackTrace
                lES = lES + "InrExcLvl;" + lInx.ToString + ": " + _
                    "Exception String: " + lInrEx.ToString() + ";Message:;" + lInrEx.Message + ";StackTrace:;" + lInrEx.StackTrace
                lInrEx = lInrEx.InnerException
            End While
        End If
        Return lES
    End Function

    ''' <summary>
    ''' Writes the content to a file only when TrcApp is at Verbose; otherwise the call does
    ''' nothing.
    ''' </summary>
    Public Shared Sub StringToFile(ByVal iRelFilename As String, ByVal iContent As String)
        If TrcApp.TraceVerbose Then BExFileServices.StringToFile(iRelFilename, iContent)
    End Sub

    Public Shared Sub TraceLevelParam(ByVal iLevel As Byte, ByVal ParamArray iParams() As Object)
        If TrcApp.TraceInfo Then
            Dim lPrefix As String = ""
            ' Adds one tab per level. Output goes straight to the listeners, not through
            ' mTraceQueue, and needs TrcApp at Info.
            For j As Integer = 1 To iLevel
                lPrefix = lPrefix + Tab
            Next
            System.Diagnostics.Trace.Write(": " + lPrefix)
            ' Convert.ToString turns a Nothing parameter into an empty string, so each parameter
            ' still takes its tab-separated column.
            For i As Integer = LBound(iParams) To UBound(iParams)
                System.Diagnostics.Trace.Write(Convert.ToString(iParams(i)) + Tab)
            Next
            System.Diagnostics.Trace.WriteLine(vbCrLf)
        End If
    End Sub

    ''' <summary>
    ''' An instance method, so it needs a BExTrace object; Trace.Flush flushes every registered
    ''' listener.
    ''' </summary>
    Public Sub FlushTrace()
        System.Diagnostics.Trace.Flush()
    End Sub

    ''' <summary>
    ''' Writes the parameters tab-separated through Write(String), so nothing appears unless TrcApp
    ''' is at Info. Because the final line break also goes through Write, msIsHead stays false and
    ''' the next WriteLine first emits another line break.
    ''' </summary>
    Public Sub LogAction(ByVal ParamArray iParams() As Object)
        For i As Integer = LBound(iParams) To UBound(iParams)
            Write(CStr(iParams(i)) + Tab)
        Next
        Write(vbCrLf)
    End Sub

    Public Shared Sub TraceLog(ByVal u As String)
        WriteLine(u)
    End Sub

    ''' <summary>
    ''' Holds the code last passed to SetActiveComponent; TRACE prefixes each of its lines with it.
    ''' </summary>
    Friend Shared gActiveComponent As String

    Public Shared Sub SetActiveComponent(ByRef iName As String, ByRef iVersion As String)
        Dim lDisplayName As String
        ' The banner is written only when the component changes, so repeated calls with the same
        ' name write nothing.
        If gActiveComponent <> iName Then
            gActiveComponent = iName
            ' Known codes map to display names; any other code is shown as given.
            Select Case iName
                Case "XLA"
                    lDisplayName = "Excel-AddIn"
                Case "QED"
                    lDisplayName = "Query Designer"
                Case "SEL"
                    lDisplayName = "Selector"
                Case "OSD"
                    lDisplayName = "Open/Save-Dialog"
                Case "MAP"
                    lDisplayName = "Map"
                Case "PUB"
                    lDisplayName = "Web-Publisher"
                Case "WIZ"
                    lDisplayName = "Publisher-Wizard"
                Case "WAD"
                    lDisplayName = "Web Application Designer"
                Case Else
                    lDisplayName = iName
            End Select
            Write(vbCrLf)
            ' Today and TimeOfDay are turned into text in the current culture's format.
            Write("Component " + lDisplayName + "(Version " + iVersion + ") active at " & Today & Space(1) & TimeOfDay & vbCrLf)
            Write(vbCrLf)
        End If
    End Sub

    ''' <summary>
    ''' Cache of the demo check: 0 means not read yet, 1 demo on, -1 demo off. It is public, so
    ''' setting it back to 0 makes the next DEMOMODE read check again.
    ''' </summary>
    Public Shared oDemoMode As Integer = 0
    Public Shared ReadOnly Property DEMOMODE() As Boolean
        Get
            If oDemoMode = 0 Then
                ' Only the exact value "1" turns demo mode on; the result is cached in oDemoMode
                ' after the first read.
                If BExRegistryServices.GetEnvironmentVariable("BEX_DEMO") = "1" Then
                    oDemoMode = 1
                Else
                    oDemoMode = -1
                End If
            End If
            Return oDemoMode > 0
        End Get
    End Property

    ''' <summary>
    ''' Like TraceLevelParam, but starts the line with gActiveComponent and writes through
    ''' Write(String), so output goes through the queue and needs TrcApp at Info.
    ''' </summary>
    Public Sub TRACE(ByVal iLevel As Byte, ByVal ParamArray iParams() As Object)
        Dim lPrefix As String = ""
        Dim lInx As Integer
        ' Adds one tab per level to the indent.
        For lInx = 1 To iLevel
            lPrefix = lPrefix + Tab
        Next
        Write(gActiveComponent + (": ") + lPrefix)
        For lInx = LBound(iParams) To UBound(iParams)
            Write(CStr(iParams(lInx)) + Tab)
        Next
        Write(vbCrLf)
    End Sub


#End Region
End Class
