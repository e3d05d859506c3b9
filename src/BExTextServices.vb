Public Class BExTextServices

    ''' <summary>
    ''' Prefixes every line of iText with its number, counted from 1, and iSeparator, so "a" and
    ''' "b" on two lines become "1&gt;a" and "2&gt;b". The lines keep their order and are joined
    ''' by vbCrLf.
    ''' </summary>
    Public Shared Function StringAddLineNumber(ByVal iText As String, ByVal iSeparator As String) As String
        Dim lLines() As String = iText.Replace(vbCrLf, vbLf).Split(CChar(vbLf))
        For lIndex As Integer = 0 To lLines.Length - 1
            lLines(lIndex) = (lIndex + 1).ToString & iSeparator & lLines(lIndex)
        Next
        Return String.Join(vbCrLf, lLines)
    End Function

End Class
