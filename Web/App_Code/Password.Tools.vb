Namespace Passwordstate

    Partial Public Class Password

        ''' <summary>Whether a password list asks for a reason each time one of its passwords is used.</summary>
        Public Shared Function QueryProvideAccessReasonStatus(PasswordListID As Object) As Boolean
            Return Database.Scalar("SELECT COUNT(*) FROM [PasswordLists] WHERE PasswordListID = ? AND ProvideAccessReason = 1", Val("" & PasswordListID)) > 0
        End Function

    End Class

End Namespace
