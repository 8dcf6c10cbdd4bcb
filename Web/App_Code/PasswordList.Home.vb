Namespace Passwordstate

    Partial Public Class PasswordList

        ''' <summary>
        ''' SQL head defining Rights(PasswordListID, PasswordID, Permissions): the signed-in user's unexpired rights, own or through a
        ''' security group, on each tree node (inherited from the folders that propagate their permissions down) and on single
        ''' passwords (PasswordID &gt; 0). Its values: now, then the UserID twice.
        ''' </summary>
        Friend Const RightsSQL As String = "WITH RECURSIVE Chain(ListID, ID, ParentID, Inherits) AS (SELECT PasswordListID, PasswordListID, ParentID, PropagatePermissions FROM [PasswordLists] " &
            "UNION SELECT c.ListID, p.PasswordListID, p.ParentID, p.PropagatePermissions FROM [PasswordLists] p JOIN Chain c ON p.PasswordListID = c.ParentID WHERE c.Inherits = 1 AND p.PropagatePermissions = 1), " &
            "Rights AS (SELECT c.ListID AS PasswordListID, r.PasswordID, r.Permissions FROM Chain c JOIN [Permissions] r ON r.PasswordListID = c.ID AND (r.PasswordID = 0 OR c.ListID = c.ID) " &
            "WHERE (IFNULL(r.AccessExpiresAt, '') = '' OR r.AccessExpiresAt > ?) AND (r.UserID = ? OR r.SecurityGroupID IN (SELECT SecurityGroupID FROM [SecurityGroupsMembership] WHERE UserID = ?))) "

        ''' <summary>The values of RightsSQL for the signed-in user.</summary>
        Friend Shared Function RightsValues() As Object()
            Dim UserID As String = "" & HttpContext.Current.Session("UserID")
            Return {Now.ToString("yyyy-MM-dd HH:mm:ss"), UserID, UserID}
        End Function

        ''' <summary>
        ''' The navigation tree's nodes (folders and password lists: PasswordListID, PasswordList, ParentID, IsFolder, TreePath, ImageFileName)
        ''' with the signed-in user's right on each list (Permissions: 'A', 'M', 'V'; NULL for none), ordered by name.
        ''' </summary>
        Public Shared Function QueryNavigationTree() As DataTable
            Return Database.Query(RightsSQL & "SELECT l.PasswordListID, l.PasswordList, l.ParentID, l.IsFolder, l.TreePath, l.ImageFileName, " &
                "(SELECT substr('VMA', MAX(instr('VMA', r.Permissions)), 1) FROM Rights r WHERE r.PasswordListID = l.PasswordListID AND r.PasswordID = 0) AS Permissions " &
                "FROM [PasswordLists] l ORDER BY l.PasswordList", RightsValues())
        End Function

        ''' <summary>The signed-in user's favourite password lists that the user has rights on (PasswordListID, PasswordList, ImageFileName, TreePath), by name.</summary>
        Public Shared Function QueryFavoritePasswordLists() As DataTable
            Return Database.Query(RightsSQL & "SELECT l.PasswordListID, l.PasswordList, l.ImageFileName, l.TreePath FROM [PasswordLists] l JOIN [FavoritePasswordLists] f ON f.PasswordListID = l.PasswordListID " &
                "WHERE f.UserID = ? AND EXISTS (SELECT 1 FROM Rights r WHERE r.PasswordListID = l.PasswordListID AND r.PasswordID = 0) ORDER BY l.PasswordList",
                RightsValues().Concat({RightsValues()(1)}).ToArray())
        End Function

    End Class

End Namespace
