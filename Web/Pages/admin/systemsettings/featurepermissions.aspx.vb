Imports System.Web.UI.WebControls

''' <summary>
''' The permissions of one menu feature (?Feature=, opened by the Menu Access screen's "Set Permissions"): all users, or the
''' selected users and security groups.
''' </summary>
Public Class admin_systemsettings_featurepermissions
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected WithEvents litHead As Literal
    Protected WithEvents FeatureName As Label
    Protected WithEvents AccessOption As RadioButtonList
    Protected WithEvents UsersAndGroups As CheckBoxList
    Protected WithEvents SaveButton, CancelButton As LinkButton

    Protected Sub Page_Load(sender As Object, e As EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            Passwordstate.Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)
            litHead.Text = Environment.NewLine + Passwordstate.Common.ReturnCSSStyling()
            If Session("Role_SystemSettings") = False And HttpContext.Current.Session("UserID") <> "Passwordstate\EmergencyAccess" Then
                Response.Redirect("/error/nonsecurityadmin.aspx", True)
            End If
            FeatureName.Text = HttpUtility.HtmlEncode(Request.QueryString("Feature"))
            For Each Row As DataRow In Passwordstate.SecurityGroup.QueryUsersAndSecurityGroups().Rows
                UsersAndGroups.Items.Add(New ListItem(Row("Name"), Row("UserSGType") & "¿" & Row("UserSGID")))
            Next
            Dim Permissions As DataTable = Passwordstate.FeaturePermission.QueryFeaturePermissions(Request.QueryString("Feature"))
            AccessOption.SelectedValue = If(Permissions.Select("UserSGType = 'All Users'").Length > 0 OrElse Permissions.Rows.Count = 0, "All Users", "Selected")
            For Each Row As DataRow In Permissions.Rows
                Dim Item As ListItem = UsersAndGroups.Items.FindByValue(Row("UserSGType") & "¿" & Row("UserSGID"))
                If Item IsNot Nothing Then Item.Selected = True
            Next
        End If
    End Sub

    Protected Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        Dim Feature As String = Request.QueryString("Feature")
        Passwordstate.FeaturePermission.UpdateFeaturePermissions(Feature, AccessOption.SelectedValue = "All Users",
                                                                 UsersAndGroups.Items.Cast(Of ListItem)().Where(Function(i) i.Selected).Select(Function(i) i.Value))
        Passwordstate.Audit.AddAuditing("System Settings Updated", Session("FirstName") & " " & Session("Surname") & " (" & Session("UserID") & ") updated the permissions of the menu feature '" & Feature & "'.", 0, 0)
        Response.Redirect("menuaccess.aspx")
    End Sub

    Protected Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click
        Response.Redirect("menuaccess.aspx")
    End Sub

End Class
