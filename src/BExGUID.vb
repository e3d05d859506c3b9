Public Class BExGUID
   Private Shared psInit As Boolean
   Private Shared psBasis As Integer
   Private Shared psIdLen As Integer
   Private Shared psTempBasis As Integer
   Private Shared psTempDigits As Integer
   Private Shared pstUId() As Integer
   Private Shared psXLen As Integer

   Private Shared psChar36 As String = "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZ"

''' <summary>
''' Each call converts a newly generated GUID, so every result is 25 characters drawn from 0-9 and
''' A-Z.
''' </summary>
Public Shared Function GetGuid25() As String
  GetGuid25 = GuidToGUID25String(System.Guid.NewGuid())
End Function

Private Overloads Shared Function GuidToGUID25String(ByVal iGuid As System.Guid) As String
'  Base 36 (numbers,letters) representation of a 16 byte unique id
'
'  Input:  iGuid - GUID to be converted
'  Output: 25 char UID string
'
'  Idea: Assume a base 65536 (2 ** 16) number representation of the number.
'        To convert base 65536 to base 36: Repetitively divide by 36.
'        If remainders are less than 36, you are done.
'        If remainders exceed 36, feed back into division until
'        remainders are less than 36.
'
'        To avoid using numbers as big as 36*65536, a reduced base 36 feedback
'        is used.  The new digit is added by multiplying the  remainder of the
'        previous digit by 65536 instead of 36 * 65536. This still yields a
'        unique number because (65536 / 36) > 1820.

Const PI_NUMWORDS% = 8       ' # of Words (short) of the 128 bit number
  
Dim li As Integer, lj As Integer
Dim llDividend As Long           ' to hold current dividend
Dim llRemainder As Integer       ' to hold current remainder
Dim llQuotient As Long           ' to hold current quotient
Dim lsGuid As String
' PI_NUMWORDS is an upper bound, so the array has nine elements and index 8 stays unused.
Dim ltWordsUId(PI_NUMWORDS) As Long
Dim ltByteUid(16) As Byte

  ' this is needed to save to binary data (PB/DB, Table)
  ltByteUid = iGuid.ToByteArray()

  ' Move GUID into Word array (bytewise)
  For li = 0 To PI_NUMWORDS - 1
    ltWordsUId(li) = 256L * ltByteUid(li * 2) + ltByteUid(li * 2 + 1)
  Next li

  ' Perform repetitive reduced base 65536 feedback about the 128 bit number

  For li = 0 To 24
    'Initialize remainder.
    llRemainder = 0

    ' Index 0 is divided first and carries its remainder into index 1, so it acts as the most
    ' significant word. The last remainder becomes the next digit.
    For lj = 0 To PI_NUMWORDS - 1
      'Compute new dividend
      llDividend = llRemainder * 65536L + ltWordsUId(lj)

      'Compute new quotient and new remainder
      llQuotient = llDividend \ 36    'Computes integer part (use \ instead of})
      ' Dividends are never negative, so the remainder is 0 to 35 and always indexes psChar36.
      llRemainder = CInt(llDividend Mod 36)  'Computes remainder

      'Store quotient
      ltWordsUId(lj) = llQuotient
    Next lj

    'Add new number to current string (remainder<36)
    lsGuid = psChar36.Chars(llRemainder) & lsGuid
  Next li

  ' The outer loop runs exactly 25 times and prepends each digit. The result always has 25
  ' characters, leading zeros are kept, and the first digit computed ends up rightmost.
  GuidToGUID25String = lsGuid

End Function

End Class
