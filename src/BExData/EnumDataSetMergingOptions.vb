' Flag values that combine bitwise to select merge options.
Namespace BExData
<Flags()> Public Enum EnumDataSetMergingOptions
   OrderBaseFirst = 1
   OrderBaseLast = 2
   OrderByDisplayOrder = 4
   ''' <summary>
   ''' PriorityMaster is 22: bit 16 plus OrderBaseLast and OrderByDisplayOrder.
   ''' </summary>
   PriorityMaster = 18 Or OrderByDisplayOrder
End Enum
End Namespace
