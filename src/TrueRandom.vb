Public Class TrueRandom
    Public Shared Function Rand(ByVal MaxNum As Integer) As Integer

        Dim SomeBytes(20) As Byte
        Dim Rnd As New System.Security.Cryptography.RNGCryptoServiceProvider()

        Rnd.GetBytes(SomeBytes)

        Dim Total As Long

        For i As Integer = 0 To 20
            Total = Total + SomeBytes(i)
        Next

        ' Total is 0 to 5355 (21 bytes, 0-255 each); a MaxNum of zero throws.
        Return CInt(Total Mod MaxNum)
    End Function
End Class
