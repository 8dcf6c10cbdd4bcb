Namespace Passwordstate

    Partial Public Class PasswordList

        ''' <summary>The name of a Password List.</summary>
        Public Shared Function ReturnPasswordListNameWithoutPermissionCheck(PasswordListID As Object) As String
            Return "" & Database.Scalar("SELECT PasswordList FROM [PasswordLists] WHERE PasswordListID = ?", Val("" & PasswordListID))
        End Function

        ''' <summary>The name of a Password List the signed-in user has rights on ("" otherwise).</summary>
        Public Shared Function ReturnPasswordListName(PasswordListID As Object) As String
            If Password.ReturnPermissions(PasswordListID) = "" Then Return ""
            Return ReturnPasswordListNameWithoutPermissionCheck(PasswordListID)
        End Function

    End Class

End Namespace
