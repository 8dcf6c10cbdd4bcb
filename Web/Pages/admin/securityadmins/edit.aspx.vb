' Lets a security administrator view and change the fifteen role flags of one
' security-administrator record, whose record id, type, id and name come from session values set
' elsewhere. On first load the page checks the session, applies styling, and turns away users
' without the security-administrator role other than the emergency-access account. It then ticks
' the role checkboxes from the stored record. Saving is disabled when the record belongs to the
' current user, either directly or through group membership, or when the node is passive. Save
' writes the checkbox states back by index and returns to the list, while Cancel returns without
' writing anything.
Imports System.Web
Imports Passwordstate

Public Class admin_securityadmins_edit
    Inherits System.Web.UI.Page

    Protected WithEvents litHead As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents RadCodeBlock2 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents OwnRecordLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label5 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents UserSGLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Label2 As Global.System.Web.UI.WebControls.Label
    Protected WithEvents RolesListBox As Global.Telerik.Web.UI.RadListBox
    Protected WithEvents SaveButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents CancelButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents MainPanel As Global.Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents UserID As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents FirstName As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents Surname As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    ''' <summary>
    ''' All setup runs only on the first request, so on postback the checkbox states the user
    ''' changed are kept rather than reloaded.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Not Page.IsPostBack Then

            Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            litHead.Text = Environment.NewLine & Common.ReturnCSSStyling()

            ' Both conditions are evaluated because And does not short-circuit, and passing True
            ' to the redirect ends the response so no fields are filled for a refused user.
            If Session("Role_SecurityAdministrators") = False And HttpContext.Current.Session("UserID") <> "Passwordstate\EmergencyAccess" Then
                Response.Redirect("/error/nonsecurityadmin.aspx", True)
            End If

            PopulateFields()

            ' Only the SecurityGroup branch assigns this, so in the user branch it stays False and
            ' only the direct id match decides.
            Dim AccessAllowed = False

            If Session("UserSGType") = "SecurityGroup" Then

                AccessAllowed = SecurityGroup.QueryIfUserExistsInSecurityGroupsMembership(Session("UserSGID"), Session("UserID"))

                If AccessAllowed = True Then
                    OwnRecordLabel.Visible = True
                    SaveButton.Enabled = False
                    SaveButton.OnClientClick = vbNullString
                    SaveButton.CssClass = "stLink2_Disabled"
                End If

            Else
                If Session("UserID") = Session("UserSGID") Or AccessAllowed = True Then

                    OwnRecordLabel.Visible = True
                    SaveButton.Enabled = False
                    SaveButton.OnClientClick = vbNullString
                    SaveButton.CssClass = "stLink2_Disabled"

                End If

            End If


            ' Checked after the own-record test, so a passive node disables saving regardless of
            ' whose record is shown.
            If Session("PassiveNode") = True Then
                SaveButton.Enabled = False
                SaveButton.OnClientClick = vbNullString
                SaveButton.CssClass = "stLink2_Disabled"
            End If

        End If

    End Sub

    Protected Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click

        Response.Redirect("default.aspx")

    End Sub

    ''' <summary>
    ''' Reads the record named by the SecurityAdminID session value and maps each role column onto a
    ''' fixed list box position.
    ''' </summary>
    Public Sub PopulateFields()

        Dim dt As DataTable
        Dim LookupFailed As String = ""

        dt = New DataTable
        dt = SecurityAdmin.QuerySecurityAdmins(Session("SecurityAdminID"), "")

        ' The redirect passes False, so the response is not ended here: dt is still disposed and
        ' Page_Load carries on after this call.
        If dt.Rows.Count = 0 Then
            HttpContext.Current.Session("FunctionCall") = "Page = " & Page.Request.Url.AbsolutePath & ", Method = " & System.Reflection.MethodBase.GetCurrentMethod.Name.ToString
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else

            ' With more than one row, each row overwrites the label and checkboxes, so the last
            ' row decides what is shown.
            For Each dr As DataRow In dt.Rows

                ' The item positions used below must match the order of the items in the list box
                ' markup and the argument order in SaveButton_Click, or roles would be shown or
                ' saved under the wrong names.
                UserSGLabel.Text = dr("UserSecurityGroup").ToString

                ' Now bind the security role assigned to the select user/security group
                RolesListBox.Items(0).Checked = dr("Role_ADDomains")
                RolesListBox.Items(1).Checked = dr("Role_Auditing")
                RolesListBox.Items(2).Checked = dr("Role_BadPasswords")
                RolesListBox.Items(3).Checked = dr("Role_EmailTemplates")
                RolesListBox.Items(4).Checked = dr("Role_EmergencyAccess")
                RolesListBox.Items(5).Checked = dr("Role_ExportPasswords")
                RolesListBox.Items(6).Checked = dr("Role_Licensing")
                RolesListBox.Items(7).Checked = dr("Role_PasswordGenerator")
                RolesListBox.Items(8).Checked = dr("Role_PasswordLists")
                RolesListBox.Items(9).Checked = dr("Role_PasswordStrengthPolicy")
                RolesListBox.Items(10).Checked = dr("Role_Reporting")
                RolesListBox.Items(11).Checked = dr("Role_SecurityAdministrators")
                RolesListBox.Items(12).Checked = dr("Role_SecurityGroups")
                RolesListBox.Items(13).Checked = dr("Role_SystemSettings")
                RolesListBox.Items(14).Checked = dr("Role_UserAccounts")

            Next

        End If

        dt.Dispose()

    End Sub

    ''' <summary>
    ''' The record and its user or group identity are taken from session rather than from the form,
    ''' so only the role flags come from the user's input.
    ''' </summary>
    Protected Sub SaveButton_Click(sender As Object, e As System.EventArgs) Handles SaveButton.Click

        ' The fifteen flags are passed by position 0 to 14, in the same column order that
        ' PopulateFields reads them.
        SecurityAdmin.UpdateSecurityAdministratorRole(Session("SecurityAdminID"), Session("UserSGType"), Session("UserSGID"), Session("UserOrSecurityGroupName"), RolesListBox.Items(0).Checked, RolesListBox.Items(1).Checked, RolesListBox.Items(2).Checked, RolesListBox.Items(3).Checked, RolesListBox.Items(4).Checked, RolesListBox.Items(5).Checked, RolesListBox.Items(6).Checked, RolesListBox.Items(7).Checked, RolesListBox.Items(8).Checked, RolesListBox.Items(9).Checked, RolesListBox.Items(10).Checked, RolesListBox.Items(11).Checked, RolesListBox.Items(12).Checked, RolesListBox.Items(13).Checked, RolesListBox.Items(14).Checked)

        Response.Redirect("default.aspx")

    End Sub

End Class
