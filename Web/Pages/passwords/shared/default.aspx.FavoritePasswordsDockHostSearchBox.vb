Namespace ASP
    Partial Public Class passwords_shared_default_aspx
        Inherits Global.passwords_shared_default

        ''' <summary>
        ''' Fills the master table's column collection. The grid shows columns in the order they are
        ''' added, so the ten template columns come first and the date-time column comes last,
        ''' eleven in all. Moving an Add call moves that column on screen. The two variables
        ''' declared without a value get their values further down, just before their own Add calls.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control392(ByVal __ctrl As Telerik.Web.UI.GridColumnCollection)
            Dim templateColumn1 As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control393()
            __ctrl.Add(templateColumn1)
            Dim templateColumn10 As Telerik.Web.UI.GridTemplateColumn
            Dim dateTimeColumn As Telerik.Web.UI.GridDateTimeColumn
            Dim templateColumn2 As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control416()
            __ctrl.Add(templateColumn2)
            Dim templateColumn3 As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control436()
            __ctrl.Add(templateColumn3)
            Dim templateColumn4 As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control443()
            __ctrl.Add(templateColumn4)
            Dim templateColumn5 As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control452()
            __ctrl.Add(templateColumn5)
            Dim templateColumn6 As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control456()
            __ctrl.Add(templateColumn6)
            Dim templateColumn7 As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control460()
            __ctrl.Add(templateColumn7)
            Dim templateColumn8 As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control467()
            __ctrl.Add(templateColumn8)
            Dim templateColumn9 As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control470()
            __ctrl.Add(templateColumn9)
            templateColumn10 = __BuildControl__control503()
            __ctrl.Add(templateColumn10)
            dateTimeColumn = __BuildControl__control508()
            ' The date-time column is added last of all, so it renders after every template
            ' column.
            __ctrl.Add(dateTimeColumn)
        End Sub

        ''' <summary>
        ''' Sets up the grid's master table view in three parts: the template for an empty view, the
        ''' key fields kept for each row, and the columns. The grid builder calls it once, passing
        ''' the grid's own MasterTableView.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control389(ByVal __ctrl As Telerik.Web.UI.GridTableView)
            ' The template is wrapped in a builder delegate, so its content is not built here. It
            ' is built only when the table view instantiates the template, which happens when
            ' there are no rows to show.
            __ctrl.NoRecordsTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control390))
            ' Every name listed here is read from each bound row and kept as that row's key values
            ' on the server. The bound data must therefore expose a field with each of these
            ' names, and renaming a field in the data source means changing it here too.
            __ctrl.DataKeyNames = New String() {"PasswordID", "PasswordListID", "PasswordList", "Title", "Description", "Permissions", "FavoritePasswordID", "PasswordACLID", "DocumentID", "LinkID", "PrivatePasswordList", "UserName", "ProvideAccessReason", "PasswordResetEnabled", "ScriptID", "AccountType", "CheckInAt", "RequiresCheckOut", "CheckOutUserID", "CheckOutUserName", "ChangeOnCheckin", "PropagatePermissions", "Notes"}
            ' The client list holds the same names in the same order, except Notes. Notes is
            ' therefore available among the server-side keys but is not sent to the browser as a
            ' client key value.
            __ctrl.ClientDataKeyNames = New String() {"PasswordID", "PasswordListID", "PasswordList", "Title", "Description", "Permissions", "FavoritePasswordID", "PasswordACLID", "DocumentID", "LinkID", "PrivatePasswordList", "UserName", "ProvideAccessReason", "PasswordResetEnabled", "ScriptID", "AccountType", "CheckInAt", "RequiresCheckOut", "CheckOutUserID", "CheckOutUserName", "ChangeOnCheckin", "PropagatePermissions"}
            ' The columns are built after the key names are set, and they fill the table view's
            ' own column collection in place.
            __BuildControl__control392(__ctrl.Columns)
        End Sub

        ''' <summary>
        ''' Grouping comparisons ignore letter case, so values that differ only in case fall into
        ''' one group.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control509(ByVal __ctrl As Telerik.Web.UI.GridGroupingSettings)
            __ctrl.CaseSensitive = False
        End Sub

        ''' <summary>
        ''' Row selection is turned off in the browser, so clicking a row does not mark it as
        ''' selected.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control511(ByVal __ctrl As Telerik.Web.UI.GridSelecting)
            __ctrl.AllowRowSelect = False
        End Sub

        ''' <summary>
        ''' Users can drag column widths and fit a column to its content, while rows keep a fixed
        ''' height. With ResizeGridOnColumnResize off, widening one column does not widen the whole
        ''' grid. With clipping off, cell content is not cut off when a column is narrowed.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control512(ByVal __ctrl As Telerik.Web.UI.GridResizing)
            __ctrl.AllowResizeToFit = True
            __ctrl.AllowColumnResize = True
            __ctrl.AllowRowResize = False
            __ctrl.ResizeGridOnColumnResize = False
            __ctrl.ClipCellContentOnResize = False
            __ctrl.EnableRealTimeResize = False
        End Sub

        ''' <summary>
        ''' Sets how the grid behaves in the browser: columns cannot be reordered and rows highlight
        ''' on hover. The selecting and resizing sub-settings are then filled in by their own
        ''' helpers, each receiving the object that these client settings already own.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control510(ByVal __ctrl As Telerik.Web.UI.GridClientSettings)
            __ctrl.AllowColumnsReorder = False
            __ctrl.EnableRowHoverStyle = True
            __BuildControl__control511(__ctrl.Selecting)
            __BuildControl__control512(__ctrl.Resizing)
        End Sub

        ''' <summary>
        ''' Sets how the filter menu closes: an OutQuint easing that runs for 200 milliseconds.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control514(ByVal __ctrl As Telerik.Web.UI.AnimationSettings)
            __ctrl.Type = Telerik.Web.UI.AnimationType.OutQuint
            __ctrl.Duration = 200
        End Sub

        ''' <summary>
        ''' Gives the grid's filter menu the Metro skin and configures its collapse animation. The
        ''' casts only choose which declared member is set; the object is the same filter menu each
        ''' time.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control513(ByVal __ctrl As Telerik.Web.UI.GridFilterMenu)
            DirectCast(__ctrl, Telerik.Web.UI.RadDataBoundControl).Skin = "Metro"
            DirectCast(__ctrl, Telerik.Web.UI.RadDataBoundControl).EnableTheming = True
            __BuildControl__control514(DirectCast(__ctrl, Telerik.Web.UI.RadMenu).CollapseAnimation)
        End Sub

        ''' <summary>
        ''' Creates the favorite-passwords grid and returns it for the panel builder to add. It
        ''' stores the grid in the page's FavoritePasswordsGrid field before configuring it, and
        ''' that assignment is what lets other page code reach this instance.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlFavoritePasswordsGrid() As Telerik.Web.UI.RadGrid
            Dim grid As Telerik.Web.UI.RadGrid = New Telerik.Web.UI.RadGrid()
            FavoritePasswordsGrid = grid
            ' The stylesheet skin is applied before any property is set. Every explicit setting
            ' below therefore overrides a matching skin value instead of being overwritten by it.
            DirectCast(grid, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
            DirectCast(grid, System.Web.UI.Control).ID = "FavoritePasswordsGrid"
            grid.AllowPaging = True
            grid.AllowSorting = True
            grid.Skin = "Metro"
            ' Header text does not wrap, so a long header widens its column instead of breaking
            ' onto a second line.
            DirectCast(grid.HeaderStyle, System.Web.UI.WebControls.TableItemStyle).Wrap = False
            ' With automatic columns off, only the columns built for the master table view appear;
            ' fields in the data that have no column stay hidden.
            grid.AutoGenerateColumns = False
            DirectCast(grid, System.Web.UI.IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
            grid.ShowStatusBar = True
            grid.EnableLinqExpressions = False
            ' Shows ten rows per page with the advanced pager. For example, 23 rows give three
            ' pages, and the last page holds three rows.
            grid.PageSize = 10
            grid.PagerStyle.Mode = Telerik.Web.UI.GridPagerMode.Advanced
            ' An inline style pulls the grid up by five pixels, closer to the content above it.
            DirectCast(grid, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: -5px;")
            ' The sub-objects are configured after the grid's own properties. Each helper receives
            ' an object the grid already owns, so nothing is assigned back to the grid.
            __BuildControl__control389(grid.MasterTableView)
            __BuildControl__control509(grid.GroupingSettings)
            __BuildControl__control510(grid.ClientSettings)
            __BuildControl__control513(grid.FilterMenu)
            Me.__PageInspector_SetTraceData(New Object() {grid, Nothing, 106539, 31225, False})
            Return grid
        End Function

        ''' <summary>
        ''' Returns only whitespace, a line break followed by 48 spaces, which renders after the
        ''' grid inside the panel.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control515() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & Space(48))
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 137764, 50, True})
            Return literal
        End Function

        ''' <summary>
        ''' Creates the AJAX panel that wraps the grid and stores it in FavoritesPanel. Children are
        ''' added through IParserAccessor in render order: a leading literal, the grid, then
        ''' trailing whitespace. Swapping the calls would move the grid relative to the surrounding
        ''' markup.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlFavoritesPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim panel As Telerik.Web.UI.RadAjaxPanel = New Telerik.Web.UI.RadAjaxPanel()
            FavoritesPanel = panel
            DirectCast(panel, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
            DirectCast(panel, System.Web.UI.Control).ID = "FavoritesPanel"
            Dim leadingLiteral As System.Web.UI.LiteralControl = __BuildControl__control388()
            Dim grid As Telerik.Web.UI.RadGrid
            Dim trailingLiteral As System.Web.UI.LiteralControl
            Dim parser As System.Web.UI.IParserAccessor = panel
            parser.AddParsedSubObject(leadingLiteral)
            ' The grid builder also fills FavoritePasswordsGrid, so that field is set by the time
            ' the grid is added to the panel.
            grid = __BuildControlFavoritePasswordsGrid()
            parser.AddParsedSubObject(grid)
            trailingLiteral = __BuildControl__control515()
            parser.AddParsedSubObject(trailingLiteral)
            Me.__PageInspector_SetTraceData(New Object() {panel, Nothing, 106428, 31409, False})
            Return panel
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control516() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & Space(44))
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 137837, 46, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds the favorites div and stores it in Favorites_Div. Its children are added in
        ''' render order: a leading literal, an image, a middle literal, the AJAX panel holding the
        ''' grid, and trailing whitespace.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlFavorites_Div() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim div As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Favorites_Div = div
            div.TemplateControl = Me
            div.ID = "Favorites_Div"
            ' The break-all rule lets long unbroken text inside the section wrap at any character
            ' instead of stretching the div wider.
            DirectCast(div, System.Web.UI.IAttributeAccessor).SetAttribute("style", "word-break: break-all;")
            Dim leadingLiteral As System.Web.UI.LiteralControl = __BuildControl__control386()
            Dim image As System.Web.UI.WebControls.Image
            Dim middleLiteral As System.Web.UI.LiteralControl
            Dim panel As Telerik.Web.UI.RadAjaxPanel
            Dim trailingLiteral As System.Web.UI.LiteralControl
            Dim parser As System.Web.UI.IParserAccessor = div
            parser.AddParsedSubObject(leadingLiteral)
            image = __BuildControlImage7()
            parser.AddParsedSubObject(image)
            middleLiteral = __BuildControl__control387()
            parser.AddParsedSubObject(middleLiteral)
            ' Building the panel also builds the grid, so both FavoritesPanel and
            ' FavoritePasswordsGrid are set once this call returns.
            panel = __BuildControlFavoritesPanel()
            parser.AddParsedSubObject(panel)
            trailingLiteral = __BuildControl__control516()
            parser.AddParsedSubObject(trailingLiteral)
            Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 105771, 32118, False})
            Return div
        End Function

        ''' <summary>
        ''' Trailing whitespace for the dock's content, made of two line breaks and 40 spaces. It is
        ''' created while that content is built, and its TemplateControl is set to the page.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control517() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(40))
            literal.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 137889, 44, True})
            Return literal
        End Function

        ''' <summary>
        ''' Runs when the dock instantiates its ContentTemplate. It adds a literal, the favorites
        ''' div and a literal to the container it is given. The builders that fill Favorites_Div,
        ''' FavoritesPanel and FavoritePasswordsGrid therefore run at that point, not when the dock
        ''' itself is constructed.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control384(ByVal __ctrl As System.Web.UI.Control)
            Dim leadingLiteral As System.Web.UI.LiteralControl = __BuildControl__control385()
            Dim div As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim trailingLiteral As System.Web.UI.LiteralControl
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(leadingLiteral)
            div = __BuildControlFavorites_Div()
            parser.AddParsedSubObject(div)
            trailingLiteral = __BuildControl__control517()
            parser.AddParsedSubObject(trailingLiteral)
        End Sub

        ''' <summary>
        ''' Creates the Favorite Passwords dock, stores it in FavoritePasswordsDock and returns it
        ''' for Zone5's builder to add.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlFavoritePasswordsDock() As Telerik.Web.UI.RadDock
            Dim dock As Telerik.Web.UI.RadDock = New Telerik.Web.UI.RadDock()
            FavoritePasswordsDock = dock
            DirectCast(dock, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
            ' At this point the content template is only a delegate; nothing inside it is built
            ' until the dock instantiates it.
            dock.ContentTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control384))
            DirectCast(dock, System.Web.UI.Control).ID = "FavoritePasswordsDock"
            dock.Title = "Favorite Passwords"
            ' A width of 100 percent makes the dock fill the width of the zone that holds it.
            dock.Width = New System.Web.UI.WebControls.Unit(100.0, System.Web.UI.WebControls.UnitType.Percentage)
            ' The dock is docked, has no drag handle and shows no default commands. The user has
            ' nothing to drag it by, and no title-bar buttons appear.
            dock.DockMode = Telerik.Web.UI.DockMode.Docked
            dock.DockHandle = Telerik.Web.UI.DockHandle.None
            dock.DefaultCommands = Telerik.Web.UI.Dock.DefaultCommands.None
            ' The dock may only be placed in one of these six zone IDs; Zone5, which holds it
            ' here, is one of them.
            dock.AllowedZones = New String() {"Zone1", "Zone2", "Zone3", "Zone4", "Zone5", "Zone6"}
            DirectCast(dock, Telerik.Web.UI.RadWebControl).CssClass = "rdDisabled"
            DirectCast(dock, System.Web.UI.IAttributeAccessor).SetAttribute("style", "border: 0px;")
            Me.__PageInspector_SetTraceData(New Object() {dock, Nothing, 105412, 32595, False})
            Return dock
        End Function

        ''' <summary>
        ''' Adds the dock directly to the zone's control collection with Controls.Add, rather than
        ''' through the parser accessor used for the other containers.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control383(ByVal __ctrl As System.Web.UI.ControlCollection)
            Dim dock As Telerik.Web.UI.RadDock = __BuildControlFavoritePasswordsDock()
            __ctrl.Add(dock)
        End Sub

        ''' <summary>
        ''' Creates Zone5, a vertical dock zone with no border stored in the Zone5 field. It places
        ''' the favorites dock inside the zone before returning it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlZone5() As Telerik.Web.UI.RadDockZone
            Dim zone As Telerik.Web.UI.RadDockZone = New Telerik.Web.UI.RadDockZone()
            Zone5 = zone
            DirectCast(zone, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
            DirectCast(zone, System.Web.UI.Control).ID = "Zone5"
            zone.Orientation = System.Web.UI.WebControls.Orientation.Vertical
            DirectCast(zone, System.Web.UI.IAttributeAccessor).SetAttribute("EnableAnimation", "true")
            DirectCast(zone, Telerik.Web.UI.RadWebControl).BorderStyle = System.Web.UI.WebControls.BorderStyle.None
            ' The inline z-index of 10 is marked !important, so a z-index set for this element in
            ' a stylesheet cannot override it.
            DirectCast(zone, System.Web.UI.IAttributeAccessor).SetAttribute("style", "z-index: 10 !important;")
            __BuildControl__control383(zone.Controls)
            Me.__PageInspector_SetTraceData(New Object() {zone, Nothing, 105134, 32929, False})
            Return zone
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control518() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & Space(28))
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 138063, 30, True})
            Return literal
        End Function

        ''' <summary>
        ''' Creates the top-aligned table cell RadDockColumn1 and fills it with Zone1, Zone3 and
        ''' Zone5, in that order from top to bottom, separated by literals. The order of the
        ''' AddParsedSubObject calls decides which zone renders first.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadDockColumn1() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim cell As System.Web.UI.HtmlControls.HtmlTableCell = New System.Web.UI.HtmlControls.HtmlTableCell("td")
            RadDockColumn1 = cell
            cell.ID = "RadDockColumn1"
            DirectCast(cell, System.Web.UI.IAttributeAccessor).SetAttribute("style", "vertical-align: top;")
            Dim literal1 As System.Web.UI.LiteralControl = __BuildControl__control106()
            Dim zone1 As Telerik.Web.UI.RadDockZone
            Dim literal2 As System.Web.UI.LiteralControl
            Dim zone3 As Telerik.Web.UI.RadDockZone
            Dim literal3 As System.Web.UI.LiteralControl
            Dim zone5 As Telerik.Web.UI.RadDockZone
            Dim literal4 As System.Web.UI.LiteralControl
            Dim parser As System.Web.UI.IParserAccessor = cell
            parser.AddParsedSubObject(literal1)
            zone1 = __BuildControlZone1()
            parser.AddParsedSubObject(zone1)
            literal2 = __BuildControl__control246()
            parser.AddParsedSubObject(literal2)
            zone3 = __BuildControlZone3()
            parser.AddParsedSubObject(zone3)
            literal3 = __BuildControl__control382()
            parser.AddParsedSubObject(literal3)
            ' Building Zone5 also builds the favorites dock inside it, so FavoritePasswordsDock is
            ' set by the time Zone5 is added to the cell.
            zone5 = __BuildControlZone5()
            parser.AddParsedSubObject(zone5)
            literal4 = __BuildControl__control518()
            parser.AddParsedSubObject(literal4)
            Me.__PageInspector_SetTraceData(New Object() {cell, Nothing, 36980, 101118, False})
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control519() As System.Web.UI.LiteralControl
            ' Whitespace only: two line breaks followed by 28 spaces.
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(28))
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 138098, 32, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control520() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & Space(32))
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 138198, 34, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control523() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & Space(44))
            ' Its TemplateControl is set to the page, unlike the plain whitespace literals around
            ' it.
            literal.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 138830, 46, True})
            Return literal
        End Function

        ''' <summary>
        ''' Opens the search header markup: a title div, a header div, a table, a row and a cell
        ''' with relative positioning. The controls built next go inside that cell. The literal from
        ''' the builder numbered 528 closes these tags, so the two literals must stay paired around
        ''' those controls.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control524() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(
                vbCrLf & Space(48) & "<div class=""homePageTitle"">" &
                vbCrLf & Space(52) & "<div class=""HomePageHeader"">" &
                vbCrLf & Space(56) & "<table style=""border: 0px; padding-top: 1px;"">" &
                vbCrLf & Space(60) & "<tr>" &
                vbCrLf & Space(64) & "<td style=""vertical-align: top; position: relative;"">" &
                vbCrLf & Space(68))
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 138948, 518, True})
            Return literal
        End Function

        ''' <summary>
        ''' Creates the host search box and stores it in SearchHostsTextbox. It is 260 by 24 pixels,
        ''' uses the Metro skin and has tab index 0.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlSearchHostsTextbox() As Telerik.Web.UI.RadTextBox
            Dim textBox As Telerik.Web.UI.RadTextBox = New Telerik.Web.UI.RadTextBox()
            SearchHostsTextbox = textBox
            DirectCast(textBox, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
            DirectCast(textBox, System.Web.UI.Control).ID = "SearchHostsTextbox"
            ' The 260-pixel width matches the 260-pixel min-width of the Search Hosts label cell
            ' written by the closing markup.
            DirectCast(textBox, Telerik.Web.UI.RadInputControl).Width = New System.Web.UI.WebControls.Unit(260.0, System.Web.UI.WebControls.UnitType.Pixel)
            DirectCast(textBox, System.Web.UI.IAttributeAccessor).SetAttribute("Filter", "Contains")
            DirectCast(textBox, Telerik.Web.UI.RadInputControl).Skin = "Metro"
            ' With AutoPostBack on, a committed change of value posts the page back so the server
            ' sees the new text. The browser also runs the client handler named
            ' showHideLoadingAnimation2 on the same change.
            DirectCast(textBox, Telerik.Web.UI.RadInputControl).AutoPostBack = True
            DirectCast(textBox, Telerik.Web.UI.RadInputControl).ClientEvents.OnValueChanged = "showHideLoadingAnimation2"
            DirectCast(textBox, Telerik.Web.UI.RadInputControl).Height = New System.Web.UI.WebControls.Unit(24.0, System.Web.UI.WebControls.UnitType.Pixel)
            DirectCast(textBox, Telerik.Web.UI.RadInputControl).TabIndex = 0S
            Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 139466, 226, False})
            Return textBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control525() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & Space(68))
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 139692, 70, True})
            Return literal
        End Function

        ''' <summary>
        ''' Creates the loading image and stores it in LoadingAnimation2. It starts hidden with
        ''' display: none and is absolutely positioned at right 3px, top 5px inside the relatively
        ''' positioned cell, which is the same spot the search button uses.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlLoadingAnimation2() As System.Web.UI.WebControls.Image
            Dim image As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
            LoadingAnimation2 = image
            image.ApplyStyleSheetSkin(Me)
            image.ID = "LoadingAnimation2"
            image.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
            image.BorderWidth = New System.Web.UI.WebControls.Unit(0.0, System.Web.UI.WebControls.UnitType.Pixel)
            ' Static client ID mode renders the id exactly as LoadingAnimation2, with no
            ' naming-container prefix, so script can find it by that literal id. A second element
            ' with the same id on the page would clash with it.
            image.ClientIDMode = System.Web.UI.ClientIDMode.Static
            image.ImageUrl = "~/images/loading.gif"
            DirectCast(image, System.Web.UI.IAttributeAccessor).SetAttribute("style", "position: absolute; right: 3px; top: 5px; display: none;")
            Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 139762, 205, False})
            Return image
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control526() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & Space(68))
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 139967, 70, True})
            Return literal
        End Function

        ''' <summary>
        ''' Creates the search image button and stores it in SearchButton2. It has a static client
        ''' id and is placed at right 3px, top 5px, sharing its spot with the hidden loading image.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlSearchButton2() As System.Web.UI.WebControls.ImageButton
            Dim button As System.Web.UI.WebControls.ImageButton = New System.Web.UI.WebControls.ImageButton()
            SearchButton2 = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "SearchButton2"
            button.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
            button.BorderWidth = New System.Web.UI.WebControls.Unit(0.0, System.Web.UI.WebControls.UnitType.Pixel)
            button.ClientIDMode = System.Web.UI.ClientIDMode.Static
            button.ImageUrl = "~/images/black-search-16.png"
            DirectCast(button, System.Web.UI.IAttributeAccessor).SetAttribute("style", "position: absolute; right: 3px; top: 5px;")
            Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 140037, 200, False})
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control527() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(" " & vbCrLf & Space(68))
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 140237, 71, True})
            Return literal
        End Function

        ''' <summary>
        ''' Creates the clear button and stores it in EraseButton2. It has a tooltip and a static
        ''' client id.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlEraseButton2() As System.Web.UI.WebControls.ImageButton
            Dim button As System.Web.UI.WebControls.ImageButton = New System.Web.UI.WebControls.ImageButton()
            EraseButton2 = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "EraseButton2"
            button.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
            button.BorderWidth = New System.Web.UI.WebControls.Unit(0.0, System.Web.UI.WebControls.UnitType.Pixel)
            button.ClientIDMode = System.Web.UI.ClientIDMode.Static
            button.ImageUrl = "~/images/black-clean-16.png"
            button.ToolTip = "Click to clear the search textbox"
            ' At right 23px the button sits 20 pixels further left than the search button, so the
            ' two are not stacked on one spot.
            DirectCast(button, System.Web.UI.IAttributeAccessor).SetAttribute("style", "position: absolute; right: 23px; top: 5px;")
            Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 140308, 243, False})
            Return button
        End Function

        ''' <summary>
        ''' Closes the cell, row, table and both divs opened by the builder numbered 524. Before
        ''' closing the row, it adds a second, bottom-aligned cell holding the Search Hosts label.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control528() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(
                " " & vbCrLf & Space(64) & "</td>" &
                vbCrLf & Space(64) & "<td class=""homePageTitle"" style=""vertical-align: bottom; min-width: 260px;"">&nbsp;Search Hosts</td>" &
                vbCrLf & Space(60) & "</tr>" &
                vbCrLf & Space(56) & "</table>" & Space(56) &
                vbCrLf & Space(52) & "</div>" & Space(53) &
                vbCrLf & Space(49) & "</div>" &
                vbCrLf & vbCrLf & Space(44))
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 140551, 644, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control529() As System.Web.UI.LiteralControl
            ' Whitespace only: one line break followed by 44 spaces.
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & Space(44))
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 141254, 46, True})
            Return literal
        End Function

        ''' <summary>
        ''' A literal holding the message for an empty result. It tells the user that nothing
        ''' matched or that search criteria are still needed, and its TemplateControl is set to the
        ''' page.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control532() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(
                vbCrLf & Space(52) & "<div>No records found or you must enter some search criteria.</div>" &
                vbCrLf & Space(48))
            literal.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 142008, 171, True})
            Return literal
        End Function

        ''' <summary>
        ''' Takes the container that a template is instantiated into and adds the message literal as
        ''' its only child. Each call builds a new literal, so every container gets its own
        ''' instance.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control531(ByVal __ctrl As System.Web.UI.Control)
            Dim literal As System.Web.UI.LiteralControl = __BuildControl__control532()
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal)
        End Sub

        ''' <summary>
        ''' Builds a literal with one fixed part and one data-bound part. Static slot 0 holds a line
        ''' break and 56 spaces. The data-bound slot is filled when DataBinding fires and the
        ''' attached handler runs. Rendering writes the static part before the bound part, so the
        ''' whitespace always comes first.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control536() As System.Web.UI.DataBoundLiteralControl
            Dim literal As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(1, 1)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & Space(56))
            ' DataBinding is the only event wired to this literal here, so the data-bound part
            ' depends on this handler running during binding.
            AddHandler literal.DataBinding, AddressOf __DataBind__control536
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 142530, 77, False})
            Return literal
        End Function
    End Class
End Namespace
