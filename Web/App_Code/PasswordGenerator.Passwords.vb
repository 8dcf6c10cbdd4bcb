Namespace Passwordstate

    Partial Public Class PasswordGenerator

        ''' <summary>One generator policy's row (all its options), by PasswordGeneratorID.</summary>
        Public Shared Function QueryPasswordGenerator(PasswordGeneratorID As Object) As DataTable
            Return Database.Query("SELECT * FROM [PasswordGenerators] WHERE PasswordGeneratorID = ?", Val("" & PasswordGeneratorID))
        End Function

    End Class

End Namespace
