Imports System.Xml.Serialization

Public Class ParameterTests

    <Fact>
    Public Sub AddReplacesByNameAndIndex()
        Dim lParameter As New BExParameter
        lParameter.Add("VAR", "a")
        lParameter.Add("VAR", 1, "b")
        ' Add without an index and lookup without an index use the same slot, so "c" replaces "a"
        ' while "b" stays at index 1.
        lParameter.Add("VAR", "c")
        Assert.Equal("c", lParameter("VAR"))
        Assert.Equal("b", lParameter("VAR", 1))
        ' A missing index or name gives an empty string, not an error.
        Assert.Equal("", lParameter("VAR", 2))
        Assert.Equal("", lParameter("NONE"))
        ' ItemList holds one entry per index, here 0 and 1.
        Assert.Equal(2, lParameter.ItemList("VAR").Count)
        Assert.Equal(0, lParameter.ItemList("NONE").Count)
        ' Exist checks the value too, and "a" is gone because it was replaced.
        Assert.True(lParameter.Exist("VAR", "b"))
        Assert.False(lParameter.Exist("VAR", "a"))
        Assert.False(lParameter.Exist("NONE", "b"))
    End Sub

    <Fact>
    Public Sub CloneIsIndependent()
        Dim lParameter As New BExParameter
        lParameter.Add("VAR", "a")
        ' The clone has its own entries: changes to it, and new names added to it, do not reach
        ' the original.
        Dim lClone As BExParameter = lParameter.Clone
        lClone.Add("VAR", "b")
        lClone.Add("OTHER", "c")
        Assert.Equal("a", lParameter("VAR"))
        Assert.Equal("", lParameter("OTHER"))
        Assert.Equal("b", lClone("VAR"))
    End Sub

    <Fact>
    Public Sub ToStringGivesXmlThatReadsBack()
        Dim lParameter As New BExParameter
        lParameter.Add("VAR", 3, "v<3>")
        ' ToString writes the entries as an XML array of BExSer_ParameterValue, which
        ' XmlSerializer reads back.
        Dim lXml As String = lParameter.ToString
        Dim lSerializer As New XmlSerializer(GetType(BExParameter.BExSer_ParameterValue()))
        Dim lValues = CType(lSerializer.Deserialize(New StringReader(lXml)), BExParameter.BExSer_ParameterValue())
        Assert.Single(lValues)
        Assert.Equal("VAR", lValues(0).Name)
        Assert.Equal(3, lValues(0).Index)
        ' The angle brackets are escaped in the XML and come back unchanged.
        Assert.Equal("v<3>", lValues(0).Value)
    End Sub

End Class
