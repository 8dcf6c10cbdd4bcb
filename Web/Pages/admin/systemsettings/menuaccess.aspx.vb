Imports Telerik.Web.UI
Imports System.Web.UI.WebControls

''' <summary>Menu Access (part 033): whether menu items a user may not use are disabled or hidden, and who may use each menu feature.</summary>
Public Class admin_systemsettings_menuaccess
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected WithEvents litHead As Literal
    Protected WithEvents Head1 As HtmlControls.HtmlHead
    Protected WithEvents form1 As HtmlControls.HtmlForm
    Protected WithEvents RadScriptManager1 As RadScriptManager
    Protected WithEvents RadAjaxManager1 As RadAjaxManager
    Protected WithEvents MainPanel As RadAjaxPanel
    Protected WithEvents DisableMenusWithNoAccess As RadioButtonList
    Protected WithEvents Image1, Image2, Image3, Image4, Image5, Image6, Image7, Image8, Image9, Image10, Image11, Image12, Image13, Image14, Image15, Image16, Image17,
        Image18, Image19, Image20, Image21, Image22, Image23, Image24, Image25, Image26, Image27, Image28, Image29, Image30, Image31, Image32, Image33,
        Image34, Image35, Image36, Image37, Image38, Image39, Image40, Image41 As WebControls.Image
    Protected WithEvents LinkButton1, LinkButton2, LinkButton3, LinkButton4, LinkButton5, LinkButton6, LinkButton7, LinkButton8, LinkButton9, LinkButton10, LinkButton11,
        LinkButton12, LinkButton13, LinkButton14, LinkButton15, LinkButton16, LinkButton17, LinkButton18, LinkButton19, LinkButton20, LinkButton21,
        LinkButton22, LinkButton23, LinkButton24, LinkButton25, LinkButton26, LinkButton27, LinkButton28, LinkButton29, LinkButton30, LinkButton31,
        LinkButton32, LinkButton33, LinkButton34, LinkButton35, LinkButton36, LinkButton37, LinkButton38 As LinkButton

    ''' <summary>The feature of each "Set Permissions" button: LinkButtonN sets Features(N - 1).</summary>
    Private Shared ReadOnly Features As String() = {"Add Folder", "Add Private Password List", "Add Shared Password List", "Administer Bulk Permissions",
        "Expiring Passwords Calendar", "Password List Templates", "Request Access to Password Lists", "Request Access to Passwords", "Toggle All Password Lists Visibility",
        "Password Generator", "Remote Session Launcher", "Self Destruct Message", "Hosts", "Hosts and Account Discovery", "Scripts - Password Reset", "Auditing",
        "Auditing Graphs", "Scheduled Reports", "Security Administrators Manual", "Web API Documentation", "Scripts - Password Validation", "Queued Password Resets",
        "Email Notifications", "Remote Session Credentials", "Resets Menu", "Tools Menu", "Reports Menu", "Preferences Menu", "Help Menu", "Preferences", "User Manual",
        "Guided Tour", "Mobile Client Manual", "Online Help", "Whats New", "Browser Extension Manual", "Remote Session Launcher Help", "Scripts - Account Discovery"}

    Protected Sub Page_Load(sender As Object, e As EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            Passwordstate.Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)
            litHead.Text = Environment.NewLine + Passwordstate.Common.ReturnCSSStyling()
            If Session("Role_SystemSettings") = False And HttpContext.Current.Session("UserID") <> "Passwordstate\EmergencyAccess" Then
                Response.Redirect("/error/nonsecurityadmin.aspx", True)
            End If
            DisableMenusWithNoAccess.SelectedValue = CStr(CBool(Session("DisableMenusWithNoAccess")))
        End If
    End Sub

    ''' <summary>Stores the choice at once as a system setting (the signed-in user's menus follow it straight away).</summary>
    Protected Sub DisableMenusWithNoAccess_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DisableMenusWithNoAccess.SelectedIndexChanged
        Passwordstate.SystemSetting.UpdateSystemSettings(New Dictionary(Of String, Object) From {{"DisableMenusWithNoAccess", CBool(DisableMenusWithNoAccess.SelectedValue)}})
        Session("DisableMenusWithNoAccess") = CBool(DisableMenusWithNoAccess.SelectedValue)
        Passwordstate.Audit.AddAuditing("System Settings Updated", Session("FirstName") & " " & Session("Surname") & " (" & Session("UserID") & ") set menu items without access to be " &
                                        If(CBool(DisableMenusWithNoAccess.SelectedValue), "disabled", "hidden") & ".", 0, 0)
    End Sub

    ''' <summary>Every "Set Permissions" button opens the permissions of its feature.</summary>
    Protected Sub SetPermissions_Click(sender As Object, e As EventArgs) Handles LinkButton1.Click, LinkButton2.Click, LinkButton3.Click, LinkButton4.Click, LinkButton5.Click, LinkButton6.Click, LinkButton7.Click, LinkButton8.Click,
        LinkButton9.Click, LinkButton10.Click, LinkButton11.Click, LinkButton12.Click, LinkButton13.Click, LinkButton14.Click, LinkButton15.Click,
        LinkButton16.Click, LinkButton17.Click, LinkButton18.Click, LinkButton19.Click, LinkButton20.Click, LinkButton21.Click, LinkButton22.Click,
        LinkButton23.Click, LinkButton24.Click, LinkButton25.Click, LinkButton26.Click, LinkButton27.Click, LinkButton28.Click, LinkButton29.Click,
        LinkButton30.Click, LinkButton31.Click, LinkButton32.Click, LinkButton33.Click, LinkButton34.Click, LinkButton35.Click, LinkButton36.Click,
        LinkButton37.Click, LinkButton38.Click
        Response.Redirect("featurepermissions.aspx?Feature=" & HttpUtility.UrlEncode(Features(CInt(CType(sender, LinkButton).ID.Substring(10)) - 1)))
    End Sub

End Class
