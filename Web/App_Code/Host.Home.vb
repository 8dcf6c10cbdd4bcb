Namespace Passwordstate

    Partial Public Class Host

        ''' <summary>The hosts whose name, tag or operating system holds SearchText, by name; none for a blank search.</summary>
        Public Shared Function SearchHosts(SearchText As String) As DataTable
            Dim Text As String = "%" & SearchText & "%"
            Return Database.Query("SELECT * FROM [Hosts] WHERE ? <> '' AND (HostName LIKE ? OR Tag LIKE ? OR OperatingSystem LIKE ?) ORDER BY HostName", SearchText.Trim(), Text, Text, Text)
        End Function

        ''' <summary>The ten hosts the signed-in user last launched remote sessions to (by the user's host audit records), the latest first.</summary>
        Public Shared Function QueryRecentHosts() As DataTable
            Dim UserID As String = "" & HttpContext.Current.Session("UserID")
            Return Database.Query("SELECT h.* FROM [Hosts] h JOIN (SELECT HostID, MAX(AuditingID) AS Latest FROM [Auditing] WHERE UserID = ? AND HostID <> '' GROUP BY HostID) a " &
                                  "ON a.HostID = CAST(h.HostID AS TEXT) ORDER BY a.Latest DESC LIMIT 10", UserID)
        End Function

    End Class

End Namespace
