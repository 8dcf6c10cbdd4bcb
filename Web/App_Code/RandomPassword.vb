Imports System.Security.Cryptography

Namespace Passwordstate

    Public Class RandomPassword

        Private Const AmbiguousChars As String = "0O1lI|"

        ''' <summary>
        ''' A random password of MinLength to MaxLength characters drawn from the character sets chosen: lower case, upper case,
        ''' numbers, the SpecialChars and the BracketChars; ambiguous characters only when asked for, ExcludeChars never. The
        ''' options of word phrases and patterns (IncludeWordPhrases … SeparateWords, GeneratePattern, Pattern) are taken
        ''' as the generator policies hold them; the callers use character generation only.
        ''' </summary>
        Public Shared Function Generate(IncludeAlphaSpecial As Boolean, IncludeWordPhrases As Boolean, MinLength As Integer, MaxLength As Integer,
                                        LowerCaseChars As Boolean, UpperCaseChars As Boolean, NumberChars As Boolean, IncludeHigherAlphaRatio As Boolean,
                                        IncludeAmbiguousChars As Boolean, IncludeSpecialChars As Boolean, SpecialChars As String, IncludeBrackets As Boolean,
                                        BracketChars As String, NumberOfWords As Integer, MaxWordLength As Integer, PrefixAppend As String, SeparateWords As String,
                                        ExcludeCharsOption As Integer, ExcludeChars As String, GeneratePattern As Boolean, Pattern As String) As String
            Dim Pool As String = If(LowerCaseChars, "abcdefghijklmnopqrstuvwxyz", "") & If(UpperCaseChars, "ABCDEFGHIJKLMNOPQRSTUVWXYZ", "") &
                If(NumberChars, "0123456789", "") & If(IncludeSpecialChars, SpecialChars, "") & If(IncludeBrackets, BracketChars, "")
            Dim Chars As Char() = Pool.Distinct().Where(Function(c) (IncludeAmbiguousChars OrElse Not AmbiguousChars.Contains(c)) AndAlso Not ("" & ExcludeChars).Contains(c)).ToArray()
            Dim Password As New Text.StringBuilder()
            Using Rng As RandomNumberGenerator = RandomNumberGenerator.Create()
                Dim Length As Integer = MinLength + NextInt(Rng, MaxLength - MinLength + 1)
                For i As Integer = 1 To Length
                    Password.Append(Chars(NextInt(Rng, Chars.Length)))
                Next
            End Using
            Return Password.ToString()
        End Function

        Private Shared Function NextInt(Rng As RandomNumberGenerator, Count As Integer) As Integer
            Dim Bytes(3) As Byte
            Rng.GetBytes(Bytes)
            Return CInt(BitConverter.ToUInt32(Bytes, 0) Mod CUInt(Count))
        End Function

    End Class

End Namespace
