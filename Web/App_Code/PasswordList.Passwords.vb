Namespace Passwordstate

    Partial Public Class PasswordList

        ''' <summary>The name of a Password List.</summary>
        Public Shared Function ReturnPasswordListNameWithoutPermissionCheck(PasswordListID As Object) As String
            Return "" & Database.Scalar("SELECT PasswordList FROM [PasswordLists] WHERE PasswordListID = ?", Val("" & PasswordListID))
        End Function

        ''' <summary>The name of a Password List the signed-in user has rights on ("" otherwise).</summary>
        Public Shared Function ReturnPasswordListName(PasswordListID As Object) As String
            If Permission.QueryUserPermission(PasswordListID) = "" Then Return ""
            Return ReturnPasswordListNameWithoutPermissionCheck(PasswordListID)
        End Function

        ''' <summary>Whether a Password List is a favourite of the signed-in user.</summary>
        Public Shared Function QueryFavoritePasswordList(PasswordListID As Object) As Boolean
            Return Database.Scalar("SELECT COUNT(*) FROM [FavoritePasswordLists] WHERE UserID = ? AND PasswordListID = ?", "" & HttpContext.Current.Session("UserID"), Val("" & PasswordListID)) > 0
        End Function

        ''' <summary>Makes a Password List a favourite of the signed-in user, or not.</summary>
        Public Shared Sub UpdateFavoritePasswordList(PasswordListID As Object, Favorite As Boolean)
            Database.Execute("DELETE FROM [FavoritePasswordLists] WHERE UserID = ? AND PasswordListID = ?", "" & HttpContext.Current.Session("UserID"), Val("" & PasswordListID))
            If Favorite Then Database.Execute("INSERT INTO [FavoritePasswordLists] (UserID, PasswordListID) VALUES (?, ?)", "" & HttpContext.Current.Session("UserID"), Val("" & PasswordListID))
        End Sub

        ''' <summary>Makes a private Password List a shared one, audited.</summary>
        Public Shared Sub ConvertToSharedPasswordList(PasswordListID As Object)
            Database.Execute("UPDATE [PasswordLists] SET PrivatePasswordList = 0 WHERE PasswordListID = ?", Val("" & PasswordListID))
            Audit.AddAuditing("Password List Converted", Password.UserText() & " converted the Password List '" & ReturnPasswordListNameWithoutPermissionCheck(PasswordListID) & "' to a Shared Password List.", PasswordListID, 0)
        End Sub

        ''' <summary>Deletes a Password List with its passwords, documents and permissions, audited.</summary>
        Public Shared Sub DeletePasswordList(PasswordListID As Object)
            Dim ID As Integer = Val("" & PasswordListID)
            Audit.AddAuditing("Password List Deleted", Password.UserText() & " deleted the Password List '" & ReturnPasswordListNameWithoutPermissionCheck(ID) & "'.", ID, 0)
            Database.Execute("DELETE FROM [Documents] WHERE PasswordID IN (SELECT PasswordID FROM [Passwords] WHERE PasswordListID = ?); DELETE FROM [Passwords] WHERE PasswordListID = ?; " &
                             "DELETE FROM [Permissions] WHERE PasswordListID = ?; DELETE FROM [PasswordLists] WHERE PasswordListID = ?", ID, ID, ID, ID)
        End Sub

    End Class

End Namespace
