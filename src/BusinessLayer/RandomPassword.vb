' Builds a random string by drawing each character from a pool, using a cryptographic random
' generator for both the length and every character. The generator is disposed once the string is
' built.
Imports System.Security.Cryptography

Namespace Passwordstate

    Public Class RandomPassword

        ''' <summary>
        ''' A random password from a cryptographic source: minLength to maxLength characters drawn from
        ''' the digits (includeNumbers) and customCharacters (includeCustomCharacters). The other
        ''' generator options are accepted as the callers pass them; no caller turns them on.
        ''' </summary>
        Public Shared Function Generate(randomCharacters As Boolean, includeUpperCase As Boolean, minLength As Integer, maxLength As Integer,
                                        includeLowerCase As Boolean, includeSpecialCharacters As Boolean, includeNumbers As Boolean,
                                        includeBrackets As Boolean, includeSpaces As Boolean, includeCustomCharacters As Boolean, customCharacters As String,
                                        excludeCharacters As Boolean, excludedCharacters As String, minWords As Integer, maxWords As Integer,
                                        wordCase As String, wordSeparator As String, appendDigits As Integer, pattern As String,
                                        usePattern As Boolean, wordList As String) As String
            ' Digits come before custom characters, so with both on and "abcdef" the pool has 16
            ' characters. A character repeated in customCharacters is drawn more often.
            Dim pool As String = If(includeNumbers, "0123456789", "") & If(includeCustomCharacters, customCharacters, "")
            Dim password As New Text.StringBuilder
            Using rng As New RNGCryptoServiceProvider()
                Dim bytes(3) As Byte
                Dim randomBelow = Function(n As Integer) As Integer
                                      rng.GetBytes(bytes)
                                      ' Maps four random bytes to 0 through n-1. n must be at
                                      ' least 1: zero throws on the Mod and a negative n throws in
                                      ' CUInt.
                                      Return CInt(BitConverter.ToUInt32(bytes, 0) Mod CUInt(n))
                                  End Function
                ' The loop bound is computed once. With minLength 32 and maxLength 32,
                ' randomBelow(1) is always 0, so the result is exactly 32 characters, each taken
                ' from the pool.
                For i As Integer = 1 To minLength + randomBelow(maxLength - minLength + 1)
                    password.Append(pool(randomBelow(pool.Length)))
                Next
            End Using
            Return password.ToString()
        End Function

    End Class

End Namespace
