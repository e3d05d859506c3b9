' Each class here keeps one value (a String, an Integer or a DataRow reference) together with a
' saved copy and a state, so the value can be committed or rolled back through IUndoable. The
' first assignment after construction sets both copies and moves the state from Unset to Original;
' any later assignment changes only the current value and marks it Altered. AcceptChanges makes
' the current value the new saved copy, while RejectChanges restores the saved copy, and both
' return the state to Original. For example, setting "A" and then "B" and calling RejectChanges
' leaves "A".
Namespace BExCommitData
    Public Class BExCommitString
        Implements IUndoable
        ''' <summary>
        ''' mOrigValue is only written by the first assignment and by AcceptChanges, so it is the
        ''' value RejectChanges falls back to.
        ''' </summary>
        Private mValue, mOrigValue As String
        Private mState As IUndoable.EnumState
        Public Property Value() As String
            Get
                Value = mValue
            End Get
            Set(ByVal Value As String)
                ' Only the very first assignment is treated as the baseline, so a caller that
                ' wants a clean start must set the value before editing it.
                If mState = IUndoable.EnumState.Unset Then
                    mValue = Value
                    mOrigValue = Value
                    mState = IUndoable.EnumState.Original
                Else
                    ' No comparison is made, so assigning the same value again still marks the
                    ' object Altered.
                    mState = IUndoable.EnumState.Altered
                    mValue = Value
                End If
            End Set
        End Property
        Public Sub New()
            mOrigValue = Nothing
            mValue = Nothing
            mState = IUndoable.EnumState.Unset
        End Sub
        Public ReadOnly Property State() As IUndoable.EnumState Implements IUndoable.State
            Get
                State = mState
            End Get
        End Property
        ''' <summary>
        ''' On a never-assigned object this turns Unset into Original, with Nothing kept as the
        ''' saved value.
        ''' </summary>
        Public Sub AcceptChanges() Implements IUndoable.AcceptChanges
            mOrigValue = mValue
            mState = IUndoable.EnumState.Original
        End Sub
        ''' <summary>
        ''' After this the object is never Unset again, so the next assignment counts as an
        ''' alteration rather than a new baseline.
        ''' </summary>
        Public Sub RejectChanges() Implements IUndoable.RejectChanges
            mValue = mOrigValue
            mState = IUndoable.EnumState.Original
        End Sub
    End Class
    Public Class BExCommitInteger
        Implements IUndoable
        Private mValue, mOrigValue As Integer
        Private mState As IUndoable.EnumState
        Public Property Value() As Integer
            Get
                Value = mValue
            End Get
            Set(ByVal Value As Integer)
                If mState = IUndoable.EnumState.Unset Then
                    mValue = Value
                    mOrigValue = Value
                    mState = IUndoable.EnumState.Original
                Else
                    mState = IUndoable.EnumState.Altered
                    mValue = Value
                End If
            End Set
        End Property
        Public Sub New()
            ' Zero is only a default here; State, not the value, tells whether an integer was ever
            ' assigned.
            mOrigValue = 0
            mValue = 0
            mState = IUndoable.EnumState.Unset
        End Sub
        Public ReadOnly Property State() As IUndoable.EnumState Implements IUndoable.State
            Get
                State = mState
            End Get
        End Property
        Public Sub AcceptChanges() Implements IUndoable.AcceptChanges
            mOrigValue = mValue
            mState = IUndoable.EnumState.Original
        End Sub
        Public Sub RejectChanges() Implements IUndoable.RejectChanges
            mValue = mOrigValue
            mState = IUndoable.EnumState.Original
        End Sub
    End Class
    Public Class BExCommitDataRowPointer
        Implements IUndoable
        ''' <summary>
        ''' Only the row reference is stored, so edits made inside the row itself are not undone by
        ''' RejectChanges.
        ''' </summary>
        Private mValue, mOrigValue As DataRow
        Private mState As IUndoable.EnumState
        Public Property Value() As DataRow
            Get
                Value = mValue
            End Get
            Set(ByVal Value As DataRow)
                If mState = IUndoable.EnumState.Unset Then
                    mValue = Value
                    mOrigValue = Value
                    mState = IUndoable.EnumState.Original
                Else
                    mState = IUndoable.EnumState.Altered
                    mValue = Value
                End If
            End Set
        End Property
        Public Sub New()
            mOrigValue = Nothing
            mValue = Nothing
            mState = IUndoable.EnumState.Unset
        End Sub
        Public ReadOnly Property State() As IUndoable.EnumState Implements IUndoable.State
            Get
                State = mState
            End Get
        End Property
        Public Sub AcceptChanges() Implements IUndoable.AcceptChanges
            mOrigValue = mValue
            mState = IUndoable.EnumState.Original
        End Sub
        Public Sub RejectChanges() Implements IUndoable.RejectChanges
            mValue = mOrigValue
            mState = IUndoable.EnumState.Original
        End Sub
    End Class
End Namespace
