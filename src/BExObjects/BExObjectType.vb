' Lists the object kinds the program tells apart, numbered implicitly from zero.
Namespace BExObjects
Public Enum BExObjectType
   ''' <summary>
   ''' Undefined is 0, which is also the default of an unassigned variable of this type.
   ''' </summary>
   Undefined
   BExAggrLevel
   BExWebItem
   BExWebTemplate
   BExReportElement
   BExReport
   WebTemplate3x
   WebItem3x
   WebLibrary3x
   InfoProvider
   BExPlanningSequence
   BExPlanningFunc
   Query
   QueryView
   QueryView3x
   ExcelWorkbook
   BExFilterView
   BExFilter
   BExVariable
   InfoArea
   InfoCube
   Alert
   Crystal
   PortalRole
   Miniapp
   URL
   PortalCatalog
   BExMultiProvider
   BExODSObject
   BExODSView
   BExInfoObject
   BExInfoSet
   BExInfoCube
   BExR3InfoSet
   BExCompositeProvider
   BExLogicalPartitionedObject
   BExADSO
   BExHybridProvider
   CrystalReports
   ''' <summary>
   ''' Members take consecutive values, so Xcelsius is 39, and inserting a member earlier shifts
   ''' every later value.
   ''' </summary>
   Xcelsius
End Enum
End Namespace
