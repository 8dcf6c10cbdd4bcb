' Builds the SearchHostsGrid RadGrid and everything inside it: grid-wide settings, the master
' table view with its data keys, five template columns, client behaviour and the filter menu.
' __BuildControlSearchHostsGrid stores the new grid in the SearchHostsGrid field, then hands its
' sub-objects to builder methods that nest down to single template controls. The column templates
' are not instantiated here; each CompiledBindableTemplateBuilder calls its build method once per
' grid item to fill that row's cell. When a row binds, DataBinding handlers use Me.Eval against
' the row's data item and write text or a command argument into that row's controls.
Namespace ASP

    Partial Public Class passwords_shared_default_aspx
        Inherits Global.passwords_shared_default

        ''' <summary>
        ''' DataBinding handler for the hidden HostID cell. It runs once per row while that row
        ''' binds, so Eval reads the current row's data item. A null or DBNull HostID becomes an
        ''' empty string, and an integer such as 1234 is written as "1234".
        ''' </summary>
        Public Sub __DataBind__control536(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As Telerik.Web.UI.GridItem
            Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            ' BindingContainer must be a Telerik GridItem; if the literal were placed outside a
            ' grid row, this cast would throw InvalidCastException before any text was set.
            container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, System.Convert.ToString(Me.Eval("HostID"), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Template build method for the HostID column, run for each row's cell. The literal it
        ''' adds only gets its text later, when the row's DataBinding event fires.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control535(ByVal __ctrl As System.Web.UI.Control)
            Dim literal As System.Web.UI.DataBoundLiteralControl = __BuildControl__control536()
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal)
        End Sub

        ''' <summary>
        ''' Styling hook for the HostID cells that sets nothing, so their ItemStyle keeps its
        ''' default values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control537(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
        End Sub

        ''' <summary>
        ''' Builds the HostID column. Visible False keeps the cell from rendering, but the column
        ''' stays in the collection with its data field, unique name and sort expression.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control534() As Telerik.Web.UI.GridTemplateColumn
            Dim column As New Telerik.Web.UI.GridTemplateColumn()
            ' Passing Nothing as the extract-values method makes this template display-only; no
            ' values are read back out of its controls.
            column.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control535), Nothing)
            column.DataField = "HostID"
            column.UniqueName = "HostID"
            column.SortExpression = "HostID"
            column.HeaderText = "HostID"
            ' The data type is set to Integer here, while the Tag and OperatingSystem columns use
            ' String.
            column.DataType = GetType(Integer)
            column.Visible = False
            __BuildControl__control537(column.ItemStyle)
            Return column
        End Function

        ''' <summary>
        ''' Whitespace literal placed ahead of the action menu in each row's Actions cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control540() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                                                    ")
            literal.TemplateControl = Me
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 143109
            traceData(3) = 54
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' Builds the only submenu item under the action root. It does not set PostBack, so it
        ''' keeps the default, whereas the root item turns PostBack off.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control545() As Telerik.Web.UI.RadMenuItem
            Dim item As New Telerik.Web.UI.RadMenuItem()
            item.ApplyStyleSheetSkin(Me)
            item.FocusedCssClass = "BaseColor"
            item.Text = "Manual Credentials for Remote Session Launch"
            item.ImageUrl = "~/images/black-credentials-16.png"
            ' The style goes in as a raw HTML attribute through IAttributeAccessor rather than
            ' through a typed style property.
            CType(item, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 144122
            traceData(3) = 173
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        ''' <summary>
        ''' Fills the root item's child collection with the single credentials item.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control544(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)
            Dim item As Telerik.Web.UI.RadMenuItem = __BuildControl__control545()
            __ctrl.Add(item)
        End Sub

        ''' <summary>
        ''' Builds the root action item. With PostBack False and the menu's ClickToOpen, clicking
        ''' this item only opens its submenu and does not post back.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control543() As Telerik.Web.UI.RadMenuItem
            Dim item As New Telerik.Web.UI.RadMenuItem()
            item.ApplyStyleSheetSkin(Me)
            ' Moves the dropdown group 1 pixel right and 2 pixels down from the root item.
            item.GroupSettings.OffsetY = 2
            item.GroupSettings.OffsetX = 1
            item.PostBack = False
            ' The negative top margin and fixed 18px height are set as inline style so the icon
            ' lines up inside the 60px Actions cell.
            CType(item, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height:18px; margin-top: -2px; cursor: pointer;")
            item.ImageUrl = "~/images/action3.png"
            item.HoveredImageUrl = "~/images/action3_hover.png"
            item.ExpandedImageUrl = "~/images/action3_expanded.png"
            ' "RootMenu" is the only Value set in this menu; the child item has none.
            item.Value = "RootMenu"
            ' The child collection is filled after the root's own properties are set.
            __BuildControl__control544(item.Items)
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 143682
            traceData(3) = 779
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control542(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)
            Dim item As Telerik.Web.UI.RadMenuItem = __BuildControl__control543()
            __ctrl.Add(item)
        End Sub

        ''' <summary>
        ''' Builds the action menu. It is built inside the Actions template, so each row gets its
        ''' own RadMenu with the ID "SearchHostsRadMenu", and every instance raises ItemClick to the
        ''' same page handler.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control541() As Telerik.Web.UI.RadMenu
            Dim menu As New Telerik.Web.UI.RadMenu()
            menu.TemplateControl = Me
            menu.ApplyStyleSheetSkin(Me)
            menu.ID = "SearchHostsRadMenu"
            menu.Skin = "Metro"
            ' Screen boundary detection is off, so the submenu always opens downward even near the
            ' bottom of the window.
            menu.DefaultGroupSettings.ExpandDirection = Telerik.Web.UI.ExpandDirection.Down
            menu.EnableScreenBoundaryDetection = False
            CType(menu, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-left: 15px; z-index: 10;")
            ' All three colours are transparent so that only the root item's image shows in the
            ' grid cell.
            menu.BorderColor = System.Drawing.Color.Transparent
            menu.BackColor = System.Drawing.Color.Transparent
            menu.ForeColor = System.Drawing.Color.Transparent
            menu.ClickToOpen = True
            ' Animation durations of 1 millisecond make opening and closing appear instant. By
            ' contrast, the filter menu uses 200.
            menu.ExpandAnimation.Duration = 1
            menu.CollapseAnimation.Duration = 1
            __BuildControl__control542(menu.Items)
            ' Attached per row. Without this line, clicking the credentials item would reach no
            ' server handler.
            AddHandler menu.ItemClick, AddressOf Me.SearchHostsRadMenu_ItemClick
            Dim traceData(4) As Object
            traceData(0) = menu
            traceData(1) = Nothing
            traceData(2) = 143163
            traceData(3) = 1444
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return menu
        End Function

        ''' <summary>
        ''' Whitespace literal that follows the menu in the Actions cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control546() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                                                                ")
            literal.TemplateControl = Me
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 144607
            traceData(3) = 66
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' Fills an Actions cell in a fixed order (leading literal, menu, trailing literal), and
        ''' that order is the rendered order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control539(ByVal __ctrl As System.Web.UI.Control)
            Dim leadingLiteral As System.Web.UI.LiteralControl = __BuildControl__control540()
            Dim menu As Telerik.Web.UI.RadMenu
            Dim trailingLiteral As System.Web.UI.LiteralControl
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(leadingLiteral)
            menu = __BuildControl__control541()
            parser.AddParsedSubObject(menu)
            trailingLiteral = __BuildControl__control546()
            parser.AddParsedSubObject(trailingLiteral)
        End Sub

        ''' <summary>
        ''' Builds the Actions column. It has no DataField or SortExpression, so it is not tied to a
        ''' data field, and AllowFiltering False keeps it out of filtering.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control538() As Telerik.Web.UI.GridTemplateColumn
            Dim column As New Telerik.Web.UI.GridTemplateColumn()
            column.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control539), Nothing)
            column.UniqueName = "ActionsColumn"
            column.HeaderText = "Actions"
            column.AllowFiltering = False
            column.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
            column.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
            ' The header and item styles both get a width of 60 pixels so that the header stays
            ' the same width as the cells below it.
            Dim headerStyle As System.Web.UI.WebControls.TableItemStyle = column.HeaderStyle
            Dim width As New System.Web.UI.WebControls.Unit(60.0R, System.Web.UI.WebControls.UnitType.Pixel)
            headerStyle.Width = width
            Dim itemStyle As System.Web.UI.WebControls.TableItemStyle = column.ItemStyle
            width = New System.Web.UI.WebControls.Unit(60.0R, System.Web.UI.WebControls.UnitType.Pixel)
            itemStyle.Width = width
            Return column
        End Function

        ''' <summary>
        ''' Whitespace literal that opens each Host Name cell, ahead of the icon.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control549() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                                                        ")
            literal.TemplateControl = Me
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 145094
            traceData(3) = 58
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' Host icon shown before the link in each Host Name cell. The inline style sets it to 14
        ''' by 14 pixels with a zero border, vertically centred with the text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control550() As System.Web.UI.WebControls.Image
            Dim image As New System.Web.UI.WebControls.Image()
            image.TemplateControl = Me
            image.ApplyStyleSheetSkin(Me)
            image.ID = "HostImage"
            Dim borderWidth As New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
            image.BorderWidth = borderWidth
            image.ImageUrl = "~/images/black-hosts-16.png"
            CType(image, System.Web.UI.IAttributeAccessor).SetAttribute("style", "vertical-align: middle; width: 14px; height: 14px;")
            Dim traceData(4) As Object
            traceData(0) = image
            traceData(1) = Nothing
            traceData(2) = 145152
            traceData(3) = 169
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return image
        End Function

        ''' <summary>
        ''' Whitespace literal that sits between the icon and the host link.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control551() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                                                        ")
            literal.TemplateControl = Me
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 145321
            traceData(3) = 58
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' The literal is created with counts (1, 1); its handler fills only data-bound slot 0,
        ''' which becomes the visible text of the link.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control553() As System.Web.UI.DataBoundLiteralControl
            Dim literal As New System.Web.UI.DataBoundLiteralControl(1, 1)
            AddHandler literal.DataBinding, AddressOf Me.__DataBind__control553
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 145801
            traceData(3) = 45
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' Writes the row's HostName as the link text, HTML-encoded so markup in a name renders as
        ''' text. For example, "&lt;b&gt;" is shown as "&amp;lt;b&amp;gt;"; a null name shows as
        ''' empty.
        ''' </summary>
        Public Sub __DataBind__control553(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As Telerik.Web.UI.GridItem
            Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("HostName")), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Builds the host link. CommandName "RemoteSession" travels with the CommandArgument that
        ''' __DataBinding__control552 sets, so the command carries the row's host details.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control552() As System.Web.UI.WebControls.LinkButton
            Dim button As New System.Web.UI.WebControls.LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "LinkButton1"
            button.CssClass = "GridHyperlink"
            button.CommandName = "RemoteSession"
            ' Adding the data-bound literal as a parsed child makes it the link's inner content.
            Dim literal As System.Web.UI.DataBoundLiteralControl = __BuildControl__control553()
            Dim parser As System.Web.UI.IParserAccessor = button
            parser.AddParsedSubObject(literal)
            ' The button has its own DataBinding handler, separate from the literal's, because
            ' CommandArgument is a property of the button.
            AddHandler button.DataBinding, AddressOf Me.__DataBinding__control552
            Dim traceData(4) As Object
            traceData(0) = button
            traceData(1) = Nothing
            traceData(2) = 145379
            traceData(3) = 484
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return button
        End Function

        ''' <summary>
        ''' Runs per row as the link binds and builds its CommandArgument from seven Eval results of
        ''' the current data item.
        ''' </summary>
        Public Sub __DataBinding__control552(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As Telerik.Web.UI.GridItem
            Dim target As System.Web.UI.WebControls.LinkButton = CType(sender, System.Web.UI.WebControls.LinkButton)
            container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            ' The seven values are joined with '¿' into one CommandArgument string. A reader
            ' splitting on '¿' gets exactly seven fields only while no value contains that
            ' character. A null or DBNull value formats as an empty string, so its slot stays in
            ' place and the field count holds. Example: HostID 7, HostName "a&b", HostType "x",
            ' OperatingSystem "y", then 1, 22 and null gives "7¿a&amp;b¿x¿y¿1¿22¿".
            Dim format As String = "{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}"
            Dim values(6) As Object
            ' HostID goes in unencoded and formats through String.Format, so an integer such as 7
            ' appears as "7".
            values(0) = Me.Eval("HostID")
            ' HostName, HostType and OperatingSystem go into the argument already HTML-encoded, so
            ' whatever reads it back gets the encoded text ("a&b" arrives as "a&amp;b"), not the
            ' raw value. The connection type, port and parameters are passed unencoded.
            values(1) = System.Web.HttpUtility.HtmlEncode(Me.Eval("HostName"))
            values(2) = System.Web.HttpUtility.HtmlEncode(Me.Eval("HostType"))
            values(3) = System.Web.HttpUtility.HtmlEncode(Me.Eval("OperatingSystem"))
            values(4) = Me.Eval("RemoteConnectionType")
            values(5) = Me.Eval("RemoteConnectionPortNumber")
            values(6) = Me.Eval("RemoteConnectionParameters")
            ' String.Format already returns a string, so Convert.ToString passes it through
            ' unchanged; the current culture only affects how String.Format renders non-string
            ' values.
            target.CommandArgument = System.Convert.ToString(String.Format(format, values), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Whitespace literal that closes each Host Name cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control554() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                                                        ")
            literal.TemplateControl = Me
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 145863
            traceData(3) = 58
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' Fills a Host Name cell in a fixed order (literal, icon, literal, link, literal);
        ''' changing the order of the AddParsedSubObject calls changes the rendered order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control548(ByVal __ctrl As System.Web.UI.Control)
            Dim firstLiteral As System.Web.UI.LiteralControl = __BuildControl__control549()
            Dim hostImage As System.Web.UI.WebControls.Image
            Dim secondLiteral As System.Web.UI.LiteralControl
            Dim hostLink As System.Web.UI.WebControls.LinkButton
            Dim thirdLiteral As System.Web.UI.LiteralControl
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(firstLiteral)
            hostImage = __BuildControl__control550()
            parser.AddParsedSubObject(hostImage)
            secondLiteral = __BuildControl__control551()
            parser.AddParsedSubObject(secondLiteral)
            hostLink = __BuildControl__control552()
            parser.AddParsedSubObject(hostLink)
            thirdLiteral = __BuildControl__control554()
            parser.AddParsedSubObject(thirdLiteral)
        End Sub

        ''' <summary>
        ''' Builds the visible Host Name column. DataField and SortExpression both name HostName, so
        ''' sorting on this column orders rows by host name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control547() As Telerik.Web.UI.GridTemplateColumn
            Dim column As New Telerik.Web.UI.GridTemplateColumn()
            column.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control548), Nothing)
            column.UniqueName = "HostName"
            column.DataField = "HostName"
            column.SortExpression = "HostName"
            column.HeaderText = "Host Name"
            column.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
            column.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
            Return column
        End Function

        ''' <summary>
        ''' Creates the literal that shows the row's Tag value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control557() As System.Web.UI.DataBoundLiteralControl
            Dim literal As New System.Web.UI.DataBoundLiteralControl(1, 1)
            literal.TemplateControl = Me
            AddHandler literal.DataBinding, AddressOf Me.__DataBind__control557
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 146279
            traceData(3) = 40
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' Writes the row's Tag HTML-encoded, so "a&lt;b" renders as the text "a&amp;lt;b"; a null
        ''' Tag leaves the cell empty.
        ''' </summary>
        Public Sub __DataBind__control557(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As Telerik.Web.UI.GridItem
            Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("Tag")), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Template build method for the Tag cell; it adds one literal per row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control556(ByVal __ctrl As System.Web.UI.Control)
            Dim literal As System.Web.UI.DataBoundLiteralControl = __BuildControl__control557()
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal)
        End Sub

        ''' <summary>
        ''' Styling hook for the Tag cells that sets nothing, so they keep the default ItemStyle.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control558(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
        End Sub

        ''' <summary>
        ''' Builds the Tag column, bound and sorted on the Tag field with a String data type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control555() As Telerik.Web.UI.GridTemplateColumn
            Dim column As New Telerik.Web.UI.GridTemplateColumn()
            column.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control556), Nothing)
            column.DataField = "Tag"
            column.UniqueName = "Tag"
            column.SortExpression = "Tag"
            column.HeaderText = "Tag"
            column.DataType = GetType(String)
            __BuildControl__control558(column.ItemStyle)
            Return column
        End Function

        ''' <summary>
        ''' Creates the literal that shows the row's OperatingSystem value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control561() As System.Web.UI.DataBoundLiteralControl
            Dim literal As New System.Web.UI.DataBoundLiteralControl(1, 1)
            literal.TemplateControl = Me
            AddHandler literal.DataBinding, AddressOf Me.__DataBind__control561
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 146811
            traceData(3) = 52
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' Writes the row's OperatingSystem HTML-encoded as the cell text. This is the same encoded
        ''' value that __DataBinding__control552 also puts into the link's CommandArgument.
        ''' </summary>
        Public Sub __DataBind__control561(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As Telerik.Web.UI.GridItem
            Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
            container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("OperatingSystem")), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Template build method for the Operating System cell; it adds one literal per row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control560(ByVal __ctrl As System.Web.UI.Control)
            Dim literal As System.Web.UI.DataBoundLiteralControl = __BuildControl__control561()
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal)
        End Sub

        ''' <summary>
        ''' Styling hook for the Operating System cells that sets nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control562(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
        End Sub

        ''' <summary>
        ''' Builds the Operating System column. It is sortable, but AllowFiltering False excludes it
        ''' from column filtering.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control559() As Telerik.Web.UI.GridTemplateColumn
            Dim column As New Telerik.Web.UI.GridTemplateColumn()
            column.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control560), Nothing)
            column.DataField = "OperatingSystem"
            column.UniqueName = "OperatingSystem"
            column.SortExpression = "OperatingSystem"
            column.HeaderText = "Operating System"
            column.DataType = GetType(String)
            column.AllowFiltering = False
            __BuildControl__control562(column.ItemStyle)
            Return column
        End Function

        ''' <summary>
        ''' The order of the Add calls sets the initial left-to-right order: HostID (hidden),
        ''' Actions, Host Name, Tag, Operating System.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control533(ByVal __ctrl As Telerik.Web.UI.GridColumnCollection)
            Dim hostIdColumn As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control534()
            __ctrl.Add(hostIdColumn)
            Dim actionsColumn As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control538()
            __ctrl.Add(actionsColumn)
            Dim hostNameColumn As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control547()
            __ctrl.Add(hostNameColumn)
            Dim tagColumn As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control555()
            __ctrl.Add(tagColumn)
            Dim operatingSystemColumn As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control559()
            __ctrl.Add(operatingSystemColumn)
        End Sub

        ''' <summary>
        ''' Configures the master table. __BuildControl__control531 supplies the NoRecordsTemplate,
        ''' and the columns are added last.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control530(ByVal __ctrl As Telerik.Web.UI.GridTableView)
            __ctrl.NoRecordsTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control531))
            ' Each row keeps these five fields as data keys. HostType and OperatingSystem are not
            ' among them; within this file they travel only in the link's CommandArgument.
            Dim keyNames(4) As String
            keyNames(0) = "HostID"
            keyNames(1) = "HostName"
            keyNames(2) = "RemoteConnectionType"
            keyNames(3) = "RemoteConnectionPortNumber"
            keyNames(4) = "RemoteConnectionParameters"
            __ctrl.DataKeyNames = keyNames
            ' A fresh array of the same five names is given to ClientDataKeyNames, so the client
            ' side sees the same keys as the server.
            keyNames = New String(4) {}
            keyNames(0) = "HostID"
            keyNames(1) = "HostName"
            keyNames(2) = "RemoteConnectionType"
            keyNames(3) = "RemoteConnectionPortNumber"
            keyNames(4) = "RemoteConnectionParameters"
            __ctrl.ClientDataKeyNames = keyNames
            ' The filter row is turned off for the whole table, in addition to the per-column
            ' AllowFiltering settings.
            __ctrl.AllowFilteringByColumn = False
            ' Advanced pager mode, combined with PageSize 10, controls how users move through the
            ' pages.
            __ctrl.PagerStyle.Mode = Telerik.Web.UI.GridPagerMode.Advanced
            __BuildControl__control533(__ctrl.Columns)
        End Sub

        ''' <summary>
        ''' Grouping comparisons ignore case, so "Linux" and "linux" are treated as one value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control563(ByVal __ctrl As Telerik.Web.UI.GridGroupingSettings)
            __ctrl.CaseSensitive = False
        End Sub

        ''' <summary>
        ''' Clicking a row does not select it; row actions go through the menu and the host link
        ''' instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control565(ByVal __ctrl As Telerik.Web.UI.GridSelecting)
            __ctrl.AllowRowSelect = False
        End Sub

        ''' <summary>
        ''' Users can resize columns and resize them to fit, but rows are not resizable. Resizing a
        ''' column does not resize the grid, cell content is not clipped, and the width changes only
        ''' when the drag ends, not in real time.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control566(ByVal __ctrl As Telerik.Web.UI.GridResizing)
            __ctrl.AllowResizeToFit = True
            __ctrl.AllowColumnResize = True
            __ctrl.AllowRowResize = False
            __ctrl.ResizeGridOnColumnResize = False
            __ctrl.ClipCellContentOnResize = False
            __ctrl.EnableRealTimeResize = False
        End Sub

        ''' <summary>
        ''' Columns can be reordered, but ReorderColumnsOnClient False leaves the reordering to the
        ''' server. Hovered rows get the hover style.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control564(ByVal __ctrl As Telerik.Web.UI.GridClientSettings)
            __ctrl.AllowColumnsReorder = True
            __ctrl.ReorderColumnsOnClient = False
            __ctrl.ColumnsReorderMethod = Telerik.Web.UI.GridClientSettings.GridColumnsReorderMethod.Reorder
            __ctrl.EnableRowHoverStyle = True
            ' Selection and resizing are configured after the reorder flags, each through its own
            ' builder.
            __BuildControl__control565(__ctrl.Selecting)
            __BuildControl__control566(__ctrl.Resizing)
        End Sub

        ''' <summary>
        ''' The filter menu collapses with an OutQuint animation lasting 200 milliseconds.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control568(ByVal __ctrl As Telerik.Web.UI.AnimationSettings)
            __ctrl.Type = Telerik.Web.UI.AnimationType.OutQuint
            __ctrl.Duration = 200
        End Sub

        ''' <summary>
        ''' The filter menu uses the same Metro skin as the grid and the action menu, with theming
        ''' enabled.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control567(ByVal __ctrl As Telerik.Web.UI.GridFilterMenu)
            __ctrl.Skin = "Metro"
            __ctrl.EnableTheming = True
            __BuildControl__control568(__ctrl.CollapseAnimation)
        End Sub

        ''' <summary>
        ''' Builds the grid. The SearchHostsGrid field is assigned before any property is set, so it
        ''' refers to this instance throughout the rest of the setup.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlSearchHostsGrid() As Telerik.Web.UI.RadGrid
            Dim grid As New Telerik.Web.UI.RadGrid()
            SearchHostsGrid = grid
            grid.ApplyStyleSheetSkin(Me)
            grid.ID = "SearchHostsGrid"
            grid.AllowPaging = True
            grid.AllowSorting = True
            grid.Skin = "Metro"
            grid.HeaderStyle.Wrap = False
            grid.AutoGenerateColumns = False
            ' AllowColumnResize is stored only as a plain attribute; the resizing behaviour itself
            ' comes from ClientSettings.Resizing.
            CType(grid, System.Web.UI.IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
            ' With paging on and PageSize 10, 23 matching hosts become three pages of 10, 10 and 3
            ' rows.
            grid.PageSize = 10
            grid.ShowStatusBar = True
            ' Linq expressions are turned off for the grid.
            grid.EnableLinqExpressions = False
            CType(grid, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: -5px;")
            ' The sub-builders run in this order: table view and columns first, then grouping,
            ' client settings and the filter menu.
            __BuildControl__control530(grid.MasterTableView)
            __BuildControl__control563(grid.GroupingSettings)
            __BuildControl__control564(grid.ClientSettings)
            __BuildControl__control567(grid.FilterMenu)
            Dim traceData(4) As Object
            traceData(0) = grid
            traceData(1) = Nothing
            traceData(2) = 141300
            traceData(3) = 6921
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return grid
        End Function

        ''' <summary>
        ''' Whitespace literal that follows the grid in the page markup.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control569() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                                                ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 148221
            traceData(3) = 50
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

    End Class

End Namespace
