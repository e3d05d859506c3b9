' These types give a compact XML shape for lists of text entries: each entry becomes elements K, T
' and D inside an array A made of E items.
Imports Microsoft.VisualBasic
Imports System
Imports System.Xml
Imports System.Xml.Serialization

Public Class BExDeSerHelpers

    <Serializable()> _
    Public Class TextEntry
        <XmlElement(ElementName:="K")> Public Key As String
        <XmlElement(ElementName:="T")> Public Text As String
        <XmlElement(ElementName:="D")> Public DocuExist As String

        ' konstruktor
        Sub New()
        End Sub
        Sub New(ByVal iKey As String, ByVal iText As String, ByVal iDocuExist As Boolean)
            Key = iKey
            Text = iText
            ' The flag is stored as "X" when documentation exists and as an empty string
            ' otherwise.
            DocuExist = IIf(iDocuExist, "X", "").ToString
        End Sub
    End Class

    Public Structure MEMBERS
        <System.Xml.Serialization.XmlArray("A"), XmlArrayItem("E")> Public TextEntries As TextEntry()
    End Structure

End Class
