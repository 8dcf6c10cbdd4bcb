Namespace Passwordstate

    Public Class Password

        ''' <summary>The secret columns of a password record, stored encrypted (Crypto.Encrypt) and handed back decrypted.</summary>
        Friend Shared ReadOnly EncryptedColumns As String() = {"Password", "GenericField1", "GenericField2", "GenericField3", "GenericField4", "GenericField5",
                                                               "GenericField6", "GenericField7", "GenericField8", "GenericField9", "GenericField10"}

        Private Shared ReadOnly Property Session As SessionState.HttpSessionState
            Get
                Return HttpContext.Current.Session
            End Get
        End Property

        ''' <summary>"First Surname (UserID)" of the signed-in user, as the audit descriptions name the user.</summary>
        Friend Shared Function UserText() As String
            Return Session("FirstName") & " " & Session("Surname") & " (" & Session("UserID") & ")"
        End Function

        ''' <summary>The title of a password record.</summary>
        Public Shared Function QueryPasswordTitle(PasswordID As Object) As String
            Return "" & Database.Scalar("SELECT Title FROM [Passwords] WHERE PasswordID = ?", Val("" & PasswordID))
        End Function

        ''' <summary>A password list's settings row with the options of its password strength policy (0 where it has none).</summary>
        Public Shared Function QueryPasswordListSettings(PasswordListID As Object) As DataTable
            Return Database.Query("SELECT l.*, IFNULL(s.PreferredPasswordLength, 0) AS PreferredPasswordLength, IFNULL(s.MinimumLowerCaseCharacters, 0) AS MinimumLowerCaseCharacters, " &
                "IFNULL(s.MinimumUpperCaseCharacters, 0) AS MinimumUpperCaseCharacters, IFNULL(s.MinimumNumericCharacters, 0) AS MinimumNumericCharacters, " &
                "IFNULL(s.MinimumSymbolCharacters, 0) AS MinimumSymbolCharacters, IFNULL(s.RequiresUpperAndLowerCase, 0) AS RequiresUpperAndLowerCase, " &
                "IFNULL(s.CalculationWeightings, '') AS CalculationWeightings FROM [PasswordLists] l " &
                "LEFT JOIN [PasswordStrengthPolicies] s ON s.PasswordStrengthPolicyID = l.PasswordStrengthPolicyID WHERE l.PasswordListID = ?", Val("" & PasswordListID))
        End Function

        ''' <summary>A strength score of a password: 4 a character and 10 for each kind of character used (lower, upper, digit, symbol).</summary>
        Public Shared Function PasswordStrength(Text As String) As Integer
            Text = "" & Text
            Dim Kinds As Integer = {Text.Any(AddressOf Char.IsLower), Text.Any(AddressOf Char.IsUpper), Text.Any(AddressOf Char.IsDigit),
                                    Text.Any(Function(c) Not Char.IsLetterOrDigit(c))}.Count(Function(b) b)
            Return Text.Length * 4 + Kinds * 10
        End Function

        ''' <summary>Decrypts the secret columns of the rows in place.</summary>
        Private Shared Function Decrypted(Rows As DataTable) As DataTable
            For Each Column As DataColumn In Rows.Columns
                Column.ReadOnly = False
            Next
            For Each Row As DataRow In Rows.Rows
                For Each Column As String In EncryptedColumns
                    If Rows.Columns.Contains(Column) Then Row(Column) = Crypto.Decrypt("" & Row(Column))
                Next
            Next
            Return Rows
        End Function

        ''' <summary>
        ''' The live passwords of a list for its grid (secrets decrypted), with the signed-in user's right on the list, favourite, document,
        ''' per-password permission and checked-out marks; those with SearchText in a shown field when it is not "".
        ''' </summary>
        Public Shared Function QueryPasswords(PasswordListID As Object, SearchText As String) As DataTable
            Dim Rows As DataTable = Decrypted(Database.Query("SELECT p.PasswordID, p.PasswordListID, p.Title, l.PasswordList, l.TreePath, '' AS Permissions, " &
                "IFNULL((SELECT CAST(MIN(f.PasswordID) AS TEXT) FROM [FavoritePasswords] f WHERE f.PasswordID = p.PasswordID AND f.UserID = ?), '') AS FavoritePasswordID, " &
                "IFNULL((SELECT CAST(MIN(pm.PermissionID) AS TEXT) FROM [Permissions] pm WHERE pm.PasswordID = p.PasswordID), '') AS PasswordACLID, " &
                "IFNULL((SELECT CAST(MIN(d.DocumentID) AS TEXT) FROM [Documents] d WHERE d.PasswordID = p.PasswordID), '') AS DocumentID, IFNULL(CAST(p.LinkID AS TEXT), '') AS LinkID, " &
                "p.Notes, p.DomainOrHost, IFNULL(CAST(p.ADDomainID AS TEXT), '') AS ADDomainID, p.UserName, p.Description, p.GenericField1, p.GenericField2, p.GenericField3, " &
                "p.GenericField4, p.GenericField5, p.GenericField6, p.GenericField7, p.GenericField8, p.GenericField9, p.GenericField10, '' AS AccountType, " &
                "'' AS ImageFileName, p.URL, p.Password, 0 AS PasswordStrength, p.LastUpdated, '' AS ResetImage, '' AS ResetTooltip, '' AS HeartbeatImage, " &
                "'' AS HeartbeatTooltip, '' AS Dependencies, CASE p.PasswordResetEnabled WHEN 1 THEN 'True' ELSE 'False' END AS PasswordResetEnabled, p.ExpiryDate, " &
                "p.ValidationScriptID, p.CheckInAt, p.RequiresCheckOut, p.CheckOutUserID, IFNULL(u.FirstName || ' ' || u.Surname, '') AS CheckOutUserName, " &
                "p.ChangeOnCheckin, l.PropagatePermissions, p.HostID, '' AS QueuedAt, p.Unmanaged, p.HeartbeatEnabled FROM [Passwords] p " &
                "JOIN [PasswordLists] l ON l.PasswordListID = p.PasswordListID LEFT JOIN [Users] u ON u.UserID = p.CheckOutUserID " &
                "WHERE p.PasswordListID = ? AND p.Deleted = 0 ORDER BY p.Title", "" & Session("UserID"), Val("" & PasswordListID)))
            Dim Right As String = Permission.QueryUserPermission(PasswordListID)
            For Each Row As DataRow In Rows.Rows.Cast(Of DataRow).ToList()
                Dim Fields As String() = {"Title", "UserName", "Description", "URL", "Notes", "DomainOrHost"}.Concat(EncryptedColumns.Skip(1)).ToArray()
                If SearchText <> "" AndAlso Not Fields.Any(Function(f) ("" & Row(f)).IndexOf(SearchText, StringComparison.CurrentCultureIgnoreCase) >= 0) Then
                    Rows.Rows.Remove(Row)
                Else
                    Row("Permissions") = Right
                    Row("PasswordStrength") = PasswordStrength(Row("Password"))
                End If
            Next
            Return Rows
        End Function

        ''' <summary>
        ''' A password record of a list (Values: PasswordListID, PasswordID) with its secrets decrypted, and its list's PasswordList,
        ''' TreePath and ProvideAccessReason; no row when the list holds no such live record.
        ''' </summary>
        Public Shared Function QueryPassword(ParamArray Values As String()) As DataTable
            Return Decrypted(Database.Query("SELECT p.*, l.PasswordList, l.TreePath, l.ProvideAccessReason FROM [Passwords] p JOIN [PasswordLists] l ON l.PasswordListID = p.PasswordListID " &
                                            "WHERE p.PasswordListID = ? AND p.PasswordID = ? AND p.Deleted = 0", Val(Values(0)), Val(Values(1))))
        End Function

        ''' <summary>
        ''' Adds a password record to a list with the given column values (secrets encrypted), audited; returns its PasswordID.
        ''' </summary>
        Public Shared Function AddPassword(PasswordListID As Object, Values As IDictionary(Of String, Object)) As Integer
            Dim Row As New Dictionary(Of String, Object)(Values)
            For Each Column As String In EncryptedColumns.Where(AddressOf Row.ContainsKey)
                Row(Column) = Crypto.Encrypt("" & Row(Column))
            Next
            Row("PasswordListID") = CInt(Val("" & PasswordListID))
            Row("LastUpdated") = Now.ToString("yyyy-MM-dd HH:mm:ss")
            Dim PasswordID As Integer = Database.Scalar("INSERT INTO [Passwords] ([" & String.Join("], [", Row.Keys) & "]) VALUES (" &
                                                        String.Join(", ", Row.Keys.Select(Function(k) "?")) & "); SELECT last_insert_rowid()", Row.Values.ToArray())
            Audit.AddAuditing("Password Added", UserText() & " added the password record '" & Values("Title") & "' to the Password List '" &
                              PasswordList.ReturnPasswordListNameWithoutPermissionCheck(PasswordListID) & "'.", PasswordListID, PasswordID)
            Return PasswordID
        End Function

        ''' <summary>
        ''' Stores the given column values of a password record (secrets encrypted), keeping its former values in [PasswordHistory]; audited.
        ''' </summary>
        Public Shared Sub UpdatePassword(PasswordID As Object, Values As IDictionary(Of String, Object))
            Dim Row As New Dictionary(Of String, Object)(Values)
            For Each Column As String In EncryptedColumns.Where(AddressOf Row.ContainsKey)
                Row(Column) = Crypto.Encrypt("" & Row(Column))
            Next
            Row("LastUpdated") = Now.ToString("yyyy-MM-dd HH:mm:ss")
            Database.Execute("INSERT INTO [PasswordHistory] (PasswordID, Title, UserName, Description, URL, Password, Notes, UpdatedBy, DateChanged) " &
                             "SELECT PasswordID, Title, UserName, Description, URL, Password, Notes, ?, ? FROM [Passwords] WHERE PasswordID = ?", "" & Session("UserID"), Row("LastUpdated"), Val("" & PasswordID))
            Change(PasswordID, "UPDATE [Passwords] SET [" & String.Join("] = ?, [", Row.Keys) & "] = ? WHERE PasswordID = ?", "Password Updated", "updated", Row.Values.ToArray())
        End Sub

        ''' <summary>
        ''' What a password record's Active Directory actions bind with: its privileged account's UserName and Password (decrypted; ''
        ''' when it has none) and its domain's ADDomainLDAP ('' when none).
        ''' </summary>
        Public Shared Function QueryPrivilegedAccount(PasswordID As Object) As DataTable
            Return Decrypted(Database.Query("SELECT IFNULL(a.UserName, '') AS UserName, IFNULL(a.Password, '') AS Password, IFNULL(d.ADDomainLDAP, '') AS ADDomainLDAP FROM [Passwords] p " &
                "LEFT JOIN [Passwords] a ON a.PasswordID = p.PrivilegedAccountID LEFT JOIN [ADDomains] d ON d.ADDomainID = p.ADDomainID WHERE p.PasswordID = ?", Val("" & PasswordID)))
        End Function

        ''' <summary>"" when a password meets the strength policy of the list (its minimum length and counts of character kinds), else why not.</summary>
        Public Shared Function CheckPasswordPolicy(PasswordListID As Object, Text As String) As String
            Dim Policy As DataRow = QueryPasswordListSettings(PasswordListID).Rows(0)
            Dim Lower As Integer = Text.Count(AddressOf Char.IsLower), Upper As Integer = Text.Count(AddressOf Char.IsUpper), Numeric As Integer = Text.Count(AddressOf Char.IsDigit)
            Dim Symbol As Integer = Text.Length - Lower - Upper - Numeric
            If Text = "" OrElse (Text.Length >= Policy("PreferredPasswordLength") AndAlso Lower >= Policy("MinimumLowerCaseCharacters") AndAlso
                Upper >= Policy("MinimumUpperCaseCharacters") AndAlso Numeric >= Policy("MinimumNumericCharacters") AndAlso Symbol >= Policy("MinimumSymbolCharacters") AndAlso
                (Policy("RequiresUpperAndLowerCase") = False OrElse (Lower > 0 AndAlso Upper > 0))) Then Return ""
            Return String.Format("The password does not meet the Password Strength Policy: at least {0} characters, {1} lower case, {2} upper case, {3} numeric and {4} symbol characters.",
                                 Policy("PreferredPasswordLength"), Policy("MinimumLowerCaseCharacters"), Policy("MinimumUpperCaseCharacters"), Policy("MinimumNumericCharacters"), Policy("MinimumSymbolCharacters"))
        End Function

        ''' <summary>Whether a password is one of the bad passwords (each matched as a regular expression when UseRegExMatchingBadPasswords, else as the whole text, case ignored).</summary>
        Public Shared Function IsBadPassword(Text As String) As Boolean
            Dim UseRegEx As Boolean = HttpContext.Current.Session("UseRegExMatchingBadPasswords") = True
            Return Database.Query("SELECT BadPassword FROM [BadPasswords]").Rows.Cast(Of DataRow).Any(Function(Bad) If(UseRegEx,
                System.Text.RegularExpressions.Regex.IsMatch(Text, Bad(0), System.Text.RegularExpressions.RegexOptions.IgnoreCase), String.Equals(Text, Bad(0), StringComparison.OrdinalIgnoreCase)))
        End Function

        ''' <summary>The password records of a list with their secrets, for the CSV export.</summary>
        Public Shared Function ExportPasswords(PasswordListID As Object) As DataTable
            Return Decrypted(Database.Query("SELECT PasswordID, Title, UserName, Description, URL, Password, Notes, DomainOrHost, GenericField1, GenericField2, GenericField3, " &
                "GenericField4, GenericField5, GenericField6, GenericField7, GenericField8, GenericField9, GenericField10, ExpiryDate, LastUpdated " &
                "FROM [Passwords] WHERE PasswordListID = ? AND Deleted = 0 ORDER BY Title", Val("" & PasswordListID)))
        End Function

        ''' <summary>The history of changes of the password records of a list (the values before each change), for the CSV export.</summary>
        Public Shared Function ExportPasswordHistory(PasswordListID As Object) As DataTable
            Return Decrypted(Database.Query("SELECT h.PasswordID, h.Title, h.UserName, h.Description, h.URL, h.Password, h.Notes, h.UpdatedBy, h.DateChanged " &
                "FROM [PasswordHistory] h JOIN [Passwords] p ON p.PasswordID = h.PasswordID WHERE p.PasswordListID = ? ORDER BY h.PasswordID, h.DateChanged", Val("" & PasswordListID)))
        End Function

        ''' <summary>Runs a change on one password record and audits it ("&lt;user&gt; &lt;did&gt; the password record 'Title'").</summary>
        Private Shared Sub Change(PasswordID As Object, SQL As String, Activity As String, Did As String, ParamArray Values As Object())
            Dim Record As DataTable = Database.Query("SELECT p.Title, p.PasswordListID, l.PasswordList FROM [Passwords] p JOIN [PasswordLists] l ON l.PasswordListID = p.PasswordListID WHERE p.PasswordID = ?", Val("" & PasswordID))
            If Record.Rows.Count = 0 Then Exit Sub
            Database.Execute(SQL, Values.Concat({CObj(Val("" & PasswordID))}).ToArray())
            Audit.AddAuditing(Activity, UserText() & " " & Did & " the password record '" & Record.Rows(0)("Title") & "' (" & Record.Rows(0)("PasswordList") & ").", Record.Rows(0)("PasswordListID"), PasswordID)
        End Sub

        ''' <summary>Moves a password record to the recycle bin (Deleted), audited.</summary>
        Public Shared Sub DeletePassword(PasswordID As Object)
            Change(PasswordID, "UPDATE [Passwords] SET Deleted = 1 WHERE PasswordID = ?", "Password Deleted", "deleted")
        End Sub

        ''' <summary>Checks a checked-out password record in again, audited.</summary>
        Public Shared Sub CheckInPassword(PasswordID As Object)
            Change(PasswordID, "UPDATE [Passwords] SET CheckOutUserID = '', CheckInAt = '' WHERE PasswordID = ?", "Password Checked In", "checked in")
        End Sub

        ''' <summary>Sets a password record's expiry date to today, audited.</summary>
        Public Shared Sub ExpirePassword(PasswordID As Object)
            Change(PasswordID, "UPDATE [Passwords] SET ExpiryDate = ? WHERE PasswordID = ?", "Password Expired", "expired", Today.ToString("yyyy-MM-dd"))
        End Sub

        ''' <summary>Unlinks a password record from the records it was linked with, audited.</summary>
        Public Shared Sub UnlinkPassword(PasswordID As Object)
            Change(PasswordID, "UPDATE [Passwords] SET LinkID = NULL WHERE PasswordID = ?", "Password Unlinked", "unlinked")
        End Sub

        ''' <summary>Marks a password record as a favourite of the signed-in user, or unmarks it.</summary>
        Public Shared Sub ToggleFavoritePassword(PasswordID As Object)
            If Database.Execute("DELETE FROM [FavoritePasswords] WHERE UserID = ? AND PasswordID = ?", "" & Session("UserID"), Val("" & PasswordID)) = 0 Then
                Database.Execute("INSERT INTO [FavoritePasswords] (UserID, PasswordID) VALUES (?, ?)", "" & Session("UserID"), Val("" & PasswordID))
            End If
        End Sub

    End Class

End Namespace
