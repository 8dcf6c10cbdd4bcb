Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control456() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        Dim control As Global.Telerik.Web.UI.GridTemplateColumn
        control = New Global.Telerik.Web.UI.GridTemplateColumn
        control.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control457), Nothing)
        control.DataField = "AccountType"
        control.UniqueName = "AccountType"
        control.SortExpression = "AccountType"
        control.HeaderText = "Account Type"
        control.DataType = GetType(String)
        control.AutoPostBackOnFilter = True
        control.AllowFiltering = False
        control.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left
        control.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left
        control.Visible = False
        ctrl = control
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control462() As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl
        Dim control As Global.System.Web.UI.DataBoundLiteralControl
        control = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)
        control.TemplateControl = Me
        control.SetStaticString(0, vbCrLf & "                                                                        <a href=""javascript: MM_openBrWindow('")
        control.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        control.SetStaticString(2, ";"">" & vbCrLf & "                                                                            ")
        AddHandler control.DataBinding, AddressOf Me.__DataBind__control462
        Me.__PageInspector_SetTraceData(New Object() {control,  _
                    Nothing,  _
                    126497,  _
                    324,  _
                    False})
        ctrl = control
        Return ctrl
    End Function

    Public Sub __DataBind__control462(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim control As Global.System.Web.UI.DataBoundLiteralControl
        control = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Dim container As Telerik.Web.UI.GridItem
        container = CType(control.BindingContainer, Telerik.Web.UI.GridItem)
        control.SetDataBoundString(0, Global.System.Convert.ToString(EncodeLaunchUrl(Me.Eval("URL")), Global.System.Globalization.CultureInfo.CurrentCulture))
        control.SetDataBoundString(1, Global.System.Convert.ToString(IIf((Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(container.DataItem, "URL").ToString) = ""), "none", "block"), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control463() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image
        Dim control As Global.System.Web.UI.WebControls.Image
        control = New Global.System.Web.UI.WebControls.Image
        control.TemplateControl = Me
        control.ApplyStyleSheetSkin(Me)
        control.ID = "LaunchURLImage"
        control.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        control.ImageUrl = "/images/black-internet-16.png"
        control.Attributes("Style") = "vertical-align: text-top;"
        AddHandler control.DataBinding, AddressOf Me.__DataBinding__control463
        Me.__PageInspector_SetTraceData(New Object() {control,  _
                    Nothing,  _
                    126902,  _
                    243,  _
                    False})
        ctrl = control
        Return ctrl
    End Function

    Public Sub __DataBinding__control463(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim control As Global.System.Web.UI.WebControls.Image
        control = CType(sender, Global.System.Web.UI.WebControls.Image)
        Dim container As Telerik.Web.UI.GridItem
        container = CType(control.BindingContainer, Telerik.Web.UI.GridItem)
        control.Attributes("title") = Global.System.Convert.ToString(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(container.DataItem, "URL").ToString), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control464() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        Dim control As Global.System.Web.UI.LiteralControl
        control = New Global.System.Web.UI.LiteralControl
        control.TemplateControl = Me
        control.Text = vbCrLf & "                                                                        </a>" & vbCrLf & "                                                                        "
        Me.__PageInspector_SetTraceData(New Object() {control,  _
                    Nothing,  _
                    127145,  _
                    152,  _
                    True})
        ctrl = control
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control465() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image
        Dim control As Global.System.Web.UI.WebControls.Image
        control = New Global.System.Web.UI.WebControls.Image
        control.TemplateControl = Me
        control.ApplyStyleSheetSkin(Me)
        control.ID = "URLFiller"
        control.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        control.ImageUrl = "~/images/spacer.gif"
        control.Attributes("title") = ""
        AddHandler control.DataBinding, AddressOf Me.__DataBinding__control465
        Me.__PageInspector_SetTraceData(New Object() {control,  _
                    Nothing,  _
                    127297,  _
                    235,  _
                    False})
        ctrl = control
        Return ctrl
    End Function

    Public Sub __DataBinding__control465(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim control As Global.System.Web.UI.WebControls.Image
        control = CType(sender, Global.System.Web.UI.WebControls.Image)
        Dim container As Telerik.Web.UI.GridItem
        container = CType(control.BindingContainer, Telerik.Web.UI.GridItem)
        control.Visible = CBool(IIf((Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(container.DataItem, "URL").ToString) = ""), "True", "False"))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control466() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        Dim control As Global.System.Web.UI.LiteralControl
        control = New Global.System.Web.UI.LiteralControl
        control.TemplateControl = Me
        control.Text = vbCrLf & "                                                                    "
        Me.__PageInspector_SetTraceData(New Object() {control,  _
                    Nothing,  _
                    127532,  _
                    70,  _
                    True})
        ctrl = control
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control461(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim paccessor As Global.System.Web.UI.IParserAccessor
        paccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control462
        paccessor.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.WebControls.Image
        __ctrl2 = Me.__BuildControl__control463
        paccessor.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control464
        paccessor.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As Global.System.Web.UI.WebControls.Image
        __ctrl4 = Me.__BuildControl__control465
        paccessor.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control466
        paccessor.AddParsedSubObject(__ctrl5)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control460() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        Dim control As Global.Telerik.Web.UI.GridTemplateColumn
        control = New Global.Telerik.Web.UI.GridTemplateColumn
        control.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control461), Nothing)
        control.UniqueName = "URLColumn"
        control.DataField = "URL"
        control.SortExpression = "URL"
        control.HeaderText = "URL"
        control.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        control.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        control.AutoPostBackOnFilter = True
        control.Visible = False
        ctrl = control
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control469() As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl
        Dim control As Global.System.Web.UI.DataBoundLiteralControl
        control = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)
        control.TemplateControl = Me
        control.SetStaticString(0, vbCrLf & "                                                                        <a href=""javascript: MM_openBrWindow('")
        control.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & vbCrLf & "                                                                            ")
        control.SetStaticString(2, "</a>" & vbCrLf & "                                                                    ")
        AddHandler control.DataBinding, AddressOf Me.__DataBind__control469
        Me.__PageInspector_SetTraceData(New Object() {control,  _
                    Nothing,  _
                    128082,  _
                    535,  _
                    False})
        ctrl = control
        Return ctrl
    End Function

    Public Sub __DataBind__control469(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim control As Global.System.Web.UI.DataBoundLiteralControl
        control = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Dim container As Telerik.Web.UI.GridItem
        container = CType(control.BindingContainer, Telerik.Web.UI.GridItem)
        control.SetDataBoundString(0, Global.System.Convert.ToString(EncodeLaunchUrl(Me.Eval("URL")), Global.System.Globalization.CultureInfo.CurrentCulture))
        control.SetDataBoundString(1, Global.System.Convert.ToString(IIf(((Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(container.DataItem, "URL").ToString) Is Global.System.DBNull.Value)  _
                            Or (Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(container.DataItem, "URL").ToString) = "")), "&nbsp;", Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("URL"))), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control468(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim paccessor As Global.System.Web.UI.IParserAccessor
        paccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control469
        paccessor.AddParsedSubObject(__ctrl1)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control467() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        Dim control As Global.Telerik.Web.UI.GridTemplateColumn
        control = New Global.Telerik.Web.UI.GridTemplateColumn
        control.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control468), Nothing)
        control.UniqueName = "URLColumn2"
        control.DataField = "URL"
        control.SortExpression = "URL"
        control.HeaderText = "URL"
        control.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left
        control.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left
        control.AutoPostBackOnFilter = True
        control.Visible = False
        ctrl = control
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control472() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        Dim control As Global.System.Web.UI.LiteralControl
        control = New Global.System.Web.UI.LiteralControl
        control.TemplateControl = Me
        control.Text = vbCrLf & "                                                                        "
        Me.__PageInspector_SetTraceData(New Object() {control,  _
                    Nothing,  _
                    129075,  _
                    74,  _
                    True})
        ctrl = control
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control474() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        Dim control As Global.System.Web.UI.LiteralControl
        control = New Global.System.Web.UI.LiteralControl
        control.Text = vbCrLf & "                                                                            <div style=""width: 100%;"">" & vbCrLf & "                                                                                "
        Me.__PageInspector_SetTraceData(New Object() {control,  _
                    Nothing,  _
                    129289,  _
                    186,  _
                    True})
        ctrl = control
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control476() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        Dim control As Global.System.Web.UI.LiteralControl
        control = New Global.System.Web.UI.LiteralControl
        control.Text = vbCrLf & "                                                                                    "
        Me.__PageInspector_SetTraceData(New Object() {control,  _
                    Nothing,  _
                    129627,  _
                    86,  _
                    True})
        ctrl = control
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control478() As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl
        Dim control As Global.System.Web.UI.DataBoundLiteralControl
        control = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler control.DataBinding, AddressOf Me.__DataBind__control478
        Me.__PageInspector_SetTraceData(New Object() {control,  _
                    Nothing,  _
                    130438,  _
                    35,  _
                    False})
        ctrl = control
        Return ctrl
    End Function

    Public Sub __DataBind__control478(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim control As Global.System.Web.UI.DataBoundLiteralControl
        control = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Dim container As Telerik.Web.UI.GridItem
        container = CType(control.BindingContainer, Telerik.Web.UI.GridItem)
        control.SetDataBoundString(0, Global.System.Convert.ToString(MaskPassword(CType(Me.Eval("Password"), String)), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control477() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton
        Dim control As Global.System.Web.UI.WebControls.LinkButton
        control = New Global.System.Web.UI.WebControls.LinkButton
        control.ApplyStyleSheetSkin(Me)
        control.ID = "MaskedPasswordButton"
        control.CssClass = "wordwrap"
        control.ToolTip = "Click to Show or Hide Password"
        control.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        control.Attributes("Style") = "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-" & _
            "right: 3px;"
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = Me.__BuildControl__control478
        Dim paccessor As Global.System.Web.UI.IParserAccessor = CType(control, Global.System.Web.UI.IParserAccessor)
        paccessor.AddParsedSubObject(__ctrl)
        AddHandler control.DataBinding, AddressOf Me.__DataBinding__control477
        Me.__PageInspector_SetTraceData(New Object() {control,  _
                    Nothing,  _
                    129713,  _
                    777,  _
                    False})
        ctrl = control
        Return ctrl
    End Function

    Public Sub __DataBinding__control477(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim control As Global.System.Web.UI.WebControls.LinkButton
        control = CType(sender, Global.System.Web.UI.WebControls.LinkButton)
        Dim container As Telerik.Web.UI.GridItem
        container = CType(control.BindingContainer, Telerik.Web.UI.GridItem)
        control.Attributes("hiddenValues") = Global.System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}¿{7}¿{8}", Me.Eval("PasswordID"), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("Title")), "", MaskPassword(Me.Eval("Password").ToString), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordList").ToString), Me.Eval("PasswordListID"), GetPasswordStrengthText2(Me.Eval("Password").ToString), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString)), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control479() As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl
        Dim control As Global.System.Web.UI.DataBoundLiteralControl
        control = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)
        control.SetStaticString(0, vbCrLf & "                                                                                    <div class=""multiple"" id=""")
        control.SetStaticString(1, """ clipValue="""" commandargument=""")
        control.SetStaticString(2, """ title=""Copy password to clipboard"">")
        AddHandler control.DataBinding, AddressOf Me.__DataBind__control479
        Me.__PageInspector_SetTraceData(New Object() {control,  _
                    Nothing,  _
                    130490,  _
                    532,  _
                    False})
        ctrl = control
        Return ctrl
    End Function

    Public Sub __DataBind__control479(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim control As Global.System.Web.UI.DataBoundLiteralControl
        control = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Dim container As Telerik.Web.UI.GridItem
        container = CType(control.BindingContainer, Telerik.Web.UI.GridItem)
        control.SetDataBoundString(0, Global.System.Convert.ToString(Passwordstate.Crypto.XOREncryption("XOR_KEY_PLACEHOLDER", CType(Me.Eval("Password"), String)), Global.System.Globalization.CultureInfo.CurrentCulture))
        control.SetDataBoundString(1, Global.System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", "Password", Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString), Me.Eval("PasswordID"), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordList").ToString), Me.Eval("PasswordListID"), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString)), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control475() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim control As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        control = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        control.ID = "ProvideAccessReasonFalseDiv"
        control.Attributes("style") = "width: 100%;"
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = Me.__BuildControl__control476
        Dim paccessor As Global.System.Web.UI.IParserAccessor = CType(control, Global.System.Web.UI.IParserAccessor)
        paccessor.AddParsedSubObject(__ctrl)
        Dim __ctrl1 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl1 = Me.__BuildControl__control477
        paccessor.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl2 = Me.__BuildControl__control479
        paccessor.AddParsedSubObject(__ctrl2)
        AddHandler control.DataBinding, AddressOf Me.__DataBinding__control475
        Me.__PageInspector_SetTraceData(New Object() {control,  _
                    Nothing,  _
                    129475,  _
                    1590,  _
                    False})
        ctrl = control
        Return ctrl
    End Function

    Public Sub __DataBinding__control475(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim control As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        control = CType(sender, Global.System.Web.UI.HtmlControls.HtmlGenericControl)
        Dim container As Telerik.Web.UI.GridItem
        container = CType(control.BindingContainer, Telerik.Web.UI.GridItem)
        control.Visible = CBool(IIf((Me.Eval("ProvideAccessReason") = "True"), "False", "True"))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control480() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        Dim control As Global.System.Web.UI.LiteralControl
        control = New Global.System.Web.UI.LiteralControl
        control.Text = vbCrLf & "                                                                                </div>" & vbCrLf & "                                                                                "
        Me.__PageInspector_SetTraceData(New Object() {control,  _
                    Nothing,  _
                    131065,  _
                    170,  _
                    True})
        ctrl = control
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control482() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        Dim control As Global.System.Web.UI.LiteralControl
        control = New Global.System.Web.UI.LiteralControl
        control.Text = vbCrLf & "                                                                                    "
        Me.__PageInspector_SetTraceData(New Object() {control,  _
                    Nothing,  _
                    131386,  _
                    86,  _
                    True})
        ctrl = control
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control484() As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl
        Dim control As Global.System.Web.UI.DataBoundLiteralControl
        control = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler control.DataBinding, AddressOf Me.__DataBind__control484
        Me.__PageInspector_SetTraceData(New Object() {control,  _
                    Nothing,  _
                    132159,  _
                    35,  _
                    False})
        ctrl = control
        Return ctrl
    End Function

    Public Sub __DataBind__control484(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim control As Global.System.Web.UI.DataBoundLiteralControl
        control = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Dim container As Telerik.Web.UI.GridItem
        container = CType(control.BindingContainer, Telerik.Web.UI.GridItem)
        control.SetDataBoundString(0, Global.System.Convert.ToString(MaskPassword(CType(Me.Eval("Password"), String)), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control483() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton
        Dim control As Global.System.Web.UI.WebControls.LinkButton
        control = New Global.System.Web.UI.WebControls.LinkButton
        control.ApplyStyleSheetSkin(Me)
        control.ID = "MaskedPasswordButton2"
        control.CssClass = "wordwrap"
        control.ToolTip = "Click to Show or Hide Password"
        control.OnClientClick = "ProvideAccessReason(this.id, 'View'); return false;"
        control.Attributes("Style") = "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-" & _
            "right: 3px;"
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = Me.__BuildControl__control484
        Dim paccessor As Global.System.Web.UI.IParserAccessor = CType(control, Global.System.Web.UI.IParserAccessor)
        paccessor.AddParsedSubObject(__ctrl)
        AddHandler control.DataBinding, AddressOf Me.__DataBinding__control483
        Me.__PageInspector_SetTraceData(New Object() {control,  _
                    Nothing,  _
                    131472,  _
                    739,  _
                    False})
        ctrl = control
        Return ctrl
    End Function

    Public Sub __DataBinding__control483(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim control As Global.System.Web.UI.WebControls.LinkButton
        control = CType(sender, Global.System.Web.UI.WebControls.LinkButton)
        Dim container As Telerik.Web.UI.GridItem
        container = CType(control.BindingContainer, Telerik.Web.UI.GridItem)
        control.Attributes("hiddenValues") = Global.System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}¿{7}", Me.Eval("PasswordID"), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString), "", MaskPassword(CType(Me.Eval("Password"), String)), GetPasswordStrengthText2(Me.Eval("Password").ToString), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordListID").ToString)), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control485() As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl
        Dim control As Global.System.Web.UI.DataBoundLiteralControl
        control = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)
        control.SetStaticString(0, vbCrLf & "                                                                                    <div class=""multiple2"" id=""")
        control.SetStaticString(1, """ hiddenvalues=""")
        control.SetStaticString(2, """ title=""Copy password to clipboard"" onclick=""ProvideAccessReason(this.id, 'Copy'); return false;"">")
        AddHandler control.DataBinding, AddressOf Me.__DataBind__control485
        Me.__PageInspector_SetTraceData(New Object() {control,  _
                    Nothing,  _
                    132211,  _
                    473,  _
                    False})
        ctrl = control
        Return ctrl
    End Function

End Class
End Namespace
