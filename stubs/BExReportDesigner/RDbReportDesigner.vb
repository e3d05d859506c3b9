' Stand-in for the report designer plug-in that BExTools.ReportDesigner loads from
' BExReportDesigner.dll. The designer itself is a whole program outside this library; this
' stand-in keeps the report name and writes on the console what it would open.

Public Class RDbReportDesigner
    Implements BExTools.IReportDesigner

    Public Property ReportName As String Implements BExTools.IReportDesigner.ReportName

    Public Sub Run() Implements BExTools.IReportDesigner.Run
        Console.WriteLine("Report designer: report " & ReportName)
    End Sub

    Public Sub Run(ByVal iQuery As String, ByVal iInfoProvider As String) Implements BExTools.IReportDesigner.Run
        Console.WriteLine("Report designer: query " & iQuery & " on InfoProvider " & iInfoProvider)
    End Sub

    Public Sub Run(ByVal iQueryView As String) Implements BExTools.IReportDesigner.Run
        Console.WriteLine("Report designer: query view " & iQueryView)
    End Sub

End Class
