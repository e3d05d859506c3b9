Imports System
Imports System.Data
Imports System.IO
Imports System.Xml.Serialization


Namespace BExData

    Public Class BExCommonData
        ' Used in BW DTA for BEx 3.x. This column can be added to determine the source
        ' of a change for modern DTAs without getting into conflicts with users.
        Public Const cColumnNameORIGIN As String = "ORIGIN"
        Public Const cORIGINValueUSER As String = "USER"
        Public Const cORIGINValueSYSTEM As String = "SYSTEM"
        ''' <summary>
        ''' Returns the first matching row, or Nothing when the table is Nothing or no row matches.
        ''' A malformed filter throws from Select.
        ''' </summary>
        Public Shared Function SelectSingleRow(ByVal iDataTable As DataTable, ByVal iFilterString As String) As DataRow
            If iDataTable Is Nothing Then Return Nothing
            Dim lRows() As DataRow = iDataTable.Select(iFilterString)
            If lRows Is Nothing Then Return Nothing
            If lRows.Length < 1 Then Return Nothing
            Return lRows(0)
        End Function
        ''' <summary>
        ''' Merges the dataset stored in the file iSrcOverwriteFN into a copy of iDTS.
        ''' If the file cannot be read, a copy of iDTS is returned.
        ''' </summary>
        Public Shared Function MergeDataSet(ByVal iDTS As DataSet, ByVal iSrcOverwriteFN As String, _
            Optional ByVal iMergeOption As EnumDataSetMergingOptions = EnumDataSetMergingOptions.OrderBaseFirst) As DataSet
            ' Clone copies only the schema, so the file is read into the same tables and columns
            ' as iDTS.
            Dim lDTSMerges As DataSet = iDTS.Clone
            Try
                lDTSMerges.ReadXml(iSrcOverwriteFN)
            Catch ex As Exception
                BExTrace.WriteLine("$ Dataset at ", iSrcOverwriteFN, "not found")
                ' Any read failure, not only a missing file, ends here; callers still get a copy,
                ' never iDTS itself.
                Return iDTS.Copy ' there is no Merge file which could overwrite
            End Try
            Return MergeDataSet(iDTS, lDTSMerges, iMergeOption)
        End Function
        ''' <summary>
        ''' Builds a copy of iDTSBaseUser that keeps rows whose ORIGIN is USER or empty and drops
        ''' all others, then adds every row of iDTSMergeSystem marked SYSTEM. Neither input dataset
        ''' is changed.
        ''' </summary>
        Public Shared Function MergeDataSet(ByVal iDTSBaseUser As DataSet, ByVal iDTSMergeSystem As DataSet, ByVal iMergeOption As EnumDataSetMergingOptions, _
            Optional ByVal KeyColumns() As String = Nothing) As DataSet
            Dim lDTSMerged As DataSet = iDTSBaseUser.Copy
            Dim lDTRowsOrigin As DataTable
            ' clean the base dataset from all records
            For Each lDTRowsOrigin In lDTSMerged.Tables
                ' Tables without an ORIGIN column keep all their rows.
                If lDTRowsOrigin.Columns.IndexOf(cColumnNameORIGIN) >= 0 Then
                    ' Delete all records, except the ones from USER and empty
                    Try
                        ' Delete only marks unchanged rows; they stay in the table until
                        ' AcceptChanges after the merge removes them.
                        Dim lSelRows As DataRow() = lDTRowsOrigin.Select("not( ORIGIN is NULL  or ORIGIN = 'USER')")
                        Dim lI As Integer
                        For lI = 0 To lSelRows.Length - 1
                            lSelRows(lI).Delete()
                        Next
                    Catch ex As Exception
                        MsgBox("so nicht: " & ex.Message)
                    End Try
                    Dim lSelRowsSystem As DataRow() = lDTRowsOrigin.Select("ORIGIN='SYSTEM'")
                    Dim lInx As Integer
                    For lInx = 0 To lSelRowsSystem.Length - 1
                        lSelRowsSystem(lInx).Delete()
                    Next
                End If
                lDTRowsOrigin.Select() ' to make sure that no more references exist
            Next

            ' Do not overwrite User table with properties from SYSTEM-dataset
            Dim lDTSMergeCorrect As DataSet = iDTSMergeSystem.Copy
            lDTSMergeCorrect.BeginInit()

            For Each lDTRowsOrigin In lDTSMergeCorrect.Tables
                Dim lOriginIndex As Integer = lDTRowsOrigin.Columns.IndexOf(cColumnNameORIGIN)
                If lOriginIndex >= 0 Then
                    Dim lDTRowOriginSystem As DataRow
                    For Each lDTRowOriginSystem In lDTRowsOrigin.Rows
                        ' Stamping every incoming row SYSTEM lets the next merge tell them apart
                        ' from user rows and drop them again.
                        lDTRowOriginSystem.Item(lOriginIndex) = cORIGINValueSYSTEM
                    Next
                    lDTRowsOrigin.AcceptChanges()
                End If
            Next
            lDTSMergeCorrect.EndInit()

            ' inspired from AddDataSetData() form Dataset
            lDTSMerged.BeginInit()
            ' Merge matches rows by primary key where a table defines one; without a key, incoming
            ' rows are appended.
            lDTSMerged.Merge(lDTSMergeCorrect)
            ' Commits the deletions above, so dropped rows disappear and the result carries no
            ' pending changes.
            lDTSMerged.AcceptChanges()
            lDTSMerged.EndInit()
            Return lDTSMerged
        End Function

    End Class
End Namespace
