Imports System.Drawing
Imports System.Text

Public Class EscapingTests

    <Fact>
    Public Sub UrlAndHtmlEncodeAndDecode()
        ' URLEncode writes a space as "+" and "&" as "%26", and URLDecode turns both back.
        Assert.Equal("a+b%26c", EscapingServices.URLEncode("a b&c"))
        Assert.Equal("a b&c", EscapingServices.URLDecode("a+b%26c"))
        ' HTMLEncode escapes the angle brackets and double quotes as named entities, and
        ' HTMLDecode restores them.
        Assert.Equal("&lt;a href=&quot;x&quot;&gt;", EscapingServices.HTMLEncode("<a href=""x"">"))
        Assert.Equal("<a href=""x"">", EscapingServices.HTMLDecode("&lt;a href=&quot;x&quot;&gt;"))
        ' HTMLAttributeEncode escapes the ampersand as well as the quotes around the value.
        Assert.Equal("&quot;a&amp;b&quot;", EscapingServices.HTMLAttributeEncode("""a&b"""))
    End Sub

    <Fact>
    Public Sub Utf7EncodesNonAsciiTextAndBytes()
        Assert.Equal("caf+AOk-", EscapingServices.EncStringUTF7("café"))
        Assert.Equal("café", EscapingServices.DecStringUTF7("caf+AOk-"))
        ' The byte overload gives the same UTF-7 text as the string overload given the same
        ' characters.
        Assert.Equal("caf+AOk-", EscapingServices.EncStringUTF7(New Byte() {&H63, &H61, &H66, &HE9}))
    End Sub

    <Fact>
    Public Sub Base64OfBytesStreamsAndText()
        Dim lBytes As Byte() = {1, 2, 250, 251}
        Assert.Equal(Convert.ToBase64String(lBytes), EscapingServices.encodeBase64(lBytes))
        ' The count overload encodes only the first two bytes, and an empty array gives an empty
        ' string rather than an error.
        Assert.Equal(Convert.ToBase64String(lBytes, 0, 2), EscapingServices.encodeBase64(lBytes, 2))
        Assert.Equal("", EscapingServices.encodeBase64(New Byte() {}))
        ' The stream overload reads the new stream from its start to its end.
        Assert.Equal(Convert.ToBase64String(lBytes), EscapingServices.encodeBase64(New MemoryStream(lBytes)))
        Assert.Equal(lBytes, EscapingServices.decodeBase64(Convert.ToBase64String(lBytes)))
        Dim lEncoded As String = EscapingServices.encodeUTF8Base64("café")
        ' encodeUTF8Base64 puts a fixed prefix before the encoded text, and decodeUTF8Base64 takes
        ' the whole string, prefix included, back to the original text.
        Assert.StartsWith("77u/", lEncoded)
        Assert.Equal("café", EscapingServices.decodeUTF8Base64(lEncoded))
        Assert.Equal("café", EscapingServices.DecUTF8ByteArrayToString(Encoding.UTF8.GetBytes("café")))
    End Sub

    <Fact>
    Public Sub BitmapsTravelAsGifBase64()
        Dim lText As String = EscapingServices.encodeBitmaptogifBase64(New Bitmap(7, 5))
        ' The GIF round trip keeps the bitmap's width and height.
        Assert.Equal(New Size(7, 5), EscapingServices.decodeBase64toBitmap(lText).Size)
        ' Under Mono the bitmap of text that is no image fails at its first use, not in its constructor.
        Assert.Throws(Of ArgumentException)(Function() EscapingServices.decodeBase64toBitmap(Convert.ToBase64String(Encoding.ASCII.GetBytes("no image"))).Width)
    End Sub

    <Fact>
    Public Sub RegexEscapingAndByteStrings()
        Assert.Equal("a\.b\*", EscapingServices.RegExEscape("a.b*"))
        Assert.Equal("a.b*", EscapingServices.RegExUnEscape("a\.b\*"))
        ' Each byte becomes one character, so two bytes give a two-character string.
        Assert.Equal("Aé", EscapingServices.ByteArrNarrow2String(New Byte() {&H41, &HE9}))
        ' string2ByteArrWideBE gives UTF-16 big-endian bytes with no byte order mark, also for a
        ' character above the first 256 code points.
        Assert.Equal(Encoding.BigEndianUnicode.GetBytes("Aé€"), EscapingServices.string2ByteArrWideBE("Aé€"))
    End Sub

End Class
