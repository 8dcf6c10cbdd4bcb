Imports System.Data.SqlClient
Imports System.Configuration
Imports Telerik.Web

''' <summary>
''' Lets someone who knows the emergency access password register the current web server, and then
''' sends them back to the site root.
''' </summary>
Public Class error_webservernotregistered
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected WithEvents litHead As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents PasswordstateLogo As Global.System.Web.UI.HtmlControls.HtmlImage
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents Password As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents AuthorizedWebServerButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents AppSettingsEncryptionAlert As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Setup runs only on the first request, so a postback from the button does not redo the
        ' styling or move the focus.
        If Page.IsPostBack = False Then

            litHead.Text = vbNewLine + Passwordstate.Common.ReturnCSSStyling()

            ' When appSettings is protected, the button is disabled and its client script is
            ' removed, so no click can reach the handler that reads GUID1 from that section.
            If CheckAppSettingsEncrypted() = True Then
                AppSettingsEncryptionAlert.Visible = True
                AuthorizedWebServerButton.Enabled = False
                AuthorizedWebServerButton.Enabled = False
                AuthorizedWebServerButton.OnClientClick = Nothing
                AuthorizedWebServerButton.CssClass = "stLink2_Disabled"
            End If

            Password.Focus()
        End If
    End Sub

    Protected Sub AuthorizedWebServerButton_Click(sender As Object, e As EventArgs) Handles AuthorizedWebServerButton.Click

        Dim PasswordReturnValue As String = ""

        ' Empty input is rejected here before any database lookup, so an empty entry can never be
        ' compared against the stored password.
        If Password.Text = "" Then
            RadAjaxManager1.Alert("You must specify a value for the Emergency Access Password")
            Return
        Else
            PasswordReturnValue = IsEmergencyAccessPasswordValid()
        End If

        ' The validator returns one of three strings: "True", "False" or "Blank Password". Any
        ' other value, including "Blank Password", falls to the final Else branch.
        If PasswordReturnValue = "True" Then

            ' The GUID1ValueFound session flag chooses between passing an empty value and passing
            ' the GUID1 already stored in web.config's appSettings.
            If Session("GUID1ValueFound") = False Then
                Call Passwordstate.WebServer.WriteGUID1ToWebConfigFile(False, "")
            Else

                Dim AppSettings As AppSettingsSection
                Dim appConfig As System.Configuration.Configuration
                Dim GUID1Value As String = ""

                ' "~" opens the configuration of the application root, which is the same file the
                ' registration routine writes to.
                appConfig = System.Web.Configuration.WebConfigurationManager.OpenWebConfiguration("~")
                AppSettings = TryCast(appConfig.GetSection("appSettings"),  _
                                            AppSettingsSection)

                GUID1Value = AppSettings.Settings.Item("GUID1").Value.ToString
                Call Passwordstate.WebServer.WriteGUID1ToWebConfigFile(False, GUID1Value)
            End If

            ' Abandoning the session clears the flag and any other state from this visit before
            ' the redirect to the root ends the response.
            Session.Abandon()
            Response.Redirect("/")
        ElseIf PasswordReturnValue = "False" Then
            RadAjaxManager1.Alert("The Password you specified does not match the Emergency Access Password.")
            Return
        Else
            RadAjaxManager1.Alert("Your Emergency Access Password is blank in the database. You will need to contact Fabrikam Labs for support.")
            Return
        End If

    End Sub

    ' Need to return a string here, and not a boolean
    Function IsEmergencyAccessPasswordValid() As String

        ' Starts as "False", so a stored value that is neither blank nor equal to the input yields
        ' "False".
        Dim PasswordReturnValue As String = "False"
        Dim EmergencyAccessPassword As String = ""

        Dim EmergencyAccessDT As New DataTable
        EmergencyAccessDT = Passwordstate.EmergencyAccess.QueryEmergencyAccessPassword()

        ' With no rows, the redirect passes False so the response is not ended. The method then
        ' goes on with an empty stored password and returns "Blank Password".
        If EmergencyAccessDT.Rows.Count = 0 Then
            System.Web.HttpContext.Current.Session("FunctionCall") = "Page = " + Page.Request.Url.AbsolutePath + ", Method = " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString()
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else
            ' If several rows come back, only the last row's EA_Password is kept and compared.
            For Each row As DataRow In EmergencyAccessDT.Rows
                EmergencyAccessPassword = row("EA_Password").ToString
            Next
        End If
        EmergencyAccessDT.Dispose()

        If EmergencyAccessPassword = Password.Text Then PasswordReturnValue = "True"

        ' This check comes after the match test, so a blank stored value reports "Blank Password"
        ' even when it matches the input.
        If EmergencyAccessPassword = "" Then PasswordReturnValue = "Blank Password"

        Return PasswordReturnValue

    End Function

    Shared Function CheckAppSettingsEncrypted() As Boolean

        Dim AppSettingsEncrypted As Boolean = False

        Dim AppSettings As AppSettingsSection
        Dim appConfig As System.Configuration.Configuration

        appConfig = System.Web.Configuration.WebConfigurationManager.OpenWebConfiguration("~")
        AppSettings = TryCast(appConfig.GetSection("appSettings"),  _
                                    AppSettingsSection)

        ' IsProtected is true when the section has been encrypted with a protected configuration
        ' provider.
        If AppSettings.SectionInformation.IsProtected Then AppSettingsEncrypted = True

        Return AppSettingsEncrypted
    End Function

End Class
