Option Explicit On

Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    ''' <summary>
    ''' Defines the item templates for five grid template columns on a password search page: a tree
    ''' path link, user name, description, account type and a URL launch link. Each column builder
    ''' creates a Telerik GridTemplateColumn whose ItemTemplate calls a build method once per row,
    ''' and that build method adds child controls to the row's container in a fixed order. Controls
    ''' that show row data attach DataBinding handlers, which read fields from the current row
    ''' through Eval or DataBinder.Eval on the GridItem binding container. The order in which
    ''' children are added sets both the rendered markup order and the child indexes that the
    ''' account type render delegate relies on. The user name and account type columns start with
    ''' Visible set to False.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control167() As LinkButton
        ' Builds the clickable tree path link for one row; its text and command argument are
        ' filled in only when the row binds.
        Dim __ctrl As New LinkButton()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "TreePathLinkButton1"
        __ctrl.CssClass = "GridHyperlink"
        ' Clicking the link raises a Command event with this name, which bubbles up through the
        ' grid so an item command handler can tell this link apart from other commands.
        __ctrl.CommandName = "NavViaTreePath"
        ' The link text comes from a data-bound literal added as the link's child, so the text
        ' renders inside the anchor.
        Dim __ctrl1 As DataBoundLiteralControl = __BuildControl__control168()
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        ' The command argument is not known until binding, so it is set in the handler below
        ' instead of here.
        AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control167
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 54314, 518, False})
        Return __ctrl
    End Function

    Public Sub __DataBinding__control167(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As LinkButton = CType(sender, LinkButton)
        Dim Container As GridItem = CType(target.BindingContainer, GridItem)
        ' Joins the two row ids with a "¿" separator, so PasswordID 42 and PasswordListID 7 give
        ' "42¿7"; whatever reads the argument has to split on that character.
        target.CommandArgument = Convert.ToString(String.Format("{0}¿{1}", Eval("PasswordID"), Eval("PasswordListID")), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control169() As LiteralControl
        ' Trailing whitespace that keeps the indentation of the surrounding markup in the rendered
        ' output.
        Dim __ctrl As New LiteralControl(vbCrLf & Space(68))
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 54832, 70, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control165(ByVal __ctrl As Control)
        ' Children are added in this order: leading literal, then tree path link, then trailing
        ' whitespace.
        Dim __ctrl1 As LiteralControl = __BuildControl__control166()
        Dim __ctrl2 As LinkButton
        Dim __ctrl3 As LiteralControl
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = __BuildControl__control167()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = __BuildControl__control169()
        __parser.AddParsedSubObject(__ctrl3)
    End Sub

    ''' <summary>
    ''' Receives the column's ItemStyle but sets nothing, so the item style keeps its defaults.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control170(ByVal __ctrl As TableItemStyle)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control164() As GridTemplateColumn
        Dim __ctrl As New GridTemplateColumn()
        ' The template builder calls the build method once for each row container; passing Nothing
        ' for the extract method means the template supplies no values for two-way binding.
        __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control165), Nothing)
        ' DataField, UniqueName and SortExpression all use TreePath, so sorting and filtering on
        ' this column work on that field.
        __ctrl.DataField = "TreePath"
        __ctrl.UniqueName = "TreePath"
        __ctrl.SortExpression = "TreePath"
        __ctrl.HeaderText = "Tree Path"
        __ctrl.DataType = GetType(String)
        ' Changing this column's filter posts the page back at once, without a separate apply
        ' step.
        __ctrl.AutoPostBackOnFilter = True
        __BuildControl__control170(__ctrl.ItemStyle)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control173() As LiteralControl
        Dim __ctrl As New LiteralControl(vbCrLf & Space(72))
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 55479, 74, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control175() As DataBoundLiteralControl
        ' Two static strings around one bound slot render as static 0, bound 0, static 1, which
        ' wraps the user name in a left-floated div.
        Dim __ctrl As New DataBoundLiteralControl(2, 1)
        __ctrl.SetStaticString(0, vbCrLf & Space(76) & "<div style=""margin-right: 16px; float: left;"">" & vbCrLf & Space(80))
        __ctrl.SetStaticString(1, vbCrLf & Space(76) & "</div>" & vbCrLf & vbCrLf & Space(76))
        AddHandler __ctrl.DataBinding, AddressOf __DataBind__control175
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 55616, 369, False})
        Return __ctrl
    End Function

    Public Sub __DataBind__control175(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim Container As GridItem = CType(target.BindingContainer, GridItem)
        ' An empty user name renders "&nbsp;" so the div still has content; otherwise the name is
        ' HTML-encoded, so "a<b" becomes "a&lt;b".
        target.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "UserName").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("UserName").ToString())), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control177() As DataBoundLiteralControl
        ' Three static strings and two bound slots alternate, so bound 0 fills the div's id
        ' attribute and bound 1 fills its commandargument attribute.
        Dim __ctrl As New DataBoundLiteralControl(3, 2)
        __ctrl.SetStaticString(0, vbCrLf & Space(80) & "<div class=""multiple"" style=""margin-top: 2px;"" id=""")
        __ctrl.SetStaticString(1, """ clipValue="""" commandargument=""")
        __ctrl.SetStaticString(2, """ title=""Copy UserName to clipboard"">")
        AddHandler __ctrl.DataBinding, AddressOf __DataBind__control177
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 56320, 553, False})
        Return __ctrl
    End Function

    Public Sub __DataBind__control177(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim Container As GridItem = CType(target.BindingContainer, GridItem)
        ' The id attribute receives the output of XOREncryption applied to the user name with the
        ' argument "9119", not the plain user name.
        target.SetDataBoundString(0, Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", Eval("UserName").ToString()), CultureInfo.CurrentCulture))
        ' Packs seven "¿"-separated fields into the attribute: the literal "UserName", Title,
        ' Description, PasswordID, PasswordList, PasswordListID and the user name again. Text
        ' fields are HTML-encoded because they sit inside a quoted attribute, while the two ids
        ' are inserted as they are; for example "UserName¿Web¿Admin login¿42¿Main¿7¿bob".
        target.SetDataBoundString(1, Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", "UserName", HttpUtility.HtmlEncode(Eval("Title").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("PasswordList")), Eval("PasswordListID"), HttpUtility.HtmlEncode(Eval("UserName").ToString())), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control176() As HtmlGenericControl
        Dim __ctrl As New HtmlGenericControl("div")
        ' Container for the copy-to-clipboard div; its visibility is decided per row when it
        ' binds.
        __ctrl.ID = "d_clip_container"
        Dim __ctrl1 As DataBoundLiteralControl = __BuildControl__control177()
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control176
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 56149, 767, False})
        Return __ctrl
    End Function

    Public Sub __DataBinding__control176(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As HtmlGenericControl = CType(sender, HtmlGenericControl)
        Dim Container As GridItem = CType(target.BindingContainer, GridItem)
        ' Hides the copy container when the user name is empty. IIf returns the string "false" or
        ' "true", and CBool turns that into the Boolean for Visible.
        target.Visible = CBool(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "UserName").ToString()) = "", "false", "true"))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control178() As LiteralControl
        Dim __ctrl As New LiteralControl(vbCrLf & Space(76))
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 56916, 78, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control174() As HtmlGenericControl
        ' Outer wrapper for the user name cell that holds the name div, the copy container and
        ' trailing whitespace, in that order.
        Dim __ctrl As New HtmlGenericControl("div")
        __ctrl.TemplateControl = Me
        __ctrl.ID = "UserNameWrapper1"
        ' The inline width is written as a raw attribute, so it appears in the markup exactly as
        ' given.
        DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 100%;")
        Dim __ctrl1 As DataBoundLiteralControl = __BuildControl__control175()
        Dim __ctrl2 As HtmlGenericControl
        Dim __ctrl3 As LiteralControl
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = __BuildControl__control176()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = __BuildControl__control178()
        __parser.AddParsedSubObject(__ctrl3)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 55553, 1447, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control179() As LiteralControl
        Dim __ctrl As New LiteralControl(vbCrLf & Space(72) & "</div>" & vbCrLf & Space(68))
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 57000, 150, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control172(ByVal __ctrl As Control)
        ' The template adds a leading literal, then the user name wrapper, then the closing
        ' literal.
        Dim __ctrl1 As LiteralControl = __BuildControl__control173()
        Dim __ctrl2 As HtmlGenericControl
        Dim __ctrl3 As LiteralControl
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = __BuildControl__control174()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = __BuildControl__control179()
        __parser.AddParsedSubObject(__ctrl3)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control171() As GridTemplateColumn
        Dim __ctrl As New GridTemplateColumn()
        ' The template builder calls this method for each row to create the user name cell's
        ' controls.
        __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control172), Nothing)
        __ctrl.UniqueName = "UserName"
        __ctrl.DataField = "UserName"
        __ctrl.SortExpression = "UserName"
        __ctrl.HeaderText = "User Name"
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.AutoPostBackOnFilter = True
        ' The column is defined but not rendered while Visible is False.
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control182() As DataBoundLiteralControl
        ' One bound slot between two whitespace strings, so the cell holds only the description
        ' text.
        Dim __ctrl As New DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, vbCrLf & Space(72))
        __ctrl.SetStaticString(1, vbCrLf & Space(68))
        AddHandler __ctrl.DataBinding, AddressOf __DataBind__control182
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 57596, 338, False})
        Return __ctrl
    End Function

    Public Sub __DataBind__control182(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim Container As GridItem = CType(target.BindingContainer, GridItem)
        ' An empty description renders "&nbsp;" so the cell is not collapsed; otherwise the
        ' HTML-encoded description is shown.
        target.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "Description").ToString()) Is DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "Description").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("Description"))), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control181(ByVal __ctrl As Control)
        Dim __ctrl1 As DataBoundLiteralControl = __BuildControl__control182()
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control183(ByVal __ctrl As TableItemStyle)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control180() As GridTemplateColumn
        Dim __ctrl As New GridTemplateColumn()
        __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control181), Nothing)
        __ctrl.DataField = "Description"
        __ctrl.UniqueName = "Description"
        __ctrl.SortExpression = "Description"
        __ctrl.HeaderText = "Description"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True
        ' Passes the item style to an empty method, so no item style settings are changed.
        __BuildControl__control183(__ctrl.ItemStyle)
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control186() As WebControls.Image
        Dim __ctrl As New WebControls.Image()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AccountTypeImage"
        ' A zero-pixel border stops the icon from getting a border.
        __ctrl.BorderWidth = New Unit(0.0R, UnitType.Pixel)
        DirectCast(__ctrl, IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control186
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58715, 546, False})
        Return __ctrl
    End Function

    Public Sub __DataBinding__control186(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As WebControls.Image = CType(sender, WebControls.Image)
        Dim Container As GridItem = CType(target.BindingContainer, GridItem)
        ' An empty ImageFileName falls back to a spacer image. Otherwise the encoded name is
        ' appended to the lookup images folder, so "key.png" gives
        ' "~/images/LookupImages/key.png".
        target.ImageUrl = Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "ImageFileName").ToString()) = "", "~/images/spacer.gif", "~/images/LookupImages/" & HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "ImageFileName").ToString())), CultureInfo.CurrentCulture)
        ' The tooltip shows the HTML-encoded account type, so the icon still names the type when
        ' the text label is not rendered.
        DirectCast(target, IAttributeAccessor).SetAttribute("title", Convert.ToString(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "AccountType").ToString()), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control187() As DataBoundLiteralControl
        Dim __ctrl As New DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        ' Only the trailing static string is set; the bound slot 0 in front of it carries the
        ' account type text.
        __ctrl.SetStaticString(1, " " & vbCrLf & Space(72))
        AddHandler __ctrl.DataBinding, AddressOf __DataBind__control187
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59460, 264, False})
        Return __ctrl
    End Function

    Public Sub __DataBind__control187(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim Container As GridItem = CType(target.BindingContainer, GridItem)
        ' An empty account type renders "&nbsp;"; otherwise the HTML-encoded type is shown.
        target.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "AccountType").ToString()) Is DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "AccountType").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("AccountType"))), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control185(ByVal __ctrl As Control)
        ' The icon must be child 0 and the label child 1, because the render delegate selects them
        ' by those indexes.
        Dim __ctrl1 As WebControls.Image = __BuildControl__control186()
        Dim __ctrl2 As DataBoundLiteralControl
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = __BuildControl__control187()
        __parser.AddParsedSubObject(__ctrl2)
        ' Replaces default child rendering with the delegate below, which decides which children
        ' appear.
        __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __Render__control185))
    End Sub

    ''' <summary>
    ''' Writes whitespace, the icon (child 0), more whitespace and then, depending on the session
    ''' flag, the label (child 1). Each tracing begin call is paired with an end call.
    ''' </summary>
    Private Sub __Render__control185(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 58641, 74, True})
        __w.Write(vbCrLf & Space(72))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        parameterContainer.Controls(0).RenderControl(__w)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 59261, 74, True})
        __w.Write(vbCrLf & Space(72))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 59335, 47, False})
        ' The account type text appears next to the icon only when the session value
        ' ShowAccountTypeLabel equals True; otherwise only the icon and its tooltip are rendered.
        If Session("ShowAccountTypeLabel") = True Then
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            parameterContainer.Controls(1).RenderControl(__w)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/default.aspx", 59799, 12, False})
        End If
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control184() As GridTemplateColumn
        Dim __ctrl As New GridTemplateColumn()
        ' The template builder uses the custom-rendering build method above for each row.
        __ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control185), Nothing)
        __ctrl.DataField = "AccountType"
        __ctrl.UniqueName = "AccountType"
        __ctrl.SortExpression = "AccountType"
        __ctrl.HeaderText = "Account Type"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True
        ' No filter box is shown for this column, so the AutoPostBackOnFilter setting above has
        ' nothing to act on.
        __ctrl.AllowFiltering = False
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        ' The column is defined but not rendered while Visible is False.
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control190() As DataBoundLiteralControl
        ' The anchor's href calls MM_openBrWindow with bound slot 0 as the quoted argument, and
        ' bound slot 1 supplies the CSS display value.
        Dim __ctrl As New DataBoundLiteralControl(3, 2)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, vbCrLf & Space(72) & "<a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        __ctrl.SetStaticString(2, ";"">" & vbCrLf & Space(76))
        AddHandler __ctrl.DataBinding, AddressOf __DataBind__control190
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60364, 324, False})
        Return __ctrl
    End Function

    Public Sub __DataBind__control190(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim Container As GridItem = CType(target.BindingContainer, GridItem)
        ' The URL is escaped as a JavaScript string first and then HTML-encoded. The browser
        ' undoes the HTML layer when it reads the attribute, and the script then sees a correctly
        ' escaped string literal.
        target.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(HttpUtility.JavaScriptStringEncode(Convert.ToString(Eval("URL")))), CultureInfo.CurrentCulture))
        ' An empty URL gives "display: none", which hides the launch link for rows without a URL;
        ' any other value gives "block".
        target.SetDataBoundString(1, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "URL").ToString()) = "", "none", "block"), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control191() As WebControls.Image
        Dim __ctrl As New WebControls.Image()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LaunchURLImage"
        __ctrl.BorderWidth = New Unit(0.0R, UnitType.Pixel)
        ' A fixed icon path is used for every row; the binding handler is attached for per-row
        ' settings.
        __ctrl.ImageUrl = "/images/black-internet-16.png"
        DirectCast(__ctrl, IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control191
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60769, 243, False})
        Return __ctrl
    End Function
End Class
End Namespace
