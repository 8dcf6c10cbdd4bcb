' Shows the password lists a user can ask for access to in a Telerik grid, and records each
' request in session state for a client-side request screen. Page_Load runs only on the first
' request: it checks the session, loads the saved grid layout and stores two feature-access flags
' in session. ItemDataBound reads those flags and each row's data keys to enable or disable the
' row's request menu. It also packs the row's values into the menu item values. RadMenu1_ItemClick
' splits those values into RA_ session entries and opens the request screen by startup script, and
' a grid action combo changes paging and saves the layout.
Imports System.Web.UI
Imports Telerik.Web.UI
Imports System.Web.UI.WebControls
Imports Passwordstate

Partial Public Class passwords_shared_requestaccess
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            litHead.Text = Environment.NewLine & Common.ReturnCSSStyling()

            GridSetting.LoadGridSettings("PasswordListRequests", Session("ScreenResolution"), RadGrid1)

            ' Stored in session because Page_Load skips postbacks, yet ItemDataBound reads
            ' AllowPasswordListRequests on every bind, postbacks included.
            Session("AllowPasswordRequests") = FeaturePermission.QueryFeaturesAccess("Request Access to Passwords", Session("UserID"))
            Session("AllowPasswordListRequests") = FeaturePermission.QueryFeaturesAccess("Request Access to Password Lists", Session("UserID"))

            ' Passive mode disables only the layout combo here. The request menus are disabled per
            ' row in ItemDataBound.
            If Session("PassiveNode") = True Then GridActionsComboBox.Enabled = False
        End If
    End Sub

    Protected Sub RadGrid1_ItemCommand(ByVal source As Object, ByVal e As Telerik.Web.UI.GridCommandEventArgs) Handles RadGrid1.ItemCommand
        If e.CommandName = "ViewPasswords" Then
            ' The argument must hold at least three ¿-separated fields: list ID, list name and
            ' strength policy ID. With fewer fields the indexing throws.
            Dim arg() As String = e.CommandArgument.ToString.Split("¿"c)

            Session("PasswordListID") = arg(0)
            Session("PasswordList") = arg(1)
            Session("PasswordStrengthPolicyID") = arg(2)
            Response.Redirect("/passwords/shared/requestpasswords.aspx")
        End If
    End Sub

    ''' <summary>
    ''' Joins a folder path and list name with a single backslash. For example, TreePath "\" with
    ''' list "Web" gives "\Web", and TreePath "\IT" gives "\IT\Web".
    ''' </summary>
    Public Shared Function ReturnTreePath(ByVal PasswordList As String, ByVal TreePath As String) As String
        Dim Path As String = ""

        If TreePath = "\" Then
            Path = TreePath & PasswordList
        Else
            Path = TreePath & "\" & PasswordList
        End If

        Return Path
    End Function

    Protected Sub RadMenu1_ItemClick(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadMenuEventArgs)
        ' Splits the value that ItemDataBound packed as ID¿name¿description¿permissions. The
        ' fourth field, the current permission, is not stored.
        Dim arg() As String = e.Item.Value.ToString.Split("¿"c)
        Session("RA_PasswordListID") = arg(0)
        Session("RA_PasswordList") = arg(1)
        Session("RA_Description") = arg(2)
        ' RA_PasswordID "0" and an empty RA_Title are written on every click, so values left over
        ' from an earlier password-level request are replaced.
        Session("RA_PasswordID") = "0"
        Session("RA_Title") = ""
        Session("PasswordList") = arg(1)

        Dim message As String
        Dim message1 As String
        Dim message2 As String

        ' Matches on the item's display text, so these strings must equal those used in
        ' ItemDataBound. Each branch registers the script under the same key "MyJavaScript".
        Select Case e.Item.Text
            Case "Request 'View' Access"
                Session("RA_Permissions") = "V"
                message = "openRequestScreen();"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "MyJavaScript", message.ToString, True)

            Case "Request 'Modify' Access"
                Session("RA_Permissions") = "M"
                message1 = "openRequestScreen();"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "MyJavaScript", message1.ToString, True)

            Case "Request 'Admin' Access"
                Session("RA_Permissions") = "A"
                message2 = "openRequestScreen();"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "MyJavaScript", message2.ToString, True)
        End Select
    End Sub

    Protected Sub RadGrid1_ItemDataBound(ByVal sender As Object, ByVal e As Telerik.Web.UI.GridItemEventArgs) Handles RadGrid1.ItemDataBound
        If TypeOf (e.Item) Is GridDataItem Then
            Dim menu As RadMenu = CType(e.Item.FindControl("RadMenu1"), RadMenu)
            ' Every value comes from the grid's DataKeyValues, so these five fields must be
            ' declared as data keys for the table view.
            Dim PasswordListID As String = CType(e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("PasswordListID").ToString(), String)

            Dim PasswordList As String = CType(e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("PasswordList").ToString(), String)
            Dim Description As String = CType(e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("Description").ToString(), String)

            Dim Permissions As String = CType(e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("Permissions").ToString(), String)
            Dim PropagatePermissions As String = CType(e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)("PropagatePermissions").ToString(), String)

            Dim params As String = PasswordListID & "¿" & PasswordList & "¿" & Description & "¿" & Permissions

            ' This will disable the menu item which is a higher access level than the account currently has
            menu.FindItemByText("Request 'View' Access").Value = params
            menu.FindItemByText("Request 'Modify' Access").Value = params
            menu.FindItemByText("Request 'Admin' Access").Value = params

            ' Only the item equal to the current level is disabled. For example, Permissions "M"
            ' leaves both View and Admin enabled.
            If Permissions = "V" Then menu.FindItemByText("Request 'View' Access").Enabled = False
            If Permissions = "M" Then menu.FindItemByText("Request 'Modify' Access").Enabled = False
            If Permissions = "A" Then menu.FindItemByText("Request 'Admin' Access").Enabled = False


            ' The following code is to either show the ... or the actual name of the password list
            Dim lnk As LinkButton
            Dim lbl As Label

            lnk = CType(e.Item.FindControl("LinkButton1"), LinkButton)
            lbl = CType(e.Item.FindControl("PasswordList_Label"), Label)

            ' Any existing permission shows the plain label. An empty or other value shows the
            ' link button instead.
            If Permissions = "V" Or Permissions = "M" Or Permissions = "A" Then
                lnk.Visible = False
                lbl.Visible = True
            Else
                lnk.Visible = True
                lbl.Visible = False
            End If


            ' The following code will display an icon if the request for the account will expire automatically at some point in the future
            If TypeOf (e.Item) Is GridDataItem Then
                Dim dataItem As GridDataItem = TryCast(e.Item, GridDataItem)
                Dim AccessExpiresAtImage As Image = DirectCast(dataItem("AccessExpiresAt").FindControl("ExpiresAtImage"), Image)
                ' An empty expiry leaves the image's tooltip unset. Otherwise the user's culture
                ' is used when set, with the session's general culture as the fallback.
                If dataItem.GetDataKeyValue("AccessExpiresAt").ToString() <> "" Then
                    If Session("UserCultureInfo").ToString <> "" Then
                        Dim dateInfo As System.Globalization.DateTimeFormatInfo = New System.Globalization.CultureInfo(Session("UserCultureInfo").ToString(), False).DateTimeFormat
                        ' Builds a format such as "{0:M/d/yyyy h:mm tt}" from the culture's short
                        ' date and time patterns. For en-US, that gives a tooltip like "Access
                        ' will expire at 3/5/2024 2:30 PM".
                        AccessExpiresAtImage.ToolTip = "Access will expire at " + String.Format("{0:" & dateInfo.ShortDatePattern + " " + dateInfo.ShortTimePattern + "}", CDate(dataItem.GetDataKeyValue("AccessExpiresAt")))
                    Else
                        Dim dateInfo As System.Globalization.DateTimeFormatInfo = New System.Globalization.CultureInfo(Session("CultureInfo").ToString(), False).DateTimeFormat
                        AccessExpiresAtImage.ToolTip = "Access will expire at " + String.Format("{0:" & dateInfo.ShortDatePattern + " " + dateInfo.ShortTimePattern + "}", CDate(dataItem.GetDataKeyValue("AccessExpiresAt")))
                    End If
                End If
            End If

            ' Runs after the permission checks above and overrides them. The link is hidden again
            ' and all three items are disabled, each with an explanatory tooltip.
            If PropagatePermissions = "True" Then
                Dim PermissionsImage As Image
                PermissionsImage = CType(e.Item.FindControl("PermissionsImage"), Image)
                PermissionsImage.Visible = True

                lnk.Visible = False
                lbl.Visible = True

                menu.FindItemByText("Request 'View' Access").Enabled = False
                CType(menu.FindItemByText("Request 'View' Access"), WebControls.WebControl).ToolTip = "This Password List is inheriting permissions from a top level Folder, preventing you from requesting access to it."

                menu.FindItemByText("Request 'Modify' Access").Enabled = False
                CType(menu.FindItemByText("Request 'Modify' Access"), WebControls.WebControl).ToolTip = "This Password List is inheriting permissions from a top level Folder, preventing you from requesting access to it."

                menu.FindItemByText("Request 'Admin' Access").Enabled = False
                CType(menu.FindItemByText("Request 'Admin' Access"), WebControls.WebControl).ToolTip = "This Password List is inheriting permissions from a top level Folder, preventing you from requesting access to it."
            End If

            ' This is the final step, so passive mode or a missing feature permission disables
            ' every request item regardless of the earlier settings.
            If (Session("PassiveNode") = True) Or (Session("AllowPasswordListRequests") = False) Then
                menu.FindItemByText("Request 'View' Access").Enabled = False
                menu.FindItemByText("Request 'Modify' Access").Enabled = False
                menu.FindItemByText("Request 'Admin' Access").Enabled = False
            End If
        End If
    End Sub

    Protected Sub RadGrid1_NeedDataSource(ByVal source As Object, ByVal e As Telerik.Web.UI.GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource
        ' If you need to turn on filtering, refer here: http://www.telerik.com/help/aspnet-ajax/grdfilteringserverside.html
        RadGrid1.DataSource = PasswordList.QueryPasswordLists_RequestAccess()
    End Sub

    Private Sub RadGrid1_Init(sender As Object, e As EventArgs) Handles RadGrid1.Init
        ' Keeps only the eleven filter options named below and removes all others from the grid's
        ' filter menu.
        Dim menu As GridFilterMenu = RadGrid1.FilterMenu

        Dim i As Integer = 0
        While i < menu.Items.Count
            If menu.Items(i).Text = "NoFilter" Or menu.Items(i).Text = "Contains" Or menu.Items(i).Text = "DoesNotContain" Or menu.Items(i).Text = "StartsWith" Or menu.Items(i).Text = "EndsWith" Or menu.Items(i).Text = "EqualTo" Or menu.Items(i).Text = "NotEqualTo" Or menu.Items(i).Text = "GreaterThan" Or menu.Items(i).Text = "LessThan" Or menu.Items(i).Text = "GreaterThanOrEqualTo" Or menu.Items(i).Text = "LessThanOrEqualTo" Then
                ' The index advances only when an item is kept, because RemoveAt shifts the later
                ' items down into the current slot.
                i = i + 1
            Else
                menu.Items.RemoveAt(i)
            End If
        End While
    End Sub

    Protected Sub GridActionsComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles GridActionsComboBox.SelectedIndexChanged
        Dim GridAction As String = GridActionsComboBox.SelectedValue

        ' "0" turns paging off, and "Save" keeps the current paging. Any other value must be
        ' numeric; CInt throws on anything else.
        If GridAction = "0" Then
            RadGrid1.AllowPaging = False
        ElseIf GridAction = "Save" Then
            ' The Integer page size is converted to a string here and back by CInt below. The
            ' current size is therefore what gets saved.
            GridAction = RadGrid1.PageSize
        Else
            RadGrid1.AllowPaging = True
            RadGrid1.PageSize = CInt(GridAction)
        End If

        GridSetting.SaveGridSettings("PasswordListRequests", Session("ScreenResolution"), RadGrid1, CInt(GridAction))

        ' Resetting to the first page before Rebind keeps the index in range when the page size
        ' grows or paging is turned off.
        RadGrid1.CurrentPageIndex = 0
        RadGrid1.Rebind()
        ' Puts the combo back to its prompt text so the same action can be chosen again and still
        ' raise SelectedIndexChanged.
        GridActionsComboBox.SelectedValue = "Grid Layout Actions..."

        Dim message As String
        message = "displayPopupMessage('Grid Settings Successfully Saved.');"
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "runJavaScript", message.ToString, True)
    End Sub
End Class
