' Converts between BExObjectType values and short type codes, which are two to four letters long.
' ObjType2ObjTypeString writes exactly one code for each listed type. ObjTypeString2ObjectType
' also accepts extra alias codes, so encoding and then decoding gives back the same type, but
' decoding and then encoding can return a different code. Both functions throw a plain Exception
' for anything they do not recognise. Undefined comes only out of decoding, because encoding
' refuses it.
Option Explicit On
Option Strict On

Namespace BExObjects
Public Class BExObjectConversions
    ''' <summary>
    ''' Each listed type gives the one code that ObjTypeString2ObjectType maps back to that same
    ''' type, e.g. QueryView gives "VWQV", which decodes to QueryView again.
    ''' </summary>
    Public Shared Function ObjType2ObjTypeString(ByVal iObjType As BExObjectType) As String
        Select Case iObjType
            Case BExObjectType.Query
                Return "QU"
            Case BExObjectType.InfoCube
                Return "IC"
            Case BExObjectType.ExcelWorkbook
                Return "WB"
            Case BExObjectType.WebTemplate3x
                Return "HT"
            ' QueryView is always written as "VWQV", even though the decoder also reads "DP" as
            ' QueryView.
            Case BExObjectType.QueryView
                Return "VWQV"
            Case BExObjectType.QueryView3x
                Return "VW3X"
            Case BExObjectType.WebItem3x
                Return "IT"
            Case BExObjectType.WebLibrary3x
                Return "IL"
            ' Only the four-letter forms are written here; the two-letter "BT" and "BI" are
            ' accepted only by the decoder.
            Case BExObjectType.BExWebTemplate
                Return "BTMP"
            Case BExObjectType.BExWebItem
                Return "BITM"
            Case BExObjectType.BExReport
                Return "ERPT"
            Case BExObjectType.BExReportElement
                Return "EREL"
            Case BExObjectType.InfoProvider
                Return "IPRO"
            ' InfoArea is always written as "AREA" and never as the "IA" alias that decoding also
            ' accepts.
            Case BExObjectType.InfoArea
                Return "AREA"
            Case BExObjectType.BExPlanningFunc
                Return "PLSE"
            Case BExObjectType.BExPlanningSequence
                Return "PLSQ"
            Case BExObjectType.BExAggrLevel
                Return "ALVL"
            Case BExObjectType.BExVariable
                Return "VARB"
            Case BExObjectType.BExFilter
                Return "FLT"
            Case BExObjectType.BExFilterView
                Return "VW"
            Case BExObjectType.BExInfoCube
                Return "CUBE"
            Case BExObjectType.BExMultiProvider
                Return "MPRO"
            Case BExObjectType.BExODSObject
                Return "ODSO"
            Case BExObjectType.BExODSView
                Return "FBPA"
            Case BExObjectType.BExInfoObject
                Return "IOBJ"
            Case BExObjectType.BExInfoSet
                Return "ISET"
            Case BExObjectType.BExR3InfoSet
                Return "R3IS"
            Case BExObjectType.BExCompositeProvider
                Return "HCPR"
            Case BExObjectType.BExLogicalPartitionedObject
                Return "LPOA"
            Case BExObjectType.BExADSO
                Return "ADSO"
            Case BExObjectType.BExHybridProvider
                Return "HYBR"

            Case BExObjectType.CrystalReports
                Return "CRPT"
            Case BExObjectType.Xcelsius
                Return "XCLS"
            Case BExObjectType.Alert
                Return "AL"
            Case BExObjectType.Crystal
                Return "CR"
            Case BExObjectType.URL
                Return "UR"
            Case BExObjectType.Miniapp
                Return "MA"
            Case BExObjectType.PortalCatalog
                Return "PC"
            Case BExObjectType.PortalRole
                Return "PR"

            ' Undefined has no code to write, unlike decoding, where "" and "??" produce it, so
            ' callers must check for it before encoding.
            Case BExObjectType.Undefined
                Throw New Exception("Attempt to use undefined ObjType")
            Case Else
                ' Any enum member not listed above ends up here; ToString gives the member name,
                ' or the bare number for a value outside the enum.
                Throw New Exception("Invalid Object Type: " & iObjType.ToString())
        End Select
    End Function

    ''' <summary>
    ''' Matching uses Select Case string comparison, so case handling follows the project's Option
    ''' Compare setting. Under VB string equality, a Nothing argument matches "" and returns
    ''' Undefined instead of failing.
    ''' </summary>
    Public Shared Function ObjTypeString2ObjectType(ByVal iObjTypeString As String) As BExObjectType
        Select Case iObjTypeString
            ' "DP" is an alias, because QueryView re-encodes as "VWQV", so a "DP" code does not
            ' survive a round trip.
            Case "DP"
                Return BExObjectType.QueryView
            Case "QU"
                Return BExObjectType.Query
            Case "IC"
                Return BExObjectType.InfoCube
            Case "WB"
                Return BExObjectType.ExcelWorkbook
            Case "HT"
                Return BExObjectType.WebTemplate3x
            Case "VWQV"
                Return BExObjectType.QueryView
            Case "VW3X"
                Return BExObjectType.QueryView3x
            Case "IT"
                Return BExObjectType.WebItem3x
            Case "IL"
                Return BExObjectType.WebLibrary3x
            Case "BTMP"
                Return BExObjectType.BExWebTemplate
            Case "BITM"
                Return BExObjectType.BExWebItem
            Case "ERPT"
                Return BExObjectType.BExReport
            Case "EREL"
                Return BExObjectType.BExReportElement
            Case "IPRO"
                Return BExObjectType.InfoProvider
            ' Two codes lead to InfoArea, but encoding only ever writes "AREA".
            Case "AREA", "IA"
                Return BExObjectType.InfoArea
            Case "PLSE"
                Return BExObjectType.BExPlanningFunc
            Case "PLSQ"
                Return BExObjectType.BExPlanningSequence
            Case "ALVL"
                Return BExObjectType.BExAggrLevel
            Case "VARB"
                Return BExObjectType.BExVariable
            Case "FLT"
                Return BExObjectType.BExFilter
            Case "VW"
                Return BExObjectType.BExFilterView
            Case "CUBE"
                Return BExObjectType.BExInfoCube
            Case "MPRO"
                Return BExObjectType.BExMultiProvider
            Case "ODSO"
                Return BExObjectType.BExODSObject
            Case "FBPA"
                Return BExObjectType.BExODSView
            Case "IOBJ"
                Return BExObjectType.BExInfoObject
            Case "ISET"
                Return BExObjectType.BExInfoSet
            Case "R3IS"
                Return BExObjectType.BExR3InfoSet
            Case "HCPR"
                Return BExObjectType.BExCompositeProvider
            Case "LPOA"
                Return BExObjectType.BExLogicalPartitionedObject
            Case "ADSO"
                Return BExObjectType.BExADSO
            Case "HYBR"
                Return BExObjectType.BExHybridProvider

            Case "CRPT"
                Return BExObjectType.CrystalReports
            Case "XCLS"
                Return BExObjectType.Xcelsius
            Case "AL"
                Return BExObjectType.Alert
            Case "CR"
                Return BExObjectType.Crystal
            Case "UR"
                Return BExObjectType.URL
            Case "MA"
                Return BExObjectType.Miniapp
            Case "PC"
                Return BExObjectType.PortalCatalog
            Case "PR"
                Return BExObjectType.PortalRole

            ' Short aliases for the web template and web item; re-encoding turns them into "BTMP"
            ' and "BITM".
            Case "BT"
                Return BExObjectType.BExWebTemplate
            Case "BI"
                Return BExObjectType.BExWebItem

                ' For Undefined Objects
            Case "", "??"
                ' Empty and "??" both mean no type, which ObjType2ObjTypeString then refuses to
                ' encode.
                Return BExObjectType.Undefined

            Case Else
                ' An unknown code throws a plain Exception, so a caller that wants a fallback type
                ' must catch it.
                Throw New Exception("Invalid Object Type: " & iObjTypeString)
        End Select
    End Function
End Class
End Namespace
