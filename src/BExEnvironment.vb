''' <summary>
''' These helpers read the process command line, where an argument either appears as a bare flag or
''' is followed by its value.
''' </summary>
Public Class BExEnvironment
    Public Class Commandline

        Public Shared Function ArgValue(ByVal iPrefix As String, Optional ByVal iDefault As String = "") As String
            ' GetCommandLineArgs also includes the program path as its first element, and a value
            ' is taken from the argument right after the matching prefix.
            Dim lArgs As IEnumerator = System.Environment.GetCommandLineArgs().GetEnumerator()
            While lArgs.MoveNext()
                If CStr(lArgs.Current) = iPrefix Then
                    ' next arg is the one we are looking for
                    If lArgs.MoveNext() Then
                        Return CStr(lArgs.Current)
                    Else
                        Return iDefault
                    End If
                End If
            End While
            Return iDefault
        End Function

        Public Shared Function HasExplain() As Boolean
            ' True when any one of the three help flags is present.
            Return HasArg("/?") OrElse HasArg("--") Or HasArg("-?")
        End Function

        Public Shared Function HasArg(ByVal iArg As String) As Boolean
            Dim lArg As String
            For Each lArg In System.Environment.GetCommandLineArgs()
                ' Only an exact match of the whole argument counts, so "/?x" does not match "/?".
                If lArg = iArg Then Return True
            Next
            Return False
        End Function

    End Class
End Class
