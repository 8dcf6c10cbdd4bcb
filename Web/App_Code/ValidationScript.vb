Namespace Passwordstate

    Public Class ValidationScript

        ''' <summary>A password validation script (ScriptName, Script).</summary>
        Public Shared Function QueryValidationScript(ValidationScriptID As Object) As DataTable
            Return Database.Query("SELECT * FROM [PasswordValidationScripts] WHERE ValidationScriptID = ?", Val("" & ValidationScriptID))
        End Function

        ''' <summary>Stores the edited text of a password validation script.</summary>
        Public Shared Sub UpdateValidationScript(ValidationScriptID As Object, Script As String)
            Database.Execute("UPDATE [PasswordValidationScripts] SET Script = ? WHERE ValidationScriptID = ?", Script, Val("" & ValidationScriptID))
        End Sub

    End Class

End Namespace
