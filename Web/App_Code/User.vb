Namespace Passwordstate

    Public Class User

        ''' <summary>Stores the signed-in user's flag for returning to the Remote Session Launcher screen.</summary>
        Public Shared Sub UpdateReturnRSLScreen(ReturnRSLScreen As Boolean)
            Database.Execute("UPDATE [Users] SET ReturnRSLScreen = ? WHERE UserID = ?", ReturnRSLScreen, HttpContext.Current.Session("UserID"))
        End Sub

    End Class

End Namespace
