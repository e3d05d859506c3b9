Public Class HelperFunctions

    ''' <summary>
    ''' IIf for strings: gives iTrue when iCondition holds, else iFalse.
    ''' </summary>
    Public Shared Function IIfString(ByVal iCondition As Boolean, ByVal iTrue As String, ByVal iFalse As String) As String
        If iCondition Then Return iTrue
        Return iFalse
    End Function

End Class
