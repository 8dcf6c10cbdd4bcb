Namespace Passwordstate

    Partial Public Class Audit

        Private Const AuditRecords As String = "SELECT a.AuditDate, IFNULL(u.FirstName, '') AS FirstName, IFNULL(u.Surname, '') AS Surname, a.UserID, a.Activity, " &
            "IFNULL(l.TreePath, '') AS TreePath, IFNULL(l.PasswordList, '') AS PasswordList, IFNULL(p.Title, '') AS Title, IFNULL(p.UserName, '') AS UserName, " &
            "a.Description, NULLIF(a.PasswordID, 0) AS PasswordID, a.PasswordListID FROM [Auditing] a LEFT JOIN [Users] u ON u.UserID = a.UserID " &
            "LEFT JOIN [PasswordLists] l ON l.PasswordListID = a.PasswordListID LEFT JOIN [Passwords] p ON p.PasswordID = a.PasswordID "

        ''' <summary>The audit records, newest first, with the user's name and the list and password they concern (PasswordID NULL when none).</summary>
        Public Shared Function QueryAuditing() As DataTable
            Return Database.Query(AuditRecords & "ORDER BY a.AuditDate DESC, a.AuditingID DESC")
        End Function

        ''' <summary>The audit report: "General" = the records not about a password list, "Passwords" = those about a list or password.</summary>
        Public Shared Function QueryAuditing_Admin_Reporting(ReportType As String) As DataTable
            Dim Records As DataTable = Database.Query(AuditRecords & If(ReportType = "General", "WHERE a.PasswordListID = 0 ", "WHERE a.PasswordListID <> 0 ") & "ORDER BY a.AuditDate DESC, a.AuditingID DESC")
            Records.Columns.Remove("PasswordID")
            Records.Columns.Remove("PasswordListID")
            If ReportType = "General" Then
                For Each Column As String In {"TreePath", "PasswordList", "Title", "UserName"}
                    Records.Columns.Remove(Column)
                Next
            End If
            Return Records
        End Function

        ''' <summary>
        ''' Deletes the audit records older than the chosen age: "1" = 3 months, "2" = 6 months, "3" = 1 year, "4" = 2 years,
        ''' "5" = 3 years, "0" = all records. Returns the number deleted.
        ''' </summary>
        Public Shared Function PurgeAuditRecords(PurgeOption As String) As Integer
            Dim Months As Integer = {0, 3, 6, 12, 24, 36}(CInt(PurgeOption))
            If Months = 0 Then Return Database.Execute("DELETE FROM [Auditing]")
            Return Database.Execute("DELETE FROM [Auditing] WHERE AuditDate < ?", Now.AddMonths(-Months).ToString("yyyy-MM-dd HH:mm:ss"))
        End Function

    End Class

End Namespace
