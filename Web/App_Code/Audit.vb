Namespace Passwordstate

    Public Class Audit

        ''' <summary>Records an audit event of the signed-in user (PasswordListID and PasswordID 0 when the event concerns none).</summary>
        Public Shared Sub AddAuditing(Activity As String, Description As String, PasswordListID As Object, PasswordID As Object)
            AddHostAuditing(Activity, Description, PasswordListID, PasswordID, "")
        End Sub

    End Class

End Namespace
