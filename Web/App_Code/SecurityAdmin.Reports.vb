Namespace Passwordstate

    Partial Public Class SecurityAdmin

        ''' <summary>Every Security Administrator: whether the roles come through a user account or a security group, who, and the roles.</summary>
        Public Shared Function SecurityAdministratorsReport_Admin() As DataTable
            Dim Report As DataTable = Database.Query("SELECT UserSGType AS AccessVia, CASE WHEN UserSecurityGroup <> '' THEN UserSecurityGroup ELSE UserSGID END AS UserOrSecurityGroup, * " &
                                                     "FROM [SecurityAdministrators] ORDER BY UserOrSecurityGroup")
            Report.PrimaryKey = Nothing
            For Each Column As String In {"SecurityAdminID", "UserSGType", "UserSGID", "UserSecurityGroup"}
                Report.Columns.Remove(Column)
            Next
            Return Report
        End Function

    End Class

End Namespace
