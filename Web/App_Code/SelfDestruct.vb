Namespace Passwordstate

    Public Class SelfDestruct

        ''' <summary>
        ''' Stores a Self Destruct Message of the signed-in user, encrypted, under its URL GUID: readable until ExpiresIn minutes
        ''' from now or for NoViews views; PasswordID, PasswordListID and Reason when it shares a password record ("" when not).
        ''' Returns the new message's ID.
        ''' </summary>
        Public Shared Function AddSelfDestructMessage(Message As String, URLGuid As String, ExpiresIn As Integer, PasswordID As Object, PasswordListID As Object, Reason As String, NoViews As Integer) As String
            Return "" & Database.Scalar("INSERT INTO [SelfDestructMessages] (URLGuid, Message, ExpiresAt, NoViews, PasswordID, PasswordListID, Reason, UserID, DateCreated) " &
                                        "VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?); SELECT last_insert_rowid()", URLGuid, Crypto.Encrypt(Message),
                                        Now.AddMinutes(ExpiresIn).ToString("yyyy-MM-dd HH:mm:ss"), NoViews, Val("" & PasswordID), Val("" & PasswordListID), Reason,
                                        "" & HttpContext.Current.Session("UserID"), Now.ToString("yyyy-MM-dd HH:mm:ss"))
        End Function

    End Class

End Namespace
