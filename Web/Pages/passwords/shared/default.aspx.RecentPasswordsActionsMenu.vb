Option Strict Off
Option Explicit On

Imports System.Web
Imports System.Web.UI

Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    '''<summary>
    '''__BuildControl__control278 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control278() As Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Telerik.Web.UI.RadMenuItem
        
        __ctrl = New Telerik.Web.UI.RadMenuItem
        
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        
        __ctrl.FocusedCssClass = "BaseColor"
        
        __ctrl.Text = "Unlink Password"
        
        __ctrl.ImageUrl = "~/images/black-unlink-16.png"
        
        __ctrl.Visible = False
        
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        
        __PageInspector_SetTraceData(__ctrl, Nothing, 79942, 155, False)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control263 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control263(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemCollection)
        Dim item As Telerik.Web.UI.RadMenuItem
        
        Dim item1, item2, item3, item4, item5, item6 As Telerik.Web.UI.RadMenuItem
        
        item = Me.__BuildControl__control264
        __ctrl.Add(item)
        
        item = Me.__BuildControl__control265
        __ctrl.Add(item)
        
        item = Me.__BuildControl__control266
        __ctrl.Add(item)
        
        item = Me.__BuildControl__control267
        __ctrl.Add(item)
        
        item = Me.__BuildControl__control268
        __ctrl.Add(item)
        
        item = Me.__BuildControl__control269
        __ctrl.Add(item)
        
        item = Me.__BuildControl__control270
        __ctrl.Add(item)
        
        item = Me.__BuildControl__control271
        __ctrl.Add(item)
        
        item = Me.__BuildControl__control272
        __ctrl.Add(item)
        
        item1 = Me.__BuildControl__control273
        __ctrl.Add(item1)
        
        item2 = Me.__BuildControl__control274
        __ctrl.Add(item2)
        
        item3 = Me.__BuildControl__control275
        __ctrl.Add(item3)
        
        item4 = Me.__BuildControl__control276
        __ctrl.Add(item4)
        
        item5 = Me.__BuildControl__control277
        __ctrl.Add(item5)
        
        item6 = Me.__BuildControl__control278
        __ctrl.Add(item6)
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control262 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control262() As Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Telerik.Web.UI.RadMenuItem
        
        __ctrl = New Telerik.Web.UI.RadMenuItem
        
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        
        __ctrl.GroupSettings.OffsetY = 2
        
        __ctrl.GroupSettings.OffsetX = 1
        
        __ctrl.PostBack = False
        
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "height: 18px; margin-top: -2px; cursor: pointer;")
        
        __ctrl.ImageUrl = "~/images/action3.png"
        
        __ctrl.HoveredImageUrl = "~/images/action3_hover.png"
        
        __ctrl.ExpandedImageUrl = "~/images/action3_expanded.png"
        
        __ctrl.Value = "RootMenu"
        
        Me.__BuildControl__control263(__ctrl.Items)
        
        __PageInspector_SetTraceData(__ctrl, Nothing, 76045, 4250, False)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control261 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control261(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemCollection)
        Dim item As Telerik.Web.UI.RadMenuItem
        
        item = Me.__BuildControl__control262
        __ctrl.Add(item)
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control260 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control260() As Telerik.Web.UI.RadMenu
        Dim __ctrl As Telerik.Web.UI.RadMenu
        
        __ctrl = New Telerik.Web.UI.RadMenu
        
        __ctrl.TemplateControl = Me
        
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        
        __ctrl.ID = "RecentPasswordsRadMenu"
        
        __ctrl.Skin = "Metro"
        
        __ctrl.DefaultGroupSettings.ExpandDirection = Telerik.Web.UI.ExpandDirection.Down
        
        __ctrl.EnableScreenBoundaryDetection = False
        
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "padding-left: 15px; z-index: 10;")
        
        __ctrl.OnClientItemClicking = "onGridMenuClicked"
        
        __ctrl.BorderColor = System.Drawing.Color.Transparent
        
        __ctrl.BackColor = System.Drawing.Color.Transparent
        
        __ctrl.ForeColor = System.Drawing.Color.Transparent
        
        __ctrl.ClickToOpen = True
        
        __ctrl.ExpandAnimation.Duration = 1
        
        __ctrl.CollapseAnimation.Duration = 1
        
        Me.__BuildControl__control261(__ctrl.Items)
        
        AddHandler __ctrl.ItemClick, AddressOf Me.RecentPasswordsRadMenu_ItemClick
        
        __PageInspector_SetTraceData(__ctrl, Nothing, 75364, 5109, False)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control279 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control279() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                                                    ")
        
        __ctrl.TemplateControl = Me
        
        __PageInspector_SetTraceData(__ctrl, Nothing, 80473, 70, True)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control258 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control258(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim item As System.Web.UI.LiteralControl
        
        Dim item1 As Telerik.Web.UI.RadMenu
        
        Dim item2 As System.Web.UI.LiteralControl
        
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        
        item = Me.__BuildControl__control259
        __parser.AddParsedSubObject(item)
        
        item1 = Me.__BuildControl__control260
        __parser.AddParsedSubObject(item1)
        
        item2 = Me.__BuildControl__control279
        __parser.AddParsedSubObject(item2)
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control257 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control257() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        
        __ctrl = New Telerik.Web.UI.GridTemplateColumn
        
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control258), Nothing)
        
        __ctrl.UniqueName = "ActionsColumn"
        
        __ctrl.HeaderText = "Actions"
        
        __ctrl.AllowFiltering = False
        
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        
        __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(60,System.Web.UI.WebControls.UnitType.Pixel)
        
        __ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(60,System.Web.UI.WebControls.UnitType.Pixel)
        
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control282 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control282() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                                                        ")
        
        __ctrl.TemplateControl = Me
        
        __PageInspector_SetTraceData(__ctrl, Nothing, 81031, 74, True)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control283 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control283() As System.Web.UI.WebControls.Image
        Dim __ctrl As System.Web.UI.WebControls.Image
        
        __ctrl = New System.Web.UI.WebControls.Image
        
        __ctrl.TemplateControl = Me
        
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        
        __ctrl.ID = "PasswordListImage"
        
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0,System.Web.UI.WebControls.UnitType.Pixel)
        
        __ctrl.Attributes.Add("Style", "vertical-align: middle; padding-right: 8px; padding-left: 3px;")
        
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control283
        
        __PageInspector_SetTraceData(__ctrl, Nothing, 81105, 625, False)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__DataBinding__control283 method.
    '''</summary>
    Public Sub __DataBinding__control283(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.WebControls.Image
        
        __ctrl = CType(sender,System.Web.UI.WebControls.Image)
        
        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        
        __ctrl.ImageUrl = System.Convert.ToString(IIf((HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"PL_ImageFileName").ToString())) <> "", ("~/images/lookupimages/" & HttpUtility.HtmlEncode(Me.Eval("PL_ImageFileName").ToString())), "~/images/bullet_key.png"),System.Globalization.CultureInfo.CurrentCulture)
        
        __ctrl.ToolTip = System.Convert.ToString(("Tree Path = " & ReturnFullTreePath(Me.Eval("TreePath").ToString(), Me.Eval("PasswordList").ToString())),System.Globalization.CultureInfo.CurrentCulture)
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control284 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control284() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                                                        ")
        
        __ctrl.TemplateControl = Me
        
        __PageInspector_SetTraceData(__ctrl, Nothing, 81730, 76, True)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control286 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control286() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        
        __ctrl = New System.Web.UI.DataBoundLiteralControl(1,1)
        
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control286
        
        __PageInspector_SetTraceData(__ctrl, Nothing, 82086, 54, False)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__DataBind__control286 method.
    '''</summary>
    Public Sub __DataBind__control286(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        
        __ctrl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        
        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        
        __ctrl.SetDataBoundString(0, System.Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("Title").ToString()),System.Globalization.CultureInfo.CurrentCulture))
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control285 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control285() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As System.Web.UI.WebControls.LinkButton
        
        Dim __parser As System.Web.UI.IParserAccessor
        
        __ctrl = New System.Web.UI.WebControls.LinkButton
        
        __ctrl.TemplateControl = Me
        
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        
        __ctrl.ID = "LinkButton1"
        
        __ctrl.CssClass = "GridHyperlink"
        
        __ctrl.CommandName = "EditPassword"
        
        Dim __dataBoundLiteralControl As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control286
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        
        __parser.AddParsedSubObject(__dataBoundLiteralControl)
        
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control285
        
        __PageInspector_SetTraceData(__ctrl, Nothing, 81806, 351, False)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__DataBinding__control285 method.
    '''</summary>
    Public Sub __DataBinding__control285(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.WebControls.LinkButton
        
        __ctrl = CType(sender,System.Web.UI.WebControls.LinkButton)
        
        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        
        __ctrl.CommandArgument = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}", Me.Eval("PasswordID"), Me.Eval("PasswordListID"), HttpUtility.HtmlEncode(Me.Eval("PasswordList").ToString()), Me.Eval("Permissions")),System.Globalization.CultureInfo.CurrentCulture)
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control287 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control287() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                                                        <div style=""float: right;"">" & vbCrLf & "                                                                            ")
        
        __ctrl.TemplateControl = Me
        
        __PageInspector_SetTraceData(__ctrl, Nothing, 82157, 181, True)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control288 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control288() As System.Web.UI.WebControls.Image
        Dim __ctrl As System.Web.UI.WebControls.Image
        
        __ctrl = New System.Web.UI.WebControls.Image
        
        __ctrl.TemplateControl = Me
        
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        
        __ctrl.ID = "NotesImage"
        
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0,System.Web.UI.WebControls.UnitType.Pixel)
        
        __ctrl.Width = New System.Web.UI.WebControls.Unit(14,System.Web.UI.WebControls.UnitType.Pixel)
        
        __ctrl.Height = New System.Web.UI.WebControls.Unit(14,System.Web.UI.WebControls.UnitType.Pixel)
        
        __ctrl.Attributes.Add("Style", "vertical-align: middle;")
        
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control288
        
        __PageInspector_SetTraceData(__ctrl, Nothing, 82338, 739, False)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__DataBinding__control288 method.
    '''</summary>
    Public Sub __DataBinding__control288(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.WebControls.Image
        
        __ctrl = CType(sender,System.Web.UI.WebControls.Image)
        
        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        
        __ctrl.ImageUrl = System.Convert.ToString(IIf(((HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"Notes").ToString()) Is DBNull.Value)  _
                            Or (HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"Notes").ToString()) = "")), "~/images/spacer.gif", "~/images/black-alert-16.png"),System.Globalization.CultureInfo.CurrentCulture)
        
        __ctrl.Visible = CType(IIf((((HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"Notes").ToString()) Is DBNull.Value)  _
                            Or (HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"Notes").ToString()) = ""))  _
                            Or (Session("Notes_Visible") = "False")), "false", "true"),Boolean)
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control289 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control289() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                                                            ")
        
        __ctrl.TemplateControl = Me
        
        __PageInspector_SetTraceData(__ctrl, Nothing, 83077, 78, True)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control290 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control290() As Telerik.Web.UI.RadToolTip
        Dim __ctrl As Telerik.Web.UI.RadToolTip
        
        __ctrl = New Telerik.Web.UI.RadToolTip
        
        __ctrl.TemplateControl = Me
        
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        
        __ctrl.ID = "RadToolTip1"
        
        __ctrl.TargetControlID = "NotesImage"
        
        __ctrl.CssClass = "NotesRadToolTip"
        
        __ctrl.RelativeTo = Telerik.Web.UI.ToolTipRelativeDisplay.Element
        
        __ctrl.Position = Telerik.Web.UI.ToolTipPosition.BottomCenter
        
        __ctrl.Skin = "Silk"
        
        __ctrl.Sticky = True
        
        __PageInspector_SetTraceData(__ctrl, Nothing, 83155, 200, False)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control291 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control291() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                                                            ")
        
        __ctrl.TemplateControl = Me
        
        __PageInspector_SetTraceData(__ctrl, Nothing, 83355, 80, True)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control292 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control292() As System.Web.UI.WebControls.Image
        Dim __ctrl As System.Web.UI.WebControls.Image
        
        __ctrl = New System.Web.UI.WebControls.Image
        
        __ctrl.TemplateControl = Me
        
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        
        __ctrl.ID = "Favorite"
        
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0,System.Web.UI.WebControls.UnitType.Pixel)
        
        __ctrl.Width = New System.Web.UI.WebControls.Unit(14,System.Web.UI.WebControls.UnitType.Pixel)
        
        __ctrl.Height = New System.Web.UI.WebControls.Unit(14,System.Web.UI.WebControls.UnitType.Pixel)
        
        __ctrl.Attributes.Add("Style", "vertical-align: middle;")
        
        __ctrl.Attributes.Add("title", "Favorite Password")
        
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control292
        
        __PageInspector_SetTraceData(__ctrl, Nothing, 83435, 502, False)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__DataBinding__control292 method.
    '''</summary>
    Public Sub __DataBinding__control292(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.WebControls.Image
        
        __ctrl = CType(sender,System.Web.UI.WebControls.Image)
        
        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        
        __ctrl.ImageUrl = System.Convert.ToString(IIf((DataBinder.Eval(Container.DataItem,"FavoritePasswordID").ToString() = ""), "~/images/spacer.gif", "~/images/black-favorite-16.png"),System.Globalization.CultureInfo.CurrentCulture)
        
        __ctrl.Visible = CType(IIf((DataBinder.Eval(Container.DataItem,"FavoritePasswordID").ToString() = ""), "false", "true"),Boolean)
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control293 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control293() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                                                            ")
        
        __ctrl.TemplateControl = Me
        
        __PageInspector_SetTraceData(__ctrl, Nothing, 83937, 80, True)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control294 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control294() As System.Web.UI.WebControls.ImageButton
        Dim __ctrl As System.Web.UI.WebControls.ImageButton
        
        __ctrl = New System.Web.UI.WebControls.ImageButton
        
        __ctrl.TemplateControl = Me
        
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        
        __ctrl.ID = "DocumentButton"
        
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0,System.Web.UI.WebControls.UnitType.Pixel)
        
        __ctrl.CommandName = "ViewDocuments"
        
        __ctrl.Width = New System.Web.UI.WebControls.Unit(14,System.Web.UI.WebControls.UnitType.Pixel)
        
        __ctrl.Height = New System.Web.UI.WebControls.Unit(14,System.Web.UI.WebControls.UnitType.Pixel)
        
        __ctrl.Attributes.Add("Style", "vertical-align: middle;")
        
        __ctrl.Attributes.Add("title", "Click to view documents")
        
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control294
        
        __PageInspector_SetTraceData(__ctrl, Nothing, 84017, 717, False)
        Return __ctrl
    End Function
    
    '''<summary>
    '''__DataBinding__control294 method.
    '''</summary>
    Public Sub __DataBinding__control294(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.WebControls.ImageButton
        
        __ctrl = CType(sender,System.Web.UI.WebControls.ImageButton)
        
        Dim Container As Telerik.Web.UI.GridItem = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        
        __ctrl.CommandArgument = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", Me.Eval("PasswordID"), Me.Eval("PasswordListID"), Me.Eval("Title"), Me.Eval("PasswordList"), Me.Eval("LinkID"), Me.Eval("Permissions")),System.Globalization.CultureInfo.CurrentCulture)
        
        __ctrl.ImageUrl = System.Convert.ToString(IIf((DataBinder.Eval(Container.DataItem,"DocumentID").ToString() = ""), "~/images/spacer.gif", "~/images/black-copy-16.png"),System.Globalization.CultureInfo.CurrentCulture)
        
        __ctrl.Visible = CType(IIf((DataBinder.Eval(Container.DataItem,"DocumentID").ToString() = ""), "false", "true"),Boolean)
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control295 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control295() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                                                            ")
        
        __ctrl.TemplateControl = Me
        
        __PageInspector_SetTraceData(__ctrl, Nothing, 84734, 80, True)
        Return __ctrl
    End Function
End Class
End Namespace
