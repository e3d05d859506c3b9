' Shared helpers for escaping and encoding: URL and HTML escaping through HttpUtility, regex
' escaping, UTF-7 text conversions, byte-to-character widening, and Base64 built on XmlTextWriter
' and XmlTextReader by wrapping data in a root element. encodeUTF8Base64 and
' encodeBitmaptogifBase64 fill a MemoryStream and pass it to encodeBase64. decodeBase64toStream is
' the single decoding core that decodeBase64, decodeUTF8Base64 and decodeBase64toBitmap read from.
Option Explicit On
Option Strict On

Imports System.Drawing
Imports System.IO.StringWriter
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Web

Public Class EscapingServices
    Inherits System.Uri

    ' Inheritance from uri is ridiculous and definitely not the prefered way to include this class
    '   this is done to make this class opaque from development environnment

    Sub New()
        MyBase.New("")
    End Sub

    ''' <summary>
    ''' Number of bytes requested per ReadBase64 call in decodeBase64toStream.
    ''' </summary>
    Const cBufferSize As Integer = 1024

    Shared Function URLEncode(ByVal iStr As String) As String
        Return HttpUtility.UrlEncode(iStr)
    End Function

    Shared Function URLDecode(ByVal iStr As String) As String
        Return HttpUtility.UrlDecode(iStr)
    End Function

    Shared Function HTMLAttributeEncode(ByVal iStr As String) As String
        Return HttpUtility.HtmlAttributeEncode(iStr)
    End Function

    Shared Function HTMLEncode(ByVal iStr As String) As String
        Return HttpUtility.HtmlEncode(iStr)
    End Function

    Shared Function HTMLDecode(ByVal iStr As String) As String
        Return HttpUtility.HtmlDecode(iStr)
    End Function

    ''' <summary>
    ''' Writes the string as UTF-7 bytes and reads them back as UTF-8; UTF-7 output is ASCII and has
    ''' no preamble, so each byte becomes one character, e.g. "é" gives "+AOk-".
    ''' </summary>
    Shared Function EncStringUTF7(ByVal iStr As String) As String
        Dim oMemoryStream As New System.IO.MemoryStream(iStr.Length)
        Dim oStreamWriter As New IO.StreamWriter(oMemoryStream, System.Text.Encoding.UTF7)
        oStreamWriter.Write(iStr)
        oStreamWriter.Flush()
        oMemoryStream.Position = 0
        Dim oStreamReader As New IO.StreamReader(oMemoryStream, System.Text.Encoding.UTF8)
        Return oStreamReader.ReadToEnd
    End Function


    ''' <summary>
    ''' The bytes are first widened one-to-one into characters 0 to 255, then UTF-7 encoded.
    ''' </summary>
    Shared Function EncStringUTF7(ByVal iByte As Byte()) As String
        Return EncStringUTF7(ByteArrNarrow2String(iByte))
    End Function


    Shared Function DecUTF8ByteArrayToString(ByVal u As Byte()) As String
        ' StreamReader consumes a leading UTF-8 byte order mark, so it never appears in the
        ' result.
        Dim oStreamReader As New IO.StreamReader(New IO.MemoryStream(u), System.Text.Encoding.UTF8)
        Return oStreamReader.ReadToEnd
    End Function

    ''' <summary>
    ''' Reverse of EncStringUTF7: the UTF-7 text is written as UTF-8, where ASCII stays one byte
    ''' each, then decoded as UTF-7, so "+AOk-" gives "é".
    ''' </summary>
    Shared Function DecStringUTF7(ByVal iStr As String) As String
        Dim oMemoryStream As New System.IO.MemoryStream(iStr.Length)
        Dim oStreamWriter As New IO.StreamWriter(oMemoryStream, System.Text.Encoding.UTF8)
        oStreamWriter.Write(iStr)
        oStreamWriter.Flush()
        oMemoryStream.Position = 3    ' skip the UTF-8 byte order mark written by the StreamWriter
        Dim oStreamReader As New IO.StreamReader(oMemoryStream, System.Text.Encoding.UTF7)
        Return oStreamReader.ReadToEnd

    End Function



    Shared Function RegExEscape(ByVal iStr As String) As String
        Return Regex.Escape(iStr)

    End Function


    Shared Function RegExUnEscape(ByVal iStr As String) As String
        Return Regex.Unescape(iStr)
    End Function


    ''' <summary>
    ''' Each byte becomes the character with the same code, e.g. {72, 105} gives "Hi".
    ''' </summary>
    Shared Function ByteArrNarrow2String(ByVal iBytes As Byte()) As String
        Dim oSWriter As New System.IO.StringWriter
        For i As Integer = 0 To iBytes.Length - 1
            oSWriter.Write(ChrW(iBytes(i)))
        Next
        Return oSWriter.GetStringBuilder.ToString
    End Function

    Shared Function string2ByteArrWideBE(ByVal iStr As String) As Byte()
        ' An empty string gives an upper bound of -1, which is a zero-length array.
        Dim oByteArr(iStr.Length * 2 - 1) As Byte
        For i As Integer = 0 To iStr.Length - 1
            ' High byte first (big-endian): "é" (U+00E9) gives {&H00, &HE9}, "A" gives {0, 65}.
            oByteArr(i * 2) = CByte(AscW(iStr(i)) \ &H100)
            oByteArr(i * 2 + 1) = CByte(AscW(iStr(i)) Mod &H100)
        Next
        Return oByteArr
    End Function

    Shared Function encodeBase64(ByVal iMemoryStream As System.IO.MemoryStream) As String
        ' ToArray copies every written byte regardless of Position, so callers need not rewind
        ' after writing.
        Return encodeBase64(iMemoryStream.ToArray)
    End Function

    ''' <summary>
    ''' iLength limits encoding to that many leading bytes; the default -1 encodes all of them.
    ''' </summary>
    Shared Function encodeBase64(ByVal iByteArray As Byte(), Optional ByVal iLength As Integer = -1) As String
        If iLength < 0 Then
            iLength = iByteArray.Length
        End If

        Dim oStrWr As New System.IO.StringWriter
        Dim oXmlTextW As New System.Xml.XmlTextWriter(oStrWr)

        Dim oRetStr As String

        ' No WriteStartDocument call is made, so the output is only the start tag, the Base64 text
        ' and the end tag, which the Substring below depends on.
        oXmlTextW.WriteStartElement("root")
        oXmlTextW.WriteBase64(iByteArray, 0, iLength)
        oXmlTextW.WriteEndElement()
        oXmlTextW.Flush()
        oXmlTextW.Close()

        oRetStr = oStrWr.ToString
        Return oRetStr.Substring(6, oRetStr.Length - 6 - 7)  ' to remove <root> and </root> tags
    End Function

    Shared Function encodeUTF8Base64(ByVal iStr As String) As String
        Dim oStream As New IO.MemoryStream(iStr.Length)

        ' Encoding.UTF8 carries a byte order mark, so the Base64 text begins with the encoded
        ' mark; decodeUTF8Base64's StreamReader consumes it again.
        Dim sWriter As New IO.StreamWriter(oStream, System.Text.Encoding.UTF8)
        sWriter.Write(iStr)
        sWriter.Flush()

        Return encodeBase64(oStream)
    End Function

    Shared Function decodeUTF8Base64(ByVal iBase64UTF8Str As String) As String
        Dim oReader As New IO.StreamReader(decodeBase64toStream(iBase64UTF8Str), System.Text.Encoding.UTF8)

        Return oReader.ReadToEnd
    End Function

    Shared Function encodeBitmaptogifBase64(ByVal iBitmap As System.Drawing.Bitmap) As String
        Dim MStream As New System.IO.MemoryStream
        iBitmap.Save(MStream, System.Drawing.Imaging.ImageFormat.Gif)

        Return encodeBase64(MStream)
    End Function

    Shared Function decodeBase64(ByVal iBase64String As String) As Byte()
        Dim oMemoryStream As System.IO.MemoryStream

        oMemoryStream = decodeBase64toStream(iBase64String)

        If oMemoryStream Is Nothing Then
            Return New Byte() {}
        Else
            Return oMemoryStream.ToArray
        End If
    End Function

    ' ----------------------------------------------------------------------------------------------
    '   Throws an exception instead of delivering a garbage Bitmap instance
    ' ----------------------------------------------------------------------------------------------
    Shared Function decodeBase64toBitmap(ByVal iBase64String As String) As Bitmap

        Try
            ' decodeBase64toStream leaves the stream at position 0, so the Bitmap reads from the
            ' first decoded byte.
            Return New Bitmap(decodeBase64toStream(iBase64String))
        Catch e As Exception
            BExTrace.WriteException("Decoding of Bitmap failed", e)
            Throw e
        End Try

    End Function

    Shared Function decodeBase64toStream(ByVal iBase64String As String) As System.IO.MemoryStream

        ' Visual Basic array bounds are inclusive, so this has cBufferSize + 1 elements, though
        ' each read fills at most cBufferSize.
        Dim oByteArray As Byte() = New Byte(cBufferSize) {}
        Dim oBytesRead As Integer = 0

        Dim oMStream As System.IO.MemoryStream = New System.IO.MemoryStream(iBase64String.Length)
        Dim oBWriter As System.IO.BinaryWriter = New System.IO.BinaryWriter(oMStream)

        ' The input is wrapped in an element so XmlTextReader can treat it as element content;
        ' MoveToContent positions the reader on that element before ReadBase64.
        Dim oXmlTextR As New System.Xml.XmlTextReader(New System.IO.StringReader("<root>" & iBase64String & "</root>"))

        oXmlTextR.MoveToContent()
        Do
            oBytesRead = oXmlTextR.ReadBase64(oByteArray, 0, cBufferSize)
            oBWriter.Write(oByteArray, 0, oBytesRead)
        Loop While oBytesRead >= cBufferSize

        oBWriter.Flush()
        ' Rewinding lets StreamReader and Bitmap consumers start at the first decoded byte;
        ' ToArray in decodeBase64 does not depend on it.
        oMStream.Position = 0
        Return oMStream
    End Function

End Class
