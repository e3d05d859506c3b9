Imports com.sap.bi.et.common.BExCommitData

''' <summary>
''' Each test walks one commit wrapper through its states: the first assignment sets the undo point,
''' later ones alter the value, and RejectChanges returns to the undo point.
''' </summary>
Public Class CommitDataTests

    <Fact>
    Public Sub FirstAssignmentSetsTheUndoPointAndLaterOnesAlter()
        ' A new BExCommitString starts Unset. Assigning "a" makes it Original with "a" as the undo
        ' point, and assigning "b" makes it Altered. RejectChanges then gives "a" again, and the
        ' state returns to Original.
        Dim lString As New BExCommitString
        Assert.Equal(IUndoable.EnumState.Unset, lString.State)
        lString.Value = "a"
        Assert.Equal(IUndoable.EnumState.Original, lString.State)
        lString.Value = "b"
        Assert.Equal(IUndoable.EnumState.Altered, lString.State)
        lString.RejectChanges()
        Assert.Equal("a", lString.Value)
        Assert.Equal(IUndoable.EnumState.Original, lString.State)
    End Sub

    <Fact>
    Public Sub AcceptChangesMovesTheUndoPoint()
        Dim lInteger As New BExCommitInteger
        lInteger.Value = 1
        lInteger.Value = 2
        ' AcceptChanges makes 2 the undo point, so rejecting the later 3 gives 2, not the first
        ' value 1.
        lInteger.AcceptChanges()
        lInteger.Value = 3
        lInteger.RejectChanges()
        Assert.Equal(2, lInteger.Value)
    End Sub

    <Fact>
    Public Sub RowPointerUndoesWhichRowNotItsFields()
        Dim lTable As New DataTable
        lTable.Columns.Add("A")
        Dim lFirst As DataRow = lTable.Rows.Add("1")
        Dim lPointer As New BExCommitDataRowPointer
        lPointer.Value = lFirst
        lPointer.Value = lTable.Rows.Add("2")
        ' The field edit goes to a row the pointer no longer holds. RejectChanges brings back the
        ' same row object, and its edit stays in place.
        lFirst("A") = "changed"
        lPointer.RejectChanges()
        Assert.Same(lFirst, lPointer.Value)
        Assert.Equal("changed", lPointer.Value("A"))
    End Sub

End Class
