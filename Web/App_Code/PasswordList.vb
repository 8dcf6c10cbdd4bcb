Namespace Passwordstate

    Public Class PasswordList

        ''' <summary>The row of a tree node (password list or folder) of [PasswordLists]; no row when there is none.</summary>
        Public Shared Function QueryPasswordList(PasswordListID As Object) As DataTable
            Return Database.Query("SELECT * FROM [PasswordLists] WHERE PasswordListID = ?", Val("" & PasswordListID))
        End Function

        ''' <summary>
        ''' Adds a tree node (list or folder) under the node ParentID (0 = root) with the given column values, and returns its ID.
        ''' Its TreePath is the parent's full path; a node under a parent that propagates its permissions inherits them (PropagatePermissions).
        ''' </summary>
        Friend Shared Function AddNode(ParentID As Object, Settings As IDictionary(Of String, Object)) As Integer
            Dim Values As New Dictionary(Of String, Object)(Settings)
            Values("ParentID") = CInt(Val("" & ParentID))
            Values("TreePath") = "\"
            Dim Parent As DataTable = QueryPasswordList(ParentID)
            If Parent.Rows.Count = 1 Then
                Values("ParentID") = CInt(Parent.Rows(0)("PasswordListID"))
                Values("TreePath") = If(Parent.Rows(0)("TreePath") = "\", "", Parent.Rows(0)("TreePath")) & "\" & Parent.Rows(0)("PasswordList")
                If Parent.Rows(0)("PropagatePermissions") = True Then Values("PropagatePermissions") = True
            End If
            Return Database.Scalar("INSERT INTO [PasswordLists] ([" & String.Join("], [", Values.Keys) & "]) VALUES (" & String.Join(", ", Values.Keys.Select(Function(k) "?")) & "); SELECT last_insert_rowid()", Values.Values.ToArray())
        End Function

        ''' <summary>
        ''' Adds a shared password list under the node ParentID with the given column values (PasswordList = name); the signed-in
        ''' user gets Administrator rights on it. Audited. Returns the new PasswordListID.
        ''' </summary>
        Public Shared Function AddPasswordList(ParentID As Object, Settings As IDictionary(Of String, Object)) As Integer
            Dim PasswordListID As Integer = AddNode(ParentID, Settings)
            Permission.AddPermission(PasswordListID, HttpContext.Current.Session("UserID"), "A")
            Audit.AddAuditing("Password List Added", "Password List '" & Settings("PasswordList") & "' added.", PasswordListID, 0)
            Return PasswordListID
        End Function

        ''' <summary>Stores the given column values of a password list. Audited.</summary>
        Public Shared Sub UpdatePasswordList(PasswordListID As Object, Settings As IDictionary(Of String, Object))
            Database.Execute("UPDATE [PasswordLists] SET [" & String.Join("] = ?, [", Settings.Keys) & "] = ? WHERE PasswordListID = ?",
                             Settings.Values.Concat({CObj(Val("" & PasswordListID))}).ToArray())
            Audit.AddAuditing("Password List Updated", "Password List '" & QueryPasswordList(PasswordListID).Rows(0)("PasswordList") & "' settings updated.", PasswordListID, 0)
        End Sub

        ''' <summary>
        ''' The shared password lists, with the signed-in user's effective right on each (Permissions: A, M, V or '' for none)
        ''' and when that access expires (AccessExpiresAt, '' for never).
        ''' </summary>
        Public Shared Function QueryPasswordLists_RequestAccess() As DataTable
            Dim Lists As DataTable = Database.Query("SELECT PasswordListID, PasswordList, Description, PropagatePermissions, PasswordStrengthPolicyID, TreePath, " &
                "'' AS Permissions, '' AS AccessExpiresAt FROM [PasswordLists] WHERE IsFolder = 0 AND PrivatePasswordList = 0 ORDER BY TreePath, PasswordList")
            Lists.Columns("Permissions").ReadOnly = False
            Lists.Columns("AccessExpiresAt").ReadOnly = False
            For Each Row As DataRow In Lists.Rows
                Dim Right As DataTable = Permission.QueryUserPermissionRow(Row("PasswordListID"))
                If Right.Rows.Count = 1 Then
                    Row("Permissions") = Right.Rows(0)("Permissions")
                    Row("AccessExpiresAt") = "" & Right.Rows(0)("AccessExpiresAt")
                End If
            Next
            Return Lists
        End Function

    End Class

End Namespace
