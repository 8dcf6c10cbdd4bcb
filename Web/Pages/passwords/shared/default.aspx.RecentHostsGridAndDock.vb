Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control594() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        ' Passing Nothing as the second argument gives the template no extraction callback, so the
        ' column only renders values and hands none back for two-way binding.
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control595, Nothing)
        ' UniqueName is the key the grid uses to look this column up, and DataField and
        ' SortExpression both name HostName, so clicking the header orders rows by that field.
        __ctrl.UniqueName = "HostName"
        __ctrl.DataField = "HostName"
        __ctrl.SortExpression = "HostName"
        __ctrl.HeaderText = "Host Name"
        ' Header and cells are both left aligned so the header text lines up with the host names
        ' below it.
        __ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the literal that shows a row's Tag value. DataBoundLiteralControl(1, 1) reserves one
    ''' static and one bound slot, and only the bound slot is filled here, so just the encoded value
    ''' is written.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control604() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)
        __ctrl.TemplateControl = Me
        ' The handler runs each time a row is data bound, so every row's copy of this literal gets
        ' its own value.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control604

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 154722, 40, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the Tag literal for the row being bound. Me.Eval reads Tag from the current data item,
    ''' and HtmlEncode turns markup characters into entities, so a tag "&lt;b&gt;" shows as the text
    ''' "&amp;lt;b&amp;gt;". The result is then formatted with the current culture.
    ''' </summary>
    Public Sub __DataBind__control604(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As Global.System.Web.UI.DataBoundLiteralControl
        Dim Container As Global.Telerik.Web.UI.GridItem

        target = DirectCast(sender, Global.System.Web.UI.DataBoundLiteralControl)
        ' The cast throws InvalidCastException if the literal's binding container is not a
        ' GridItem, so this handler works only inside a grid row template.
        Container = DirectCast(target.BindingContainer, Global.Telerik.Web.UI.GridItem)

        target.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("Tag")), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Body of the Tag column template. Each time it is instantiated it builds a fresh literal
    ''' through __BuildControl__control604 and adds it to the container the grid passes in.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control603(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control604

        Dim __parser As Global.System.Web.UI.IParserAccessor
        ' AddParsedSubObject adds the literal to the container's child controls in the same way as
        ' markup children.
        __parser = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control605(ByVal __ctrl As Global.System.Web.UI.WebControls.TableItemStyle)
    End Sub

    ''' <summary>
    ''' Builds the Tag column, the fourth one added. DataType String tells the grid to treat the
    ''' field as text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control602() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control603, Nothing)
        __ctrl.DataField = "Tag"
        __ctrl.UniqueName = "Tag"
        __ctrl.SortExpression = "Tag"
        __ctrl.HeaderText = "Tag"
        __ctrl.DataType = GetType(String)
        Me.__BuildControl__control605(__ctrl.ItemStyle)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the bound literal for the Operating System cell and wires it to
    ''' __DataBind__control608, following the same one-slot pattern as the Tag literal.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control608() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)
        __ctrl.TemplateControl = Me
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control608

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 155254, 52, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Works like the Tag handler but reads OperatingSystem. For example, a value "Linux &amp; BSD"
    ''' renders as "Linux &amp;amp; BSD". The same GridItem cast requirement applies.
    ''' </summary>
    Public Sub __DataBind__control608(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As Global.System.Web.UI.DataBoundLiteralControl
        Dim Container As Global.Telerik.Web.UI.GridItem

        target = DirectCast(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Container = DirectCast(target.BindingContainer, Global.Telerik.Web.UI.GridItem)

        target.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("OperatingSystem")), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Body of the Operating System column template. It adds one new bound literal to each cell
    ''' container.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control607(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control608

        Dim __parser As Global.System.Web.UI.IParserAccessor
        __parser = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control609(ByVal __ctrl As Global.System.Web.UI.WebControls.TableItemStyle)
    End Sub

    ''' <summary>
    ''' Builds the Operating System column, the last of the five added to the table view.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control606() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control607, Nothing)
        __ctrl.DataField = "OperatingSystem"
        __ctrl.UniqueName = "OperatingSystem"
        __ctrl.SortExpression = "OperatingSystem"
        __ctrl.HeaderText = "Operating System"
        __ctrl.DataType = GetType(String)
        ' The table view turns the filter row off, and this column's own False keeps it out of
        ' filtering even if that flag is later turned on.
        __ctrl.AllowFiltering = False
        Me.__BuildControl__control609(__ctrl.ItemStyle)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the table view's column collection. Columns display in the order they are added:
    ''' __BuildControl__control581, __BuildControl__control585, Host Name, Tag, then Operating
    ''' System. Moving an Add moves that column on screen.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control580(ByVal __ctrl As Global.Telerik.Web.UI.GridColumnCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl1 = Me.__BuildControl__control581
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl2 = Me.__BuildControl__control585
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl3 = Me.__BuildControl__control594
        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl4 = Me.__BuildControl__control602
        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl5 = Me.__BuildControl__control606
        __ctrl.Add(__ctrl5)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control579(ByVal __ctrl As Global.Telerik.Web.UI.GridTableView)
        ' Data keys are read from the data source, not from the columns. HostID and the three
        ' RemoteConnection fields must therefore exist in every bound record, even if no column
        ' displays them, and the grid keeps them per row for server-side lookup.
        __ctrl.DataKeyNames = New String() {"HostID", "HostName", "RemoteConnectionType", "RemoteConnectionPortNumber", "RemoteConnectionParameters"}
        ' The same five names are sent to the browser so client script can read a row's key
        ' values. A name kept only in DataKeyNames would be available only on the server.
        __ctrl.ClientDataKeyNames = New String() {"HostID", "HostName", "RemoteConnectionType", "RemoteConnectionPortNumber", "RemoteConnectionParameters"}
        __ctrl.AllowFilteringByColumn = False
        ' With PageSize 10, 25 hosts give three pages (10, 10 and 5), reached through the next and
        ' previous buttons or the page numbers.
        __ctrl.PagerStyle.Mode = Global.Telerik.Web.UI.GridPagerMode.NextPrevAndNumeric
        ' Keeps the column headers visible when the data source returns no rows.
        __ctrl.ShowHeadersWhenNoRecords = True
        ' Columns are added last, after the table view's own settings are in place.
        Me.__BuildControl__control580(__ctrl.Columns)
    End Sub

    ''' <summary>
    ''' Grouping compares values without regard to case, so "Web" and "web" fall into the same
    ''' group.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control610(ByVal __ctrl As Global.Telerik.Web.UI.GridGroupingSettings)
        __ctrl.CaseSensitive = False
    End Sub

    ''' <summary>
    ''' Row selection is off, so clicking a row does not mark it as selected on the client.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control612(ByVal __ctrl As Global.Telerik.Web.UI.GridSelecting)
        __ctrl.AllowRowSelect = False
    End Sub

    ''' <summary>
    ''' Columns can be dragged to a new width or fitted to their content, but rows cannot be
    ''' resized. Resizing a column leaves the grid's total width unchanged and does not clip cell
    ''' content, and the new width applies when the drag ends rather than while it is in progress.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control613(ByVal __ctrl As Global.Telerik.Web.UI.GridResizing)
        __ctrl.AllowResizeToFit = True
        __ctrl.AllowColumnResize = True
        __ctrl.AllowRowResize = False
        __ctrl.ResizeGridOnColumnResize = False
        __ctrl.ClipCellContentOnResize = False
        __ctrl.EnableRealTimeResize = False
    End Sub

    ''' <summary>
    ''' Columns can be reordered by dragging. With ReorderColumnsOnClient False the new order is
    ''' applied through the server rather than in the browser alone, and the Reorder method moves
    ''' the dragged column instead of swapping two columns. Rows also highlight on hover.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control611(ByVal __ctrl As Global.Telerik.Web.UI.GridClientSettings)
        __ctrl.AllowColumnsReorder = True
        __ctrl.ReorderColumnsOnClient = False
        __ctrl.ColumnsReorderMethod = Global.Telerik.Web.UI.GridClientSettings.GridColumnsReorderMethod.Reorder
        __ctrl.EnableRowHoverStyle = True
        Me.__BuildControl__control612(__ctrl.Selecting)
        Me.__BuildControl__control613(__ctrl.Resizing)
    End Sub

    ''' <summary>
    ''' The filter menu collapses with OutQuint easing over 200 milliseconds.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control615(ByVal __ctrl As Global.Telerik.Web.UI.AnimationSettings)
        __ctrl.Type = Global.Telerik.Web.UI.AnimationType.OutQuint
        __ctrl.Duration = 200
    End Sub

    ''' <summary>
    ''' The filter menu uses the same Metro skin as the grid so the two look alike.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control614(ByVal __ctrl As Global.Telerik.Web.UI.GridFilterMenu)
        __ctrl.Skin = "Metro"
        __ctrl.EnableTheming = True
        Me.__BuildControl__control615(__ctrl.CollapseAnimation)
    End Sub

    ''' <summary>
    ''' Builds the RecentHostsGrid and stores it in the page's field before configuring it, so code
    ''' that uses the field sees this instance. Sub-objects are set up in a fixed order: the table
    ''' view with its columns, then grouping, then client settings, then the filter menu.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlRecentHostsGrid() As Global.Telerik.Web.UI.RadGrid
        Dim __ctrl As Global.Telerik.Web.UI.RadGrid

        __ctrl = New Global.Telerik.Web.UI.RadGrid
        Me.RecentHostsGrid = __ctrl
        ' The page's stylesheet theme skin is applied first, so the explicit properties set below
        ' override any value the skin supplies.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RecentHostsGrid"
        __ctrl.AllowPaging = True
        __ctrl.AllowSorting = True
        __ctrl.Skin = "Metro"
        ' AutoGenerateColumns False limits the grid to the columns added in
        ' __BuildControl__control580. Other fields of the data items, including the extra data
        ' keys, get no column of their own.
        __ctrl.AutoGenerateColumns = False
        ' Through IAttributeAccessor this value becomes a plain entry in the grid's Attributes
        ' rather than a property. Column resizing itself is governed by the Resizing settings in
        ' __BuildControl__control613.
        DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
        __ctrl.PageSize = 10
        __ctrl.ShowStatusBar = True
        __ctrl.EnableLinqExpressions = False
        ' The negative top margin pulls the grid 5 pixels up toward the content above it.
        DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: -5px;")
        Me.__BuildControl__control579(__ctrl.MasterTableView)
        Me.__BuildControl__control610(__ctrl.GroupingSettings)
        Me.__BuildControl__control611(__ctrl.ClientSettings)
        Me.__BuildControl__control614(__ctrl.FilterMenu)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 149996, 6668, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal that follows the grid inside the AJAX panel.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control616() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 156664, 46, True})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the RecentHostsPanel AJAX panel and nests the grid in it, in the order
    ''' __BuildControl__control578, the grid, then __BuildControl__control616. As a result, the
    ''' grid's paging and sorting requests refresh only this panel's content.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlRecentHostsPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxPanel

        __ctrl = New Global.Telerik.Web.UI.RadAjaxPanel
        ' The page field is set before the children are added, so it already points at this panel
        ' while the grid is built.
        Me.RecentHostsPanel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RecentHostsPanel"

        Dim __ctrl0 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control578()
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl0)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadGrid = Me.__BuildControlRecentHostsGrid
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control616
        __parser.AddParsedSubObject(__ctrl2)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 149891, 6842, False})

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control617() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 156733, 46, True})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the RecentHosts_Div container. The word-break: break-all style lets long host names
    ''' wrap at any character instead of widening the dock. Its children, in order, are
    ''' __BuildControl__control576, Image1, __BuildControl__control577, the AJAX panel, then
    ''' __BuildControl__control617.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlRecentHosts_Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ' Stored in the page field before its children are built.
        Me.RecentHosts_Div = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "RecentHosts_Div"
        DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "word-break: break-all;")

        Dim __ctrl2 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control576()
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage1()
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control577()
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlRecentHostsPanel()
        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control617
        __parser.AddParsedSubObject(__ctrl6)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 149205, 7580, False})

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control618() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        ")
        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 156785, 42, True})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Body of the dock's content template. When the dock instantiates the template, it passes its
    ''' container here, and that container receives a literal, then RecentHosts_Div with the grid
    ''' inside, then a trailing literal.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control574(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim __ctrl7 As Global.System.Web.UI.LiteralControl
        __ctrl7 = Me.__BuildControl__control575

        Dim __parser As Global.System.Web.UI.IParserAccessor
        __parser = __ctrl
        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl8 = Me.__BuildControlRecentHosts_Div
        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As Global.System.Web.UI.LiteralControl
        __ctrl9 = Me.__BuildControl__control618
        __parser.AddParsedSubObject(__ctrl9)
    End Sub

    ''' <summary>
    ''' Builds the Recent Hosts dock. Its content is a compiled template, so
    ''' __BuildControl__control574 runs when the dock instantiates the template, not during this
    ''' call.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlRecentHostsDock() As Global.Telerik.Web.UI.RadDock
        Dim __ctrl As Global.Telerik.Web.UI.RadDock

        __ctrl = New Global.Telerik.Web.UI.RadDock
        Me.RecentHostsDock = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        ' CompiledTemplateBuilder takes no extraction callback, unlike the grid column templates,
        ' because the dock content binds no values back.
        __ctrl.ContentTemplate = New Global.System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control574)
        __ctrl.ID = "RecentHostsDock"
        __ctrl.Title = "Recent Hosts"
        ' A width of 100 percent makes the dock fill the zone that holds it.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
        ' Docked mode with no handle and no default commands leaves the user nothing to drag,
        ' collapse or close. AllowedZones names the six zones the dock may occupy, and Zone4,
        ' where the dock is created, is one of them.
        __ctrl.DockMode = Global.Telerik.Web.UI.DockMode.Docked
        __ctrl.DockHandle = Global.Telerik.Web.UI.DockHandle.None
        __ctrl.DefaultCommands = Global.Telerik.Web.UI.Dock.DefaultCommands.None
        __ctrl.AllowedZones = New String() {"Zone1", "Zone2", "Zone3", "Zone4", "Zone5", "Zone6"}
        __ctrl.CssClass = "rdDisabled"
        DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "border: 0px;")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 148860, 8041, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the dock to Zone4's controls, which is how the dock starts out docked in Zone4.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control573(ByVal __ctrl As Global.System.Web.UI.ControlCollection)
        Dim __ctrl10 As Global.Telerik.Web.UI.RadDock = Me.__BuildControlRecentHostsDock
        __ctrl.Add(__ctrl10)
    End Sub

    ''' <summary>
    ''' Builds Zone4 as a vertical zone with no border. EnableAnimation is added as a string
    ''' attribute rather than a property, and the inline z-index of 20 with !important keeps the
    ''' zone above content that has a lower stacking order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlZone4() As Global.Telerik.Web.UI.RadDockZone
        Dim __ctrl As Global.Telerik.Web.UI.RadDockZone

        __ctrl = New Global.Telerik.Web.UI.RadDockZone
        Me.Zone4 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Zone4"
        __ctrl.Orientation = Global.System.Web.UI.WebControls.Orientation.Vertical
        DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("EnableAnimation", "true")
        __ctrl.BorderStyle = Global.System.Web.UI.WebControls.BorderStyle.None
        DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "z-index: 20 !important;")
        ' The dock is built last, after the zone's own settings are applied.
        Me.__BuildControl__control573(__ctrl.Controls)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 148582, 8375, False})

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control619() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 156957, 36, True})

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control622() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            ")
        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 157592, 46, True})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Opens two nested divs for the Favorite Password Lists header. The two matching closing tags
    ''' are in the text of __BuildControl__control624, so both literals must stay paired in the
    ''' output to keep the markup balanced.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control623() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            <div class=""homePageTitle"">" & vbCrLf & "                                                <div class=""HomePageHeader"" style=""height: 22px !important; padding-top: 5px;"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 157720, 252, True})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the star icon for the header, aligned to the text baseline with 3 pixels of left
    ''' padding. It is stored in the page's Image4 field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlImage4() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image
        Me.Image4 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image4"
        __ctrl.ImageUrl = "~/images/black-favorite-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline
        DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-left: 3px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 157972, 131, False})

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control624() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' &nbsp; keeps a visible space between the icon and the heading text, which HTML would
        ' otherwise collapse.
        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;Favorite Password Lists" & vbCrLf & "                                                </div>" & vbCrLf & "                                            </div>" & vbCrLf & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 158103, 185, True})

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control625() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 158357, 46, True})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Bound literal for the PasswordListID cell. Unlike the Tag and Operating System literals, it
    ''' fills its static slot with whitespace, which is written ahead of the bound ID.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control630() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, vbCrLf & "                                                      ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control630

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 159315, 85, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Reads PasswordListID from the current row's data item and formats it with the current
    ''' culture. For the integer 1234 this gives "1234", because the general format adds no group
    ''' separators. The same GridItem cast requirement applies as in the other handlers.
    ''' </summary>
    Public Sub __DataBind__control630(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As Global.System.Web.UI.DataBoundLiteralControl
        Dim Container As Global.Telerik.Web.UI.GridItem

        target = DirectCast(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Container = DirectCast(target.BindingContainer, Global.Telerik.Web.UI.GridItem)

        target.SetDataBoundString(0, System.Convert.ToString(Me.Eval("PasswordListID"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control629(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control630

        Dim __parser As Global.System.Web.UI.IParserAccessor
        __parser = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control631(ByVal __ctrl As Global.System.Web.UI.WebControls.TableItemStyle)
    End Sub

    ''' <summary>
    ''' Builds a PasswordListID column with DataType Integer and Visible False. The column keeps its
    ''' template and binding but is not displayed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control628() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        ' The template body in __BuildControl__control629 adds the bound literal to each cell
        ' container.
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control629, Nothing)
        __ctrl.DataField = "PasswordListID"
        __ctrl.UniqueName = "PasswordListID"
        __ctrl.SortExpression = "PasswordListID"
        __ctrl.HeaderText = "PasswordListID"
        __ctrl.DataType = GetType(Integer)
        __ctrl.Visible = False
        Me.__BuildControl__control631(__ctrl.ItemStyle)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control634() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    ")
        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 159902, 54, True})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Menu child "Toggle Favorite Status", which uses the same star icon as the header. The Style
    ''' attribute gives it a pointer cursor.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control639() As Global.Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Toggle Favorite Status"
        __ctrl.ImageUrl = "~/images/black-favorite-16.png"
        DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 160932, 148, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Places the toggle item under the root action item, so it appears in that item's child group.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control638(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemCollection)
        Dim __ctrl11 As Global.Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control639
        __ctrl.Add(__ctrl11)
    End Sub

    ''' <summary>
    ''' Builds the root action item, shown as an icon that changes image on hover and when expanded.
    ''' Because PostBack is False, clicking it does not post the page back. Its child group opens 1
    ''' pixel to the right and 2 pixels down.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control637() As Global.Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.GroupSettings.OffsetY = 2
        __ctrl.GroupSettings.OffsetX = 1
        __ctrl.PostBack = False
        DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height:18px; margin-top: -2px; cursor: pointer;")
        __ctrl.ImageUrl = "~/images/action3.png"
        __ctrl.HoveredImageUrl = "~/images/action3_hover.png"
        __ctrl.ExpandedImageUrl = "~/images/action3_expanded.png"
        ' Value "RootMenu" lets code that reads item values tell this item apart from its child.
        __ctrl.Value = "RootMenu"
        Me.__BuildControl__control638(__ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 160492, 754, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the root action item to the collection it is given. The toggle item can then be reached
    ''' only through that root item.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control636(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemCollection)
        Dim __ctrl12 As Global.Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control637
        __ctrl.Add(__ctrl12)
    End Sub

End Class
End Namespace
