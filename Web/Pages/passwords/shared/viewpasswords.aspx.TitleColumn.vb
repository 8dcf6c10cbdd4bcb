Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
    Partial Public Class passwords_shared_viewpasswords_aspx
        Inherits Global.passwords_Shared_viewpasswords

        ''' <summary>
        ''' Runs when the notes image's grid row binds. It sets the icon and visibility from the
        ''' row's Notes value. DataBinder.Eval returns DBNull.Value for a database null, and
        ''' DBNull.ToString() is "", so a null note counts as empty. HtmlEncode leaves "" as "", so
        ''' encoding never changes the emptiness test.
        ''' </summary>
        Public Sub __DataBinding__control235(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim dataItemContainer As Telerik.Web.UI.GridItem
            Dim target As Image = CType(sender, Image)
            ' The cast assumes the image sits inside a Telerik grid item template. Any other
            ' binding container makes CType throw InvalidCastException before anything is set.
            dataItemContainer = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            ' IIf evaluates both branches and returns Object, hence the Convert.ToString. Empty
            ' notes get the spacer image; any text, for example "Call admin", gets the alert icon.
            target.ImageUrl = System.Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(dataItemContainer.DataItem, "Notes").ToString()) Is DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(dataItemContainer.DataItem, "Notes").ToString()) = "", "~/images/spacer.gif", "~/images/black-alert-16.png"), System.Globalization.CultureInfo.CurrentCulture)
            ' Or does not short-circuit, so all three tests run. The session value is compared as
            ' a string: a missing key (Nothing) compares unequal to "False", so notes stay visible
            ' unless the session explicitly holds "False". CBool turns the "true"/"false" strings
            ' into the Boolean.
            target.Visible = CBool(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(dataItemContainer.DataItem, "Notes").ToString()) Is DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(dataItemContainer.DataItem, "Notes").ToString()) = "" Or Session("Notes_Visible") = "False", "false", "true"))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control236() As LiteralControl
            ' Whitespace literal that keeps the template's markup layout between the notes image
            ' and the tooltip.
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                            ")
            literal.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 63080, 46, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control237() As Telerik.Web.UI.RadToolTip
            ' The tooltip is attached by ID to a control named NotesImage in the same template
            ' item rather than by reference. Renaming that control without updating
            ' TargetControlID detaches the tooltip.
            Dim toolTip As Telerik.Web.UI.RadToolTip = New Telerik.Web.UI.RadToolTip()
            toolTip.TemplateControl = Me
            ' The stylesheet skin is applied before the explicit properties below, so those values
            ' win over the theme's.
            toolTip.ApplyStyleSheetSkin(Me)
            toolTip.ID = "RadToolTip1"
            toolTip.TargetControlID = "NotesImage"
            toolTip.CssClass = "NotesRadToolTip"
            toolTip.RelativeTo = Telerik.Web.UI.ToolTipRelativeDisplay.Element
            toolTip.Position = Telerik.Web.UI.ToolTipPosition.BottomCenter
            toolTip.Skin = "Silk"
            ' Sticky keeps the tooltip open while the pointer moves onto it, so its contents stay
            ' readable.
            toolTip.Sticky = True
            Me.__PageInspector_SetTraceData(New Object() {toolTip, Nothing, 63126, 200, False})
            Return toolTip
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control238() As LiteralControl
            ' Blank-line literal separating the tooltip from the favorite icon.
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                                            ")
            literal.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 63326, 48, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control239() As Image
            ' Builds the favorite marker for one row; each template instantiation gets a new
            ' Image.
            Dim imageControl As Image = New Image()
            imageControl.TemplateControl = Me
            imageControl.ApplyStyleSheetSkin(Me)
            imageControl.ID = "Favorite"
            ' Zero border and a fixed 14×14 pixel box keep every row's icons aligned whether the
            ' real icon or the spacer is used.
            imageControl.BorderWidth = New Unit(0.0R, UnitType.Pixel)
            imageControl.Width = New Unit(14.0R, UnitType.Pixel)
            imageControl.Height = New Unit(14.0R, UnitType.Pixel)
            ' IAttributeAccessor writes raw HTML attributes. The title becomes the browser hover
            ' text, and the inline style vertically centers the icon with the title text.
            CType(imageControl, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
            CType(imageControl, IAttributeAccessor).SetAttribute("title", "Favorite Password")
            ' The image URL and visibility depend on row data, so they are set in the DataBinding
            ' handler rather than here.
            AddHandler imageControl.DataBinding, AddressOf Me.__DataBinding__control239
            Me.__PageInspector_SetTraceData(New Object() {imageControl, Nothing, 63374, 469, False})
            Return imageControl
        End Function

        ''' <summary>
        ''' Shows the favorite icon only when the row has a FavoritePasswordID. A null or empty
        ''' value (ToString gives "") selects the spacer and hides the image; a value such as "17"
        ''' shows the favorite icon.
        ''' </summary>
        Public Sub __DataBinding__control239(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim dataItemContainer As Telerik.Web.UI.GridItem
            Dim target As Image = CType(sender, Image)
            dataItemContainer = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            ' ImageUrl is set even when the image will be hidden. The spacer only appears if
            ' Visible is later turned back on.
            target.ImageUrl = System.Convert.ToString(IIf(DataBinder.Eval(dataItemContainer.DataItem, "FavoritePasswordID").ToString() = "", "~/images/spacer.gif", "~/images/black-favorite-16.png"), System.Globalization.CultureInfo.CurrentCulture)
            target.Visible = CBool(IIf(DataBinder.Eval(dataItemContainer.DataItem, "FavoritePasswordID").ToString() = "", "false", "true"))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control240() As LiteralControl
            ' Whitespace-only literal between the favorite icon and the documents button.
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                                                        " & vbCrLf & "                                            ")
            literal.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 63843, 136, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control241() As ImageButton
            ' Clickable icon that opens the row's documents.
            Dim button As ImageButton = New ImageButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "DocumentButton"
            button.BorderWidth = New Unit(0.0R, UnitType.Pixel)
            ' Clicking posts back and raises Command with this CommandName. Inside the grid that
            ' event bubbles to the grid's item command handling, which can dispatch on
            ' "ViewDocuments".
            button.CommandName = "ViewDocuments"
            button.Width = New Unit(14.0R, UnitType.Pixel)
            button.Height = New Unit(14.0R, UnitType.Pixel)
            CType(button, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
            CType(button, IAttributeAccessor).SetAttribute("title", "Click to view documents")
            AddHandler button.DataBinding, AddressOf Me.__DataBinding__control241
            Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 63979, 685, False})
            Return button
        End Function

        ''' <summary>
        ''' Fills the documents button's command payload and decides whether the row has any
        ''' document to show.
        ''' </summary>
        Public Sub __DataBinding__control241(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim dataItemContainer As Telerik.Web.UI.GridItem
            Dim target As ImageButton = CType(sender, ImageButton)
            dataItemContainer = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            ' Me.Eval resolves against the item currently being bound, so it only works during
            ' data binding. The six fields are joined with "¿" in a fixed order: PasswordID,
            ' PasswordListID, Title, PasswordList, LinkID, Permissions. For example, 5, 2, "Mail",
            ' "Ops", null, "RW" gives "5¿2¿Mail¿Ops¿¿RW", because a null field formats as an empty
            ' piece. Whoever splits this must use the same order.
            target.CommandArgument = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", Me.Eval("PasswordID"), Me.Eval("PasswordListID"), Me.Eval("Title"), Me.Eval("PasswordList"), Me.Eval("LinkID"), Me.Eval("Permissions")), System.Globalization.CultureInfo.CurrentCulture)
            ' A non-empty DocumentID selects the copy icon; an empty or null one selects the
            ' spacer.
            target.ImageUrl = System.Convert.ToString(IIf(DataBinder.Eval(dataItemContainer.DataItem, "DocumentID").ToString() = "", "~/images/spacer.gif", "~/images/black-copy-16.png"), System.Globalization.CultureInfo.CurrentCulture)
            ' The button is rendered only when the row has a DocumentID, so rows without documents
            ' offer nothing to click.
            target.Visible = CBool(IIf(DataBinder.Eval(dataItemContainer.DataItem, "DocumentID").ToString() = "", "false", "true"))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control242() As LiteralControl
            ' Blank-line literal between the documents button and the linked-passwords button.
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                                            ")
            literal.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 64664, 48, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control243() As ImageButton
            ' Clickable icon for viewing passwords linked to this row.
            Dim button As ImageButton = New ImageButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "LinkedPasswordButton"
            button.BorderWidth = New Unit(0.0R, UnitType.Pixel)
            ' "LinkedPasswords" is the command name the grid's command handling sees when this
            ' button is clicked.
            button.CommandName = "LinkedPasswords"
            button.Width = New Unit(14.0R, UnitType.Pixel)
            button.Height = New Unit(14.0R, UnitType.Pixel)
            CType(button, IAttributeAccessor).SetAttribute("title", "Click to view Linked Passwords")
            CType(button, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
            AddHandler button.DataBinding, AddressOf Me.__DataBinding__control243
            Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 64712, 924, False})
            Return button
        End Function

        ''' <summary>
        ''' Binds the linked-passwords button: the same six-field command payload as the documents
        ''' button, plus a custom attribute for the browser side.
        ''' </summary>
        Public Sub __DataBinding__control243(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim dataItemContainer As Telerik.Web.UI.GridItem
            Dim target As ImageButton = CType(sender, ImageButton)
            dataItemContainer = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            target.CommandArgument = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", Me.Eval("PasswordID"), Me.Eval("PasswordListID"), Me.Eval("Title"), Me.Eval("PasswordList"), Me.Eval("LinkID"), Me.Eval("Permissions")), System.Globalization.CultureInfo.CurrentCulture)
            ' A non-empty LinkID selects the link icon; otherwise the spacer is used.
            target.ImageUrl = System.Convert.ToString(IIf(DataBinder.Eval(dataItemContainer.DataItem, "LinkID").ToString() = "", "~/images/spacer.gif", "~/images/black-link-16.png"), System.Globalization.CultureInfo.CurrentCulture)
            ' hiddenValues is a custom HTML attribute carrying four "¿"-separated fields:
            ' PasswordID, Title, PasswordListID, LinkID. Title is HTML-encoded because it lands
            ' inside an attribute; for example, "A&B" becomes "A&amp;B".
            CType(target, IAttributeAccessor).SetAttribute("hiddenValues", System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}", Me.Eval("PasswordID"), HttpUtility.HtmlEncode(Me.Eval("Title")), Me.Eval("PasswordListID"), Me.Eval("LinkID")), System.Globalization.CultureInfo.CurrentCulture))
            ' Visible only when LinkID converts to a non-empty string, so unlinked rows (null
            ' LinkID) hide the button.
            target.Visible = CBool(IIf(DataBinder.Eval(dataItemContainer.DataItem, "LinkID").ToString() Is DBNull.Value Or DataBinder.Eval(dataItemContainer.DataItem, "LinkID").ToString() = "", "false", "true"))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control244() As LiteralControl
            ' Blank-line literal between the linked-passwords button and the permissions button.
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                                            ")
            literal.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 65636, 48, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control245() As ImageButton
            ' Clickable icon for viewing the per-password permission entries.
            Dim button As ImageButton = New ImageButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "IndividualPermissionsButton"
            button.BorderWidth = New Unit(0.0R, UnitType.Pixel)
            ' "ViewPermissions" is the command name the grid's command handling sees on click.
            button.CommandName = "ViewPermissions"
            button.Width = New Unit(14.0R, UnitType.Pixel)
            button.Height = New Unit(14.0R, UnitType.Pixel)
            CType(button, IAttributeAccessor).SetAttribute("title", "Click to view Individual Permissions for the Password")
            CType(button, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
            AddHandler button.DataBinding, AddressOf Me.__DataBinding__control245
            Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 65684, 879, False})
            Return button
        End Function

        ''' <summary>
        ''' Binds the permissions button, keyed on whether the row carries a PasswordACLID.
        ''' </summary>
        Public Sub __DataBinding__control245(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim dataItemContainer As Telerik.Web.UI.GridItem
            Dim target As ImageButton = CType(sender, ImageButton)
            dataItemContainer = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            ' Same six-field "¿" payload and field order as the other two buttons, so one
            ' splitting routine can serve all three commands.
            target.CommandArgument = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", Me.Eval("PasswordID"), Me.Eval("PasswordListID"), Me.Eval("Title"), Me.Eval("PasswordList"), Me.Eval("LinkID"), Me.Eval("Permissions")), System.Globalization.CultureInfo.CurrentCulture)
            ' A non-empty PasswordACLID selects the user-accounts icon; otherwise the spacer is
            ' used.
            target.ImageUrl = System.Convert.ToString(IIf(DataBinder.Eval(dataItemContainer.DataItem, "PasswordACLID").ToString() = "", "~/images/spacer.gif", "~/images/black-user-accounts-16.png"), System.Globalization.CultureInfo.CurrentCulture)
            ' This hiddenValues attribute carries only three fields (PasswordID, encoded Title,
            ' PasswordListID) and no LinkID, unlike the linked-passwords button's four.
            CType(target, IAttributeAccessor).SetAttribute("hiddenValues", System.Convert.ToString(String.Format("{0}¿{1}¿{2}", Me.Eval("PasswordID"), HttpUtility.HtmlEncode(Me.Eval("Title")), Me.Eval("PasswordListID")), System.Globalization.CultureInfo.CurrentCulture))
            ' The button appears only for rows that have individual permission entries.
            target.Visible = CBool(IIf(DataBinder.Eval(dataItemContainer.DataItem, "PasswordACLID").ToString() = "", "false", "true"))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control246() As LiteralControl
            ' Trailing literal whose closing div ends the markup block wrapping the title cell's
            ' controls.
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                        </div>" & vbCrLf & "                                      " & vbCrLf & "                                        ")
            literal.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 66563, 130, True})
            Return literal
        End Function

        ''' <summary>
        ''' Fills one grid cell's container each time the Title column's item template is
        ''' instantiated. Every call builds new controls, so each row gets its own instances and its
        ''' own DataBinding handlers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control230(ByVal __ctrl As Control)
            Dim leadingLiteral As LiteralControl = Me.__BuildControl__control231()
            Dim documentButton As ImageButton
            Dim afterDocumentLiteral As LiteralControl
            Dim linkedPasswordButton As ImageButton
            Dim afterLinkedLiteral As LiteralControl
            Dim permissionsButton As ImageButton
            Dim closingLiteral As LiteralControl
            Dim titleLink As LinkButton
            Dim afterTitleLiteral As LiteralControl
            Dim notesImage As Image
            Dim afterNotesLiteral As LiteralControl
            Dim notesToolTip As Telerik.Web.UI.RadToolTip
            Dim afterToolTipLiteral As LiteralControl
            Dim favoriteImage As Image
            Dim afterFavoriteLiteral As LiteralControl
            ' AddParsedSubObject appends to the container's Controls in call order, and that order
            ' is the rendered HTML order. Reordering these pairs rearranges the icons and the
            ' literals between them.
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(leadingLiteral)
            titleLink = Me.__BuildControl__control232()
            parser.AddParsedSubObject(titleLink)
            afterTitleLiteral = Me.__BuildControl__control234()
            parser.AddParsedSubObject(afterTitleLiteral)
            ' The notes image is added before its tooltip, so both live in the same container and
            ' the tooltip's ID-based target can be found within the row.
            notesImage = Me.__BuildControl__control235()
            parser.AddParsedSubObject(notesImage)
            afterNotesLiteral = Me.__BuildControl__control236()
            parser.AddParsedSubObject(afterNotesLiteral)
            notesToolTip = Me.__BuildControl__control237()
            parser.AddParsedSubObject(notesToolTip)
            afterToolTipLiteral = Me.__BuildControl__control238()
            parser.AddParsedSubObject(afterToolTipLiteral)
            favoriteImage = Me.__BuildControl__control239()
            parser.AddParsedSubObject(favoriteImage)
            afterFavoriteLiteral = Me.__BuildControl__control240()
            parser.AddParsedSubObject(afterFavoriteLiteral)
            documentButton = Me.__BuildControl__control241()
            parser.AddParsedSubObject(documentButton)
            afterDocumentLiteral = Me.__BuildControl__control242()
            parser.AddParsedSubObject(afterDocumentLiteral)
            linkedPasswordButton = Me.__BuildControl__control243()
            parser.AddParsedSubObject(linkedPasswordButton)
            afterLinkedLiteral = Me.__BuildControl__control244()
            parser.AddParsedSubObject(afterLinkedLiteral)
            ' The permissions button is added last before the closing literal, which closes the
            ' wrapping markup after all icons.
            permissionsButton = Me.__BuildControl__control245()
            parser.AddParsedSubObject(permissionsButton)
            closingLiteral = Me.__BuildControl__control246()
            parser.AddParsedSubObject(closingLiteral)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control229() As Telerik.Web.UI.GridTemplateColumn
            ' The item template calls the cell builder for every row. Nothing is passed as the
            ' value-extraction method, so the template only displays data and returns nothing on
            ' updates.
            Dim column As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control230), Nothing)
            ' The data field, sort expression and unique name are all "Title". Sorting and
            ' filtering therefore act on the Title value even though the cell shows a composite of
            ' icons and a link.
            column.DataField = "Title"
            column.UniqueName = "Title"
            column.SortExpression = "Title"
            column.HeaderText = "Title"
            column.DataType = GetType(String)
            ' Typing in the column's filter box posts back and applies the filter without a
            ' separate filter button.
            column.AutoPostBackOnFilter = True
            Return column
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control249() As LiteralControl
            ' Whitespace literal preceding the domain/host icon in the next template.
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                            ")
            literal.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 67102, 46, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control250() As Image
            ' Icon showing whether the row refers to a domain or a host. It is aligned to the top,
            ' unlike the title column's middle-aligned icons.
            Dim imageControl As Image = New Image()
            imageControl.TemplateControl = Me
            imageControl.ApplyStyleSheetSkin(Me)
            imageControl.ID = "DomainHostImage"
            imageControl.BorderWidth = New Unit(0.0R, UnitType.Pixel)
            imageControl.Width = New Unit(14.0R, UnitType.Pixel)
            imageControl.Height = New Unit(14.0R, UnitType.Pixel)
            CType(imageControl, IAttributeAccessor).SetAttribute("style", "vertical-align: top;")
            ' The icon choice and visibility depend on row data, so they are set in the
            ' DataBinding handler.
            AddHandler imageControl.DataBinding, AddressOf Me.__DataBinding__control250
            Me.__PageInspector_SetTraceData(New Object() {imageControl, Nothing, 67148, 497, False})
            Return imageControl
        End Function

        ''' <summary>
        ''' Chooses the icon from ADDomainID but decides visibility from a different field,
        ''' DomainOrHost. For example, ADDomainID "" and DomainOrHost "srv01" shows the hosts icon,
        ''' while any non-empty ADDomainID shows the active-directory icon.
        ''' </summary>
        Public Sub __DataBinding__control250(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim dataItemContainer As Telerik.Web.UI.GridItem
            Dim target As Image = CType(sender, Image)
            dataItemContainer = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
            ' A null ADDomainID turns into "", so rows without a domain fall to the hosts icon.
            ' HtmlEncode does not change the emptiness test.
            target.ImageUrl = System.Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(dataItemContainer.DataItem, "ADDomainID").ToString()) = "", "~/images/black-hosts-16.png", "~/images/black-active-directory-16.png"), System.Globalization.CultureInfo.CurrentCulture)
            ' When DomainOrHost is null or empty, the icon is hidden whatever ADDomainID holds.
            target.Visible = CBool(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(dataItemContainer.DataItem, "DomainOrHost").ToString()) = "", "false", "true"))
        End Sub

    End Class
End Namespace
