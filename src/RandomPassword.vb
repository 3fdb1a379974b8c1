Imports System.Security.Cryptography

Namespace Passwordstate

    Public Class RandomPassword

        Private Const LowerCaseSet As String = "abcdefghijklmnopqrstuvwxyz"
        Private Const UpperCaseSet As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
        Private Const DigitSet As String = "0123456789"
        Private Const SpecialSet As String = "!@#$%^&*()-_=+[]{};:,.?"

        ''' <summary>
        ''' A random string from a cryptographic generator, its length from minLength to maxLength, drawn from the chosen
        ''' character sets less the excluded characters. The settings that no caller's choice shows are accepted and not used.
        ''' </summary>
        Public Shared Function Generate(setting1 As Boolean, setting2 As Boolean, minLength As Integer, maxLength As Integer,
                                        lowerCase As Boolean, upperCase As Boolean, numbers As Boolean, specialCharacters As Boolean,
                                        setting9 As Boolean, setting10 As Boolean, setting11 As String, setting12 As Boolean, setting13 As String,
                                        setting14 As Integer, setting15 As Integer, setting16 As String, setting17 As String, setting18 As Integer,
                                        excludedCharacters As String, setting20 As Boolean, setting21 As String) As String
            ' The sets join in the fixed order lower, upper, digits, special. No set is forced to
            ' appear: each position draws from the whole pool, so a password may lack digits even
            ' when numbers is True.
            Dim characters As String = If(lowerCase, LowerCaseSet, "") & If(upperCase, UpperCaseSet, "") &
                                       If(numbers, DigitSet, "") & If(specialCharacters, SpecialSet, "")
            ' excludedCharacters must not be Nothing, since Contains is called on it. If the pool
            ' ends up empty and length is above zero, RandomBelow gets limit 0 and its Mod throws
            ' DivideByZeroException.
            characters = New String(characters.Where(Function(c) Not excludedCharacters.Contains(c)).ToArray())

            Using generator = RandomNumberGenerator.Create()
                ' Example: minLength 8 and maxLength 12 give RandomBelow(5), which returns 0 to 4,
                ' so length is 8 to 12 inclusive. A maxLength below minLength makes the limit zero
                ' or negative, and RandomBelow then throws.
                Dim length As Integer = minLength + RandomBelow(generator, maxLength - minLength + 1)
                Dim result As New Text.StringBuilder(length)
                For i As Integer = 1 To length
                    result.Append(characters(RandomBelow(generator, characters.Length)))
                Next
                Return result.ToString()
            End Using
        End Function

        ''' <summary>A uniform random number from 0 to limit - 1.</summary>
        Private Shared Function RandomBelow(generator As RandomNumberGenerator, limit As Integer) As Integer
            Dim bytes(3) As Byte
            ' Rejection sampling removes modulo bias by keeping only values below a multiple of
            ' limit. Example, limit 10: MaxValue 4294967295 Mod 10 is 5, so ceiling is 4294967290.
            ' The 4294967290 accepted values, 0 to 4294967289, split evenly over 0 to 9.
            Dim ceiling As UInteger = UInteger.MaxValue - (UInteger.MaxValue Mod CUInt(limit))
            Dim value As UInteger
            Do
                generator.GetBytes(bytes)
                value = BitConverter.ToUInt32(bytes, 0)
            Loop While value >= ceiling
            ' The result is below limit, which is an Integer, so CInt always fits.
            Return CInt(value Mod CUInt(limit))
        End Function
    End Class

End Namespace
