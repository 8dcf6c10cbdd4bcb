Namespace Passwordstate

    Partial Public Class User

        ''' <summary>The user accounts for exporting (no password or API keys); Filters(0) = one UserID, "" = all.</summary>
        Public Shared Function QueryUsersForExporting(Filters As String()) As DataTable
            Return Database.Query("SELECT UserID, FirstName, Surname, EmailAddress, LastLoginDate, Enabled FROM [Users] WHERE ? = '' OR UserID = ? ORDER BY Surname, FirstName, UserID",
                                  Filters(0), Filters(0))
        End Function

    End Class

End Namespace
