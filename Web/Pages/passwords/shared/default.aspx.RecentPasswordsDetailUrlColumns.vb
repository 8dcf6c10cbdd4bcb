Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    '''<summary>
    '''__BuildControl__control307 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control307() As Telerik.Web.UI.GridTemplateColumn

        ' Builds the user name grid column. DataField, SortExpression and UniqueName all use
        ' UserName, so binding, sorting and lookups by unique name refer to the same field.
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        ' The template builder calls __BuildControl__control308 each time the grid instantiates
        ' the item template for a row. Passing Nothing as the second argument gives no extraction
        ' delegate, so the template does not extract values for two-way binding.
        Dim __parsedTemplate308 As New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf __BuildControl__control308, Nothing)
        __ctrl = New Telerik.Web.UI.GridTemplateColumn()
        __ctrl.ItemTemplate = __parsedTemplate308
        __ctrl.UniqueName = "UserName"
        __ctrl.DataField = "UserName"
        __ctrl.SortExpression = "UserName"
        __ctrl.HeaderText = "User Name"
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        ' With AutoPostBackOnFilter set, changing this column's filter text posts back and applies
        ' the filter without the user opening the filter menu.
        __ctrl.AutoPostBackOnFilter = True
        ' The column is created hidden, so it is not rendered unless its Visible property is later
        ' set to True.
        __ctrl.Visible = false
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control318 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control318() As Global.System.Web.UI.DataBoundLiteralControl

        ' Builds the Description cell text as a literal with two static pieces and one bound slot.
        ' It renders in the order static 0, bound 0, static 1, and both static pieces are only a
        ' line break and indentation.
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ' The constructor arguments are the number of static pieces (2) and the number of bound
        ' slots (1); the Set calls below must use indexes inside those counts.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2,1)

        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0,"" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")

        __ctrl.SetStaticString(1,"" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    ")

        ' The bound slot stays empty until __DataBind__control318 fills it when the row is
        ' data-bound.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control318
        __PageInspector_SetTraceData(__ctrl, Nothing, 90704, 338, false)

        Return __ctrl
    End Function

    '''<summary>
    '''__DataBind__control318 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control318(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Fills the Description slot for one grid row. The sender is the literal built above, and
        ' its binding container must be a GridItem, otherwise the CType cast throws
        ' InvalidCastException.
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)

        ' An empty description is replaced by the &nbsp; entity so the cell still has content;
        ' otherwise the HTML-encoded value is used, e.g. "R&D" becomes "R&amp;D".
        __ctrl.SetDataBoundString(0, Global.System.Convert.ToString( _
        IIf(System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem,"Description").ToString()) Is DBNull.Value Or System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem,"Description").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Eval("Description")))  _
        , Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control317 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control317(ByVal __ctrl As System.Web.UI.Control)


        ' Fills a row's Description cell by adding its single child, the data-bound literal,
        ' through IParserAccessor, the same path the page parser uses for children declared in
        ' markup.
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl1 = __BuildControl__control318

        __parser.AddParsedSubObject(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control319 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control319(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)

    End Sub

    '''<summary>
    '''__BuildControl__control316 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control316() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        ' For every row, the template builder calls __BuildControl__control317 to place the
        ' description literal in the cell.
        Dim __parsedTemplate317 As New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf __BuildControl__control317, Nothing)
        __ctrl = New Telerik.Web.UI.GridTemplateColumn()
        __ctrl.ItemTemplate = __parsedTemplate317
        __ctrl.DataField = "Description"
        __ctrl.UniqueName = "Description"
        __ctrl.SortExpression = "Description"
        __ctrl.HeaderText = "Description"
        ' DataType String tells the grid to treat this column's values as text when building
        ' filter expressions.
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True
        __BuildControl__control319(__ctrl.ItemStyle)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control322 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control322() As Global.System.Web.UI.WebControls.Image

        ' Builds the account type icon for a row. ApplyStyleSheetSkin runs before any property is
        ' set, so the values assigned below take precedence over a theme skin.
        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image()

        __ctrl.TemplateControl = Me

        __ctrl.ApplyStyleSheetSkin(Me)

        ' The same ID is used in every row; each GridItem is a naming container, which keeps the
        ' rendered client IDs distinct.
        __ctrl.ID = "AccountTypeImage"

        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0,System.Web.UI.WebControls.UnitType.Pixel)

        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")

        ' The image source and tooltip depend on the row, so __DataBinding__control322 sets them
        ' during data binding rather than here.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control322
        __PageInspector_SetTraceData(__ctrl, Nothing, 91823, 522, false)

        Return __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control322 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control322(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Sets the icon for one row from the ImageFileName and AccountType fields of the row's
        ' data item; the container must be a GridItem.
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = CType(sender,Global.System.Web.UI.WebControls.Image)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)

        ' An empty ImageFileName yields the spacer image; otherwise the unencoded file name is
        ' appended to the lookup images folder, e.g. "key.png" gives
        ' "~/images/LookupImages/key.png". HtmlEncode only feeds the emptiness test, because
        ' encoding leaves an empty string empty. A DBNull field converts to an empty string and so
        ' picks the spacer.
        __ctrl.ImageUrl = Global.System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem,"ImageFileName").ToString()) = "", "~/images/spacer.gif", "~/images/LookupImages/" & System.Web.UI.DataBinder.Eval(Container.DataItem,"ImageFileName").ToString()),Global.System.Globalization.CultureInfo.CurrentCulture)

        ' The tooltip is the HTML-encoded account type, so hovering the icon shows the type even
        ' when the text label is not rendered.
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("title", Global.System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem,"AccountType").ToString()),Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control323 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control323() As Global.System.Web.UI.DataBoundLiteralControl

        ' Builds the account type text literal. Static piece 0 is never set, so the output is just
        ' the bound text followed by static piece 1, which is a space, a line break and
        ' indentation.
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2,1)

        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(1," " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")

        ' The bound slot is filled by __DataBind__control323 when the row binds.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control323
        __PageInspector_SetTraceData(__ctrl, Nothing, 92544, 264, false)

        Return __ctrl
    End Function

    '''<summary>
    '''__DataBind__control323 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control323(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Fills the account type label for one row with the same rule as the description: the
        ' &nbsp; entity for an empty value, otherwise the HTML-encoded text.
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)

        __ctrl.SetDataBoundString(0, Global.System.Convert.ToString( _
        IIf(System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem,"AccountType").ToString()) Is DBNull.Value Or System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem,"AccountType").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Eval("AccountType")))  _
        , Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control321 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control321(ByVal __ctrl As System.Web.UI.Control)


        ' Builds a row's account type cell. Child 0 is the icon and child 1 is the text literal,
        ' and __Render__control321 addresses them by these indexes, so the order of the two
        ' AddParsedSubObject calls must not change.
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.WebControls.Image
        __ctrl1 = __BuildControl__control322

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl2 = __BuildControl__control323

        __parser.AddParsedSubObject(__ctrl2)

        ' Installing a render delegate replaces the container's default child rendering. Output
        ' then comes only from __Render__control321, which decides on each request whether the
        ' text label appears.
        __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__Render__control321))


    End Sub

    '''<summary>
    '''__Render__control321 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Private Sub __Render__control321(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)

        ' Each static write is bracketed by a Begin and an End tracing call that mark the span of
        ' markup it came from.
        __PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/default.aspx", 91749, 74, True)

        __w.Write("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")

        __PageInspector_EndRenderTracing(__w)

        ' Renders the icon unconditionally, so every row shows the icon even when the label is
        ' suppressed.
        parameterContainer.Controls(0).RenderControl(__w)

        __PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/default.aspx", 92345, 74, True)

        __w.Write("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")

        __PageInspector_EndRenderTracing(__w)

        __PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/default.aspx", 92419, 47, False)


        ' Renders the label only when the ShowAccountTypeLabel session entry compares equal to
        ' True. Otherwise the literal still exists and is still data-bound but emits nothing,
        ' which leaves just the icon and its tooltip.
        If Session("ShowAccountTypeLabel")=True Then

            __PageInspector_EndRenderTracing(__w)

            ' Renders the text literal; its content was already fixed during data binding, before
            ' rendering.
            parameterContainer.Controls(1).RenderControl(__w)

            __PageInspector_BeginRenderTracing(__w, "/Passwordstate7/passwords/shared/default.aspx", 92883, 12, False)


        End If

        ' Closes whichever tracing span is open: the one begun before the condition when the label
        ' is skipped, or the one begun inside it. Either way exactly one Begin is matched here.
        __PageInspector_EndRenderTracing(__w)
    End Sub

    '''<summary>
    '''__BuildControl__control320 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control320() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        ' Each row's account type cell is filled by __BuildControl__control321, which also
        ' installs the custom render method.
        Dim __parsedTemplate321 As New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf __BuildControl__control321, Nothing)
        __ctrl = New Telerik.Web.UI.GridTemplateColumn()
        __ctrl.ItemTemplate = __parsedTemplate321
        __ctrl.DataField = "AccountType"
        __ctrl.UniqueName = "AccountType"
        __ctrl.SortExpression = "AccountType"
        __ctrl.HeaderText = "Account Type"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True
        ' With AllowFiltering False the column has no filter cell, so its AutoPostBackOnFilter
        ' setting has nothing to act on.
        __ctrl.AllowFiltering = false
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.Visible = false
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control326 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control326() As Global.System.Web.UI.DataBoundLiteralControl

        ' Builds the opening of the launch link. Static 0 starts an anchor whose href calls
        ' MM_openBrWindow with a quoted argument, bound 0 supplies that argument, static 1 closes
        ' the call and opens the display style, bound 1 supplies the display value, and static 2
        ' ends the tag. The matching closing tag comes from the literal built by
        ' __BuildControl__control328.
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3,2)

        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0,"" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        <a href=""javascript: MM_openBrWindow('")

        ' The onmouseover handler clears the status bar text and returns true, which keeps the
        ' browser from showing the javascript: href there.
        __ctrl.SetStaticString(1,"');"" onmouseover=""status=''; return true;"" style=""display: ")

        __ctrl.SetStaticString(2,";"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            ")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control326
        __PageInspector_SetTraceData(__ctrl, Nothing, 93448, 324, false)

        Return __ctrl
    End Function

    '''<summary>
    '''__DataBind__control326 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control326(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Fills both slots of the launch anchor for a row: the encoded URL argument and whether
        ' the anchor is displayed.
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)

        ' The URL sits inside a single-quoted JavaScript string within a double-quoted HTML
        ' attribute, so EncodeLaunchUrl applies JavaScript, percent and HTML encoding in that
        ' order.
        __ctrl.SetDataBoundString(0, Global.System.Convert.ToString( _
        EncodeLaunchUrl(Eval("URL"))  _
        , Global.System.Globalization.CultureInfo.CurrentCulture))

        ' An empty URL hides the anchor with display none; any other value, such as
        ' "server01/login", shows it as a block.
        __ctrl.SetDataBoundString(1, Global.System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem,"URL").ToString()) = "", "none", "block"),Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control327 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control327() As Global.System.Web.UI.WebControls.Image

        ' Builds the icon that serves as the clickable content of the launch anchor; its tooltip
        ' is the row's URL.
        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image()

        __ctrl.TemplateControl = Me

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "LaunchURLImage"

        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0,System.Web.UI.WebControls.UnitType.Pixel)

        ' This path is site-root-relative, unlike the ~ paths used elsewhere, so it points at the
        ' site root rather than at the application folder.
        __ctrl.ImageUrl = "/images/black-internet-16.png"

        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")

        ' The tooltip is row data, so it is set in __DataBinding__control327.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control327
        __PageInspector_SetTraceData(__ctrl, Nothing, 93853, 243, false)

        Return __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control327 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control327(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Sets the launch icon's tooltip for one row; the container must be a GridItem.
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = CType(sender,Global.System.Web.UI.WebControls.Image)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)

        ' The tooltip is the HTML-encoded URL, the same field that supplies the anchor's launch
        ' argument.
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("title", Global.System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem,"URL").ToString()),Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control328 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control328() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Closes the launch anchor opened by the literal from __BuildControl__control326, so the
        ' icon added between them becomes the link's content.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        </a>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")

        __ctrl.TemplateControl = Me

        __PageInspector_SetTraceData(__ctrl, Nothing, 94096, 152, true)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control329 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control329() As Global.System.Web.UI.WebControls.Image

        ' Builds the spacer image that stands in for the launch icon when a row has no URL, which
        ' keeps the cell from collapsing.
        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image()

        __ctrl.TemplateControl = Me

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "URLFiller"

        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0,System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.ImageUrl = "~/images/spacer.gif"

        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("title", "")

        ' Visibility depends on the row's URL, so __DataBinding__control329 sets it during data
        ' binding.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control329
        __PageInspector_SetTraceData(__ctrl, Nothing, 94248, 235, false)

        Return __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control329 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control329(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = CType(sender,Global.System.Web.UI.WebControls.Image)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)

        ' Shows the spacer only for an empty URL: "" selects "True", which CBool turns into True.
        ' Any URL selects "False" and hides it, while __DataBind__control326 sets the anchor to
        ' block. Both use the same emptiness test, so exactly one of the two is shown for each
        ' row.
        __ctrl.Visible = CBool(IIf(System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem,"URL").ToString()) = "", "True", "False"))

    End Sub

    '''<summary>
    '''__BuildControl__control330 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control330() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    ")

        __ctrl.TemplateControl = Me

        __PageInspector_SetTraceData(__ctrl, Nothing, 94483, 70, true)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control325 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control325(ByVal __ctrl As System.Web.UI.Control)


        ' Fills a URL cell with five children in render order: the anchor opening, the launch
        ' icon, the closing tag, the spacer and trailing whitespace. The anchor's opening and
        ' closing tags are separate children, so inserting a child between them changes what the
        ' link wraps.
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl1 = __BuildControl__control326

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.Image
        __ctrl2 = __BuildControl__control327

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        __ctrl3 = __BuildControl__control328

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.WebControls.Image
        __ctrl4 = __BuildControl__control329

        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        __ctrl5 = __BuildControl__control330

        __parser.AddParsedSubObject(__ctrl5)

    End Sub

    '''<summary>
    '''__BuildControl__control324 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control324() As Telerik.Web.UI.GridTemplateColumn

        ' Builds the hidden, centred URL column that shows the launch icon. Its UniqueName,
        ' URLColumn, distinguishes it from URLColumn2, which binds the same URL field.
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        ' Rows get their URL cell from __BuildControl__control325.
        Dim __parsedTemplate325 As New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf __BuildControl__control325, Nothing)
        __ctrl = New Telerik.Web.UI.GridTemplateColumn()
        __ctrl.ItemTemplate = __parsedTemplate325
        __ctrl.UniqueName = "URLColumn"
        __ctrl.DataField = "URL"
        __ctrl.SortExpression = "URL"
        __ctrl.HeaderText = "URL"
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.Visible = false
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control333 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control333() As Global.System.Web.UI.DataBoundLiteralControl

        ' Builds the URL text link. The anchor makes the same launch call as the icon column, but
        ' shows the URL itself as its text and carries the GridHyperlink class.
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3,2)

        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0,"" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        <a href=""javascript: MM_openBrWindow('")

        __ctrl.SetStaticString(1,"');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            ")

        __ctrl.SetStaticString(2,"</a>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    ")

        ' The two bound slots, the launch argument and the link text, are filled by
        ' __DataBind__control333.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control333
        __PageInspector_SetTraceData(__ctrl, Nothing, 95033, 535, false)

        Return __ctrl
    End Function

    '''<summary>
    '''__DataBind__control333 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control333(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Fills the URL text link for a row; as in the other handlers, the container must be a
        ' GridItem.
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)

        ' Uses the same encoded launch argument as the icon column.
        __ctrl.SetDataBoundString(0, Global.System.Convert.ToString( _
        EncodeLaunchUrl(Eval("URL"))  _
        , Global.System.Globalization.CultureInfo.CurrentCulture))

        ' The link text is &nbsp; for an empty URL and otherwise the HTML-encoded URL, e.g. "a&b"
        ' becomes "a&amp;b". Unlike the icon column, this anchor is never hidden, so a row without
        ' a URL gets an anchor whose launch argument is empty.
        __ctrl.SetDataBoundString(1, Global.System.Convert.ToString( _
        IIf(System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem,"URL").ToString()) Is DBNull.Value Or System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem,"URL").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Eval("URL")))  _
        , Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control332 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control332(ByVal __ctrl As System.Web.UI.Control)


        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl1 = __BuildControl__control333

        __parser.AddParsedSubObject(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control331 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control331() As Telerik.Web.UI.GridTemplateColumn

        ' Builds the hidden, left-aligned URL column that displays the URL as text. It shares
        ' DataField and SortExpression with URLColumn, so both columns sort on the same field.
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        ' Rows get their cell from __BuildControl__control332.
        Dim __parsedTemplate332 As New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf __BuildControl__control332, Nothing)
        __ctrl = New Telerik.Web.UI.GridTemplateColumn()
        __ctrl.ItemTemplate = __parsedTemplate332
        __ctrl.UniqueName = "URLColumn2"
        __ctrl.DataField = "URL"
        __ctrl.SortExpression = "URL"
        __ctrl.HeaderText = "URL"
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.Visible = false
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control336 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control336() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")

        __ctrl.TemplateControl = Me

        __PageInspector_SetTraceData(__ctrl, Nothing, 96026, 74, true)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control338 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control338() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Markup that opens a div spanning the full width of its container; the closing tag is not
        ' part of this literal.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            <div style=""width: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                                ")

        __PageInspector_SetTraceData(__ctrl, Nothing, 96240, 186, true)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control340 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control340() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                                    ")

        __PageInspector_SetTraceData(__ctrl, Nothing, 96578, 86, true)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control342 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control342() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ' A literal with one static piece and one bound slot. The static piece is never set, so
        ' only the bound password text renders.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1,1)

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control342
        __PageInspector_SetTraceData(__ctrl, Nothing, 97389, 35, false)

        Return __ctrl
    End Function

    '''<summary>
    '''__DataBind__control342 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control342(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)

        ' The text is whatever MaskPassword returns for the row's Password field; CStr converts
        ' the Eval result to a String before the call.
        __ctrl.SetDataBoundString(0, Global.System.Convert.ToString( _
        MaskPassword(CStr(Eval("Password")))  _
        , Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    ''' <summary>
    ''' Turns a field value into an argument that can sit inside the single-quoted JavaScript string
    ''' of a javascript: href in an HTML attribute. Nothing and DBNull.Value both convert to an
    ''' empty string, which gives an empty result.
    ''' </summary>
    Private Function EncodeLaunchUrl(ByVal value As Object) As String
        ' Converting with the invariant culture keeps the text of numbers and dates independent of
        ' the request's culture.
        Dim text As String = Global.System.Convert.ToString(value, Global.System.Globalization.CultureInfo.InvariantCulture)
        Return System.Web.HttpUtility.HtmlEncode(System.Web.HttpUtility.JavaScriptStringEncode(text).Replace("%", "%25"))
    End Function

End Class
End Namespace
