Imports System.Web.Configuration

Namespace Passwordstate

    Public Class Setup

        ''' <summary>
        ''' Joins the two split secrets (web.config appSettings Secret1 and Secret2, made at the first join) into the key that
        ''' the business layer encrypts data with at rest.
        ''' </summary>
        Public Shared Sub JoinSplitSecrets()
            Dim Secret1 As String = ConfigurationManager.AppSettings("Secret1")
            Dim Secret2 As String = ConfigurationManager.AppSettings("Secret2")
            If String.IsNullOrEmpty(Secret1) OrElse String.IsNullOrEmpty(Secret2) Then
                Secret1 = NewSecret() : Secret2 = NewSecret()
                Dim Config As Configuration = WebConfigurationManager.OpenWebConfiguration("~")
                Config.AppSettings.Settings.Remove("Secret1") : Config.AppSettings.Settings.Add("Secret1", Secret1)
                Config.AppSettings.Settings.Remove("Secret2") : Config.AppSettings.Settings.Add("Secret2", Secret2)
                Config.Save(ConfigurationSaveMode.Modified)
            End If
            Dim Part1 As Byte() = Convert.FromBase64String(Secret1), Part2 As Byte() = Convert.FromBase64String(Secret2)
            HttpRuntime.Cache("EncryptionKey") = Part1.Select(Function(b, i) CByte(b Xor Part2(i))).ToArray()
        End Sub

        ''' <summary>The FIPS-mode join: the same two secrets, joined the same way.</summary>
        Public Shared Sub JoinSplitSecrets_FIPS()
            JoinSplitSecrets()
        End Sub

        Private Shared Function NewSecret() As String
            Dim Bytes(31) As Byte
            Security.Cryptography.RandomNumberGenerator.Create().GetBytes(Bytes)
            Return Convert.ToBase64String(Bytes)
        End Function

    End Class

End Namespace
