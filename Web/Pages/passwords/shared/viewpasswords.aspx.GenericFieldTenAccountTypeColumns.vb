Option Explicit On
Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
    Partial Public Class passwords_shared_viewpasswords_aspx
        Inherits Global.passwords_Shared_viewpasswords

        Public Sub __DataBind__control452(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As GridItem
            Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(literal.BindingContainer, GridItem)
            ' Slot 0 gets "none" when the field is empty and "block" otherwise. HtmlEncode maps an
            ' empty string to an empty string, so the test comes down to whether the raw value is
            ' empty. IIf evaluates both branches every time.
            literal.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField10").ToString()) = "", "none", "block"), CultureInfo.CurrentCulture))
            ' Slot 1 gets the field value run through the crypto helper's XOREncryption with a
            ' fixed key string. The row's value is therefore not written into this literal as
            ' plain text.
            literal.SetDataBoundString(1, Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", Me.Eval("GenericField10").ToString()), CultureInfo.CurrentCulture))
            ' Slot 2 joins five values with the ¿ separator: the column's unique name, then the
            ' encoded Title, Description, PasswordID and UserName. PasswordID is inserted
            ' unencoded. For example, a row with Title "A&B", Description "d", PasswordID 7 and
            ' UserName "u" gives GenericField10Password¿A&amp;B¿d¿7¿u.
            literal.SetDataBoundString(2, Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField10Password", HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), HttpUtility.HtmlEncode(Me.Eval("Description").ToString()), Me.Eval("PasswordID"), HttpUtility.HtmlEncode(Me.Eval("UserName").ToString())), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control448(ByVal ctrl As Control)
            ' Each child is added to the cell in a fixed order, and that order is the order they
            ' appear in the rendered cell. The leading literal goes first, then the link button,
            ' then the data-bound literal.
            Dim literal As LiteralControl = __BuildControl__control449()
            Dim link As LinkButton
            Dim dataLiteral As DataBoundLiteralControl
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(literal)
            link = __BuildControl__control450()
            parser.AddParsedSubObject(link)
            dataLiteral = __BuildControl__control452()
            parser.AddParsedSubObject(dataLiteral)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control447() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            ' The grid calls __BuildControl__control448 through this template builder once for
            ' each row, so every row gets its own set of child controls.
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control448), Nothing)
            ' Four columns in this class use GenericField10 as DataField, SortExpression and
            ' HeaderText "Field 10": the Password, URL1, URL2 and Date variants. Only UniqueName
            ' tells them apart, so it must stay distinct in each.
            column.DataField = "GenericField10"
            column.UniqueName = "GenericField10Password"
            column.SortExpression = "GenericField10"
            column.HeaderText = "Field 10"
            column.DataType = GetType(String)
            column.AutoPostBackOnFilter = True
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control455() As DataBoundLiteralControl
            ' The constructor arguments are 3 static strings and 2 bound strings. They render
            ' interleaved as static0, bound0, static1, bound1, static2. That produces an opening
            ' anchor whose href passes the escaped field value to MM_openBrWindow and whose
            ' display style is the second bound value.
            Dim literal As New DataBoundLiteralControl(3, 2)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                         <a href=""javascript: MM_openBrWindow('")
            literal.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
            literal.SetStaticString(2, ";"">" & vbCrLf & "                                                ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control455
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 123355, 315, False})
            Return literal
        End Function

        Public Sub __DataBind__control455(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As GridItem
            Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(literal.BindingContainer, GridItem)
            ' The value goes into a single-quoted JavaScript string inside a double-quoted href,
            ' so it is escaped for both contexts through ScriptStringArgument.
            literal.SetDataBoundString(0, Convert.ToString(ScriptStringArgument(Me.Eval("GenericField10")), CultureInfo.CurrentCulture))
            ' When the field is empty the anchor gets display none, which hides the launch image
            ' inside it; the filler image appears in its place.
            literal.SetDataBoundString(1, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField10").ToString()) = "", "none", "block"), CultureInfo.CurrentCulture))
        End Sub

        Private Shared Function ScriptStringArgument(ByVal value As Object) As String
            ' Convert.ToString turns Nothing and DBNull into an empty string, so an empty field
            ' produces an empty script argument instead of an exception.
            Dim text As String = Convert.ToString(value, CultureInfo.InvariantCulture)
            Return HttpUtility.HtmlEncode(HttpUtility.JavaScriptStringEncode(text).Replace("%", "\u0025"))
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control456() As System.Web.UI.WebControls.Image
            ' This image is added between the anchor opening and the closing </a> literal, so it
            ' is the clickable content of the link.
            Dim img As New System.Web.UI.WebControls.Image()
            img.TemplateControl = Me
            img.ApplyStyleSheetSkin(Me)
            img.ID = "LaunchURLImageGen10"
            img.BorderWidth = New Unit(0.0, UnitType.Pixel)
            img.ImageUrl = "/images/black-internet-16.png"
            CType(img, IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
            AddHandler img.DataBinding, AddressOf __DataBinding__control456
            Me.__PageInspector_SetTraceData(New Object() {img, Nothing, 123723, 259, False})
            Return img
        End Function

        Public Sub __DataBinding__control456(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As GridItem
            Dim img As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
            container = CType(img.BindingContainer, GridItem)
            ' The tooltip shows this row's field value, so hovering the icon reveals the target
            ' before it is launched.
            CType(img, IAttributeAccessor).SetAttribute("title", Convert.ToString(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField10").ToString()), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control457() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                         </a>" & vbCrLf & "                                        ")
            literal.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 123982, 89, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control458() As System.Web.UI.WebControls.Image
            ' The spacer fills the cell when there is no value to link to. It keeps rows with and
            ' without a launch icon visually aligned.
            Dim img As New System.Web.UI.WebControls.Image()
            img.TemplateControl = Me
            img.ApplyStyleSheetSkin(Me)
            img.ID = "URLFillerGen10"
            img.BorderWidth = New Unit(0.0, UnitType.Pixel)
            img.ImageUrl = "~/images/spacer.gif"
            CType(img, IAttributeAccessor).SetAttribute("title", "")
            AddHandler img.DataBinding, AddressOf __DataBinding__control458
            Me.__PageInspector_SetTraceData(New Object() {img, Nothing, 124071, 250, False})
            Return img
        End Function

        Public Sub __DataBinding__control458(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As GridItem
            Dim img As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
            container = CType(img.BindingContainer, GridItem)
            ' Visible is the inverse of the anchor's display rule: the filler shows only when the
            ' field is empty. For example, a value of "" makes IIf pick "True", CBool turns that
            ' into True, and the spacer renders. Any non-empty value hides it.
            img.Visible = CBool(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField10").ToString()) = "", "True", "False"))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control459() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                        ")
            literal.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 124321, 42, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control454(ByVal ctrl As Control)
            ' The cell is assembled as opening anchor, launch image, closing </a>, filler image,
            ' trailing whitespace. Moving the image or the closing literal would take the icon out
            ' of the link.
            Dim linkLiteral As DataBoundLiteralControl = __BuildControl__control455()
            Dim launchImage As System.Web.UI.WebControls.Image
            Dim closeLiteral As LiteralControl
            Dim fillerImage As System.Web.UI.WebControls.Image
            Dim endLiteral As LiteralControl
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(linkLiteral)
            launchImage = __BuildControl__control456()
            parser.AddParsedSubObject(launchImage)
            closeLiteral = __BuildControl__control457()
            parser.AddParsedSubObject(closeLiteral)
            fillerImage = __BuildControl__control458()
            parser.AddParsedSubObject(fillerImage)
            endLiteral = __BuildControl__control459()
            parser.AddParsedSubObject(endLiteral)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control453() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control454), Nothing)
            column.DataField = "GenericField10"
            column.UniqueName = "GenericField10URL1"
            column.SortExpression = "GenericField10"
            column.HeaderText = "Field 10"
            column.DataType = GetType(String)
            column.AutoPostBackOnFilter = True
            ' Header and item text are centred to match the single icon shown in each cell.
            column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            column.ItemStyle.HorizontalAlign = HorizontalAlign.Center
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control462() As DataBoundLiteralControl
            ' Here the bound values are the escaped script argument for the href and the link
            ' text. The three static parts close the href, open the text, and end with </a>,
            ' giving one complete anchor per row.
            Dim literal As New DataBoundLiteralControl(3, 2)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                            <a href=""javascript: MM_openBrWindow('")
            literal.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & vbCrLf & "                                                ")
            literal.SetStaticString(2, "</a>" & vbCrLf & "                                        ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control462
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 124734, 499, False})
            Return literal
        End Function

        Public Sub __DataBind__control462(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As GridItem
            Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(literal.BindingContainer, GridItem)
            literal.SetDataBoundString(0, Convert.ToString(ScriptStringArgument(Me.Eval("GenericField10")), CultureInfo.CurrentCulture))
            ' Slot 1 is the link text. It is &nbsp; when the raw field string is empty, and the
            ' HTML-encoded value otherwise. HtmlEncode returns a String, not DBNull, so only the
            ' empty-string test can select &nbsp;. Or is not short-circuiting, so both sides are
            ' evaluated. For example, "a<b" renders as a&lt;b.
            literal.SetDataBoundString(1, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField10").ToString()) Is DBNull.Value Or DataBinder.Eval(container.DataItem, "GenericField10").ToString() = "", "&nbsp;", HttpUtility.HtmlEncode(Me.Eval("GenericField10"))), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control461(ByVal ctrl As Control)
            Dim literal As DataBoundLiteralControl = __BuildControl__control462()
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(literal)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control460() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control461), Nothing)
            column.DataField = "GenericField10"
            column.UniqueName = "GenericField10URL2"
            column.SortExpression = "GenericField10"
            column.HeaderText = "Field 10"
            column.DataType = GetType(String)
            column.AutoPostBackOnFilter = True
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control463() As GridDateTimeColumn
            ' This variant binds the same field as a DateTime column, so sorting and filtering
            ' treat the values as dates rather than text.
            Dim column As New GridDateTimeColumn()
            column.DataField = "GenericField10"
            column.UniqueName = "GenericField10Date"
            column.SortExpression = "GenericField10"
            column.HeaderText = "Field 10"
            column.DataType = GetType(DateTime)
            column.ConvertEmptyStringToNull = True
            ' Item and header widths are both 140 px so the column lines up. The filter box is 30
            ' px narrower than the column.
            column.ItemStyle.Width = New Unit(140.0, UnitType.Pixel)
            column.HeaderStyle.Width = New Unit(140.0, UnitType.Pixel)
            column.FilterControlWidth = New Unit(110.0, UnitType.Pixel)
            column.AutoPostBackOnFilter = True
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control466() As System.Web.UI.WebControls.Image
            Dim img As New System.Web.UI.WebControls.Image()
            img.TemplateControl = Me
            img.ApplyStyleSheetSkin(Me)
            img.ID = "AccountTypeImage"
            img.BorderWidth = New Unit(0.0, UnitType.Pixel)
            CType(img, IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
            AddHandler img.DataBinding, AddressOf __DataBinding__control466
            Me.__PageInspector_SetTraceData(New Object() {img, Nothing, 126228, 563, False})
            Return img
        End Function

        Public Sub __DataBinding__control466(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As GridItem
            Dim img As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
            container = CType(img.BindingContainer, GridItem)
            ' With no ImageFileName the icon falls back to the spacer. Otherwise the encoded file
            ' name is appended to the lookup-image folder, so "key.png" gives
            ' ~/images/LookupImages/key.png.
            img.ImageUrl = Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "ImageFileName").ToString()) = "", "~/images/spacer.gif", "~/images/LookupImages/" & HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "ImageFileName").ToString())), CultureInfo.CurrentCulture)
            ' The tooltip always carries the account type, even when the text label next to the
            ' icon is not rendered.
            CType(img, IAttributeAccessor).SetAttribute("title", Convert.ToString(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "AccountType").ToString()), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control467() As DataBoundLiteralControl
            ' The sizes are 2 static and 1 bound string, and only static slot 1 is set. The output
            ' is therefore the bound account-type text followed by a space and a line break.
            Dim literal As New DataBoundLiteralControl(2, 1)
            literal.TemplateControl = Me
            literal.SetStaticString(1, " " & vbCrLf & "                                            ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control467
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 126934, 264, False})
            Return literal
        End Function

        Public Sub __DataBind__control467(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As GridItem
            Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(literal.BindingContainer, GridItem)
            ' The label text is the encoded AccountType, or &nbsp; when that string is empty, so
            ' the cell never collapses.
            literal.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "AccountType").ToString()) Is DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "AccountType").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Me.Eval("AccountType"))), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control465(ByVal ctrl As Control)
            ' The image must be added before the label. __Render__control465 relies on this and
            ' reads them back as Controls(0) and Controls(1).
            Dim img As System.Web.UI.WebControls.Image = __BuildControl__control466()
            Dim literal As DataBoundLiteralControl
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(img)
            literal = __BuildControl__control467()
            parser.AddParsedSubObject(literal)
            ' A custom render method replaces the default rendering of the children in order. That
            ' lets the label at Controls(1) be skipped depending on session state.
            ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __Render__control465))
        End Sub

        Private Sub __Render__control465(ByVal writer As HtmlTextWriter, ByVal parameterContainer As Control)
            ' Every literal write is bracketed by a Begin and End tracing call. The Begin issued
            ' just before the If is closed by the End inside the block, or by the final End when
            ' the block is skipped, so the calls stay paired either way.
            Me.__PageInspector_BeginRenderTracing(New Object() {writer, "/Passwordstate7/passwords/shared/viewpasswords.aspx", 126182, 46, True})
            writer.Write(vbCrLf & "                                            ")
            Me.__PageInspector_EndRenderTracing(New Object() {writer})
            parameterContainer.Controls(0).RenderControl(writer)
            Me.__PageInspector_BeginRenderTracing(New Object() {writer, "/Passwordstate7/passwords/shared/viewpasswords.aspx", 126791, 46, True})
            writer.Write(vbCrLf & "                                            ")
            Me.__PageInspector_EndRenderTracing(New Object() {writer})
            Me.__PageInspector_BeginRenderTracing(New Object() {writer, "/Passwordstate7/passwords/shared/viewpasswords.aspx", 126837, 47, False})
            ' The comparison is late-bound. A missing session entry compares as False, so the text
            ' label is left out and only the icon renders.
            If Session("ShowAccountTypeLabel") = True Then
                Me.__PageInspector_EndRenderTracing(New Object() {writer})
                parameterContainer.Controls(1).RenderControl(writer)
                Me.__PageInspector_BeginRenderTracing(New Object() {writer, "/Passwordstate7/passwords/shared/viewpasswords.aspx", 127245, 12, False})
            End If
            Me.__PageInspector_EndRenderTracing(New Object() {writer})
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control464() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control465), Nothing)
            column.DataField = "AccountType"
            column.UniqueName = "AccountType"
            column.SortExpression = "AccountType"
            column.HeaderText = "Account Type"
            column.DataType = GetType(String)
            column.AutoPostBackOnFilter = True
            ' Filtering is switched off for this column, so no filter box is offered even though
            ' AutoPostBackOnFilter is set.
            column.AllowFiltering = False
            column.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
            column.ItemStyle.HorizontalAlign = HorizontalAlign.Left
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control470() As DataBoundLiteralControl
            ' This literal has the same layout as the GenericField10 launch link, but it is bound
            ' to the URL field.
            Dim literal As New DataBoundLiteralControl(3, 2)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                         <a href=""javascript: MM_openBrWindow('")
            literal.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
            literal.SetStaticString(2, ";"">" & vbCrLf & "                                                ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control470
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 127707, 293, False})
            Return literal
        End Function

        Public Sub __DataBind__control470(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As GridItem
            Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(literal.BindingContainer, GridItem)
            ' The URL is escaped for both JavaScript and HTML through ScriptStringArgument before
            ' it is placed in the href.
            literal.SetDataBoundString(0, Convert.ToString(ScriptStringArgument(Me.Eval("URL")), CultureInfo.CurrentCulture))
            ' As for the field 10 variant, an empty URL sets display none and hides the launch
            ' icon inside the anchor.
            literal.SetDataBoundString(1, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "URL").ToString()) = "", "none", "block"), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control471() As System.Web.UI.WebControls.Image
            ' The launch icon for the URL column is configured like LaunchURLImageGen10 but has
            ' its own ID and data-binding handler.
            Dim img As New System.Web.UI.WebControls.Image()
            img.TemplateControl = Me
            img.ApplyStyleSheetSkin(Me)
            img.ID = "LaunchURLImage"
            img.BorderWidth = New Unit(0.0, UnitType.Pixel)
            img.ImageUrl = "/images/black-internet-16.png"
            CType(img, IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
            AddHandler img.DataBinding, AddressOf __DataBinding__control471
            Me.__PageInspector_SetTraceData(New Object() {img, Nothing, 128053, 243, False})
            Return img
        End Function
    End Class
End Namespace
