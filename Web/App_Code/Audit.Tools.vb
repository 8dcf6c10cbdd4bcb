Namespace Passwordstate

    Partial Public Class Audit

        ''' <summary>Records an audit event of the signed-in user that concerns a host (HostID "" when the host was typed in).</summary>
        Public Shared Sub AddHostAuditing(Activity As String, Description As String, PasswordListID As Object, PasswordID As Object, HostID As String)
            Database.Execute("INSERT INTO [Auditing] (AuditDate, UserID, Activity, Description, PasswordListID, PasswordID, HostID) VALUES (?, ?, ?, ?, ?, ?, ?)",
                             Now.ToString("yyyy-MM-dd HH:mm:ss"), "" & HttpContext.Current.Session("UserID"), Activity, Description, Val("" & PasswordListID), Val("" & PasswordID), "" & HostID)
        End Sub

    End Class

End Namespace
