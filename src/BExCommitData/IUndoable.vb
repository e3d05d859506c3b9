' Declares members to accept or reject changes and report a three-valued state.
Namespace BExCommitData
   Public Interface IUndoable
      Enum EnumState
         Altered = -1
         Unset
         Original = 1
      End Enum
      Sub AcceptChanges()
      Sub RejectChanges()
      ReadOnly Property State() As EnumState
   End Interface
End Namespace
