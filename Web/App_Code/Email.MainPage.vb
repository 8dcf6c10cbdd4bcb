Namespace Passwordstate

    Partial Public Class Email

        ''' <summary>The number of e-mails waiting in [QueuedEmails].</summary>
        Public Shared Function QueryQueuedEmails() As Integer
            Return Database.Scalar("SELECT COUNT(*) FROM [QueuedEmails]")
        End Function

        ''' <summary>Tells the signed-in user that the high availability (passive node) site was accessed with their account.</summary>
        Public Shared Sub SendHighAvailabilityAccessEmail()
            Dim Session As SessionState.HttpSessionState = HttpContext.Current.Session
            SendEmail(Session("EmailAddress"), "High Availability Site Accessed",
                      HttpUtility.HtmlEncode("The high availability site " & HttpContext.Current.Request.Url.Host & " was accessed by " & Session("UserID") & " at " & Now.ToString("yyyy-MM-dd HH:mm:ss") & "."))
        End Sub

    End Class

End Namespace
