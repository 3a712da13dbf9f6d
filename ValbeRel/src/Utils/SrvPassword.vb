Imports System.Security.Cryptography

Namespace Utils
Public Class SrvPassword

    ''' <summary>
    ''' Overriding Sample makes the inherited Random.Next draw from RNGCryptoServiceProvider instead
    ''' of the default seeded generator.
    ''' </summary>
    Private Class CryptoRandom
        Inherits Random

        Private ReadOnly _rng As New RNGCryptoServiceProvider()

        Protected Overrides Function Sample() As Double
            Dim bytes(7) As Byte
            _rng.GetBytes(bytes)
            ' Keeps the top 53 bits of a random 64-bit value and divides by 2^53, giving a double
            ' in [0,1). With all bytes 0xFF the result is (2^53−1)/2^53, just below 1.
            Return (BitConverter.ToUInt64(bytes, 0) >> 11) / (1UL << 53)
        End Function
    End Class

    Private Shared Function GetRandParam(ByVal Rand As Random) As Integer()
        Dim randRange As Integer() = New Integer(1) {}
        ' Next(1, 100) returns 1 to 99, so the last branch only gets 96 to 99. The weights in 99
        ' are: 5 and 4 for "!", 40 for A–Z, 40 for a–z, 5 for A–F and 5 for a–i.
        Dim randResult As Integer = Rand.Next(1, 100)

        'Exclamation mark
        If randResult >= 1 AndAlso randResult <= 5 Then
            randRange(0) = Asc("!")
            randRange(1) = Asc("!")

            'Uppercase alphabetic chars
        ElseIf randResult >= 6 AndAlso randResult <= 45 Then
            randRange(0) = Asc("A")
            randRange(1) = Asc("Z")

            'Lowercase alphabetic chars
        ElseIf randResult >= 46 AndAlso randResult <= 85 Then
            randRange(0) = Asc("a")
            randRange(1) = Asc("z")

            'Uppercase A-F
        ElseIf randResult >= 86 AndAlso randResult <= 90 Then
            randRange(0) = Asc("A")
            randRange(1) = Asc("F")

            'Lowercase a-i
        ElseIf randResult >= 91 AndAlso randResult <= 95 Then
            randRange(0) = Asc("a")
            randRange(1) = Asc("i")

            'Exclamation mark
        ElseIf randResult >= 96 AndAlso randResult <= 100 Then
            randRange(0) = Asc("!")
            randRange(1) = Asc("!")

        End If
        Return randRange

    End Function


    Public Shared Function GenerateNewPassword(ByVal length As Integer) As String
        Dim Rand As Random = New CryptoRandom

        'This array will hold random numbers of given password length
        Dim elements(length) As String

        'Setup individual character parameters
        For i As Integer = 0 To length - 1
            Dim randRange As Integer() = GetRandParam(Rand)
            ' The upper bound of Next is exclusive, so +1 lets the last character of the range be
            ' chosen.
            elements(i) = ChrW(Rand.Next(randRange(0), randRange(1) + 1))
        Next

        'Put all elemets in array as one password string
        Dim genPass As String = String.Empty

        ' elements has length+1 slots and the last stays Nothing, which adds nothing here, so the
        ' password has exactly length characters.
        For Each element As String In elements
            genPass += element
        Next

        Return genPass
    End Function
End Class

End Namespace
