Imports System.Drawing
Imports System.Xml.Serialization
Imports com.sap.bi.et.common.BExObjects

Public Class ConversionTests

    <Fact>
    Public Sub TextEntriesSerializeToShortElements()
        Dim lMembers As New BExDeSerHelpers.MEMBERS
        ' The third argument becomes DocuExist: True is read back as "X" and False as "".
        lMembers.TextEntries = {New BExDeSerHelpers.TextEntry("k1", "text", True), New BExDeSerHelpers.TextEntry("k2", "", False)}
        Dim lWriter As New StringWriter
        Dim lSerializer As New XmlSerializer(GetType(BExDeSerHelpers.MEMBERS))
        lSerializer.Serialize(lWriter, lMembers)
        Dim lXml As String = lWriter.ToString
        Assert.Contains("<A>", lXml)
        ' Line breaks and spaces are removed before matching, so the layout of the serializer's
        ' output does not matter. Each entry is written as element E with children K, T and D.
        Assert.Contains("<E><K>k1</K><T>text</T><D>X</D></E>", lXml.Replace(vbCr, "").Replace(vbLf, "").Replace(" ", ""))
        Dim lRead = CType(lSerializer.Deserialize(New StringReader(lXml)), BExDeSerHelpers.MEMBERS)
        Assert.Equal("X", lRead.TextEntries(0).DocuExist)
        Assert.Equal("", lRead.TextEntries(1).DocuExist)
    End Sub

    <Fact>
    Public Sub ObjectTypeCodesConvertBothWays()
        ' Every type except Undefined must come back unchanged from its code.
        For Each lType As BExObjectType In [Enum].GetValues(GetType(BExObjectType))
            If lType = BExObjectType.Undefined Then Continue For
            Assert.Equal(lType, BExObjectConversions.ObjTypeString2ObjectType(BExObjectConversions.ObjType2ObjTypeString(lType)))
        Next
        ' "DP" is read as a type whose code is written back as "VWQV", so the two codes share one
        ' type.
        Assert.Equal("VWQV", BExObjectConversions.ObjType2ObjTypeString(BExObjectConversions.ObjTypeString2ObjectType("DP")))
        Assert.Equal(BExObjectType.InfoArea, BExObjectConversions.ObjTypeString2ObjectType("IA"))
        ' "??" is read as Undefined, yet Undefined has no code to write back, as the next test
        ' shows.
        Assert.Equal(BExObjectType.Undefined, BExObjectConversions.ObjTypeString2ObjectType("??"))
    End Sub

    <Fact>
    Public Sub UnknownCodesAndUndefinedThrow()
        Assert.Throws(Of Exception)(Function() BExObjectConversions.ObjTypeString2ObjectType("XX"))
        Assert.Throws(Of Exception)(Function() BExObjectConversions.ObjType2ObjTypeString(BExObjectType.Undefined))
    End Sub

    <Fact>
    Public Sub ColoursParseFromEachPrefixAndName()
        ' &H33, &H66 and &H99 are 51, 102 and 153. Results are compared by ToArgb because Color
        ' equality also compares whether a colour is named.
        Dim lExpected As Color = Color.FromArgb(255, &H33, &H66, &H99)
        For Each lText As String In {"#336699", "&h336699", "0x336699"}
            Assert.Equal(lExpected.ToArgb, BExTypeConversions.ColorConversion.ParseColor(lText).ToArgb)
        Next
        ' Equal without ToArgb passes only if "Color [Red]" gives the named Red.
        Assert.Equal(Color.Red, BExTypeConversions.ColorConversion.ParseColor("Color [Red]"))
        Assert.Equal("#336699", BExTypeConversions.ColorConversion.ColorToHTMLColor(lExpected))
        ' Text that is not hex gives Color.Empty instead of an exception.
        Assert.Equal(Color.Empty, BExTypeConversions.ColorConversion.ColorFromRGB("nothex"))
    End Sub

    <Fact>
    Public Sub AbapTimestampsParseOrGiveMinValue()
        ' Seconds are dropped: 13:45:12 on the leap day is expected as 13:45:00. Text shorter than
        ' the full stamp gives DateTime.MinValue.
        Assert.Equal(New DateTime(2024, 2, 29, 13, 45, 0), BExTypeConversions.DateTimeFromABAPUTC("20240229134512"))
        Assert.Equal(DateTime.MinValue, BExTypeConversions.DateTimeFromABAPUTC("2024"))
    End Sub

    <Fact>
    Public Sub IntToNumcPadsAndRejectsOverflow()
        ' The default width is 3, so 7 becomes "007". 1234 needs four digits and throws rather
        ' than being cut.
        Assert.Equal("007", BExTypeConversions.IntToNumc(7))
        Assert.Equal("00042", BExTypeConversions.IntToNumc(42, 5))
        Assert.Throws(Of Exception)(Function() BExTypeConversions.IntToNumc(1234))
    End Sub

    <Fact>
    Public Sub ParseTypeGivesValuesOrDBNull()
        Assert.Equal(12, BExTypeConversions.ParseType(GetType(Integer), "12"))
        Assert.Equal(True, BExTypeConversions.ParseType(GetType(Boolean), "True"))
        Assert.Equal("x", BExTypeConversions.ParseType(GetType(String), "x"))
        ' Text that does not parse, a Double target even with "1", and Nothing all give DBNull
        ' instead of throwing.
        Assert.Equal(DBNull.Value, BExTypeConversions.ParseType(GetType(Integer), "x"))
        Assert.Equal(DBNull.Value, BExTypeConversions.ParseType(GetType(Double), "1"))
        Assert.Equal(DBNull.Value, BExTypeConversions.ParseType(GetType(String), Nothing))
    End Sub

    <Fact>
    Public Sub AbapBooleansConvert()
        ' "Xyz" counts as true, so a true value need not be exactly "X" or "TRUE".
        For Each lTrue As String In {"X", "x", "1", "TRUE", "Xyz"}
            Assert.True(BExTypeConversions.StringToBool(lTrue))
        Next
        For Each lFalse As String In {"", Nothing, " ", "0", "no"}
            Assert.False(BExTypeConversions.StringToBool(lFalse))
        Next
        ' Empty text gives DBNull, not False, while "0" gives False.
        Assert.Equal(DBNull.Value, BExTypeConversions.StringToBoolOrDBNULL(""))
        Assert.Equal(True, BExTypeConversions.StringToBoolOrDBNULL("X"))
        Assert.Equal(False, BExTypeConversions.StringToBoolOrDBNULL("0"))
    End Sub

End Class
