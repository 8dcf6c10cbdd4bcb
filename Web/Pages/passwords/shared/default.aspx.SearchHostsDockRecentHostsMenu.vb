Option Strict On
Option Explicit On

Imports System.Globalization
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    ''' <summary>
    ''' Creates the AJAX panel that wraps the results grid and stores it in SearchHostsPanel, so
    ''' page code can reach this instance later. Its children are a leading whitespace literal, the
    ''' grid and a trailing literal. Because the grid sits inside this panel, the panel's content is
    ''' the region this part of the page works with for partial updates.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlSearchHostsPanel() As Telerik.Web.UI.RadAjaxPanel
        Dim panel As New Telerik.Web.UI.RadAjaxPanel()
        SearchHostsPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "SearchHostsPanel"
        Dim literal1 As LiteralControl = __BuildControl__control529()
        Dim grid As Telerik.Web.UI.RadGrid
        Dim literal2 As LiteralControl
        ' AddParsedSubObject appends each child in call order, and that order is the render order.
        ' Swapping two of these calls would reorder the emitted markup.
        Dim parser As IParserAccessor = panel
        parser.AddParsedSubObject(literal1)
        grid = __BuildControlSearchHostsGrid()
        parser.AddParsedSubObject(grid)
        literal2 = __BuildControl__control569()
        parser.AddParsedSubObject(literal2)
        Me.__PageInspector_SetTraceData(New Object() {panel, Nothing, 141195, 7099, False})
        Return panel
    End Function

    ''' <summary>
    ''' Whitespace literal rendered after the results panel. It keeps the indentation of the markup
    ''' that closes SearchHosts_Div.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control570() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 148294, 42, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the search area: a server-side div that holds the text box, a loading image, a search
    ''' button, an erase button and then the AJAX panel with the grid. The div is stored in
    ''' SearchHosts_Div before its children are built.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlSearchHosts_Div() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        SearchHosts_Div = div
        div.TemplateControl = Me
        div.ID = "SearchHosts_Div"
        ' The style goes through IAttributeAccessor, so it is written verbatim into the div's
        ' style attribute. break-all lets long unbroken host names wrap inside the dock instead of
        ' widening it.
        DirectCast(div, IAttributeAccessor).SetAttribute("style", "word-break: break-all;")
        Dim literal1 As LiteralControl = __BuildControl__control524()
        Dim panel As Telerik.Web.UI.RadAjaxPanel
        Dim literal7 As LiteralControl
        Dim textBox As Telerik.Web.UI.RadTextBox
        Dim literal2 As LiteralControl
        Dim loadingImage As System.Web.UI.WebControls.Image
        Dim literal3 As LiteralControl
        Dim searchButton As ImageButton
        Dim literal4 As LiteralControl
        Dim eraseButton As ImageButton
        Dim literal5 As LiteralControl
        ' Children are added strictly in this sequence: text box, loading image, search button,
        ' erase button, results panel. A whitespace literal sits between each pair, so the input
        ' controls render above the grid.
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(literal1)
        textBox = __BuildControlSearchHostsTextbox()
        parser.AddParsedSubObject(textBox)
        literal2 = __BuildControl__control525()
        parser.AddParsedSubObject(literal2)
        loadingImage = __BuildControlLoadingAnimation2()
        parser.AddParsedSubObject(loadingImage)
        literal3 = __BuildControl__control526()
        parser.AddParsedSubObject(literal3)
        searchButton = __BuildControlSearchButton2()
        parser.AddParsedSubObject(searchButton)
        literal4 = __BuildControl__control527()
        parser.AddParsedSubObject(literal4)
        eraseButton = __BuildControlEraseButton2()
        parser.AddParsedSubObject(eraseButton)
        literal5 = __BuildControl__control528()
        parser.AddParsedSubObject(literal5)
        panel = __BuildControlSearchHostsPanel()
        parser.AddParsedSubObject(panel)
        literal7 = __BuildControl__control570()
        parser.AddParsedSubObject(literal7)
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 138876, 9466, False})
        Return div
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control571() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                        ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 148342, 42, True})
        Return literal
    End Function

    ''' <summary>
    ''' Template builder for the dock's content. It runs only when the dock instantiates its
    ''' ContentTemplate, and it adds a literal, SearchHosts_Div and a literal to the container it
    ''' receives. Until that happens, SearchHosts_Div and the fields assigned beneath it stay
    ''' Nothing.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control522(__ctrl As Control)
        Dim literal1 As LiteralControl = __BuildControl__control523()
        Dim div As HtmlGenericControl
        Dim literal2 As LiteralControl
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal1)
        div = __BuildControlSearchHosts_Div()
        parser.AddParsedSubObject(div)
        literal2 = __BuildControl__control571()
        parser.AddParsedSubObject(literal2)
    End Sub

    ''' <summary>
    ''' Builds the "Search Hosts" dock at full width. Its content comes from a template, not from
    ''' direct children, so the search controls are created when the dock builds its content.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlSearchHostsDock() As Telerik.Web.UI.RadDock
        Dim dock As New Telerik.Web.UI.RadDock()
        SearchHostsDock = dock
        dock.ApplyStyleSheetSkin(Me)
        ' Wrapping control522 in a CompiledTemplateBuilder defers the construction of the whole
        ' search subtree to the dock.
        dock.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control522))
        dock.ID = "SearchHostsDock"
        dock.Title = "Search Hosts"
        dock.Width = New Unit(100.0, UnitType.Percentage)
        ' Docked mode, no drag handle and no default commands together leave the dock fixed in
        ' place, with no title-bar buttons to collapse or close it.
        dock.DockMode = Telerik.Web.UI.DockMode.Docked
        dock.DockHandle = Telerik.Web.UI.DockHandle.None
        dock.DefaultCommands = Telerik.Web.UI.Dock.DefaultCommands.None
        ' The dock may sit in any of six zone IDs, Zone1 through Zone6. Zone2 is the only one
        ' built here, and it is where the dock is placed.
        dock.AllowedZones = New String() {"Zone1", "Zone2", "Zone3", "Zone4", "Zone5", "Zone6"}
        dock.CssClass = "rdDisabled"
        DirectCast(dock, IAttributeAccessor).SetAttribute("style", "border: 0px;")
        Me.__PageInspector_SetTraceData(New Object() {dock, Nothing, 138531, 9927, False})
        Return dock
    End Function

    ''' <summary>
    ''' Adds the dock straight into the zone's ControlCollection instead of through IParserAccessor.
    ''' The dock therefore becomes the zone's only child, with no whitespace literals around it.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control521(__ctrl As ControlCollection)
        Dim dock As Telerik.Web.UI.RadDock = __BuildControlSearchHostsDock()
        __ctrl.Add(dock)
    End Sub

    ''' <summary>
    ''' Builds the vertical zone Zone2, stores it in the Zone2 field and places the search dock
    ''' inside it.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlZone2() As Telerik.Web.UI.RadDockZone
        Dim zone As New Telerik.Web.UI.RadDockZone()
        Zone2 = zone
        zone.ApplyStyleSheetSkin(Me)
        zone.ID = "Zone2"
        zone.Orientation = System.Web.UI.WebControls.Orientation.Vertical
        ' EnableAnimation is set as a raw attribute through IAttributeAccessor, not as a typed
        ' property, so it ends up in the rendered tag as written.
        DirectCast(zone, IAttributeAccessor).SetAttribute("EnableAnimation", "true")
        zone.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        ' The zone gets z-index 30 marked !important, while RecentHostsRadMenu later gets z-index
        ' 10. That difference decides which one is painted on top where they overlap.
        DirectCast(zone, IAttributeAccessor).SetAttribute("style", "vertical-align: top; z-index: 30 !important;")
        __BuildControl__control521(zone.Controls)
        Me.__PageInspector_SetTraceData(New Object() {zone, Nothing, 138232, 10282, False})
        Return zone
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control572() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                " & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 148514, 68, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control575() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                            ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 149159, 46, True})
        Return literal
    End Function

    ''' <summary>
    ''' Opens two nested divs for the "Recent Hosts" header, an outer homePageTitle and an inner
    ''' HomePageHeader fixed at 22px. Both stay open until the literal from control577 closes them,
    ''' after Image1 has been placed between.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control576() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                            <div class=""homePageTitle"">" & vbCrLf & "                                                    <div class=""HomePageHeader"" style=""height: 22px !important; padding-top: 5px;"">" & vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 149277, 260, True})
        Return literal
    End Function

    ''' <summary>
    ''' Header icon stored in the Image1 field. Baseline alignment plus a 3px left padding line it
    ''' up with the header text that follows.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlImage1() As System.Web.UI.WebControls.Image
        Dim img As New System.Web.UI.WebControls.Image()
        Image1 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image1"
        img.ImageUrl = "~/images/black-hosts-16.png"
        img.ImageAlign = ImageAlign.Baseline
        DirectCast(img, IAttributeAccessor).SetAttribute("style", "padding-left: 3px;")
        Me.__PageInspector_SetTraceData(New Object() {img, Nothing, 149537, 128, False})
        Return img
    End Function

    ''' <summary>
    ''' Writes a non-breaking space and the header text, then closes both divs opened by control576.
    ''' These two literals must stay paired or the markup nesting breaks.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control577() As LiteralControl
        Dim literal As New LiteralControl("&nbsp;Recent Hosts" & vbCrLf & "                                                    </div>" & vbCrLf & "                                                </div>" & vbCrLf & "                                            " & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 149665, 226, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control578() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 149950, 46, True})
        Return literal
    End Function

    ''' <summary>
    ''' A DataBoundLiteralControl with one static slot and one bound slot renders static slot 0
    ''' followed by bound slot 0. Here that is an indentation string and then the row's HostID.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control583() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(1, 1)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                                        ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control583
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 150973, 77, False})
        Return literal
    End Function

    ''' <summary>
    ''' Me.Eval reads from the data item currently being bound, which is the grid row this cell
    ''' belongs to. Convert.ToString turns a null or DBNull HostID into an empty string. For
    ''' example, HostID 42 renders as "42" after the indentation.
    ''' </summary>
    Public Sub __DataBind__control583(sender As Object, e As EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Container = CType(CObj(target.BindingContainer), Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Convert.ToString(Me.Eval("HostID"), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control582(__ctrl As Control)
        Dim literal As DataBoundLiteralControl = __BuildControl__control583()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
    End Sub

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control584(__ctrl As TableItemStyle)
    End Sub

    ''' <summary>
    ''' Hidden integer column keyed "HostID". Its item template is the bound literal above, so each
    ''' row still binds its HostID even though the column is not displayed.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control581() As Telerik.Web.UI.GridTemplateColumn
        Dim column As New Telerik.Web.UI.GridTemplateColumn()
        ' Passing Nothing as the extract method makes the template one-way: values are bound into
        ' the cell, but nothing is read back out of it.
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control582), Nothing)
        column.DataField = "HostID"
        column.UniqueName = "HostID"
        column.SortExpression = "HostID"
        column.HeaderText = "HostID"
        column.DataType = GetType(Integer)
        column.Visible = False
        __BuildControl__control584(column.ItemStyle)
        Return column
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control587() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                    ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 151552, 54, True})
        Return literal
    End Function

    ''' <summary>
    ''' The single child entry in each row's action menu, "Manual Credentials for Remote Session
    ''' Launch", shown with a credentials icon and a pointer cursor. Unlike the root item, it sets
    ''' neither PostBack nor Value.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control592() As Telerik.Web.UI.RadMenuItem
        Dim item As New Telerik.Web.UI.RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.FocusedCssClass = "BaseColor"
        item.Text = "Manual Credentials for Remote Session Launch"
        item.ImageUrl = "~/images/black-credentials-16.png"
        DirectCast(item, IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 152565, 173, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control591(__ctrl As Telerik.Web.UI.RadMenuItemCollection)
        Dim item As Telerik.Web.UI.RadMenuItem = __BuildControl__control592()
        __ctrl.Add(item)
    End Sub

    ''' <summary>
    ''' Root item of each row's action menu. It shows only an icon, with separate URLs for the
    ''' normal, hovered and expanded states, and carries the Value "RootMenu". PostBack is off, so
    ''' clicking it opens its group on the client without a round trip.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control590() As Telerik.Web.UI.RadMenuItem
        Dim item As New Telerik.Web.UI.RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        ' The child group opens 1px to the right of and 2px below its default position.
        item.GroupSettings.OffsetY = 2
        item.GroupSettings.OffsetX = 1
        item.PostBack = False
        DirectCast(item, IAttributeAccessor).SetAttribute("style", "height:18px; margin-top: -2px; cursor: pointer;")
        item.ImageUrl = "~/images/action3.png"
        item.HoveredImageUrl = "~/images/action3_hover.png"
        item.ExpandedImageUrl = "~/images/action3_expanded.png"
        item.Value = "RootMenu"
        __BuildControl__control591(item.Items)
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 152125, 779, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control589(__ctrl As Telerik.Web.UI.RadMenuItemCollection)
        Dim item As Telerik.Web.UI.RadMenuItem = __BuildControl__control590()
        __ctrl.Add(item)
    End Sub

    ''' <summary>
    ''' Builds the per-row action menu. It has one root item holding one child item, and its
    ''' ItemClick event is wired to RecentHostsRadMenu_ItemClick. Every grid row gets its own
    ''' instance with the ID RecentHostsRadMenu, and the row's naming container keeps those IDs
    ''' distinct on the client.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control588() As Telerik.Web.UI.RadMenu
        Dim menu As New Telerik.Web.UI.RadMenu()
        menu.TemplateControl = Me
        menu.ApplyStyleSheetSkin(Me)
        menu.ID = "RecentHostsRadMenu"
        ' ApplyStyleSheetSkin runs first, so the explicit Skin and the colour settings that follow
        ' override any values the theme supplied.
        menu.Skin = "Metro"
        menu.DefaultGroupSettings.ExpandDirection = Telerik.Web.UI.ExpandDirection.Down
        menu.EnableScreenBoundaryDetection = False
        DirectCast(menu, IAttributeAccessor).SetAttribute("style", "padding-left: 15px; z-index: 10;")
        ' Transparent border, back and fore colours leave only the root item's image visible in
        ' the cell.
        menu.BorderColor = System.Drawing.Color.Transparent
        menu.BackColor = System.Drawing.Color.Transparent
        menu.ForeColor = System.Drawing.Color.Transparent
        ' The menu opens on click instead of on hover. Combined with the root's disabled PostBack,
        ' the first click only expands the group.
        menu.ClickToOpen = True
        ' Durations of 1 make the expand and collapse effectively instant.
        menu.ExpandAnimation.Duration = 1
        menu.CollapseAnimation.Duration = 1
        __BuildControl__control589(menu.Items)
        AddHandler menu.ItemClick, AddressOf RecentHostsRadMenu_ItemClick
        Me.__PageInspector_SetTraceData(New Object() {menu, Nothing, 151606, 1444, False})
        Return menu
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control593() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 153050, 66, True})
        Return literal
    End Function

    ''' <summary>
    ''' Item template for the Actions cell. Each row gets a leading literal, its own menu and a
    ''' trailing literal.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control586(__ctrl As Control)
        Dim literal1 As LiteralControl = __BuildControl__control587()
        Dim menu As Telerik.Web.UI.RadMenu
        Dim literal2 As LiteralControl
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal1)
        menu = __BuildControl__control588()
        parser.AddParsedSubObject(menu)
        literal2 = __BuildControl__control593()
        parser.AddParsedSubObject(literal2)
    End Sub

    ''' <summary>
    ''' Actions column, 60px wide in both header and cells, with filtering turned off. Its template
    ''' places the action menu in every row.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control585() As Telerik.Web.UI.GridTemplateColumn
        Dim column As New Telerik.Web.UI.GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control586), Nothing)
        column.UniqueName = "ActionsColumn"
        column.HeaderText = "Actions"
        column.AllowFiltering = False
        column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
        column.ItemStyle.HorizontalAlign = HorizontalAlign.Left
        column.HeaderStyle.Width = New Unit(60.0, UnitType.Pixel)
        column.ItemStyle.Width = New Unit(60.0, UnitType.Pixel)
        Return column
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control596() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 153537, 58, True})
        Return literal
    End Function

    ''' <summary>
    ''' Per-row host icon. The inline style scales the 16px image down to 14px and centres it
    ''' vertically against the link text.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control597() As System.Web.UI.WebControls.Image
        Dim img As New System.Web.UI.WebControls.Image()
        img.TemplateControl = Me
        img.ApplyStyleSheetSkin(Me)
        img.ID = "HostImage"
        img.BorderWidth = New Unit(0.0, UnitType.Pixel)
        img.ImageUrl = "~/images/black-hosts-16.png"
        DirectCast(img, IAttributeAccessor).SetAttribute("style", "vertical-align: middle; width: 14px; height: 14px;")
        Me.__PageInspector_SetTraceData(New Object() {img, Nothing, 153595, 169, False})
        Return img
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control598() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 153764, 58, True})
        Return literal
    End Function

    ''' <summary>
    ''' Supplies the link's visible text. The host name is HTML-encoded, so a name such as "a&lt;b"
    ''' displays literally instead of being parsed as markup.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control600() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(1, 1)
        AddHandler literal.DataBinding, AddressOf __DataBind__control600
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 154244, 45, False})
        Return literal
    End Function

    Public Sub __DataBind__control600(sender As Object, e As EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Container = CType(CObj(target.BindingContainer), Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("HostName")), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Each row's host link. Clicking it raises a command named RemoteSession, and the
    ''' CommandArgument assigned during data binding travels with it up through the grid row.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control599() As LinkButton
        Dim link As New LinkButton()
        link.TemplateControl = Me
        link.ApplyStyleSheetSkin(Me)
        link.ID = "LinkButton1"
        link.CssClass = "GridHyperlink"
        link.CommandName = "RemoteSession"
        Dim literal As DataBoundLiteralControl = __BuildControl__control600()
        Dim parser As IParserAccessor = link
        parser.AddParsedSubObject(literal)
        AddHandler link.DataBinding, AddressOf __DataBinding__control599
        Me.__PageInspector_SetTraceData(New Object() {link, Nothing, 153822, 484, False})
        Return link
    End Function

    ''' <summary>
    ''' Builds the CommandArgument by joining seven row fields with "¿". The fields, in order, are
    ''' HostID, HostName, HostType, OperatingSystem, RemoteConnectionType,
    ''' RemoteConnectionPortNumber and RemoteConnectionParameters. Only the second, third and fourth
    ''' fields are HTML-encoded.
    ''' </summary>
    Public Sub __DataBinding__control599(sender As Object, e As EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As LinkButton = CType(sender, LinkButton)
        Container = CType(CObj(target.BindingContainer), Telerik.Web.UI.GridItem)
        Dim format As String = "{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}"
        Dim values As Object() = New Object() {
            Me.Eval("HostID"),
            System.Web.HttpUtility.HtmlEncode(Me.Eval("HostName")),
            System.Web.HttpUtility.HtmlEncode(Me.Eval("HostType")),
            System.Web.HttpUtility.HtmlEncode(Me.Eval("OperatingSystem")),
            Me.Eval("RemoteConnectionType"),
            Me.Eval("RemoteConnectionPortNumber"),
            Me.Eval("RemoteConnectionParameters")}
        ' String.Format writes a null or DBNull field as an empty string, so field positions do
        ' not move. For example, HostID 7, HostName "db&1", HostType "Server", OperatingSystem
        ' "Linux", connection type "ssh", port 22 and no parameters give
        ' "7¿db&amp;1¿Server¿Linux¿ssh¿22¿".
        target.CommandArgument = Convert.ToString(String.Format(format, values), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control601() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 154306, 58, True})
        Return literal
    End Function

    ''' <summary>
    ''' Item template for the host-name cell. It adds, in order, a literal, the host icon, a
    ''' literal, the RemoteSession link and a trailing literal, so the icon renders just before the
    ''' link.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control595(__ctrl As Control)
        Dim literal1 As LiteralControl = __BuildControl__control596()
        Dim img As System.Web.UI.WebControls.Image
        Dim literal2 As LiteralControl
        Dim link As LinkButton
        Dim literal3 As LiteralControl
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal1)
        img = __BuildControl__control597()
        parser.AddParsedSubObject(img)
        literal2 = __BuildControl__control598()
        parser.AddParsedSubObject(literal2)
        link = __BuildControl__control599()
        parser.AddParsedSubObject(link)
        literal3 = __BuildControl__control601()
        parser.AddParsedSubObject(literal3)
    End Sub
End Class
End Namespace
