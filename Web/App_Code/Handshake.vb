Namespace Passwordstate

    Public Class Handshake

        ''' <summary>The outstanding handshake approval requests (HandshakeRequestID, Approver1UserID, Approver2UserID); "" for all, else the one with that ID.</summary>
        Public Shared Function QueryHandshakeRequest(HandshakeRequestID As String) As DataTable
            Return Database.Query("SELECT * FROM [HandshakeRequests] WHERE ? = '' OR HandshakeRequestID = ?", HandshakeRequestID, Val(HandshakeRequestID))
        End Function

    End Class

End Namespace
