' Converts between text and .NET values: colors to and from HTML-style strings, fixed-width ABAP
' timestamps to DateTime, integers to zero-padded digit strings, and ABAP flag strings to Boolean.
' ParseColor accepts Color.ToString output, hex prefixed by &h, 0x or #, or a color name, and
' sends hex through ColorFromRGB. Failed conversions return a neutral value (Color.Empty,
' DateTime.MinValue or DBNull.Value) instead of throwing, except IntToNumc.
Option Strict On

Imports System.Drawing
Imports System.Web

Public Class BExTypeConversions

    Class ColorConversion
        ''' <summary>
        ''' Named colors keep their name unless iAlwaysHex is set; others become #RRGGBB with alpha
        ''' dropped, e.g. R=255, G=10, B=200 gives "#FF0AC8".
        ''' </summary>
        Public Shared Function ColorToHTMLColor(ByVal iColor As Color, Optional ByVal iAlwaysHex As Boolean = False) As String
            If iColor.IsNamedColor And Not iAlwaysHex Then
                Return iColor.Name
            Else
                Return String.Format("#{0:X02}{1:X02}{2:X02}", iColor.R, iColor.G, iColor.B)
            End If
        End Function

        ''' <summary>
        ''' The &amp;h and 0x prefixes match in any case, # only as written; anything else goes to
        ''' Color.FromName.
        ''' </summary>
        Shared Function ParseColor(ByVal iColorString As String) As Color
            '   if the string seems to be the result of Color.ToString() ...'Color [(String)]' ... strip all characters except (String) 
            If iColorString.StartsWith("Color [") AndAlso iColorString.EndsWith("]") Then
                ' For "Color [Red]" these two steps leave "Red".
                iColorString = iColorString.Substring("Color [".Length)
                iColorString = iColorString.Substring(0, iColorString.Length - 1)
            End If

            If iColorString.ToLower.StartsWith("&h") Then
                Return ColorFromRGB(iColorString.Substring("&h".Length))
            ElseIf iColorString.ToLower.StartsWith("0x") Then
                Return ColorFromRGB(iColorString.Substring("0x".Length))
            ElseIf iColorString.StartsWith("#") Then
                Return ColorFromRGB(iColorString.Substring("#".Length))
            Else
                Return Color.FromName(iColorString)
            End If
        End Function

        ''' <summary>
        ''' Round-trips through the HTML string: named colors come back by name, others are rebuilt
        ''' from hex with full opacity, so transparency is lost.
        ''' </summary>
        Public Shared Function SafeHTMLColor(ByVal iColor As Color) As Color
            Return ParseColor(ColorToHTMLColor(iColor))
        End Function

        Public Shared Function ColorFromRGB(ByVal iStr As String) As Color
            Try
                ' Prefixing "FF" makes six hex digits the low three bytes and FF the alpha byte;
                ' "0AC8FF" parses as &HFF0AC8FF, a negative Integer that FromArgb reads as opaque.
                ' More than eight digits overflow and end in Color.Empty.
                Return Color.FromArgb(Integer.Parse("FF" & iStr, System.Globalization.NumberStyles.HexNumber))
            Catch e As Exception
                BExTrace.WriteException("$ illegal RGB format : " & iStr, e)
                Return Color.Empty
            End Try
        End Function
    End Class

    ''' <summary>
    ''' Reads the first 12 characters as four-digit year and two digits each for month, day, hour
    ''' and minute; anything after is ignored and seconds are 0. Short or non-numeric input gives
    ''' DateTime.MinValue.
    ''' </summary>
    Public Shared Function DateTimeFromABAPUTC(ByVal iStringUTC As String) As DateTime
        Try
            Dim oYear As Integer = Integer.Parse(iStringUTC.Substring(0, 4))
            Dim oMonth As Integer = Integer.Parse(iStringUTC.Substring(4, 2))
            Dim oDay As Integer = Integer.Parse(iStringUTC.Substring(6, 2))
            Dim oHour As Integer = Integer.Parse(iStringUTC.Substring(8, 2))
            Dim oMinute As Integer = Integer.Parse(iStringUTC.Substring(10, 2))

            Return New DateTime(oYear, oMonth, oDay, oHour, oMinute, 0, 0)
        Catch e As Exception
            BExTrace.WriteException("Conversion of ABAPTimestamp failed : " & iStringUTC, e)
            Return DateTime.MinValue
        End Try
    End Function

    ''' <summary>
    ''' Pads on the left with zeros, e.g. IntToNumc(7) gives "007" and IntToNumc(42, 5) gives
    ''' "00042"; IntToNumc(1234) throws.
    ''' </summary>
    Public Shared Function IntToNumc(ByVal iInt As Integer, Optional ByVal iNoDigits As Integer = 3) As String
        Dim oIntHelpString As String = iInt.ToString

        ' a string that already has the requested number of digits is returned as is
        If oIntHelpString.Length = iNoDigits Then
            Return oIntHelpString
        ElseIf oIntHelpString.Length < iNoDigits Then
            Return New String("0"c, iNoDigits - oIntHelpString.Length) & oIntHelpString
        Else
            Throw New Exception("Int does not fit NUMC")
        End If
    End Function

    ''' <summary>
    ''' Handles only Integer, Boolean and String; other types, Nothing input or a parse failure all
    ''' give DBNull.Value.
    ''' </summary>
    Public Shared Function ParseType(ByVal iType As Type, ByVal iVal As String) As Object
        Try
            If iVal Is Nothing Then
                Return DBNull.Value
            End If

            If iType Is GetType(Integer) Then
                Return Integer.Parse(iVal)
            ElseIf iType Is GetType(Boolean) Then
                Return Boolean.Parse(iVal)
            ElseIf iType Is GetType(String) Then
                Return iVal
            End If
        Catch e As Exception
            Return DBNull.Value
        End Try
        Return DBNull.Value
    End Function

    Public Shared Function StringToBool(ByVal iString As String) As Boolean
        '(BOOLEAN ABAP format [" "]|[0]|[null string]/[X]|[x]|[1]|[true/True] to Boolean )
        If iString = String.Empty Then
            Return False
        End If

        ' Only the first character decides these cases, so "Xyz" is True and "0abc" is False;
        ' other strings are True only when they equal "true" ignoring case.
        Select Case iString(0)
            Case "1"c, "X"c, "x"c
                Return True
            Case "0"c, " "c
                Return False

            Case Else

                If iString.ToLower = "true" Then
                    Return True
                Else
                    Return False
                End If

        End Select
    End Function

    ''' <summary>
    ''' Same rules as StringToBool, except empty or Nothing input yields DBNull.Value so an unset
    ''' flag stays distinct from False.
    ''' </summary>
    Public Shared Function StringToBoolOrDBNULL(ByVal iString As String) As Object

        '(BOOLEAN ABAP format [" "]|[0]|[null string]/[X]|[x]|[1]|[true/True] to Boolean )
        If iString = String.Empty Then
            Return DBNull.Value
        End If

        Select Case iString(0)
            Case "1"c, "X"c, "x"c
                Return True
            Case "0"c, " "c
                Return False

            Case Else

                If iString.ToLower = "true" Then
                    Return True
                Else
                    Return False
                End If

        End Select
    End Function

End Class
