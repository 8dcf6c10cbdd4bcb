Namespace Passwordstate

    Partial Public Class Audit

        ''' <summary>The audit records of a Password List, or of one of its passwords when PasswordID is not "" (newest first).</summary>
        Public Shared Function QueryPasswordListAuditing(PasswordListID As Object, PasswordID As String) As DataTable
            Return Database.Query("SELECT AuditDate, Description, NULLIF(PasswordID, 0) AS PasswordID, PasswordListID FROM [Auditing] " &
                                  "WHERE PasswordListID = ? AND (? = '' OR PasswordID = ?) ORDER BY AuditingID DESC", Val("" & PasswordListID), PasswordID, Val(PasswordID))
        End Function

    End Class

End Namespace
