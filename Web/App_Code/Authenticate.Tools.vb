Namespace Passwordstate

    Partial Public Class Authenticate

        ''' <summary>The user's API key for the Remote Session Launcher ("" when the user has made none).</summary>
        Public Shared Function QueryUsersRemoteSessionAPIKey(UserID As Object) As String
            Return "" & Database.Scalar("SELECT RemoteSessionAPIKey FROM [Users] WHERE UserID = ?", "" & UserID)
        End Function

    End Class

End Namespace
