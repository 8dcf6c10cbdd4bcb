Namespace Passwordstate

    Partial Public Class PasswordGenerator

        ''' <summary>A password generator's row by PasswordGeneratorID, or all generators for "" (by name).</summary>
        Public Shared Function QueryPasswordGenerators(ParamArray PasswordGeneratorID As String()) As DataTable
            Return Database.Query("SELECT * FROM [PasswordGenerators] WHERE ? = '' OR PasswordGeneratorID = ? ORDER BY GeneratorName",
                                  PasswordGeneratorID(0), Val(PasswordGeneratorID(0)))
        End Function

    End Class

End Namespace
