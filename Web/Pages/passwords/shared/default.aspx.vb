Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

''' <summary>
''' Passwords home (part 014), the dashboard of a folder or of all passwords: the code-behind of the generated class
''' ASP.passwords_shared_default_aspx (default.aspx.PageBaseClass.vb is its empty start, default.aspx.SearchHostsGridField.vb and default.aspx.HeadControlFields.vb hold three of its fields).
''' </summary>
Partial Public Class passwords_shared_default
    Implements System.Web.SessionState.IRequiresSessionState

    Protected WithEvents Head1 As HtmlHead
    Protected WithEvents form1 As HtmlForm
    Protected WithEvents outerPageContainer, SearchResults_Div, RecentPasswords_Div, Favorites_Div, SearchHosts_Div, RecentHosts_Div, FavoritePasswordLists_Div, Statistics_Div, PopUpMessage As HtmlGenericControl
    Protected WithEvents RadDockColumn1, RadDockColumn2 As HtmlTableCell
    Protected WithEvents ScreenOptionsIcon, FolderOptionsIcon, ViewGuideImage As HtmlImage
    Protected WithEvents hiddenPasswordField As HtmlInputHidden
    Protected WithEvents AddAuditLink As HtmlAnchor
    Protected WithEvents TitleLabel, StatisticsLabel As Label
    Protected WithEvents ScreenOptionsButton, FolderOptionsButton, GuideButton, GetValueButton, OneTimeAccessButton, RefreshChartButton As LinkButton
    Protected WithEvents SearchButton, EraseButton, Img1, SearchButton2, EraseButton2 As ImageButton
    Protected WithEvents LoadingAnimation, LoadingAnimation2, Image1, Image2, Image3, Image4, Image7 As Image
    Protected WithEvents graphType, graphStacked, graphStyle, TheValue, ObjectID, ObjectValue, PasswordID As TextBox
    Protected WithEvents RadScriptManager1 As RadScriptManager
    Protected WithEvents RadFilter1 As RadFilter
    Protected WithEvents RadAjaxManager1 As RadAjaxManager
    Protected WithEvents MainPanel, PasswordsPanel, RecentPasswordsPanel, FavoritesPanel, SearchHostsPanel, RecentHostsPanel, FavoritePasswordListsPanel, ChartPanel As RadAjaxPanel
    Protected WithEvents RadCodeBlock4 As RadCodeBlock
    Protected WithEvents RadDockLayout1 As RadDockLayout
    Protected WithEvents Zone1, Zone2, Zone3, Zone4, Zone5, Zone6 As RadDockZone
    Protected WithEvents SearchPasswordsDock, RecentPasswordsDock, FavoritePasswordsDock, SearchHostsDock, RecentHostsDock, FavoritePasswordListsDock As RadDock
    Protected WithEvents RadComboBox1, SearchHostsTextbox As RadTextBox
    Protected WithEvents SearchPasswordsGrid, RecentPasswordsGrid, FavoritePasswordsGrid, RecentHostsGrid, FavoritePasswordListsGrid As RadGrid

    ''' <summary>The dialogs of the password rows' menu items that are pages of this site; each brings the session back to the folder on close.</summary>
    Friend Shared ReadOnly Dialogs As New Dictionary(Of String, String) From {
        {"Copy or Move to Different Password List", "/passwords/shared/copymove.aspx"}, {"View Documents", "/passwords/documents/passworddocuments.aspx"},
        {"Send Self Destruct Message", "/selfdestructcreate/createmessage.aspx?For=PasswordRecord"},
        {"Remote Session Launcher with these Credentials", "/remotesessionlauncher/manuallaunchwithcredentials.aspx"}}

    Protected Sub Page_Load(sender As Object, e As EventArgs) Handles Me.Load
        Common.QuerySessionStatus(Request.Url.AbsolutePath)
        If Not Page.IsPostBack Then
            litHead.Text = Environment.NewLine & Common.ReturnCSSStyling()
            LoadingAnimation.Style("display") = "none"
            ' The home of the session's folder, else of all passwords; the dialogs opened from here bring the session back to it.
            Dim Folder As DataRow() = PasswordList.QueryNavigationTree().Select("IsFolder = True AND PasswordListID = " & Val("" & Session("PasswordListID")))
            Session("PasswordFolderID") = If(Folder.Length = 1, Folder(0)("PasswordListID"), 0)
            Session("PasswordListID") = Session("PasswordFolderID")
            TitleLabel.Text = If(Folder.Length = 1, Folder(0)("PasswordList"), "Passwords Home")
        End If
    End Sub

    ' ---------------- Helpers of the grids' data binding ----------------

    Protected Function MaskPassword(Password As String) As String
        Return If(Password = "", "", "********")
    End Function

    ''' <summary>Weak, Medium or Strong, from the password's strength score.</summary>
    Protected Function GetPasswordStrengthText2(Password As String) As String
        Dim Score As Integer = Passwordstate.Password.PasswordStrength(Password)
        Return If(Score >= 80, "Strong", If(Score >= 50, "Medium", "Weak"))
    End Function

    ''' <summary>The strength meter image of a password: its strength, and weak when it falls short of the list's password strength policy.</summary>
    Protected Function GetPasswordStrengthImage(Password As String, MinimumLowerCaseCharacters As String, MinimumNumericCharacters As String, MinimumSymbolCharacters As String,
                                                MinimumUpperCaseCharacters As String, PreferredPasswordLength As String, RequiresUpperAndLowerCase As String, CalculationWeightings As String) As String
        Password = "" & Password
        Dim Count = Function(Test As Func(Of Char, Boolean)) Password.Count(Test)
        Dim MeetsPolicy As Boolean = Count(AddressOf Char.IsLower) >= Val(MinimumLowerCaseCharacters) AndAlso Count(AddressOf Char.IsDigit) >= Val(MinimumNumericCharacters) AndAlso
            Count(Function(c) Not Char.IsLetterOrDigit(c)) >= Val(MinimumSymbolCharacters) AndAlso Count(AddressOf Char.IsUpper) >= Val(MinimumUpperCaseCharacters) AndAlso
            Password.Length >= Val(PreferredPasswordLength) AndAlso (RequiresUpperAndLowerCase <> "True" OrElse (Count(AddressOf Char.IsLower) > 0 AndAlso Count(AddressOf Char.IsUpper) > 0))
        Return "~/images/strength-" & If(MeetsPolicy, GetPasswordStrengthText2(Password), "Weak").ToLower() & "-16.png"
    End Function

    ''' <summary>The path of a password list in the tree, its folders' path and its name ("\IT\Web").</summary>
    Protected Function ReturnFullTreePath(TreePath As String, PasswordList As String) As String
        Return If(("" & TreePath).EndsWith("\"), TreePath, TreePath & "\") & PasswordList
    End Function

    ' ---------------- Password search ----------------

    Protected Sub SearchPasswords(sender As Object, e As EventArgs) Handles SearchButton.Click, RadComboBox1.TextChanged
        SearchPasswordsGrid.CurrentPageIndex = 0
        SearchPasswordsGrid.Rebind()
    End Sub

    Protected Sub EraseButton_Click(sender As Object, e As ImageClickEventArgs) Handles EraseButton.Click
        RadComboBox1.Text = ""
        SearchPasswords(sender, e)
    End Sub

    ' ---------------- The grids ----------------

    Protected Sub SearchPasswordsGrid_NeedDataSource(sender As Object, e As GridNeedDataSourceEventArgs) Handles SearchPasswordsGrid.NeedDataSource
        SearchPasswordsGrid.DataSource = Password.SearchPasswords(RadComboBox1.Text, Session("PasswordFolderID"))
    End Sub

    Protected Sub RecentPasswordsGrid_NeedDataSource(sender As Object, e As GridNeedDataSourceEventArgs) Handles RecentPasswordsGrid.NeedDataSource
        RecentPasswordsGrid.DataSource = Password.QueryRecentPasswords()
    End Sub

    Protected Sub FavoritePasswordsGrid_NeedDataSource(sender As Object, e As GridNeedDataSourceEventArgs) Handles FavoritePasswordsGrid.NeedDataSource
        FavoritePasswordsGrid.DataSource = Password.QueryFavoritePasswords()
    End Sub

    Protected Sub FavoritePasswordListsGrid_NeedDataSource(sender As Object, e As GridNeedDataSourceEventArgs) Handles FavoritePasswordListsGrid.NeedDataSource
        FavoritePasswordListsGrid.DataSource = PasswordList.QueryFavoritePasswordLists()
    End Sub

    Private Sub RebindPasswordGrids()
        SearchPasswordsGrid.Rebind()
        RecentPasswordsGrid.Rebind()
        FavoritePasswordsGrid.Rebind()
    End Sub

    ''' <summary>The dialogs opened from here refresh the home's grids through an ajax request.</summary>
    Protected Sub RadAjaxManager1_AjaxRequest(sender As Object, e As AjaxRequestEventArgs) Handles RadAjaxManager1.AjaxRequest
        RebindPasswordGrids()
        FavoritePasswordListsGrid.Rebind()
    End Sub

    ''' <summary>A password row: its checked-out marks, notes, and the menu items that its link and the user's right allow.</summary>
    Protected Sub PasswordGrid_ItemDataBound(sender As Object, e As GridItemEventArgs) Handles SearchPasswordsGrid.ItemDataBound, RecentPasswordsGrid.ItemDataBound, FavoritePasswordsGrid.ItemDataBound
        If Not TypeOf e.Item Is GridDataItem Then Exit Sub
        Dim Row As DataRowView = e.Item.DataItem
        Dim CheckedOut As Boolean = Row("CheckOutUserID") <> ""
        e.Item.FindControl("PasswordCheckedOut").Visible = CheckedOut
        e.Item.FindControl("PasswordRequiresCheckOut").Visible = Row("RequiresCheckOut") = True AndAlso Not CheckedOut
        CType(e.Item.FindControl("CheckedOutToolTip"), RadToolTip).Text = HttpUtility.HtmlEncode("Checked out by " & Row("CheckOutUserName") & " until " & Row("CheckInAt"))
        CType(e.Item.FindControl("RadToolTip1"), RadToolTip).Text = HttpUtility.HtmlEncode(Row("Notes"))
        Dim Menu As RadMenu = e.Item.FindControl(CType(sender, RadGrid).ID.Replace("Grid", "RadMenu"))
        Menu.FindItemByText("Check-In Password").Visible = CheckedOut
        For Each Text As String In {"View Linked Passwords", "Unlink & Delete Password", "Unlink Password"}
            Menu.FindItemByText(Text).Visible = Row("LinkID").ToString() <> ""
        Next
        If Row("Permissions") = "V" Then
            For Each Text As String In {"Check-In Password", "Delete", "Expire Password Now", "Unlink & Delete Password", "Unlink Password"}
                Menu.FindItemByText(Text).Enabled = False
            Next
        End If
    End Sub

    ''' <summary>Keeps a password row in Session for the dialog that is opened for it.</summary>
    Private Sub SelectPassword(PasswordID As Object, PasswordListID As Object, Title As Object, PasswordList As Object, LinkID As Object, Permissions As Object)
        Session("PasswordID") = PasswordID
        Session("PasswordListID") = PasswordListID
        Session("Title") = Title
        Session("PasswordList") = PasswordList
        Session("LinkID") = LinkID
        Session("Permission") = Permissions
        Session("CopyMoveForViewAccess") = Permissions = "V"
    End Sub

    Private Sub OpenWindow(URL As String)
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", "top.openMyRadWindow('" & URL & If(URL.Contains("?"), "&", "?") & "NavFrom=PasswordsHome', 800, 650);", True)
    End Sub

    ''' <summary>Opens the password list (its passwords' page) in place of the home.</summary>
    Private Sub OpenPasswordList(PasswordListID As String)
        Session("PasswordListID") = PasswordListID
        Response.Redirect("/passwords/shared/viewpasswords.aspx")
    End Sub

    Protected Sub PasswordGrid_ItemCommand(sender As Object, e As GridCommandEventArgs) Handles SearchPasswordsGrid.ItemCommand, RecentPasswordsGrid.ItemCommand, FavoritePasswordsGrid.ItemCommand
        Dim Args As String() = ("" & e.CommandArgument).Split("¿"c)
        Select Case e.CommandName
            Case "EditPassword"
                SelectPassword(Args(0), Args(1), "", Args(2), "", Args(3))
                OpenWindow("/passwords/shared/editpassword.aspx")
            Case "NavViaTreePath"
                OpenPasswordList(Args(1))
            Case "ViewDocuments"
                SelectPassword(Args(0), Args(1), Args(2), Args(3), Args(4), Args(5))
                OpenWindow(Dialogs("View Documents"))
        End Select
    End Sub

    ''' <summary>The row menu's actions on the password record; the items that are dialogs of this site open them for the record.</summary>
    Private Sub PasswordMenu_ItemClick(sender As Object, e As RadMenuEventArgs)
        Dim Item As GridDataItem = CType(sender, Control).NamingContainer
        Dim Keys As DataKey = Item.OwnerTableView.DataKeyValues(Item.ItemIndex)
        Dim ID As String = Keys("PasswordID")
        Select Case e.Item.Text
            Case "Check-In Password"
                Password.CheckInPassword(ID)
            Case "Delete"
                Password.DeletePassword(ID)
            Case "Expire Password Now"
                Password.ExpirePassword(ID)
            Case "Unlink Password"
                Password.UnlinkPassword(ID)
            Case "Unlink & Delete Password"
                Password.UnlinkPassword(ID)
                Password.DeletePassword(ID)
            Case "Toggle Favorite Status"
                Password.ToggleFavoritePassword(ID)
            Case Else
                If Dialogs.ContainsKey(e.Item.Text) Then
                    SelectPassword(ID, Keys("PasswordListID"), Keys("Title"), Keys("PasswordList"), Keys("LinkID"), Keys("Permissions"))
                    OpenWindow(Dialogs(e.Item.Text))
                End If
                Exit Sub
        End Select
        RebindPasswordGrids()
    End Sub

    Protected Sub SearchPasswordsRadMenu_ItemClick(sender As Object, e As RadMenuEventArgs)
        PasswordMenu_ItemClick(sender, e)
    End Sub

    Protected Sub RecentPasswordsRadMenu_ItemClick(sender As Object, e As RadMenuEventArgs)
        PasswordMenu_ItemClick(sender, e)
    End Sub

    Protected Sub FavoritePasswordsRadMenu_ItemClick(sender As Object, e As RadMenuEventArgs)
        PasswordMenu_ItemClick(sender, e)
    End Sub

    ' ---------------- Hosts ----------------

    Protected Sub SearchHosts(sender As Object, e As EventArgs) Handles SearchButton2.Click, SearchHostsTextbox.TextChanged
        SearchHostsGrid.CurrentPageIndex = 0
        SearchHostsGrid.Rebind()
    End Sub

    Protected Sub EraseButton2_Click(sender As Object, e As ImageClickEventArgs) Handles EraseButton2.Click
        SearchHostsTextbox.Text = ""
        SearchHosts(sender, e)
    End Sub

    Protected Sub SearchHostsGrid_NeedDataSource(sender As Object, e As GridNeedDataSourceEventArgs) Handles SearchHostsGrid.NeedDataSource
        SearchHostsGrid.DataSource = Host.SearchHosts(SearchHostsTextbox.Text)
    End Sub

    Protected Sub RecentHostsGrid_NeedDataSource(sender As Object, e As GridNeedDataSourceEventArgs) Handles RecentHostsGrid.NeedDataSource
        RecentHostsGrid.DataSource = Host.QueryRecentHosts()
    End Sub

    ''' <summary>The launch of a host with manually entered credentials goes through a page that this site does not hold: nothing to open.</summary>
    Protected Sub SearchHostsRadMenu_ItemClick(sender As Object, e As RadMenuEventArgs)
    End Sub

    Protected Sub RecentHostsRadMenu_ItemClick(sender As Object, e As RadMenuEventArgs)
    End Sub

    Protected Sub FavoritePasswordListsGrid_ItemCommand(sender As Object, e As GridCommandEventArgs) Handles FavoritePasswordListsGrid.ItemCommand
        If e.CommandName = "NavFavoritePasswordList" Then OpenPasswordList(("" & e.CommandArgument).Split("¿"c)(0))
    End Sub

    ''' <summary>"Toggle Favorite Status" of a favourite list takes it off the favourites.</summary>
    Protected Sub FavoritePasswordListsMenu_ItemClick(sender As Object, e As RadMenuEventArgs)
        Dim Item As GridDataItem = CType(sender, Control).NamingContainer
        PasswordList.UpdateFavoritePasswordList(Item.OwnerTableView.DataKeyValues(Item.ItemIndex)("PasswordListID"), False)
        FavoritePasswordListsGrid.Rebind()
    End Sub

    ''' <summary>Hands the client the secret ObjectID (Password or GenericFieldN) of the record PasswordID, in a list the user has rights on,
    ''' audited as viewed, as the list's page does.</summary>
    Protected Sub GetValueButton_Click(sender As Object, e As EventArgs) Handles GetValueButton.Click
        Dim ListID As String = "" & Database.Scalar("SELECT PasswordListID FROM [Passwords] WHERE PasswordID = ?", Val(PasswordID.Text))
        If Permission.QueryUserPermission(ListID) = "" Then Exit Sub
        Dim Record As DataTable = Password.QueryPassword(ListID, PasswordID.Text)
        If Record.Rows.Count = 0 OrElse Not Record.Columns.Contains(ObjectID.Text) Then Exit Sub
        TheValue.Text = Record.Rows(0)(ObjectID.Text)
        Audit.AddAuditing("Password Viewed", Password.UserText() & " viewed the password record '" & Record.Rows(0)("Title") & "' (" & Record.Rows(0)("PasswordList") & ").", ListID, PasswordID.Text)
    End Sub

    ''' <summary>The client copied a password record's value (ObjectValue names it) to the clipboard: audited.</summary>
    Protected Sub AddAuditEvent(sender As Object, e As EventArgs)
        Password.AddClipboardAudit(PasswordID.Text, ObjectValue.Text)
        SearchPasswordsGrid.Rebind()
        FavoritePasswordsGrid.Rebind()
    End Sub

End Class
