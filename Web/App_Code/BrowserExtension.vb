Namespace Passwordstate

    Public Class BrowserExtension

        ''' <summary>Whether the user may use the browser extension: the system setting AllowBrowserExtension.</summary>
        Public Shared Function QueryIfUserAllowedToUseExtension(UserID As Object) As Boolean
            Return Database.Scalar("SELECT AllowBrowserExtension FROM [SystemSettings]")
        End Function

    End Class

End Namespace
