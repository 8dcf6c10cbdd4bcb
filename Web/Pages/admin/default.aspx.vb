Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Public Class admin_default
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected WithEvents litHead As Literal
    Protected WithEvents Head1 As HtmlHead
    Protected WithEvents form1 As HtmlForm
    Protected WithEvents RadStyleSheetManager1 As RadStyleSheetManager
    Protected WithEvents RadScriptManager1 As RadScriptManager
    Protected WithEvents RadAjaxManager1 As RadAjaxManager
    Protected WithEvents MainPanel As RadAjaxPanel
    Protected WithEvents Image1, Image2, Image3, Image4, Image5, Image6 As Image
    Protected WithEvents BuildNoLabel, BrowserBuildNo, MobileBuildNo, WebServerName, DatabaseServerName As Label
    Protected WithEvents UsersLabel, SecurityAdministratorsLabel, SharedPasswordListsLabel, SharedPasswordsLabel, ExpiredSharedPasswordsLabel, AuditEventsLabel, MaintenanceModeLabel As Label
    Protected WithEvents SpeedTestButton, MaintenanceModeButton, EnableMaintenanceButton, SpeedTestButton2 As LinkButton
    Protected WithEvents MaintenanceModeDiv, MissingRoleDiv, EnableMaintenanceModeDiv As HtmlGenericControl
    Protected WithEvents WebTimeStart As TextBox

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            litHead.Text = Environment.NewLine & Common.ReturnCSSStyling()

            BuildNoLabel.Text = Session("BuildNo")
            BrowserBuildNo.Text = Session("BrowserBuildNo")
            MobileBuildNo.Text = Session("MobileBuildNo")
            WebServerName.Text = Server.MachineName
            Dim ConnectionString As New System.Data.Common.DbConnectionStringBuilder()
            ConnectionString.ConnectionString = ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString
            DatabaseServerName.Text = ConnectionString("Data Source")

            Dim Stats As DataRow = Statistics.QueryStatistics().Rows(0)
            UsersLabel.Text = Stats("Users")
            SecurityAdministratorsLabel.Text = Stats("SecurityAdministrators")
            SharedPasswordListsLabel.Text = Stats("PasswordLists")
            SharedPasswordsLabel.Text = Stats("Passwords")
            ExpiredSharedPasswordsLabel.Text = Stats("ExpiringPasswords")
            AuditEventsLabel.Text = Stats("AuditEvents")

            ' the speed test is offered on request only
            SpeedTestButton.Visible = LCase(Request.QueryString("SpeedTest")) = "true"

            SystemSetting.CheckMaintenanceModeStatus(True)
            If Application("MaintenanceModeUserID") <> "" Then
                EnableMaintenanceModeDiv.Visible = False
            Else
                MaintenanceModeDiv.Visible = False
            End If
            If Session("Role_SecurityAdministrators") = False Then
                EnableMaintenanceButton.Enabled = False
                MissingRoleDiv.Visible = True
            End If
        End If
    End Sub

    Protected Sub SpeedTestButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SpeedTestButton.Click
        Dim DBTimeStart As String = Now.ToString("dd/MM/yyyy h:mm:ss tt")
        Statistics.DatabaseRoundTrip()
        Dim DBTimeFinish As String = Now.ToString("dd/MM/yyyy h:mm:ss tt")
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "SpeedTest", "roundTripFinished('" & DBTimeStart & "', '" & DBTimeFinish & "');", True)
    End Sub

    Protected Sub MaintenanceModeButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaintenanceModeButton.Click
        SystemSetting.DisableMaintenanceMode()
        MaintenanceModeDiv.Visible = False
        EnableMaintenanceModeDiv.Visible = True
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "MaintenanceMode", "disableMainenanceMode();", True)
    End Sub

    Protected Sub EnableMaintenanceButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EnableMaintenanceButton.Click
        Response.Redirect("/admin/maintenancemode.aspx")
    End Sub

End Class
