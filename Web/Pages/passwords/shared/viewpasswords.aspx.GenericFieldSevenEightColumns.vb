Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    '''<summary>
    '''__BuildControl__control386 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control386() As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl = New Global.System.Web.UI.DataBoundLiteralControl(2,1)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        ctrl.SetStaticString(1, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control386
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 104032, 219, false)
        Return ctrl
    End Function

    Public Sub __DataBind__control386(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim TemplateControl As System.Web.UI.DataBoundLiteralControl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(TemplateControl.BindingContainer,Telerik.Web.UI.GridItem)
        TemplateControl.SetDataBoundString(0, System.Convert.ToString(Microsoft.VisualBasic.IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem,"GenericField7").ToString)="", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Eval("GenericField7").ToString)), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control385 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control385(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.__BuildControl__control386)
    End Sub

    '''<summary>
    '''__BuildControl__control384 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control384() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn = New Global.Telerik.Web.UI.GridTemplateColumn()
        ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control385),Nothing)
        ctrl.DataField = "GenericField7"
        ctrl.UniqueName = "GenericField7"
        ctrl.SortExpression = "GenericField7"
        ctrl.HeaderText = "Field 7"
        ctrl.DataType = GetType(String)
        ctrl.AutoPostBackOnFilter = true
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control389 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control389() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl()
        ctrl.TemplateControl = Me
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 104665, 46, true)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control391 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control391() As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl = New Global.System.Web.UI.DataBoundLiteralControl(1,1)
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control391
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 105506, 51, false)
        Return ctrl
    End Function

    Public Sub __DataBind__control391(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim TemplateControl As System.Web.UI.DataBoundLiteralControl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(TemplateControl.BindingContainer,Telerik.Web.UI.GridItem)
        TemplateControl.SetDataBoundString(0, System.Convert.ToString(MaskPassword(Eval("GenericField7").ToString), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control390 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control390() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton = New Global.System.Web.UI.WebControls.LinkButton()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MaskedGenericField7Button"
        ctrl.CssClass = "wordwrap"
        ctrl.ToolTip = "Click to Show or Hide Password"
        ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        ctrl.Attributes("Style") = "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;"
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = Me.__BuildControl__control391()
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(ctrl,Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl)
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control390
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 104711, 863, false)
        Return ctrl
    End Function

    Public Sub __DataBinding__control390(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.WebControls.LinkButton = CType(sender,System.Web.UI.WebControls.LinkButton)
        Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.Attributes("hiddenValues") = System.Convert.ToString(System.String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Eval("Title").ToString), "", MaskPassword(Eval("GenericField7").ToString), GetPasswordStrengthText2(Eval("GenericField7").ToString), System.Web.HttpUtility.HtmlEncode(Eval("UserName").ToString), System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString)), System.Globalization.CultureInfo.CurrentCulture)
        target.Visible = Microsoft.VisualBasic.IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem,"GenericField7").ToString)="", "false", "true")
    End Sub

    '''<summary>
    '''__BuildControl__control392 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control392() As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl = New Global.System.Web.UI.DataBoundLiteralControl(4,3)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <div id=""d_clip_container"" style=""display: ")
        ctrl.SetStaticString(1, ";"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <div class=""multiple"" id='")
        ctrl.SetStaticString(2, "' clipValue="""" commandargument=""")
        ctrl.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control392
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 105574, 650, false)
        Return ctrl
    End Function

    Public Sub __DataBind__control392(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim TemplateControl As System.Web.UI.DataBoundLiteralControl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(TemplateControl.BindingContainer,Telerik.Web.UI.GridItem)
        TemplateControl.SetDataBoundString(0, System.Convert.ToString(Microsoft.VisualBasic.IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem,"GenericField7").ToString)="", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
        TemplateControl.SetDataBoundString(1, System.Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", Eval("GenericField7").ToString), System.Globalization.CultureInfo.CurrentCulture))
        TemplateControl.SetDataBoundString(2, System.Convert.ToString(System.String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField7Password", System.Web.HttpUtility.HtmlEncode(Eval("Title").ToString), System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString), Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Eval("UserName").ToString)), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control388 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control388(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control389()
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl2 = Me.__BuildControl__control390()
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl3 = Me.__BuildControl__control392()
        __parser.AddParsedSubObject(__ctrl3)
    End Sub

    '''<summary>
    '''__BuildControl__control387 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control387() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn = New Global.Telerik.Web.UI.GridTemplateColumn()
        ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control388),Nothing)
        ctrl.DataField = "GenericField7"
        ctrl.UniqueName = "GenericField7Password"
        ctrl.SortExpression = "GenericField7"
        ctrl.HeaderText = "Field 7"
        ctrl.DataType = GetType(String)
        ctrl.AutoPostBackOnFilter = true
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control395 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control395() As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl = New Global.System.Web.UI.DataBoundLiteralControl(3,2)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                         <a href=""javascript: MM_openBrWindow('")
        ctrl.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        ctrl.SetStaticString(2, ";"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control395
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 106800, 313, false)
        Return ctrl
    End Function

    Public Sub __DataBind__control395(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim TemplateControl As System.Web.UI.DataBoundLiteralControl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(TemplateControl.BindingContainer,Telerik.Web.UI.GridItem)
        TemplateControl.SetDataBoundString(0, System.Convert.ToString(EncodeScriptUrlArgument(Eval("GenericField7")), System.Globalization.CultureInfo.CurrentCulture))
        TemplateControl.SetDataBoundString(1, System.Convert.ToString(Microsoft.VisualBasic.IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem,"GenericField7").ToString)="", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control396 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control396() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LaunchURLImageGen7"
        ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ImageUrl = "/images/black-internet-16.png"
        ctrl.Attributes("Style") = "vertical-align: text-top;"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control396
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 107166, 257, false)
        Return ctrl
    End Function

    Public Sub __DataBinding__control396(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.WebControls.Image = CType(sender,System.Web.UI.WebControls.Image)
        Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.Attributes("title") = System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem,"GenericField7").ToString), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control397 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control397() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl()
        ctrl.TemplateControl = Me
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                         </a>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 107423, 89, true)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control398 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control398() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "URLFillerGen7"
        ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ImageUrl = "~/images/spacer.gif"
        ctrl.Attributes("title") = ""
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control398
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 107512, 248, false)
        Return ctrl
    End Function

    Public Sub __DataBinding__control398(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.WebControls.Image = CType(sender,System.Web.UI.WebControls.Image)
        Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.Visible = Microsoft.VisualBasic.IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem,"GenericField7").ToString)="", "True", "False")
    End Sub

    '''<summary>
    '''__BuildControl__control399 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control399() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl()
        ctrl.TemplateControl = Me
        ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 107760, 42, true)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control394 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control394(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control395()
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.Image
        __ctrl2 = Me.__BuildControl__control396()
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control397()
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.WebControls.Image
        __ctrl4 = Me.__BuildControl__control398()
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control399()
        __parser.AddParsedSubObject(__ctrl5)
    End Sub

    '''<summary>
    '''__BuildControl__control393 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control393() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn = New Global.Telerik.Web.UI.GridTemplateColumn()
        ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control394),Nothing)
        ctrl.DataField = "GenericField7"
        ctrl.UniqueName = "GenericField7URL1"
        ctrl.SortExpression = "GenericField7"
        ctrl.HeaderText = "Field 7"
        ctrl.DataType = GetType(String)
        ctrl.AutoPostBackOnFilter = true
        ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control402 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control402() As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl = New Global.System.Web.UI.DataBoundLiteralControl(3,2)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <a href=""javascript: MM_openBrWindow('")
        ctrl.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")
        ctrl.SetStaticString(2, "</a>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control402
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 108169, 495, false)
        Return ctrl
    End Function

    Public Sub __DataBind__control402(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim TemplateControl As System.Web.UI.DataBoundLiteralControl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(TemplateControl.BindingContainer,Telerik.Web.UI.GridItem)
        TemplateControl.SetDataBoundString(0, System.Convert.ToString(EncodeScriptUrlArgument(Eval("GenericField7")), System.Globalization.CultureInfo.CurrentCulture))
        TemplateControl.SetDataBoundString(1, System.Convert.ToString(Microsoft.VisualBasic.IIf((System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem,"GenericField7").ToString) Is System.DBNull.Value) Or (System.Web.UI.DataBinder.Eval(Container.DataItem,"GenericField7").ToString = ""), "&nbsp;", System.Web.HttpUtility.HtmlEncode(Eval("GenericField7"))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control401 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control401(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.__BuildControl__control402)
    End Sub

    '''<summary>
    '''__BuildControl__control400 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control400() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn = New Global.Telerik.Web.UI.GridTemplateColumn()
        ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control401),Nothing)
        ctrl.DataField = "GenericField7"
        ctrl.UniqueName = "GenericField7URL2"
        ctrl.SortExpression = "GenericField7"
        ctrl.HeaderText = "Field 7"
        ctrl.DataType = GetType(String)
        ctrl.AutoPostBackOnFilter = true
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control403 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control403() As Global.Telerik.Web.UI.GridDateTimeColumn
        Dim ctrl As Global.Telerik.Web.UI.GridDateTimeColumn = New Global.Telerik.Web.UI.GridDateTimeColumn()
        ctrl.DataField = "GenericField7"
        ctrl.UniqueName = "GenericField7Date"
        ctrl.SortExpression = "GenericField7"
        ctrl.HeaderText = "Field 7"
        ctrl.DataType = GetType(Date)
        ctrl.ConvertEmptyStringToNull = true
        ctrl.ItemStyle.Width = New Global.System.Web.UI.WebControls.Unit(140, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(140, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.FilterControlWidth = New Global.System.Web.UI.WebControls.Unit(110, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.AutoPostBackOnFilter = true
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control406 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control406() As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl = New Global.System.Web.UI.DataBoundLiteralControl(2,1)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        ctrl.SetStaticString(1, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control406
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 109519, 219, false)
        Return ctrl
    End Function

    Public Sub __DataBind__control406(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim TemplateControl As System.Web.UI.DataBoundLiteralControl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(TemplateControl.BindingContainer,Telerik.Web.UI.GridItem)
        TemplateControl.SetDataBoundString(0, System.Convert.ToString(Microsoft.VisualBasic.IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem,"GenericField8").ToString)="", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Eval("GenericField8").ToString)), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control405 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control405(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(Me.__BuildControl__control406)
    End Sub

    '''<summary>
    '''__BuildControl__control404 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control404() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn = New Global.Telerik.Web.UI.GridTemplateColumn()
        ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control405),Nothing)
        ctrl.DataField = "GenericField8"
        ctrl.UniqueName = "GenericField8"
        ctrl.SortExpression = "GenericField8"
        ctrl.HeaderText = "Field 8"
        ctrl.DataType = GetType(String)
        ctrl.AutoPostBackOnFilter = true
        Return ctrl
    End Function

End Class
End Namespace
