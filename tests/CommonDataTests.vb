Imports com.sap.bi.et.common.BExData

Public Class CommonDataTests

    ''' <summary>
    ''' Builds dataset "D". Table "T" gets one row per origin: an empty origin is stored as DBNull
    ''' and named "EMPTYrow". Table "P" has no ORIGIN column and one "plain" row. AcceptChanges
    ''' leaves every row Unchanged, so any pending change seen later comes from the code under test.
    ''' </summary>
    Private Shared Function NewDataSet(ByVal ParamArray iOrigins() As String) As DataSet
        Dim lDTS As New DataSet("D")
        Dim lTable As DataTable = lDTS.Tables.Add("T")
        lTable.Columns.Add("NAME")
        lTable.Columns.Add(BExCommonData.cColumnNameORIGIN)
        For Each lOrigin As String In iOrigins
            lTable.Rows.Add(If(lOrigin = "", "EMPTY", lOrigin) & "row", If(lOrigin = "", CObj(DBNull.Value), lOrigin))
        Next
        Dim lPlain As DataTable = lDTS.Tables.Add("P")
        lPlain.Columns.Add("NAME")
        lPlain.Rows.Add("plain")
        lDTS.AcceptChanges()
        Return lDTS
    End Function

    ''' <summary>
    ''' Each row becomes NAME, a slash and the text of its last column, which in "T" is ORIGIN, so
    ''' DBNull gives nothing after the slash. The texts are sorted before joining, so the order of
    ''' rows does not matter.
    ''' </summary>
    Private Shared Function Names(ByVal iTable As DataTable) As String
        Dim lNames As New List(Of String)
        For Each lRow As DataRow In iTable.Rows
            lNames.Add(lRow("NAME") & "/" & lRow(iTable.Columns.Count - 1).ToString)
        Next
        lNames.Sort()
        Return String.Join(",", lNames)
    End Function

    <Fact>
    Public Sub SelectSingleRowGivesTheFirstMatchOrNothing()
        Dim lTable As DataTable = NewDataSet("USER", "SYSTEM").Tables("T")
        Assert.Equal("SYSTEMrow", BExCommonData.SelectSingleRow(lTable, "ORIGIN = 'SYSTEM'")("NAME"))
        ' A filter with no match and a Nothing table both give Nothing rather than throwing.
        Assert.Null(BExCommonData.SelectSingleRow(lTable, "ORIGIN = 'OTHER'"))
        Assert.Null(BExCommonData.SelectSingleRow(Nothing, "ORIGIN = 'USER'"))
    End Sub

    <Fact>
    Public Sub MergeKeepsUserRowsAndReplacesSystemRows()
        Dim lBase As DataSet = NewDataSet("USER", "", "SYSTEM")
        Dim lMerge As DataSet = NewDataSet("NEW")
        Dim lMerged As DataSet = BExCommonData.MergeDataSet(lBase, lMerge, EnumDataSetMergingOptions.OrderBaseFirst)
        ' Traced from base USER, empty and SYSTEM plus merge NEW: the USER row and the row with no
        ' origin stay, SYSTEMrow is gone, and NEWrow comes in with ORIGIN set to SYSTEM.
        Assert.Equal("EMPTYrow/,NEWrow/SYSTEM,USERrow/USER", Names(lMerged.Tables("T")))
        ' "P" has no ORIGIN column, so the "plain" rows of both sets are kept, 1 + 1 = 2.
        Assert.Equal(2, lMerged.Tables("P").Rows.Count)
        ' The base still has its three rows, so merging does not change the base dataset.
        Assert.Equal(3, lBase.Tables("T").Rows.Count)
        ' GetChanges gives Nothing, so the merged rows are left with no pending changes.
        Assert.Null(lMerged.GetChanges)
    End Sub

    <Fact>
    Public Sub MergeReadsTheOverwriteFileOrCopiesTheBase()
        Dim lBase As DataSet = NewDataSet("USER", "SYSTEM")
        Dim lFile As String = Path.Combine(Path.GetTempPath, Guid.NewGuid.ToString & ".xml")
        NewDataSet("FILE").WriteXml(lFile)
        Try
            Assert.Equal("FILErow/SYSTEM,USERrow/USER", Names(BExCommonData.MergeDataSet(lBase, lFile).Tables("T")))
        Finally
            File.Delete(lFile)
        End Try
        ' The file was deleted in the Finally block, so this call sees no file. It gives a new
        ' dataset with the same rows as the base.
        Dim lCopy As DataSet = BExCommonData.MergeDataSet(lBase, lFile)
        Assert.NotSame(lBase, lCopy)
        Assert.Equal(Names(lBase.Tables("T")), Names(lCopy.Tables("T")))
    End Sub

End Class
