Option Explicit On

Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    '''<summary>
    '''__DataBind__control485 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control485(sender As Object, e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString( System.Web.HttpUtility.HtmlEncode(Eval("PasswordID") ), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, System.Convert.ToString( String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}","Password", System.Web.HttpUtility.HtmlEncode(Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Eval("UserName").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("PasswordListID").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    '''<summary>
    '''__BuildControl__control481 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control481() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        __ctrl.ID = "ProvideAccessReasonTrueDiv"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")
        Dim __ctrl17 As System.Web.UI.LiteralControl
        __ctrl17 = Me.__BuildControl__control482
        __parser.AddParsedSubObject(__ctrl17)
        Dim __ctrl18 As System.Web.UI.WebControls.LinkButton
        __ctrl18 = Me.__BuildControl__control483
        __parser.AddParsedSubObject(__ctrl18)
        Dim __ctrl20 As System.Web.UI.DataBoundLiteralControl
        __ctrl20 = Me.__BuildControl__control485
        __parser.AddParsedSubObject(__ctrl20)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control481
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 131235, 1554, False)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__DataBinding__control481 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control481(sender As Object, e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.HtmlControls.HtmlGenericControl = CType(sender,System.Web.UI.HtmlControls.HtmlGenericControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.Visible = CType(IIf((Eval("ProvideAccessReason") = "True"), "True", "False"),Boolean)
    End Sub
    
    '''<summary>
    '''__BuildControl__control486 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control486() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                                                                ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 132789, 82, True)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control473 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control473() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        __ctrl.TemplateControl = Me
        __ctrl.ID = "PasswordsCanBeViewed"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")
        Dim __ctrl74 As System.Web.UI.LiteralControl
        __ctrl74 = Me.__BuildControl__control474
        __parser.AddParsedSubObject(__ctrl74)
        Dim __ctrl75 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl75 = Me.__BuildControl__control475
        __parser.AddParsedSubObject(__ctrl75)
        Dim __ctrl80 As System.Web.UI.LiteralControl
        __ctrl80 = Me.__BuildControl__control480
        __parser.AddParsedSubObject(__ctrl80)
        Dim __ctrl81 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl81 = Me.__BuildControl__control481
        __parser.AddParsedSubObject(__ctrl81)
        Dim __ctrl86 As System.Web.UI.LiteralControl
        __ctrl86 = Me.__BuildControl__control486
        __parser.AddParsedSubObject(__ctrl86)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control473
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 129149, 3728, False)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__DataBinding__control473 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control473(sender As Object, e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.HtmlControls.HtmlGenericControl = CType(sender,System.Web.UI.HtmlControls.HtmlGenericControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.Visible = CType(IIf((Eval("HidePasswords") = "False"), "True", "False"),Boolean)
    End Sub
    
    '''<summary>
    '''__BuildControl__control487 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control487() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                                                            </div>" & vbCrLf & "                                                                        </div>" & vbCrLf & "                                                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 132877, 238, True)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control489 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control489() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.SetStaticString(0, vbCrLf & "                                                                                ")
        __ctrl.SetStaticString(1, vbCrLf & "                                                                            ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control489
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 133252, 201, False)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__DataBind__control489 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control489(sender As Object, e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, System.Convert.ToString( IIf(DataBinder.Eval(Container.DataItem, "Password").ToString = "", "&nbsp;", MaskPassword(Eval("Password"))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    '''<summary>
    '''__BuildControl__control490 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control490() As System.Web.UI.WebControls.Image
        Dim __ctrl As System.Web.UI.WebControls.Image
        __ctrl = New System.Web.UI.WebControls.Image
        __ctrl.ApplyStyleSheetSkin(CType(Me,System.Web.UI.Page))
        __ctrl.ID = "MaskImage"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "/images/black-mask-16.png"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("title", "This password is intentially masked and hidden from all users.")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 133531, 213, False)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control491 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control491() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                                                        ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 133744, 74, True)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control488 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control488() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        __ctrl.TemplateControl = Me
        __ctrl.ID = "PasswordToBeHidden"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")
        Dim __ctrl92 As System.Web.UI.DataBoundLiteralControl
        __ctrl92 = Me.__BuildControl__control489
        __parser.AddParsedSubObject(__ctrl92)
        Dim __ctrl93 As System.Web.UI.WebControls.Image
        __ctrl93 = Me.__BuildControl__control490
        __parser.AddParsedSubObject(__ctrl93)
        Dim __ctrl97 As System.Web.UI.LiteralControl
        __ctrl97 = Me.__BuildControl__control491
        __parser.AddParsedSubObject(__ctrl97)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control488
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 133115, 709, False)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__DataBinding__control488 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control488(sender As Object, e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.HtmlControls.HtmlGenericControl = CType(sender,System.Web.UI.HtmlControls.HtmlGenericControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.Visible = CType(IIf((Eval("HidePasswords") = "True"), "True", "False"),Boolean)
    End Sub
    
    '''<summary>
    '''__BuildControl__control492 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control492() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 133824, 76, True)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control494 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control494() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                                                            Checked Out&nbsp;&nbsp;")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 133944, 101, True)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control495 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control495() As System.Web.UI.WebControls.ImageButton
        Dim __ctrl As System.Web.UI.WebControls.ImageButton
        __ctrl = New System.Web.UI.WebControls.ImageButton
        __ctrl.ApplyStyleSheetSkin(CType(Me,System.Web.UI.Page))
        __ctrl.ID = "CheckedOutImage"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "/images/white-info-16.png"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 134045, 160, False)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control496 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control496() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                                                            ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 134205, 78, True)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control497 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control497() As Telerik.Web.UI.RadToolTip
        Dim __ctrl As Telerik.Web.UI.RadToolTip
        __ctrl = New Telerik.Web.UI.RadToolTip
        __ctrl.ApplyStyleSheetSkin(CType(Me,System.Web.UI.Page))
        __ctrl.ID = "CheckedOutToolTip"
        __ctrl.TargetControlID = "CheckedOutImage"
        __ctrl.CssClass = "NotesRadToolTip"
        __ctrl.RelativeTo = Global.Telerik.Web.UI.ToolTipRelativeDisplay.Element
        __ctrl.Position = Global.Telerik.Web.UI.ToolTipPosition.BottomCenter
        __ctrl.Skin = "Silk"
        __ctrl.Sticky = True
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 134283, 211, False)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control498 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control498() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                                                        ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 134494, 74, True)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control493 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control493() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        __ctrl.TemplateControl = Me
        __ctrl.ID = "PasswordCheckedOut"
        Dim __ctrl128 As System.Web.UI.LiteralControl
        __ctrl128 = Me.__BuildControl__control494
        __parser.AddParsedSubObject(__ctrl128)
        Dim __ctrl129 As System.Web.UI.WebControls.ImageButton
        __ctrl129 = Me.__BuildControl__control495
        __parser.AddParsedSubObject(__ctrl129)
        Dim __ctrl132 As System.Web.UI.LiteralControl
        __ctrl132 = Me.__BuildControl__control496
        __parser.AddParsedSubObject(__ctrl132)
        Dim __ctrl133 As Telerik.Web.UI.RadToolTip
        __ctrl133 = Me.__BuildControl__control497
        __parser.AddParsedSubObject(__ctrl133)
        Dim __ctrl139 As System.Web.UI.LiteralControl
        __ctrl139 = Me.__BuildControl__control498
        __parser.AddParsedSubObject(__ctrl139)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 133900, 674, False)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control499 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control499() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                            " & vbCrLf & "                                                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 134574, 120, True)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control501 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control501() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                                                            Requires Checkout" & vbCrLf & "                                                                        ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 134744, 169, True)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control500 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control500() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        __ctrl.TemplateControl = Me
        __ctrl.ID = "PasswordRequiresCheckOut"
        Dim __ctrl170 As System.Web.UI.LiteralControl
        __ctrl170 = Me.__BuildControl__control501
        __parser.AddParsedSubObject(__ctrl170)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 134694, 225, False)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control502 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control502() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                                                    ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 134919, 70, True)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control471 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control471(ByVal __ctrl As System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        Dim __ctrl43 As System.Web.UI.LiteralControl
        __ctrl43 = Me.__BuildControl__control472
        __parser.AddParsedSubObject(__ctrl43)
        Dim __ctrl45 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl45 = Me.__BuildControl__control473
        __parser.AddParsedSubObject(__ctrl45)
        Dim __ctrl67 As System.Web.UI.LiteralControl
        __ctrl67 = Me.__BuildControl__control487
        __parser.AddParsedSubObject(__ctrl67)
        Dim __ctrl69 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl69 = Me.__BuildControl__control488
        __parser.AddParsedSubObject(__ctrl69)
        Dim __ctrl98 As System.Web.UI.LiteralControl
        __ctrl98 = Me.__BuildControl__control492
        __parser.AddParsedSubObject(__ctrl98)
        Dim __ctrl101 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl101 = Me.__BuildControl__control493
        __parser.AddParsedSubObject(__ctrl101)
        Dim __ctrl140 As System.Web.UI.LiteralControl
        __ctrl140 = Me.__BuildControl__control499
        __parser.AddParsedSubObject(__ctrl140)
        Dim __ctrl142 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl142 = Me.__BuildControl__control500
        __parser.AddParsedSubObject(__ctrl142)
        Dim __ctrl171 As System.Web.UI.LiteralControl
        __ctrl171 = Me.__BuildControl__control502
        __parser.AddParsedSubObject(__ctrl171)
    End Sub
    
    '''<summary>
    '''__BuildControl__control470 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control470() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control471, Nothing)
        __ctrl.HeaderText = "Password"
        __ctrl.UniqueName = "Password2"
        __ctrl.DataField = "Password"
        __ctrl.AutoPostBackOnFilter = True
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control505 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control505() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 135379, 74, True)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control506 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control506() As System.Web.UI.WebControls.Image
        Dim __ctrl As System.Web.UI.WebControls.Image
        __ctrl = New System.Web.UI.WebControls.Image
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(CType(Me,System.Web.UI.Page))
        __ctrl.ID = "PasswordStrengthImage"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control506
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 135453, 524, False)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__DataBinding__control506 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control506(sender As Object, e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image = CType(sender,System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.ImageUrl = System.Convert.ToString( GetPasswordStrengthImage(Eval("Password").ToString,CStr(Eval("MinimumLowerCaseCharacters")),CStr(Eval("MinimumNumericCharacters")),CStr(Eval("MinimumSymbolCharacters")),CStr(Eval("MinimumUpperCaseCharacters")),CStr(Eval("PreferredPasswordLength")),CStr(Eval("RequiresUpperAndLowerCase")),CStr(Eval("CalculationWeightings"))), System.Globalization.CultureInfo.CurrentCulture)
    End Sub
    
    '''<summary>
    '''__BuildControl__control507 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control507() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                                                    ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 135977, 70, True)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control504 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control504(ByVal __ctrl As System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        Dim __ctrl370 As System.Web.UI.LiteralControl
        __ctrl370 = Me.__BuildControl__control505
        __parser.AddParsedSubObject(__ctrl370)
        Dim __ctrl371 As System.Web.UI.WebControls.Image
        __ctrl371 = Me.__BuildControl__control506
        __parser.AddParsedSubObject(__ctrl371)
        Dim __ctrl373 As System.Web.UI.LiteralControl
        __ctrl373 = Me.__BuildControl__control507
        __parser.AddParsedSubObject(__ctrl373)
    End Sub
    
    '''<summary>
    '''__BuildControl__control503 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control503() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control504, Nothing)
        __ctrl.HeaderText = "Password Strength"
        __ctrl.UniqueName = "PasswordStrength"
        __ctrl.AllowFiltering = False
        __ctrl.Visible = False
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control508 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control508() As Telerik.Web.UI.GridDateTimeColumn
        Dim __ctrl As Telerik.Web.UI.GridDateTimeColumn
        __ctrl = New Telerik.Web.UI.GridDateTimeColumn
        __ctrl.DataField = "ExpiryDate"
        __ctrl.HeaderText = "Expiry Date"
        __ctrl.SortExpression = "ExpiryDate"
        __ctrl.UniqueName = "ExpiryDate"
        __ctrl.DataType = GetType(Date)
        __ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(130.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(130.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.FilterControlWidth = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AllowFiltering = True
        __ctrl.Visible = False
        Return __ctrl
    End Function
    
End Class
End Namespace
