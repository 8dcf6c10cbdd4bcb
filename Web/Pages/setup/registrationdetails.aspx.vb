' Drives the registration-details step of setup. On first load it checks the session's setup stage
' and extends the session. It then either focuses the name box or, in FIPS mode, fills and locks
' fixed trial registration values. Clicking Next logs the click and queries FIPS mode again. It
' then joins the split secrets with the matching routine and registers using the trimmed form
' values.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Passwordstate


Public Class setup_registrationdetails
    Inherits System.Web.UI.Page

    Protected WithEvents litHead As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image1 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents Image5 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents Label2 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label5 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents RegistrationName As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents Label1 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents NoLicenses As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents Label3 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents RegistrationKey As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents FIPSModeAlert As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents NextButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents RequiredFieldValidator1 As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator2 As Global.System.Web.UI.WebControls.RequiredFieldValidator
    Protected WithEvents ValidationSummary1 As Global.System.Web.UI.WebControls.ValidationSummary
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm


    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The setup work runs only on the first request, so a postback from Next does not reset
        ' the fields the user has typed in.
        If Not Page.IsPostBack Then

            Setup.Read_SetupStage()

            litHead.Text = Environment.NewLine + Common.ReturnCSSStyling

            Setup.UpdateInstallLogFile("Registration Details page starting to load.")

            ' FIPS mode is queried here so that the Session FIPSMode check further down reads a
            ' value set on this request.
            Setup.QueryFIPSMode()

            ' Session.Timeout is in minutes, so 2880 gives a 48-hour session.
            Session.Timeout = 2880

            ' Any other stage sends the user back to the stage page. Response.Redirect ends the
            ' response, so the field setup below is not reached.
            If Session("SetupStage") <> "Registration Details" Then
                Response.Redirect("/setup/setupstage.aspx")
            End If

            ' In FIPS mode the three fields get fixed trial values and are disabled, and the FIPS
            ' alert is made visible.
            If Session("FIPSMode") = False Then
                RegistrationName.Focus()
            Else
                RegistrationName.Text = "Passwordstate Trial"
                NoLicenses.Text = "5"
                RegistrationKey.Text = "REGISTRATION-KEY-PLACEHOLDER"
                RegistrationName.Enabled = False
                NoLicenses.Enabled = False
                RegistrationKey.Enabled = False
                FIPSModeAlert.Visible = True
            End If

            Setup.UpdateInstallLogFile("Registration Details page finished loading.")

        End If

    End Sub


    Protected Sub NextButton_Click(sender As Object, e As EventArgs) Handles NextButton.Click

        Setup.UpdateInstallLogFile("Next button on Registration Details page clicked.")

        ' FIPS mode is queried again on click because it decides which secret-joining routine runs
        ' below.
        Setup.QueryFIPSMode()

        ' when in FIPS mode, we cannot use HMac PassPhrase, so need to do something else
        If HttpContext.Current.Session("FIPSMode") = True Then
            Setup.JoinSplitSecrets_FIPS()
        Else
            Setup.JoinSplitSecrets()
        End If

        ' Registration runs only after the secrets are joined. Trim drops outer spaces, so " 25 "
        ' is passed as "25".
        Setup.RegisterPasswordstate("Client Access Licenses", Trim(RegistrationName.Text), Trim(NoLicenses.Text), "Not Applicable", Trim(RegistrationKey.Text), True)

    End Sub

End Class
