Namespace Passwordstate.TwoFactor

    Public Class Transcoder

        Private Const Alphabet As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ234567"

        ''' <summary>RFC 4648 Base32, padded with '=' to a whole number of 8-character groups.</summary>
        Public Shared Function Base32Encode(data As Byte()) As String
            Dim result As New Text.StringBuilder()
            Dim buffer As Integer = 0
            Dim bits As Integer = 0
            For Each b In data
                ' High bits shifted out of buffer do no harm: at most 4 unread bits remain before
                ' each shift, and And 31 reads only the 5 bits just below the unread ones.
                buffer = (buffer << 8) Or b
                bits += 8
                While bits >= 5
                    bits -= 5
                    result.Append(Alphabet((buffer >> bits) And 31))
                End While
            Next
            ' The leftover 1 to 4 bits are left-aligned into a last 5-bit group filled with zeros.
            ' Example, one byte &HFF: the loop emits 11111 ('7') and leaves 111. Shifted left 2,
            ' that gives 11100 = 28 ('4'), and padding makes "74======".
            If bits > 0 Then result.Append(Alphabet((buffer << (5 - bits)) And 31))
            ' Empty input gives an empty string, since its length 0 is already a multiple of 8.
            While result.Length Mod 8 <> 0
                result.Append("="c)
            End While
            Return result.ToString()
        End Function
    End Class

End Namespace
