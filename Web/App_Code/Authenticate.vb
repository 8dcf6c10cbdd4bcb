Namespace Passwordstate

    Public Class Authenticate

        ''' <summary>
        ''' Loads the signed-in user's record into Session (one key a column; not the password or API keys), and the
        ''' Security Administrator roles that the user holds directly or through a security group.
        ''' </summary>
        Public Shared Sub QueryADAuthenticationDetails(UserID As String, LocalLoginAccount As Boolean, QueryRoles As Boolean)
            Dim Session As SessionState.HttpSessionState = HttpContext.Current.Session
            Dim UserRecord As DataTable = Database.Query("SELECT * FROM [Users] WHERE UserID = ?", UserID)
            If UserRecord.Rows.Count = 0 Then Exit Sub
            For Each Column As DataColumn In UserRecord.Columns
                If Column.ColumnName <> "Password" AndAlso Not Column.ColumnName.EndsWith("APIKey") Then Session(Column.ColumnName) = UserRecord.Rows(0)(Column)
            Next
            UserAccountPolicy.ApplyUserAccountPolicies(UserID)
            If Not QueryRoles Then Exit Sub
            Dim Roles As DataTable = Database.Query("SELECT * FROM [SecurityAdministrators] WHERE (UserSGType = 'User' AND UserSGID = ?) OR (UserSGType = 'SecurityGroup' AND UserSGID IN (SELECT CAST(SecurityGroupID AS TEXT) FROM [SecurityGroupsMembership] WHERE UserID = ?))", UserID, UserID)
            Session("UserIsAdministrator") = Roles.Rows.Count > 0
            For Each Column As DataColumn In Roles.Columns
                If Column.ColumnName.StartsWith("Role_") Then
                    Session(Column.ColumnName) = Roles.Select(Column.ColumnName & " = True").Length > 0
                End If
            Next
        End Sub

    End Class

End Namespace
