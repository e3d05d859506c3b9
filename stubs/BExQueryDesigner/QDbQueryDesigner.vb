' Stand-in for the query designer plug-in that BExTools.QueryDesigner loads from
' BExQueryDesigner.dll. The designer itself is a whole program outside this library; this
' stand-in keeps the query's names and ids and writes on the console what it would open.

Public Class QDbQueryDesigner
    Implements BExTools.IQueryDesigner

    Public Property QueryUid As String Implements BExTools.IQueryDesigner.QueryUid
    Public Property QueryGenUniId As String Implements BExTools.IQueryDesigner.QueryGenUniId
    Public Property QueryName As String Implements BExTools.IQueryDesigner.QueryName
    Public Property InfoProviderName As String Implements BExTools.IQueryDesigner.InfoProviderName

    Public Function Run() As Boolean Implements BExTools.IQueryDesigner.Run
        Console.WriteLine("Query designer: query " & QueryName & " (" & QueryUid & ", " & QueryGenUniId & ") on InfoProvider " & InfoProviderName)
        Return True
    End Function

    Public Function StartQueryDeleted() As Boolean Implements BExTools.IQueryDesigner.StartQueryDeleted
        Console.WriteLine("Query designer: deleted query " & QueryName & " (" & QueryUid & ", " & QueryGenUniId & ")")
        Return True
    End Function

End Class
