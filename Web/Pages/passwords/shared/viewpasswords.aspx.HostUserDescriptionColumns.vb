Imports Telerik.Web.UI
Imports System.Web
Imports System.Web.Caching
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Text
Imports System.Net.Mail
Imports System.Security.Cryptography
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords
    
    '''<summary>
    '''Control __BuildControl__control251.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control251() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, ControlChars.CrLf & "                                                ")
        __ctrl.SetStaticString(1, ControlChars.CrLf & "                                            </div>" & ControlChars.CrLf & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control251
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 67645, 221, false)
        ctrl = __ctrl
        Return ctrl
    End Function
    
    Public Sub __DataBind__control251(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        __ctrl.SetDataBoundString(0, System.Convert.ToString(IIf((System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem,"DomainOrHost").ToString) = ""),"&nbsp;",System.Web.HttpUtility.HtmlEncode(Eval("DomainOrHost").ToString)),System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    '''<summary>
    '''Control __BuildControl__control248.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control248(ByVal __ctrl As System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control249
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.WebControls.Image
        __ctrl2 = Me.__BuildControl__control250
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.DataBoundLiteralControl
        __ctrl3 = Me.__BuildControl__control251
        __parser.AddParsedSubObject(__ctrl3)
    End Sub
    
    '''<summary>
    '''Control __BuildControl__control247.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control247() As Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control248), Nothing)
        __ctrl.UniqueName = "DomainOrHost"
        __ctrl.DataField = "DomainOrHost"
        __ctrl.SortExpression = "DomainOrHost"
        __ctrl.HeaderText = "Domain or Host"
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.AutoPostBackOnFilter = true
        ctrl = __ctrl
        Return ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control254.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control254() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(ControlChars.CrLf & "                                            ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 68354, 46, true)
        ctrl = __ctrl
        Return ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control256.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control256() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.SetStaticString(0, ControlChars.CrLf & "                                            <div style=""margin-right: 16px; float: left;"">" & ControlChars.CrLf & "                                                ")
        __ctrl.SetStaticString(1, "" & ControlChars.CrLf & "                                            </div>" & ControlChars.CrLf & "" & ControlChars.CrLf & "                                            ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control256
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 68462, 305, false)
        ctrl = __ctrl
        Return ctrl
    End Function
    
    Public Sub __DataBind__control256(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        __ctrl.SetDataBoundString(0, System.Convert.ToString(IIf((System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem,"UserName").ToString) = ""),"&nbsp;",System.Web.HttpUtility.HtmlEncode(Eval("UserName").ToString)),System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    '''<summary>
    '''Control __BuildControl__control258.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control258() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = New System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.SetStaticString(0, ControlChars.CrLf & "                                                    <div class=""multiple"" style=""margin-top: 2px;"" id=""")
        __ctrl.SetStaticString(1, """ clipValue="""" commandargument=""")
        __ctrl.SetStaticString(2, """ title=""Copy UserName to clipboard"">")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control258
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 69037, 447, false)
        ctrl = __ctrl
        Return ctrl
    End Function
    
    Public Sub __DataBind__control258(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        __ctrl.SetDataBoundString(0, System.Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", Eval("UserName").ToString),System.Globalization.CultureInfo.CurrentCulture))
        __ctrl.SetDataBoundString(1, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "UserName", System.Web.HttpUtility.HtmlEncode(Eval("Title").ToString), System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString), Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Eval("UserName").ToString)),System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    '''<summary>
    '''Control __BuildControl__control257.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control257() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl.ID = "d_clip_container"
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control258
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control257
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 68867, 660, false)
        ctrl = __ctrl
        Return ctrl
    End Function
    
    Public Sub __DataBinding__control257(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = CType(sender,System.Web.UI.HtmlControls.HtmlGenericControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        __ctrl.Visible = CType((IIf((System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem,"UserName").ToString) = ""),"false","true")),Boolean)
    End Sub
    
    '''<summary>
    '''Control __BuildControl__control259.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control259() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(ControlChars.CrLf & "                                            ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 69527, 46, true)
        ctrl = __ctrl
        Return ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control255.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control255() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl.TemplateControl = Me
        __ctrl.ID = "UserNameWrapper"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control256
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl2 = Me.__BuildControl__control257
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control259
        __parser.AddParsedSubObject(__ctrl3)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 68400, 1179, false)
        ctrl = __ctrl
        Return ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control260.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control260() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(ControlChars.CrLf & "                                            </div>" & ControlChars.CrLf & "                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 69579, 94, true)
        ctrl = __ctrl
        Return ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control253.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control253(ByVal __ctrl As System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control254
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl2 = Me.__BuildControl__control255
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control260
        __parser.AddParsedSubObject(__ctrl3)
    End Sub
    
    '''<summary>
    '''Control __BuildControl__control252.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control252() As Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control253), Nothing)
        __ctrl.UniqueName = "UserName"
        __ctrl.DataField = "UserName"
        __ctrl.SortExpression = "UserName"
        __ctrl.HeaderText = "User Name"
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.AutoPostBackOnFilter = true
        ctrl = __ctrl
        Return ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control263.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control263() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, ControlChars.CrLf & "                                            ")
        __ctrl.SetStaticString(1, "                                            " & ControlChars.CrLf & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control263
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 70033, 310, false)
        ctrl = __ctrl
        Return ctrl
    End Function
    
    Public Sub __DataBind__control263(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        __ctrl.SetDataBoundString(0, System.Convert.ToString(IIf(((System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem,"Description").ToString) Is DBNull.Value) Or (System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem,"Description").ToString) = "")),"&nbsp;",System.Web.HttpUtility.HtmlEncode(Eval("Description"))),System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    '''<summary>
    '''Control __BuildControl__control262.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control262(ByVal __ctrl As System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control263
        __parser.AddParsedSubObject(__ctrl1)
    End Sub
    
    '''<summary>
    '''Control __BuildControl__control261.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control261() As Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control262), Nothing)
        __ctrl.DataField = "Description"
        __ctrl.UniqueName = "Description"
        __ctrl.SortExpression = "Description"
        __ctrl.HeaderText = "Description"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = true
        ctrl = __ctrl
        Return ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control266.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control266() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, ControlChars.CrLf & "                                            ")
        __ctrl.SetStaticString(1, "" & ControlChars.CrLf & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control266
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 70793, 219, false)
        ctrl = __ctrl
        Return ctrl
    End Function
    
    Public Sub __DataBind__control266(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        __ctrl.SetDataBoundString(0, System.Convert.ToString(IIf((System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem,"GenericField1").ToString) = ""),"&nbsp;",System.Web.HttpUtility.HtmlEncode(Eval("GenericField1").ToString)),System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    '''<summary>
    '''Control __BuildControl__control265.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control265(ByVal __ctrl As System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control266
        __parser.AddParsedSubObject(__ctrl1)
    End Sub
    
    '''<summary>
    '''Control __BuildControl__control264.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control264() As Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control265), Nothing)
        __ctrl.DataField = "GenericField1"
        __ctrl.UniqueName = "GenericField1"
        __ctrl.SortExpression = "GenericField1"
        __ctrl.HeaderText = "Field 1"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = true
        ctrl = __ctrl
        Return ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control269.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control269() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(ControlChars.CrLf & "                                            ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 71426, 46, true)
        ctrl = __ctrl
        Return ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control271.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control271() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = New System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control271
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 72267, 51, false)
        ctrl = __ctrl
        Return ctrl
    End Function
    
    Public Sub __DataBind__control271(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        __ctrl.SetDataBoundString(0, System.Convert.ToString(MaskPassword(Eval("GenericField1").ToString),System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    '''<summary>
    '''Control __BuildControl__control270.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control270() As System.Web.UI.WebControls.LinkButton
        Dim ctrl As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As System.Web.UI.WebControls.LinkButton
        __ctrl = New System.Web.UI.WebControls.LinkButton
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MaskedGenericField1Button"
        __ctrl.CssClass = "wordwrap"
        __ctrl.ToolTip = "Click to Show or Hide Password"
        __ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control271
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control270
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 71472, 863, false)
        ctrl = __ctrl
        Return ctrl
    End Function
    
    Public Sub __DataBinding__control270(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.WebControls.LinkButton
        __ctrl = CType(sender,System.Web.UI.WebControls.LinkButton)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Eval("Title").ToString), "", MaskPassword(Eval("GenericField1").ToString), GetPasswordStrengthText2(Eval("GenericField1").ToString), System.Web.HttpUtility.HtmlEncode(Eval("UserName").ToString), System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString)),System.Globalization.CultureInfo.CurrentCulture))
        __ctrl.Visible = CType((IIf((System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem,"GenericField1").ToString) = ""),"false","true")),Boolean)
    End Sub
    
    '''<summary>
    '''Control __BuildControl__control272.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control272() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = New System.Web.UI.DataBoundLiteralControl(4, 3)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, ControlChars.CrLf & "                                            <div id=""d_clip_container"" style=""display: ")
        __ctrl.SetStaticString(1, ";"">" & ControlChars.CrLf & "                                                <div class=""multiple"" id='")
        __ctrl.SetStaticString(2, "' clipValue="""" commandargument=""")
        __ctrl.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & ControlChars.CrLf & "                                            </div>" & ControlChars.CrLf & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control272
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 72335, 650, false)
        ctrl = __ctrl
        Return ctrl
    End Function
    
    Public Sub __DataBind__control272(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        __ctrl.SetDataBoundString(0, System.Convert.ToString(IIf((System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem,"GenericField1").ToString) = ""),"none","block"),System.Globalization.CultureInfo.CurrentCulture))
        __ctrl.SetDataBoundString(1, System.Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", Eval("GenericField1").ToString),System.Globalization.CultureInfo.CurrentCulture))
        __ctrl.SetDataBoundString(2, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField1Password", System.Web.HttpUtility.HtmlEncode(Eval("Title").ToString), System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString), Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Eval("UserName").ToString)),System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    '''<summary>
    '''Control __BuildControl__control268.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control268(ByVal __ctrl As System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control269
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.WebControls.LinkButton
        __ctrl2 = Me.__BuildControl__control270
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.DataBoundLiteralControl
        __ctrl3 = Me.__BuildControl__control272
        __parser.AddParsedSubObject(__ctrl3)
    End Sub
    
    '''<summary>
    '''Control __BuildControl__control267.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control267() As Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control268), Nothing)
        __ctrl.DataField = "GenericField1"
        __ctrl.UniqueName = "GenericField1Password"
        __ctrl.SortExpression = "GenericField1"
        __ctrl.HeaderText = "Field 1"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = true
        ctrl = __ctrl
        Return ctrl
    End Function
    
End Class
End Namespace
