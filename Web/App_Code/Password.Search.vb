Namespace Passwordstate

    Partial Public Class Password

        ''' <summary>Whether a password record is enabled for password resets.</summary>
        Public Shared Function QueryPasswordResetEnabled(PasswordID As Object) As Boolean
            Return Database.Query("SELECT PasswordID FROM [Passwords] WHERE PasswordID = ? AND PasswordResetEnabled = 1", Val("" & PasswordID)).Rows.Count > 0
        End Function

        ''' <summary>
        ''' Copies ("Copy"), copies and links ("CopyLink": both records share a LinkID) or moves ("Move") a password record into
        ''' another password list, audited. A record enabled for password resets is not copied: False, nothing done.
        ''' </summary>
        Public Shared Function CopyMovePassword(PasswordID As Object, PasswordListID As Object, Operation As String) As Boolean
            Dim Source As DataTable = Database.Query("SELECT p.PasswordID, p.Title, p.LinkID, p.PasswordResetEnabled, l.PasswordList FROM [Passwords] p " &
                "JOIN [PasswordLists] l ON l.PasswordListID = p.PasswordListID WHERE p.PasswordID = ?", Val("" & PasswordID))
            If Source.Rows.Count = 0 OrElse (Operation <> "Move" AndAlso Source.Rows(0)("PasswordResetEnabled") = True) Then Return False
            Dim Row As DataRow = Source.Rows(0)
            Dim TargetID As Integer = Val("" & PasswordListID), ID As Integer = Row("PasswordID"), Activity As String = "Password Moved"
            If Operation = "Move" Then
                Database.Execute("UPDATE [Passwords] SET PasswordListID = ? WHERE PasswordID = ?; UPDATE [Permissions] SET PasswordListID = ? WHERE PasswordID = ?", TargetID, ID, TargetID, ID)
            Else
                Dim Columns As String = String.Join(", ", Database.Query("SELECT * FROM [Passwords] LIMIT 0").Columns.Cast(Of DataColumn)().
                    Where(Function(c) c.ColumnName <> "PasswordID").Select(Function(c) "[" & c.ColumnName & "]"))
                Dim LinkID As Object = If(Operation = "CopyLink", If(IsDBNull(Row("LinkID")), ID, Row("LinkID")), Nothing)
                Dim NewID As Integer = Database.Scalar("INSERT INTO [Passwords] (" & Columns & ") SELECT " & Columns & " FROM [Passwords] WHERE PasswordID = ?; SELECT last_insert_rowid()", ID)
                Database.Execute("UPDATE [Passwords] SET PasswordListID = ?, LinkID = ? WHERE PasswordID = ?", TargetID, LinkID, NewID)
                If LinkID IsNot Nothing Then Database.Execute("UPDATE [Passwords] SET LinkID = ? WHERE PasswordID = ?", LinkID, ID)
                Activity = If(LinkID Is Nothing, "Password Copied", "Password Copied and Linked")
                ID = NewID
            End If
            Audit.AddAuditing(Activity, Activity & ": '" & Row("Title") & "' from the Password List '" & Row("PasswordList") & "' to '" &
                              PasswordList.ReturnPasswordListNameWithoutPermissionCheck(TargetID) & "'.", TargetID, ID)
            Return True
        End Function

        ''' <summary>
        ''' The live password records the signed-in user has rights on (on the list, inherited from its folders, or on the record itself)
        ''' that meet Condition (SQL on p = [Passwords], l = [PasswordLists]; its values in Values), with the columns of the home page's
        ''' password grids: the user's right (Permissions), favourite, document and per-password permission marks, the list's settings
        ''' and strength policy; the password decrypted.
        ''' </summary>
        Private Shared Function QueryGridPasswords(Condition As String, Order As String, ParamArray Values As Object()) As DataTable
            Dim Rows As DataTable = Database.Query(PasswordList.RightsSQL & "SELECT * FROM (SELECT p.PasswordID, p.PasswordListID, l.PasswordList, p.Title, p.Description, " &
                "(SELECT substr('VMA', MAX(instr('VMA', r.Permissions)), 1) FROM Rights r WHERE r.PasswordListID = p.PasswordListID AND r.PasswordID IN (0, p.PasswordID)) AS Permissions, " &
                "IFNULL((SELECT CAST(MIN(f.PasswordID) AS TEXT) FROM [FavoritePasswords] f WHERE f.PasswordID = p.PasswordID AND f.UserID = ?), '') AS FavoritePasswordID, " &
                "IFNULL((SELECT CAST(MIN(pm.PermissionID) AS TEXT) FROM [Permissions] pm WHERE pm.PasswordID = p.PasswordID), '') AS PasswordACLID, " &
                "IFNULL((SELECT CAST(MIN(d.DocumentID) AS TEXT) FROM [Documents] d WHERE d.PasswordID = p.PasswordID), '') AS DocumentID, IFNULL(CAST(p.LinkID AS TEXT), '') AS LinkID, " &
                "l.PrivatePasswordList, p.UserName, l.ProvideAccessReason, p.PasswordResetEnabled, IFNULL(CAST(p.ScriptID AS TEXT), '') AS ScriptID, '' AS AccountType, p.CheckInAt, " &
                "p.RequiresCheckOut, p.CheckOutUserID, IFNULL(u.FirstName || ' ' || u.Surname, '') AS CheckOutUserName, p.ChangeOnCheckin, l.PropagatePermissions, p.Notes, " &
                "l.ImageFileName AS PL_ImageFileName, '' AS ImageFileName, l.TreePath, p.URL, p.Password, l.HidePasswords, IFNULL(s.MinimumLowerCaseCharacters, 0) AS MinimumLowerCaseCharacters, " &
                "IFNULL(s.MinimumNumericCharacters, 0) AS MinimumNumericCharacters, IFNULL(s.MinimumSymbolCharacters, 0) AS MinimumSymbolCharacters, " &
                "IFNULL(s.MinimumUpperCaseCharacters, 0) AS MinimumUpperCaseCharacters, IFNULL(s.PreferredPasswordLength, 0) AS PreferredPasswordLength, " &
                "IFNULL(s.RequiresUpperAndLowerCase, 0) AS RequiresUpperAndLowerCase, IFNULL(s.CalculationWeightings, '') AS CalculationWeightings, p.ExpiryDate " &
                "FROM [Passwords] p JOIN [PasswordLists] l ON l.PasswordListID = p.PasswordListID LEFT JOIN [PasswordStrengthPolicies] s ON s.PasswordStrengthPolicyID = l.PasswordStrengthPolicyID " &
                "LEFT JOIN [Users] u ON u.UserID = p.CheckOutUserID WHERE p.Deleted = 0 AND " & Condition & ") g WHERE Permissions IS NOT NULL ORDER BY " & Order,
                PasswordList.RightsValues().Concat({"" & HttpContext.Current.Session("UserID")}).Concat(Values).ToArray())
            For Each Column As DataColumn In Rows.Columns
                Column.ReadOnly = False
            Next
            For Each Row As DataRow In Rows.Rows
                Row("Password") = Crypto.Decrypt("" & Row("Password"))
            Next
            Return Rows
        End Function

        ''' <summary>
        ''' The password records the signed-in user can see, in the lists under the folder FolderID (all lists when 0), that hold SearchText in
        ''' their title, user name, description, URL or notes; none for a blank search.
        ''' </summary>
        Public Shared Function SearchPasswords(SearchText As String, FolderID As Object) As DataTable
            Dim Folder As DataTable = Database.Query("SELECT TreePath, PasswordList FROM [PasswordLists] WHERE PasswordListID = ? AND IsFolder = 1", Val("" & FolderID))
            Dim FolderPath As String = ""
            If Folder.Rows.Count = 1 Then FolderPath = If(Folder.Rows(0)("TreePath") = "\", "", Folder.Rows(0)("TreePath")) & "\" & Folder.Rows(0)("PasswordList")
            Dim Text As String = "%" & SearchText & "%"
            Return QueryGridPasswords("? <> '' AND (p.Title LIKE ? OR p.UserName LIKE ? OR p.Description LIKE ? OR p.URL LIKE ? OR p.Notes LIKE ?) " &
                "AND (? = '' OR l.TreePath = ? OR l.TreePath LIKE ?)", "Title", SearchText.Trim(), Text, Text, Text, Text, Text, FolderPath, FolderPath, FolderPath & "\%")
        End Function

        ''' <summary>The signed-in user's favourite password records.</summary>
        Public Shared Function QueryFavoritePasswords() As DataTable
            Return QueryGridPasswords("p.PasswordID IN (SELECT PasswordID FROM [FavoritePasswords] WHERE UserID = ?)", "Title", "" & HttpContext.Current.Session("UserID"))
        End Function

        ''' <summary>The ten password records the signed-in user last worked on (by the user's audit records), the latest first.</summary>
        Public Shared Function QueryRecentPasswords() As DataTable
            Dim UserID As String = "" & HttpContext.Current.Session("UserID")
            Return QueryGridPasswords("p.PasswordID IN (SELECT PasswordID FROM [Auditing] WHERE UserID = ?)",
                "(SELECT MAX(a.AuditingID) FROM [Auditing] a WHERE a.PasswordID = g.PasswordID AND a.UserID = ?) DESC LIMIT 10", UserID, UserID)
        End Function

        ''' <summary>Audits the copy of a password record's value (Field: "Password", "UserName") to the clipboard.</summary>
        Public Shared Sub AddClipboardAudit(PasswordID As Object, Field As String)
            Dim Record As DataTable = Database.Query("SELECT Title, PasswordListID FROM [Passwords] WHERE PasswordID = ?", Val("" & PasswordID))
            If Record.Rows.Count = 1 Then Audit.AddAuditing("Password Copied", UserText() & " copied the " & Field & " of the password record '" & Record.Rows(0)("Title") & "' to the clipboard.", Record.Rows(0)("PasswordListID"), PasswordID)
        End Sub

    End Class

End Namespace
