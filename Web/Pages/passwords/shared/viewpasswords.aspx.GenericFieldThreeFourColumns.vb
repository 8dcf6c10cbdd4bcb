Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control319() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(ControlChars.CrLf & "                                        ")
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85770, 42, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control314(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control315
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.WebControls.Image
        __ctrl2 = Me.__BuildControl__control316
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control317
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As System.Web.UI.WebControls.Image
        __ctrl4 = Me.__BuildControl__control318
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl0 As System.Web.UI.LiteralControl
        __ctrl0 = Me.__BuildControl__control319
        __parser.AddParsedSubObject(__ctrl0)
    End Sub

    '''<summary>
    '''GenericField3URL1 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control313() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As New Global.Telerik.Web.UI.GridTemplateColumn
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control314), Nothing)
        ctrl.DataField = "GenericField3"
        ctrl.UniqueName = "GenericField3URL1"
        ctrl.SortExpression = "GenericField3"
        ctrl.HeaderText = "Field 3"
        ctrl.DataType = GetType(System.String)
        ctrl.AutoPostBackOnFilter = true
        ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control322() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As New System.Web.UI.DataBoundLiteralControl(3, 2)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, ControlChars.CrLf & "                                            <a href=""javascript: MM_openBrWindow('")
        ctrl.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & ControlChars.CrLf & "                                                ")
        ctrl.SetStaticString(2, "</a>" & ControlChars.CrLf & "                                        ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control322
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86179, 495, False})
        Return ctrl
    End Function

    Public Sub __DataBind__control322(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ctrl As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        ctrl.SetDataBoundString(0, System.Convert.ToString(EncodeScriptUrlArgument(Me.Eval("GenericField3")), System.Globalization.CultureInfo.CurrentCulture))
        ctrl.SetDataBoundString(1, System.Convert.ToString(iif(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField3").ToString()) Is DBNull.Value Or System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField3").ToString() = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField3"))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''GenericField3URL2 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control321(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control322
        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    '''<summary>
    '''GenericField3URL2 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control320() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As New Global.Telerik.Web.UI.GridTemplateColumn
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control321), Nothing)
        ctrl.DataField = "GenericField3"
        ctrl.UniqueName = "GenericField3URL2"
        ctrl.SortExpression = "GenericField3"
        ctrl.HeaderText = "Field 3"
        ctrl.DataType = GetType(System.String)
        ctrl.AutoPostBackOnFilter = true
        Return ctrl
    End Function

    '''<summary>
    '''GenericField3Date control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control323() As Global.Telerik.Web.UI.GridDateTimeColumn
        Dim ctrl As New Global.Telerik.Web.UI.GridDateTimeColumn
        ctrl.DataField = "GenericField3"
        ctrl.UniqueName = "GenericField3Date"
        ctrl.SortExpression = "GenericField3"
        ctrl.HeaderText = "Field 3"
        ctrl.DataType = GetType(System.DateTime)
        ctrl.ConvertEmptyStringToNull = true
        ctrl.ItemStyle.Width = New Global.System.Web.UI.WebControls.Unit(140, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(140, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.FilterControlWidth = New Global.System.Web.UI.WebControls.Unit(110, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.AutoPostBackOnFilter = true
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control326() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As New System.Web.UI.DataBoundLiteralControl(2, 1)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, ControlChars.CrLf & "                                            ")
        ctrl.SetStaticString(1, ControlChars.CrLf & "                                        ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control326
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 87529, 219, False})
        Return ctrl
    End Function

    Public Sub __DataBind__control326(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ctrl As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        ctrl.SetDataBoundString(0, System.Convert.ToString(iif(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField4").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField4").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''GenericField4 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control325(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control326
        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    '''<summary>
    '''GenericField4 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control324() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As New Global.Telerik.Web.UI.GridTemplateColumn
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control325), Nothing)
        ctrl.DataField = "GenericField4"
        ctrl.UniqueName = "GenericField4"
        ctrl.SortExpression = "GenericField4"
        ctrl.HeaderText = "Field 4"
        ctrl.DataType = GetType(System.String)
        ctrl.AutoPostBackOnFilter = true
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control329() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(ControlChars.CrLf & "                                            ")
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 88162, 46, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control331() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As New System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control331
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 89003, 51, False})
        Return ctrl
    End Function

    Public Sub __DataBind__control331(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ctrl As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        ctrl.SetDataBoundString(0, System.Convert.ToString(MaskPassword(Me.Eval("GenericField4").ToString()), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''MaskedGenericField4Button control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control330() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As New Global.System.Web.UI.WebControls.LinkButton
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MaskedGenericField4Button"
        ctrl.CssClass = "wordwrap"
        ctrl.ToolTip = "Click to Show or Hide Password"
        ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control331
        CType(ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl)
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control330
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 88208, 863, False})
        Return ctrl
    End Function

    Public Sub __DataBinding__control330(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ctrl As System.Web.UI.WebControls.LinkButton = CType(sender, System.Web.UI.WebControls.LinkButton)
        Dim Container As Telerik.Web.UI.GridItem = CType(ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), "", MaskPassword(Me.Eval("GenericField4").ToString()), GetPasswordStrengthText2(Me.Eval("GenericField4").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString())), System.Globalization.CultureInfo.CurrentCulture))
        ctrl.Visible = CType(iif(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField4").ToString()) = "", "false", "true"), Boolean)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control332() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As New System.Web.UI.DataBoundLiteralControl(4, 3)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, ControlChars.CrLf & "                                            <div id=""d_clip_container"" style=""display: ")
        ctrl.SetStaticString(1, ";"">" & ControlChars.CrLf & "                                                <div class=""multiple"" id='")
        ctrl.SetStaticString(2, "' clipValue="""" commandargument=""")
        ctrl.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & ControlChars.CrLf & "                                            </div>" & ControlChars.CrLf & "                                        ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control332
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 89071, 650, False})
        Return ctrl
    End Function

    Public Sub __DataBind__control332(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ctrl As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        ctrl.SetDataBoundString(0, System.Convert.ToString(iif(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField4").ToString()) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
        ctrl.SetDataBoundString(1, System.Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", Me.Eval("GenericField4").ToString()), System.Globalization.CultureInfo.CurrentCulture))
        ctrl.SetDataBoundString(2, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField4Password", System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString()), Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''GenericField4Password control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control328(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control329
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.WebControls.LinkButton
        __ctrl2 = Me.__BuildControl__control330
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl0 As System.Web.UI.DataBoundLiteralControl
        __ctrl0 = Me.__BuildControl__control332
        __parser.AddParsedSubObject(__ctrl0)
    End Sub

    '''<summary>
    '''GenericField4Password control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control327() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As New Global.Telerik.Web.UI.GridTemplateColumn
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control328), Nothing)
        ctrl.DataField = "GenericField4"
        ctrl.UniqueName = "GenericField4Password"
        ctrl.SortExpression = "GenericField4"
        ctrl.HeaderText = "Field 4"
        ctrl.DataType = GetType(System.String)
        ctrl.AutoPostBackOnFilter = true
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control335() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As New System.Web.UI.DataBoundLiteralControl(3, 2)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, ControlChars.CrLf & "                                         <a href=""javascript: MM_openBrWindow('")
        ctrl.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        ctrl.SetStaticString(2, ";"">" & ControlChars.CrLf & "                                                ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control335
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 90297, 313, False})
        Return ctrl
    End Function

    Public Sub __DataBind__control335(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ctrl As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        ctrl.SetDataBoundString(0, System.Convert.ToString(EncodeScriptUrlArgument(Me.Eval("GenericField4")), System.Globalization.CultureInfo.CurrentCulture))
        ctrl.SetDataBoundString(1, System.Convert.ToString(iif(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField4").ToString()) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''LaunchURLImageGen4 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control336() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As New Global.System.Web.UI.WebControls.Image
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LaunchURLImageGen4"
        ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ImageUrl = "/images/black-internet-16.png"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control336
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 90663, 257, False})
        Return ctrl
    End Function

    Public Sub __DataBinding__control336(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ctrl As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
        Dim Container As Telerik.Web.UI.GridItem = CType(ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("title", System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField4").ToString()), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control337() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(ControlChars.CrLf & "                                         </a>" & ControlChars.CrLf & "                                        ")
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 90920, 89, True})
        Return ctrl
    End Function

    '''<summary>
    '''URLFillerGen4 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control338() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As New Global.System.Web.UI.WebControls.Image
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "URLFillerGen4"
        ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ImageUrl = "~/images/spacer.gif"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("title", "")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control338
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 91009, 248, False})
        Return ctrl
    End Function

    Public Sub __DataBinding__control338(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ctrl As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
        Dim Container As Telerik.Web.UI.GridItem = CType(ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        ctrl.Visible = CType(iif(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField4").ToString()) = "", "True", "False"), Boolean)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control339() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(ControlChars.CrLf & "                                        ")
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 91257, 42, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control334(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control335
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.WebControls.Image
        __ctrl2 = Me.__BuildControl__control336
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control337
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As System.Web.UI.WebControls.Image
        __ctrl4 = Me.__BuildControl__control338
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl0 As System.Web.UI.LiteralControl
        __ctrl0 = Me.__BuildControl__control339
        __parser.AddParsedSubObject(__ctrl0)
    End Sub

    '''<summary>
    '''GenericField4URL1 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control333() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As New Global.Telerik.Web.UI.GridTemplateColumn
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control334), Nothing)
        ctrl.DataField = "GenericField4"
        ctrl.UniqueName = "GenericField4URL1"
        ctrl.SortExpression = "GenericField4"
        ctrl.HeaderText = "Field 4"
        ctrl.DataType = GetType(System.String)
        ctrl.AutoPostBackOnFilter = true
        ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        Return ctrl
    End Function

End Class
End Namespace
