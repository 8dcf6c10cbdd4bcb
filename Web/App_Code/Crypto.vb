Imports System.Security.Cryptography

Namespace Passwordstate

    Public Class Crypto

        ''' <summary>Reversible obfuscation of a value written into the page for client script: each character XORed with the key's, in turn.</summary>
        Public Shared Function XOREncryption(Key As String, Text As String) As String
            Dim Result As New Text.StringBuilder()
            For i As Integer = 0 To ("" & Text).Length - 1
                Result.Append(ChrW(AscW(Text(i)) Xor AscW(Key(i Mod Key.Length))))
            Next
            Return Result.ToString()
        End Function

        ''' <summary>The key that data is encrypted with at rest (joined from the split secrets).</summary>
        Private Shared ReadOnly Property EncryptionKey As Byte()
            Get
                If HttpRuntime.Cache("EncryptionKey") Is Nothing Then Setup.JoinSplitSecrets()
                Return HttpRuntime.Cache("EncryptionKey")
            End Get
        End Property

        ''' <summary>Encrypts a value for storage (AES-256, random IV; Base64 of IV and cipher text), with the site's key unless another is given. "" stays "".</summary>
        Public Shared Function Encrypt(PlainText As String, Optional Key As Byte() = Nothing) As String
            If String.IsNullOrEmpty(PlainText) Then Return ""
            Using AesAlg As Aes = Aes.Create()
                AesAlg.Key = If(Key, EncryptionKey)
                Dim Data As Byte() = Text.Encoding.UTF8.GetBytes(PlainText)
                Dim Cipher As Byte() = AesAlg.CreateEncryptor().TransformFinalBlock(Data, 0, Data.Length)
                Return Convert.ToBase64String(AesAlg.IV.Concat(Cipher).ToArray())
            End Using
        End Function

        ''' <summary>Decrypts a stored value made by Encrypt. "" stays "".</summary>
        Public Shared Function Decrypt(CipherText As String) As String
            If String.IsNullOrEmpty(CipherText) Then Return ""
            Dim Data As Byte() = Convert.FromBase64String(CipherText)
            Using AesAlg As Aes = Aes.Create()
                AesAlg.Key = EncryptionKey
                AesAlg.IV = Data.Take(16).ToArray()
                Return Text.Encoding.UTF8.GetString(AesAlg.CreateDecryptor().TransformFinalBlock(Data, 16, Data.Length - 16))
            End Using
        End Function

    End Class

End Namespace
