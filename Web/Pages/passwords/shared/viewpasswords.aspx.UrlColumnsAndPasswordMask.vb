Option Explicit On

Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
    Partial Public Class passwords_shared_viewpasswords_aspx
        Inherits Global.passwords_Shared_viewpasswords

        Public Sub __DataBinding__control471(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As GridItem
            Dim urlImage As Image = DirectCast(sender, Image)
            container = DirectCast(urlImage.BindingContainer, GridItem)
            DirectCast(urlImage, IAttributeAccessor).SetAttribute("title", Convert.ToString(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "URL").ToString()), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control472() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                         </a>" & vbCrLf & "                                        ")
            literal.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 128296, 89, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control473() As Image
            Dim fillerImage As New Image()
            fillerImage.TemplateControl = Me
            fillerImage.ApplyStyleSheetSkin(Me)
            fillerImage.ID = "URLFiller"
            fillerImage.BorderWidth = New Unit(0.0, UnitType.Pixel)
            fillerImage.ImageUrl = "~/images/spacer.gif"
            DirectCast(fillerImage, IAttributeAccessor).SetAttribute("title", "")
            AddHandler fillerImage.DataBinding, AddressOf __DataBinding__control473
            Me.__PageInspector_SetTraceData(New Object() {fillerImage, Nothing, 128385, 234, False})
            Return fillerImage
        End Function

        Public Sub __DataBinding__control473(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As GridItem
            Dim fillerImage As Image = DirectCast(sender, Image)
            container = DirectCast(fillerImage.BindingContainer, GridItem)
            fillerImage.Visible = CBool(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "URL").ToString()) = "", "True", "False"))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control474() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                        ")
            literal.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 128619, 42, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control469(ByVal __ctrl As Control)
            Dim openingLiteral As DataBoundLiteralControl = __BuildControl__control470()
            Dim urlImage As Image
            Dim closingLiteral As LiteralControl
            Dim fillerImage As Image
            Dim trailingLiteral As LiteralControl
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(openingLiteral)
            urlImage = __BuildControl__control471()
            parser.AddParsedSubObject(urlImage)
            closingLiteral = __BuildControl__control472()
            parser.AddParsedSubObject(closingLiteral)
            fillerImage = __BuildControl__control473()
            parser.AddParsedSubObject(fillerImage)
            trailingLiteral = __BuildControl__control474()
            parser.AddParsedSubObject(trailingLiteral)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control468() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control469), Nothing)
            column.UniqueName = "URLColumn"
            column.DataField = "URL"
            column.SortExpression = "URL"
            column.HeaderText = "URL"
            column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
            column.ItemStyle.HorizontalAlign = HorizontalAlign.Center
            column.AutoPostBackOnFilter = True
            column.Visible = False
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control477() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(3, 2)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                            <a href=""javascript: MM_openBrWindow('")
            literal.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & vbCrLf & "                                                ")
            literal.SetStaticString(2, "</a>" & vbCrLf & "                                        ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control477
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 129057, 479, False})
            Return literal
        End Function

        Public Sub __DataBind__control477(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As GridItem
            Dim literal As DataBoundLiteralControl = DirectCast(sender, DataBoundLiteralControl)
            container = DirectCast(literal.BindingContainer, GridItem)
            literal.SetDataBoundString(0, Convert.ToString(EncodeScriptUrlArgument(Eval("URL")), System.Globalization.CultureInfo.CurrentCulture))
            literal.SetDataBoundString(1, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "URL").ToString()) Is DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "URL").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("URL"))), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control476(ByVal __ctrl As Control)
            Dim linkLiteral As DataBoundLiteralControl = __BuildControl__control477()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(linkLiteral)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control475() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control476), Nothing)
            column.UniqueName = "URLColumn2"
            column.DataField = "URL"
            column.SortExpression = "URL"
            column.HeaderText = "URL"
            column.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
            column.ItemStyle.HorizontalAlign = HorizontalAlign.Left
            column.AutoPostBackOnFilter = True
            column.Visible = False
            Return column
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control481() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 130227, 50, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control483() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(1, 1)
            AddHandler literal.DataBinding, AddressOf __DataBind__control483
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 130920, 35, False})
            Return literal
        End Function

        Public Sub __DataBind__control483(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As GridItem
            Dim literal As DataBoundLiteralControl = DirectCast(sender, DataBoundLiteralControl)
            container = DirectCast(literal.BindingContainer, GridItem)
            literal.SetDataBoundString(0, Convert.ToString(MaskPassword(CStr(Eval("Password"))), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control482() As LinkButton
            Dim button As New LinkButton()
            button.ApplyStyleSheetSkin(Me)
            button.ID = "MaskedPasswordButton"
            button.CssClass = "wordwrap"
            button.ToolTip = "Click to Show or Hide Password"
            button.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
            DirectCast(button, IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
            Dim maskedLiteral As DataBoundLiteralControl = __BuildControl__control483()
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(maskedLiteral)
            AddHandler button.DataBinding, AddressOf __DataBinding__control482
            Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 130277, 695, False})
            Return button
        End Function

        Public Sub __DataBinding__control482(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As GridItem
            Dim button As LinkButton = DirectCast(sender, LinkButton)
            container = DirectCast(button.BindingContainer, GridItem)
            DirectCast(button, IAttributeAccessor).SetAttribute("hiddenValues", Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("Title").ToString()), "", MaskPassword(CStr(Eval("Password"))), GetPasswordStrengthText(Eval("PasswordStrength").ToString()), HttpUtility.HtmlEncode(Eval("UserName").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString())), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control484() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(3, 2)
            literal.SetStaticString(0, vbCrLf & "                                                <div class=""multiple"" id=""")
            literal.SetStaticString(1, """ clipValue="""" commandargument=""")
            literal.SetStaticString(2, """ title=""Copy password to clipboard"">")
            AddHandler literal.DataBinding, AddressOf __DataBind__control484
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 130972, 407, False})
            Return literal
        End Function

        Public Sub __DataBind__control484(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As GridItem
            Dim literal As DataBoundLiteralControl = DirectCast(sender, DataBoundLiteralControl)
            container = DirectCast(literal.BindingContainer, GridItem)
            literal.SetDataBoundString(0, Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", CStr(Eval("Password"))), System.Globalization.CultureInfo.CurrentCulture))
            literal.SetDataBoundString(1, Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "Password", HttpUtility.HtmlEncode(Eval("Title").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control480() As HtmlGenericControl
            Dim reasonDiv As New HtmlGenericControl("div")
            reasonDiv.TemplateControl = Me
            reasonDiv.ID = "ProvideAccessReasonFalseDiv"
            DirectCast(reasonDiv, IAttributeAccessor).SetAttribute("style", "width: 100%;")
            Dim leadingLiteral As LiteralControl = __BuildControl__control481()
            Dim button As LinkButton
            Dim copyLiteral As DataBoundLiteralControl
            Dim parser As IParserAccessor = reasonDiv
            parser.AddParsedSubObject(leadingLiteral)
            button = __BuildControl__control482()
            parser.AddParsedSubObject(button)
            copyLiteral = __BuildControl__control484()
            parser.AddParsedSubObject(copyLiteral)
            AddHandler reasonDiv.DataBinding, AddressOf __DataBinding__control480
            Me.__PageInspector_SetTraceData(New Object() {reasonDiv, Nothing, 130073, 1349, False})
            Return reasonDiv
        End Function

        Public Sub __DataBinding__control480(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As GridItem
            Dim reasonDiv As HtmlGenericControl = DirectCast(sender, HtmlGenericControl)
            container = DirectCast(reasonDiv.BindingContainer, GridItem)
            reasonDiv.Visible = CBool(IIf(Session("ProvideAccessReason") = "True", "False", "True"))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control486() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                                ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 131764, 50, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control488() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(1, 1)
            AddHandler literal.DataBinding, AddressOf __DataBind__control488
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 132445, 35, False})
            Return literal
        End Function

        Public Sub __DataBind__control488(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As GridItem
            Dim literal As DataBoundLiteralControl = DirectCast(sender, DataBoundLiteralControl)
            container = DirectCast(literal.BindingContainer, GridItem)
            literal.SetDataBoundString(0, Convert.ToString(MaskPassword(CStr(Eval("Password"))), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control487() As LinkButton
            Dim button As New LinkButton()
            button.ApplyStyleSheetSkin(Me)
            button.ID = "MaskedPasswordButton2"
            button.CssClass = "wordwrap"
            button.ToolTip = "Click to Show or Hide Password"
            button.OnClientClick = "ProvideAccessReason(this.id, 'View'); return false;"
            DirectCast(button, IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
            Dim maskedLiteral As DataBoundLiteralControl = __BuildControl__control488()
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(maskedLiteral)
            AddHandler button.DataBinding, AddressOf __DataBinding__control487
            Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 131814, 683, False})
            Return button
        End Function

        Public Sub __DataBinding__control487(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As GridItem
            Dim button As LinkButton = DirectCast(sender, LinkButton)
            container = DirectCast(button.BindingContainer, GridItem)
            DirectCast(button, IAttributeAccessor).SetAttribute("hiddenValues", Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("Title").ToString()), "", MaskPassword(CStr(Eval("Password"))), GetPasswordStrengthText(Eval("PasswordStrength").ToString()), HttpUtility.HtmlEncode(Eval("UserName").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString())), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control489() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(3, 2)
            literal.SetStaticString(0, vbCrLf & "                                                <div class=""multiple2"" id=""")
            literal.SetStaticString(1, """ hiddenValues=""")
            literal.SetStaticString(2, """ title=""Copy password to clipboard"" onclick=""ProvideAccessReason(this.id, 'Copy'); return false;"">")
            AddHandler literal.DataBinding, AddressOf __DataBind__control489
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 132497, 374, False})
            Return literal
        End Function

        Public Sub __DataBind__control489(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As GridItem
            Dim literal As DataBoundLiteralControl = DirectCast(sender, DataBoundLiteralControl)
            container = DirectCast(literal.BindingContainer, GridItem)
            literal.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Eval("PasswordID")), System.Globalization.CultureInfo.CurrentCulture))
            literal.SetDataBoundString(1, Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "Password", HttpUtility.HtmlEncode(Eval("Title").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control485() As HtmlGenericControl
            Dim reasonDiv As New HtmlGenericControl("div")
            reasonDiv.TemplateControl = Me
            reasonDiv.ID = "ProvideAccessReasonTrueDiv"
            DirectCast(reasonDiv, IAttributeAccessor).SetAttribute("style", "width: 100%;")
            Dim leadingLiteral As LiteralControl = __BuildControl__control486()
            Dim button As LinkButton
            Dim copyLiteral As DataBoundLiteralControl
            Dim parser As IParserAccessor = reasonDiv
            parser.AddParsedSubObject(leadingLiteral)
            button = __BuildControl__control487()
            parser.AddParsedSubObject(button)
            copyLiteral = __BuildControl__control489()
            parser.AddParsedSubObject(copyLiteral)
            AddHandler reasonDiv.DataBinding, AddressOf __DataBinding__control485
            Me.__PageInspector_SetTraceData(New Object() {reasonDiv, Nothing, 131611, 1365, False})
            Return reasonDiv
        End Function

        Public Sub __DataBinding__control485(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As GridItem
            Dim reasonDiv As HtmlGenericControl = DirectCast(sender, HtmlGenericControl)
            container = DirectCast(reasonDiv.BindingContainer, GridItem)
            reasonDiv.Visible = CBool(IIf(Session("ProvideAccessReason") = "True", "True", "False"))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control491() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(2, 1)
            literal.SetStaticString(0, vbCrLf & "                                               ")
            literal.SetStaticString(1, vbCrLf & "                                                ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control491
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 133173, 192, False})
            Return literal
        End Function

        Public Sub __DataBind__control491(ByVal sender As Object, ByVal e As EventArgs)
            Dim container As GridItem
            Dim literal As DataBoundLiteralControl = DirectCast(sender, DataBoundLiteralControl)
            container = DirectCast(literal.BindingContainer, GridItem)
            literal.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "Password").ToString()) = "", "&nbsp;", MaskPassword(CStr(Eval("Password")))), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control492() As Image
            Dim maskImage As New Image()
            maskImage.ApplyStyleSheetSkin(Me)
            maskImage.ID = "MaskImage"
            maskImage.BorderWidth = New Unit(0.0, UnitType.Pixel)
            maskImage.ImageUrl = "/images/black-mask-16.png"
            DirectCast(maskImage, IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
            DirectCast(maskImage, IAttributeAccessor).SetAttribute("title", "This password is intentially masked and hidden from all users.")
            Me.__PageInspector_SetTraceData(New Object() {maskImage, Nothing, 133415, 213, False})
            Return maskImage
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control493() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                               ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 133628, 49, True})
            Return literal
        End Function
    End Class
End Namespace
