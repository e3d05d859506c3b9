' Stores named string parameters, each with one or more integer indexes, as a Hashtable of names
' whose values are inner Hashtables from index to value. Add writes entries and overwrites any
' existing value at the same name and index. Items and ItemList read them back, giving an empty
' string or an empty table for unknown names. ToString flattens every name/index pair into an
' array of structures and serializes it as XML. Clone copies the layout into new inner tables.
Imports System
Imports System.IO
Imports System.Xml.Serialization
Imports System.Collections
Imports System.Diagnostics

Public Class BExParameter

    Const cCmdStructure As String = "RRX_S_W3QUERY"
    Const cFieldname As String = "ID"
    Const cFieldValue As String = "VALUE"
    Const cTableParameter As String = "PARAMETER"

    ''' <summary>
    ''' Maps each name to an inner Hashtable. Only the constructor, Add and Clone put entries here.
    ''' </summary>
    Dim pParameter As IDictionary

    ''' <summary>
    ''' The index defaults to 0, so Items("A") reads the value stored by Add("A", value). A missing
    ''' name or a missing index gives an empty string.
    ''' </summary>
    Default Public ReadOnly Property Items(ByVal iName As String, Optional ByVal iIndex As Integer = 0) As String
        Get
            If pParameter.Contains(iName) Then
                Dim hash As IDictionary
                ' The cast holds because Add and Clone only ever store Hashtables as values.
                hash = CType(pParameter.Item(iName), Hashtable)
                If hash.Contains(iIndex) Then
                    Items = CStr(hash.Item(iIndex))
                Else
                    Items = ""
                End If
            Else
                Items = ""
            End If
        End Get
    End Property

    Public ReadOnly Property ItemList(ByVal iName As String) As Hashtable
        Get
            If pParameter.Contains(iName) Then
                ' Returns the stored inner table itself, so changes the caller makes to it change
                ' this object. For an unknown name, the new table is not attached to anything.
                ItemList = CType(pParameter.Item(iName), Hashtable)
            Else
                ItemList = New Hashtable
            End If
        End Get
    End Property

#Region "Serialization"

    Public Structure BExSer_ParameterValue
        Public Name As String
        Public Index As Integer
        Public Value As String
    End Structure

    ''' <summary>
    ''' Produces one element per name/index pair. The order follows Hashtable enumeration, not the
    ''' order of insertion.
    ''' </summary>
    Private Function FillParamStructure() As BExSer_ParameterValue()
        Dim strName As String
        Dim intIndex As Integer
        Dim hashValues As IDictionary
        Dim item As BExSer_ParameterValue
        Dim coll As New ArrayList

        Dim en1 As IEnumerator
        Dim en2 As IEnumerator

        en1 = pParameter.Keys.GetEnumerator
        While en1.MoveNext
            strName = CStr(en1.Current)
            hashValues = ItemList(strName)
            en2 = hashValues.Keys.GetEnumerator
            While en2.MoveNext
                intIndex = CInt(en2.Current)
                item.Index = intIndex
                item.Name = strName
                item.Value = Items(strName, intIndex)
                ' BExSer_ParameterValue is a structure, so each Add boxes a copy, and reusing the
                ' same variable on the next pass leaves earlier elements unchanged.
                coll.Add(item)
            End While
        End While
        Return CType(coll.ToArray(GetType(BExSer_ParameterValue)), BExSer_ParameterValue())
    End Function

    Public Overloads Function ToString() As String
        Dim section As BExSer_ParameterValue()
        Dim strWriter As New StringWriter()
        section = FillParamStructure()
        Try
            Dim serializer As XmlSerializer
            serializer = New System.Xml.Serialization.XmlSerializer(section.GetType())
            serializer.Serialize(strWriter, section)
        Catch e As Exception
            System.Diagnostics.Trace.WriteLine("Serialization failed: " & e.Message)
        End Try
        Return strWriter.GetStringBuilder.ToString
    End Function

#End Region

    Public Overridable Overloads Sub Add(ByVal iName As String, ByVal iValue As String)
        Add(iName, 0, iValue)
    End Sub

    Public Overridable Overloads Sub Add(ByVal iName As String, ByVal iIndex As Integer, ByVal iValue As String)
        Dim hash As Hashtable
        If Not pParameter.Contains(iName) Then
            hash = New Hashtable
            pParameter.Add(iName, hash)
            hash.Add(iIndex, iValue)
        Else
            hash = CType(pParameter.Item(iName), Hashtable)
            ' Hashtable.Add throws on a duplicate key, so removing the old entry first makes Add
            ' overwrite it.
            If hash.Contains(iIndex) Then
                hash.Remove(iIndex)
            End If
            hash.Add(iIndex, iValue)
        End If
    End Sub

    ''' <summary>
    ''' Searches the values under a name, not its indexes. After Add("A", 3, "x"), Exist("A", "x")
    ''' is True and Exist("A", "3") is False.
    ''' </summary>
    Public Function Exist(ByVal iName As String, ByVal iValue As String) As Boolean
        If pParameter.Contains(iName) Then
            For Each r As Object In CType(pParameter.Item(iName), Hashtable).Keys
                If iValue = CStr(CType(pParameter.Item(iName), Hashtable).Item(r)) Then
                    Return True
                End If
            Next
        End If
        Return False
    End Function

    Public Sub New()
        pParameter = New Hashtable
    End Sub

    Public Function Clone() As BExParameter
        Dim newParameter As New BExParameter()
        Dim k As Object
        Dim sK As Object

        Dim oldHash As Hashtable
        Dim newHash As Hashtable

        Dim hashEnum As IDictionaryEnumerator
        hashEnum = pParameter.GetEnumerator()
        While hashEnum.MoveNext()
            k = hashEnum.Key
            oldHash = CType(pParameter(k), Hashtable)
            ' Each name gets a new inner table, so a later Add on either instance doesn't change
            ' the other.
            newHash = New Hashtable
            Dim newHashEnum As IDictionaryEnumerator
            newHashEnum = oldHash.GetEnumerator()
            While newHashEnum.MoveNext()
                sK = newHashEnum.Key
                newHash.Add(sK, oldHash(sK))
            End While
            newParameter.pParameter.Add(k, newHash)
        End While

        Return newParameter
    End Function

End Class
