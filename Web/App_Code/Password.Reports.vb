Namespace Passwordstate

    Partial Public Class Password

        ''' <summary>
        ''' The live passwords of the report, by folder path, list and title. Filters(0) = a PasswordListID ("" = all lists);
        ''' Filters(1) = "True" to include Private Password Lists.
        ''' </summary>
        Private Shared Function ReportPasswords(Columns As String, Filters As String(), Optional Joins As String = "") As DataTable
            Dim ListID As String = If(Filters.Length > 0, Filters(0), ""), IncludePrivate As String = If(Filters.Length > 1, Filters(1), "False")
            Return Database.Query("SELECT " & Columns & " FROM [Passwords] p JOIN [PasswordLists] l ON l.PasswordListID = p.PasswordListID " & Joins &
                                  "WHERE p.Deleted = 0 AND (? = '' OR p.PasswordListID = ?) AND (? = 'True' OR l.PrivatePasswordList = 0) " &
                                  "ORDER BY l.TreePath, l.PasswordList, p.Title", ListID, ListID, IncludePrivate)
        End Function

        ''' <summary>When the password of each record was last updated (Private Password Lists excluded).</summary>
        Public Shared Function PasswordLastUpdatedReport_Admin(Filters As String()) As DataTable
            Return ReportPasswords("l.TreePath, l.PasswordList, p.Title, p.UserName, IFNULL(p.LastUpdated, '') AS LastUpdated", Filters)
        End Function

        ''' <summary>The records whose password is the same as another record's (ReuseGroup numbers the records sharing one password).</summary>
        Public Shared Function PasswordReuseReport_Admin(Filters As String()) As DataTable
            Dim Records As DataTable = ReportPasswords("l.TreePath, l.PasswordList, p.Title, p.UserName, p.Password", Filters)
            Dim Report As DataTable = Records.Clone()
            Report.Columns.Remove("Password")
            Report.Columns.Add("ReuseGroup", GetType(Integer))
            Dim Groups = Records.Rows.Cast(Of DataRow)().GroupBy(Function(r) Crypto.Decrypt("" & r("Password"))).Where(Function(g) g.Key <> "" AndAlso g.Count() > 1)
            For Each Group In Groups.Select(Function(g, i) New With {.Rows = g, .Number = i + 1})
                For Each Row As DataRow In Group.Rows
                    Report.Rows.Add(Row("TreePath"), Row("PasswordList"), Row("Title"), Row("UserName"), Group.Number)
                Next
            Next
            Return Report
        End Function

        ''' <summary>The last time any activity was audited for each record, or its last update (Private Password Lists excluded).</summary>
        Public Shared Function AgedPasswordReport_Admin() As DataTable
            Return ReportPasswords("l.TreePath, l.PasswordList, p.Title, p.UserName, IFNULL((SELECT MAX(AuditDate) FROM [Auditing] a WHERE a.PasswordID = p.PasswordID), IFNULL(p.LastUpdated, '')) AS LastActivity", {""})
        End Function

        ''' <summary>The strength of each password and whether it meets its list's password strength policy (with PasswordID and PasswordListID).</summary>
        Public Shared Function PasswordStrengthReport_Admin(Filters As String()) As DataTable
            Dim Records As DataTable = ReportPasswords("l.TreePath, l.PasswordList, p.Title, p.UserName, p.Password, IFNULL(s.PreferredPasswordLength, 0) AS MinLength, " &
                "IFNULL(s.MinimumLowerCaseCharacters, 0) AS MinLower, IFNULL(s.MinimumUpperCaseCharacters, 0) AS MinUpper, IFNULL(s.MinimumNumericCharacters, 0) AS MinNumeric, " &
                "IFNULL(s.MinimumSymbolCharacters, 0) AS MinSymbol, p.PasswordID, p.PasswordListID", Filters,
                "LEFT JOIN [PasswordStrengthPolicies] s ON s.PasswordStrengthPolicyID = l.PasswordStrengthPolicyID ")
            Records.Columns.Add("PasswordStrength")
            Records.Columns.Add("Compliant")
            For Each Row As DataRow In Records.Rows
                Dim Text As String = Crypto.Decrypt("" & Row("Password"))
                Dim Lower As Integer = Text.Count(AddressOf Char.IsLower), Upper As Integer = Text.Count(AddressOf Char.IsUpper), Numeric As Integer = Text.Count(AddressOf Char.IsDigit)
                Dim Symbol As Integer = Text.Length - Lower - Upper - Numeric
                Dim Score As Integer = PasswordStrength(Text)
                Row("PasswordStrength") = If(Score >= 80, "Strong", If(Score >= 50, "Medium", "Weak"))
                Row("Compliant") = If(Text.Length >= Row("MinLength") AndAlso Lower >= Row("MinLower") AndAlso Upper >= Row("MinUpper") AndAlso Numeric >= Row("MinNumeric") AndAlso Symbol >= Row("MinSymbol"), "Yes", "No")
            Next
            For Each Column As String In {"Password", "MinLength", "MinLower", "MinUpper", "MinNumeric", "MinSymbol"}
                Records.Columns.Remove(Column)
            Next
            Return Records
        End Function

        Private Const PermissionName As String = "CASE pm.Permissions WHEN 'V' THEN 'View' WHEN 'M' THEN 'Modify' ELSE 'Administrator' END AS Permissions"

        ''' <summary>The permissions of the password lists (PasswordListID "" = all), and those given on single passwords (Title not empty).</summary>
        Public Shared Function ExportPermissionsReport(PasswordListID As String, IncludePrivateLists As Boolean) As DataTable
            Return Database.Query("SELECT l.TreePath, l.PasswordList, IFNULL(p.Title, '') AS Title, IFNULL(g.SecurityGroupName, pm.UserID) AS UserOrSecurityGroup, " &
                "CASE WHEN pm.SecurityGroupID IS NULL THEN 'User' ELSE 'Security Group' END AS AppliedTo, " & PermissionName & " FROM [Permissions] pm " &
                "JOIN [PasswordLists] l ON l.PasswordListID = pm.PasswordListID LEFT JOIN [Passwords] p ON p.PasswordID = pm.PasswordID " &
                "LEFT JOIN [SecurityGroups] g ON g.SecurityGroupID = pm.SecurityGroupID WHERE (? = '' OR pm.PasswordListID = ?) AND (? OR l.PrivatePasswordList = 0) " &
                "ORDER BY l.TreePath, l.PasswordList, Title, UserOrSecurityGroup", PasswordListID, PasswordListID, IncludePrivateLists)
        End Function

        ''' <summary>
        ''' Writes the CSV download of every user's permission on every password (Private Password Lists excluded), security
        ''' groups enumerated into their members; PasswordListID 0 = all lists.
        ''' </summary>
        Public Shared Sub ExportEnumeratedPasswordsPermissionsReport(PasswordListID As Integer)
            Dim Report As DataTable = Database.Query("SELECT l.TreePath, l.PasswordList, p.Title, p.UserName, u.UserID, u.FirstName, u.Surname, " & PermissionName & ", " &
                "IFNULL(g.SecurityGroupName, '') AS ViaSecurityGroup FROM [Passwords] p JOIN [PasswordLists] l ON l.PasswordListID = p.PasswordListID " &
                "JOIN [Permissions] pm ON pm.PasswordListID = p.PasswordListID AND pm.PasswordID IN (0, p.PasswordID) LEFT JOIN [SecurityGroups] g ON g.SecurityGroupID = pm.SecurityGroupID " &
                "JOIN [Users] u ON u.UserID = pm.UserID OR u.UserID IN (SELECT m.UserID FROM [SecurityGroupsMembership] m WHERE m.SecurityGroupID = pm.SecurityGroupID) " &
                "WHERE p.Deleted = 0 AND l.PrivatePasswordList = 0 AND (? = 0 OR p.PasswordListID = ?) ORDER BY l.TreePath, l.PasswordList, p.Title, u.UserID", PasswordListID, PasswordListID)
            Common.CreateCSVfile(False, Report, "g", "", "", "", "", "", "", "", "", "", "", HttpContext.Current.Response.Output, True, {""})
        End Sub

    End Class

End Namespace
