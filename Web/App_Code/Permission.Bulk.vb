Namespace Passwordstate

    Partial Public Class Permission

        ''' <summary>The column and value of [Permissions] that name a user ("User", UserID) or a security group ("SecurityGroup", SecurityGroupID).</summary>
        Private Shared Function Holder(UserSGType As String) As String
            Return If(UserSGType = "SecurityGroup", "SecurityGroupID", "UserID")
        End Function

        ''' <summary>
        ''' The live password records of a list (PasswordID, Title) with the right that the user or security group holds on each record itself
        ''' (Permissions: 'V', 'M', 'A'; NULL for none), by title.
        ''' </summary>
        Public Shared Function QueryPasswordPermissions(PasswordListID As Object, UserSGType As String, UserSGID As String) As DataTable
            Return Database.Query("SELECT p.PasswordID, p.Title, (SELECT MAX(r.Permissions) FROM [Permissions] r WHERE r.PasswordID = p.PasswordID AND r." & Holder(UserSGType) & " = ?) AS Permissions " &
                "FROM [Passwords] p WHERE p.PasswordListID = ? AND p.Deleted = 0 ORDER BY p.Title", UserSGID, Val("" & PasswordListID))
        End Function

        ''' <summary>
        ''' Gives the user or security group (Name as shown) the right Permissions ('V', 'M', 'A') on one password record, in place of any it
        ''' held there, or takes its right away (Permissions ""). Audited.
        ''' </summary>
        Public Shared Sub UpdatePasswordPermission(PasswordID As Object, UserSGType As String, UserSGID As String, Name As String, Permissions As String)
            Dim Record As DataTable = Database.Query("SELECT Title, PasswordListID FROM [Passwords] WHERE PasswordID = ?", Val("" & PasswordID))
            If Record.Rows.Count = 0 Then Exit Sub
            Dim ListID As Integer = Record.Rows(0)("PasswordListID")
            Database.Execute("DELETE FROM [Permissions] WHERE PasswordID = ? AND " & Holder(UserSGType) & " = ?", Val("" & PasswordID), UserSGID)
            If Permissions <> "" Then
                Database.Execute("INSERT INTO [Permissions] (PasswordListID, PasswordID, " & Holder(UserSGType) & ", Permissions) VALUES (?, ?, ?, ?)", ListID, Val("" & PasswordID), UserSGID, Permissions)
                Audit.AddAuditing("Password Permissions Added", Password.UserText() & " gave " & Name & " " & {"View", "Modify", "Administrator"}("VMA".IndexOf(Permissions)) &
                                  " rights on the password record '" & Record.Rows(0)("Title") & "'.", ListID, PasswordID)
            Else
                Audit.AddAuditing("Password Permissions Removed", Password.UserText() & " removed the rights of " & Name & " on the password record '" & Record.Rows(0)("Title") & "'.", ListID, PasswordID)
            End If
        End Sub

    End Class

End Namespace
