Imports System.Net.Mail

Namespace Passwordstate

    Public Class Email

        ''' <summary>
        ''' Sends an HTML e-mail through the SMTP server of the system settings (MailServer, MailServerPort); one that cannot
        ''' be sent now is queued in [QueuedEmails] for the service to send.
        ''' </summary>
        Public Shared Sub SendEmail(ToAddress As String, Subject As String, Body As String)
            Dim Settings As DataRow = Database.Query("SELECT MailServer, MailServerPort, FromEmailAddress FROM [SystemSettings]").Rows(0)
            Try
                Using Message As New MailMessage(Settings("FromEmailAddress"), ToAddress, Subject, Body) With {.IsBodyHtml = True},
                      Client As New SmtpClient(Settings("MailServer"), CInt(Settings("MailServerPort")))
                    Client.Send(Message)
                End Using
            Catch ex As Exception
                Database.Execute("INSERT INTO [QueuedEmails] (ToAddress, Subject, Body, QueuedAt) VALUES (?, ?, ?, ?)", ToAddress, Subject, Body, Now.ToString("yyyy-MM-dd HH:mm:ss"))
            End Try
        End Sub

    End Class

End Namespace
