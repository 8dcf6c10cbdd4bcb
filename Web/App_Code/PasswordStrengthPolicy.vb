Namespace Passwordstate

    Public Class PasswordStrengthPolicy

        ''' <summary>The password strength policy with this ID, or all of them when the ID is "" (by name).</summary>
        Public Shared Function QueryPasswordStrengthPolicy(PasswordStrengthPolicyID As String) As DataTable
            If PasswordStrengthPolicyID = "" Then Return Database.Query("SELECT * FROM [PasswordStrengthPolicies] ORDER BY PolicyName")
            Return Database.Query("SELECT * FROM [PasswordStrengthPolicies] WHERE PasswordStrengthPolicyID = ?", Val(PasswordStrengthPolicyID))
        End Function

    End Class

End Namespace
