Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    ''' <summary>
    ''' Makes a field value usable as a single-quoted JavaScript string argument inside an HTML href
    ''' attribute. The value is first converted to text with the invariant culture, so a Nothing or
    ''' DBNull value becomes an empty string. The result is then escaped for three layers in a fixed
    ''' order: JavaScript string escaping, then percent replacement, then HTML encoding. The browser
    ''' undoes these layers in the reverse order: it HTML-decodes the attribute, then URL-decodes
    ''' the javascript: URL, then runs the script.
    ''' </summary>
    Private Function EncodeScriptUrlArgument(ByVal value As Object) As String
        Dim text As String = System.Convert.ToString(value, System.Globalization.CultureInfo.InvariantCulture)
        Return System.Web.HttpUtility.HtmlEncode(System.Web.HttpUtility.JavaScriptStringEncode(text).Replace("%", "\u0025"))
    End Function
    '''<summary>
    '''__BuildControl__control360 builds the control GridTemplateColumn.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control360() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        Dim __parser As System.Web.UI.ITemplate

        ' Builds the GenericField5 column whose cells come from a template. Each row's cell is
        ' filled by __BuildControl__control361, which the template builder calls once per grid
        ' item.
        __ctrl = New Telerik.Web.UI.GridTemplateColumn()
        __parser = New System.Web.UI.CompiledBindableTemplateBuilder( _
            New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control361), Nothing)
        __ctrl.ItemTemplate = __parser
        __ctrl.DataField = "GenericField5"
        ' UniqueName must differ from that of every other column bound to the same DataField. The
        ' grid tells columns apart by UniqueName, not by field, and this class binds GenericField5
        ' to two columns and GenericField6 to several.
        __ctrl.UniqueName = "GenericField5URL2"
        __ctrl.SortExpression = "GenericField5"
        __ctrl.HeaderText = "Field 5"
        __ctrl.DataType = GetType(String)
        ' With AutoPostBackOnFilter set, the filter applies by posting back when the filter box
        ' changes, with no separate filter-menu step.
        CType(__ctrl,Telerik.Web.UI.GridColumn).AutoPostBackOnFilter = true

        __BuildControl__control360 = __ctrl
    End Function
    '''<summary>
    '''__BuildControl__control363 builds the control GridDateTimeColumn.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control363() As Telerik.Web.UI.GridDateTimeColumn

        Dim __ctrl2 As Telerik.Web.UI.GridDateTimeColumn
        ' Builds a date-typed column over the same GenericField5 data. Sorting and filtering on it
        ' therefore compare dates rather than strings.
        __ctrl2 = New Telerik.Web.UI.GridDateTimeColumn()
        CType(__ctrl2,Telerik.Web.UI.GridBoundColumn).DataField = "GenericField5"
        CType(__ctrl2,Telerik.Web.UI.GridColumn).UniqueName = "GenericField5Date"
        CType(__ctrl2,Telerik.Web.UI.GridColumn).SortExpression = "GenericField5"
        CType(__ctrl2,Telerik.Web.UI.GridColumn).HeaderText = "Field 5"
        CType(__ctrl2,Telerik.Web.UI.GridColumn).DataType = GetType(Date)
        ' An empty string entered in this column is stored as null rather than being parsed as a
        ' date.
        CType(__ctrl2,Telerik.Web.UI.GridEditableColumn).ConvertEmptyStringToNull = true
        CType(__ctrl2,Telerik.Web.UI.GridColumn).ItemStyle.Width = New System.Web.UI.WebControls.Unit(140,System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl2,Telerik.Web.UI.GridColumn).HeaderStyle.Width = New System.Web.UI.WebControls.Unit(140,System.Web.UI.WebControls.UnitType.Pixel)
        ' The filter box is 110 pixels, narrower than the 140-pixel item and header width set just
        ' above.
        CType(__ctrl2,Telerik.Web.UI.GridColumn).FilterControlWidth = New System.Web.UI.WebControls.Unit(110,System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl2,Telerik.Web.UI.GridColumn).AutoPostBackOnFilter = true

        __BuildControl__control363 = __ctrl2
    End Function
    '''<summary>
    '''__BuildControl__control366 builds the control System.Web.UI.DataBoundLiteralControl.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control366() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        ' Holds two static strings and one data-bound string, which render interleaved as static
        ' 0, bound 0, static 1. The static parts are only line breaks and indentation around the
        ' bound value.
        __ctrl = New System.Web.UI.DataBoundLiteralControl(2,1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, "" & ChrW(13) & ChrW(10) & "                                            ")
        __ctrl.SetStaticString(1, "" & ChrW(13) & ChrW(10) & "                                        ")
        ' The bound string stays unset until the row's DataBinding event runs
        ' __DataBind__control366.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control366
        Me.__PageInspector_SetTraceData( _
            __ctrl, _
            Nothing, _
            98503, _
            219, _
            false)
        __BuildControl__control366 = __ctrl
    End Function
    '''<summary>
    '''__DataBind__control366 method.
    '''</summary>
    Public Sub __DataBind__control366(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        ' Renders the plain-text GenericField6 cell for one grid row.
        __ctrl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        ' BindingContainer is the grid item for the row being bound. Its DataItem supplies the
        ' row's field values.
        Container = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        ' An empty field renders as "&nbsp;", so the cell still has content; otherwise the
        ' HTML-encoded value is shown. HtmlEncode returns an empty string only for empty input, so
        ' the test is effectively "field text is empty". A DBNull value also counts as empty,
        ' because DBNull.ToString returns an empty string. IIf evaluates both branches, so Me.Eval
        ' runs even when the field is empty.
        __ctrl.SetDataBoundString(0, _
             System.Convert.ToString( _
                 CType((IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(CType(Container.DataItem, Object), "GenericField6").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField6").ToString()))), Object) _
                , System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    '''<summary>
    '''__BuildControl__control365 builds the template content of control364.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control365(ByVal __ctrl As System.Web.UI.Control)

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        ' The template for the GenericField6 text column holds a single data-bound literal.
        __ctrl1 = Me.__BuildControl__control366
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)

    End Sub
    '''<summary>
    '''__BuildControl__control364 builds the control GridTemplateColumn.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control364() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        Dim __parser As System.Web.UI.ITemplate

        __ctrl = New Telerik.Web.UI.GridTemplateColumn()
        ' The GenericField6 text column. Each row's cell is built by __BuildControl__control365
        ' and filled when that row binds.
        __parser = New System.Web.UI.CompiledBindableTemplateBuilder( _
            New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control365), Nothing)
        __ctrl.ItemTemplate = __parser
        __ctrl.DataField = "GenericField6"
        __ctrl.UniqueName = "GenericField6"
        __ctrl.SortExpression = "GenericField6"
        __ctrl.HeaderText = "Field 6"
        __ctrl.DataType = GetType(String)
        CType(__ctrl,Telerik.Web.UI.GridColumn).AutoPostBackOnFilter = true

        __BuildControl__control364 = __ctrl
    End Function
    '''<summary>
    '''__BuildControl__control369 builds the control System.Web.UI.LiteralControl.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control369() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl
        ' Whitespace placed before the show/hide link button in the password cell.
        __ctrl = New System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "                                            ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData( _
            __ctrl, _
            Nothing, _
            99136, _
            46, _
            true)
        __BuildControl__control369 = __ctrl
    End Function
    '''<summary>
    '''__BuildControl__control371 builds the control System.Web.UI.DataBoundLiteralControl.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control371() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        ' One static slot, left unset, and one bound slot. The bound slot carries the masked text
        ' that becomes the link button's visible content.
        __ctrl = New System.Web.UI.DataBoundLiteralControl(1,1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control371
        Me.__PageInspector_SetTraceData( _
            __ctrl, _
            Nothing, _
            99977, _
            51, _
            false)
        __BuildControl__control371 = __ctrl
    End Function
    '''<summary>
    '''__DataBind__control371 method.
    '''</summary>
    Public Sub __DataBind__control371(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        ' Sets the link text to MaskPassword's output for the row's GenericField6 value, so the
        ' raw field text is not written as this literal's content.
        __ctrl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        __ctrl.SetDataBoundString(0, _
             System.Convert.ToString( _
                  MaskPassword(Me.Eval("GenericField6").ToString()) _
                , System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    '''<summary>
    '''__BuildControl__control370 builds the control System.Web.UI.WebControls.LinkButton.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control370() As System.Web.UI.WebControls.LinkButton

        Dim __ctrl As System.Web.UI.WebControls.LinkButton
        ' Builds the per-row link that shows or hides the field's value on the client.
        __ctrl = New System.Web.UI.WebControls.LinkButton()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MaskedGenericField6Button"
        __ctrl.CssClass = "wordwrap"
        __ctrl.ToolTip = "Click to Show or Hide Password"
        ' The click runs only client script. Returning false cancels the LinkButton's postback, so
        ' no server click handling takes place.
        __ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        Dim __parser As System.Web.UI.IParserAccessor
        ' The style is set as a raw attribute through IAttributeAccessor, so it renders verbatim
        ' on the element.
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        ' The masked-text literal becomes the link's only child, so it is what the link displays.
        __ctrl1 = Me.__BuildControl__control371
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        ' Attributes that depend on the row, plus visibility, are set when the row binds, in
        ' __DataBinding__control370.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control370
        Me.__PageInspector_SetTraceData( _
            __ctrl, _
            Nothing, _
            99182, _
            863, _
            false)
        __BuildControl__control370 = __ctrl
    End Function
    '''<summary>
    '''__DataBinding__control370 method.
    '''</summary>
    Public Sub __DataBinding__control370(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.WebControls.LinkButton
        ' Attaches per-row data to the show/hide link and hides the link for empty fields.
        __ctrl = CType(sender,System.Web.UI.WebControls.LinkButton)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        ' Packs seven values into the hiddenValues attribute with ChrW(191) between each pair. The
        ' positions are: 0 PasswordID, 1 encoded Title, 2 always empty, 3 masked GenericField6, 4
        ' GetPasswordStrengthText2 of GenericField6, 5 encoded UserName, 6 encoded Description.
        ' Anything that splits this attribute on ChrW(191) depends on that order. PasswordID and
        ' positions 3 and 4 are not HTML-encoded here.
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", _
             System.Convert.ToString( _
                 String.Format("{0}" & ChrW(191) & "{1}" & ChrW(191) & "{2}" & ChrW(191) & "{3}" & ChrW(191) & "{4}" & ChrW(191) & "{5}" & ChrW(191) & "{6}", Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), "", MaskPassword(Me.Eval("GenericField6").ToString()), GetPasswordStrengthText2(Me.Eval("GenericField6").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString())),
                 System.Globalization.CultureInfo.CurrentCulture))
        ' IIf yields the string "false" or "true", and CType parses that string to a Boolean. For
        ' example, an empty field gives "false", which hides the link for that row.
        __ctrl.Visible = CType((IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(CType(Container.DataItem, Object), "GenericField6").ToString()) = "", "false", "true")), Boolean)
    End Sub
    '''<summary>
    '''__BuildControl__control372 builds the control System.Web.UI.DataBoundLiteralControl.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control372() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        ' Four static and three bound strings, which render alternately starting and ending with a
        ' static one. The output is an outer div whose display style is bound, and an inner div
        ' whose id and commandargument attributes are bound.
        __ctrl = New System.Web.UI.DataBoundLiteralControl(4,3)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, "" & ChrW(13) & ChrW(10) & "                                            <div id=""d_clip_container"" style=""display: ")
        __ctrl.SetStaticString(1, ";"">" & ChrW(13) & ChrW(10) & "                                                <div class=""multiple"" id='")
        ' The clipValue attribute always renders empty here. The value tied to the row goes into
        ' the id and commandargument attributes instead.
        __ctrl.SetStaticString(2, "' clipValue="""" commandargument=""")
        __ctrl.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & ChrW(13) & ChrW(10) & "                                            </div>" & ChrW(13) & ChrW(10) & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control372
        Me.__PageInspector_SetTraceData( _
            __ctrl, _
            Nothing, _
            100045, _
            650, _
            false)
        __BuildControl__control372 = __ctrl
    End Function
    '''<summary>
    '''__DataBind__control372 method.
    '''</summary>
    Public Sub __DataBind__control372(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        ' Fills the three bound parts of the copy-to-clipboard markup for one row.
        __ctrl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        ' Slot 0 hides the whole clipboard container for an empty field ("none") and shows it
        ' otherwise ("block").
        __ctrl.SetDataBoundString(0, _
             System.Convert.ToString( _
                 CType(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(CType(Container.DataItem, Object), "GenericField6").ToString()) = "", "none", "block"), Object) _
                , System.Globalization.CultureInfo.CurrentCulture))
        ' Slot 1, the inner div's id, is the result of Passwordstate.Crypto.XOREncryption applied
        ' to the row's GenericField6 text with the fixed argument "9119".
        __ctrl.SetDataBoundString(1, _
             System.Convert.ToString( _
                 Passwordstate.Crypto.XOREncryption("9119", Me.Eval("GenericField6").ToString()) _
                , System.Globalization.CultureInfo.CurrentCulture))
        ' Slot 2 joins five values with ChrW(191): the column UniqueName "GenericField6Password",
        ' encoded Title, encoded Description, PasswordID and encoded UserName. The first element
        ' matches the UniqueName set on this column, so a handler can tell which column the
        ' request came from.
        __ctrl.SetDataBoundString(2, _
             System.Convert.ToString( _
                 String.Format("{0}" & ChrW(191) & "{1}" & ChrW(191) & "{2}" & ChrW(191) & "{3}" & ChrW(191) & "{4}", "GenericField6Password", System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString()), Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString())),
                 System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    '''<summary>
    '''__BuildControl__control368 builds the template content of control367.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control368(ByVal __ctrl As System.Web.UI.Control)

        Dim __ctrl1 As System.Web.UI.LiteralControl
        ' Children render in the order they are added: leading whitespace, then the show/hide
        ' link, then the clipboard markup. Changing the order changes the cell's layout.
        __ctrl1 = Me.__BuildControl__control369
        Dim __ctrl2 As System.Web.UI.WebControls.LinkButton
        Dim __ctrl3 As System.Web.UI.DataBoundLiteralControl
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControl__control370
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control372
        __parser.AddParsedSubObject(__ctrl3)

    End Sub
    '''<summary>
    '''__BuildControl__control367 builds the control GridTemplateColumn.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control367() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        Dim __parser As System.Web.UI.ITemplate

        __ctrl = New Telerik.Web.UI.GridTemplateColumn()
        ' Builds the GenericField6 password column. Its cells combine a masked show/hide link with
        ' copy-to-clipboard markup.
        __parser = New System.Web.UI.CompiledBindableTemplateBuilder( _
            New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control368), Nothing)
        __ctrl.ItemTemplate = __parser
        __ctrl.DataField = "GenericField6"
        __ctrl.UniqueName = "GenericField6Password"
        __ctrl.SortExpression = "GenericField6"
        __ctrl.HeaderText = "Field 6"
        __ctrl.DataType = GetType(String)
        CType(__ctrl,Telerik.Web.UI.GridColumn).AutoPostBackOnFilter = true

        __BuildControl__control367 = __ctrl
    End Function
    '''<summary>
    '''__BuildControl__control375 builds the control System.Web.UI.DataBoundLiteralControl.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control375() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        ' Three static strings around two bound ones. This literal opens an anchor tag but never
        ' closes it. The closing "</a>" comes from __BuildControl__control377, so the two must
        ' stay in that order within the template.
        __ctrl = New System.Web.UI.DataBoundLiteralControl(3,2)
        __ctrl.TemplateControl = Me
        ' The first bound value goes inside the single quotes of the MM_openBrWindow call. It is
        ' escaped by EncodeScriptUrlArgument for exactly this quoted position.
        __ctrl.SetStaticString(0, "" & ChrW(13) & ChrW(10) & "                                         <a href=""javascript: MM_openBrWindow('")
        ' The second bound value completes the anchor's display style, so the same anchor can be
        ' hidden per row.
        __ctrl.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        __ctrl.SetStaticString(2, ";"">" & ChrW(13) & ChrW(10) & "                                                ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control375
        Me.__PageInspector_SetTraceData( _
            __ctrl, _
            Nothing, _
            101271, _
            313, _
            false)
        __BuildControl__control375 = __ctrl
    End Function
    '''<summary>
    '''__DataBind__control375 method.
    '''</summary>
    Public Sub __DataBind__control375(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        ' Fills the URL and visibility parts of the launch-link anchor for one row.
        __ctrl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        ' EncodeScriptUrlArgument escapes for JavaScript, then URL context, then HTML, matching
        ' the javascript: href position the value lands in.
        __ctrl.SetDataBoundString(0, _
             System.Convert.ToString( _
                 EncodeScriptUrlArgument(Me.Eval("GenericField6")) _
                , System.Globalization.CultureInfo.CurrentCulture))
        ' An empty field hides the anchor with "none"; any other value shows it with "block".
        ' __BuildControl__control378 shows a spacer in exactly the opposite case.
        __ctrl.SetDataBoundString(1, _
             System.Convert.ToString( _
                 CType(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(CType(Container.DataItem, Object), "GenericField6").ToString()) = "", "none", "block"), Object) _
                , System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    '''<summary>
    '''__BuildControl__control376 builds the control System.Web.UI.WebControls.Image.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control376() As System.Web.UI.WebControls.Image

        Dim __ctrl As System.Web.UI.WebControls.Image
        ' The launch icon sits inside the anchor opened by __BuildControl__control375, so clicking
        ' it follows that anchor's href.
        __ctrl = New System.Web.UI.WebControls.Image()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LaunchURLImageGen6"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "/images/black-internet-16.png"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        ' Its title is set per row when the row binds, in __DataBinding__control376.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control376
        Me.__PageInspector_SetTraceData( _
            __ctrl, _
            Nothing, _
            101637, _
            257, _
            false)
        __BuildControl__control376 = __ctrl
    End Function
    '''<summary>
    '''__DataBinding__control376 method.
    '''</summary>
    Public Sub __DataBinding__control376(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.WebControls.Image
        ' Sets the icon's hover title to the HTML-encoded field value. The title shows the value
        ' even though the anchor's href carries it in escaped form.
        __ctrl = CType(sender,System.Web.UI.WebControls.Image)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("title", _
             System.Convert.ToString( _
                 System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(CType(Container.DataItem, Object), "GenericField6").ToString()) _
                , System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    '''<summary>
    '''__BuildControl__control377 builds the control System.Web.UI.LiteralControl.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control377() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl
        ' Closes the anchor opened by __BuildControl__control375 and wraps the icon. The anchor
        ' and the icon are hidden together when the field is empty.
        __ctrl = New System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "                                         </a>" & ChrW(13) & ChrW(10) & "                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData( _
            __ctrl, _
            Nothing, _
            101894, _
            89, _
            true)
        __BuildControl__control377 = __ctrl
    End Function
    '''<summary>
    '''__BuildControl__control378 builds the control System.Web.UI.WebControls.Image.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control378() As System.Web.UI.WebControls.Image

        Dim __ctrl As System.Web.UI.WebControls.Image
        ' A spacer image that stands in for the launch icon when the row has no value, giving the
        ' cell content of its own.
        __ctrl = New System.Web.UI.WebControls.Image()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "URLFillerGen6"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0,System.Web.UI.WebControls.UnitType.Pixel)
        ' Unlike the launch icon's path, this one uses "~/", so ASP.NET resolves it against the
        ' application root.
        __ctrl.ImageUrl = "~/images/spacer.gif"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("title", "")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control378
        Me.__PageInspector_SetTraceData( _
            __ctrl, _
            Nothing, _
            101983, _
            248, _
            false)
        __BuildControl__control378 = __ctrl
    End Function
    '''<summary>
    '''__DataBinding__control378 method.
    '''</summary>
    Public Sub __DataBinding__control378(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.WebControls.Image
        ' Makes the spacer visible only when the field is empty. This is the inverse of the
        ' anchor's display rule.
        __ctrl = CType(sender,System.Web.UI.WebControls.Image)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        ' The strings "True" and "False" are parsed to a Boolean. For example, an empty field
        ' gives "True", so the spacer shows while the anchor is set to display none.
        __ctrl.Visible = CType(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(CType(Container.DataItem, Object), "GenericField6").ToString()) = "", "True", "False"), Boolean)
    End Sub
    '''<summary>
    '''__BuildControl__control379 builds the control System.Web.UI.LiteralControl.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control379() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl
        ' Trailing whitespace that closes the launch cell's content.
        __ctrl = New System.Web.UI.LiteralControl("" & ChrW(13) & ChrW(10) & "                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData( _
            __ctrl, _
            Nothing, _
            102231, _
            42, _
            true)
        __BuildControl__control379 = __ctrl
    End Function
    '''<summary>
    '''__BuildControl__control374 builds the template content of control373.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control374(ByVal __ctrl As System.Web.UI.Control)

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        ' The order of children forms one markup sequence: opening anchor, icon, closing anchor,
        ' spacer, whitespace. Moving the icon or the closing literal outside that span would break
        ' the anchor's nesting.
        __ctrl1 = Me.__BuildControl__control375
        Dim __ctrl2 As System.Web.UI.WebControls.Image
        Dim __ctrl3 As System.Web.UI.LiteralControl
        Dim __ctrl4 As System.Web.UI.WebControls.Image
        Dim __ctrl5 As System.Web.UI.LiteralControl
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControl__control376
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control377
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.__BuildControl__control378
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = Me.__BuildControl__control379
        __parser.AddParsedSubObject(__ctrl5)

    End Sub
    '''<summary>
    '''__BuildControl__control373 builds the control GridTemplateColumn.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control373() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        Dim __parser As System.Web.UI.ITemplate

        __ctrl = New Telerik.Web.UI.GridTemplateColumn()
        ' Builds the GenericField6 column that shows a centered launch icon instead of the value's
        ' text.
        __parser = New System.Web.UI.CompiledBindableTemplateBuilder( _
            New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control374), Nothing)
        __ctrl.ItemTemplate = __parser
        __ctrl.DataField = "GenericField6"
        __ctrl.UniqueName = "GenericField6URL1"
        __ctrl.SortExpression = "GenericField6"
        __ctrl.HeaderText = "Field 6"
        __ctrl.DataType = GetType(String)
        CType(__ctrl,Telerik.Web.UI.GridColumn).AutoPostBackOnFilter = true
        ' Centers both the header and the cells, so the single icon sits in the middle of the
        ' column.
        CType(__ctrl,Telerik.Web.UI.GridColumn).HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        CType(__ctrl,Telerik.Web.UI.GridColumn).ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center

        __BuildControl__control373 = __ctrl
    End Function
    '''<summary>
    '''__BuildControl__control382 builds the control System.Web.UI.DataBoundLiteralControl.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control382() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        ' Three static strings around two bound ones. Unlike the icon variant, this one is a
        ' complete anchor that has no display toggle and uses the field value itself as the link
        ' text.
        __ctrl = New System.Web.UI.DataBoundLiteralControl(3,2)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, "" & ChrW(13) & ChrW(10) & "                                            <a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & ChrW(13) & ChrW(10) & "                                                ")
        ' This static part closes the anchor, so the whole link is emitted by this one literal.
        __ctrl.SetStaticString(2, "</a>" & ChrW(13) & ChrW(10) & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control382
        Me.__PageInspector_SetTraceData( _
            __ctrl, _
            Nothing, _
            102640, _
            495, _
            false)
        __BuildControl__control382 = __ctrl
    End Function
    '''<summary>
    '''__DataBind__control382 method.
    '''</summary>
    Public Sub __DataBind__control382(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        ' Fills the href argument and the visible link text for one row.
        __ctrl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        ' Uses the same three-layer escaping as the icon link, because the value sits in the same
        ' quoted javascript: href position.
        __ctrl.SetDataBoundString(0, _
             System.Convert.ToString( _
                 EncodeScriptUrlArgument(Me.Eval("GenericField6")) _
                , System.Globalization.CultureInfo.CurrentCulture))
        ' The link text is "&nbsp;" when the field's text is empty (a DBNull field also gives an
        ' empty string); otherwise it is the HTML-encoded value. Because of that placeholder, an
        ' empty row still renders an anchor with blank-looking text.
        __ctrl.SetDataBoundString(1, _
             System.Convert.ToString( _
                 CType((IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(CType(Container.DataItem, Object), "GenericField6").ToString()) Is DBNull.Value Or System.Web.UI.DataBinder.Eval(CType(Container.DataItem, Object), "GenericField6").ToString() = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField6")))), Object) _
                , System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    '''<summary>
    '''__BuildControl__control381 builds the template content of control380.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control381(ByVal __ctrl As System.Web.UI.Control)

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        ' The template holds only the single literal that emits the complete text link.
        __ctrl1 = Me.__BuildControl__control382
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)

    End Sub
    '''<summary>
    '''__BuildControl__control380 builds the control GridTemplateColumn.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control380() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        Dim __parser As System.Web.UI.ITemplate

        __ctrl = New Telerik.Web.UI.GridTemplateColumn()
        ' Builds the GenericField6 column that shows the value as a clickable text link, separate
        ' from the icon column.
        __parser = New System.Web.UI.CompiledBindableTemplateBuilder( _
            New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control381), Nothing)
        __ctrl.ItemTemplate = __parser
        __ctrl.DataField = "GenericField6"
        __ctrl.UniqueName = "GenericField6URL2"
        __ctrl.SortExpression = "GenericField6"
        __ctrl.HeaderText = "Field 6"
        __ctrl.DataType = GetType(String)
        CType(__ctrl,Telerik.Web.UI.GridColumn).AutoPostBackOnFilter = true

        __BuildControl__control380 = __ctrl
    End Function
    '''<summary>
    '''__BuildControl__control383 builds the control GridDateTimeColumn.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control383() As Telerik.Web.UI.GridDateTimeColumn

        Dim __ctrl2 As Telerik.Web.UI.GridDateTimeColumn
        ' Builds a date-typed column over GenericField6. Its header "Field 6 - Date" distinguishes
        ' it from the other Field 6 columns.
        __ctrl2 = New Telerik.Web.UI.GridDateTimeColumn()
        CType(__ctrl2,Telerik.Web.UI.GridBoundColumn).DataField = "GenericField6"
        CType(__ctrl2,Telerik.Web.UI.GridColumn).UniqueName = "GenericField6Date"
        CType(__ctrl2,Telerik.Web.UI.GridColumn).SortExpression = "GenericField6"
        CType(__ctrl2,Telerik.Web.UI.GridColumn).HeaderText = "Field 6 - Date"
        CType(__ctrl2,Telerik.Web.UI.GridColumn).DataType = GetType(Date)
        ' As in the Field 5 date column, empty input becomes null rather than a failed date parse.
        ' The 140-pixel and 110-pixel widths below also match that column.
        CType(__ctrl2,Telerik.Web.UI.GridEditableColumn).ConvertEmptyStringToNull = true
        CType(__ctrl2,Telerik.Web.UI.GridColumn).ItemStyle.Width = New System.Web.UI.WebControls.Unit(140,System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl2,Telerik.Web.UI.GridColumn).HeaderStyle.Width = New System.Web.UI.WebControls.Unit(140,System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl2,Telerik.Web.UI.GridColumn).FilterControlWidth = New System.Web.UI.WebControls.Unit(110,System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl2,Telerik.Web.UI.GridColumn).AutoPostBackOnFilter = true

        __BuildControl__control383 = __ctrl2
    End Function
End Class
End Namespace
