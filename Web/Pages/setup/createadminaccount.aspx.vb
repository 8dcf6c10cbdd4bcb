Imports System.DirectoryServices
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

''' <summary>Setup wizard, Create Admin Account: the signed-in Windows user becomes the first Security Administrator.</summary>
Public Class setup_createadminaccount
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents litHead As Literal
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm
    Protected WithEvents RadScriptManager1 As RadScriptManager
    Protected WithEvents RadAjaxManager1 As RadAjaxManager
    Protected WithEvents MainPanel As RadAjaxPanel
    Protected WithEvents Image1 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents Label5 As Label
    Protected WithEvents UserIDLabel As Label
    Protected WithEvents Label1 As Label
    Protected WithEvents Label3 As Label
    Protected WithEvents Label4 As Label
    Protected WithEvents FirstName As TextBox
    Protected WithEvents Surname As TextBox
    Protected WithEvents EmailAddress As TextBox
    Protected WithEvents NextButton As LinkButton
    Protected WithEvents RequiredFieldValidator1 As RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator2 As RequiredFieldValidator
    Protected WithEvents ValidationSummary1 As ValidationSummary

    ''' <summary>Set by the generated page; Mono's System.Web has no Control.ValidateRequestMode (the site validates no requests anyway).</summary>
    Public Shadows Property ValidateRequestMode As ValidateRequestMode

    Protected Sub Page_Load(sender As Object, e As EventArgs) Handles Me.Load
        Setup.Read_SetupStage()
        If Session("SetupStage") <> "Create Admin Account" Then
            Response.Redirect("/setup/setupstage.aspx")
        End If

        ' the page is built with its name validators disabled: names are required
        RequiredFieldValidator1.Enabled = True
        RequiredFieldValidator2.Enabled = True

        If Not Page.IsPostBack Then
            litHead.Text = Environment.NewLine & Common.ReturnCSSStyling()
            UserIDLabel.Text = Request.ServerVariables("LOGON_USER")
            ' proposed: the names and e-mail address of the user's directory account
            Dim Account As SearchResult = Setup.QueryADUser("" & Database.Scalar("SELECT ADDomainLDAP FROM [ADDomains] WHERE ADDomainNetBIOS = ?", UserIDLabel.Text.Split("\"c)(0)), UserIDLabel.Text)
            If Account IsNot Nothing Then
                Dim Value = Function(Name As String) If(Account.Properties(Name).Count > 0, CStr(Account.Properties(Name)(0)), "")
                FirstName.Text = Value("givenName")
                Surname.Text = Value("sn")
                EmailAddress.Text = Value("mail")
            End If
        End If
    End Sub

    Protected Sub NextButton_Click(sender As Object, e As EventArgs) Handles NextButton.Click
        If Not Page.IsValid Then Exit Sub
        Setup.CreateAdminAccount(UserIDLabel.Text, Trim(FirstName.Text), Trim(Surname.Text), Trim(EmailAddress.Text))
        Setup.Update_SetupStage("Setup Complete")
        Response.Redirect("/setup/setupcomplete.aspx")
    End Sub

End Class
