Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    Public Sub __DataBinding__control296(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim target As Image = CType(sender, Image)
        container = CType(target.BindingContainer, GridItem)
        CType(target, IAttributeAccessor).SetAttribute("title", Convert.ToString(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField2").ToString()), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control297() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                         </a>" & vbCrLf & "                                        ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 79875, 89, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control298() As Image
        Dim img As New Image()
        img.TemplateControl = Me
        img.ApplyStyleSheetSkin(Me)
        img.ID = "URLFillerGen2"
        img.BorderWidth = New Unit(0.0R, UnitType.Pixel)
        img.ImageUrl = "~/images/spacer.gif"
        CType(img, IAttributeAccessor).SetAttribute("title", "")
        AddHandler img.DataBinding, AddressOf __DataBinding__control298
        Me.__PageInspector_SetTraceData(New Object() {img, Nothing, 79964, 248, False})
        Return img
    End Function

    Public Sub __DataBinding__control298(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim target As Image = CType(sender, Image)
        container = CType(target.BindingContainer, GridItem)
        target.Visible = CBool(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField2").ToString()) = "", "True", "False"))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control299() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                        ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 80212, 42, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control294(ByVal __ctrl As Control)
        Dim linkLiteral As DataBoundLiteralControl = __BuildControl__control295()
        Dim launchImage As Image
        Dim closeLiteral As LiteralControl
        Dim fillerImage As Image
        Dim endLiteral As LiteralControl
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(linkLiteral)
        launchImage = __BuildControl__control296()
        parser.AddParsedSubObject(launchImage)
        closeLiteral = __BuildControl__control297()
        parser.AddParsedSubObject(closeLiteral)
        fillerImage = __BuildControl__control298()
        parser.AddParsedSubObject(fillerImage)
        endLiteral = __BuildControl__control299()
        parser.AddParsedSubObject(endLiteral)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control293() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control294), Nothing)
        column.DataField = "GenericField2"
        column.UniqueName = "GenericField2URL1"
        column.SortExpression = "GenericField2"
        column.HeaderText = "Field 2"
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
        column.ItemStyle.HorizontalAlign = HorizontalAlign.Center
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control302() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(3, 2)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                            <a href=""javascript: MM_openBrWindow('")
        literal.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & vbCrLf & "                                                ")
        literal.SetStaticString(2, "</a>" & vbCrLf & "                                        ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control302
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 80693, 495, False})
        Return literal
    End Function

    Public Sub __DataBind__control302(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(target.BindingContainer, GridItem)
        target.SetDataBoundString(0, Convert.ToString(EncodeScriptUrlArgument(Eval("GenericField2")), CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, Convert.ToString(IIf(CObj(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField2").ToString())) Is DBNull.Value Or DataBinder.Eval(container.DataItem, "GenericField2").ToString() = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField2"))), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control301(ByVal __ctrl As Control)
        Dim literal As DataBoundLiteralControl = __BuildControl__control302()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control300() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control301), Nothing)
        column.DataField = "GenericField2"
        column.UniqueName = "GenericField2URL2"
        column.SortExpression = "GenericField2"
        column.HeaderText = "Field 2"
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control303() As GridDateTimeColumn
        Dim column As New GridDateTimeColumn()
        column.DataField = "GenericField2"
        column.UniqueName = "GenericField2Date"
        column.SortExpression = "GenericField2"
        column.HeaderText = "Field 2"
        column.DataType = GetType(DateTime)
        column.ConvertEmptyStringToNull = True
        Dim itemStyle As TableItemStyle = column.ItemStyle
        Dim width As New Unit(140.0R, UnitType.Pixel)
        itemStyle.Width = width
        Dim headerStyle As TableItemStyle = column.HeaderStyle
        width = New Unit(140.0R, UnitType.Pixel)
        headerStyle.Width = width
        width = New Unit(110.0R, UnitType.Pixel)
        column.FilterControlWidth = width
        column.AutoPostBackOnFilter = True
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control306() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(2, 1)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                            ")
        literal.SetStaticString(1, vbCrLf & "                                        ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control306
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 82043, 219, False})
        Return literal
    End Function

    Public Sub __DataBind__control306(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(target.BindingContainer, GridItem)
        target.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField3").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField3").ToString())), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control305(ByVal __ctrl As Control)
        Dim literal As DataBoundLiteralControl = __BuildControl__control306()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control304() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control305), Nothing)
        column.DataField = "GenericField3"
        column.UniqueName = "GenericField3"
        column.SortExpression = "GenericField3"
        column.HeaderText = "Field 3"
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control309() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                            ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 82676, 46, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control311() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(1, 1)
        AddHandler literal.DataBinding, AddressOf __DataBind__control311
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 83516, 51, False})
        Return literal
    End Function

    Public Sub __DataBind__control311(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(target.BindingContainer, GridItem)
        target.SetDataBoundString(0, Convert.ToString(MaskPassword(Eval("GenericField3").ToString()), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control310() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "MaskedGenericField3Button"
        button.CssClass = "wordwrap"
        button.ToolTip = "Click to Show or Hide Password"
        button.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        CType(button, IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
        Dim maskedLiteral As DataBoundLiteralControl = __BuildControl__control311()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(maskedLiteral)
        AddHandler button.DataBinding, AddressOf __DataBinding__control310
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 82722, 862, False})
        Return button
    End Function

    Public Sub __DataBinding__control310(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim target As LinkButton = CType(sender, LinkButton)
        container = CType(target.BindingContainer, GridItem)
        CType(target, IAttributeAccessor).SetAttribute("hiddenValues", Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("Title").ToString()), "", MaskPassword(Eval("GenericField3").ToString()), GetPasswordStrengthText2(Eval("GenericField3").ToString()), HttpUtility.HtmlEncode(Eval("UserName").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString())), CultureInfo.CurrentCulture))
        target.Visible = CBool(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField3").ToString()) = "", "false", "true"))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control312() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(4, 3)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                            <div id=""d_clip_container"" style=""display: ")
        literal.SetStaticString(1, ";"">" & vbCrLf & "                                                <div class=""multiple"" id='")
        literal.SetStaticString(2, "' clipValue="""" commandargument=""")
        literal.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & vbCrLf & "                                            </div>" & vbCrLf & "                                        ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control312
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 83584, 650, False})
        Return literal
    End Function

    Public Sub __DataBind__control312(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(target.BindingContainer, GridItem)
        target.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField3").ToString()) = "", "none", "block"), CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", Eval("GenericField3").ToString()), CultureInfo.CurrentCulture))
        target.SetDataBoundString(2, Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField3Password", HttpUtility.HtmlEncode(Eval("Title").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("UserName").ToString())), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control308(ByVal __ctrl As Control)
        Dim startLiteral As LiteralControl = __BuildControl__control309()
        Dim maskedButton As LinkButton
        Dim clipLiteral As DataBoundLiteralControl
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(startLiteral)
        maskedButton = __BuildControl__control310()
        parser.AddParsedSubObject(maskedButton)
        clipLiteral = __BuildControl__control312()
        parser.AddParsedSubObject(clipLiteral)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control307() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control308), Nothing)
        column.DataField = "GenericField3"
        column.UniqueName = "GenericField3Password"
        column.SortExpression = "GenericField3"
        column.HeaderText = "Field 3"
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control315() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(3, 2)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                         <a href=""javascript: MM_openBrWindow('")
        literal.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        literal.SetStaticString(2, ";"">" & vbCrLf & "                                                ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control315
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 84810, 313, False})
        Return literal
    End Function

    Public Sub __DataBind__control315(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(target.BindingContainer, GridItem)
        target.SetDataBoundString(0, Convert.ToString(EncodeScriptUrlArgument(Eval("GenericField3")), CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField3").ToString()) = "", "none", "block"), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control316() As Image
        Dim img As New Image()
        img.TemplateControl = Me
        img.ApplyStyleSheetSkin(Me)
        img.ID = "LaunchURLImageGen3"
        img.BorderWidth = New Unit(0.0R, UnitType.Pixel)
        img.ImageUrl = "/images/black-internet-16.png"
        CType(img, IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        AddHandler img.DataBinding, AddressOf __DataBinding__control316
        Me.__PageInspector_SetTraceData(New Object() {img, Nothing, 85176, 257, False})
        Return img
    End Function

    Public Sub __DataBinding__control316(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim target As Image = CType(sender, Image)
        container = CType(target.BindingContainer, GridItem)
        CType(target, IAttributeAccessor).SetAttribute("title", Convert.ToString(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField3").ToString()), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control317() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                         </a>" & vbCrLf & "                                        ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 85433, 89, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control318() As Image
        Dim img As New Image()
        img.TemplateControl = Me
        img.ApplyStyleSheetSkin(Me)
        img.ID = "URLFillerGen3"
        img.BorderWidth = New Unit(0.0R, UnitType.Pixel)
        img.ImageUrl = "~/images/spacer.gif"
        CType(img, IAttributeAccessor).SetAttribute("title", "")
        AddHandler img.DataBinding, AddressOf __DataBinding__control318
        Me.__PageInspector_SetTraceData(New Object() {img, Nothing, 85522, 248, False})
        Return img
    End Function

    Public Sub __DataBinding__control318(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim target As Image = CType(sender, Image)
        container = CType(target.BindingContainer, GridItem)
        target.Visible = CBool(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField3").ToString()) = "", "True", "False"))
    End Sub

End Class
End Namespace
