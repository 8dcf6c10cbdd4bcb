Namespace Passwordstate

    Public Class Permission

        ''' <summary>
        ''' The nodes whose permissions apply to the node ?: itself and, while a node inherits (PropagatePermissions), its parent folder
        ''' that propagates its permissions down, upwards.
        ''' </summary>
        Private Const Chain As String = "WITH RECURSIVE Chain(ID, ParentID, Inherits) AS (SELECT PasswordListID, ParentID, PropagatePermissions FROM [PasswordLists] WHERE PasswordListID = ? " &
            "UNION SELECT p.PasswordListID, p.ParentID, p.PropagatePermissions FROM [PasswordLists] p JOIN Chain c ON p.PasswordListID = c.ParentID WHERE c.Inherits = 1 AND p.PropagatePermissions = 1) "

        ''' <summary>The rights on the node (not on single passwords) that have not expired, held by the user ? directly or through a security group ?.</summary>
        Private Const Held As String = "FROM [Permissions] WHERE PasswordListID IN (SELECT ID FROM Chain) AND PasswordID = 0 AND (AccessExpiresAt IS NULL OR AccessExpiresAt = '' OR AccessExpiresAt > ?) " &
            "AND (UserID = {0} OR SecurityGroupID IN (SELECT SecurityGroupID FROM [SecurityGroupsMembership] WHERE UserID = {0})) "

        ''' <summary>Gives a user a right ('V' view, 'M' modify, 'A' administrator) on a password list or folder.</summary>
        Public Shared Sub AddPermission(PasswordListID As Object, UserID As String, Permissions As String)
            Database.Execute("INSERT INTO [Permissions] (PasswordListID, UserID, Permissions) VALUES (?, ?, ?)", Val("" & PasswordListID), UserID, Permissions)
        End Sub

        ''' <summary>The signed-in user's highest right on the node and when it expires (Permissions, AccessExpiresAt); no row when none.</summary>
        Public Shared Function QueryUserPermissionRow(PasswordListID As Object) As DataTable
            Dim UserID As String = HttpContext.Current.Session("UserID")
            Return Database.Query(Chain & "SELECT Permissions, AccessExpiresAt " & String.Format(Held, "?") & "ORDER BY instr('VMA', Permissions) DESC LIMIT 1",
                                  Val("" & PasswordListID), Now.ToString("yyyy-MM-dd HH:mm:ss"), UserID, UserID)
        End Function

        ''' <summary>The signed-in user's effective right on a password list or folder: "A", "M", "V", or "" for none.</summary>
        Public Shared Function QueryUserPermission(PasswordListID As Object) As String
            Dim Right As DataTable = QueryUserPermissionRow(PasswordListID)
            Return If(Right.Rows.Count = 1, Right.Rows(0)("Permissions"), "")
        End Function

        ''' <summary>The enabled users who hold Administrator rights on the node (UserID, FirstName, Surname, EmailAddress).</summary>
        Public Shared Function QueryAdministrators(PasswordListID As Object) As DataTable
            Return Database.Query(Chain & "SELECT UserID, FirstName, Surname, EmailAddress FROM [Users] u WHERE Enabled = 1 AND EXISTS (SELECT 1 " &
                                  String.Format(Held, "u.UserID") & "AND Permissions = 'A')", Val("" & PasswordListID), Now.ToString("yyyy-MM-dd HH:mm:ss"))
        End Function

    End Class

End Namespace
