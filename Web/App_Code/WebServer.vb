Imports System.Web.Configuration

Namespace Passwordstate

    Public Class WebServer

        ''' <summary>True when this web server's GUID1 (web.config appSettings) is registered as an Authorized Web Server.</summary>
        Public Shared Function IsWebServerRegistered() As Boolean
            Dim GUID1 As String = ConfigurationManager.AppSettings("GUID1")
            Return GUID1 <> "" AndAlso Database.Scalar("SELECT COUNT(*) FROM [AuthorizedWebServers] WHERE GUID1 = ?", GUID1) > 0
        End Function

        ''' <summary>
        ''' Registers this web server as an Authorized Web Server: GUID1 (a new one when "" is given) goes into the register and
        ''' into web.config appSettings. Restart: the caller's flag (False from the not-registered page), not needed here.
        ''' </summary>
        Public Shared Sub WriteGUID1ToWebConfigFile(Restart As Boolean, GUID1 As String)
            If GUID1 = "" Then GUID1 = Guid.NewGuid().ToString()
            Database.Execute("INSERT OR IGNORE INTO [AuthorizedWebServers] (GUID1) VALUES (?)", GUID1)
            Dim Config As Configuration = WebConfigurationManager.OpenWebConfiguration("~")
            Config.AppSettings.Settings.Remove("GUID1") : Config.AppSettings.Settings.Add("GUID1", GUID1)
            Config.Save(ConfigurationSaveMode.Modified)
        End Sub

    End Class

End Namespace
