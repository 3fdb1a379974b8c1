Imports System.Security.Cryptography

Namespace Passwordstate.TwoFactor

    Public Class GoogleTOTP

        ''' <summary>A new random 80-bit Google Authenticator secret key.</summary>
        Public Function GenerateEncryptedGoogleTFSecretKey() As Byte()
            ' key(9) declares indexes 0 to 9, so 10 bytes (80 bits) come back as generated.
            ' Base32Encode turns them into exactly 16 characters with no padding.
            Dim key(9) As Byte
            Using generator = RandomNumberGenerator.Create()
                generator.GetBytes(key)
            End Using
            Return key
        End Function
    End Class

End Namespace
