Public Class TrueRandom
    Public Shared Function Rand(ByVal MaxNum As Integer) As Integer

        Dim SomeBytes(20) As Byte
        Dim Rnd As New System.Security.Cryptography.RNGCryptoServiceProvider()

        Rnd.GetBytes(SomeBytes)
        Rnd.Dispose()

        Dim Total As Long

        For i As Integer = 0 To 20
            Total = (Total * 256 + SomeBytes(i)) Mod MaxNum
        Next

        ' Total is the 21 bytes read as one number, modulo MaxNum, so every value from 0 to
        ' MaxNum - 1 is about equally likely; a MaxNum of zero throws.
        Return CInt(Total)
    End Function
End Class
