Option Strict On
Option Explicit On

Imports System.Web
Imports System.Web.Caching
Imports System.Web.SessionState
Imports System.Web.Security
Imports System.Web.Profile
Imports System.Web.UI

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    '''<summary>
    '''__DataBinding__control430 method. 
    '''</summary>
    Public Sub __DataBinding__control430(sender As Object, e As System.EventArgs)

        Dim cellItem As Telerik.Web.UI.GridItem = CType(CType(sender, System.Web.UI.WebControls.LinkButton).BindingContainer, Telerik.Web.UI.GridItem)
        CType(sender, System.Web.UI.WebControls.LinkButton).Attributes("hiddenValues") = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Me.Eval("PasswordID"), HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), "", MaskPassword(Me.Eval("GenericField9").ToString()), GetPasswordStrengthText2(Me.Eval("GenericField9").ToString()), HttpUtility.HtmlEncode(Me.Eval("UserName").ToString()), HttpUtility.HtmlEncode(Me.Eval("Description").ToString())), System.Globalization.CultureInfo.CurrentCulture)
        CType(sender, System.Web.UI.WebControls.LinkButton).Visible = CType(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(cellItem.DataItem, "GenericField9").ToString()) = "", "false", "true"), Boolean)

    End Sub

    '''<summary>
    '''__BuildControl__control432 method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control432() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(4, 3)
            __ctrl.TemplateControl = Me

            __ctrl.SetStaticString(0, vbCrLf & "                                            <div id=""d_clip_container"" style=""display: ")
            __ctrl.SetStaticString(1, ";"">" & vbCrLf & "                                                <div class=""multiple"" id='")
            __ctrl.SetStaticString(2, "' clipValue="""" commandargument=""")
            __ctrl.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & vbCrLf & "                                            </div>" & vbCrLf & "                                        ")
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf __DataBind__control432)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 116620, 650, False)

        Return __ctrl

    End Function

    Public Sub __DataBind__control432(sender As Object, e As System.EventArgs)

        Dim cellItem As Telerik.Web.UI.GridItem = CType(CType(sender, System.Web.UI.DataBoundLiteralControl).BindingContainer, Telerik.Web.UI.GridItem)
        CType(sender, System.Web.UI.DataBoundLiteralControl).SetDataBoundString(0, System.Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(cellItem.DataItem, "GenericField9").ToString()) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
        CType(sender, System.Web.UI.DataBoundLiteralControl).SetDataBoundString(1, System.Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", Me.Eval("GenericField9").ToString()), System.Globalization.CultureInfo.CurrentCulture))
        CType(sender, System.Web.UI.DataBoundLiteralControl).SetDataBoundString(2, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField9Password", HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), HttpUtility.HtmlEncode(Me.Eval("Description").ToString()), Me.Eval("PasswordID"), HttpUtility.HtmlEncode(Me.Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control428 method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control428(ByVal __ctrl As System.Web.UI.Control)

        Dim __ctrl1 As System.Web.UI.LiteralControl

        __ctrl1 = Me.__BuildControl__control429()
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.WebControls.LinkButton

        __ctrl2 = Me.__BuildControl__control430()
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.DataBoundLiteralControl

        __ctrl3 = Me.__BuildControl__control432()
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl3)

    End Sub

    '''<summary>
    '''__BuildControl__control427 method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control427() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control428, Nothing)
            __ctrl.DataField = "GenericField9"
            CType(__ctrl, Telerik.Web.UI.GridColumn).UniqueName = "GenericField9Password"
            CType(__ctrl, Telerik.Web.UI.GridColumn).SortExpression = "GenericField9"
            CType(__ctrl, Telerik.Web.UI.GridColumn).HeaderText = "Field 9"
            CType(__ctrl, Telerik.Web.UI.GridColumn).DataType = GetType(System.String)
            CType(__ctrl, Telerik.Web.UI.GridColumn).AutoPostBackOnFilter = true

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control435 method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control435() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(3, 2)
            __ctrl.TemplateControl = Me

            __ctrl.SetStaticString(0, vbCrLf & "                                         <a href=""javascript: MM_openBrWindow('")
            __ctrl.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
            __ctrl.SetStaticString(2, ";"">" & vbCrLf & "                                                ")
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf __DataBind__control435)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 117846, 313, False)

        Return __ctrl

    End Function

    Public Sub __DataBind__control435(sender As Object, e As System.EventArgs)

        Dim cellItem As Telerik.Web.UI.GridItem = CType(CType(sender, System.Web.UI.DataBoundLiteralControl).BindingContainer, Telerik.Web.UI.GridItem)
        CType(sender, System.Web.UI.DataBoundLiteralControl).SetDataBoundString(0, System.Convert.ToString(EncodeScriptUrlArgument(Me.Eval("GenericField9")), System.Globalization.CultureInfo.CurrentCulture))
        CType(sender, System.Web.UI.DataBoundLiteralControl).SetDataBoundString(1, System.Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(cellItem.DataItem, "GenericField9").ToString()) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control436 method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control436() As System.Web.UI.WebControls.Image

        Dim __ctrl As System.Web.UI.WebControls.Image

        __ctrl = New System.Web.UI.WebControls.Image()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "LaunchURLImageGen9"
            __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.ImageUrl = "/images/black-internet-16.png"
            __ctrl.Attributes("Style") = "vertical-align: text-top;"
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf __DataBinding__control436)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 118212, 257, False)

        Return __ctrl

    End Function

    Public Sub __DataBinding__control436(sender As Object, e As System.EventArgs)

        Dim cellItem As Telerik.Web.UI.GridItem = CType(CType(sender, System.Web.UI.WebControls.Image).BindingContainer, Telerik.Web.UI.GridItem)
        CType(sender, System.Web.UI.WebControls.Image).Attributes("title") = System.Convert.ToString(HttpUtility.HtmlEncode(DataBinder.Eval(cellItem.DataItem, "GenericField9").ToString()), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control437 method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control437() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl()
            __ctrl.TemplateControl = Me
            __ctrl.Text = vbCrLf & "                                         </a>" & vbCrLf & "                                        "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 118469, 89, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control438 method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control438() As System.Web.UI.WebControls.Image

        Dim __ctrl As System.Web.UI.WebControls.Image

        __ctrl = New System.Web.UI.WebControls.Image()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "URLFillerGen9"
            __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.ImageUrl = "~/images/spacer.gif"
            __ctrl.Attributes("title") = ""
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf __DataBinding__control438)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 118558, 248, False)

        Return __ctrl

    End Function

    Public Sub __DataBinding__control438(sender As Object, e As System.EventArgs)

        Dim cellItem As Telerik.Web.UI.GridItem = CType(CType(sender, System.Web.UI.WebControls.Image).BindingContainer, Telerik.Web.UI.GridItem)
        CType(sender, System.Web.UI.WebControls.Image).Visible = CType(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(cellItem.DataItem, "GenericField9").ToString()) = "", "True", "False"), Boolean)

    End Sub

    '''<summary>
    '''__BuildControl__control439 method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control439() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl()
            __ctrl.TemplateControl = Me
            __ctrl.Text = vbCrLf & "                                        "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 118806, 42, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control434 method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control434(ByVal __ctrl As System.Web.UI.Control)

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl

        __ctrl1 = Me.__BuildControl__control435()
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.WebControls.Image

        __ctrl2 = Me.__BuildControl__control436()
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.LiteralControl

        __ctrl3 = Me.__BuildControl__control437()
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As System.Web.UI.WebControls.Image

        __ctrl4 = Me.__BuildControl__control438()
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As System.Web.UI.LiteralControl

        __ctrl5 = Me.__BuildControl__control439()
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl5)

    End Sub

    '''<summary>
    '''__BuildControl__control433 method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control433() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control434, Nothing)
            __ctrl.DataField = "GenericField9"
            CType(__ctrl, Telerik.Web.UI.GridColumn).UniqueName = "GenericField9URL1"
            CType(__ctrl, Telerik.Web.UI.GridColumn).SortExpression = "GenericField9"
            CType(__ctrl, Telerik.Web.UI.GridColumn).HeaderText = "Field 9"
            CType(__ctrl, Telerik.Web.UI.GridColumn).DataType = GetType(System.String)
            CType(__ctrl, Telerik.Web.UI.GridColumn).AutoPostBackOnFilter = true
            CType(__ctrl, Telerik.Web.UI.GridColumn).HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
            CType(__ctrl, Telerik.Web.UI.GridColumn).ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control442 method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control442() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(3, 2)
            __ctrl.TemplateControl = Me

            __ctrl.SetStaticString(0, vbCrLf & "                                            <a href=""javascript: MM_openBrWindow('")
            __ctrl.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & vbCrLf & "                                                ")
            __ctrl.SetStaticString(2, "</a>" & vbCrLf & "                                        ")
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf __DataBind__control442)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 119215, 495, False)

        Return __ctrl

    End Function

    Public Sub __DataBind__control442(sender As Object, e As System.EventArgs)

        Dim cellItem As Telerik.Web.UI.GridItem = CType(CType(sender, System.Web.UI.DataBoundLiteralControl).BindingContainer, Telerik.Web.UI.GridItem)
        CType(sender, System.Web.UI.DataBoundLiteralControl).SetDataBoundString(0, System.Convert.ToString(EncodeScriptUrlArgument(Me.Eval("GenericField9")), System.Globalization.CultureInfo.CurrentCulture))
        CType(sender, System.Web.UI.DataBoundLiteralControl).SetDataBoundString(1, System.Convert.ToString(IIf((HttpUtility.HtmlEncode(DataBinder.Eval(cellItem.DataItem, "GenericField9").ToString()) Is DBNull.Value) Or DataBinder.Eval(cellItem.DataItem, "GenericField9").ToString() = "", "&nbsp;", HttpUtility.HtmlEncode(Me.Eval("GenericField9"))), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control441 method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control441(ByVal __ctrl As System.Web.UI.Control)

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl

        __ctrl1 = Me.__BuildControl__control442()
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control440 method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control440() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control441, Nothing)
            __ctrl.DataField = "GenericField9"
            CType(__ctrl, Telerik.Web.UI.GridColumn).UniqueName = "GenericField9URL2"
            CType(__ctrl, Telerik.Web.UI.GridColumn).SortExpression = "GenericField9"
            CType(__ctrl, Telerik.Web.UI.GridColumn).HeaderText = "Field 9"
            CType(__ctrl, Telerik.Web.UI.GridColumn).DataType = GetType(System.String)
            CType(__ctrl, Telerik.Web.UI.GridColumn).AutoPostBackOnFilter = true

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control443 method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control443() As Telerik.Web.UI.GridDateTimeColumn

        Dim __ctrl As Telerik.Web.UI.GridDateTimeColumn

        __ctrl = New Telerik.Web.UI.GridDateTimeColumn()
            CType(__ctrl, Telerik.Web.UI.GridBoundColumn).DataField = "GenericField9"
            CType(__ctrl, Telerik.Web.UI.GridColumn).UniqueName = "GenericField9Date"
            CType(__ctrl, Telerik.Web.UI.GridColumn).SortExpression = "GenericField9"
            CType(__ctrl, Telerik.Web.UI.GridColumn).HeaderText = "Field 9"
            CType(__ctrl, Telerik.Web.UI.GridColumn).DataType = GetType(System.DateTime)
            CType(__ctrl, Telerik.Web.UI.GridEditableColumn).ConvertEmptyStringToNull = true
            CType(__ctrl, Telerik.Web.UI.GridColumn).ItemStyle.Width = New System.Web.UI.WebControls.Unit(140.0R, System.Web.UI.WebControls.UnitType.Pixel)
            CType(__ctrl, Telerik.Web.UI.GridColumn).HeaderStyle.Width = New System.Web.UI.WebControls.Unit(140.0R, System.Web.UI.WebControls.UnitType.Pixel)
            CType(__ctrl, Telerik.Web.UI.GridColumn).FilterControlWidth = New System.Web.UI.WebControls.Unit(110.0R, System.Web.UI.WebControls.UnitType.Pixel)
            CType(__ctrl, Telerik.Web.UI.GridColumn).AutoPostBackOnFilter = true

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control446 method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control446() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)
            __ctrl.TemplateControl = Me

            __ctrl.SetStaticString(0, vbCrLf & "                                            ")
            __ctrl.SetStaticString(1, vbCrLf & "                                        ")
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf __DataBind__control446)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 120569, 221, False)

        Return __ctrl

    End Function

    Public Sub __DataBind__control446(sender As Object, e As System.EventArgs)

        Dim cellItem As Telerik.Web.UI.GridItem = CType(CType(sender, System.Web.UI.DataBoundLiteralControl).BindingContainer, Telerik.Web.UI.GridItem)
        CType(sender, System.Web.UI.DataBoundLiteralControl).SetDataBoundString(0, System.Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(cellItem.DataItem, "GenericField10").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Me.Eval("GenericField10").ToString())), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control445 method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control445(ByVal __ctrl As System.Web.UI.Control)

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl

        __ctrl1 = Me.__BuildControl__control446()
        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control444 method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control444() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Telerik.Web.UI.GridTemplateColumn()
            __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control445, Nothing)
            __ctrl.DataField = "GenericField10"
            CType(__ctrl, Telerik.Web.UI.GridColumn).UniqueName = "GenericField10"
            CType(__ctrl, Telerik.Web.UI.GridColumn).SortExpression = "GenericField10"
            CType(__ctrl, Telerik.Web.UI.GridColumn).HeaderText = "Field 10"
            CType(__ctrl, Telerik.Web.UI.GridColumn).DataType = GetType(System.String)
            CType(__ctrl, Telerik.Web.UI.GridColumn).AutoPostBackOnFilter = true

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control449 method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control449() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl()
            __ctrl.TemplateControl = Me
            __ctrl.Text = vbCrLf & "                                            "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 121208, 46, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control451 method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control451() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf __DataBind__control451)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 122053, 52, False)

        Return __ctrl

    End Function

    Public Sub __DataBind__control451(sender As Object, e As System.EventArgs)

        Dim cellItem As Telerik.Web.UI.GridItem = CType(CType(sender, System.Web.UI.DataBoundLiteralControl).BindingContainer, Telerik.Web.UI.GridItem)
        CType(sender, System.Web.UI.DataBoundLiteralControl).SetDataBoundString(0, System.Convert.ToString(MaskPassword(Me.Eval("GenericField10").ToString()), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control450 method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control450() As System.Web.UI.WebControls.LinkButton

        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        __ctrl = New System.Web.UI.WebControls.LinkButton()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "MaskedGenericField10Button"
            __ctrl.CssClass = "wordwrap"
            __ctrl.ToolTip = "Click to Show or Hide Password"
            __ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
            __ctrl.Attributes("Style") = "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right" & _
    ": 3px;"
            Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl

            __ctrl1 = Me.__BuildControl__control451()
            CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf __DataBinding__control450)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 121254, 868, False)

        Return __ctrl

    End Function

    Public Sub __DataBinding__control450(sender As Object, e As System.EventArgs)

        Dim cellItem As Telerik.Web.UI.GridItem = CType(CType(sender, System.Web.UI.WebControls.LinkButton).BindingContainer, Telerik.Web.UI.GridItem)
        CType(sender, System.Web.UI.WebControls.LinkButton).Attributes("hiddenValues") = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Me.Eval("PasswordID"), HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), "", MaskPassword(Me.Eval("GenericField10").ToString()), GetPasswordStrengthText2(Me.Eval("GenericField10").ToString()), HttpUtility.HtmlEncode(Me.Eval("UserName").ToString()), HttpUtility.HtmlEncode(Me.Eval("Description").ToString())), System.Globalization.CultureInfo.CurrentCulture)
        CType(sender, System.Web.UI.WebControls.LinkButton).Visible = CType(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(cellItem.DataItem, "GenericField10").ToString()) = "", "false", "true"), Boolean)

    End Sub

    '''<summary>
    '''__BuildControl__control452 method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control452() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(4, 3)
            __ctrl.TemplateControl = Me

            __ctrl.SetStaticString(0, vbCrLf & "                                            <div id=""d_clip_container"" style=""display: ")
            __ctrl.SetStaticString(1, ";"">" & vbCrLf & "                                                <div class=""multiple"" id='")
            __ctrl.SetStaticString(2, "' clipValue="""" commandargument=""")
            __ctrl.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & vbCrLf & "                                            </div>" & vbCrLf & "                                        ")
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf __DataBind__control452)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 122122, 653, False)

        Return __ctrl

    End Function

End Class
End Namespace
