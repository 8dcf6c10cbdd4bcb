Namespace Passwordstate

    Public Class EmailTemplate

        ''' <summary>The e-mail template of a category (EmailBody).</summary>
        Public Shared Function QueryEmailTemplateByCategory(Category As String) As DataTable
            Return Database.Query("SELECT * FROM [EmailTemplates] WHERE Category = ?", Category)
        End Function

    End Class

End Namespace
