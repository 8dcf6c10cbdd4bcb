Option Strict On
Option Explicit On

Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control635() As RadMenu
        Dim ctrl As RadMenu = New RadMenu()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "FavoritePasswordListsRadMenu"
        ctrl.Skin = "Metro"
        ctrl.DefaultGroupSettings.ExpandDirection = ExpandDirection.Down
        ctrl.EnableScreenBoundaryDetection = False
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-left: 15px; z-index: 10;")
        ctrl.BorderColor = System.Drawing.Color.Transparent
        ctrl.BackColor = System.Drawing.Color.Transparent
        ctrl.ForeColor = System.Drawing.Color.Transparent
        ctrl.ClickToOpen = True
        ctrl.ExpandAnimation.Duration = 1
        ctrl.CollapseAnimation.Duration = 1
        Me.__BuildControl__control636(ctrl.Items)
        AddHandler ctrl.ItemClick, AddressOf Me.FavoritePasswordListsMenu_ItemClick
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 159956, 1436, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control640() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & Space(64))
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 161392, 66, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control633(ByVal __ctrl As System.Web.UI.Control)
        Dim leadingLiteral As System.Web.UI.LiteralControl = Me.__BuildControl__control634()
        Dim actionsMenu As RadMenu
        Dim trailingLiteral As System.Web.UI.LiteralControl
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(leadingLiteral)
        actionsMenu = Me.__BuildControl__control635()
        parser.AddParsedSubObject(actionsMenu)
        trailingLiteral = Me.__BuildControl__control640()
        parser.AddParsedSubObject(trailingLiteral)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control632() As GridTemplateColumn
        Dim column As GridTemplateColumn = New GridTemplateColumn()
        column.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control633), Nothing)
        column.UniqueName = "ActionsColumn"
        column.HeaderText = "Actions"
        column.AllowFiltering = False
        column.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        column.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        column.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(60.0R, System.Web.UI.WebControls.UnitType.Pixel)
        column.ItemStyle.Width = New System.Web.UI.WebControls.Unit(60.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control643() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & Space(55))
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 161895, 57, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control644() As System.Web.UI.WebControls.Image
        Dim ctrl As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordListImage"
        ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle; padding-right: 8px; padding-left: 3px;")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control644
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 161952, 379, False})
        Return ctrl
    End Function

    Public Sub __DataBinding__control644(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim dataItemContainer As GridItem
        Dim target As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
        dataItemContainer = CType(target.BindingContainer, GridItem)
        target.ImageUrl = System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(dataItemContainer.DataItem, "ImageFileName").ToString()) <> "", "~/images/lookupimages/" & System.Web.HttpUtility.HtmlEncode(Me.Eval("ImageFileName").ToString()), "~/images/bullet_key.png"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control645() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(56))
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 162331, 60, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control647() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control647
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 162600, 50, False})
        Return ctrl
    End Function

    Public Sub __DataBind__control647(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim dataItemContainer As GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        dataItemContainer = CType(target.BindingContainer, GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordList")), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control646() As System.Web.UI.WebControls.LinkButton
        Dim ctrl As System.Web.UI.WebControls.LinkButton = New System.Web.UI.WebControls.LinkButton()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton1"
        ctrl.CssClass = "GridHyperlink"
        ctrl.CommandName = "NavFavoritePasswordList"
        Dim nameLiteral As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control647()
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(nameLiteral)
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control646
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 162391, 276, False})
        Return ctrl
    End Function

    Public Sub __DataBinding__control646(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim dataItemContainer As GridItem
        Dim target As System.Web.UI.WebControls.LinkButton = CType(sender, System.Web.UI.WebControls.LinkButton)
        dataItemContainer = CType(target.BindingContainer, GridItem)
        target.CommandArgument = System.Convert.ToString(String.Format("{0}¿{1}", Me.Eval("PasswordListID"), Me.Eval("PasswordList")), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control648() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(56))
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 162667, 60, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control642(ByVal __ctrl As System.Web.UI.Control)
        Dim leadingLiteral As System.Web.UI.LiteralControl = Me.__BuildControl__control643()
        Dim listImage As System.Web.UI.WebControls.Image
        Dim middleLiteral As System.Web.UI.LiteralControl
        Dim listLink As System.Web.UI.WebControls.LinkButton
        Dim trailingLiteral As System.Web.UI.LiteralControl
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(leadingLiteral)
        listImage = Me.__BuildControl__control644()
        parser.AddParsedSubObject(listImage)
        middleLiteral = Me.__BuildControl__control645()
        parser.AddParsedSubObject(middleLiteral)
        listLink = Me.__BuildControl__control646()
        parser.AddParsedSubObject(listLink)
        trailingLiteral = Me.__BuildControl__control648()
        parser.AddParsedSubObject(trailingLiteral)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control641() As GridTemplateColumn
        Dim column As GridTemplateColumn = New GridTemplateColumn()
        column.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control642), Nothing)
        column.UniqueName = "PasswordList"
        column.DataField = "PasswordList"
        column.SortExpression = "PasswordList"
        column.HeaderText = "Password List"
        column.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        column.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control651() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(1, 1)
        ctrl.TemplateControl = Me
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control651
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 163116, 45, False})
        Return ctrl
    End Function

    Public Sub __DataBind__control651(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim dataItemContainer As GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        dataItemContainer = CType(target.BindingContainer, GridItem)
        target.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("TreePath")), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control650(ByVal __ctrl As System.Web.UI.Control)
        Dim pathLiteral As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control651()
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(pathLiteral)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control652(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control649() As GridTemplateColumn
        Dim column As GridTemplateColumn = New GridTemplateColumn()
        column.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control650), Nothing)
        column.DataField = "TreePath"
        column.UniqueName = "TreePath"
        column.SortExpression = "TreePath"
        column.HeaderText = "Tree Path"
        column.DataType = GetType(String)
        Me.__BuildControl__control652(column.ItemStyle)
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control627(ByVal __ctrl As GridColumnCollection)
        Dim iconColumn As GridTemplateColumn = Me.__BuildControl__control628()
        __ctrl.Add(iconColumn)
        Dim actionsColumn As GridTemplateColumn = Me.__BuildControl__control632()
        __ctrl.Add(actionsColumn)
        Dim passwordListColumn As GridTemplateColumn = Me.__BuildControl__control641()
        __ctrl.Add(passwordListColumn)
        Dim treePathColumn As GridTemplateColumn = Me.__BuildControl__control649()
        __ctrl.Add(treePathColumn)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control626(ByVal __ctrl As GridTableView)
        __ctrl.DataKeyNames = New String() {"PasswordListID", "PasswordList"}
        __ctrl.ClientDataKeyNames = New String() {"PasswordListID", "PasswordList"}
        __ctrl.AllowFilteringByColumn = False
        __ctrl.PagerStyle.Mode = GridPagerMode.Advanced
        __ctrl.ShowHeadersWhenNoRecords = True
        Me.__BuildControl__control627(__ctrl.Columns)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control653(ByVal __ctrl As GridGroupingSettings)
        __ctrl.CaseSensitive = False
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control655(ByVal __ctrl As GridSelecting)
        __ctrl.AllowRowSelect = False
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control656(ByVal __ctrl As GridResizing)
        __ctrl.AllowResizeToFit = True
        __ctrl.AllowColumnResize = True
        __ctrl.AllowRowResize = False
        __ctrl.ResizeGridOnColumnResize = False
        __ctrl.ClipCellContentOnResize = False
        __ctrl.EnableRealTimeResize = False
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control654(ByVal __ctrl As GridClientSettings)
        __ctrl.AllowColumnsReorder = True
        __ctrl.ReorderColumnsOnClient = False
        __ctrl.ColumnsReorderMethod = GridClientSettings.GridColumnsReorderMethod.Reorder
        __ctrl.EnableRowHoverStyle = True
        Me.__BuildControl__control655(__ctrl.Selecting)
        Me.__BuildControl__control656(__ctrl.Resizing)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control658(ByVal __ctrl As AnimationSettings)
        __ctrl.Type = AnimationType.OutQuint
        __ctrl.Duration = 200
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control657(ByVal __ctrl As GridFilterMenu)
        __ctrl.Skin = "Metro"
        __ctrl.EnableTheming = True
        Me.__BuildControl__control658(__ctrl.CollapseAnimation)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlFavoritePasswordListsGrid() As RadGrid
        Dim ctrl As RadGrid = New RadGrid()
        Me.FavoritePasswordListsGrid = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "FavoritePasswordListsGrid"
        ctrl.AllowPaging = True
        ctrl.AllowSorting = True
        ctrl.Skin = "Metro"
        ctrl.HeaderStyle.Wrap = False
        ctrl.AutoGenerateColumns = False
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
        ctrl.PageSize = 10
        ctrl.ShowStatusBar = True
        ctrl.EnableLinqExpressions = False
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: -5px;")
        Me.__BuildControl__control626(ctrl.MasterTableView)
        Me.__BuildControl__control653(ctrl.GroupingSettings)
        Me.__BuildControl__control654(ctrl.ClientSettings)
        Me.__BuildControl__control657(ctrl.FilterMenu)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 158403, 6094, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control659() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & Space(44))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 164497, 46, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlFavoritePasswordListsPanel() As RadAjaxPanel
        Dim ctrl As RadAjaxPanel = New RadAjaxPanel()
        Me.FavoritePasswordListsPanel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "FavoritePasswordListsPanel"
        Dim leadingLiteral As System.Web.UI.LiteralControl = Me.__BuildControl__control625()
        Dim grid As RadGrid
        Dim trailingLiteral As System.Web.UI.LiteralControl
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(leadingLiteral)
        grid = Me.__BuildControlFavoritePasswordListsGrid()
        parser.AddParsedSubObject(grid)
        trailingLiteral = Me.__BuildControl__control659()
        parser.AddParsedSubObject(trailingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 158288, 6278, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control660() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & Space(44))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 164566, 46, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlFavoritePasswordLists_Div() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.FavoritePasswordLists_Div = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "FavoritePasswordLists_Div"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "word-break: break-all;")
        Dim leadingLiteral As System.Web.UI.LiteralControl = Me.__BuildControl__control623()
        Dim headerImage As System.Web.UI.WebControls.Image
        Dim middleLiteral As System.Web.UI.LiteralControl
        Dim panel As RadAjaxPanel
        Dim trailingLiteral As System.Web.UI.LiteralControl
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(leadingLiteral)
        headerImage = Me.__BuildControlImage4()
        parser.AddParsedSubObject(headerImage)
        middleLiteral = Me.__BuildControl__control624()
        parser.AddParsedSubObject(middleLiteral)
        panel = Me.__BuildControlFavoritePasswordListsPanel()
        parser.AddParsedSubObject(panel)
        trailingLiteral = Me.__BuildControl__control660()
        parser.AddParsedSubObject(trailingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 157638, 6980, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control661() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & Space(40))
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 164618, 42, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control621(ByVal __ctrl As System.Web.UI.Control)
        Dim leadingLiteral As System.Web.UI.LiteralControl = Me.__BuildControl__control622()
        Dim listsDiv As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim trailingLiteral As System.Web.UI.LiteralControl
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(leadingLiteral)
        listsDiv = Me.__BuildControlFavoritePasswordLists_Div()
        parser.AddParsedSubObject(listsDiv)
        trailingLiteral = Me.__BuildControl__control661()
        parser.AddParsedSubObject(trailingLiteral)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlFavoritePasswordListsDock() As RadDock
        Dim ctrl As RadDock = New RadDock()
        Me.FavoritePasswordListsDock = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ContentTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control621))
        ctrl.ID = "FavoritePasswordListsDock"
        ctrl.Title = "Favorite Password Lists"
        ctrl.Width = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
        ctrl.DockMode = DockMode.Docked
        ctrl.DockHandle = DockHandle.None
        ctrl.DefaultCommands = Global.Telerik.Web.UI.Dock.DefaultCommands.None
        ctrl.AllowedZones = New String() {"Zone1", "Zone2", "Zone3", "Zone4", "Zone5", "Zone6"}
        ctrl.CssClass = "rdDisabled"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "border: 0px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 157272, 7462, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control620(ByVal __ctrl As System.Web.UI.ControlCollection)
        Dim dock As RadDock = Me.__BuildControlFavoritePasswordListsDock()
        __ctrl.Add(dock)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlZone6() As RadDockZone
        Dim ctrl As RadDockZone = New RadDockZone()
        Me.Zone6 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Zone6"
        ctrl.Orientation = System.Web.UI.WebControls.Orientation.Vertical
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("EnableAnimation", "true")
        ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", " z-index: 10 !important;")
        Me.__BuildControl__control620(ctrl.Controls)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 156993, 7797, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control662() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & Space(28))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 164790, 30, True})
        Return ctrl
    End Function
End Class
End Namespace
