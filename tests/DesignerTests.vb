''' <summary>
''' The designer stand-ins are referenced by this project, so they lie in its build folder, which
''' is passed as iPath.
''' </summary>
Public Class DesignerTests

    ''' <summary>
    ''' The designer DLLs are expected in the build folder. The temp folder must hold none, so
    ''' loading from it throws FileNotFoundException.
    ''' </summary>
    Private ReadOnly mBuildFolder As String = AppDomain.CurrentDomain.BaseDirectory
    Private ReadOnly mEmptyFolder As String = Path.GetTempPath

    ''' <summary>
    ''' Redirects Console.Out to a StringWriter while iCalls runs. Finally restores the earlier
    ''' writer even when a call throws, and the captured text is returned.
    ''' </summary>
    Private Shared Function ConsoleOf(ByVal iCalls As Action) As String
        Dim lOut As TextWriter = Console.Out
        Dim lWriter As New StringWriter
        Console.SetOut(lWriter)
        Try
            iCalls()
        Finally
            Console.SetOut(lOut)
        End Try
        Return lWriter.ToString
    End Function

    <Fact>
    Public Sub TheReportDesignerKeepsItsNameAcrossReads()
        Assert.Throws(Of FileNotFoundException)(Function() BExTools.ReportDesigner(mEmptyFolder))
        Dim lDesigner As BExTools.IReportDesigner = BExTools.ReportDesigner(mBuildFolder)
        ' The name is set on the first instance, yet Run is called through fresh ReportDesigner
        ' calls. The output shows REPORT1, so these calls reach the same designer.
        lDesigner.ReportName = "REPORT1"
        Dim lOutput As String = ConsoleOf(
            Sub()
                BExTools.ReportDesigner(mBuildFolder).Run()
                BExTools.ReportDesigner(mBuildFolder).Run("QUERY1", "CUBE1")
                BExTools.ReportDesigner(mBuildFolder).Run("VIEW1")
            End Sub)
        Assert.Contains("report REPORT1", lOutput)
        Assert.Contains("query QUERY1 on InfoProvider CUBE1", lOutput)
        Assert.Contains("query view VIEW1", lOutput)
        ' Keeps lDesigner alive until here, so the instance whose properties were set still exists
        ' when the later calls look it up.
        GC.KeepAlive(lDesigner)
    End Sub

    <Fact>
    Public Sub TheQueryDesignerIsReusedWhileAlive()
        Assert.Throws(Of FileNotFoundException)(Function() BExTools.QueryDesigner(mEmptyFolder))
        Dim lDesigner As BExTools.IQueryDesigner = BExTools.QueryDesigner(mBuildFolder)
        ' A second call with the same folder gives the very same object.
        Assert.Same(lDesigner, BExTools.QueryDesigner(mBuildFolder))
        lDesigner.QueryName = "QUERY1"
        lDesigner.QueryUid = "UID1"
        lDesigner.QueryGenUniId = "GENUID1"
        lDesigner.InfoProviderName = "CUBE1"
        Dim lOutput As String = ConsoleOf(
            Sub()
                ' Both calls return True, and Run writes all four properties that were set on the
                ' first instance.
                Assert.True(BExTools.QueryDesigner(mBuildFolder).Run())
                Assert.True(BExTools.QueryDesigner(mBuildFolder).StartQueryDeleted())
            End Sub)
        Assert.Contains("query QUERY1 (UID1, GENUID1) on InfoProvider CUBE1", lOutput)
        GC.KeepAlive(lDesigner)
    End Sub

End Class
