Namespace Passwordstate

    Public Class Document

        ''' <summary>The documents attached to a password record (DocumentID, DocumentName, PasswordID, Modified).</summary>
        Public Shared Function QueryPasswordDocuments(PasswordID As Object) As DataTable
            Return Database.Query("SELECT DocumentID, DocumentName, PasswordID, Modified FROM [Documents] WHERE PasswordID = ? ORDER BY DocumentName", Val("" & PasswordID))
        End Function

        ''' <summary>One document with its content (DocumentName, DocumentContent).</summary>
        Public Shared Function QueryPasswordDocument(DocumentID As String) As DataTable
            Return Database.Query("SELECT DocumentName, DocumentContent FROM [Documents] WHERE DocumentID = ?", Val("" & DocumentID))
        End Function

        ''' <summary>Deletes the password record's documents of that name, audited.</summary>
        Public Shared Sub DeleteDocument(PasswordID As Object, PasswordListID As Object, Title As Object, PasswordList As Object, DocumentName As String)
            Database.Execute("DELETE FROM [Documents] WHERE PasswordID = ? AND DocumentName = ?", Val("" & PasswordID), DocumentName)
            Audit.AddAuditing("Document Deleted", Password.UserText() & " deleted the document '" & DocumentName & "' from the Password record '" & Title & "' (" & PasswordList & ").", PasswordListID, PasswordID)
        End Sub

    End Class

End Namespace
