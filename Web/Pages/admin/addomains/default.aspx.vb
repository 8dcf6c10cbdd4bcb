' Code-behind for an admin page that lists Active Directory domains in a Telerik RadGrid. Access,
' authentication-mode panels and passive-node restrictions are set only on the first request. The
' grid gets its rows from ActiveDirectory.QueryADDomains through NeedDataSource, and every Rebind
' call goes back to that handler. Adding and editing redirect to other pages. Toggling the default
' domain and deleting a domain happen here, followed by a rebind. Grid layout is loaded and saved
' through GridSetting under the key "ADDomains" and the session screen resolution.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports System.IO
Imports System.Web
Imports Passwordstate

Public Class admin_addomains_default
    Inherits System.Web.UI.Page


#Region " Page Objects "

#End Region

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Page.IsPostBack = False Then

            Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            litHead.Text = Environment.NewLine + Common.ReturnCSSStyling()

            GridSetting.LoadGridSettings("ADDomains", Session("ScreenResolution"), RadGrid1)

            ' Users need the Role_ADDomains session flag unless their user ID is the
            ' EmergencyAccess account. Redirect with True ends the response, so the setup below
            ' never runs for them.
            If Session("Role_ADDomains") = False And HttpContext.Current.Session("UserID") <> "Passwordstate\EmergencyAccess" Then
                Response.Redirect("/error/nonsecurityadmin.aspx", True)
            End If

            If Session("FormsBasedAuthentication") = "True" Then
                ADAuthentication.Visible = False
                FormsAuthentication.Visible = True
            Else
                ADAuthentication.Visible = True
                FormsAuthentication.Visible = False
            End If

            ' On a passive node, layout actions and adding are disabled, and clearing
            ' OnClientClick also stops the button's client-side script.
            If Session("PassiveNode") = True Then
                GridActionsComboBox.Enabled = False
                AddButton.Enabled = False
                AddButton.OnClientClick = Nothing
                AddButton.CssClass = "stLink_Disabled"
            End If

        End If

    End Sub

    Protected Sub AddButton_Click(sender As Object, e As System.EventArgs) Handles AddButton.Click
        Response.Redirect("add.aspx")
    End Sub

    Protected Sub RadGrid1_ItemCommand(ByVal source As Object, ByVal e As Telerik.Web.UI.GridCommandEventArgs) Handles RadGrid1.ItemCommand

        If e.CommandName = "EditADDomain" Then
            Response.Redirect("edit.aspx?ADDomainID=" & e.CommandArgument)
        End If

    End Sub

    Protected Sub GridActionsComboBox_SelectedIndexChanged(sender As Object, e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles GridActionsComboBox.SelectedIndexChanged
        Dim pageSizeComboBoxVal As String = GridActionsComboBox.SelectedValue

        ' "0" turns paging off, and "Save" keeps the current page size. Any other value becomes
        ' the page size, so "50" sets PageSize to 50. The value saved is then "0", that number, or
        ' the existing size.
        If pageSizeComboBoxVal = "0" Then
            RadGrid1.AllowPaging = False
        Else
            If pageSizeComboBoxVal <> "Save" Then
                RadGrid1.AllowPaging = True
                RadGrid1.PageSize = pageSizeComboBoxVal
            Else
                pageSizeComboBoxVal = RadGrid1.PageSize
            End If
        End If

        GridSetting.SaveGridSettings("ADDomains", Session("ScreenResolution"), RadGrid1, pageSizeComboBoxVal)
        ' Returning to the first page keeps the index valid after the page size changes.
        RadGrid1.CurrentPageIndex = 0
        RadGrid1.Rebind()

        GridActionsComboBox.SelectedValue = "Grid Layout Actions..."

        Dim STB As String

        STB = "displayPopupMessage('Grid Settings Successfully Saved.');"

        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "runJavaScript", STB.ToString, True)
    End Sub

    Protected Sub RadMenu1_ItemClick(sender As Object, e As Telerik.Web.UI.RadMenuEventArgs)
        Dim id As String = e.Item.Value.ToString()
        ' Only the first "¿"-separated segment, the domain ID, is used.
        Dim path() As String = id.Split("¿"c)
        Dim message As String
        Dim MenuItemName As String = e.Item.Text

        Select Case MenuItemName
            Case "Toggle Default Status"
                ActiveDirectory.ToggleDefaultDomain(path(0))
                RadGrid1.Rebind()
            Case "Delete"
                ' Deletion is refused while any password record still references the domain.
                If ActiveDirectory.DomainInUse(path(0)) = True Then
                    RadAjaxManager1.Alert("This Domain cannot be deleted, as it is currently associated with one or more Password records. Please remove these Password records before attempting to delete this domain.")
                Else
                    ActiveDirectory.DeleteADDomain(path(0))
                    RadGrid1.Rebind()

                    message = "displayPopupMessage('Active Directory Domain Successfully Deleted');"

                    ScriptManager.RegisterStartupScript(Me, Me.GetType(), "runJavaScript", message.ToString, True)
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Runs on the first bind and on each Rebind, so every handler above refreshes through this
    ''' query.
    ''' </summary>
    Protected Sub RadGrid1_NeedDataSource(source As Object, e As Telerik.Web.UI.GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource
        RadGrid1.DataSource = ActiveDirectory.QueryADDomains("")
    End Sub


End Class
