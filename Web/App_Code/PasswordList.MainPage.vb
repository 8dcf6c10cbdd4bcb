Namespace Passwordstate

    Partial Public Class PasswordList

        ''' <summary>
        ''' The pending access requests for the password lists the signed-in user administers (directly or through a security group);
        ''' their number goes into Session("AccessRequestCount").
        ''' </summary>
        Public Shared Function QueryPendingAccessRequests() As DataTable
            Dim UserID As String = "" & HttpContext.Current.Session("UserID")
            Dim Requests As DataTable = Database.Query("SELECT * FROM [AccessRequests] r WHERE Status = 'Pending' AND EXISTS (SELECT 1 FROM [Permissions] p " &
                "WHERE p.PasswordListID = r.PasswordListID AND p.PasswordID = 0 AND p.Permissions = 'A' AND (p.UserID = ? OR p.SecurityGroupID IN " &
                "(SELECT SecurityGroupID FROM [SecurityGroupsMembership] WHERE UserID = ?)))", UserID, UserID)
            HttpContext.Current.Session("AccessRequestCount") = Requests.Rows.Count
            Return Requests
        End Function

    End Class

End Namespace
