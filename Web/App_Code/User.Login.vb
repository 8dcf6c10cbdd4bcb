Namespace Passwordstate

    Partial Public Class User

        ''' <summary>Stores now as the user's last login date.</summary>
        Public Shared Sub UpdateLastLoginDate(UserID As String)
            Database.Execute("UPDATE [Users] SET LastLoginDate = ? WHERE UserID = ?", Now.ToString("yyyy-MM-dd HH:mm:ss"), UserID)
        End Sub

    End Class

End Namespace
