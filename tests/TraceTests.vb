Imports System.Threading


''' <summary>
''' BExTrace is process-wide: this class opens the trace once, in a folder of its own, with
''' BEXTRACE_TRCTEST=Info, BEXTRACE_PERFORMANCE=on and BEXTRACE_REPRODUCE set, and makes its
''' trace calls inside a running message loop, as the library's Windows Forms callers do.
''' </summary>
Public Class TraceTests
    Implements IClassFixture(Of TraceTests.OpenedTrace)

    ''' <summary>
    ''' xUnit builds this fixture once for the class; the environment variables are set before
    ''' OpenTrace, which takes the trace folder and the levels from them.
    ''' </summary>
    Public Class OpenedTrace
        Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath, "TraceTests." & Guid.NewGuid.ToString("N"))
        ''' <summary>
        ''' A control on a thread of its own whose message loop runs for the whole class.
        ''' </summary>
        Public MessageLoop As Windows.Forms.Control
        ''' <summary>
        ''' The level is read right after opening, before any test changes it with SetTraceLevel.
        ''' </summary>
        Public OpenedLevel As TraceLevel

        Public Sub New()
            Directory.CreateDirectory(Folder)
            Environment.SetEnvironmentVariable("BEXTRACE_DIR", Folder)
            Environment.SetEnvironmentVariable("BEXTRACE_TRCTEST", "Info")
            Environment.SetEnvironmentVariable("BEXTRACE_PERFORMANCE", "on")
            Environment.SetEnvironmentVariable("BEXTRACE_REPRODUCE", "1")
            BExTrace.OpenTrace("TRCTEST")
            OpenedLevel = BExTrace.TrcApp.Level
            Dim lReady As New ManualResetEvent(False)
            Dim lThread As New Thread(New ThreadStart(
                Sub()
                    MessageLoop = New Windows.Forms.Control
                    MessageLoop.CreateControl()
                    ' The event is set only once the control exists, so that no Invoke can come
                    ' before it; the thread is a background thread because Application.Run never
                    ' returns, and STA because Windows Forms needs it.
                    lReady.Set()
                    Windows.Forms.Application.Run()
                End Sub))
            lThread.IsBackground = True
            lThread.SetApartmentState(ApartmentState.STA)
            lThread.Start()
            lReady.WaitOne()
        End Sub
    End Class

    Private ReadOnly mTrace As OpenedTrace

    Public Sub New(ByVal iTrace As OpenedTrace)
        mTrace = iTrace
        ' The trace level is process-wide and tests change it, so each test starts again at Info.
        BExTrace.SetTraceLevel(TraceLevel.Info)
    End Sub

    ''' <summary>
    ''' Runs iCalls inside the running message loop, then gives the trace file's text.
    ''' </summary>
    Private Function TraceInMessageLoop(ByVal iCalls As Action) As String
        Dim lError As Exception = Nothing
        mTrace.MessageLoop.Invoke(New Action(
            Sub()
                Try
                    iCalls()
                Catch ex As Exception
                    ' Exceptions, failed assertions among them, are caught on the loop thread and
                    ' thrown again on the test thread, so the test fails with the original
                    ' exception.
                    lError = ex
                End Try
            End Sub))
        If lError IsNot Nothing Then Throw lError
        ' FileShare.ReadWrite is needed because the trace listener still holds the file open for
        ' writing. The whole file comes back, with earlier tests' lines in it, so the tests check
        ' with Contains and Count.
        Using lReader As New StreamReader(New FileStream(BExTrace.GetTraceFileName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
            Return lReader.ReadToEnd
        End Using
    End Function

    Private Shared Function Count(ByVal iText As String, ByVal iPart As String) As Integer
        ' The length lost when every occurrence is removed, divided by the part's length: "abab"
        ' with "ab" loses 4 characters, and 4 \ 2 = 2.
        Return (iText.Length - iText.Replace(iPart, "").Length) \ iPart.Length
    End Function

    <Fact>
    Public Sub TheFileHoldsTheLinesWrittenAtItsLevel()
        Dim lFileName As String = BExTrace.GetTraceFileName
        Assert.Equal(mTrace.Folder, Path.GetDirectoryName(lFileName))
        Assert.StartsWith("bextrace_trctest_", Path.GetFileName(lFileName))
        Dim lText As String = TraceInMessageLoop(
            Sub()
                BExTrace.WriteLine("plain line")
                BExTrace.WriteLineADMIN("admin ", "line")
                BExTrace.WriteLineFATAL("fatal ", "line")
                BExTrace.WriteLineNumber("first" & vbCrLf & "second")
                BExTrace.WriteException("exception at info", New Exception("info details"))
                BExTrace.WriteLine(TraceLevel.Verbose, "verbose line")
                BExTrace.SetTraceLevel(4)
                BExTrace.WriteException("exception at verbose", New Exception("verbose details"))
            End Sub)
        Assert.Contains("Start of Program", lText)
        ' A plain line gets the "#T:0/NN#;" prefix, and ADMIN and FATAL lines join their arguments
        ' after their tag.
        Assert.Contains("#T:0/NN#;plain line", lText)
        Assert.Contains("ADMIN::admin line", lText)
        Assert.Contains("FATAL::fatal line", lText)
        ' WriteLineNumber numbers each line, then adds a tab and ">".
        Assert.Contains("1" & vbTab & ">first" & vbCrLf & "2" & vbTab & ">second", lText)
        Assert.Contains("exception at info", lText)
        ' At Info an exception writes only its comment, and a Verbose line is left out; after
        ' level 4 the exception's details follow "Ex:;".
        Assert.DoesNotContain("info details", lText)
        Assert.DoesNotContain("verbose line", lText)
        Assert.Contains("Ex:;System.Exception: verbose details", lText)
    End Sub

    <Fact>
    Public Sub LevelsComeFromNamesAndNumbers()
        Assert.Equal(TraceLevel.Info, mTrace.OpenedLevel)
        Assert.Equal(TraceLevel.Verbose, BExTrace.TrcAppPerf.Level)
        Dim lText As String = TraceInMessageLoop(
            Sub()
                For lLevel As Integer = 1 To 4
                    BExTrace.SetTraceLevel(lLevel)
                    ' The numbers 1 to 4 map onto the TraceLevel values with the same number, and
                    ' 5 turns the trace off.
                    Assert.Equal(CType(lLevel, TraceLevel), BExTrace.TrcApp.Level)
                Next
                BExTrace.SetTraceLevel(5)
                Assert.Equal(TraceLevel.Off, BExTrace.TrcApp.Level)
            End Sub)
        ' The trace file reports the performance trace level as Verbose.
        Assert.Contains("Tracelevel of ApplicationPerformance altered : Verbose", lText)
    End Sub

    <Fact>
    Public Sub ASecondOpenAddsNoListener()
        Dim lListeners As Integer = System.Diagnostics.Trace.Listeners.Count
        Dim lText As String = TraceInMessageLoop(
            Sub()
                BExTrace.OpenTrace("TRCTEST")
                BExTrace.WriteLine("after the second open")
            End Sub)
        ' A second OpenTrace adds no listener, writes a note, and later lines appear only once.
        Assert.Equal(lListeners, System.Diagnostics.Trace.Listeners.Count)
        Assert.Contains("Trace Already Opened", lText)
        Assert.Equal(1, Count(lText, "after the second open"))
    End Sub

    <Fact>
    Public Sub ExceptionStringCarriesDetailsAtVerboseOnly()
        Dim lException As New Exception("outer", New Exception("inner"))
        Dim lVerbose As String = BExTrace.ExceptionString("comment", lException, TraceLevel.Verbose)
        ' At Verbose the inner exception appears with its level number 2.
        Assert.Contains("InrExcLvl;2;Ex:;System.Exception: inner", lVerbose)
        Dim lInfo As String = BExTrace.ExceptionString("comment", lException, TraceLevel.Info)
        ' At Info the string ends with the comment and the outer message, each followed by a line
        ' break.
        Assert.EndsWith("comment" & vbCrLf & "outer" & vbCrLf, lInfo)
    End Sub

    <Fact>
    Public Sub SystemInformationAndActiveComponent()
        Dim lInformation As String = BExTrace.SystemInformationComplete
        ' SystemInformationComplete holds the application, system and localization sections.
        Assert.Contains("-----Application-----", lInformation)
        Assert.Contains("-----System Information", lInformation)
        Assert.Contains("-----Localization Information", lInformation)
        Dim lText As String = TraceInMessageLoop(
            Sub()
                BExTrace.SetActiveComponent("QED", "1.0")
                BExTrace.SetActiveComponent("QED", "1.0")
            End Sub)
        ' Setting the same component and version twice writes the line once, with "QED" shown as
        ' "Query Designer".
        Assert.Equal(1, Count(lText, "Component Query Designer(Version 1.0)"))
    End Sub

End Class
