Option Strict On
Option Explicit On


Namespace ASP

    Partial Public Class passwords_shared_viewpasswords_aspx
        Inherits Global.passwords_Shared_viewpasswords

        ''' <summary>
        ''' Builds parts of a Telerik RadGrid's template columns for a password list. Each row gets
        ''' an "Actions" cell holding a click-to-open RadMenu of record actions, a hidden integer
        ''' PasswordID column, and the first controls of a title cell (an edit link and a notes
        ''' image). Each column gives the grid a CompiledBindableTemplateBuilder that points at a
        ''' Sub, and that Sub fills the cell container once per row. The menu is built top-down: the
        ''' menu adds one root item, and the root item adds seventeen child actions in a fixed
        ''' order. Row values arrive later, when DataBinding handlers call Eval against that row's
        ''' data item.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control211() As Global.Telerik.Web.UI.RadMenuItem
            ' A new RadMenuItem is made on every call, so each grid row's menu owns its own items.
            ' This one becomes the fifth entry of the dropdown, because control206 adds control207
            ' through control210 ahead of it.
            Dim item As New Global.Telerik.Web.UI.RadMenuItem()
            ' The page's stylesheet theme skin is applied first, so the explicit property
            ' assignments below override any skin value for the same property.
            CType(item, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)
            ' "BaseColor" is the CSS class the item takes while it has keyboard focus.
            item.FocusedCssClass = "BaseColor"
            ' None of the child builders from control211 onward set a Value, so the label is the
            ' only property here that tells this action apart from its siblings.
            item.Text = "Expire Password Now"
            ' The "~/" prefix makes the icon path application-relative, so it resolves against the
            ' application root wherever the page sits.
            item.ImageUrl = "~/images/black-calendar-16.png"
            ' This is set as a raw attribute, so the pointer cursor is written into the rendered
            ' element's inline style alongside the skin's styling.
            CType(item, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 57790, 145, False})
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control212() As Global.Telerik.Web.UI.RadMenuItem
            ' Sixth dropdown entry; it is built with the same steps as the item above, and only
            ' the label and icon differ.
            Dim item As New Global.Telerik.Web.UI.RadMenuItem()
            CType(item, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)
            item.FocusedCssClass = "BaseColor"
            item.Text = "Filter Recent Activity on this Record"
            item.ImageUrl = "~/images/black-filter-16.png"
            CType(item, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 57997, 161, False})
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control213() As Global.Telerik.Web.UI.RadMenuItem
            ' Seventh dropdown entry.
            Dim item As New Global.Telerik.Web.UI.RadMenuItem()
            CType(item, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)
            item.FocusedCssClass = "BaseColor"
            item.Text = "Remote Session Launcher with these Credentials"
            item.ImageUrl = "~/images/black-launcher-16.png"
            CType(item, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 58220, 172, False})
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control214() As Global.Telerik.Web.UI.RadMenuItem
            ' Eighth dropdown entry.
            Dim item As New Global.Telerik.Web.UI.RadMenuItem()
            CType(item, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)
            item.FocusedCssClass = "BaseColor"
            item.Text = "Send Account Heartbeat Request"
            item.ImageUrl = "~/images/black-heartbeat-16.png"
            CType(item, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 58454, 157, False})
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control215() As Global.Telerik.Web.UI.RadMenuItem
            ' Ninth dropdown entry.
            Dim item As New Global.Telerik.Web.UI.RadMenuItem()
            CType(item, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)
            item.FocusedCssClass = "BaseColor"
            item.Text = "Send Self Destruct Message"
            item.ImageUrl = "~/images/black-self-destruct-16.png"
            CType(item, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 58673, 157, False})
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control216() As Global.Telerik.Web.UI.RadMenuItem
            ' Tenth dropdown entry.
            Dim item As New Global.Telerik.Web.UI.RadMenuItem()
            CType(item, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)
            item.FocusedCssClass = "BaseColor"
            item.Text = "Toggle Favorite Status"
            item.ImageUrl = "~/images/black-favorite-16.png"
            CType(item, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 58892, 148, False})
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control217() As Global.Telerik.Web.UI.RadMenuItem
            ' Eleventh dropdown entry.
            Dim item As New Global.Telerik.Web.UI.RadMenuItem()
            CType(item, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)
            item.FocusedCssClass = "BaseColor"
            item.Text = "View & Compare History of Changes"
            item.ImageUrl = "~/images/black-history-16.png"
            CType(item, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 59102, 158, False})
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control218() As Global.Telerik.Web.UI.RadMenuItem
            ' Twelfth dropdown entry.
            Dim item As New Global.Telerik.Web.UI.RadMenuItem()
            CType(item, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)
            item.FocusedCssClass = "BaseColor"
            item.Text = "View Documents"
            item.ImageUrl = "~/images/black-view-document-16.png"
            CType(item, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 59322, 145, False})
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control219() As Global.Telerik.Web.UI.RadMenuItem
            ' Thirteenth dropdown entry.
            Dim item As New Global.Telerik.Web.UI.RadMenuItem()
            CType(item, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)
            item.FocusedCssClass = "BaseColor"
            item.Text = "View Individual Password Permissions"
            item.ImageUrl = "~/images/black-user-accounts-16.png"
            CType(item, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 59529, 167, False})
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control220() As Global.Telerik.Web.UI.RadMenuItem
            ' Fourteenth dropdown entry.
            Dim item As New Global.Telerik.Web.UI.RadMenuItem()
            CType(item, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)
            item.FocusedCssClass = "BaseColor"
            item.Text = "View Linked Passwords"
            item.ImageUrl = "~/images/black-link-16.png"
            ' The item is still added to the root's Items collection and keeps its fourteenth
            ' position, but it is not rendered unless Visible is later set back to True.
            item.Visible = False
            CType(item, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 59758, 159, False})
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control221() As Global.Telerik.Web.UI.RadMenuItem
            ' Fifteenth dropdown entry, and the first one after the hidden linked-passwords item.
            Dim item As New Global.Telerik.Web.UI.RadMenuItem()
            CType(item, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)
            item.FocusedCssClass = "BaseColor"
            item.Text = "View Password Reset Dependencies"
            item.ImageUrl = "~/images/black-upgrade-16.png"
            CType(item, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 59979, 157, False})
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control222() As Global.Telerik.Web.UI.RadMenuItem
            ' Sixteenth dropdown entry.
            Dim item As New Global.Telerik.Web.UI.RadMenuItem()
            CType(item, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)
            item.FocusedCssClass = "BaseColor"
            item.Text = "Unlink & Delete Password"
            ' It shares its icon with the next item, so only the label separates the two unlink
            ' actions.
            item.ImageUrl = "~/images/black-unlink-16.png"
            ' It starts hidden, like the linked-passwords item; it still occupies the sixteenth
            ' slot in the collection.
            item.Visible = False
            CType(item, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 60198, 164, False})
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control223() As Global.Telerik.Web.UI.RadMenuItem
            ' Seventeenth and last dropdown entry.
            Dim item As New Global.Telerik.Web.UI.RadMenuItem()
            CType(item, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)
            item.FocusedCssClass = "BaseColor"
            item.Text = "Unlink Password"
            item.ImageUrl = "~/images/black-unlink-16.png"
            ' It starts hidden and holds the final slot in the collection.
            item.Visible = False
            CType(item, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 60424, 155, False})
            Return item
        End Function

        ''' <summary>
        ''' Fills the root item's child collection with seventeen actions, control207 through
        ''' control223 in sequence. The order of the Add calls is the order shown in the dropdown,
        ''' so moving a line reorders the menu.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control206(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemCollection)
            __ctrl.Add(Me.__BuildControl__control207())
            __ctrl.Add(Me.__BuildControl__control208())
            __ctrl.Add(Me.__BuildControl__control209())
            __ctrl.Add(Me.__BuildControl__control210())
            __ctrl.Add(Me.__BuildControl__control211())
            __ctrl.Add(Me.__BuildControl__control212())
            __ctrl.Add(Me.__BuildControl__control213())
            __ctrl.Add(Me.__BuildControl__control214())
            __ctrl.Add(Me.__BuildControl__control215())
            __ctrl.Add(Me.__BuildControl__control216())
            __ctrl.Add(Me.__BuildControl__control217())
            __ctrl.Add(Me.__BuildControl__control218())
            __ctrl.Add(Me.__BuildControl__control219())
            __ctrl.Add(Me.__BuildControl__control220())
            __ctrl.Add(Me.__BuildControl__control221())
            __ctrl.Add(Me.__BuildControl__control222())
            __ctrl.Add(Me.__BuildControl__control223())
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control205() As Global.Telerik.Web.UI.RadMenuItem
            ' The single top-level item is an icon-only button whose dropdown holds every row
            ' action.
            Dim item As New Global.Telerik.Web.UI.RadMenuItem()
            CType(item, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)
            ' Together with OffsetX, this shifts the dropdown 2 pixels down and 1 pixel right of
            ' its default spot under the root icon.
            item.GroupSettings.OffsetY = 2
            item.GroupSettings.OffsetX = 1
            ' With PostBack off, a click on the root icon does not post the page back; together
            ' with ClickToOpen on the menu, that click only opens the dropdown.
            item.PostBack = False
            ' A height of 18 pixels with a -2 pixel top margin pulls the icon up by 2 pixels
            ' inside its box within the grid row.
            CType(item, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "height: 18px; margin-top: -2px; cursor: pointer;")
            ' This is one of three icon states: normal here, then the hover image, then the image
            ' shown while the dropdown is open.
            item.ImageUrl = "~/images/action3.png"
            item.HoveredImageUrl = "~/images/action3_hover.png"
            item.ExpandedImageUrl = "~/images/action3_expanded.png"
            ' The Value "RootMenu" marks this as the top-level item; the child items built from
            ' control211 onward carry only Text.
            item.Value = "RootMenu"
            ' Children are built into item.Items before the item is returned, so the full dropdown
            ' exists by the time the menu adds this root.
            Me.__BuildControl__control206(item.Items)
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 56533, 4188, False})
            Return item
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control204(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemCollection)
            ' Gives the menu exactly one top-level entry.
            __ctrl.Add(Me.__BuildControl__control205())
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control203() As Global.Telerik.Web.UI.RadMenu
            ' Each row's template runs this, so every row gets its own RadMenu.
            Dim menu As New Global.Telerik.Web.UI.RadMenu()
            menu.TemplateControl = Me
            CType(menu, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)
            ' The fixed ID repeats in every row; the hosting grid row acts as the naming
            ' container, which keeps the rendered IDs distinct.
            menu.ID = "RadMenu1"
            menu.Skin = "Metro"
            ' This browser-side function runs before an item click is processed and can cancel it,
            ' in which case the click never reaches RadMenu1_ItemClick on the server.
            menu.OnClientItemClicking = "onGridMenuClicked"
            ' The transparent border, background and text colors hide the Metro skin's own menu
            ' chrome, so only the root icon shows in the cell.
            menu.BorderColor = Global.System.Drawing.Color.Transparent
            menu.BackColor = Global.System.Drawing.Color.Transparent
            menu.ForeColor = Global.System.Drawing.Color.Transparent
            ' The dropdown opens on click instead of on hover.
            menu.ClickToOpen = True
            ' A 1 millisecond duration for both expand and collapse makes the dropdown appear and
            ' vanish with no visible animation.
            menu.ExpandAnimation.Duration = 1
            menu.CollapseAnimation.Duration = 1
            ' The 15-pixel left padding places the icon inside the 60-pixel Actions cell, and the
            ' z-index of 10 stacks the menu above content with a lower z-index.
            CType(menu, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-left: 15px; z-index: 10;")
            Me.__BuildControl__control204(menu.Items)
            ' Server-side clicks from any item in this row's menu are routed to
            ' RadMenu1_ItemClick.
            AddHandler menu.ItemClick, AddressOf Me.RadMenu1_ItemClick
            Me.__PageInspector_SetTraceData(New Object() {menu, Nothing, 56045, 4798, False})
            Return menu
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control224() As Global.System.Web.UI.LiteralControl
            ' Whitespace that follows the menu inside the Actions cell.
            Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                        ")
            literal.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 60843, 44, True})
            Return literal
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control201(ByVal __ctrl As Global.System.Web.UI.Control)
            Dim leadingLiteral As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control202()
            ' The container is used through IParserAccessor, so children are added the same way
            ' markup children are.
            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(leadingLiteral)
            Dim menu As Global.Telerik.Web.UI.RadMenu = Me.__BuildControl__control203()
            parser.AddParsedSubObject(menu)
            Dim trailingLiteral As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control224()
            parser.AddParsedSubObject(trailingLiteral)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control200() As Global.Telerik.Web.UI.GridTemplateColumn
            ' The Actions column is pinned to 60 pixels for both header and cells, and filtering
            ' is turned off because the cell holds only the menu.
            Dim column As New Global.Telerik.Web.UI.GridTemplateColumn()
            ' Passing Nothing as the extract-values delegate means this template supports one-way
            ' display only and returns no values for two-way binding.
            column.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control201), Nothing)
            ' "ActionsColumn" is the key other grid code can use to find this column.
            column.UniqueName = "ActionsColumn"
            column.HeaderText = "Actions"
            column.AllowFiltering = False
            column.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
            ' The header is centered while the cells are left-aligned, so the menu's own padding
            ' alone decides where the icon sits.
            column.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left
            column.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(60.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            column.ItemStyle.Width = New Global.System.Web.UI.WebControls.Unit(60.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            Return column
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control227() As Global.System.Web.UI.DataBoundLiteralControl
            ' The (1, 1) arguments reserve one static slot and one data-bound slot. Static slot 0
            ' renders before bound slot 0, so the newline and indent come before the ID.
            Dim literal As New Global.System.Web.UI.DataBoundLiteralControl(1, 1)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                            ")
            ' The ID is filled only when this control's DataBinding fires as the grid binds the
            ' row.
            AddHandler literal.DataBinding, AddressOf Me.__DataBind__control227
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 61425, 69, False})
            Return literal
        End Function

        ''' <summary>
        ''' Runs while the row is bound, and Me.Eval reads PasswordID from the row's current data
        ''' item. For a row whose PasswordID is 42, Convert.ToString gives "42", and the cell
        ''' renders the indent followed by 42.
        ''' </summary>
        Public Sub __DataBind__control227(ByVal sender As Object, ByVal e As Global.System.EventArgs)
            Dim target As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
            Dim Container As Global.Telerik.Web.UI.GridItem = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, Global.System.Convert.ToString(Me.Eval("PasswordID"), Global.System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control226(ByVal __ctrl As Global.System.Web.UI.Control)
            Dim literal As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control227()
            Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control228(ByVal __ctrl As Global.System.Web.UI.WebControls.TableItemStyle)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control225() As Global.Telerik.Web.UI.GridTemplateColumn
            ' DataField, UniqueName and SortExpression are all "PasswordID", so sorting on this
            ' column orders rows by that field.
            Dim column As New Global.Telerik.Web.UI.GridTemplateColumn()
            column.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control226), Nothing)
            column.DataField = "PasswordID"
            column.UniqueName = "PasswordID"
            column.SortExpression = "PasswordID"
            column.HeaderText = "PasswordID"
            ' The Integer DataType makes the grid compare values numerically, so 9 sorts before 10
            ' rather than after it as text would.
            column.DataType = GetType(Integer)
            column.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(60.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            column.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
            column.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
            column.HeaderStyle.ForeColor = Global.System.Drawing.Color.FromArgb(255, 51, 51)
            column.ItemStyle.ForeColor = Global.System.Drawing.Color.FromArgb(255, 51, 51)
            ' The column stays in the grid's column set under its UniqueName but is not displayed.
            column.Visible = False
            Me.__BuildControl__control228(column.ItemStyle)
            Return column
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control231() As Global.System.Web.UI.LiteralControl
            ' Whitespace that starts the title cell's content.
            Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        ")
            literal.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 61923, 42, True})
            Return literal
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control233() As Global.System.Web.UI.DataBoundLiteralControl
            ' No static string is set, so only bound slot 0, the encoded title, contributes text.
            Dim literal As New Global.System.Web.UI.DataBoundLiteralControl(1, 1)
            AddHandler literal.DataBinding, AddressOf Me.__DataBind__control233
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 62156, 43, False})
            Return literal
        End Function

        Public Sub __DataBind__control233(ByVal sender As Object, ByVal e As Global.System.EventArgs)
            Dim target As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
            Dim Container As Global.Telerik.Web.UI.GridItem = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
            ' HtmlEncode runs before conversion, so a title such as "<b>x</b>" appears literally
            ' as <b>x</b> instead of becoming bold markup.
            target.SetDataBoundString(0, Global.System.Convert.ToString(Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("Title")), Global.System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control232() As Global.System.Web.UI.WebControls.LinkButton
            ' The edit link. Clicking it raises a command that bubbles up through the grid row,
            ' carrying CommandName "EditPassword" and the CommandArgument set during binding.
            Dim link As New Global.System.Web.UI.WebControls.LinkButton()
            link.TemplateControl = Me
            link.ApplyStyleSheetSkin(Me)
            link.ID = "LinkButton1"
            link.CssClass = "GridHyperlink"
            link.CommandName = "EditPassword"
            ' The encoded title literal becomes the link's only child, so the title text is what
            ' the user clicks.
            Dim titleLiteral As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control233()
            Dim parser As Global.System.Web.UI.IParserAccessor = link
            parser.AddParsedSubObject(titleLiteral)
            ' CommandArgument depends on the row's data, so it is assigned in the DataBinding
            ' handler rather than here.
            AddHandler link.DataBinding, AddressOf Me.__DataBinding__control232
            Me.__PageInspector_SetTraceData(New Object() {link, Nothing, 61965, 251, False})
            Return link
        End Function

        Public Sub __DataBinding__control232(ByVal sender As Object, ByVal e As Global.System.EventArgs)
            Dim target As Global.System.Web.UI.WebControls.LinkButton = CType(sender, Global.System.Web.UI.WebControls.LinkButton)
            Dim Container As Global.Telerik.Web.UI.GridItem = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
            ' Joins PasswordID and Permissions with "¿". For example, 42 and "RW" give "42¿RW",
            ' and splitting on "¿" recovers both values only if neither contains that character. A
            ' DBNull Permissions formats as empty, which gives "42¿".
            target.CommandArgument = Global.System.Convert.ToString(String.Format("{0}¿{1}", Me.Eval("PasswordID"), Me.Eval("Permissions")), Global.System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control234() As Global.System.Web.UI.LiteralControl
            ' Opens a right-floated div, so controls added after this literal in the same
            ' container render inside it, to the right of the title link.
            Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        " & vbCrLf & "                                         <div style=""float: right;"">" & vbCrLf & "                                            ")
            literal.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 62216, 158, True})
            Return literal
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control235() As Global.System.Web.UI.WebControls.Image
            ' The notes icon is a fixed 14×14 pixel image with no border, vertically centered
            ' against the link text.
            Dim image As New Global.System.Web.UI.WebControls.Image()
            image.TemplateControl = Me
            image.ApplyStyleSheetSkin(Me)
            image.ID = "NotesImage"
            image.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            image.Width = New Global.System.Web.UI.WebControls.Unit(14.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            image.Height = New Global.System.Web.UI.WebControls.Unit(14.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            CType(image, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
            ' Anything row-specific about the image is assigned by __DataBinding__control235 while
            ' the row is bound.
            AddHandler image.DataBinding, AddressOf Me.__DataBinding__control235
            Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 62374, 706, False})
            Return image
        End Function

    End Class
End Namespace
