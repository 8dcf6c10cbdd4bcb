Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

''' <summary>
''' The access request screen that requestaccess.aspx opens (openRequestScreen) for the list and right it put in Session (RA_*):
''' the user gives a reason, the request is recorded and the list's administrators are e-mailed.
''' </summary>
Public Class passwords_shared_accessrequest
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected WithEvents litHead As Literal
    Protected WithEvents RequestDiv As HtmlGenericControl
    Protected WithEvents RequestLabel As Label
    Protected WithEvents Reason As TextBox
    Protected WithEvents SubmitButton As LinkButton
    Protected WithEvents SentDiv As HtmlGenericControl

    Protected Sub Page_Load(sender As Object, e As EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)
            If "" & Session("RA_PasswordListID") = "" Then Response.Redirect("requestaccess.aspx", True)
            litHead.Text = Environment.NewLine & Common.ReturnCSSStyling()
            RequestLabel.Text = HttpUtility.HtmlEncode("Request '" & {"View", "Modify", "Admin"}("VMA".IndexOf(Session("RA_Permissions"))) & "' access to the Password List '" & Session("RA_PasswordList") & "'" &
                                                       If(Session("RA_Title") <> "", ", password '" & Session("RA_Title") & "'", "") & ".")
        End If
    End Sub

    Protected Sub SubmitButton_Click(sender As Object, e As EventArgs) Handles SubmitButton.Click
        If Not Page.IsValid Then Exit Sub
        AccessRequest.AddAccessRequest(Session("RA_PasswordListID"), Session("RA_PasswordID"), Session("RA_Title"), Session("RA_Permissions"), Reason.Text)
        RequestDiv.Visible = False
        SentDiv.Visible = True
    End Sub

End Class
