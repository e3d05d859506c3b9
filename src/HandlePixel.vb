' Converts between twips and screen pixels, dividing or multiplying by the horizontal or vertical
' DPI of one shared Graphics taken from a hidden form, at 1440 twips per inch.
Imports System.Windows.Forms
Imports System.Drawing


Public Class HandlePixel

   Private Const TWIPS_PER_INCH As Single = 1440

   Private Shared _form As New Form()
   ''' <summary>
   ''' Created once, when the class is first used, and reused by every conversion.
   ''' </summary>
   Private Shared _graphics As System.Drawing.Graphics = _form.CreateGraphics()

   Public Shared Function TwipsPerPixelX() As Single
      ' At 96 DPI this gives 15 twips per pixel.
      Return (TWIPS_PER_INCH / _graphics.DpiX)
   End Function

   Public Shared Function TwipsToPixelsY(ByVal twips As Double) As Double
      ' For example, 1440 twips at 96 DPI give 96 pixels.
      Return twips * _graphics.DpiY / TWIPS_PER_INCH
   End Function

   Public Shared Function TwipsToPixelsX(ByVal twips As Double) As Double
      Return twips * _graphics.DpiX / TWIPS_PER_INCH
   End Function

   Public Shared Function PixelsToTwipsY(ByVal pixels As Double) As Double
      Return pixels * TWIPS_PER_INCH / _graphics.DpiY
   End Function

   Public Shared Function PixelsToTwipsX(ByVal pixels As Double) As Double
      Return pixels * TWIPS_PER_INCH / _graphics.DpiX
   End Function

End Class
