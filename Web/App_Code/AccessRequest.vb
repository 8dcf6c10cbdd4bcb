Namespace Passwordstate

    Public Class AccessRequest

        ''' <summary>
        ''' Records the signed-in user's request for a right ('V', 'M', 'A') on a password list (PasswordID 0) or one of its passwords, with
        ''' the reason, and e-mails the list's administrators a link to it (accessrequestprep.aspx). Audited. Returns the AccessRequestID.
        ''' </summary>
        Public Shared Function AddAccessRequest(PasswordListID As Object, PasswordID As Object, Title As String, Permissions As String, Reason As String) As Integer
            Dim Session As SessionState.HttpSessionState = HttpContext.Current.Session
            Dim ListName As String = PasswordList.QueryPasswordList(PasswordListID).Rows(0)("PasswordList")
            Dim UserName As String = Trim(Session("FirstName") & " " & Session("Surname"))
            Dim AccessRequestID As Integer = Database.Scalar("INSERT INTO [AccessRequests] (PasswordListID, PasswordID, PasswordList, Title, Permissions, UserID, UserName, Reason) " &
                "VALUES (?, ?, ?, ?, ?, ?, ?, ?); SELECT last_insert_rowid()", Val("" & PasswordListID), Val("" & PasswordID), ListName, Title, Permissions, Session("UserID"), UserName, Reason)
            Dim Level As String = {"View", "Modify", "Administrator"}("VMA".IndexOf(Permissions))
            Dim Url As String = HttpContext.Current.Request.Url.GetLeftPart(UriPartial.Authority) & "/passwords/shared/accessrequestprep.aspx?AccessRequestID=" & AccessRequestID & "&NavFromEmail=True"
            Dim Body As String = HttpUtility.HtmlEncode(UserName & " (" & Session("UserID") & ") requests '" & Level & "' access to the Password List '" & ListName &
                If(Title <> "", "', password '" & Title, "") & "'. Reason: " & Reason) & "<br /><br /><a href=""" & HttpUtility.HtmlAttributeEncode(Url) & """>Review the request</a>"
            For Each Administrator As DataRow In Permission.QueryAdministrators(PasswordListID).Rows
                If Administrator("EmailAddress") <> "" Then Email.SendEmail(Administrator("EmailAddress"), "Access Request for Password List '" & ListName & "'", Body)
            Next
            Audit.AddAuditing("Access Request Submitted", "'" & Level & "' access requested to Password List '" & ListName & "'.", PasswordListID, PasswordID)
            Return AccessRequestID
        End Function

    End Class

End Namespace
