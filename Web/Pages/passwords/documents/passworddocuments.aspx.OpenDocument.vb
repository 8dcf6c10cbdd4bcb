Partial Public Class passwords_documents_passworddocuments

    ''' <summary>The hidden anchor that the client's openDocument() clicks (a full postback: it sends the file).</summary>
    Private Sub OpenDocumentButton_ServerClick(sender As Object, e As EventArgs) Handles OpenDocumentButton.ServerClick
        OpenDocument()
    End Sub

End Class
