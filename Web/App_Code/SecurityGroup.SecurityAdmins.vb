Namespace Passwordstate

    Partial Public Class SecurityGroup

        ''' <summary>True when the user is a member of the security group.</summary>
        Public Shared Function QueryIfUserExistsInSecurityGroupsMembership(SecurityGroupID As Object, UserID As Object) As Boolean
            Return CInt(Database.Scalar("SELECT COUNT(*) FROM [SecurityGroupsMembership] WHERE SecurityGroupID = ? AND UserID = ?", "" & SecurityGroupID, "" & UserID)) > 0
        End Function

    End Class

End Namespace
