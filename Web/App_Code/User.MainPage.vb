Namespace Passwordstate

    Partial Public Class User

        ''' <summary>Stores the width (pixels) the signed-in user left the main screen's navigation pane at.</summary>
        Public Shared Sub UpdateNavigationPaneWidth(Width As Integer)
            Database.Execute("UPDATE [Users] SET NavigationPaneWidth = ? WHERE UserID = ?", Width, HttpContext.Current.Session("UserID"))
            HttpContext.Current.Session("NavigationPaneWidth") = Width
        End Sub

        ''' <summary>Stores the user's API key.</summary>
        Public Shared Sub UpdateUsersAPIKey(UserID As Object, APIKey As String)
            Database.Execute("UPDATE [Users] SET APIKey = ? WHERE UserID = ?", APIKey, "" & UserID)
        End Sub

    End Class

End Namespace
