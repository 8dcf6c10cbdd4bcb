Namespace Passwordstate

    Partial Public Class User

        ''' <summary>A user's [Users] row (all columns), for the preferences and user account pages.</summary>
        Public Shared Function QueryUserDetails(UserID As Object) As DataTable
            Return Database.Query("SELECT * FROM [Users] WHERE UserID = ?", "" & UserID)
        End Function

        ''' <summary>Stores the given [Users] columns of a user: names as the calling page gives them, values as parameters.</summary>
        Public Shared Sub UpdateUserSettings(UserID As Object, Settings As IDictionary(Of String, Object))
            Dim Values As New List(Of Object)(Settings.Values)
            Values.Add("" & UserID)
            Database.Execute("UPDATE [Users] SET " & String.Join(", ", Settings.Keys.Select(Function(Name) "[" & Name & "] = ?")) & " WHERE UserID = ?", Values.ToArray())
        End Sub

        ''' <summary>The base URLs the user's browser extension ignores (SettingID, URL).</summary>
        Public Shared Function QueryIgnoredURLs(UserID As Object) As DataTable
            Return Database.Query("SELECT SettingID, URL FROM [IgnoredURLs] WHERE UserID = ? ORDER BY URL", "" & UserID)
        End Function

        Public Shared Sub AddIgnoredURL(UserID As Object, URL As String)
            Database.Execute("INSERT INTO [IgnoredURLs] (UserID, URL) VALUES (?, ?)", "" & UserID, URL)
        End Sub

        Public Shared Sub DeleteIgnoredURL(UserID As Object, SettingID As Object)
            Database.Execute("DELETE FROM [IgnoredURLs] WHERE UserID = ? AND SettingID = ?", "" & UserID, SettingID)
        End Sub

        ''' <summary>The password lists and folders the user holds a permission on, directly or through a security group (the navigation tree's nodes).</summary>
        Public Shared Function QueryUserPasswordListNodes(UserID As Object) As DataTable
            Return Database.Query("SELECT PasswordListID, PasswordList, ParentID, IsFolder FROM [PasswordLists] WHERE PasswordListID IN (SELECT PasswordListID FROM [Permissions] " &
                                  "WHERE PasswordID = 0 AND (UserID = ? OR SecurityGroupID IN (SELECT SecurityGroupID FROM [SecurityGroupsMembership] WHERE UserID = ?))) ORDER BY TreePath, PasswordList", "" & UserID, "" & UserID)
        End Function

        ''' <summary>Makes and stores a new Remote Session Launcher API key for the user, and returns it.</summary>
        Public Shared Function GenerateRemoteSessionAPIKey(UserID As Object) As String
            Dim Key As String = Guid.NewGuid().ToString("N")
            Database.Execute("UPDATE [Users] SET RemoteSessionAPIKey = ? WHERE UserID = ?", Key, "" & UserID)
            Return Key
        End Function

    End Class

End Namespace
