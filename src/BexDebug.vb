' Debugging aids: a busy cursor with timing, assertions, and tracing to a text file. StartAction
' and StopAction form a pair. They share gStartTime for the elapsed time and gOldMousePointer for
' restoring the cursor through DisplayBusy. Tracing is gated by DoTrace. OpenTraceFile4Write must
' run before TRACE, TRACETABLE or CloseTraceFile, because all of them write to the fixed file
' number 9 that it opens. TraceWithMsgBox adds a message box at each trace call.
#Region "Imports"
Imports System.Diagnostics
Imports System.Windows.Forms
Imports Microsoft.VisualBasic
#End Region

Module BexDebug

    ''' <summary>
    ''' Laid out sequentially for GetVersionExA, which expects dwOSVersionInfoSize to hold the
    ''' structure size before the call; szCSDVersion is marshalled as a fixed 128-character inline
    ''' buffer.
    ''' </summary>
    <System.Runtime.InteropServices.StructLayout(System.Runtime.InteropServices.LayoutKind.Sequential)> Public Structure OSVERSIONINFO
        Dim dwOSVersionInfoSize As Integer
        Dim dwMajorVersion As Integer
        Dim dwMinorVersion As Integer
        Dim dwBuildNumber As Integer
        Dim dwPlatformId As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValTStr, SizeConst:=128)> Public szCSDVersion As String
    End Structure

    Public Declare Function GetVersionEx Lib "kernel32" Alias "GetVersionExA" (ByRef lpVersionInformation As OSVERSIONINFO) As Integer

    Private gStartTime As Date
    ''' <summary>
    ''' Holds only one saved pointer, so each busy call should be matched by one non-busy call
    ''' before the next busy call.
    ''' </summary>
    Private gOldMousePointer As Short

    'the following flag indicates whether debug and tracing are active or not, if
    'set to false, assertions and asserts will be disregarded
    Public DebugMode As Boolean
    ''' <summary>
    ''' When true, the trace routines write to file number 9, so the file must already be open.
    ''' </summary>
    Public DoTrace As Boolean
    Public TraceWithMsgBox As Boolean

    'pointer to a window
    Public DisplayWin

    Public Sub StartAction(ByRef iText As String)
        DisplayBusy(True) 'set the busy cursor
        BExTrace.WriteLine("$CommonServices_wdbcDbg.vb:StartAction(ByRef:21$ BEGIN " & iText)
        ' Recorded after the busy cursor is set, so the time reported by StopAction includes the
        ' work between the two calls.
        gStartTime = Now()
    End Sub
    Public Sub StopAction(Optional ByRef iText As String = "", Optional ByVal iForceDefaultMousePointer As Boolean = False)
        ' DateDiff by seconds counts second boundaries crossed, so 0.9 seconds that spans a
        ' boundary reports 1 sec.
        BExTrace.WriteLine("$CommonServices_wdbcDbg.vb:StopAction(Optional:27$ END " & iText & " (Time used: " & DateDiff(DateInterval.Second, gStartTime, Now()) & " sec.)")
        DisplayBusy(False, iForceDefaultMousePointer)
    End Sub

    Public Sub DisplayBusy(ByVal iBusy As Boolean, Optional ByVal iForceDefaultMousePointer As Boolean = False)
        ' DisplayWin is late bound, so errors from a window without MousePointer are ignored
        ' rather than raised.
        On Error Resume Next
        If Not DisplayWin Is Nothing Then
            If iBusy Then
                gWait = True
                ' The current pointer is saved before the wait cursor is set, so the matching
                ' non-busy call can put it back.
                gOldMousePointer = DisplayWin.MousePointer
                DisplayWin.MousePointer = Cursors.WaitCursor
            Else
                gWait = False
                ' IIf evaluates both branches. With iForceDefaultMousePointer the default cursor
                ' is shown even if the saved pointer was something else.
                DisplayWin.MousePointer = IIf(iForceDefaultMousePointer, Cursors.Default, gOldMousePointer)
            End If
        End If
    End Sub


    Private gWait As Boolean    'Wartekennung für Mauszeiger in Formularen

    ''' <summary>
    ''' Reports the busy flag last set by DisplayBusy; it stays unchanged while DisplayWin is
    ''' Nothing.
    ''' </summary>
    Public Function Wait() As Boolean
        Wait = gWait
    End Function


    '
    '   ASSERT and TRACE functions
    '
    Public Function Assert(ByRef iCondition As Boolean, Optional ByRef iText As String = "") As Boolean
        ' The condition is returned in every case, so callers can use Assert inside an If even
        ' when DebugMode is off.
        If DebugMode Then
            If Not iCondition Then
                MsgBox(iText, MsgBoxStyle.OkOnly, "Assertion failed")
                ' Stop breaks into an attached debugger after the user closes the box.
                Stop
            End If
        End If
        Assert = iCondition
    End Function


    Private gTraceFileName As String
    Public Sub OpenTraceFile4Write(ByRef iFileName As String, ByVal iAppend As Boolean)
        If DoTrace Then
            If TraceWithMsgBox Then
                MsgBox("Open TraceFile '" & iFileName & "'", , "BEx Trace")
            End If
            ' Append keeps earlier sessions; Output truncates the file. Either way a session
            ' banner follows.
            If iAppend Then
                FileOpen(9, iFileName, OpenMode.Append)
            Else
                FileOpen(9, iFileName, OpenMode.Output)
            End If
            gTraceFileName = iFileName
            Print(9, "**********************************" & vbCrLf)
            Print(9, "* SESSION START " & Today & " " & TimeOfDay & vbCrLf)
            Print(9, "**********************************" & vbCrLf)
        End If
    End Sub
    Public Sub CloseTraceFile()
        If DoTrace Then
            If TraceWithMsgBox Then
                MsgBox("Close TraceFile", , "BEx Trace")
            End If
            Print(9, "**********************************" & vbCrLf)
            Print(9, "* SESSION END " & Today & " " & TimeOfDay & vbCrLf)
            Print(9, "**********************************" & vbCrLf)
            ' Closes the shared file number 9, so later TRACE calls need a new OpenTraceFile4Write
            ' first.
            FileClose(9)
        End If
    End Sub

    Public Sub TRACE(ParamArray iParams() As Object)
        Dim i As Byte
        If DoTrace Then
            If TraceWithMsgBox Then
                If LBound(iParams) >= 0 Then
                    MsgBox(iParams(LBound(iParams)), , "BEx Trace")
                End If
            End If
            ' Each line starts with the time and "> ", then every parameter followed by a tab,
            ' then a line break.
            Print(9, TimeOfDay & "> ")
            For i = LBound(iParams) To UBound(iParams)
                Print(9, iParams(i) & vbTab)
            Next
            Print(9, vbCrLf)
        End If
    End Sub

    Public Sub TRACETABLE(ByRef iTable As Object)
        Dim xCell, xCol, xValue As Object
        Dim xText As String
        Dim xLen As Integer
        Dim xHelpLen As Integer

        If Not DoTrace Then Exit Sub

        If TraceWithMsgBox Then
            MsgBox("Table '" & iTable.Name & "'", , "BEx Trace")
        End If

        Print(9, "TABLENAME: " & iTable.Name & vbCrLf)

        For Each xCol In iTable.Columns
            xLen = xCol.IntLength
            ' Columns whose Type is 2 get double their IntLength as width.
            If xCol.Type = 2 Then
                xLen = xLen * 2
            End If
            xHelpLen = Len(xCol.Name)
            ' The width is the larger of name length and data width, plus one separator space.
            ' Example: name "ID", IntLength 2, Type 1 gives max(2,2)+1 = 3 characters.
            xText = Space(Maximum(xHelpLen, xLen) + 1)
            ' The Mid statement never changes the string length, so longer text is cut off. In the
            ' example above, "ABCD" prints as "ABC".
            Mid(xText, 1) = xCol.Name
            Print(9, xText)
        Next
        Print(9, vbCrLf)

        For Each xCell In iTable.Rows
            For Each xCol In iTable.Columns
                ' Cells are looked up by row and column index, so every row prints in the same
                ' column order as the header.
                xValue = iTable.Value(xCell.Index, xCol.Index)
                xLen = xCol.IntLength
                If xCol.Type = 2 Then
                    xLen = xLen * 2
                End If
                xHelpLen = Len(xCol.Name)
                xText = Space(Maximum(xHelpLen, xLen) + 1)
                Mid(xText, 1) = CStr(xValue)
                Print(9, xText)
            Next
            Print(9, vbCrLf)
        Next
        Print(9, vbCrLf)

    End Sub

    Public Sub TRACETABLES(ByRef iTables As Object)
        Dim iTable As Object

        If Not DoTrace Then Exit Sub

        ' Each table is passed to TRACETABLE, which writes its own header and a blank line after
        ' it.
        For Each iTable In iTables
            TRACETABLE(iTable)
        Next

    End Sub

    'helper function
    Private Function Maximum(ByRef X As Integer, ByRef Y As Integer) As Integer
        ' ByRef lets the caller's Integer variables be passed directly; ties return X.
        Maximum = IIf(X < Y, Y, X)
    End Function
    Private Function Minimum(ByRef X As Integer, ByRef Y As Integer) As Integer
        Minimum = IIf(X < Y, X, Y)
    End Function

    ''' <summary>
    ''' Uses the same width and Mid rules as TRACETABLE but prints nothing.
    ''' </summary>
    Public Sub TableOutput(ByRef itTable As Object)
        Dim xCell, xCol, xValue As Object
        Dim xText As String
        Dim xLen As Integer
        Dim xHelpLen As Integer

        For Each xCol In itTable.Columns
            xLen = xCol.IntLength
            If xCol.Type = 2 Then
                xLen = xLen * 2
            End If
            xHelpLen = Len(xCol.Name)
            xText = Space(Maximum(xHelpLen, xLen) + 1)
            Mid(xText, 1) = xCol.Name
        Next

        For Each xCell In itTable.Rows
            For Each xCol In itTable.Columns
                xValue = itTable.Value(xCell.Index, xCol.Index)
                xLen = xCol.IntLength
                If xCol.Type = 2 Then
                    xLen = xLen * 2
                End If
                xHelpLen = Len(xCol.Name)
                xText = Space(Maximum(xHelpLen, xLen) + 1)
                Mid(xText, 1) = CStr(xValue)
            Next
        Next

    End Sub

    Public Sub TablesOutput(ByRef iTables As Object)
        Dim iTable As Object

        For Each iTable In iTables
            TableOutput(iTable)
        Next

    End Sub

End Module
