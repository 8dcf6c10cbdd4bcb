Imports System.Web
Imports System.Web.UI

Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    '''<summary>
    '''__BuildControl__control421 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control421() As System.Web.UI.WebControls.LinkButton

        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        ' The link button's CommandName "EditPassword" is raised as a command to the containing
        ' Telerik grid when it is clicked. Its CommandArgument is left empty here and is filled
        ' for each row in __DataBinding__control421.
        __ctrl = New System.Web.UI.WebControls.LinkButton()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton1"
        __ctrl.CssClass = "GridHyperlink"
        __ctrl.CommandName = "EditPassword"

        ' The visible text of the link comes from the data-bound literal returned by
        ' __BuildControl__control422. It is added as a parsed child of the button, so it renders
        ' inside the anchor rather than beside it.
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control422()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)

        ' Attaching the handler here delays the per-row CommandArgument until the grid binds each
        ' item. A control built but never data-bound keeps an empty argument.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control421

        ' Each built control is handed to __PageInspector_SetTraceData together with an array. The
        ' numbers in that array are passed through as they stand and are not read anywhere in this
        ' class.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 114852, 329, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Sets the edit link's CommandArgument to four fields joined by "¿": PasswordID,
    ''' PasswordListID, HTML-encoded PasswordList, and Permissions. For example, ids 12 and 3, list
    ''' "A&amp;B" and permissions "RW" give "12¿3¿A&amp;amp;B¿RW". Whatever splits this string must
    ''' use the same separator and order. A field that itself contains "¿" adds an extra piece.
    ''' </summary>
    Public Sub __DataBinding__control421(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim grid_item As Telerik.Web.UI.GridItem
        Dim Container As System.Web.UI.WebControls.LinkButton = CType(sender, System.Web.UI.WebControls.LinkButton)
        grid_item = CType(Container.BindingContainer, Telerik.Web.UI.GridItem)
        ' Eval reads from the data item currently being bound on the page, which is this row's
        ' item. Only PasswordList is HTML-encoded, so the other three fields reach the command
        ' handler unencoded.
        Container.CommandArgument = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}", Eval("PasswordID"), Eval("PasswordListID"), HttpUtility.HtmlEncode(Eval("PasswordList")), Eval("Permissions")), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control423 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control423() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' Opens a right-floated div. It stays open until the literal from
        ' __BuildControl__control435, so the notes, favorite, document, link and permission icons
        ' built in between all render inside it.
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(72) & "<div style=""float: right;"">" & vbCrLf & Space(76))
        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 115181, 181, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control424 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control424() As System.Web.UI.WebControls.Image

        Dim __ctrl As System.Web.UI.WebControls.Image

        ' A fixed 14x14 pixel, borderless image vertically aligned with the text. The same sizing
        ' is repeated on the favorite and the three icon buttons so the row of icons lines up.
        __ctrl = New System.Web.UI.WebControls.Image()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The ID "NotesImage" is the target that the tooltip from __BuildControl__control426
        ' names. Renaming it here without changing TargetControlID detaches the tooltip.
        __ctrl.ID = "NotesImage"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Width = New System.Web.UI.WebControls.Unit(14.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(14.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Attributes("Style") = "vertical-align: middle;"

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control424

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 115362, 739, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Chooses the notes icon and its visibility from the row's Notes column. An empty result shows
    ''' the spacer image and hides the control; any text shows the alert icon.
    ''' </summary>
    Public Sub __DataBinding__control424(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim grid_item As Telerik.Web.UI.GridItem
        Dim Container As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
        grid_item = CType(Container.BindingContainer, Telerik.Web.UI.GridItem)
        ' DataBinder.Eval(...).ToString() turns a database null into an empty string, so a null
        ' Notes value takes the "" branch. For example, Notes = "" gives "~/images/spacer.gif",
        ' while Notes = "call first" gives "~/images/black-alert-16.png".
        Container.ImageUrl = System.Convert.ToString(IIf((HttpUtility.HtmlEncode(DataBinder.Eval(grid_item.DataItem, "Notes").ToString()) Is DBNull.Value) Or (HttpUtility.HtmlEncode(DataBinder.Eval(grid_item.DataItem, "Notes").ToString()) = ""), "~/images/spacer.gif", "~/images/black-alert-16.png"), System.Globalization.CultureInfo.CurrentCulture)
        ' IIf returns the string "false" or "true", which CType converts to Boolean. Or does not
        ' short-circuit, so both sides are always evaluated. The image is hidden when the notes
        ' are empty or when Session("Notes_Visible") equals "False". For example, with notes
        ' present and that session value "False", Visible ends up False.
        Container.Visible = CType(IIf(((HttpUtility.HtmlEncode(DataBinder.Eval(grid_item.DataItem, "Notes").ToString()) Is DBNull.Value) Or (HttpUtility.HtmlEncode(DataBinder.Eval(grid_item.DataItem, "Notes").ToString()) = "")) Or (Session("Notes_Visible") = "False"), "false", "true"), Boolean)
    End Sub

    '''<summary>
    '''__BuildControl__control425 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control425() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & Space(76))
        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 116101, 78, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control426 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control426() As Telerik.Web.UI.RadToolTip

        Dim __ctrl As Telerik.Web.UI.RadToolTip

        ' The tooltip attaches by ID to "NotesImage" in the same naming container, so each grid
        ' row's tooltip points at that row's notes image. No text is set here; only placement
        ' (bottom-centre of the element), skin and stickiness are configured.
        __ctrl = New Telerik.Web.UI.RadToolTip()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadToolTip1"
        __ctrl.TargetControlID = "NotesImage"
        __ctrl.CssClass = "NotesRadToolTip"
        __ctrl.RelativeTo = Telerik.Web.UI.ToolTipRelativeDisplay.Element
        __ctrl.Position = Telerik.Web.UI.ToolTipPosition.BottomCenter
        __ctrl.Skin = "Silk"
        ' Sticky keeps the tooltip open while the pointer moves from the image onto the tooltip
        ' itself.
        __ctrl.Sticky = True

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 116179, 200, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control427 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control427() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(76))
        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 116379, 80, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control428 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control428() As System.Web.UI.WebControls.Image

        Dim __ctrl As System.Web.UI.WebControls.Image

        ' The favorite marker is a plain Image with no command. Its "title" attribute supplies the
        ' browser hover text "Favorite Password".
        __ctrl = New System.Web.UI.WebControls.Image()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Favorite"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Width = New System.Web.UI.WebControls.Unit(14.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(14.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Attributes("Style") = "vertical-align: middle;"
        __ctrl.Attributes("title") = "Favorite Password"

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control428

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 116459, 502, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Shows the favorite icon only when FavoritePasswordID is non-empty. A null ID becomes ""
    ''' through ToString, so non-favorites render the spacer and are hidden.
    ''' </summary>
    Public Sub __DataBinding__control428(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim grid_item As Telerik.Web.UI.GridItem
        Dim Container As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
        grid_item = CType(Container.BindingContainer, Telerik.Web.UI.GridItem)
        Container.ImageUrl = System.Convert.ToString(IIf(DataBinder.Eval(grid_item.DataItem, "FavoritePasswordID").ToString() = "", "~/images/spacer.gif", "~/images/black-favorite-16.png"), System.Globalization.CultureInfo.CurrentCulture)
        ' As in the notes handler, the string "true" or "false" is converted to Boolean.
        ' Visibility and image both depend on the same empty-string test, so a visible favorite
        ' always shows black-favorite-16.png.
        Container.Visible = CType(IIf(DataBinder.Eval(grid_item.DataItem, "FavoritePasswordID").ToString() = "", "false", "true"), Boolean)
    End Sub

    '''<summary>
    '''__BuildControl__control429 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control429() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(75))
        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 116961, 79, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control430 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control430() As System.Web.UI.WebControls.ImageButton

        Dim __ctrl As System.Web.UI.WebControls.ImageButton

        ' The document button raises the "ViewDocuments" command. Being an ImageButton, it posts
        ' back with its CommandArgument when clicked.
        __ctrl = New System.Web.UI.WebControls.ImageButton()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DocumentButton"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CommandName = "ViewDocuments"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(14.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(14.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Attributes("Style") = "vertical-align: middle;"
        __ctrl.Attributes("title") = "Click to view documents"

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control430

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 117040, 717, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the document button for one row. It sets the six-field command argument, picks the
    ''' copy icon when DocumentID is non-empty, and hides the button otherwise.
    ''' </summary>
    Public Sub __DataBinding__control430(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim grid_item As Telerik.Web.UI.GridItem
        Dim Container As System.Web.UI.WebControls.ImageButton = CType(sender, System.Web.UI.WebControls.ImageButton)
        grid_item = CType(Container.BindingContainer, Telerik.Web.UI.GridItem)
        ' Six "¿"-separated fields in the order PasswordID, PasswordListID, Title, PasswordList,
        ' LinkID, Permissions, with none HTML-encoded. For example, 12, 3, "Mail", "Ops", "", "RW"
        ' gives "12¿3¿Mail¿Ops¿¿RW": an empty LinkID still keeps its slot. The linked-password and
        ' permissions buttons use this same layout.
        Container.CommandArgument = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", Eval("PasswordID"), Eval("PasswordListID"), Eval("Title"), Eval("PasswordList"), Eval("LinkID"), Eval("Permissions")), System.Globalization.CultureInfo.CurrentCulture)
        Container.ImageUrl = System.Convert.ToString(IIf(DataBinder.Eval(grid_item.DataItem, "DocumentID").ToString() = "", "~/images/spacer.gif", "~/images/black-copy-16.png"), System.Globalization.CultureInfo.CurrentCulture)
        ' A row without a DocumentID gets no visible button, so "ViewDocuments" can only be raised
        ' for rows that have one.
        Container.Visible = CType(IIf(DataBinder.Eval(grid_item.DataItem, "DocumentID").ToString() = "", "false", "true"), Boolean)
    End Sub

    '''<summary>
    '''__BuildControl__control431 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control431() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(76))
        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 117757, 80, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control432 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control432() As System.Web.UI.WebControls.ImageButton

        Dim __ctrl As System.Web.UI.WebControls.ImageButton

        __ctrl = New System.Web.UI.WebControls.ImageButton()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Raises "LinkedPasswords" with the same six-field argument as the document button. It
        ' also carries a separate "hiddenValues" attribute set during binding.
        __ctrl.ID = "LinkedPasswordButton"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CommandName = "LinkedPasswords"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(14.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(14.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Attributes("title") = "Click to view Linked Passwords"
        __ctrl.Attributes("Style") = "vertical-align: middle;"

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control432

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 117837, 957, False})

        Return __ctrl
    End Function

    Public Sub __DataBinding__control432(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim grid_item As Telerik.Web.UI.GridItem
        Dim Container As System.Web.UI.WebControls.ImageButton = CType(sender, System.Web.UI.WebControls.ImageButton)
        grid_item = CType(Container.BindingContainer, Telerik.Web.UI.GridItem)
        Container.CommandArgument = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", Eval("PasswordID"), Eval("PasswordListID"), Eval("Title"), Eval("PasswordList"), Eval("LinkID"), Eval("Permissions")), System.Globalization.CultureInfo.CurrentCulture)
        Container.ImageUrl = System.Convert.ToString(IIf(DataBinder.Eval(grid_item.DataItem, "LinkID").ToString() = "", "~/images/spacer.gif", "~/images/black-link-16.png"), System.Globalization.CultureInfo.CurrentCulture)
        ' The "hiddenValues" attribute is rendered on the button's element, so it can be read in
        ' the browser. It uses a different order from CommandArgument: PasswordID, HTML-encoded
        ' Title, PasswordListID, LinkID. For example, 12, "A&B", 3, 7 gives "12¿A&amp;B¿3¿7".
        Container.Attributes("hiddenValues") = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}", Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("Title")), Eval("PasswordListID"), Eval("LinkID")), System.Globalization.CultureInfo.CurrentCulture)
        ' Visible only when LinkID is a non-empty string. The image URL and visibility use the
        ' same LinkID test, so a shown button always has the link icon.
        Container.Visible = CType(IIf((DataBinder.Eval(grid_item.DataItem, "LinkID").ToString() Is DBNull.Value) Or (DataBinder.Eval(grid_item.DataItem, "LinkID").ToString() = ""), "false", "true"), Boolean)
    End Sub

    '''<summary>
    '''__BuildControl__control433 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control433() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(76))
        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 118794, 80, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control434 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control434() As System.Web.UI.WebControls.ImageButton

        Dim __ctrl As System.Web.UI.WebControls.ImageButton

        __ctrl = New System.Web.UI.WebControls.ImageButton()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Raises "ViewPermissions" with the shared six-field argument. It is visible only for rows
        ' with a non-empty PasswordACLID.
        __ctrl.ID = "IndividualPermissionsButton"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CommandName = "ViewPermissions"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(14.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(14.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Attributes("title") = "Click to view Individual Permissions for the Password"
        __ctrl.Attributes("Style") = "vertical-align: middle;"

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control434

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 118874, 912, False})

        Return __ctrl
    End Function

    Public Sub __DataBinding__control434(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim grid_item As Telerik.Web.UI.GridItem
        Dim Container As System.Web.UI.WebControls.ImageButton = CType(sender, System.Web.UI.WebControls.ImageButton)
        grid_item = CType(Container.BindingContainer, Telerik.Web.UI.GridItem)
        Container.CommandArgument = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", Eval("PasswordID"), Eval("PasswordListID"), Eval("Title"), Eval("PasswordList"), Eval("LinkID"), Eval("Permissions")), System.Globalization.CultureInfo.CurrentCulture)
        Container.ImageUrl = System.Convert.ToString(IIf(DataBinder.Eval(grid_item.DataItem, "PasswordACLID").ToString() = "", "~/images/spacer.gif", "~/images/black-user-accounts-16.png"), System.Globalization.CultureInfo.CurrentCulture)
        ' This "hiddenValues" carries three fields: PasswordID, HTML-encoded Title and
        ' PasswordListID. Unlike the linked-password button, it has no LinkID. For example, 12,
        ' "Mail", 3 gives "12¿Mail¿3".
        Container.Attributes("hiddenValues") = System.Convert.ToString(String.Format("{0}¿{1}¿{2}", Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("Title")), Eval("PasswordListID")), System.Globalization.CultureInfo.CurrentCulture)
        Container.Visible = CType(IIf(DataBinder.Eval(grid_item.DataItem, "PasswordACLID").ToString() = "", "false", "true"), Boolean)
    End Sub

    '''<summary>
    '''__BuildControl__control435 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control435() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' Closes the right-floated div opened by the literal from __BuildControl__control423. This
        ' literal must stay paired with that one, or the markup that follows ends up inside the
        ' div.
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & Space(72) & "</div>" & vbCrLf & vbCrLf & Space(68))
        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 119786, 152, True})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the given container by building each child and appending it through
    ''' IParserAccessor.AddParsedSubObject. The order of these calls is the render order: leading
    ''' literal and image, the edit link, the opening div, then notes image, tooltip, favorite,
    ''' document, link and permission icons, and finally the closing div.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control417(ByVal __ctrl As System.Web.UI.Control)

        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control418()

        ' Casting to IParserAccessor lets the children be added the same way the page parser adds
        ' markup children. The one accessor is reused for every child that follows.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl10 As System.Web.UI.WebControls.Image
        __ctrl10 = Me.__BuildControl__control419()
        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As System.Web.UI.LiteralControl
        __ctrl11 = Me.__BuildControl__control420()
        __parser.AddParsedSubObject(__ctrl11)

        Dim __ctrl12 As System.Web.UI.WebControls.LinkButton
        ' The edit link is built with its text child and DataBinding handler already attached, so
        ' adding it here is enough for it to bind with the row.
        __ctrl12 = Me.__BuildControl__control421()
        __parser.AddParsedSubObject(__ctrl12)

        Dim __ctrl13 As System.Web.UI.LiteralControl
        ' The opening-div literal must be added before the icons it wraps; reordering these calls
        ' changes the rendered nesting.
        __ctrl13 = Me.__BuildControl__control423()
        __parser.AddParsedSubObject(__ctrl13)

        Dim __ctrl14 As System.Web.UI.WebControls.Image
        __ctrl14 = Me.__BuildControl__control424()
        __parser.AddParsedSubObject(__ctrl14)

        Dim __ctrl15 As System.Web.UI.LiteralControl
        __ctrl15 = Me.__BuildControl__control425()
        __parser.AddParsedSubObject(__ctrl15)

        Dim __ctrl16 As Telerik.Web.UI.RadToolTip
        ' The tooltip is added after the notes image it targets and within the same container, so
        ' the "NotesImage" ID resolves within each row.
        __ctrl16 = Me.__BuildControl__control426()
        __parser.AddParsedSubObject(__ctrl16)

        Dim __ctrl17 As System.Web.UI.LiteralControl
        __ctrl17 = Me.__BuildControl__control427()
        __parser.AddParsedSubObject(__ctrl17)

        Dim __ctrl18 As System.Web.UI.WebControls.Image
        __ctrl18 = Me.__BuildControl__control428()
        __parser.AddParsedSubObject(__ctrl18)

        Dim __ctrl19 As System.Web.UI.LiteralControl
        __ctrl19 = Me.__BuildControl__control429()
        __parser.AddParsedSubObject(__ctrl19)

        Dim __ctrl20 As System.Web.UI.WebControls.ImageButton
        __ctrl20 = Me.__BuildControl__control430()
        __parser.AddParsedSubObject(__ctrl20)

        Dim __ctrl2 As System.Web.UI.LiteralControl
        __ctrl2 = Me.__BuildControl__control431()
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.WebControls.ImageButton
        __ctrl3 = Me.__BuildControl__control432()
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As System.Web.UI.LiteralControl
        __ctrl4 = Me.__BuildControl__control433()
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As System.Web.UI.WebControls.ImageButton
        __ctrl5 = Me.__BuildControl__control434()
        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As System.Web.UI.LiteralControl
        ' The closing-div literal is added last, ending the icon group opened earlier in this
        ' sequence.
        __ctrl6 = Me.__BuildControl__control435()
        __parser.AddParsedSubObject(__ctrl6)

    End Sub

End Class
End Namespace
