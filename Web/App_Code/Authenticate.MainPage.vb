Namespace Passwordstate

    Partial Public Class Authenticate

        ''' <summary>The user's API key ("" when the user has none).</summary>
        Public Shared Function QueryUsersAPIKey(UserID As Object) As String
            Return "" & Database.Scalar("SELECT APIKey FROM [Users] WHERE UserID = ?", "" & UserID)
        End Function

    End Class

End Namespace
