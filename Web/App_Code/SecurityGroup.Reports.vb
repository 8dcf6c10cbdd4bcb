Namespace Passwordstate

    Partial Public Class SecurityGroup

        ''' <summary>The security groups and their user accounts, by group and name.</summary>
        Public Shared Function ExportSecurityGroupsMemberships_Admin() As DataTable
            Return Database.Query("SELECT g.SecurityGroupName, u.UserID, u.FirstName, u.Surname, u.EmailAddress FROM [SecurityGroups] g " &
                                  "JOIN [SecurityGroupsMembership] m ON m.SecurityGroupID = g.SecurityGroupID JOIN [Users] u ON u.UserID = m.UserID " &
                                  "ORDER BY g.SecurityGroupName, u.Surname, u.FirstName")
        End Function

    End Class

End Namespace
