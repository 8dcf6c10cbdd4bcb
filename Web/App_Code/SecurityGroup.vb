Namespace Passwordstate

    Public Class SecurityGroup

        ''' <summary>
        ''' The enabled users and the security groups that rights can be given to: UserSGType ("User" or "SecurityGroup"), UserSGID (the UserID
        ''' or the SecurityGroupID) and Name ("First Surname (UserID)" or "Group (Security Group)").
        ''' </summary>
        Public Shared Function QueryUsersAndSecurityGroups() As DataTable
            Return Database.Query("SELECT 'User' AS UserSGType, UserID AS UserSGID, FirstName || ' ' || Surname || ' (' || UserID || ')' AS Name FROM [Users] WHERE Enabled = 1 " &
                "UNION ALL SELECT 'SecurityGroup', CAST(SecurityGroupID AS TEXT), SecurityGroupName || ' (Security Group)' FROM [SecurityGroups]")
        End Function

    End Class

End Namespace
