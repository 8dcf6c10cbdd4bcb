' Lets a user compose a self-destruct message, either freely or prefilled from a password record,
' then stores it and hands off to the send-email page. On first load the page checks session
' status and requires a configured mail server. In password-record mode it fills the editor from
' an email template through PopulatePasswordData. On create, the content is saved through
' SelfDestruct.AddSelfDestructMessage under a freshly generated identifier, the returned ID is
' kept in Session("SelfDestructID"), and the browser is redirected with that identifier and the
' expiry text. Session("PasswordListID") and Session("PasswordID") carry the selected record
' between load, create and close.
Imports System.Net.Mail
Imports System.Web
Imports System.Web.Services
Imports System.Web.UI
Imports Telerik.Web.UI
Imports Passwordstate

Public Class selfdestructcreate_createmessage
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected Sub Page_Load(sender As Object, e As System.EventArgs) Handles Me.Load

        If Not Page.IsPostBack Then

            Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            ' Get CSS Style Sheet to the page
            litHead.Text = Environment.NewLine & Common.ReturnCSSStyling()


            ' Response.Redirect with the default endResponse ends the request here, so no later
            ' step runs without a mail server.
            If Session("MailServer") = "" Then
                ' Don't have a mail server configured, so redirect to an error page saying that email settings need to be configured in order to use this page
                Response.Redirect("/error/emailservernotconfigured.aspx")
            End If


            If Request.QueryString("For") = "PasswordRecord" Then
                PopulatePasswordData()
            Else
                ' Clears any password record ID left in the session from an earlier visit.
                Session("PasswordID") = ""
            End If


            ' On a passive node the button is disabled and its client handler removed, so no
            ' message can be created from this page.
            If Session("PassiveNode") = True Then
                CreateButton.Enabled = False
                CreateButton.OnClientClick = Nothing
                CreateButton.CssClass = "stLink2_Disabled"
            End If

        End If

    End Sub

    Protected Sub CreateButton_Click(sender As Object, e As EventArgs) Handles CreateButton.Click

        Dim sMessageID As String = ""

        ' An empty editor stops creation before any identifier is generated or stored.
        If RadEditor1.Content.Length = 0 Then
            RadAjaxManager1.Alert("You must first type your message to be encrypted.")
            Exit Sub
        End If

        ' The 36-character GUID text loses its four hyphens, leaving 32 hex characters that go
        ' into the link sent to the recipient.
        Dim sGuid As String = Guid.NewGuid().ToString().Replace("-", "")

        If Request.QueryString("For") = "PasswordRecord" Then

            ' ReasonDiv is only made visible by PopulatePasswordData when the record's
            ' ProvideAccessReason is "True", so a reason is demanded only for those records.
            If ReasonDiv.Visible = True And Reason.Text = "" Then
                RadAjaxManager1.Alert("You must first specify a reason why you are sending this password record to another person.")
                Exit Sub
            Else
                ' We're on the password record screen, so send the appropriate data to share the selected password
                sMessageID = SelfDestruct.AddSelfDestructMessage(RadEditor1.Content.ToString().Replace("[Updated When Message Sent - Do Not Alter]", ReturnPasswordValue), sGuid, CInt(ExpiresAt.SelectedValue), Session("PasswordID"), Session("PasswordListID"), Reason.Text, CInt(NoViews.SelectedValue))
                ' The placeholder text was swapped for the HTML-encoded password inside the save
                ' call above, at create time, rather than when the editor was filled.
                Session("SelfDestructID") = sMessageID

                ' NavFrom is passed on unchanged, and the expiry display text is URL-encoded
                ' because it can contain spaces.
                If Request.QueryString("NavFrom") = "PasswordsHome" Then
                    Response.Redirect("/selfdestructcreate/sendemail.aspx?NavFrom=PasswordsHome&SelfDestructURL=" & sGuid & "&ExpiresIn=" & HttpContext.Current.Server.UrlEncode(ExpiresAt.SelectedItem.Text))
                Else
                    Response.Redirect("/selfdestructcreate/sendemail.aspx?SelfDestructURL=" & sGuid & "&ExpiresIn=" & HttpContext.Current.Server.UrlEncode(ExpiresAt.SelectedItem.Text))
                End If
            End If

        Else

            ' We're on the 'tools' section on the left nav, so just send the wysiwyg data
            sMessageID = SelfDestruct.AddSelfDestructMessage(RadEditor1.Content, sGuid, CInt(ExpiresAt.SelectedValue), "", "", "", CInt(NoViews.SelectedValue))
            ' Tools mode stores no password ID, list ID or reason, only the typed content.
            Session("SelfDestructID") = sMessageID

            If Request.QueryString("NavFrom") = "PasswordsHome" Then
                Response.Redirect("/selfdestructcreate/sendemail.aspx?NavFrom=PasswordsHome&SelfDestructURL=" & sGuid & "&ExpiresIn=" & HttpContext.Current.Server.UrlEncode(ExpiresAt.SelectedItem.Text))
            Else
                Response.Redirect("/selfdestructcreate/sendemail.aspx?SelfDestructURL=" & sGuid & "&ExpiresIn=" & HttpContext.Current.Server.UrlEncode(ExpiresAt.SelectedItem.Text))
            End If
        End If

    End Sub

    ''' <summary>
    ''' Fills the editor with the template, substituting the HTML-encoded title, description and
    ''' user name, then sanitizing the HTML. Any exception is written to the session and debug log
    ''' and not rethrown, leaving the editor unfilled.
    ''' </summary>
    Sub PopulatePasswordData()

        Dim sContent As String = ""
        Dim sTemplate As String = ""
        Dim dt As New DataTable

        Try
            Dim sPasswordArr(1) As String
            sPasswordArr(0) = Session("PasswordListID")
            sPasswordArr(1) = Session("PasswordID")
            dt = Password.QueryPassword(sPasswordArr)

            ' Read record from Email Template table
            sContent = ReturnEmailTemplateContent()

            ' Redirect with endResponse False lets the method finish; the fill loop is simply
            ' skipped.
            If dt.Rows.Count = 0 Then
                HttpContext.Current.Session("FunctionCall") = "Page = " & Page.Request.Url.AbsolutePath & ", Method = " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString()
                Response.Redirect("/error/recordnotfound.aspx", False)
            Else

                ' With several rows, each pass overwrites the editor, so the last row's values
                ' win, while ReasonDiv stays visible once any row sets it.
                For Each dr As DataRow In dt.Rows

                    If (dr("ProvideAccessReason") = "True") Then
                        ReasonDiv.Visible = True
                    End If

                    ' Restarting from the raw template each pass keeps the placeholders available
                    ' for replacement.
                    sTemplate = sContent
                    sTemplate = Replace(sTemplate, "[Title]", HttpUtility.HtmlEncode(dr("Title").ToString))
                    sTemplate = Replace(sTemplate, "[Description]", HttpUtility.HtmlEncode(dr("Description").ToString))
                    sTemplate = Replace(sTemplate, "[UserName]", HttpUtility.HtmlEncode(dr("UserName").ToString))

                    Dim gSanitizer As Ganss.XSS.HtmlSanitizer = New Ganss.XSS.HtmlSanitizer()
                    RadEditor1.Content = gSanitizer.Sanitize(sTemplate)
                Next

            End If

        Catch ex As Exception

            ' Add Error to Logs
            HttpContext.Current.Session("ErrorCode") = ex.Message.ToString()
            HttpContext.Current.Session("stacktrace") = ex.StackTrace.ToString()
            Common.AddDebugInfoData("General Error", "Error Code = " & ex.Message.ToString() & ", StackTrace = " & ex.StackTrace.ToString(), "Error")

        Finally

            dt.Dispose()

        End Try

    End Sub

    ''' <summary>
    ''' Re-queries the record and returns the last row's password, HTML-encoded, or an empty string
    ''' when no row comes back.
    ''' </summary>
    Function ReturnPasswordValue() As String

        Dim sPwd As String = ""
        Dim dt As New DataTable
        Dim sPasswordArr(1) As String
        sPasswordArr(0) = Session("PasswordListID")
        sPasswordArr(1) = Session("PasswordID")
        dt = Password.QueryPassword(sPasswordArr)

        For Each dr As DataRow In dt.Rows
            sPwd = HttpUtility.HtmlEncode(dr("Password").ToString)
        Next

        dt.Dispose()

        Return sPwd

    End Function

    ''' <summary>
    ''' Returns the EmailBody of the last row in the "Self Destruct Message Content" category; with
    ''' no rows it records the caller, redirects without ending the response and returns an empty
    ''' string.
    ''' </summary>
    Function ReturnEmailTemplateContent() As String

        Dim sContent As String = ""
        Dim sPasswordManualTemplate As String = ""
        Dim dt As New DataTable

        dt = EmailTemplate.QueryEmailTemplateByCategory("Self Destruct Message Content")

        If dt.Rows.Count = 0 Then
            HttpContext.Current.Session("FunctionCall") = "Page = " & Page.Request.Url.AbsolutePath & ", Method = " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString()
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else

            For Each dr As DataRow In dt.Rows
                sPasswordManualTemplate = dr("EmailBody").ToString
            Next

        End If

        dt.Dispose()

        Return sPasswordManualTemplate

    End Function

    ''' <summary>
    ''' Coming from PasswordsHome, the list ID is restored from the folder ID and the record ID
    ''' dropped, so that page resumes at the folder.
    ''' </summary>
    Protected Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click

        If Request.QueryString("NavFrom") = "PasswordsHome" Then
            Session("PasswordListID") = Session("PasswordFolderID")
            Session.Remove("PasswordID")
        End If

        ' The startup script calls Close_Window() in the browser once the postback response
        ' renders.
        Dim sb As String = "Close_Window();"
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "CloseWindow", sb.ToString(), True)

    End Sub

End Class
