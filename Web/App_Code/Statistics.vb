Namespace Passwordstate

    Public Class Statistics

        ''' <summary>The counts shown on the administration home page: users, security administrators, shared password lists,
        ''' their passwords, those expired or expiring within 7 days, audit events.</summary>
        Public Shared Function QueryStatistics() As DataTable
            Return Database.Query("SELECT (SELECT COUNT(*) FROM [Users]) AS Users, (SELECT COUNT(*) FROM [SecurityAdministrators]) AS SecurityAdministrators, " &
                "(SELECT COUNT(*) FROM [PasswordLists] WHERE IsFolder = 0 AND PrivatePasswordList = 0) AS PasswordLists, " &
                "(SELECT COUNT(*) FROM [Passwords] p JOIN [PasswordLists] l ON l.PasswordListID = p.PasswordListID WHERE p.Deleted = 0 AND l.PrivatePasswordList = 0) AS Passwords, " &
                "(SELECT COUNT(*) FROM [Passwords] p JOIN [PasswordLists] l ON l.PasswordListID = p.PasswordListID WHERE p.Deleted = 0 AND l.PrivatePasswordList = 0 AND p.ExpiryDate <> '' AND p.ExpiryDate <= ?) AS ExpiringPasswords, " &
                "(SELECT COUNT(*) FROM [Auditing]) AS AuditEvents", Now.AddDays(7).ToString("yyyy-MM-dd HH:mm:ss"))
        End Function

        ''' <summary>One round trip to the database (the administration home page's speed test).</summary>
        Public Shared Sub DatabaseRoundTrip()
            Database.Scalar("SELECT COUNT(*) FROM [SystemSettings]")
        End Sub

    End Class

End Namespace
