' Stand-in for the GUI icon library that BExImageServices creates by its ProgId and reads through
' Item(index).GetPicture(oleColor). The library itself is outside code that can't be had here; each
' entry of this stand-in is a blank 16x16 bitmap filled with the colour asked for.

''' <summary>
''' The icon library: every index gives an entry.
''' </summary>
<System.Runtime.InteropServices.ProgId("SAPGUIResources.SAPGUIImages.1")>
Public Class GuiImages

    Public Function Item(ByVal iIndex As Integer) As GuiImage
        Return New GuiImage
    End Function

End Class

''' <summary>
''' One entry of the icon library.
''' </summary>
Public Class GuiImage

    Public Function GetPicture(ByVal iOleColor As Integer) As stdole.IPictureDisp
        Using lBitmap As New Bitmap(16, 16), lGraphics As Graphics = Graphics.FromImage(lBitmap)
            lGraphics.Clear(ColorTranslator.FromOle(iOleColor))
            Return New GuiPicture(lBitmap.GetHbitmap())
        End Using
    End Function

End Class

''' <summary>
''' A bitmap picture. Handle is the 32-bit OLE handle of the bitmap; a handle that does not fit in
''' 32 bits, as in a 64-bit process, throws OverflowException. The members that nobody calls throw
''' NotSupportedException.
''' </summary>
Public Class GuiPicture
    Implements stdole.IPictureDisp

    Private Const PICTYPE_BITMAP As Short = 1

    Private mHandle As IntPtr

    Public Sub New(ByVal iHandle As IntPtr)
        mHandle = iHandle
    End Sub

    Public ReadOnly Property Handle As Integer Implements stdole.IPictureDisp.Handle
        Get
            Return CInt(mHandle.ToInt64)
        End Get
    End Property

    Public ReadOnly Property Type As Short Implements stdole.IPictureDisp.Type
        Get
            Return PICTYPE_BITMAP
        End Get
    End Property

    Public Property hPal As Integer Implements stdole.IPictureDisp.hPal
        Get
            Throw New NotSupportedException
        End Get
        Set(ByVal value As Integer)
            Throw New NotSupportedException
        End Set
    End Property

    Public ReadOnly Property Width As Integer Implements stdole.IPictureDisp.Width
        Get
            Throw New NotSupportedException
        End Get
    End Property

    Public ReadOnly Property Height As Integer Implements stdole.IPictureDisp.Height
        Get
            Throw New NotSupportedException
        End Get
    End Property

    Public Sub Render(ByVal hdc As Integer, ByVal x As Integer, ByVal y As Integer, ByVal cx As Integer, ByVal cy As Integer,
                      ByVal xSrc As Integer, ByVal ySrc As Integer, ByVal cxSrc As Integer, ByVal cySrc As Integer,
                      ByVal prcWBounds As IntPtr) Implements stdole.IPictureDisp.Render
        Throw New NotSupportedException
    End Sub

End Class
