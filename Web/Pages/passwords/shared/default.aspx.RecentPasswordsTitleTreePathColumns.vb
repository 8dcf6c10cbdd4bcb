Imports System.Web
Imports System.Web.UI

Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    '''<summary>
    '''__BuildControl__control296 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control296() As Global.System.Web.UI.WebControls.ImageButton

        ' Builds the small image button shown in the Title cell that fires the LinkedPasswords
        ' command; the grid calls it once for each row it creates through the item template.
        Dim ctrl As Global.System.Web.UI.WebControls.ImageButton

        ctrl = New Global.System.Web.UI.WebControls.ImageButton

        ' TemplateControl is set before ApplyStyleSheetSkin so the button is tied to this page for
        ' resolving skins and template-relative paths; ApplyStyleSheetSkin applies the page's
        ' stylesheet theme first, so the explicit ID, size and command settings that follow take
        ' priority over any skin values.
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me.Page)
        'LinkedPasswordButton.ID 
        ctrl.ID = "LinkedPasswordButton"
        'LinkedPasswordButton.BorderWidth 
        ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        'LinkedPasswordButton.CommandName 
        ctrl.CommandName = "LinkedPasswords"
        'LinkedPasswordButton.Width 
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(14, Global.System.Web.UI.WebControls.UnitType.Pixel)
        'LinkedPasswordButton.Height 
        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(14, Global.System.Web.UI.WebControls.UnitType.Pixel)
        'LinkedPasswordButton . title 
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", "Click to view Linked Passwords")
        'LinkedPasswordButton . Style 
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        ' The DataBinding handler runs when the row is bound, after this builder has returned, so
        ' every row-dependent value (command argument, image, hidden values, visibility) is
        ' assigned there rather than here.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control296
        ' Passes the button and a fixed set of numbers to __PageInspector_SetTraceData; the
        ' numbers are not read anywhere else in this code.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84814, 957, False})

        Return ctrl

    End Function

    '''<summary>
    '''__DataBinding__control296 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. 
    '''</remarks>
    Public Sub __DataBinding__control296(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        ' Container is the Telerik grid row hosting the button; its DataItem is the row's record,
        ' the same record that Me.Eval reads during this binding pass.
        Dim container As Global.Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.WebControls.ImageButton

        target = CType(sender, Global.System.Web.UI.WebControls.ImageButton)
        ' The cast assumes the button sits inside a Telerik GridItem template; placed anywhere
        ' else, BindingContainer is another type and CType throws InvalidCastException.
        container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
        'LinkedPasswordButton.CommandArgument 
        target.CommandArgument = Global.System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", Me.Eval("PasswordID"), Me.Eval("PasswordListID"), Me.Eval("Title"), Me.Eval("PasswordList"), Me.Eval("LinkID"), Me.Eval("Permissions")), Global.System.Globalization.CultureInfo.CurrentCulture)
        'LinkedPasswordButton.ImageUrl 
        target.ImageUrl = Global.System.Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "LinkID").ToString = "", "~/images/spacer.gif", "~/images/black-link-16.png"), Global.System.Globalization.CultureInfo.CurrentCulture)
        'LinkedPasswordButton . hiddenValues 
        CType(target, Global.System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", Global.System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}", Me.Eval("PasswordID"), HttpUtility.HtmlEncode(Me.Eval("Title")), Me.Eval("PasswordListID"), Me.Eval("LinkID")), Global.System.Globalization.CultureInfo.CurrentCulture))
        'LinkedPasswordButton.Visible 
        target.Visible = IIf(DataBinder.Eval(container.DataItem, "LinkID").ToString Is DBNull.Value Or DataBinder.Eval(container.DataItem, "LinkID").ToString = "", "false", "true")

    End Sub

    '''<summary>
    '''__BuildControl__control297 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control297() As Global.System.Web.UI.LiteralControl

        ' Whitespace literal between the linked-password button and the permissions button: two
        ' line breaks then 76 spaces of markup indentation.
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(76))
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85771, 80, True})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control298 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control298() As Global.System.Web.UI.WebControls.ImageButton

        ' Builds the permissions image button for the Title cell, firing the ViewPermissions
        ' command; it mirrors the linked-password button except for the fields it binds.
        Dim ctrl As Global.System.Web.UI.WebControls.ImageButton

        ctrl = New Global.System.Web.UI.WebControls.ImageButton

        ' As with the other buttons, TemplateControl comes before ApplyStyleSheetSkin so skin
        ' lookup uses this page, and the explicit values set afterwards override the skin.
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me.Page)
        'IndividualPermissionsButton.ID 
        ctrl.ID = "IndividualPermissionsButton"
        'IndividualPermissionsButton.BorderWidth 
        ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        'IndividualPermissionsButton.CommandName 
        ctrl.CommandName = "ViewPermissions"
        'IndividualPermissionsButton.Width 
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(14, Global.System.Web.UI.WebControls.UnitType.Pixel)
        'IndividualPermissionsButton.Height 
        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(14, Global.System.Web.UI.WebControls.UnitType.Pixel)
        'IndividualPermissionsButton . title 
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", "Click to view Individual Permissions for the Password")
        'IndividualPermissionsButton . Style 
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        ' Row-specific values are filled in by the DataBinding handler when the grid binds each
        ' row.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control298
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85851, 912, False})

        Return ctrl

    End Function

    '''<summary>
    '''__DataBinding__control298 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. 
    '''</remarks>
    Public Sub __DataBinding__control298(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        ' The command argument below matches the linked-password button field for field, so one
        ' positional split on ¿ serves both commands.
        Dim container As Global.Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.WebControls.ImageButton

        target = CType(sender, Global.System.Web.UI.WebControls.ImageButton)
        ' Same cast rule as the other handlers: the button must live inside a Telerik GridItem or
        ' the CType fails.
        container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
        'IndividualPermissionsButton.CommandArgument 
        target.CommandArgument = Global.System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", Me.Eval("PasswordID"), Me.Eval("PasswordListID"), Me.Eval("Title"), Me.Eval("PasswordList"), Me.Eval("LinkID"), Me.Eval("Permissions")), Global.System.Globalization.CultureInfo.CurrentCulture)
        'IndividualPermissionsButton.ImageUrl 
        target.ImageUrl = Global.System.Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "PasswordACLID").ToString = "", "~/images/spacer.gif", "~/images/black-user-accounts-16.png"), Global.System.Globalization.CultureInfo.CurrentCulture)
        'IndividualPermissionsButton . hiddenValues 
        CType(target, Global.System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", Global.System.Convert.ToString(String.Format("{0}¿{1}¿{2}", Me.Eval("PasswordID"), HttpUtility.HtmlEncode(Me.Eval("Title")), Me.Eval("PasswordListID")), Global.System.Globalization.CultureInfo.CurrentCulture))
        'IndividualPermissionsButton.Visible 
        target.Visible = IIf(DataBinder.Eval(container.DataItem, "PasswordACLID").ToString = "", "false", "true")

    End Sub

    '''<summary>
    '''__BuildControl__control299 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control299() As Global.System.Web.UI.LiteralControl

        ' Whitespace after the permissions button, then the closing tag of a div opened earlier in
        ' the Title cell markup, then indentation.
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(72) & "</div>" & vbCrLf & Space(68))
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86763, 150, True})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control281 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control281(ByVal __ctrl As Global.System.Web.UI.Control)

        ' Lays out the Title column's cell template; c0 is built in its declaration, and every
        ' other child is built and added in the sequence below.
        Dim c0 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control282
        Dim c1 As Global.System.Web.UI.WebControls.Image
        Dim c2 As Global.System.Web.UI.LiteralControl
        Dim c3 As Global.System.Web.UI.WebControls.ImageButton
        Dim c4 As Global.System.Web.UI.LiteralControl
        Dim c5 As Global.System.Web.UI.WebControls.ImageButton
        Dim c6 As Global.System.Web.UI.LiteralControl
        Dim c7 As Global.System.Web.UI.WebControls.ImageButton
        Dim c8 As Global.System.Web.UI.LiteralControl
        Dim c9 As Global.System.Web.UI.WebControls.Image
        Dim c10 As Global.System.Web.UI.LiteralControl
        Dim c11 As Global.System.Web.UI.WebControls.LinkButton
        Dim c12 As Global.System.Web.UI.LiteralControl
        Dim c13 As Global.System.Web.UI.WebControls.Image
        Dim c14 As Global.System.Web.UI.LiteralControl
        Dim c15 As Global.Telerik.Web.UI.RadToolTip
        Dim c16 As Global.System.Web.UI.LiteralControl
        ' AddParsedSubObject appends each child to the cell, so the order of the calls below is
        ' the rendered order.
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(c0)
        ' The children are added c9 to c16 first and c1 to c8 after, so rendering follows the call
        ' order, not the variable numbering. The linked-password button (c5) and the permissions
        ' button (c7) come near the end.
        c9 = Me.__BuildControl__control283
        parser.AddParsedSubObject(c9)
        c10 = Me.__BuildControl__control284
        parser.AddParsedSubObject(c10)
        c11 = Me.__BuildControl__control285
        parser.AddParsedSubObject(c11)
        c12 = Me.__BuildControl__control287
        parser.AddParsedSubObject(c12)
        c13 = Me.__BuildControl__control288
        parser.AddParsedSubObject(c13)
        c14 = Me.__BuildControl__control289
        parser.AddParsedSubObject(c14)
        c15 = Me.__BuildControl__control290
        parser.AddParsedSubObject(c15)
        c16 = Me.__BuildControl__control291
        parser.AddParsedSubObject(c16)
        ' From here the template adds the pieces that end the cell: an image, whitespace, three
        ' image buttons with literals between them, and the closing div literal.
        c1 = Me.__BuildControl__control292
        parser.AddParsedSubObject(c1)
        c2 = Me.__BuildControl__control293
        parser.AddParsedSubObject(c2)
        c3 = Me.__BuildControl__control294
        parser.AddParsedSubObject(c3)
        c4 = Me.__BuildControl__control295
        parser.AddParsedSubObject(c4)
        c5 = Me.__BuildControl__control296
        parser.AddParsedSubObject(c5)
        c6 = Me.__BuildControl__control297
        parser.AddParsedSubObject(c6)
        c7 = Me.__BuildControl__control298
        parser.AddParsedSubObject(c7)
        c8 = Me.__BuildControl__control299
        parser.AddParsedSubObject(c8)

    End Sub

    '''<summary>
    '''__BuildControl__control280 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control280() As Global.Telerik.Web.UI.GridTemplateColumn

        ' Defines the Title column of the Telerik grid; its cells come from the template above,
        ' and its header, sort and filter all use the Title field.
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        ' CompiledBindableTemplateBuilder calls __BuildControl__control281 to fill each row's
        ' cell; the second argument is Nothing, so no values are extracted back from the cell for
        ' two-way binding.
        ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control281, Nothing)
        'Title.UniqueName 
        ctrl.UniqueName = "Title"
        'Title.DataField 
        ctrl.DataField = "Title"
        'Title.SortExpression 
        ctrl.SortExpression = "Title"
        'Title.HeaderText 
        ctrl.HeaderText = "Title"
        'Title.DataType 
        ctrl.DataType = GetType(System.String)
        'Title.AutoPostBackOnFilter 
        ctrl.AutoPostBackOnFilter = True
        'Title.HeaderStyle.HorizontalAlign 
        ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left
        'Title.ItemStyle.HorizontalAlign 
        ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left

        ' DataField and DataType String set which field the column filter works on and let the
        ' grid offer string filter functions. AutoPostBackOnFilter posts back as soon as the
        ' filter value changes, and SortExpression Title is what the grid sorts on when the header
        ' is clicked.
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control302 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control302() As Global.System.Web.UI.LiteralControl

        ' Indentation literal that starts the Tree Path cell, before the tree path link button.
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(72))
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 87348, 74, True})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control304 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control304() As Global.System.Web.UI.DataBoundLiteralControl

        ' The DataBoundLiteralControl holds one static slot and one bound slot. Only the bound
        ' slot is set (in the handler), so the control renders just the tree path text.
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl
        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)
        ' The text cannot be fixed at build time because it depends on each row's TreePath and
        ' PasswordList, so it is set in __DataBind__control304 when the row binds.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control304
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 87626, 297, False})

        Return ctrl

    End Function

    '''<summary>
    '''__DataBind__control304 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. 
    '''</remarks>
    Public Sub __DataBind__control304(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        ' This literal is nested in the LinkButton, but its BindingContainer is still the grid
        ' row, because the LinkButton is not a naming container.
        Dim container As Global.Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl

        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        ' Cast to the Telerik GridItem as in the other handlers; it fails if the literal is used
        ' outside such a row.
        container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
        'LiteralControl 
        target.SetDataBoundString(0, _
              Global.System.Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "TreePath").ToString) Is DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "TreePath").ToString) = "", "&nbsp;", HttpUtility.HtmlEncode(ReturnFullTreePath(Me.Eval("TreePath"), Me.Eval("PasswordList")))), _
              Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control303 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control303() As Global.System.Web.UI.WebControls.LinkButton

        ' Builds the clickable tree path link that fires NavViaTreePath. Its visible text is the
        ' bound literal above, not the LinkButton's Text property.
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton

        ctrl = New Global.System.Web.UI.WebControls.LinkButton

        ctrl.TemplateControl = Me
        ' Skin is applied before the explicit ID, CssClass and CommandName, so those values win
        ' over anything the stylesheet theme sets.
        ctrl.ApplyStyleSheetSkin(Me.Page)
        'TreePathLinkButton2.ID 
        ctrl.ID = "TreePathLinkButton2"
        'TreePathLinkButton2.CssClass 
        ctrl.CssClass = "GridHyperlink"
        'TreePathLinkButton2.CommandName 
        ctrl.CommandName = "NavViaTreePath"
        ' A LinkButton with child controls renders them inside its anchor, so the tree path
        ' literal built here is the clickable text.
        Dim c0 As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control304
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(c0)
        ' The handler only sets CommandArgument. The displayed text is bound separately by the
        ' child literal, and both read the same row.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control303
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 87422, 518, False})

        Return ctrl

    End Function

    '''<summary>
    '''__DataBinding__control303 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. 
    '''</remarks>
    Public Sub __DataBinding__control303(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        ' Supplies the row keys that a NavViaTreePath command needs to locate the password and its
        ' list.
        Dim container As Global.Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.WebControls.LinkButton

        target = CType(sender, Global.System.Web.UI.WebControls.LinkButton)
        container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
        'TreePathLinkButton2.CommandArgument 
        target.CommandArgument = Global.System.Convert.ToString(String.Format("{0}¿{1}", Me.Eval("PasswordID"), Me.Eval("PasswordListID")), Global.System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control305 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control305() As Global.System.Web.UI.LiteralControl

        ' Closing indentation after the tree path link, ending the cell markup.
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(68))
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 87940, 70, True})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control301 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control301(ByVal __ctrl As Global.System.Web.UI.Control)

        ' Fills each Tree Path cell in a fixed order: indentation, then the link, then trailing
        ' whitespace.
        Dim c0 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control302
        Dim c1 As Global.System.Web.UI.WebControls.LinkButton
        Dim c2 As Global.System.Web.UI.LiteralControl
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' The link is added between the two literals, so it renders at the indented position.
        parser.AddParsedSubObject(c0)
        c1 = Me.__BuildControl__control303
        parser.AddParsedSubObject(c1)
        c2 = Me.__BuildControl__control305
        parser.AddParsedSubObject(c2)

    End Sub

    '''<summary>
    '''__BuildControl__control306 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control306(ByVal __ctrl As Global.System.Web.UI.WebControls.TableItemStyle)

    End Sub

    '''<summary>
    '''__BuildControl__control300 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control300() As Global.Telerik.Web.UI.GridTemplateColumn

        ' Defines the Tree Path column: its cells come from __BuildControl__control301, and its
        ' header text, sort and filter use the TreePath field.
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        ' As with the Title column, no extraction delegate is given, so the template is display
        ' only and nothing is read back from it on update.
        ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control301, Nothing)
        'TreePath.DataField 
        ctrl.DataField = "TreePath"
        'TreePath.UniqueName 
        ctrl.UniqueName = "TreePath"
        'TreePath.SortExpression 
        ctrl.SortExpression = "TreePath"
        'TreePath.HeaderText 
        ctrl.HeaderText = "Tree Path"
        'TreePath.DataType 
        ctrl.DataType = GetType(System.String)
        'TreePath.AutoPostBackOnFilter 
        ctrl.AutoPostBackOnFilter = True
        ' __BuildControl__control306 has an empty body, so the column's ItemStyle keeps its
        ' default values.
        Me.__BuildControl__control306(ctrl.ItemStyle)

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control309 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control309() As Global.System.Web.UI.LiteralControl

        ' Leading indentation for the user name cell, before the UserNameWrapper1 div.
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(72))
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 88587, 74, True})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control311 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control311() As Global.System.Web.UI.DataBoundLiteralControl

        ' A literal with two static strings around one bound string: it renders static 0, the
        ' bound user name, then static 1. The user name therefore sits inside a left-floating div
        ' with a 16px right margin.
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl
        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)
        ctrl.SetStaticString(0, vbCrLf & Space(76) & "<div style=""margin-right: 16px; float: left;"">" & vbCrLf & Space(80))
        ctrl.SetStaticString(1, vbCrLf & Space(76) & "</div>" & vbCrLf & vbCrLf & Space(76))
        ' The user name is only known per row, so the middle slot is filled by
        ' __DataBind__control311 during binding.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control311
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 88724, 369, False})

        Return ctrl

    End Function

    '''<summary>
    '''__DataBind__control311 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. 
    '''</remarks>
    Public Sub __DataBind__control311(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        ' The emptiness test reads container.DataItem, while the displayed value comes from
        ' Me.Eval. Both resolve to the row being bound.
        Dim container As Global.Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl

        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        ' Cast to the Telerik GridItem; this fails if the template is used outside a grid row.
        container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
        'LiteralControl 
        target.SetDataBoundString(0, _
              Global.System.Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "UserName").ToString) = "", "&nbsp;", HttpUtility.HtmlEncode(Me.Eval("UserName").ToString)), _
              Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control313 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control313() As Global.System.Web.UI.DataBoundLiteralControl

        ' Three static strings and two bound strings interleave as static 0, bound 0, static 1,
        ' bound 1, static 2. The first bound value lands in the id attribute and the second in the
        ' commandargument attribute of the clipboard div, and clipValue is always written empty.
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl
        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)
        ctrl.SetStaticString(0, vbCrLf & Space(80) & "<div class=""multiple"" style=""margin-top: 2px;"" id=""")
        ctrl.SetStaticString(1, """ clipValue="""" commandargument=""")
        ctrl.SetStaticString(2, """ title=""Copy UserName to clipboard"">")
        ' Both attribute values depend on the row, so they are set in __DataBind__control313 when
        ' the row binds.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control313
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 89428, 553, False})

        Return ctrl

    End Function

    '''<summary>
    '''__DataBind__control313 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. 
    '''</remarks>
    Public Sub __DataBind__control313(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        ' Fills the two attribute values of the clipboard div for the current row.
        Dim container As Global.Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl

        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        ' Same GridItem cast rule as the other handlers.
        container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
        'LiteralControl 
        target.SetDataBoundString(0, _
              Global.System.Convert.ToString(Global.Passwordstate.Crypto.XOREncryption("9119", Me.Eval("UserName").ToString), _
              Global.System.Globalization.CultureInfo.CurrentCulture))
        'LiteralControl 
        target.SetDataBoundString(1, _
              Global.System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", "UserName", HttpUtility.HtmlEncode(Me.Eval("Title").ToString), HttpUtility.HtmlEncode(Me.Eval("Description").ToString), Me.Eval("PasswordID"), HttpUtility.HtmlEncode(Me.Eval("PasswordList")), Me.Eval("PasswordListID"), HttpUtility.HtmlEncode(Me.Eval("UserName").ToString)), _
              Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control312 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control312() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Creates the container div that holds the clipboard literal; its visibility depends on
        ' the row's user name.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        'div.ID 
        ctrl.ID = "d_clip_container"
        ' The clipboard literal is the div's only child, so hiding the div hides the whole copy
        ' target.
        Dim c0 As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control313
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(c0)
        ' The visibility handler is attached here. When the div binds, it raises its own
        ' DataBinding before binding its children, so visibility is decided first.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control312
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 89257, 767, False})

        Return ctrl

    End Function

    '''<summary>
    '''__DataBinding__control312 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. 
    '''</remarks>
    Public Sub __DataBinding__control312(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        ' Hides the clipboard div for rows without a user name.
        Dim container As Global.Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        target = CType(sender, Global.System.Web.UI.HtmlControls.HtmlGenericControl)
        container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
        'd_clip_container.Visible 
        target.Visible = IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "UserName").ToString) = "", "false", "true")

    End Sub

    '''<summary>
    '''__BuildControl__control314 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control314() As Global.System.Web.UI.LiteralControl

        ' Indentation that closes the UserNameWrapper1 contents after the clipboard div.
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(76))
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 90024, 78, True})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control310 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control310() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the full-width wrapper div for the user name cell.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        ' The ID UserNameWrapper1 and the inline width style are fixed, so every row renders the
        ' same ID and style.
        ctrl.TemplateControl = Me
        'UserNameWrapper1.ID 
        ctrl.ID = "UserNameWrapper1"
        'UserNameWrapper1.style 
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")
        ' Children are added in order: the floating user name text, then the clipboard div, then
        ' trailing whitespace. This order makes the copy target follow the text.
        Dim c0 As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control311
        Dim c1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim c2 As Global.System.Web.UI.LiteralControl
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(ctrl, Global.System.Web.UI.IParserAccessor)

        parser.AddParsedSubObject(c0)
        c1 = Me.__BuildControl__control312
        parser.AddParsedSubObject(c1)
        c2 = Me.__BuildControl__control314
        parser.AddParsedSubObject(c2)
        ' Registers the wrapper with __PageInspector_SetTraceData only after all its children are
        ' added.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 88661, 1447, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control315 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control315() As Global.System.Web.UI.LiteralControl

        ' Whitespace, then the closing tag of a div opened earlier in this cell's markup, then
        ' indentation.
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(72) & "</div>" & vbCrLf & Space(68))
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 90108, 150, True})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control308 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method. 
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control308(ByVal __ctrl As Global.System.Web.UI.Control)

        ' Cell template for the user name: leading indentation, the wrapper div and the closing
        ' literal, in that order.
        Dim c0 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control309
        Dim c1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim c2 As Global.System.Web.UI.LiteralControl
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' The call order here is the render order, so the wrapper must be added between the two
        ' literals to sit inside the markup they enclose.
        parser.AddParsedSubObject(c0)
        c1 = Me.__BuildControl__control310
        parser.AddParsedSubObject(c1)
        c2 = Me.__BuildControl__control315
        parser.AddParsedSubObject(c2)

    End Sub

End Class
End Namespace
