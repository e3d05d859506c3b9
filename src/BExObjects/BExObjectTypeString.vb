' These string constants are short type codes used to tell BW object kinds apart, including codes
' for Web Application Designer 3.x objects and for two reporting tools. Each member is a Const, so
' its value is compiled straight into any caller that uses it.
Namespace BExObjects
Public Class BExObjectTypeString

    ''' <summary>
    ''' Returned in place of a real code when the type cannot be determined.
    ''' </summary>
    Public Const Unknown As String = "??"
    Public Const BExAggrLevel As String = "ALVL"            ' constants are taken from prefix for table names
    Public Const BExWebItem As String = "BITM"
    Public Const BExWebTemplate As String = "BTMP"
    Public Const BExReportElement As String = "EREL" 'new for workbook reporting, table EREL, has to be choosen when the Templates are discovered
    Public Const BExReport As String = "ERPT"
    'Support of Web Application Designer 3.x
    Public Const WebTemplate3x As String = "HT"
    Public Const WebItem3x As String = "IT"
    Public Const WebLibrary3x As String = "IL"
    Public Const InfoProvider As String = "IPRO"
    Public Const BExPlanningSequence As String = "PLSQ"
    Public Const BExPlanningFunc As String = "PLSE"
    Public Const Query As String = "QU"
    ''' <summary>
    ''' Both query view codes are distinct values, so code that accepts query views has to check
    ''' QueryView as well as QueryView3x.
    ''' </summary>
    Public Const QueryView As String = "VWQV"
    Public Const QueryView3x As String = "VW3X"
    Public Const Workbook As String = "WB"
    Public Const BExFilter As String = "FLT"
    Public Const BExFilterView As String = "VW"
    Public Const BExVariable As String = "VARB"
    Public Const InfoArea As String = "AREA"
    ''' <summary>
    ''' InfoCube and BExInfoCube have different values, so comparing against one never matches the
    ''' other.
    ''' </summary>
    Public Const InfoCube As String = "IC"
    Public Const BExMultiProvider As String = "MPRO"
    Public Const BExODSObject As String = "ODSO"
    Public Const BExInfoObject As String = "IOBJ"
    Public Const BExInfoSet As String = "ISET"
    Public Const BExInfoCube As String = "CUBE"
    Public Const BExR3InfoSet As String = "R3IS"
    Public Const BExODSView As String = "FBPA"
    Public Const BExCompositeProvider As String = "HCPR"
    Public Const BExLogicalPartitionedObject As String = "LPOA"
    Public Const BExADSO As String = "ADSO"
    Public Const BExHybridProvider As String = "HYBR"

    'Crystal Reports
    Public Const CrystalReports As String = "CRPT"
    'Xcelsius
    Public Const Xcelsius As String = "XCLS"

End Class

End Namespace
