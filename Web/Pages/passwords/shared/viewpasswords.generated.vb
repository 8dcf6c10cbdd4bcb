Option Strict Off

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

' The members of the generated page class that none of its fragments holds: the head script block (its text was in the
' lost string resource, now the blank placeholder), the columns of generic fields 4 and 5 that fell between the
' fragments (written after the pattern of fields 3, 4 and 6), and the hidden helpers at the end of outerPageContainer.
Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx

    Private Sub __RenderRadCodeBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        Me.WriteUTF8ResourceString(__w, 789, 26209, True)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control344() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As New Global.Telerik.Web.UI.GridTemplateColumn
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control345), Nothing)
        ctrl.DataField = "GenericField5"
        ctrl.UniqueName = "GenericField5"
        ctrl.SortExpression = "GenericField5"
        ctrl.HeaderText = "Field 5"
        ctrl.DataType = GetType(System.String)
        ctrl.AutoPostBackOnFilter = true
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control345(ByVal __ctrl As System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control346
        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control346() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As New System.Web.UI.DataBoundLiteralControl(2, 1)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, ControlChars.CrLf & "                                            ")
        ctrl.SetStaticString(1, ControlChars.CrLf & "                                        ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control346
        Return ctrl
    End Function

    Public Sub __DataBind__control346(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ctrl As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        ctrl.SetDataBoundString(0, System.Convert.ToString(iif(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField5").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField5").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control347() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As New Global.Telerik.Web.UI.GridTemplateColumn
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control348), Nothing)
        ctrl.DataField = "GenericField5"
        ctrl.UniqueName = "GenericField5Password"
        ctrl.SortExpression = "GenericField5"
        ctrl.HeaderText = "Field 5"
        ctrl.DataType = GetType(System.String)
        ctrl.AutoPostBackOnFilter = true
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control348(ByVal __ctrl As System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control349
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.WebControls.LinkButton
        __ctrl2 = Me.__BuildControl__control350
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl0 As System.Web.UI.DataBoundLiteralControl
        __ctrl0 = Me.__BuildControl__control352
        __parser.AddParsedSubObject(__ctrl0)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control349() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(ControlChars.CrLf & "                                            ")
        ctrl.TemplateControl = Me
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control350() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As New Global.System.Web.UI.WebControls.LinkButton
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MaskedGenericField5Button"
        ctrl.CssClass = "wordwrap"
        ctrl.ToolTip = "Click to Show or Hide Password"
        ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control351
        CType(ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl)
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control350
        Return ctrl
    End Function

    Public Sub __DataBinding__control350(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ctrl As System.Web.UI.WebControls.LinkButton = CType(sender, System.Web.UI.WebControls.LinkButton)
        Dim Container As Telerik.Web.UI.GridItem = CType(ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), "", MaskPassword(Me.Eval("GenericField5").ToString()), GetPasswordStrengthText2(Me.Eval("GenericField5").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString())), System.Globalization.CultureInfo.CurrentCulture))
        ctrl.Visible = CType(iif(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField5").ToString()) = "", "false", "true"), Boolean)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control351() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As New System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control351
        Return ctrl
    End Function

    Public Sub __DataBind__control351(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ctrl As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        ctrl.SetDataBoundString(0, System.Convert.ToString(MaskPassword(Me.Eval("GenericField5").ToString()), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control352() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As New System.Web.UI.DataBoundLiteralControl(4, 3)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, ControlChars.CrLf & "                                            <div id=""d_clip_container"" style=""display: ")
        ctrl.SetStaticString(1, ";"">" & ControlChars.CrLf & "                                                <div class=""multiple"" id='")
        ctrl.SetStaticString(2, "' clipValue="""" commandargument=""")
        ctrl.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & ControlChars.CrLf & "                                            </div>" & ControlChars.CrLf & "                                        ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control352
        Return ctrl
    End Function

    Public Sub __DataBind__control352(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ctrl As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        ctrl.SetDataBoundString(0, System.Convert.ToString(iif(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField5").ToString()) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
        ctrl.SetDataBoundString(1, System.Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", Me.Eval("GenericField5").ToString()), System.Globalization.CultureInfo.CurrentCulture))
        ctrl.SetDataBoundString(2, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField5Password", System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString()), Me.Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control353() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As New Global.Telerik.Web.UI.GridTemplateColumn
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control354), Nothing)
        ctrl.DataField = "GenericField5"
        ctrl.UniqueName = "GenericField5URL1"
        ctrl.SortExpression = "GenericField5"
        ctrl.HeaderText = "Field 5"
        ctrl.DataType = GetType(System.String)
        ctrl.AutoPostBackOnFilter = true
        ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control354(ByVal __ctrl As System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control355
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.WebControls.Image
        __ctrl2 = Me.__BuildControl__control356
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control357
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As System.Web.UI.WebControls.Image
        __ctrl4 = Me.__BuildControl__control358
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl0 As System.Web.UI.LiteralControl
        __ctrl0 = Me.__BuildControl__control359
        __parser.AddParsedSubObject(__ctrl0)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control355() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As New System.Web.UI.DataBoundLiteralControl(3, 2)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, ControlChars.CrLf & "                                         <a href=""javascript: MM_openBrWindow('")
        ctrl.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        ctrl.SetStaticString(2, ";"">" & ControlChars.CrLf & "                                                ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control355
        Return ctrl
    End Function

    Public Sub __DataBind__control355(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ctrl As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        ctrl.SetDataBoundString(0, System.Convert.ToString(EncodeScriptUrlArgument(Me.Eval("GenericField5")), System.Globalization.CultureInfo.CurrentCulture))
        ctrl.SetDataBoundString(1, System.Convert.ToString(iif(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField5").ToString()) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control356() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As New Global.System.Web.UI.WebControls.Image
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LaunchURLImageGen5"
        ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ImageUrl = "/images/black-internet-16.png"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control356
        Return ctrl
    End Function

    Public Sub __DataBinding__control356(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ctrl As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
        Dim Container As Telerik.Web.UI.GridItem = CType(ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("title", System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField5").ToString()), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control357() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(ControlChars.CrLf & "                                         </a>" & ControlChars.CrLf & "                                        ")
        ctrl.TemplateControl = Me
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control358() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As New Global.System.Web.UI.WebControls.Image
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "URLFillerGen5"
        ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ImageUrl = "~/images/spacer.gif"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("title", "")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control358
        Return ctrl
    End Function

    Public Sub __DataBinding__control358(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ctrl As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
        Dim Container As Telerik.Web.UI.GridItem = CType(ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        ctrl.Visible = CType(iif(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField5").ToString()) = "", "True", "False"), Boolean)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control359() As System.Web.UI.LiteralControl
        Dim ctrl As New System.Web.UI.LiteralControl(ControlChars.CrLf & "                                        ")
        ctrl.TemplateControl = Me
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control340() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        Dim __parser As System.Web.UI.ITemplate
        __ctrl = New Telerik.Web.UI.GridTemplateColumn()
        __parser = New System.Web.UI.CompiledBindableTemplateBuilder( _
            New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control341), Nothing)
        __ctrl.ItemTemplate = __parser
        __ctrl.DataField = "GenericField4"
        __ctrl.UniqueName = "GenericField4URL2"
        __ctrl.SortExpression = "GenericField4"
        __ctrl.HeaderText = "Field 4"
        __ctrl.DataType = GetType(String)
        CType(__ctrl,Telerik.Web.UI.GridColumn).AutoPostBackOnFilter = true
        __BuildControl__control340 = __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control341(ByVal __ctrl As System.Web.UI.Control)
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control342
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control342() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = New System.Web.UI.DataBoundLiteralControl(3,2)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, "" & ChrW(13) & ChrW(10) & "                                            <a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & ChrW(13) & ChrW(10) & "                                                ")
        __ctrl.SetStaticString(2, "</a>" & ChrW(13) & ChrW(10) & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control342
        __BuildControl__control342 = __ctrl
    End Function

    Public Sub __DataBind__control342(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        __ctrl.SetDataBoundString(0, _
             System.Convert.ToString( _
                 EncodeScriptUrlArgument(Me.Eval("GenericField4")) _
                , System.Globalization.CultureInfo.CurrentCulture))
        __ctrl.SetDataBoundString(1, _
             System.Convert.ToString( _
                 CType((IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(CType(Container.DataItem, Object), "GenericField4").ToString()) Is DBNull.Value Or System.Web.UI.DataBinder.Eval(CType(Container.DataItem, Object), "GenericField4").ToString() = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField4")))), Object) _
                , System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control343() As Telerik.Web.UI.GridDateTimeColumn
        Dim __ctrl2 As Telerik.Web.UI.GridDateTimeColumn
        __ctrl2 = New Telerik.Web.UI.GridDateTimeColumn()
        CType(__ctrl2,Telerik.Web.UI.GridBoundColumn).DataField = "GenericField4"
        CType(__ctrl2,Telerik.Web.UI.GridColumn).UniqueName = "GenericField4Date"
        CType(__ctrl2,Telerik.Web.UI.GridColumn).SortExpression = "GenericField4"
        CType(__ctrl2,Telerik.Web.UI.GridColumn).HeaderText = "Field 4"
        CType(__ctrl2,Telerik.Web.UI.GridColumn).DataType = GetType(Date)
        CType(__ctrl2,Telerik.Web.UI.GridEditableColumn).ConvertEmptyStringToNull = true
        CType(__ctrl2,Telerik.Web.UI.GridColumn).ItemStyle.Width = New System.Web.UI.WebControls.Unit(140,System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl2,Telerik.Web.UI.GridColumn).HeaderStyle.Width = New System.Web.UI.WebControls.Unit(140,System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl2,Telerik.Web.UI.GridColumn).FilterControlWidth = New System.Web.UI.WebControls.Unit(110,System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl2,Telerik.Web.UI.GridColumn).AutoPostBackOnFilter = true
        __BuildControl__control343 = __ctrl2
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control361(ByVal __ctrl As System.Web.UI.Control)
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control362
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control362() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = New System.Web.UI.DataBoundLiteralControl(3,2)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, "" & ChrW(13) & ChrW(10) & "                                            <a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & ChrW(13) & ChrW(10) & "                                                ")
        __ctrl.SetStaticString(2, "</a>" & ChrW(13) & ChrW(10) & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control362
        __BuildControl__control362 = __ctrl
    End Function

    Public Sub __DataBind__control362(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        __ctrl.SetDataBoundString(0, _
             System.Convert.ToString( _
                 EncodeScriptUrlArgument(Me.Eval("GenericField5")) _
                , System.Globalization.CultureInfo.CurrentCulture))
        __ctrl.SetDataBoundString(1, _
             System.Convert.ToString( _
                 CType((IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(CType(Container.DataItem, Object), "GenericField5").ToString()) Is DBNull.Value Or System.Web.UI.DataBinder.Eval(CType(Container.DataItem, Object), "GenericField5").ToString() = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField5")))), Object) _
                , System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    Private Function __BuildControl__control699() As LiteralControl
        Return New LiteralControl(vbCrLf & "        ")
    End Function

    Private Function __BuildControl__control700() As LiteralControl
        Return New LiteralControl(vbCrLf & "        ")
    End Function

    Private Function __BuildControl__control701() As LiteralControl
        Return New LiteralControl(vbCrLf & "        ")
    End Function

    Private Function __BuildControl__control702() As LiteralControl
        Return New LiteralControl(vbCrLf & "        ")
    End Function

    Private Function __BuildControl__control704() As LiteralControl
        Return New LiteralControl(vbCrLf & "        ")
    End Function

    Private Function __BuildControl__control706() As LiteralControl
        Return New LiteralControl(vbCrLf & "        ")
    End Function

    Private Function __BuildControl__control708() As LiteralControl
        Return New LiteralControl(vbCrLf & "        ")
    End Function

    Private Function __BuildControl__control710() As LiteralControl
        Return New LiteralControl(vbCrLf & "        ")
    End Function

    Private Function __BuildControl__control712() As LiteralControl
        Return New LiteralControl(vbCrLf & "        ")
    End Function

    Private Function __BuildControl__control713() As LiteralControl
        Return New LiteralControl(vbCrLf & "        ")
    End Function

    Private Function __BuildControl__control714() As LiteralControl
        Return New LiteralControl(vbCrLf & "        ")
    End Function

    Private Function __BuildControl__control715() As LiteralControl
        Return New LiteralControl(vbCrLf & "        ")
    End Function

    Private Function __BuildControl__control716() As LiteralControl
        Return New LiteralControl(vbCrLf & "        ")
    End Function

    Private Function __BuildControl__control717() As LiteralControl
        Return New LiteralControl(vbCrLf & "        ")
    End Function

    Private Function __BuildControlObjectID() As TextBox
        Dim __ctrl As New TextBox()
        Me.ObjectID = __ctrl
        __ctrl.ID = "ObjectID"
        __ctrl.Attributes("style") = "display: none;"
        Return __ctrl
    End Function

    Private Function __BuildControlObjectValue() As TextBox
        Dim __ctrl As New TextBox()
        Me.ObjectValue = __ctrl
        __ctrl.ID = "ObjectValue"
        __ctrl.Attributes("style") = "display: none;"
        Return __ctrl
    End Function

    Private Function __BuildControlPasswordID() As TextBox
        Dim __ctrl As New TextBox()
        Me.PasswordID = __ctrl
        __ctrl.ID = "PasswordID"
        __ctrl.Attributes("style") = "display: none;"
        Return __ctrl
    End Function

    Private Function __BuildControlgraphStyle() As TextBox
        Dim __ctrl As New TextBox()
        Me.graphStyle = __ctrl
        __ctrl.ID = "graphStyle"
        __ctrl.Attributes("style") = "display: none;"
        Return __ctrl
    End Function

    Private Function __BuildControlExportButton() As LinkButton
        Dim __ctrl As New LinkButton()
        Me.ExportButton = __ctrl
        __ctrl.ID = "ExportButton"
        __ctrl.Text = "Export"
        __ctrl.Attributes("style") = "display: none;"
        Return __ctrl
    End Function

    Private Function __BuildControlExportPasswordStrengthButton() As LinkButton
        Dim __ctrl As New LinkButton()
        Me.ExportPasswordStrengthButton = __ctrl
        __ctrl.ID = "ExportPasswordStrengthButton"
        __ctrl.Text = "Export Password Strength"
        __ctrl.Attributes("style") = "display: none;"
        Return __ctrl
    End Function

    Private Function __BuildControlExportHistoryButton() As LinkButton
        Dim __ctrl As New LinkButton()
        Me.ExportHistoryButton = __ctrl
        __ctrl.ID = "ExportHistoryButton"
        __ctrl.Text = "Export History"
        __ctrl.Attributes("style") = "display: none;"
        Return __ctrl
    End Function

    Private Function __BuildControlExportPermissionsButton() As LinkButton
        Dim __ctrl As New LinkButton()
        Me.ExportPermissionsButton = __ctrl
        __ctrl.ID = "ExportPermissionsButton"
        __ctrl.Text = "Export Permissions"
        __ctrl.Attributes("style") = "display: none;"
        Return __ctrl
    End Function

    Private Function __BuildControlEnumeratedPermissionsButton() As LinkButton
        Dim __ctrl As New LinkButton()
        Me.EnumeratedPermissionsButton = __ctrl
        __ctrl.ID = "EnumeratedPermissionsButton"
        __ctrl.Text = "Export Enumerated Permissions"
        __ctrl.Attributes("style") = "display: none;"
        Return __ctrl
    End Function

    Private Function __BuildControlOneTimeAccessButton() As LinkButton
        Dim __ctrl As New LinkButton()
        Me.OneTimeAccessButton = __ctrl
        __ctrl.ID = "OneTimeAccessButton"
        __ctrl.Text = ""
        __ctrl.Attributes("style") = "display: none;"
        Return __ctrl
    End Function

    Private Function __BuildControlGetValueButton() As LinkButton
        Dim __ctrl As New LinkButton()
        Me.GetValueButton = __ctrl
        __ctrl.ID = "GetValueButton"
        __ctrl.Text = ""
        __ctrl.Attributes("style") = "display: none;"
        Return __ctrl
    End Function

    Private Function __BuildControlhiddenPasswordField() As HtmlInputHidden
        Dim __ctrl As New HtmlInputHidden()
        Me.hiddenPasswordField = __ctrl
        __ctrl.ID = "hiddenPasswordField"
        Return __ctrl
    End Function

    Private Function __BuildControlAddAuditLink() As HtmlAnchor
        Dim __ctrl As New HtmlAnchor()
        Me.AddAuditLink = __ctrl
        __ctrl.ID = "AddAuditLink"
        __ctrl.Attributes("style") = "display: none;"
        Return __ctrl
    End Function

    Private Function __BuildControlPopUpMessage() As HtmlGenericControl
        Dim __ctrl As New HtmlGenericControl("div")
        Me.PopUpMessage = __ctrl
        __ctrl.ID = "PopUpMessage"
        __ctrl.Attributes("class") = "PopUpMessage"
        __ctrl.Attributes("style") = "display: none;"
        Return __ctrl
    End Function

End Class
End Namespace
