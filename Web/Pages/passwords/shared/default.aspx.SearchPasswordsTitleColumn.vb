Option Explicit On

Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    Public Sub __DataBinding__control152(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim target As Image = CType(sender, Image)
        container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        ' The Notes value is read twice, HTML-encoded and compared with an empty string. A DBNull
        ' Notes column turns into "" through ToString, so it is handled the same as blank text.
        ' With Notes = "call admin", the encoded text is not empty, so the row gets
        ' black-alert-16.png. Blank notes get the spacer image.
        target.ImageUrl = Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "Notes").ToString()) Is DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "Notes").ToString()) = "", "~/images/spacer.gif", "~/images/black-alert-16.png"), CultureInfo.CurrentCulture)
        ' The icon is hidden when the notes are blank or when the session value "Notes_Visible"
        ' equals "False". IIf returns the string "false" or "true", and CBool turns that string
        ' into a Boolean. For example, notes "call admin" with Session("Notes_Visible") = "True"
        ' gives True, so the icon renders.
        target.Visible = CBool(IIf((HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "Notes").ToString()) Is DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "Notes").ToString()) = "") Or Session("Notes_Visible") = "False", "false", "true"))
    End Sub

    ''' <summary>
    ''' Each LiteralControl made from vbCrLf and Space(n) adds only whitespace between the row's
    ''' icons. This keeps the spacing of the markup in the rendered HTML without any server-side
    ''' logic.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control153() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & Space(76))
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 49967, 78, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the tooltip that shows row notes. It is added to the template right after the notes
    ''' icon and its whitespace literal.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control154() As Telerik.Web.UI.RadToolTip
        Dim toolTip As New Telerik.Web.UI.RadToolTip()
        toolTip.TemplateControl = Me
        toolTip.ApplyStyleSheetSkin(Me)
        toolTip.ID = "RadToolTip1"
        ' The tooltip is tied to the control with ID "NotesImage" by ID string, not by reference.
        ' Renaming that control's ID breaks the link without any error.
        toolTip.TargetControlID = "NotesImage"
        toolTip.CssClass = "NotesRadToolTip"
        ' RelativeTo Element together with BottomCenter places the tooltip under the middle of its
        ' target control rather than at the mouse position.
        toolTip.RelativeTo = Telerik.Web.UI.ToolTipRelativeDisplay.Element
        toolTip.Position = Telerik.Web.UI.ToolTipPosition.BottomCenter
        toolTip.Skin = "Silk"
        toolTip.Sticky = True
        Me.__PageInspector_SetTraceData(New Object() {toolTip, Nothing, 50045, 200, False})
        Return toolTip
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control155() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & Space(76))
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 50245, 80, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the 14x14 favorite marker. All of its per-row state, the URL and visibility, is set
    ''' later in __DataBinding__control156.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control156() As Image
        Dim favoriteImage As New Image()
        favoriteImage.TemplateControl = Me
        favoriteImage.ApplyStyleSheetSkin(Me)
        favoriteImage.ID = "Favorite"
        favoriteImage.BorderWidth = New Unit(0.0, UnitType.Pixel)
        favoriteImage.Width = New Unit(14.0, UnitType.Pixel)
        favoriteImage.Height = New Unit(14.0, UnitType.Pixel)
        ' SetAttribute through IAttributeAccessor writes raw HTML attributes onto the rendered img
        ' tag. The "Style" and "title" values go out exactly as written here.
        CType(favoriteImage, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        CType(favoriteImage, IAttributeAccessor).SetAttribute("title", "Favorite Password")
        ' This handler runs each time a grid item is data-bound, so every row picks its own image
        ' and visibility from that row's data.
        AddHandler favoriteImage.DataBinding, AddressOf Me.__DataBinding__control156
        Me.__PageInspector_SetTraceData(New Object() {favoriteImage, Nothing, 50325, 502, False})
        Return favoriteImage
    End Function

    Public Sub __DataBinding__control156(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim target As Image = CType(sender, Image)
        container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        ' An empty FavoritePasswordID, including DBNull, which ToString turns into "", means the
        ' row is not a favorite. A value such as "15" selects black-favorite-16.png.
        target.ImageUrl = Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "FavoritePasswordID").ToString() = "", "~/images/spacer.gif", "~/images/black-favorite-16.png"), CultureInfo.CurrentCulture)
        ' A hidden control does not render, so the spacer URL from the line above only matters if
        ' Visible is later set back to True.
        target.Visible = CBool(IIf(DataBinder.Eval(container.DataItem, "FavoritePasswordID").ToString() = "", "false", "true"))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control157() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & Space(76))
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 50827, 80, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control158() As ImageButton
        Dim documentButton As New ImageButton()
        documentButton.TemplateControl = Me
        documentButton.ApplyStyleSheetSkin(Me)
        documentButton.ID = "DocumentButton"
        documentButton.BorderWidth = New Unit(0.0, UnitType.Pixel)
        ' The CommandName travels with the click up to the grid's item command. Handlers tell this
        ' icon apart from the others by this name, not by the button's ID.
        documentButton.CommandName = "ViewDocuments"
        documentButton.Width = New Unit(14.0, UnitType.Pixel)
        documentButton.Height = New Unit(14.0, UnitType.Pixel)
        CType(documentButton, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        CType(documentButton, IAttributeAccessor).SetAttribute("title", "Click to view documents")
        AddHandler documentButton.DataBinding, AddressOf Me.__DataBinding__control158
        Me.__PageInspector_SetTraceData(New Object() {documentButton, Nothing, 50907, 717, False})
        Return documentButton
    End Function

    Public Sub __DataBinding__control158(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim target As ImageButton = CType(sender, ImageButton)
        container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        ' The row is packed into six fields separated by "¿": PasswordID, PasswordListID, Title,
        ' PasswordList, LinkID, Permissions. For example, 42, 7, "Mail", "Ops", empty, "Edit"
        ' gives "42¿7¿Mail¿Ops¿¿Edit". Empty fields still keep their separators, so any code that
        ' splits on "¿" sees six parts. This code uses the page's Eval, which reads the item
        ' currently being bound.
        target.CommandArgument = Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", Eval("PasswordID"), Eval("PasswordListID"), Eval("Title"), Eval("PasswordList"), Eval("LinkID"), Eval("Permissions")), CultureInfo.CurrentCulture)
        ' Visibility and the image depend on DocumentID, which is a different column from any
        ' field packed into CommandArgument above.
        target.ImageUrl = Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "DocumentID").ToString() = "", "~/images/spacer.gif", "~/images/black-copy-16.png"), CultureInfo.CurrentCulture)
        target.Visible = CBool(IIf(DataBinder.Eval(container.DataItem, "DocumentID").ToString() = "", "false", "true"))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control159() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & Space(76))
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 51624, 80, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control160() As ImageButton
        ' Builds the linked-passwords button. Beyond a CommandArgument, its data-binding handler
        ' also adds a custom hiddenValues attribute.
        Dim linkedPasswordButton As New ImageButton()
        linkedPasswordButton.TemplateControl = Me
        linkedPasswordButton.ApplyStyleSheetSkin(Me)
        linkedPasswordButton.ID = "LinkedPasswordButton"
        linkedPasswordButton.BorderWidth = New Unit(0.0, UnitType.Pixel)
        linkedPasswordButton.CommandName = "LinkedPasswords"
        linkedPasswordButton.Width = New Unit(14.0, UnitType.Pixel)
        linkedPasswordButton.Height = New Unit(14.0, UnitType.Pixel)
        CType(linkedPasswordButton, IAttributeAccessor).SetAttribute("title", "Click to view Linked Passwords")
        CType(linkedPasswordButton, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        AddHandler linkedPasswordButton.DataBinding, AddressOf Me.__DataBinding__control160
        Me.__PageInspector_SetTraceData(New Object() {linkedPasswordButton, Nothing, 51704, 957, False})
        Return linkedPasswordButton
    End Function

    Public Sub __DataBinding__control160(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim target As ImageButton = CType(sender, ImageButton)
        container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        ' Same six-field "¿" layout as the document button, so one parsing routine can serve every
        ' row command.
        target.CommandArgument = Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", Eval("PasswordID"), Eval("PasswordListID"), Eval("Title"), Eval("PasswordList"), Eval("LinkID"), Eval("Permissions")), CultureInfo.CurrentCulture)
        target.ImageUrl = Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "LinkID").ToString() = "", "~/images/spacer.gif", "~/images/black-link-16.png"), CultureInfo.CurrentCulture)
        ' hiddenValues is rendered as an HTML attribute on the input. It has four "¿"-separated
        ' fields: PasswordID, HTML-encoded Title, PasswordListID, LinkID. Title is encoded here
        ' but not in CommandArgument. Take PasswordID 42, Title "A&B", list 7, LinkID 3: this
        ' gives "42¿A&amp;B¿7¿3".
        CType(target, IAttributeAccessor).SetAttribute("hiddenValues", Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}", Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("Title")), Eval("PasswordListID"), Eval("LinkID")), CultureInfo.CurrentCulture))
        ' The button shows only when LinkID is non-empty. A DBNull LinkID becomes "" through
        ' ToString and hides it.
        target.Visible = CBool(IIf(DataBinder.Eval(container.DataItem, "LinkID").ToString() Is DBNull.Value Or DataBinder.Eval(container.DataItem, "LinkID").ToString() = "", "false", "true"))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control161() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & Space(76))
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 52661, 80, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control162() As ImageButton
        Dim permissionsButton As New ImageButton()
        permissionsButton.TemplateControl = Me
        permissionsButton.ApplyStyleSheetSkin(Me)
        permissionsButton.ID = "IndividualPermissionsButton"
        permissionsButton.BorderWidth = New Unit(0.0, UnitType.Pixel)
        permissionsButton.CommandName = "ViewPermissions"
        permissionsButton.Width = New Unit(14.0, UnitType.Pixel)
        permissionsButton.Height = New Unit(14.0, UnitType.Pixel)
        CType(permissionsButton, IAttributeAccessor).SetAttribute("title", "Click to view Individual Permissions for the Password")
        CType(permissionsButton, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        AddHandler permissionsButton.DataBinding, AddressOf Me.__DataBinding__control162
        Me.__PageInspector_SetTraceData(New Object() {permissionsButton, Nothing, 52741, 912, False})
        Return permissionsButton
    End Function

    ''' <summary>
    ''' Works like the linked-password handler, but visibility follows PasswordACLID. Its
    ''' hiddenValues holds only three fields, without LinkID.
    ''' </summary>
    Public Sub __DataBinding__control162(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim target As ImageButton = CType(sender, ImageButton)
        container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        target.CommandArgument = Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", Eval("PasswordID"), Eval("PasswordListID"), Eval("Title"), Eval("PasswordList"), Eval("LinkID"), Eval("Permissions")), CultureInfo.CurrentCulture)
        target.ImageUrl = Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "PasswordACLID").ToString() = "", "~/images/spacer.gif", "~/images/black-user-accounts-16.png"), CultureInfo.CurrentCulture)
        ' Three fields: PasswordID, HTML-encoded Title, PasswordListID. Code that reads this
        ' attribute must not expect a fourth field.
        CType(target, IAttributeAccessor).SetAttribute("hiddenValues", Convert.ToString(String.Format("{0}¿{1}¿{2}", Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("Title")), Eval("PasswordListID")), CultureInfo.CurrentCulture))
        target.Visible = CBool(IIf(DataBinder.Eval(container.DataItem, "PasswordACLID").ToString() = "", "false", "true"))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control163() As LiteralControl
        ' Ends the row's icon group with a closing "</div>" tag set among whitespace. Its place as
        ' the last child added decides where that tag falls in the output.
        Dim literal As New LiteralControl(vbCrLf & Space(72) & "</div>" & vbCrLf & vbCrLf & Space(68))
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 53653, 152, True})
        Return literal
    End Function

    ''' <summary>
    ''' Fills one grid item's template container each time the template is instantiated. Every child
    ''' goes in through IParserAccessor.AddParsedSubObject in the order of the calls, not the order
    ''' of the Dim lines, and that call order is the render order. Moving a call moves that control,
    ''' its whitespace or the closing div in the HTML.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control145(ByVal templateContainer As Control)
        Dim control146 As LiteralControl = __BuildControl__control146()
        Dim control156 As Image
        Dim control157 As LiteralControl
        Dim control158 As ImageButton
        Dim control159 As LiteralControl
        Dim control160 As ImageButton
        Dim control161 As LiteralControl
        Dim control162 As ImageButton
        Dim control163 As LiteralControl
        Dim control147 As Image
        Dim control148 As LiteralControl
        Dim control149 As LinkButton
        Dim control151 As LiteralControl
        Dim control152 As Image
        Dim control153 As LiteralControl
        Dim control154 As Telerik.Web.UI.RadToolTip
        Dim control155 As LiteralControl
        Dim parser As IParserAccessor = templateContainer
        ' control146 is built in its own declaration, so it is the first child added.
        parser.AddParsedSubObject(control146)
        control147 = __BuildControl__control147()
        parser.AddParsedSubObject(control147)
        control148 = __BuildControl__control148()
        parser.AddParsedSubObject(control148)
        control149 = __BuildControl__control149()
        parser.AddParsedSubObject(control149)
        control151 = __BuildControl__control151()
        parser.AddParsedSubObject(control151)
        control152 = __BuildControl__control152()
        parser.AddParsedSubObject(control152)
        control153 = __BuildControl__control153()
        parser.AddParsedSubObject(control153)
        ' The tooltip is added after the notes icon and before the favorite image, so it sits next
        ' to its target in the container.
        control154 = __BuildControl__control154()
        parser.AddParsedSubObject(control154)
        control155 = __BuildControl__control155()
        parser.AddParsedSubObject(control155)
        control156 = __BuildControl__control156()
        parser.AddParsedSubObject(control156)
        control157 = __BuildControl__control157()
        parser.AddParsedSubObject(control157)
        control158 = __BuildControl__control158()
        parser.AddParsedSubObject(control158)
        control159 = __BuildControl__control159()
        parser.AddParsedSubObject(control159)
        control160 = __BuildControl__control160()
        parser.AddParsedSubObject(control160)
        control161 = __BuildControl__control161()
        parser.AddParsedSubObject(control161)
        control162 = __BuildControl__control162()
        parser.AddParsedSubObject(control162)
        control163 = __BuildControl__control163()
        parser.AddParsedSubObject(control163)
    End Sub

    ''' <summary>
    ''' Defines the sortable, filterable "Title" column. Its cells are drawn entirely by the item
    ''' template built in __BuildControl__control145.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control144() As Telerik.Web.UI.GridTemplateColumn
        Dim column As New Telerik.Web.UI.GridTemplateColumn()
        ' A new instance of the item template is built for each row through
        ' __BuildControl__control145. Passing Nothing for the second argument means no values are
        ' pulled back out of the template.
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control145), Nothing)
        column.UniqueName = "Title"
        ' DataField and SortExpression both name the Title column, so sorting and filtering act on
        ' the raw title even though the cell shows icons and other markup.
        column.DataField = "Title"
        column.SortExpression = "Title"
        column.HeaderText = "Title"
        column.DataType = GetType(String)
        ' A change to the filter box causes an immediate postback instead of waiting for a
        ' separate filter command.
        column.AutoPostBackOnFilter = True
        column.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
        column.ItemStyle.HorizontalAlign = HorizontalAlign.Left
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control166() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & Space(72))
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 54240, 74, True})
        Return literal
    End Function

    ''' <summary>
    ''' DataBoundLiteralControl(1, 1) reserves one static and one data-bound string slot. Only
    ''' data-bound slot 0 is filled, in __DataBind__control168.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control168() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(1, 1)
        AddHandler literal.DataBinding, AddressOf Me.__DataBind__control168
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 54518, 297, False})
        Return literal
    End Function

    Public Sub __DataBind__control168(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        ' A blank TreePath writes "&nbsp;" so the cell stays filled. Otherwise
        ' ReturnFullTreePath(TreePath, PasswordList) is HTML-encoded and written as literal text.
        ' If() evaluates only the branch it selects, unlike IIf. A DBNull TreePath turns into ""
        ' through ToString, so the "&nbsp;" branch is taken and CStr is never given DBNull. With
        ' TreePath "Root/Ops", the HTML-encoded ReturnFullTreePath result is written.
        target.SetDataBoundString(0, Convert.ToString(If(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "TreePath").ToString()) Is DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "TreePath").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(ReturnFullTreePath(CStr(Eval("TreePath")), CStr(Eval("PasswordList"))))), CultureInfo.CurrentCulture))
    End Sub
End Class
End Namespace
