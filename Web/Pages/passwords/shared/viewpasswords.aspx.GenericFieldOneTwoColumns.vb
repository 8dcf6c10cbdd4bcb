Option Strict On
Option Explicit On

Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
    Partial Public Class passwords_shared_viewpasswords_aspx
        Inherits Global.passwords_Shared_viewpasswords

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control275() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(3, 2)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                         <a href=""javascript: MM_openBrWindow('")
            literal.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
            literal.SetStaticString(2, ";"">" & vbCrLf & "                                                ")
            AddHandler literal.DataBinding, AddressOf Me.__DataBind__control275
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 73600, 313, False})
            Return literal
        End Function

        Public Sub __DataBind__control275(ByVal sender As Object, ByVal e As EventArgs)
            Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim container As GridItem = CType(CObj(literal.BindingContainer), GridItem)
            literal.SetDataBoundString(0, Convert.ToString(EncodeScriptUrlArgument(Me.Eval("GenericField1")), CultureInfo.CurrentCulture))
            literal.SetDataBoundString(1, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField1").ToString()) = "", "none", "block"), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control276() As Image
            Dim image As New Image()
            image.TemplateControl = Me
            image.ApplyStyleSheetSkin(Me)
            image.ID = "LaunchURLImageGen1"
            image.BorderWidth = New Unit(0.0, UnitType.Pixel)
            image.ImageUrl = "/images/black-internet-16.png"
            CType(image, IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
            AddHandler image.DataBinding, AddressOf Me.__DataBinding__control276
            Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 73966, 257, False})
            Return image
        End Function

        Public Sub __DataBinding__control276(ByVal sender As Object, ByVal e As EventArgs)
            Dim image As Image = CType(sender, Image)
            Dim container As GridItem = CType(CObj(image.BindingContainer), GridItem)
            CType(image, IAttributeAccessor).SetAttribute("title", Convert.ToString(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField1").ToString()), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control277() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                         </a>" & vbCrLf & "                                        ")
            literal.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 74223, 89, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control278() As Image
            Dim image As New Image()
            image.TemplateControl = Me
            image.ApplyStyleSheetSkin(Me)
            image.ID = "URLFillerGen1"
            image.BorderWidth = New Unit(0.0, UnitType.Pixel)
            image.ImageUrl = "~/images/spacer.gif"
            CType(image, IAttributeAccessor).SetAttribute("title", "")
            AddHandler image.DataBinding, AddressOf Me.__DataBinding__control278
            Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 74312, 248, False})
            Return image
        End Function

        Public Sub __DataBinding__control278(ByVal sender As Object, ByVal e As EventArgs)
            Dim image As Image = CType(sender, Image)
            Dim container As GridItem = CType(CObj(image.BindingContainer), GridItem)
            image.Visible = CBool(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField1").ToString()) = "", "True", "False"))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control279() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                        ")
            literal.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 74560, 42, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control274(ByVal __ctrl As Control)
            Dim linkLiteral As DataBoundLiteralControl = Me.__BuildControl__control275()
            Dim launchImage As Image
            Dim closingLiteral As LiteralControl
            Dim fillerImage As Image
            Dim trailingLiteral As LiteralControl
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(linkLiteral)
            launchImage = Me.__BuildControl__control276()
            parser.AddParsedSubObject(launchImage)
            closingLiteral = Me.__BuildControl__control277()
            parser.AddParsedSubObject(closingLiteral)
            fillerImage = Me.__BuildControl__control278()
            parser.AddParsedSubObject(fillerImage)
            trailingLiteral = Me.__BuildControl__control279()
            parser.AddParsedSubObject(trailingLiteral)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control273() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control274), Nothing)
            column.DataField = "GenericField1"
            column.UniqueName = "GenericField1URL1"
            column.SortExpression = "GenericField1"
            column.HeaderText = "Field 1"
            column.DataType = GetType(String)
            column.AutoPostBackOnFilter = True
            column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            column.ItemStyle.HorizontalAlign = HorizontalAlign.Center
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control282() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(3, 2)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                            <a href=""javascript: MM_openBrWindow('")
            literal.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & vbCrLf & "                                                ")
            literal.SetStaticString(2, "</a>" & vbCrLf & "                                        ")
            AddHandler literal.DataBinding, AddressOf Me.__DataBind__control282
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 74969, 519, False})
            Return literal
        End Function

        Public Sub __DataBind__control282(ByVal sender As Object, ByVal e As EventArgs)
            Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim container As GridItem = CType(CObj(literal.BindingContainer), GridItem)
            literal.SetDataBoundString(0, Convert.ToString(EncodeScriptUrlArgument(Me.Eval("GenericField1")), CultureInfo.CurrentCulture))
            literal.SetDataBoundString(1, Convert.ToString(IIf(CObj(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField1").ToString())) Is DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField1").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Me.Eval("GenericField1"))), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control281(ByVal __ctrl As Control)
            Dim linkLiteral As DataBoundLiteralControl = Me.__BuildControl__control282()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(linkLiteral)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control280() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control281), Nothing)
            column.DataField = "GenericField1"
            column.UniqueName = "GenericField1URL2"
            column.SortExpression = "GenericField1"
            column.HeaderText = "Field 1"
            column.DataType = GetType(String)
            column.AutoPostBackOnFilter = True
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control283() As GridDateTimeColumn
            Dim column As New GridDateTimeColumn()
            column.DataField = "GenericField1"
            column.UniqueName = "GenericField1Date"
            column.SortExpression = "GenericField1"
            column.HeaderText = "Field 1"
            column.DataType = GetType(DateTime)
            column.ConvertEmptyStringToNull = True
            column.ItemStyle.Width = New Unit(140.0, UnitType.Pixel)
            column.HeaderStyle.Width = New Unit(140.0, UnitType.Pixel)
            column.FilterControlWidth = New Unit(110.0, UnitType.Pixel)
            column.AutoPostBackOnFilter = True
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control286() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(2, 1)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                            ")
            literal.SetStaticString(1, vbCrLf & "                                        ")
            AddHandler literal.DataBinding, AddressOf Me.__DataBind__control286
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 76448, 219, False})
            Return literal
        End Function

        Public Sub __DataBind__control286(ByVal sender As Object, ByVal e As EventArgs)
            Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim container As GridItem = CType(CObj(literal.BindingContainer), GridItem)
            literal.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField2").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Me.Eval("GenericField2").ToString())), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control285(ByVal __ctrl As Control)
            Dim textLiteral As DataBoundLiteralControl = Me.__BuildControl__control286()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(textLiteral)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control284() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control285), Nothing)
            column.DataField = "GenericField2"
            column.UniqueName = "GenericField2"
            column.SortExpression = "GenericField2"
            column.HeaderText = "Field 2"
            column.DataType = GetType(String)
            column.AutoPostBackOnFilter = True
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control289() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                            ")
            literal.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 77081, 46, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control291() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(1, 1)
            AddHandler literal.DataBinding, AddressOf Me.__DataBind__control291
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 77922, 51, False})
            Return literal
        End Function

        Public Sub __DataBind__control291(ByVal sender As Object, ByVal e As EventArgs)
            Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim container As GridItem = CType(CObj(literal.BindingContainer), GridItem)
            literal.SetDataBoundString(0, Convert.ToString(MaskPassword(Me.Eval("GenericField2").ToString()), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control290() As LinkButton
            Dim button As New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "MaskedGenericField2Button"
            button.CssClass = "wordwrap"
            button.ToolTip = "Click to Show or Hide Password"
            button.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
            CType(button, IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
            Dim maskedLiteral As DataBoundLiteralControl = Me.__BuildControl__control291()
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(maskedLiteral)
            AddHandler button.DataBinding, AddressOf Me.__DataBinding__control290
            Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 77127, 863, False})
            Return button
        End Function

        Public Sub __DataBinding__control290(ByVal sender As Object, ByVal e As EventArgs)
            Dim button As LinkButton = CType(sender, LinkButton)
            Dim container As GridItem = CType(CObj(button.BindingContainer), GridItem)
            CType(button, IAttributeAccessor).SetAttribute("hiddenValues", Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Me.Eval("PasswordID"), HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), "", MaskPassword(Me.Eval("GenericField2").ToString()), GetPasswordStrengthText2(Me.Eval("GenericField2").ToString()), HttpUtility.HtmlEncode(Me.Eval("UserName").ToString()), HttpUtility.HtmlEncode(Me.Eval("Description").ToString())), CultureInfo.CurrentCulture))
            button.Visible = CBool(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField2").ToString()) = "", "false", "true"))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control292() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(4, 3)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                            <div id=""d_clip_container"" style=""display: ")
            literal.SetStaticString(1, ";"">" & vbCrLf & "                                                <div class=""multiple"" id='")
            literal.SetStaticString(2, "' clipValue="""" commandargument=""")
            literal.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & vbCrLf & "                                            </div>" & vbCrLf & "                                        ")
            AddHandler literal.DataBinding, AddressOf Me.__DataBind__control292
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 77990, 650, False})
            Return literal
        End Function

        Public Sub __DataBind__control292(ByVal sender As Object, ByVal e As EventArgs)
            Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim container As GridItem = CType(CObj(literal.BindingContainer), GridItem)
            literal.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField2").ToString()) = "", "none", "block"), CultureInfo.CurrentCulture))
            literal.SetDataBoundString(1, Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", Me.Eval("GenericField2").ToString()), CultureInfo.CurrentCulture))
            literal.SetDataBoundString(2, Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField2Password", HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), HttpUtility.HtmlEncode(Me.Eval("Description").ToString()), Me.Eval("PasswordID"), HttpUtility.HtmlEncode(Me.Eval("UserName").ToString())), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control288(ByVal __ctrl As Control)
            Dim leadingLiteral As LiteralControl = Me.__BuildControl__control289()
            Dim maskedButton As LinkButton
            Dim clipLiteral As DataBoundLiteralControl
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(leadingLiteral)
            maskedButton = Me.__BuildControl__control290()
            parser.AddParsedSubObject(maskedButton)
            clipLiteral = Me.__BuildControl__control292()
            parser.AddParsedSubObject(clipLiteral)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control287() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control288), Nothing)
            column.DataField = "GenericField2"
            column.UniqueName = "GenericField2Password"
            column.SortExpression = "GenericField2"
            column.HeaderText = "Field 2"
            column.DataType = GetType(String)
            column.AutoPostBackOnFilter = True
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control295() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(3, 2)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                         <a href=""javascript: MM_openBrWindow('")
            literal.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
            literal.SetStaticString(2, ";"">" & vbCrLf & "                                                ")
            AddHandler literal.DataBinding, AddressOf Me.__DataBind__control295
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 79252, 313, False})
            Return literal
        End Function

        Public Sub __DataBind__control295(ByVal sender As Object, ByVal e As EventArgs)
            Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim container As GridItem = CType(CObj(literal.BindingContainer), GridItem)
            literal.SetDataBoundString(0, Convert.ToString(EncodeScriptUrlArgument(Me.Eval("GenericField2")), CultureInfo.CurrentCulture))
            literal.SetDataBoundString(1, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField2").ToString()) = "", "none", "block"), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control296() As Image
            Dim image As New Image()
            image.TemplateControl = Me
            image.ApplyStyleSheetSkin(Me)
            image.ID = "LaunchURLImageGen2"
            image.BorderWidth = New Unit(0.0, UnitType.Pixel)
            image.ImageUrl = "/images/black-internet-16.png"
            CType(image, IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
            AddHandler image.DataBinding, AddressOf Me.__DataBinding__control296
            Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 79618, 257, False})
            Return image
        End Function

    End Class
End Namespace
