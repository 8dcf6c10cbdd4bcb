Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    '''<summary>
    '''__BuildControl__control550 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control550() As Global.System.Web.UI.LiteralControl

        ' Each call builds a new literal holding a line break and indentation. The item template
        ' calls this builder once for every row, so rows never share an instance.
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                                             ")


        ' TemplateControl = Me is set on the three controls that __BuildControl__control544 adds
        ' straight into the template container: this literal, the div from
        ' __BuildControl__control551 and the literal from __BuildControl__control557. The literals
        ' built for the inside of the div do not set it.
        __ctrl.TemplateControl = Me

        ' Every literal in this file passes True as the last argument to
        ' __PageInspector_SetTraceData. The image, tooltip, div, grid and panel pass False.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 141041, 47, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control552 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control552() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' This is the whitespace between the div's opening tag and the icon. It is rendered
        ' verbatim, so changing it alters only the spacing in the HTML output.
        __ctrl = New Global.System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                                                ")


        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 141130, 50, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control553 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control553() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image
        ' ApplyStyleSheetSkin runs before any property is assigned, so each value set below
        ' overrides whatever the page's stylesheet theme supplies for an Image.
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The tooltip built in __BuildControl__control555 names this ID in its TargetControlID.
        ' Renaming one without the other leaves the tooltip with nothing to attach to.
        __ctrl.ID = "UnmanagedImage"
        ' A zero-pixel border stops a frame from being drawn around the icon.
        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "/images/white-info-16.png"
        ' The Style value goes through IAttributeAccessor as a plain attribute string rather than
        ' a typed property. It lines the icon up with the top of the surrounding text in the cell.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")

        ' False here, as for the other non-literal controls in this file.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 141180, 147, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control554 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control554() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' This whitespace sits between the icon and the tooltip inside the div.
        __ctrl = New Global.System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                                                ")


        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 141327, 50, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control555 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control555() As Global.Telerik.Web.UI.RadToolTip

        Dim __ctrl As Global.Telerik.Web.UI.RadToolTip
        __ctrl = New Global.Telerik.Web.UI.RadToolTip
        ' As with the image, the skin is applied first so the settings below take precedence.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadToolTip2"
        ' The target is matched by ID. Because the image and this tooltip are built together
        ' inside the same div for each row, every row's tooltip is paired with the icon rendered
        ' next to it.
        __ctrl.TargetControlID = "UnmanagedImage"
        __ctrl.CssClass = "NotesRadToolTip"
        ' RelativeTo Element together with BottomCenter places the tooltip centred below the icon,
        ' rather than relative to the mouse pointer or the browser window.
        __ctrl.RelativeTo = Global.Telerik.Web.UI.ToolTipRelativeDisplay.Element
        __ctrl.Position = Global.Telerik.Web.UI.ToolTipPosition.BottomCenter
        ' The tooltip uses the Silk skin while the grid and its filter menu use Metro. The
        ' NotesRadToolTip CSS class adds page styling on top of the skin.
        __ctrl.Skin = "Silk"
        ' Sticky keeps the tooltip open while the pointer rests on the tooltip itself, so the text
        ' can be read without it closing.
        __ctrl.Sticky = True
        ' This text is the only explanation the icon gives: it tells the user that records whose
        ' host is unmanaged cannot have their passwords reset.
        __ctrl.Text = "The Host for this record is set to Unmanaged, which means no Password Resets can " & _
            "occur."

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 141377, 299, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control556 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control556() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' This is the trailing whitespace after the tooltip and the last child of the div.
        __ctrl = New Global.System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                                             ")


        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 141676, 47, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control551 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control551() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' The icon and its tooltip are grouped under one server-side div. Setting this div's
        ' Visible to False therefore hides both together, since hidden parents do not render their
        ' children.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        ' Children are added through IParserAccessor.AddParsedSubObject, the same route markup
        ' parsing uses. They become child controls in the order added: whitespace, icon,
        ' whitespace, tooltip, whitespace.
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __ctrl.TemplateControl = Me
        ' The ID UnmanagedHostDiv is the handle for finding this div inside a row's cell. Each row
        ' gets its own copy because the template builds a new one per row.
        __ctrl.ID = "UnmanagedHostDiv"

        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control552
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.Image
        ' The image is added before the tooltip, matching the order in which they render inside
        ' the div.
        __ctrl2 = Me.__BuildControl__control553
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control554
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadToolTip
        ' The tooltip is added as a sibling of the image inside the same div, which keeps the
        ' TargetControlID lookup within this small group of controls.
        __ctrl4 = Me.__BuildControl__control555
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control556
        __parser.AddParsedSubObject(__ctrl5)

        ' The div is reported as one traced element spanning all of its children.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 141088, 641, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control557 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control557() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' This whitespace follows the div and is the final piece the template adds to each cell.
        __ctrl = New Global.System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                                        ")


        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 141729, 42, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control544 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control544(ByVal __ctrl As System.Web.UI.Control)

        ' This method is the BuildTemplateMethod handed to the Managed column's template builder.
        ' Each time the template is instantiated it receives the cell's container and fills it
        ' with five children in a fixed order.
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        Dim __ctrl1 As System.Web.UI.LiteralControl
        ' The literal from __BuildControl__control545 comes first, then the generic HTML control
        ' from __BuildControl__control546.
        __ctrl1 = Me.__BuildControl__control545
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl2 = Me.__BuildControl__control546
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl
        ' Whitespace separates the control from __BuildControl__control546 and the unmanaged-host
        ' div that follows it.
        __ctrl3 = Me.__BuildControl__control550
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlGenericControl
        ' The UnmanagedHostDiv built in __BuildControl__control551 is placed after the control
        ' from __BuildControl__control546, so the icon renders after it within the same cell.
        __ctrl4 = Me.__BuildControl__control551
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As System.Web.UI.LiteralControl
        ' The closing whitespace literal ends the cell's content.
        __ctrl5 = Me.__BuildControl__control557
        __parser.AddParsedSubObject(__ctrl5)

    End Sub

    '''<summary>
    '''__BuildControl__control558 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control558(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)

    End Sub

    '''<summary>
    '''__BuildControl__control543 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control543() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        ' This builds the Managed column. It is the second-to-last column added by
        ' __BuildControl__control199.
        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn

        ' CompiledBindableTemplateBuilder wraps __BuildControl__control544 as the build method.
        ' Its second argument, the method for extracting values, is Nothing, so the template only
        ' displays content and hands no bound values back to the grid.
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control544), Nothing)
        ' DataField, UniqueName and SortExpression all use PasswordResetEnabled. Sorting orders
        ' rows by that field, and code can find the column under the same unique name.
        __ctrl.DataField = "PasswordResetEnabled"
        __ctrl.UniqueName = "PasswordResetEnabled"
        __ctrl.SortExpression = "PasswordResetEnabled"
        ' The header shows "Managed" even though the column is bound to PasswordResetEnabled.
        ' DataType Boolean tells the grid how to treat the field's values.
        __ctrl.HeaderText = "Managed"
        __ctrl.DataType = GetType(Boolean)
        ' Both the header and the cells are centred. Only the header gets the 50 px width, which
        ' sets the column's initial width.
        __ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(50.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Reorderable False keeps this column in place even though the client settings allow
        ' column reordering. AllowFiltering False gives it no filter box.
        __ctrl.Reorderable = False
        __ctrl.AllowFiltering = False
        ' __BuildControl__control558 receives the ItemStyle and sets nothing on it, so the cell
        ' style carries only the centring set above.
        Me.__BuildControl__control558(__ctrl.ItemStyle)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control559 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control559() As Global.Telerik.Web.UI.GridDateTimeColumn

        Dim __ctrl As Global.Telerik.Web.UI.GridDateTimeColumn
        ' This builds the Expiry Date column, the last one added to the grid.
        __ctrl = New Global.Telerik.Web.UI.GridDateTimeColumn
        __ctrl.DataField = "ExpiryDate"
        __ctrl.HeaderText = "Expiry Date"
        __ctrl.SortExpression = "ExpiryDate"
        __ctrl.UniqueName = "ExpiryDate"
        ' DataType Date makes the column sort and filter as dates rather than text, so for example
        ' rows order chronologically instead of by the characters of the date string.
        __ctrl.DataType = GetType(Date)
        ' Cells and header share a 140 px width. The filter input is 110 px, 30 px narrower than
        ' the column it sits in.
        __ctrl.ItemStyle.Width = New Global.System.Web.UI.WebControls.Unit(140.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(140.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.FilterControlWidth = New Global.System.Web.UI.WebControls.Unit(110.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Like the Managed column, this one stays in its position when users reorder columns.
        __ctrl.Reorderable = False
        ' AutoPostBackOnFilter applies the filter as soon as the input's value changes, without
        ' going through the filter menu. Because RadGrid1 sits inside PasswordsPanel, that
        ' postback runs through the panel.
        __ctrl.AutoPostBackOnFilter = True
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control199 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control199(ByVal __ctrl As Global.Telerik.Web.UI.GridColumnCollection)
        ' Columns are added in the order they appear at first render, left to right. There are 67
        ' Add calls in all, with no columns generated automatically.
        Dim __column__control200 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control200 = Me.__BuildControl__control200
        __ctrl.Add(__column__control200)
        Dim __column__control225 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control225 = Me.__BuildControl__control225
        __ctrl.Add(__column__control225)
        Dim __column__control229 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control229 = Me.__BuildControl__control229
        __ctrl.Add(__column__control229)
        Dim __column__control247 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control247 = Me.__BuildControl__control247
        __ctrl.Add(__column__control247)
        Dim __column__control252 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control252 = Me.__BuildControl__control252
        __ctrl.Add(__column__control252)
        Dim __column__control261 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control261 = Me.__BuildControl__control261
        __ctrl.Add(__column__control261)
        Dim __column__control264 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control264 = Me.__BuildControl__control264
        __ctrl.Add(__column__control264)
        Dim __column__control267 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control267 = Me.__BuildControl__control267
        __ctrl.Add(__column__control267)
        Dim __column__control273 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control273 = Me.__BuildControl__control273
        __ctrl.Add(__column__control273)
        Dim __column__control280 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control280 = Me.__BuildControl__control280
        __ctrl.Add(__column__control280)
        ' This is the first date column in the list. From here up to __BuildControl__control463,
        ' the columns follow a pattern of four template columns and then one date column.
        Dim __column__control283 As Global.Telerik.Web.UI.GridDateTimeColumn
        __column__control283 = Me.__BuildControl__control283
        __ctrl.Add(__column__control283)
        Dim __column__control284 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control284 = Me.__BuildControl__control284
        __ctrl.Add(__column__control284)
        Dim __column__control287 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control287 = Me.__BuildControl__control287
        __ctrl.Add(__column__control287)
        Dim __column__control293 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control293 = Me.__BuildControl__control293
        __ctrl.Add(__column__control293)
        Dim __column__control300 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control300 = Me.__BuildControl__control300
        __ctrl.Add(__column__control300)
        Dim __column__control303 As Global.Telerik.Web.UI.GridDateTimeColumn
        __column__control303 = Me.__BuildControl__control303
        __ctrl.Add(__column__control303)
        Dim __column__control304 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control304 = Me.__BuildControl__control304
        __ctrl.Add(__column__control304)
        Dim __column__control307 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control307 = Me.__BuildControl__control307
        __ctrl.Add(__column__control307)
        Dim __column__control313 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control313 = Me.__BuildControl__control313
        __ctrl.Add(__column__control313)
        Dim __column__control320 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control320 = Me.__BuildControl__control320
        __ctrl.Add(__column__control320)
        Dim __column__control323 As Global.Telerik.Web.UI.GridDateTimeColumn
        __column__control323 = Me.__BuildControl__control323
        __ctrl.Add(__column__control323)
        Dim __column__control324 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control324 = Me.__BuildControl__control324
        __ctrl.Add(__column__control324)
        Dim __column__control327 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control327 = Me.__BuildControl__control327
        __ctrl.Add(__column__control327)
        Dim __column__control333 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control333 = Me.__BuildControl__control333
        __ctrl.Add(__column__control333)
        Dim __column__control340 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control340 = Me.__BuildControl__control340
        __ctrl.Add(__column__control340)
        Dim __column__control343 As Global.Telerik.Web.UI.GridDateTimeColumn
        __column__control343 = Me.__BuildControl__control343
        __ctrl.Add(__column__control343)
        Dim __column__control344 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control344 = Me.__BuildControl__control344
        __ctrl.Add(__column__control344)
        Dim __column__control347 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control347 = Me.__BuildControl__control347
        __ctrl.Add(__column__control347)
        Dim __column__control353 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control353 = Me.__BuildControl__control353
        __ctrl.Add(__column__control353)
        Dim __column__control360 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control360 = Me.__BuildControl__control360
        __ctrl.Add(__column__control360)
        Dim __column__control363 As Global.Telerik.Web.UI.GridDateTimeColumn
        __column__control363 = Me.__BuildControl__control363
        __ctrl.Add(__column__control363)
        Dim __column__control364 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control364 = Me.__BuildControl__control364
        __ctrl.Add(__column__control364)
        Dim __column__control367 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control367 = Me.__BuildControl__control367
        __ctrl.Add(__column__control367)
        Dim __column__control373 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control373 = Me.__BuildControl__control373
        __ctrl.Add(__column__control373)
        Dim __column__control380 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control380 = Me.__BuildControl__control380
        __ctrl.Add(__column__control380)
        Dim __column__control383 As Global.Telerik.Web.UI.GridDateTimeColumn
        __column__control383 = Me.__BuildControl__control383
        __ctrl.Add(__column__control383)
        Dim __column__control384 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control384 = Me.__BuildControl__control384
        __ctrl.Add(__column__control384)
        Dim __column__control387 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control387 = Me.__BuildControl__control387
        __ctrl.Add(__column__control387)
        Dim __column__control393 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control393 = Me.__BuildControl__control393
        __ctrl.Add(__column__control393)
        Dim __column__control400 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control400 = Me.__BuildControl__control400
        __ctrl.Add(__column__control400)
        Dim __column__control403 As Global.Telerik.Web.UI.GridDateTimeColumn
        __column__control403 = Me.__BuildControl__control403
        __ctrl.Add(__column__control403)
        Dim __column__control404 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control404 = Me.__BuildControl__control404
        __ctrl.Add(__column__control404)
        Dim __column__control407 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control407 = Me.__BuildControl__control407
        __ctrl.Add(__column__control407)
        Dim __column__control413 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control413 = Me.__BuildControl__control413
        __ctrl.Add(__column__control413)
        Dim __column__control420 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control420 = Me.__BuildControl__control420
        __ctrl.Add(__column__control420)
        Dim __column__control423 As Global.Telerik.Web.UI.GridDateTimeColumn
        __column__control423 = Me.__BuildControl__control423
        __ctrl.Add(__column__control423)
        Dim __column__control424 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control424 = Me.__BuildControl__control424
        __ctrl.Add(__column__control424)
        Dim __column__control427 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control427 = Me.__BuildControl__control427
        __ctrl.Add(__column__control427)
        Dim __column__control433 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control433 = Me.__BuildControl__control433
        __ctrl.Add(__column__control433)
        Dim __column__control440 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control440 = Me.__BuildControl__control440
        __ctrl.Add(__column__control440)
        Dim __column__control443 As Global.Telerik.Web.UI.GridDateTimeColumn
        __column__control443 = Me.__BuildControl__control443
        __ctrl.Add(__column__control443)
        Dim __column__control444 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control444 = Me.__BuildControl__control444
        __ctrl.Add(__column__control444)
        Dim __column__control447 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control447 = Me.__BuildControl__control447
        __ctrl.Add(__column__control447)
        Dim __column__control453 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control453 = Me.__BuildControl__control453
        __ctrl.Add(__column__control453)
        Dim __column__control460 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control460 = Me.__BuildControl__control460
        __ctrl.Add(__column__control460)
        Dim __column__control463 As Global.Telerik.Web.UI.GridDateTimeColumn
        __column__control463 = Me.__BuildControl__control463
        __ctrl.Add(__column__control463)
        Dim __column__control464 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control464 = Me.__BuildControl__control464
        __ctrl.Add(__column__control464)
        Dim __column__control468 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control468 = Me.__BuildControl__control468
        __ctrl.Add(__column__control468)
        Dim __column__control475 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control475 = Me.__BuildControl__control475
        __ctrl.Add(__column__control475)
        Dim __column__control478 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control478 = Me.__BuildControl__control478
        __ctrl.Add(__column__control478)
        ' The pattern breaks from __BuildControl__control464 onward, where five template columns
        ' come before the date column built by __BuildControl__control509.
        Dim __column__control504 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control504 = Me.__BuildControl__control504
        __ctrl.Add(__column__control504)
        Dim __column__control509 As Global.Telerik.Web.UI.GridDateTimeColumn
        __column__control509 = Me.__BuildControl__control509
        __ctrl.Add(__column__control509)
        Dim __column__control510 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control510 = Me.__BuildControl__control510
        __ctrl.Add(__column__control510)
        Dim __column__control528 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control528 = Me.__BuildControl__control528
        __ctrl.Add(__column__control528)
        Dim __column__control536 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control536 = Me.__BuildControl__control536
        __ctrl.Add(__column__control536)
        ' The Managed and Expiry Date columns defined above close the list, so they sit at the
        ' right-hand end by default.
        Dim __column__control543 As Global.Telerik.Web.UI.GridTemplateColumn
        __column__control543 = Me.__BuildControl__control543
        __ctrl.Add(__column__control543)
        Dim __column__control559 As Global.Telerik.Web.UI.GridDateTimeColumn
        __column__control559 = Me.__BuildControl__control559
        __ctrl.Add(__column__control559)
    End Sub

    '''<summary>
    '''__BuildControl__control198 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control198(ByVal __ctrl As Global.Telerik.Web.UI.GridTableView)

        ' These 26 names are kept for each row on the server and can be read back per item. The
        ' data bound to the grid must expose a field for each of them.
        __ctrl.DataKeyNames = New String() {"PasswordID", "Title", "PasswordList", "Permissions", "FavoritePasswordID", "PasswordACLID", "DocumentID", "LinkID", "Description", "UserName", "PasswordStrength", "PasswordResetEnabled", "TreePath", "ValidationScriptID", "AccountType", "CheckInAt", "RequiresCheckOut", "CheckOutUserID", "CheckOutUserName", "ChangeOnCheckin", "PropagatePermissions", "HostID", "QueuedAt", "Unmanaged", "HeartbeatEnabled", "Notes"}
        ' This is the same list minus Notes, so client-side code can read 25 of the keys for each
        ' row but not Notes.
        __ctrl.ClientDataKeyNames = New String() {"PasswordID", "Title", "PasswordList", "Permissions", "FavoritePasswordID", "PasswordACLID", "DocumentID", "LinkID", "Description", "UserName", "PasswordStrength", "PasswordResetEnabled", "TreePath", "ValidationScriptID", "AccountType", "CheckInAt", "RequiresCheckOut", "CheckOutUserID", "CheckOutUserName", "ChangeOnCheckin", "PropagatePermissions", "HostID", "QueuedAt", "Unmanaged", "HeartbeatEnabled"}
        ' The NextPrev pager shows only previous and next buttons, with no page numbers.
        __ctrl.PagerStyle.Mode = Global.Telerik.Web.UI.GridPagerMode.NextPrev
        ' Columns are built last, after the key names and pager are set, into the master table's
        ' column collection.
        Me.__BuildControl__control199(__ctrl.Columns)

    End Sub

    '''<summary>
    '''__BuildControl__control560 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control560(ByVal __ctrl As Global.Telerik.Web.UI.GridGroupingSettings)

        ' With CaseSensitive False, filter comparisons ignore case, so a filter of "admin" matches
        ' a value of "Admin".
        __ctrl.CaseSensitive = False

    End Sub

    '''<summary>
    '''__BuildControl__control562 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control562(ByVal __ctrl As Global.Telerik.Web.UI.GridSelecting)

        ' Rows cannot be selected by clicking them.
        __ctrl.AllowRowSelect = False

    End Sub

    '''<summary>
    '''__BuildControl__control563 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control563(ByVal __ctrl As Global.Telerik.Web.UI.GridResizing)

        ' Users can resize columns and fit them to their content, but not rows. Resizing a column
        ' leaves the grid's overall width unchanged and does not clip cell text. Resizes are
        ' applied when the drag ends rather than live.
        __ctrl.AllowResizeToFit = True
        __ctrl.AllowColumnResize = True
        __ctrl.AllowRowResize = False
        __ctrl.ResizeGridOnColumnResize = False
        __ctrl.ClipCellContentOnResize = False
        __ctrl.EnableRealTimeResize = False

    End Sub

    '''<summary>
    '''__BuildControl__control561 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control561(ByVal __ctrl As Global.Telerik.Web.UI.GridClientSettings)

        ' With reordering allowed and ReorderColumnsOnClient False, dropping a column header
        ' causes a postback and the server reorders the columns. The Reorder method shifts columns
        ' along instead of swapping the two involved.
        __ctrl.AllowColumnsReorder = True
        __ctrl.ReorderColumnsOnClient = False
        __ctrl.ColumnsReorderMethod = Global.Telerik.Web.UI.GridClientSettings.GridColumnsReorderMethod.Reorder
        ' Rows are highlighted while the pointer is over them.
        __ctrl.EnableRowHoverStyle = True
        ' Selecting and Resizing are nested settings objects, configured after the top-level flags
        ' above.
        Me.__BuildControl__control562(__ctrl.Selecting)
        Me.__BuildControl__control563(__ctrl.Resizing)

    End Sub

    '''<summary>
    '''__BuildControl__control565 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control565(ByVal __ctrl As Global.Telerik.Web.UI.AnimationSettings)

        ' The filter menu collapses with an InOutQuart easing that lasts 200 milliseconds.
        __ctrl.Type = Global.Telerik.Web.UI.AnimationType.InOutQuart
        __ctrl.Duration = 200

    End Sub

    '''<summary>
    '''__BuildControl__control564 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control564(ByVal __ctrl As Global.Telerik.Web.UI.GridFilterMenu)

        ' The filter menu uses the same Metro skin as the grid. EnableTheming True lets the page
        ' theme apply to it as well.
        __ctrl.Skin = "Metro"
        __ctrl.EnableTheming = True
        Me.__BuildControl__control565(__ctrl.CollapseAnimation)

    End Sub

    '''<summary>
    '''__BuildControlRadGrid1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadGrid1() As Global.Telerik.Web.UI.RadGrid

        Dim __ctrl As Global.Telerik.Web.UI.RadGrid
        __ctrl = New Global.Telerik.Web.UI.RadGrid
        ' The new grid is stored in the page's RadGrid1 field before it is configured, so code
        ' using that field gets this exact instance.
        Me.RadGrid1 = __ctrl
        ' The skin is applied before any property is set, so every value below overrides the
        ' theme's skin for RadGrid.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadGrid1"
        ' Paging uses the NextPrev pager set in __BuildControl__control198. Sorting uses each
        ' column's SortExpression.
        __ctrl.AllowPaging = True
        __ctrl.AllowSorting = True
        __ctrl.Skin = "Metro"
        ' With AutoGenerateColumns False, only the 67 columns added by __BuildControl__control199
        ' are shown. Fields listed only in DataKeyNames, such as Notes, do not get a column.
        __ctrl.AutoGenerateColumns = False
        ' This adds a raw AllowColumnResize attribute to the rendered grid. Column resizing itself
        ' is switched on by the Resizing settings in __BuildControl__control563.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
        __ctrl.ShowStatusBar = True
        ' With EnableLinqExpressions False, the grid's filter expression is built in its non-LINQ
        ' form. This matters to any code that reads or forwards that expression.
        __ctrl.EnableLinqExpressions = False
        ' The nested settings are filled in a fixed order: the master table's keys, pager and
        ' columns first, then grouping, client settings and the filter menu.
        Me.__BuildControl__control198(__ctrl.MasterTableView)
        Me.__BuildControl__control560(__ctrl.GroupingSettings)
        Me.__BuildControl__control561(__ctrl.ClientSettings)
        Me.__BuildControl__control564(__ctrl.FilterMenu)

        ' The grid is traced as one element spanning its whole declaration.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 54610, 88785, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control566 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control566() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' This whitespace follows the grid and is the last child of PasswordsPanel.
        __ctrl = New Global.System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                        ")


        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 143395, 26, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlPasswordsPanel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPasswordsPanel() As Global.Telerik.Web.UI.RadAjaxPanel

        ' RadAjaxPanel handles postbacks from the controls inside it, including RadGrid1's
        ' sorting, paging, filtering and column reordering, asynchronously and refreshes only the
        ' panel's contents.
        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxPanel
        __ctrl = New Global.Telerik.Web.UI.RadAjaxPanel
        ' The panel is stored in the page's PasswordsPanel field before its children are built.
        Me.PasswordsPanel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordsPanel"

        ' The panel's children are added in rendering order: the literal from
        ' __BuildControl__control197, the grid, then trailing whitespace.
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control197
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadGrid
        ' Building the grid here also runs all of its column and settings builders, so the whole
        ' grid is complete before it joins the panel.
        __ctrl2 = Me.__BuildControlRadGrid1
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control566
        __parser.AddParsedSubObject(__ctrl3)

        ' The panel's traced span covers the grid's span along with the literals around it.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 54527, 88917, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control567 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control567() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' This is indentation whitespace, built fresh on each call like the other literals in this
        ' file.
        __ctrl = New Global.System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                        ")


        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 143444, 26, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control568 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control568() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' This is another whitespace literal with the same indentation as the one above.
        __ctrl = New Global.System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                        ")


        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 143552, 26, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control569 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control569() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' This literal has deeper indentation than the two above it.
        __ctrl = New Global.System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                            ")


        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 143661, 30, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control570 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control570() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' This whitespace literal is indented one step further again.
        __ctrl = New Global.System.Web.UI.LiteralControl(ChrW(13) & ChrW(10) & "                                ")


        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 143754, 34, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control571 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control571() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        ' Unlike the whitespace literals around it, this one renders the visible text "Add".
        __ctrl = New Global.System.Web.UI.LiteralControl("Add")


        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 143877, 3, True)
        Return __ctrl
    End Function

End Class
End Namespace
