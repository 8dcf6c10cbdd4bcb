Namespace Passwordstate

    Public Class Audit

        ''' <summary>Records an audit event of the signed-in user (PasswordListID and PasswordID 0 when the event concerns none).</summary>
        Public Shared Sub AddAuditing(Activity As String, Description As String, PasswordListID As Object, PasswordID As Object)
            Database.Execute("INSERT INTO [Auditing] (AuditDate, UserID, Activity, Description, PasswordListID, PasswordID) VALUES (?, ?, ?, ?, ?, ?)",
                             Now.ToString("yyyy-MM-dd HH:mm:ss"), "" & HttpContext.Current.Session("UserID"), Activity, Description, Val("" & PasswordListID), Val("" & PasswordID))
        End Sub

    End Class

End Namespace
