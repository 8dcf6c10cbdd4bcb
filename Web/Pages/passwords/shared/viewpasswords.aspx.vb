Imports Telerik.Web.UI

Partial Public Class passwords_Shared_viewpasswords

    Protected WithEvents UserName_Visible, Description_Visible, GenericField1_Visible, GenericField2_Visible, GenericField3_Visible, GenericField4_Visible, GenericField5_Visible, GenericField6_Visible, GenericField7_Visible, GenericField8_Visible, GenericField9_Visible, GenericField10_Visible, AccountType_Visible, URL_Visible, Password_Visible, PasswordStrength_Visible, ExpiryDate_Visible, Notes_Visible, FavoritePasswordList As WebControls.CheckBox
    Protected WithEvents GenericField1_Label, GenericField2_Label, GenericField3_Label, GenericField4_Label, GenericField5_Label, GenericField6_Label, GenericField7_Label, GenericField8_Label, GenericField9_Label, GenericField10_Label, GenericField1FieldType, GenericField2FieldType, GenericField3FieldType, GenericField4FieldType, GenericField5FieldType, GenericField6FieldType, GenericField7FieldType, GenericField8FieldType, GenericField9FieldType, GenericField10FieldType, PasswordAuditingFilter, TheValue, ObjectID, ObjectValue, PasswordID, graphStyle As WebControls.TextBox
    Protected WithEvents PasswordStrengthButton, AddButton, AddButton2, DocumentsButton, DocumentsButton2, PermalinkButton, PermalinkButton2, ClearFilterButton, ClearFilterButton2, RefreshAuditingButton, LinkButton2, ViewGuideButton, ExportButton, ExportPasswordStrengthButton, ExportHistoryButton, ExportPermissionsButton, EnumeratedPermissionsButton, OneTimeAccessButton, GetValueButton As WebControls.LinkButton
    Protected WithEvents outerPageContainer, PasswordListTitle, APIInformation, GridHeaderInformation, ModifyActions, ModifyActions2, GridActions, GridActions2, GridActions3, ListAdminActions, ListAdminActions2, ActionsToolbar, ActionsToolbar2, PopUpMessage As HtmlControls.HtmlGenericControl
    Protected WithEvents PasswordStrengthImage, RecentyActivityImage, LoadingAnimation, PasswordListImage, SharedPrivateImage, ViewGuideImage As WebControls.Image
    Protected WithEvents SearchButton, EraseButton, Img1 As WebControls.ImageButton
    Protected WithEvents PasswordListIDLabel, APIKey, SharedPrivateLabel, PermissionsLabel As WebControls.Label
    Protected WithEvents Head1 As HtmlControls.HtmlHead
    Protected WithEvents form1 As HtmlControls.HtmlForm
    Protected WithEvents ScreenOptionsIcon As HtmlControls.HtmlImage
    Protected WithEvents hiddenPasswordField As HtmlControls.HtmlInputHidden
    Protected WithEvents AddAuditLink As HtmlControls.HtmlAnchor
    Protected WithEvents litHead As WebControls.Literal
    Protected WithEvents RadScriptManager1 As RadScriptManager
    Protected WithEvents RadFilter1 As RadFilter
    Protected WithEvents RadAjaxManager1 As RadAjaxManager
    Protected WithEvents RadComboBox1 As RadTextBox
    Protected WithEvents RadCodeBlock1, RadCodeBlock2, RadCodeBlock4 As RadCodeBlock
    Protected WithEvents MainPanel, PasswordsPanel, ActionsToolbarPanel, ActionsToolbarPanel2, RecentActivityPanel, ChartPanel As RadAjaxPanel
    Protected WithEvents GridActionsComboBox, GridActionsComboBox2, GridActionsComboBox3, ListAdminActionsComboBox, ListAdminActionsComboBox2 As RadComboBox
    Protected WithEvents RadGrid1, RadGrid2 As RadGrid

    ''' <summary>Set by the generated page; Mono's System.Web has no Control.ValidateRequestMode.</summary>
    Public Shadows Property ValidateRequestMode As ValidateRequestMode

    ''' <summary>The columns of a generic field: text, password, URL with launcher, URL link, date.</summary>
    Private Shared ReadOnly GenericColumns As String() = {"", "Password", "URL1", "URL2", "Date"}

    Private ReadOnly Property ListID As String
        Get
            Return "" & Session("PasswordListID")
        End Get
    End Property

    ''' <summary>The text shown in place of a secret.</summary>
    Protected Function MaskPassword(Value As String) As String
        Return If(Value = "", "", "********")
    End Function

    ''' <summary>Weak, Medium or Strong, from a strength score (the grid's PasswordStrength).</summary>
    Protected Function GetPasswordStrengthText(StrengthValue As String) As String
        Return If(Val(StrengthValue) >= 80, "Strong", If(Val(StrengthValue) >= 50, "Medium", "Weak"))
    End Function

    ''' <summary>Weak, Medium or Strong, from the secret itself.</summary>
    Protected Function GetPasswordStrengthText2(Value As String) As String
        Return GetPasswordStrengthText(Passwordstate.Password.PasswordStrength(Value))
    End Function

    Protected Function GetPasswordStrengthImage(StrengthValue As String) As String
        Return "~/images/strength-" & GetPasswordStrengthText(StrengthValue).ToLower() & "-16.png"
    End Function

    Private Sub OpenWindow(URL As String)
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", "top.openMyRadWindow('" & URL & "', 800, 650);", True)
    End Sub

    ''' <summary>
    ''' Opens the Password List (?PasswordListID= or the session's) for a user with rights on it: its header, the actions of the
    ''' user's rights, and its field settings kept in the hidden *_Visible / *_Label / *FieldType boxes, from which the grid's
    ''' columns are shown on every request.
    ''' </summary>
    Protected Sub Page_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Common.QuerySessionStatus(Request.Url.AbsolutePath)
        If Not Page.IsPostBack Then
            If Request.QueryString("PasswordListID") <> "" Then Session("PasswordListID") = Request.QueryString("PasswordListID")
            Dim Permission As String = Passwordstate.Permission.QueryUserPermission(ListID)
            Dim Settings As DataTable = Passwordstate.Password.QueryPasswordListSettings(ListID)
            If Permission = "" OrElse Settings.Rows.Count = 0 Then
                Response.Redirect("/error/recordnotfound.aspx", True)
            End If
            Dim List As DataRow = Settings.Rows(0)
            litHead.Text = Environment.NewLine & Common.ReturnCSSStyling()
            Session("PasswordList") = List("PasswordList")
            Session("Permission") = Permission
            Session("ProvideAccessReason") = List("ProvideAccessReason")
            Session("HidePasswords") = List("HidePasswords")
            Session("ShowGuide") = List("ShowGuide")
            If List("ImageFileName") <> "" Then PasswordListImage.ImageUrl = "~/images/LookupImages/" & List("ImageFileName")
            SharedPrivateLabel.Text = If(List("PrivatePasswordList") = True, "Private Password List", "Shared Password List")
            PermissionsLabel.Text = If(Permission = "A", "Administrator", If(Permission = "M", "Modify", "View")) & " Rights"
            PasswordListIDLabel.Text = ListID
            APIKey.Text = List("APIKey")
            FavoritePasswordList.Checked = PasswordList.QueryFavoritePasswordList(ListID)
            PasswordStrengthButton.OnClientClick = PasswordStrengthButton.OnClientClick.Replace("PasswordStrengthPolicyID=", "PasswordStrengthPolicyID=" & List("PasswordStrengthPolicyID"))
            ModifyActions.Visible = Permission <> "V" AndAlso Session("PassiveNode") = False
            ModifyActions2.Visible = ModifyActions.Visible
            ListAdminActions.Visible = Permission = "A" AndAlso Session("PassiveNode") = False
            ListAdminActions2.Visible = ListAdminActions.Visible
            For Each Field As String In {"UserName", "Description", "AccountType", "URL", "Password", "PasswordStrength", "ExpiryDate", "Notes"}
                CType(FindControl(Field & "_Visible"), WebControls.CheckBox).Checked = List(Field & "_Visible")
            Next
            For N As Integer = 1 To 10
                CType(FindControl("GenericField" & N & "_Visible"), WebControls.CheckBox).Checked = List("GenericField" & N & "_Visible")
                CType(FindControl("GenericField" & N & "_Label"), WebControls.TextBox).Text = List("GenericField" & N & "_Label")
                CType(FindControl("GenericField" & N & "FieldType"), WebControls.TextBox).Text = List("GenericField" & N & "FieldType")
            Next
            GridSetting.LoadGridSettings("Passwords_ViewPasswords", Session("ScreenResolution"), RadGrid1)
            GridSetting.LoadGridSettings("Passwords_RecentActivity", Session("ScreenResolution"), RadGrid2)
        End If
        For Each Field As String In {"UserName", "Description", "AccountType", "Password", "PasswordStrength", "ExpiryDate"}
            RadGrid1.Columns.FindByUniqueName(Field).Visible = CType(FindControl(Field & "_Visible"), WebControls.CheckBox).Checked
        Next
        RadGrid1.Columns.FindByUniqueName("URLColumn").Visible = URL_Visible.Checked
        ' A generic field shows the column of its type: 3 password, 6 date, 7 URL, otherwise text.
        For N As Integer = 1 To 10
            Dim Shown As Boolean = CType(FindControl("GenericField" & N & "_Visible"), WebControls.CheckBox).Checked
            Dim FieldType As String = CType(FindControl("GenericField" & N & "FieldType"), WebControls.TextBox).Text
            Dim Kind As String = If(FieldType = "3", "Password", If(FieldType = "6", "Date", If(FieldType = "7", "URL2", "")))
            For Each Suffix As String In GenericColumns
                Dim Column As GridColumn = RadGrid1.Columns.FindByUniqueName("GenericField" & N & Suffix)
                Column.Visible = Shown AndAlso Suffix = Kind
                Column.HeaderText = CType(FindControl("GenericField" & N & "_Label"), WebControls.TextBox).Text
            Next
        Next
    End Sub

    Protected Sub RadGrid1_NeedDataSource(sender As Object, e As GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource
        RadGrid1.DataSource = Passwordstate.Password.QueryPasswords(ListID, RadComboBox1.Text)
    End Sub

    Protected Sub RadGrid2_NeedDataSource(sender As Object, e As GridNeedDataSourceEventArgs) Handles RadGrid2.NeedDataSource
        RadGrid2.DataSource = Audit.QueryPasswordListAuditing(ListID, PasswordAuditingFilter.Text)
    End Sub

    ''' <summary>Shows a row's check-out, pending reset and unmanaged marks, and the menu items that apply to it.</summary>
    Protected Sub RadGrid1_ItemDataBound(sender As Object, e As GridItemEventArgs) Handles RadGrid1.ItemDataBound
        If Not TypeOf e.Item Is GridDataItem Then Exit Sub
        Dim Keys As System.Web.UI.WebControls.DataKey = e.Item.OwnerTableView.DataKeyValues(e.Item.ItemIndex)
        Dim CheckedOut As Boolean = Keys("CheckOutUserID") <> ""
        e.Item.FindControl("PasswordCheckedOut").Visible = CheckedOut
        e.Item.FindControl("PasswordRequiresCheckOut").Visible = Keys("RequiresCheckOut") = True AndAlso Not CheckedOut
        CType(e.Item.FindControl("CheckedOutToolTip"), RadToolTip).Text = "Checked out by " & Keys("CheckOutUserName")
        e.Item.FindControl("PendingReset").Visible = Keys("QueuedAt") <> ""
        e.Item.FindControl("NoPendingReset").Visible = Keys("QueuedAt") = ""
        e.Item.FindControl("UnmanagedHostDiv").Visible = Keys("Unmanaged") = True
        Dim Menu As RadMenu = e.Item.FindControl("RadMenu1")
        Menu.FindItemByText("Check-In Password").Visible = CheckedOut
        For Each Text As String In {"View Linked Passwords", "Unlink & Delete Password", "Unlink Password"}
            Menu.FindItemByText(Text).Visible = Keys("LinkID").ToString() <> ""
        Next
        If Keys("Permissions") = "V" OrElse Session("PassiveNode") = True Then
            For Each Text As String In {"Check-In Password", "Copy or Move to Different Password List", "Delete", "Expire Password Now", "Unlink & Delete Password", "Unlink Password"}
                Menu.FindItemByText(Text).Enabled = False
            Next
        End If
    End Sub

    ''' <summary>Keeps the selected record in Session for the pages that the row's buttons open.</summary>
    Private Sub SelectPassword(Args As String())
        Session("PasswordID") = Args(0)
        If Args.Length < 6 Then Exit Sub
        Session("Title") = Args(2)
        Session("PasswordList") = Args(3)
        Session("LinkID") = Args(4)
        Session("Permission") = Args(5)
        Session("CopyMoveForViewAccess") = Args(5) = "V"
    End Sub

    Protected Sub RadGrid1_ItemCommand(sender As Object, e As GridCommandEventArgs) Handles RadGrid1.ItemCommand
        Dim Args As String() = ("" & e.CommandArgument).Split("¿"c)
        Select Case e.CommandName
            Case "EditPassword"
                Session("PasswordID") = Args(0)
                Session("Permission") = Args(1)
                OpenWindow("/passwords/shared/editpassword.aspx")
            Case "ViewDocuments"
                SelectPassword(Args)
                Response.Redirect("/passwords/documents/passworddocuments.aspx")
            Case "LinkedPasswords", "ViewPermissions", "Dependencies"
                SelectPassword(Args)
            Case "FilterAuditing"
                FilterAuditing(Args(0))
            Case "RefreshGridsPendingReset"
                RadGrid1.Rebind()
                RadGrid2.Rebind()
        End Select
    End Sub

    Protected Sub RadGrid2_ItemCommand(sender As Object, e As GridCommandEventArgs) Handles RadGrid2.ItemCommand
        Dim Args As String() = ("" & e.CommandArgument).Split("¿"c)
        Session("PasswordID") = Args(0)
        If e.CommandName = "ViewPasswordFromAuditing" Then OpenWindow("/passwords/shared/editpassword.aspx?FromAuditing=true&ViewPassword=true")
    End Sub

    Private Sub FilterAuditing(PasswordID As String)
        PasswordAuditingFilter.Text = PasswordID
        ClearFilterButton.Visible = True
        RadGrid2.CurrentPageIndex = 0
        RadGrid2.Rebind()
    End Sub

    ''' <summary>The row menu's actions on the record (the popups of the other items are opened by client script).</summary>
    Protected Sub RadMenu1_ItemClick(sender As Object, e As RadMenuEventArgs)
        Dim Item As GridDataItem = CType(sender, Control).NamingContainer
        Dim Keys As System.Web.UI.WebControls.DataKey = Item.OwnerTableView.DataKeyValues(Item.ItemIndex)
        Dim PasswordID As String = Keys("PasswordID")
        Session("PasswordID") = PasswordID
        Select Case e.Item.Text
            Case "Check-In Password"
                Passwordstate.Password.CheckInPassword(PasswordID)
            Case "Delete"
                Passwordstate.Password.DeletePassword(PasswordID)
            Case "Expire Password Now"
                Passwordstate.Password.ExpirePassword(PasswordID)
            Case "Unlink Password"
                Passwordstate.Password.UnlinkPassword(PasswordID)
            Case "Unlink & Delete Password"
                Passwordstate.Password.UnlinkPassword(PasswordID)
                Passwordstate.Password.DeletePassword(PasswordID)
            Case "Toggle Favorite Status"
                Passwordstate.Password.ToggleFavoritePassword(PasswordID)
            Case "Filter Recent Activity on this Record"
                FilterAuditing(PasswordID)
                Exit Sub
            Case "View Documents"
                SelectPassword({PasswordID, ListID, Keys("Title"), Keys("PasswordList"), Keys("LinkID"), Keys("Permissions")})
                Response.Redirect("/passwords/documents/passworddocuments.aspx")
            Case Else
                If passwords_shared_default.Dialogs.ContainsKey(e.Item.Text) Then
                    SelectPassword({PasswordID, ListID, Keys("Title"), Keys("PasswordList"), Keys("LinkID"), Keys("Permissions")})
                    OpenWindow(passwords_shared_default.Dialogs(e.Item.Text))
                End If
                Exit Sub
        End Select
        RadGrid1.Rebind()
        RadGrid2.Rebind()
    End Sub

    Protected Sub Search(sender As Object, e As EventArgs) Handles SearchButton.Click, RadComboBox1.TextChanged
        RadGrid1.CurrentPageIndex = 0
        RadGrid1.Rebind()
    End Sub

    Protected Sub EraseButton_Click(sender As Object, e As ImageClickEventArgs) Handles EraseButton.Click
        RadComboBox1.Text = ""
        Search(sender, e)
    End Sub

    Protected Sub ClearFilterButton2_Click(sender As Object, e As EventArgs) Handles ClearFilterButton2.Click
        RadGrid1.MasterTableView.FilterExpression = ""
        RadGrid1.Rebind()
    End Sub

    Protected Sub ClearFilterButton_Click(sender As Object, e As EventArgs) Handles ClearFilterButton.Click
        FilterAuditing("")
    End Sub

    Protected Sub Refresh(sender As Object, e As EventArgs) Handles RefreshAuditingButton.Click, RadAjaxManager1.AjaxRequest
        RadGrid1.Rebind()
        RadGrid2.Rebind()
    End Sub

    Protected Sub FavoritePasswordList_CheckedChanged(sender As Object, e As EventArgs) Handles FavoritePasswordList.CheckedChanged
        PasswordList.UpdateFavoritePasswordList(ListID, FavoritePasswordList.Checked)
    End Sub

    Protected Sub AddButton_Click(sender As Object, e As EventArgs) Handles AddButton.Click, AddButton2.Click
        OpenWindow("/passwords/shared/addpassword.aspx")
    End Sub

    ''' <summary>"Save" stores the grid's page size, a number sets it and stores it (0 = all records).</summary>
    Protected Sub GridActionsComboBox_SelectedIndexChanged(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs) Handles GridActionsComboBox.SelectedIndexChanged, GridActionsComboBox2.SelectedIndexChanged, GridActionsComboBox3.SelectedIndexChanged
        Dim Combo As RadComboBox = sender
        Dim Grid As RadGrid = If(Combo Is GridActionsComboBox3, RadGrid2, RadGrid1)
        Dim Value As String = Combo.SelectedValue
        Combo.SelectedIndex = 0
        If Value = "" Then Exit Sub
        If Value = "Save" Then Value = If(Grid.AllowPaging, Grid.PageSize, 0)
        Grid.AllowPaging = Value <> "0"
        If Grid.AllowPaging Then Grid.PageSize = Value
        GridSetting.SaveGridSettings(If(Grid Is RadGrid2, "Passwords_RecentActivity", "Passwords_ViewPasswords"), Session("ScreenResolution"), Grid, Value)
        Grid.CurrentPageIndex = 0
        Grid.Rebind()
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "runJavaScript", "displayPopupMessage('Grid Settings Successfully Saved.');", True)
    End Sub

    ''' <summary>The list administrator's actions; the pages of the others are opened by client script.</summary>
    Protected Sub ListAdminActionsComboBox_SelectedIndexChanged(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs) Handles ListAdminActionsComboBox.SelectedIndexChanged, ListAdminActionsComboBox2.SelectedIndexChanged
        Dim Combo As RadComboBox = sender
        Dim Value As String = Combo.SelectedValue
        Combo.SelectedIndex = 0
        Select Case Value
            Case "WebAPI"
                APIInformation.Visible = Not APIInformation.Visible
            Case "ConvertShared"
                PasswordList.ConvertToSharedPasswordList(ListID)
                SharedPrivateLabel.Text = "Shared Password List"
            Case "Delete"
                PasswordList.DeletePasswordList(ListID)
                Response.Redirect("/passwords/shared/default.aspx")
            Case "Edit"
                OpenWindow("/passwords/shared/editpasswordlist.aspx")
            Case "BulkPermissions"
                OpenWindow("/passwords/shared/bulkpermissionspasswords.aspx")
            Case "Template"
                OpenWindow("/passwords/templates/add.aspx")
            Case "Export", "ExportHistory", "ExportPasswordStrength", "ExportPermissions", "EnumeratedPermissions"
                Export(Value)
        End Select
    End Sub

    Protected Sub ExportButton_Click(sender As Object, e As EventArgs) Handles ExportButton.Click, ExportHistoryButton.Click, ExportPasswordStrengthButton.Click, ExportPermissionsButton.Click, EnumeratedPermissionsButton.Click
        Export(CType(sender, Control).ID.Replace("Button", ""))
    End Sub

    ''' <summary>Sends a report of the list as a CSV download.</summary>
    Private Sub Export(Report As String)
        Dim Data As DataTable
        Select Case Report
            Case "Export"
                Data = Passwordstate.Password.ExportPasswords(ListID)
            Case "ExportHistory"
                Data = Passwordstate.Password.ExportPasswordHistory(ListID)
            Case "ExportPasswordStrength"
                Data = Passwordstate.Password.PasswordStrengthReport_Admin({ListID, "True"})
            Case "ExportPermissions"
                Data = Passwordstate.Password.ExportPermissionsReport(ListID, True)
            Case Else
                Passwordstate.Password.ExportEnumeratedPasswordsPermissionsReport(ListID)
                Exit Sub
        End Select
        Common.CreateCSVfile(False, Data, "g", Session("PasswordList"), "", "", "", "", "", "", "", "", "", Response.Output, True, {""})
    End Sub

    ''' <summary>Hands the client the secret ObjectID (Password or GenericFieldN) of the record PasswordID, audited as viewed.</summary>
    Protected Sub GetValueButton_Click(sender As Object, e As EventArgs) Handles GetValueButton.Click
        Dim Record As DataTable = Passwordstate.Password.QueryPassword(ListID, PasswordID.Text)
        If Record.Rows.Count = 0 OrElse Not Record.Columns.Contains(ObjectID.Text) Then Exit Sub
        TheValue.Text = Record.Rows(0)(ObjectID.Text)
        Audit.AddAuditing("Password Viewed", Passwordstate.Password.UserText() & " viewed the password record '" & Record.Rows(0)("Title") & "' (" & Session("PasswordList") & ").", ListID, PasswordID.Text)
    End Sub

End Class
