Namespace Passwordstate

    Public Class Password

        ''' <summary>The title of a password record.</summary>
        Public Shared Function QueryPasswordTitle(PasswordID As Object) As String
            Return "" & Database.Scalar("SELECT Title FROM [Passwords] WHERE PasswordID = ?", Val("" & PasswordID))
        End Function

        ''' <summary>
        ''' The signed-in user's right on a list, or on one of its passwords ('A', 'M' or 'V'; "" = none): the highest of the
        ''' unexpired [Permissions] rows of the user or the user's security groups, on the list or on that password.
        ''' </summary>
        Public Shared Function ReturnPermissions(PasswordListID As Object, Optional PasswordID As Object = 0) As String
            Dim UserID As String = "" & HttpContext.Current.Session("UserID")
            Return "" & Database.Scalar("SELECT Permissions FROM [Permissions] WHERE PasswordListID = ? AND PasswordID IN (0, ?) " &
                "AND (UserID = ? OR SecurityGroupID IN (SELECT SecurityGroupID FROM [SecurityGroupsMembership] WHERE UserID = ?)) " &
                "AND (IFNULL(AccessExpiresAt, '') = '' OR AccessExpiresAt > ?) ORDER BY instr('VMA', Permissions) DESC LIMIT 1",
                Val("" & PasswordListID), Val("" & PasswordID), UserID, UserID, Now.ToString("yyyy-MM-dd HH:mm:ss"))
        End Function

    End Class

End Namespace
