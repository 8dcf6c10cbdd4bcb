Namespace Passwordstate

    Partial Public Class PasswordGenerator

        ''' <summary>The password generators by name (GeneratorName, PasswordGeneratorID, GeneratorDescription, options); Filters(0) = one PasswordGeneratorID, "" = all.</summary>
        Public Shared Function QueryPasswordGenerators(ParamArray Filters As String()) As DataTable
            Return Database.Query("SELECT * FROM [PasswordGenerators] WHERE ? = '' OR PasswordGeneratorID = ? ORDER BY GeneratorName", Filters(0), Filters(0))
        End Function

    End Class

End Namespace
