Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    '''<summary>
    '''__BuildControl__control129 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control129() As Global.Telerik.Web.UI.RadMenuItem
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem

        ctrl = New Global.Telerik.Web.UI.RadMenuItem()

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.FocusedCssClass = "BaseColor"
        ctrl.Text = "Copy or Email Password Permalink"
        ctrl.ImageUrl = "~/images/black-permalink-16.png"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 43683, 159, False)


        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control130 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control130() As Global.Telerik.Web.UI.RadMenuItem
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem

        ctrl = New Global.Telerik.Web.UI.RadMenuItem()

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.FocusedCssClass = "BaseColor"
        ctrl.Text = "Copy or Move to Different Password List"
        ctrl.ImageUrl = "~/images/black-copy-16.png"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 43932, 161, False)


        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control131 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control131() As Global.Telerik.Web.UI.RadMenuItem
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem

        ctrl = New Global.Telerik.Web.UI.RadMenuItem()

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.FocusedCssClass = "BaseColor"
        ctrl.Text = "Delete"
        ctrl.ImageUrl = "~/images/black-delete-16.png"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 44183, 130, False)


        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control132 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control132() As Global.Telerik.Web.UI.RadMenuItem
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem

        ctrl = New Global.Telerik.Web.UI.RadMenuItem()

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.FocusedCssClass = "BaseColor"
        ctrl.Text = "Expire Password Now"
        ctrl.ImageUrl = "~/images/black-calendar-16.png"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 44403, 145, False)


        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control133 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control133() As Global.Telerik.Web.UI.RadMenuItem
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem

        ctrl = New Global.Telerik.Web.UI.RadMenuItem()

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.FocusedCssClass = "BaseColor"
        ctrl.Text = "Remote Session Launcher with these Credentials"
        ctrl.ImageUrl = "~/images/black-launcher-16.png"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 44638, 172, False)


        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control134 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control134() As Global.Telerik.Web.UI.RadMenuItem
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem

        ctrl = New Global.Telerik.Web.UI.RadMenuItem()

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.FocusedCssClass = "BaseColor"
        ctrl.Text = "Send Self Destruct Message"
        ctrl.ImageUrl = "~/images/black-self-destruct-16.png"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 44900, 157, False)


        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control135 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control135() As Global.Telerik.Web.UI.RadMenuItem
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem

        ctrl = New Global.Telerik.Web.UI.RadMenuItem()

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.FocusedCssClass = "BaseColor"
        ctrl.Text = "Toggle Favorite Status"
        ctrl.ImageUrl = "~/images/black-favorite-16.png"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 45147, 148, False)


        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control136 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control136() As Global.Telerik.Web.UI.RadMenuItem
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem

        ctrl = New Global.Telerik.Web.UI.RadMenuItem()

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.FocusedCssClass = "BaseColor"
        ctrl.Text = "View & Compare History of Changes"
        ctrl.ImageUrl = "~/images/black-history-16.png"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 45385, 158, False)


        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control137 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control137() As Global.Telerik.Web.UI.RadMenuItem
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem

        ctrl = New Global.Telerik.Web.UI.RadMenuItem()

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.FocusedCssClass = "BaseColor"
        ctrl.Text = "View Documents"
        ctrl.ImageUrl = "~/images/black-view-document-16.png"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 45633, 145, False)


        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control138 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control138() As Global.Telerik.Web.UI.RadMenuItem
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem

        ctrl = New Global.Telerik.Web.UI.RadMenuItem()

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.FocusedCssClass = "BaseColor"
        ctrl.Text = "View Individual Password Permissions"
        ctrl.ImageUrl = "~/images/black-user-accounts-16.png"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 45868, 167, False)


        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control139 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control139() As Global.Telerik.Web.UI.RadMenuItem
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem

        ctrl = New Global.Telerik.Web.UI.RadMenuItem()

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.FocusedCssClass = "BaseColor"
        ctrl.Text = "View Linked Passwords"
        ctrl.ImageUrl = "~/images/black-link-16.png"
        ctrl.Visible = False
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 46125, 159, False)


        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control140 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control140() As Global.Telerik.Web.UI.RadMenuItem
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem

        ctrl = New Global.Telerik.Web.UI.RadMenuItem()

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.FocusedCssClass = "BaseColor"
        ctrl.Text = "View Password Reset Dependencies"
        ctrl.ImageUrl = "~/images/black-upgrade-16.png"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 46374, 157, False)


        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control141 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control141() As Global.Telerik.Web.UI.RadMenuItem
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem

        ctrl = New Global.Telerik.Web.UI.RadMenuItem()

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.FocusedCssClass = "BaseColor"
        ctrl.Text = "Unlink & Delete Password"
        ctrl.ImageUrl = "~/images/black-unlink-16.png"
        ctrl.Visible = False
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 46621, 164, False)


        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control142 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control142() As Global.Telerik.Web.UI.RadMenuItem
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem

        ctrl = New Global.Telerik.Web.UI.RadMenuItem()

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.FocusedCssClass = "BaseColor"
        ctrl.Text = "Unlink Password"
        ctrl.ImageUrl = "~/images/black-unlink-16.png"
        ctrl.Visible = False
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 46875, 155, False)


        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control127 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control127(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemCollection)

        Dim __ctrl0 As Global.Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control128
        __ctrl.Add(__ctrl0)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control129
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control130
        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control131
        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control132
        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control133
        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control134
        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Global.Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control135
        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Global.Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control136
        __ctrl.Add(__ctrl8)

        Dim __ctrl9 As Global.Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control137
        __ctrl.Add(__ctrl9)

        Dim __ctrl10 As Global.Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control138
        __ctrl.Add(__ctrl10)

        Dim __ctrl11 As Global.Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control139
        __ctrl.Add(__ctrl11)

        Dim __ctrl12 As Global.Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control140
        __ctrl.Add(__ctrl12)

        Dim __ctrl13 As Global.Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control141
        __ctrl.Add(__ctrl13)

        Dim __ctrl14 As Global.Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control142
        __ctrl.Add(__ctrl14)

    End Sub

    '''<summary>
    '''__BuildControl__control126 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control126() As Global.Telerik.Web.UI.RadMenuItem
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem

        ctrl = New Global.Telerik.Web.UI.RadMenuItem()

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.GroupSettings.OffsetY = 2
        ctrl.GroupSettings.OffsetX = 1
        ctrl.PostBack = False
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "height: 18px; margin-top: -2px; cursor: pointer;")
        ctrl.ImageUrl = "~/images/action3.png"
        ctrl.HoveredImageUrl = "~/images/action3_hover.png"
        ctrl.ExpandedImageUrl = "~/images/action3_expanded.png"
        ctrl.Value = "RootMenu"

        __BuildControl__control127(ctrl.Items)

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 42978, 4250, False)


        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control125 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control125(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemCollection)

        Dim __ctrl0 As Global.Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control126
        __ctrl.Add(__ctrl0)

    End Sub

    '''<summary>
    '''__BuildControl__control124 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control124() As Global.Telerik.Web.UI.RadMenu
        Dim ctrl As Global.Telerik.Web.UI.RadMenu

        ctrl = New Global.Telerik.Web.UI.RadMenu()

        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "SearchPasswordsRadMenu"
        ctrl.Skin = "Metro"
        ctrl.DefaultGroupSettings.ExpandDirection = Global.Telerik.Web.UI.ExpandDirection.Down
        ctrl.EnableScreenBoundaryDetection = False
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "padding-left: 15px; z-index: 10;")
        ctrl.OnClientItemClicking = "onGridMenuClicked"
        ctrl.BorderColor = Global.System.Drawing.Color.Transparent
        ctrl.BackColor = Global.System.Drawing.Color.Transparent
        ctrl.ForeColor = Global.System.Drawing.Color.Transparent
        ctrl.ClickToOpen = True
        ctrl.ExpandAnimation.Duration = 1
        ctrl.CollapseAnimation.Duration = 1

        __BuildControl__control125(ctrl.Items)

        AddHandler ctrl.ItemClick, AddressOf Me.SearchPasswordsRadMenu_ItemClick

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 42297, 5109, False)


        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control143 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control143() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(68))

        ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 47406, 70, True)


        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control122 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control122(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        Dim __ctrl0 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control123
        __parser.AddParsedSubObject(__ctrl0)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadMenu = Me.__BuildControl__control124
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control143
        __parser.AddParsedSubObject(__ctrl2)

    End Sub

    '''<summary>
    '''__BuildControl__control121 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control121() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl = New Global.Telerik.Web.UI.GridTemplateColumn()

        ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control122), Nothing)
        ctrl.UniqueName = "ActionsColumn"
        ctrl.HeaderText = "Actions"
        ctrl.AllowFiltering = False
        ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left
        ctrl.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(60.0!, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ItemStyle.Width = New Global.System.Web.UI.WebControls.Unit(60.0!, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control146 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control146() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & Space(72))

        ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 47964, 74, True)


        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control147 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control147() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image()

        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "PasswordListImage"
        ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0!, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle; padding-right: 8px; padding-left: 3px;")

        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control147

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 48038, 603, False)


        Return ctrl
    End Function

    '''<summary>
    '''__DataBinding__control147 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control147(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim c As Global.System.Web.UI.WebControls.Image = DirectCast(sender, Global.System.Web.UI.WebControls.Image)
        Dim Container As Global.Telerik.Web.UI.GridItem = DirectCast(c.BindingContainer, Global.Telerik.Web.UI.GridItem)
        c.ImageUrl = Global.System.Convert.ToString(Global.Microsoft.VisualBasic.Interaction.IIf(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "PL_ImageFileName").ToString) <> "", "~/images/lookupimages/" & Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("PL_ImageFileName").ToString), "~/images/bullet_key.png"), Global.System.Globalization.CultureInfo.CurrentCulture)
        c.ToolTip = Global.System.Convert.ToString("Tree Path = " & ReturnFullTreePath(Me.Eval("TreePath").ToString(), Me.Eval("PasswordList").ToString()), Global.System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control148 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control148() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(72))

        ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 48641, 76, True)


        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control150 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control150() As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)

        AddHandler ctrl.DataBinding, AddressOf __DataBind__control150

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 48986, 43, False)


        Return ctrl
    End Function

    '''<summary>
    '''__DataBind__control150 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control150(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim target As Global.System.Web.UI.DataBoundLiteralControl = DirectCast(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Dim Container As Global.Telerik.Web.UI.GridItem = DirectCast(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Global.System.Convert.ToString(Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("Title")), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control149 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control149() As Global.System.Web.UI.WebControls.LinkButton
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton

        ctrl = New Global.System.Web.UI.WebControls.LinkButton()

        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "LinkButton1"
        ctrl.CssClass = "GridHyperlink"
        ctrl.CommandName = "EditPassword"

        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control150
        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl
        __parser.AddParsedSubObject(__ctrl1)

        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control149

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 48717, 329, False)


        Return ctrl
    End Function

    '''<summary>
    '''__DataBinding__control149 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control149(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim c As Global.System.Web.UI.WebControls.LinkButton = DirectCast(sender, Global.System.Web.UI.WebControls.LinkButton)
        Dim Container As Global.Telerik.Web.UI.GridItem = DirectCast(c.BindingContainer, Global.Telerik.Web.UI.GridItem)
        c.CommandArgument = Global.System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}", Me.Eval("PasswordID"), Me.Eval("PasswordListID"), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordList")), Me.Eval("Permissions")), Global.System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control151 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control151() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & Space(73) & "<div style=""float: right;"">" & vbCrLf & Space(76))

        ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 49046, 182, True)


        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control152 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control152() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image()

        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "NotesImage"
        ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0!, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(14.0!, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(14.0!, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")

        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control152

        Me.__PageInspector_SetTraceData(ctrl, Nothing, 49228, 739, False)


        Return ctrl
    End Function

End Class
End Namespace
