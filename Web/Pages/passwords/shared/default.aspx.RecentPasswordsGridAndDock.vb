Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    '''<summary>
    '''__BuildControl__control357 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control357() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl.TemplateControl = Me
        __ctrl.ID = "PasswordCheckedOut"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control358()
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.WebControls.ImageButton = Me.__BuildControl__control359()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control360()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As Global.Telerik.Web.UI.RadToolTip = Me.__BuildControl__control361()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control362()
        __parser.AddParsedSubObject(__ctrl5)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 100876, 674, false})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control363 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control363() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 101550, 120, true})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control365 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control365() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            Requires Checkout" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 101720, 169, true})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control364 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control364() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl.TemplateControl = Me
        __ctrl.ID = "PasswordRequiresCheckOut"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control365()
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 101670, 225, false})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control366 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control366() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 101895, 70, true})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control335 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control335(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control336()
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControl__control337()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control351()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControl__control352()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control356()
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControl__control357()
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control363()
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControl__control364()
        __parser.AddParsedSubObject(__ctrl8)
        Dim __ctrl9 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control366()
        __parser.AddParsedSubObject(__ctrl9)
    End Sub

    '''<summary>
    '''__BuildControl__control334 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control334() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn()
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control335, Nothing)
        __ctrl.HeaderText = "Password"
        __ctrl.UniqueName = "Password2"
        __ctrl.DataField = "Password"
        __ctrl.AutoPostBackOnFilter = true
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control369 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control369() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102355, 74, true})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control370 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control370() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PasswordStrengthImage"
        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Attributes("Style") = "vertical-align: middle;"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control370
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102429, 524, false})
        Return __ctrl
    End Function

    Public Sub __DataBinding__control370(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image
        target = CType(sender,Global.System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer,Global.Telerik.Web.UI.GridItem)
        target.ImageUrl = Convert.ToString(GetPasswordStrengthImage(Me.Eval("Password").ToString(), CType(Me.Eval("MinimumLowerCaseCharacters"),String), CType(Me.Eval("MinimumNumericCharacters"),String), CType(Me.Eval("MinimumSymbolCharacters"),String), CType(Me.Eval("MinimumUpperCaseCharacters"),String), CType(Me.Eval("PreferredPasswordLength"),String), CType(Me.Eval("RequiresUpperAndLowerCase"),String), CType(Me.Eval("CalculationWeightings"),String)),Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control371 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control371() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102953, 70, true})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control368 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control368(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control369()
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.WebControls.Image = Me.__BuildControl__control370()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control371()
        __parser.AddParsedSubObject(__ctrl3)
    End Sub

    '''<summary>
    '''__BuildControl__control367 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control367() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn()
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control368, Nothing)
        __ctrl.HeaderText = "Password Strength"
        __ctrl.UniqueName = "PasswordStrength"
        __ctrl.AllowFiltering = false
        __ctrl.Visible = false
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control372 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control372() As Global.Telerik.Web.UI.GridDateTimeColumn

        Dim __ctrl As Global.Telerik.Web.UI.GridDateTimeColumn

        __ctrl = New Global.Telerik.Web.UI.GridDateTimeColumn()
        __ctrl.DataField = "ExpiryDate"
        __ctrl.HeaderText = "Expiry Date"
        __ctrl.SortExpression = "ExpiryDate"
        __ctrl.UniqueName = "ExpiryDate"
        __ctrl.DataType = GetType(Date)
        __ctrl.ItemStyle.Width = New Global.System.Web.UI.WebControls.Unit(130, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(130, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.FilterControlWidth = New Global.System.Web.UI.WebControls.Unit(100, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AllowFiltering = true
        __ctrl.Visible = false
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control256 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control256(ByVal __ctrl As Global.Telerik.Web.UI.GridColumnCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control257()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control280()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control300()
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control307()
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control316()
        __ctrl.Add(__ctrl5)
        Dim __ctrl6 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control320()
        __ctrl.Add(__ctrl6)
        Dim __ctrl7 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control324()
        __ctrl.Add(__ctrl7)
        Dim __ctrl8 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control331()
        __ctrl.Add(__ctrl8)
        Dim __ctrl9 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control334()
        __ctrl.Add(__ctrl9)
        Dim __ctrl10 As Global.Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control367()
        __ctrl.Add(__ctrl10)
        Dim __ctrl11 As Global.Telerik.Web.UI.GridDateTimeColumn = Me.__BuildControl__control372()
        __ctrl.Add(__ctrl11)
    End Sub

    '''<summary>
    '''__BuildControl__control253 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control253(ByVal __ctrl As Global.Telerik.Web.UI.GridTableView)

        __ctrl.NoRecordsTemplate = New Global.System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control254)
        __ctrl.DataKeyNames = New String() {"PasswordID", "PasswordListID", "PasswordList", "Title", "Description", "Permissions", "FavoritePasswordID", "PasswordACLID", "DocumentID", "LinkID", "PrivatePasswordList", "UserName", "ProvideAccessReason", "PasswordResetEnabled", "ScriptID", "AccountType", "CheckInAt", "RequiresCheckOut", "CheckOutUserID", "CheckOutUserName", "ChangeOnCheckin", "PropagatePermissions", "Notes"}
        __ctrl.ClientDataKeyNames = New String() {"PasswordID", "PasswordListID", "PasswordList", "Title", "Description", "Permissions", "FavoritePasswordID", "PasswordACLID", "DocumentID", "LinkID", "PrivatePasswordList", "UserName", "ProvideAccessReason", "PasswordResetEnabled", "ScriptID", "AccountType", "CheckInAt", "RequiresCheckOut", "CheckOutUserID", "CheckOutUserName", "ChangeOnCheckin", "PropagatePermissions"}
        Me.__BuildControl__control256(__ctrl.Columns)
    End Sub

    '''<summary>
    '''__BuildControl__control373 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control373(ByVal __ctrl As Global.Telerik.Web.UI.GridGroupingSettings)
        __ctrl.CaseSensitive = false
    End Sub

    '''<summary>
    '''__BuildControl__control375 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control375(ByVal __ctrl As Global.Telerik.Web.UI.GridSelecting)
        __ctrl.AllowRowSelect = false
    End Sub

    '''<summary>
    '''__BuildControl__control376 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control376(ByVal __ctrl As Global.Telerik.Web.UI.GridResizing)
        __ctrl.AllowResizeToFit = true
        __ctrl.AllowColumnResize = true
        __ctrl.AllowRowResize = false
        __ctrl.ResizeGridOnColumnResize = false
        __ctrl.ClipCellContentOnResize = false
        __ctrl.EnableRealTimeResize = false
    End Sub

    '''<summary>
    '''__BuildControl__control374 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control374(ByVal __ctrl As Global.Telerik.Web.UI.GridClientSettings)
        __ctrl.AllowColumnsReorder = false
        __ctrl.EnableRowHoverStyle = true
        Me.__BuildControl__control375(__ctrl.Selecting)
        Me.__BuildControl__control376(__ctrl.Resizing)
    End Sub

    '''<summary>
    '''__BuildControl__control378 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control378(ByVal __ctrl As Global.Telerik.Web.UI.AnimationSettings)
        __ctrl.Type = Global.Telerik.Web.UI.AnimationType.OutQuint
        __ctrl.Duration = 200
    End Sub

    '''<summary>
    '''__BuildControl__control377 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control377(ByVal __ctrl As Global.Telerik.Web.UI.GridFilterMenu)
        __ctrl.Skin = "Metro"
        __ctrl.EnableTheming = true
        Me.__BuildControl__control378(__ctrl.CollapseAnimation)
    End Sub

    '''<summary>
    '''__BuildControlRecentPasswordsGrid control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlRecentPasswordsGrid() As Global.Telerik.Web.UI.RadGrid

        Dim __ctrl As Global.Telerik.Web.UI.RadGrid

        __ctrl = New Global.Telerik.Web.UI.RadGrid()
        Me.RecentPasswordsGrid = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RecentPasswordsGrid"
        __ctrl.AllowPaging = true
        __ctrl.AllowSorting = true
        __ctrl.Skin = "Metro"
        __ctrl.HeaderStyle.Wrap = false
        __ctrl.AutoGenerateColumns = false
        __ctrl.Attributes("AllowColumnResize") = "True"
        __ctrl.ShowStatusBar = true
        __ctrl.EnableLinqExpressions = false
        __ctrl.PageSize = 10
        __ctrl.PagerStyle.Mode = Global.Telerik.Web.UI.GridPagerMode.NextPrevAndNumeric
        __ctrl.Attributes("style") = "margin-top: -5px;"
        Me.__BuildControl__control253(__ctrl.MasterTableView)
        Me.__BuildControl__control373(__ctrl.GroupingSettings)
        Me.__BuildControl__control374(__ctrl.ClientSettings)
        Me.__BuildControl__control377(__ctrl.FilterMenu)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 73474, 31266, false})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control379 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control379() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104740, 50, true})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlRecentPasswordsPanel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlRecentPasswordsPanel() As Global.Telerik.Web.UI.RadAjaxPanel

        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxPanel

        __ctrl = New Global.Telerik.Web.UI.RadAjaxPanel()
        Me.RecentPasswordsPanel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RecentPasswordsPanel"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control252()
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.RadGrid = Me.__BuildControlRecentPasswordsGrid()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control379()
        __parser.AddParsedSubObject(__ctrl3)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 73357, 31456, false})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control380 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control380() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104813, 42, true})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlRecentPasswords_Div control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlRecentPasswords_Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.RecentPasswords_Div = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "RecentPasswords_Div"
        __ctrl.Attributes("style") = "word-break: break-all;"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control250()
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage2()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control251()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As Global.Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlRecentPasswordsPanel()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control380()
        __parser.AddParsedSubObject(__ctrl5)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 72701, 32160, false})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control381 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control381() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104861, 44, true})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control248 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control248(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control249()
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlRecentPasswords_Div()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control381()
        __parser.AddParsedSubObject(__ctrl3)
    End Sub

    '''<summary>
    '''__BuildControlRecentPasswordsDock control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlRecentPasswordsDock() As Global.Telerik.Web.UI.RadDock

        Dim __ctrl As Global.Telerik.Web.UI.RadDock

        __ctrl = New Global.Telerik.Web.UI.RadDock()
        Me.RecentPasswordsDock = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ContentTemplate = New Global.System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control248)
        __ctrl.ID = "RecentPasswordsDock"
        __ctrl.Title = "Recent Passwords"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(100, Global.System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.DockMode = Global.Telerik.Web.UI.DockMode.Docked
        __ctrl.DockHandle = Global.Telerik.Web.UI.DockHandle.None
        __ctrl.DefaultCommands = Global.Telerik.Web.UI.Dock.DefaultCommands.None
        __ctrl.AllowedZones = New String() {"Zone1", "Zone2", "Zone3", "Zone4", "Zone5", "Zone6"}
        __ctrl.CssClass = "rdDisabled"
        __ctrl.Attributes("style") = "border: 0px;"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 72348, 32631, false})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control247 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control247(ByVal __ctrl As Global.System.Web.UI.ControlCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadDock = Me.__BuildControlRecentPasswordsDock()
        __ctrl.Add(__ctrl1)
    End Sub

    '''<summary>
    '''__BuildControlZone3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlZone3() As Global.Telerik.Web.UI.RadDockZone

        Dim __ctrl As Global.Telerik.Web.UI.RadDockZone

        __ctrl = New Global.Telerik.Web.UI.RadDockZone()
        Me.Zone3 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Zone3"
        __ctrl.Orientation = Global.System.Web.UI.WebControls.Orientation.Vertical
        __ctrl.Attributes("EnableAnimation") = "true"
        __ctrl.BorderStyle = Global.System.Web.UI.WebControls.BorderStyle.None
        __ctrl.Attributes("style") = "z-index: 20 !important;"
        Me.__BuildControl__control247(__ctrl.Controls)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 72070, 32965, false})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control382 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control382() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                               " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 105035, 99, true})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control385 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control385() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 105723, 48, true})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control386 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control386() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <div class=""homePageTitle"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <div class=""HomePageHeader"" style=""height: 22px !important; padding-top: 5px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 105841, 264, true})
        Return __ctrl
    End Function

End Class
End Namespace
