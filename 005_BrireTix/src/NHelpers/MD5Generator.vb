' Hashes a string's ASCII bytes with MD5 and returns the digest as lowercase hex.
Namespace NHelpers

  Public Class MD5Generator
    Public Shared Function mGetMD5(ByVal iValue As String) As String
      Dim lMD5 As System.Text.StringBuilder = New System.Text.StringBuilder()
      Dim lHash = System.Security.Cryptography.MD5.Create().ComputeHash(System.Text.Encoding.ASCII.GetBytes(iValue))
      For Each lByte In lHash
        ' The "x2" format pads each byte to two lowercase digits, so 10 becomes "0a" and 16 bytes
        ' give 32 characters.
        lMD5.Append(lByte.ToString("x2"))
      Next
      Return lMD5.ToString()
    End Function
  End Class

End Namespace
