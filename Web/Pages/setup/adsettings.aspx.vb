Imports System.DirectoryServices
Imports System.Text.RegularExpressions
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

''' <summary>Setup wizard, Active Directory Settings: the domain, and the "Read" account that queries AD users and security groups.</summary>
Public Class setup_adsettings
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents litHead As Literal
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm
    Protected WithEvents RadScriptManager1 As RadScriptManager
    Protected WithEvents RadAjaxManager1 As RadAjaxManager
    Protected WithEvents MainPanel As RadAjaxPanel
    Protected WithEvents Image1 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents RadTabStrip1 As RadTabStrip
    Protected WithEvents RadMultiPage1 As RadMultiPage
    Protected WithEvents MiscellaneousPage As RadPageView
    Protected WithEvents ADDomainNetBIOS As TextBox
    Protected WithEvents ADDomainLDAP As TextBox
    Protected WithEvents WindowsSyncUserID As TextBox
    Protected WithEvents WindowsSyncPassword As TextBox
    Protected WithEvents CheckPasswordButton1 As ImageButton
    Protected WithEvents NextButton As LinkButton
    Protected WithEvents RequiredFieldValidator5 As RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator6 As RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator8 As RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator9 As RequiredFieldValidator
    Protected WithEvents ValidationSummary1 As ValidationSummary
    Protected WithEvents PopUpMessage As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    ''' <summary>Set by the generated page; Mono's System.Web has no Control.ValidateRequestMode (the site validates no requests anyway).</summary>
    Public Shadows Property ValidateRequestMode As ValidateRequestMode

    Protected Sub Page_Load(sender As Object, e As EventArgs) Handles Me.Load
        Setup.Read_SetupStage()
        If Session("SetupStage") <> "Active Directory Settings" Then
            Response.Redirect("/setup/setupstage.aspx")
        End If

        If Not Page.IsPostBack Then
            litHead.Text = Environment.NewLine & Common.ReturnCSSStyling()
            ' proposed: the domain of the signed-in Windows user, and the directory path that holds its account
            ADDomainNetBIOS.Text = Request.ServerVariables("LOGON_USER").Split("\"c)(0)
            Dim Account As SearchResult = Setup.QueryADUser("", Request.ServerVariables("LOGON_USER"))
            If Account IsNot Nothing Then ADDomainLDAP.Text = Regex.Match(Account.Properties("distinguishedName")(0), "DC=.*$", RegexOptions.IgnoreCase).Value
        End If
    End Sub

    Protected Sub CheckPasswordButton1_Click(sender As Object, e As ImageClickEventArgs) Handles CheckPasswordButton1.Click
        Dim Message As String = "The password for " & WindowsSyncUserID.Text & " is correct."
        CheckPasswordButton1.ImageUrl = "~/images/checkpassword.png"
        Try
            Dim Bound As Object = New DirectoryEntry("LDAP://" & Trim(ADDomainLDAP.Text), Trim(WindowsSyncUserID.Text), WindowsSyncPassword.Text).NativeObject
        Catch ex As DirectoryServicesCOMException
            Message = "The password for " & WindowsSyncUserID.Text & " could not be verified: " & ex.Message.Trim()
            CheckPasswordButton1.ImageUrl = "~/images/checkpassword_issue.png"
        End Try
        ' a password box is sent back empty: keep what was typed for Next
        WindowsSyncPassword.Attributes("value") = WindowsSyncPassword.Text
        ClientScript.RegisterStartupScript(Me.GetType(), "VerifyStatus", "ShowVerifyStatus1(" & HttpUtility.JavaScriptStringEncode(Message, True) & ");", True)
    End Sub

    Protected Sub NextButton_Click(sender As Object, e As EventArgs) Handles NextButton.Click
        If Not Page.IsValid Then Exit Sub
        Setup.UpdateADSettings(Trim(ADDomainNetBIOS.Text), Trim(ADDomainLDAP.Text), Trim(WindowsSyncUserID.Text), WindowsSyncPassword.Text)
        Setup.Update_SetupStage("Create Admin Account")
        Response.Redirect(If(Session("FormsBasedAuthentication") = True, "/setup/createadminaccountforms.aspx", "/setup/createadminaccount.aspx"))
    End Sub

End Class
