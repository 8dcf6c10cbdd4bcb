Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    ''' <summary>
    ''' Fills in the ClientSettings object that __BuildControlSearchPasswordsGrid passes in, after
    ''' the grid's own properties are already set.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control238(ByVal __ctrl As Telerik.Web.UI.GridClientSettings)
        ' Column drag-reordering stays off while row hover highlighting is on; both are
        ' client-side behaviours of the grid.
        __ctrl.AllowColumnsReorder = False
        __ctrl.EnableRowHoverStyle = True

        ' The Selecting and Resizing sub-objects are handed on to further builders in that order;
        ' their settings are not made here.
        Me.__BuildControl__control239(__ctrl.Selecting)
        Me.__BuildControl__control240(__ctrl.Resizing)
    End Sub

    ''' <summary>
    ''' Describes the collapse animation of the grid's filter menu and is reached only through
    ''' __BuildControl__control241.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control242(ByVal __ctrl As Telerik.Web.UI.AnimationSettings)
        __ctrl.Type = Telerik.Web.UI.AnimationType.OutQuint
        ' Duration is in milliseconds, so the menu collapses over 0.3 seconds along an OutQuint
        ' easing curve.
        __ctrl.Duration = 300

    End Sub

    ''' <summary>
    ''' Configures the grid's FilterMenu with the same "Metro" skin as the grid, so the drop-down
    ''' matches the grid's look.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control241(ByVal __ctrl As Telerik.Web.UI.GridFilterMenu)
        __ctrl.Skin = "Metro"
        __ctrl.EnableTheming = True
        ' The filter menu's existing CollapseAnimation object is configured in place, not
        ' replaced.
        Me.__BuildControl__control242(__ctrl.CollapseAnimation)
    End Sub

    ''' <summary>
    ''' Creates the RadGrid for search results. It sets the grid-level options first, then
    ''' configures its master table, grouping, client settings and filter menu. It returns the grid
    ''' to __BuildControlPasswordsPanel, which makes it the panel's second child.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSearchPasswordsGrid() As Telerik.Web.UI.RadGrid

        Dim __ctrl As Telerik.Web.UI.RadGrid

        __ctrl = New Telerik.Web.UI.RadGrid

        ' The page field is assigned before any property is set, so page code sees this same
        ' instance once the builder has run.
        Me.SearchPasswordsGrid = __ctrl
        ' Applies the page's style-sheet theme skin for RadGrid first; every property assigned
        ' after this overrides a skin value of the same name.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SearchPasswordsGrid"
        __ctrl.AllowPaging = True
        __ctrl.AllowSorting = True
        ' "Metro" is a Telerik skin name, separate from the ASP.NET theme skin applied just above.
        __ctrl.Skin = "Metro"
        __ctrl.HeaderStyle.Wrap = False
        ' Columns are not built from the data source, so the master table view configured below
        ' has to supply them.
        __ctrl.AutoGenerateColumns = False
        __ctrl.Attributes.Add("AllowColumnResize", "True")
        __ctrl.EnableLinqExpressions = False
        ' With paging on, a result of 25 rows shows as three pages of 10, 10 and 5 rows.
        __ctrl.PageSize = 10
        __ctrl.ShowStatusBar = True
        __ctrl.PagerStyle.Mode = Telerik.Web.UI.GridPagerMode.Advanced
        ' The negative top margin pulls the grid 5 pixels up toward the content above it inside
        ' the panel.
        __ctrl.Attributes.Add("style", "margin-top: -5px;")
        ' Sub-objects are configured only after the grid-level properties; each builder receives
        ' the grid's existing MasterTableView, GroupingSettings, ClientSettings or FilterMenu
        ' rather than creating a new one.
        Me.__BuildControl__control117(__ctrl.MasterTableView)
        Me.__BuildControl__control237(__ctrl.GroupingSettings)
        Me.__BuildControl__control238(__ctrl.ClientSettings)
        Me.__BuildControl__control241(__ctrl.FilterMenu)
        ' Called once the control is fully configured, with the finished control as the first
        ' array element.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 40396, 31309, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal that follows the grid inside the AJAX panel and keeps the indentation of
    ''' the rendered HTML.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control243() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 71705, 50, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the RadAjaxPanel that wraps the grid, so its content can be refreshed by AJAX
    ''' requests instead of full page posts. Its children render in the order they are added:
    ''' __BuildControl__control116, the grid, then a whitespace literal.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordsPanel() As Telerik.Web.UI.RadAjaxPanel

        Dim __ctrl As Telerik.Web.UI.RadAjaxPanel

        __ctrl = New Telerik.Web.UI.RadAjaxPanel

        Me.PasswordsPanel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordsPanel"
        ' On the base Control class, AddParsedSubObject appends to Controls; going through
        ' IParserAccessor adds children the same way parsed markup would.
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        parser.AddParsedSubObject(Me.__BuildControl__control116)

        ' The grid is built at the moment it is added, so SearchPasswordsGrid is set only when
        ' this panel builder runs.
        parser.AddParsedSubObject(Me.__BuildControlSearchPasswordsGrid)

        parser.AddParsedSubObject(Me.__BuildControl__control243)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 40285, 31493, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Trailing whitespace literal placed after the panel inside SearchResults_Div.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control244() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 71778, 46, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the div that holds RadComboBox1, LoadingAnimation, SearchButton, EraseButton, Img1
    ''' and PasswordsPanel, in that order, each separated by a literal. It runs only from the dock's
    ''' content template.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSearchResults_Div() As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.SearchResults_Div = __ctrl
        ' Every control created directly inside a template builder in this file gets
        ' TemplateControl set to this page, instead of the ApplyStyleSheetSkin call used
        ' elsewhere.
        __ctrl.TemplateControl = Me

        __ctrl.ID = "SearchResults_Div"
        ' word-break: break-all lets long unbroken strings wrap at any character instead of
        ' widening the dock.
        __ctrl.Attributes.Add("style", "word-break: break-all;")
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        ' Children render in the order they are added, so moving one of these calls moves that
        ' element in the output; the literals between them carry the whitespace from the markup.
        parser.AddParsedSubObject(Me.__BuildControl__control110)

        parser.AddParsedSubObject(Me.__BuildControlRadComboBox1)

        parser.AddParsedSubObject(Me.__BuildControl__control111)

        parser.AddParsedSubObject(Me.__BuildControlLoadingAnimation)

        parser.AddParsedSubObject(Me.__BuildControl__control112)

        parser.AddParsedSubObject(Me.__BuildControlSearchButton)

        parser.AddParsedSubObject(Me.__BuildControl__control113)

        parser.AddParsedSubObject(Me.__BuildControlEraseButton)

        parser.AddParsedSubObject(Me.__BuildControl__control114)

        parser.AddParsedSubObject(Me.__BuildControlImg1)

        parser.AddParsedSubObject(Me.__BuildControl__control115)

        ' The AJAX panel, and through it the grid, is built last among the named children, so it
        ' renders below the search controls.
        parser.AddParsedSubObject(Me.__BuildControlPasswordsPanel)

        parser.AddParsedSubObject(Me.__BuildControl__control244)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 37713, 34117, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal that closes the dock's content template; like the other template content
    ''' it is bound to this page through TemplateControl.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control245() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 71830, 42, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Template body for the dock's ContentTemplate. __ctrl is the container the template is
    ''' instantiated into, and it receives a literal, the search-results div and a closing literal.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control108(ByVal __ctrl As System.Web.UI.Control)

        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        parser.AddParsedSubObject(Me.__BuildControl__control109)

        ' SearchResults_Div, and every named control under it, is created here, so those page
        ' fields remain Nothing until the template is instantiated.
        parser.AddParsedSubObject(Me.__BuildControlSearchResults_Div)

        parser.AddParsedSubObject(Me.__BuildControl__control245)
    End Sub

    ''' <summary>
    ''' Builds the "Search Passwords" RadDock that fills its zone; its content comes from a compiled
    ''' template instead of child controls added directly.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSearchPasswordsDock() As Telerik.Web.UI.RadDock

        Dim __ctrl As Telerik.Web.UI.RadDock

        __ctrl = New Telerik.Web.UI.RadDock

        Me.SearchPasswordsDock = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The delegate defers __BuildControl__control108 until the template is instantiated, and
        ' each instantiation calls it again with a new container.
        __ctrl.ContentTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control108))
        __ctrl.ID = "SearchPasswordsDock"
        __ctrl.Title = "Search Passwords"
        ' Width is 100 percent of the containing zone; the value is given as a Double through the
        ' R suffix.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.DockMode = Telerik.Web.UI.DockMode.Docked
        ' With no drag handle, no default commands and DockMode set to Docked, the dock shows no
        ' built-in buttons and offers no handle to drag it by.
        __ctrl.DockHandle = Telerik.Web.UI.DockHandle.None
        __ctrl.DefaultCommands = Telerik.Web.UI.Dock.DefaultCommands.None
        ' The dock may only be placed in zones whose IDs appear in this list; Zone1, built below
        ' as its host, is the first entry.
        __ctrl.AllowedZones = New String() {"Zone1", "Zone2", "Zone3", "Zone4", "Zone5", "Zone6"}
        ' The CSS class and the zero inline border are set after the theme skin, so they take
        ' precedence over any skin values for the same properties.
        __ctrl.CssClass = "rdDisabled"
        __ctrl.Attributes.Add("style", "border: 0px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 37360, 34586, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Receives Zone1's Controls collection and adds the dock to it, so the dock, and everything
    ''' inside its template, exists only once Zone1 is built.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control107(ByVal __ctrl As System.Web.UI.ControlCollection)
        __ctrl.Add(Me.__BuildControlSearchPasswordsDock)
    End Sub

    ''' <summary>
    ''' Builds Zone1, the vertical dock zone that hosts SearchPasswordsDock; all of the zone's
    ''' properties are set before the dock is added as a child.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlZone1() As Telerik.Web.UI.RadDockZone

        Dim __ctrl As Telerik.Web.UI.RadDockZone

        __ctrl = New Telerik.Web.UI.RadDockZone

        Me.Zone1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Zone1"
        __ctrl.Orientation = System.Web.UI.WebControls.Orientation.Vertical
        ' EnableAnimation is added as a rendered attribute string, not through a control property.
        __ctrl.Attributes.Add("EnableAnimation", "true")
        __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        ' The !important z-index of 30 keeps the zone stacked above positioned elements with a
        ' lower z-index, even against stylesheet rules.
        __ctrl.Attributes.Add("style", "z-index: 30 !important;")
        Me.__BuildControl__control107(__ctrl.Controls)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 37082, 34920, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Literal of two line breaks with indentation, used as spacing between blocks of markup.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control246() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                " & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 72002, 68, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal bound to this page through TemplateControl, marking it as template
    ''' content.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control249() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                            ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 72655, 46, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Opens two nested divs, homePageTitle and HomePageHeader (22 pixels high, 5 pixels top
    ''' padding), which __BuildControl__control251 closes. This literal, Image2 and
    ''' __BuildControl__control251 must be added in that order, or the header markup is unbalanced.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control250() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                                <div class=""homePageTitle"">" & vbCrLf & "                                                    <div class=""HomePageHeader"" style=""height: 22px !important; padding-top: 5px;"">" & vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 72777, 264, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds Image2, the icon shown at the start of the "Recent Passwords" header.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As System.Web.UI.WebControls.Image

        Dim __ctrl As System.Web.UI.WebControls.Image

        __ctrl = New System.Web.UI.WebControls.Image

        Me.Image2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image2"
        ' Uses the same icon file as the "View & Compare History of Changes" menu item; the ~ path
        ' is resolved against the application root.
        __ctrl.ImageUrl = "~/images/black-history-16.png"
        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
        __ctrl.Attributes.Add("style", "padding-left: 3px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 73041, 130, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Supplies the header text after Image2, using a non-breaking space to separate text from
    ''' icon, then closes both divs opened by __BuildControl__control250.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control251() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl("&nbsp;Recent Passwords" & vbCrLf & "                                                    </div>" & vbCrLf & "                                                </div>" & vbCrLf & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 73171, 186, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal between parts of the recent-passwords section.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control252() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 73420, 54, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Static message produced each time the template built by __BuildControl__control254 is
    ''' instantiated; bound to this page through TemplateControl.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control255() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                                                <div>You have made no recent changes to passwords.</div>" & vbCrLf & "                                                            ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 74652, 184, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Template body whose only child is the no-recent-changes message; __ctrl is the container
    ''' supplied when the template is instantiated.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control254(ByVal __ctrl As System.Web.UI.Control)

        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        parser.AddParsedSubObject(Me.__BuildControl__control255)
    End Sub

    ''' <summary>
    ''' Whitespace literal bound to this page as template content.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control259() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 75290, 74, True})
        Return __ctrl
    End Function


    ''' <summary>
    ''' Builds one menu item; each builder that follows repeats the same pattern with its own text
    ''' and icon, using the BaseColor class on focus and a pointer cursor. No Value is assigned to
    ''' any of these items, so Text and ImageUrl are what set them apart.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control264() As Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        ' The theme skin is applied first, so the explicit FocusedCssClass, Text, ImageUrl and
        ' style below take precedence over it.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Check-In Password"
        __ctrl.ImageUrl = "~/images/black-checkin-16.png"
        __ctrl.Attributes.Add("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76518, 142, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Menu item for the password permalink, using the permalink icon.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control265() As Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Copy or Email Password Permalink"
        __ctrl.ImageUrl = "~/images/black-permalink-16.png"
        __ctrl.Attributes.Add("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76750, 159, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Menu item for copying or moving to another password list, using the copy icon.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control266() As Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Copy or Move to Different Password List"
        __ctrl.ImageUrl = "~/images/black-copy-16.png"
        __ctrl.Attributes.Add("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76999, 161, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Menu item labelled "Delete", using the delete icon.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control267() As Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Delete"
        __ctrl.ImageUrl = "~/images/black-delete-16.png"
        __ctrl.Attributes.Add("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 77250, 130, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Menu item for immediate expiry, using the calendar icon.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control268() As Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Expire Password Now"
        __ctrl.ImageUrl = "~/images/black-calendar-16.png"
        __ctrl.Attributes.Add("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 77470, 145, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Menu item for the remote session launcher, using the launcher icon.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control269() As Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Remote Session Launcher with these Credentials"
        __ctrl.ImageUrl = "~/images/black-launcher-16.png"
        __ctrl.Attributes.Add("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 77705, 172, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Menu item for sending a self-destruct message, using the self-destruct icon.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control270() As Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Send Self Destruct Message"
        __ctrl.ImageUrl = "~/images/black-self-destruct-16.png"
        __ctrl.Attributes.Add("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 77967, 157, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Menu item for toggling favorite status, using the favorite icon.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control271() As Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Toggle Favorite Status"
        __ctrl.ImageUrl = "~/images/black-favorite-16.png"
        __ctrl.Attributes.Add("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 78214, 148, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Menu item for viewing history, sharing its icon with Image2 in the recent-passwords header.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control272() As Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "View & Compare History of Changes"
        __ctrl.ImageUrl = "~/images/black-history-16.png"
        __ctrl.Attributes.Add("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 78452, 158, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Menu item for viewing documents, using the view-document icon.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control273() As Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "View Documents"
        __ctrl.ImageUrl = "~/images/black-view-document-16.png"
        __ctrl.Attributes.Add("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 78700, 145, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Menu item for individual password permissions, using the user-accounts icon.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control274() As Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "View Individual Password Permissions"
        __ctrl.ImageUrl = "~/images/black-user-accounts-16.png"
        __ctrl.Attributes.Add("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 78935, 167, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Menu item for linked passwords; unlike most items it is created hidden.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control275() As Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "View Linked Passwords"
        __ctrl.ImageUrl = "~/images/black-link-16.png"
        ' The item starts hidden and is not rendered unless Visible is set to True before the page
        ' renders.
        __ctrl.Visible = False
        __ctrl.Attributes.Add("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 79192, 159, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Menu item for password reset dependencies, using the upgrade icon.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control276() As Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "View Password Reset Dependencies"
        __ctrl.ImageUrl = "~/images/black-upgrade-16.png"
        __ctrl.Attributes.Add("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 79441, 157, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Menu item for unlinking and deleting, using the unlink icon.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control277() As Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Unlink & Delete Password"
        __ctrl.ImageUrl = "~/images/black-unlink-16.png"
        ' Hidden like "View Linked Passwords"; these two are the only items here created with
        ' Visible set to False.
        __ctrl.Visible = False
        __ctrl.Attributes.Add("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 79688, 164, False})
        Return __ctrl
    End Function
End Class
End Namespace
