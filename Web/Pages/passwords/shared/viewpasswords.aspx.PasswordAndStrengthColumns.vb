Option Explicit On

Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    ''' <summary>
    ''' Builds the row's "PasswordHidden" div, which is the child at index 2 of the Password
    ''' template and is rendered only when the session asks for passwords to be hidden. Its children
    ''' are a leading data-bound literal, an image and a trailing literal, added in the order they
    ''' should appear.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control490() As HtmlGenericControl
        Dim passwordHiddenDiv As New HtmlGenericControl("div")
        passwordHiddenDiv.TemplateControl = Me
        passwordHiddenDiv.ID = "PasswordHidden"
        Dim leadingLiteral As DataBoundLiteralControl = __BuildControl__control491()
        Dim hiddenImage As WebControls.Image
        Dim trailingLiteral As LiteralControl
        ' Children go in through IParserAccessor, as the page parser adds them, so the Controls
        ' collection keeps the order they are added in here.
        Dim parser As IParserAccessor = passwordHiddenDiv
        parser.AddParsedSubObject(leadingLiteral)
        hiddenImage = __BuildControl__control492()
        parser.AddParsedSubObject(hiddenImage)
        trailingLiteral = __BuildControl__control493()
        parser.AddParsedSubObject(trailingLiteral)
        __PageInspector_SetTraceData(New Object() {passwordHiddenDiv, Nothing, 133133, 550, False})
        Return passwordHiddenDiv
    End Function

    ''' <summary>
    ''' Label text for the checked-out div. LiteralControl writes its text as it is, so the
    ''' &amp;nbsp; entities reach the browser as markup and give two non-breaking spaces.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control495() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                Checked Out&nbsp;&nbsp;")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 133832, 73, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control496() As ImageButton
        Dim checkedOutButton As New ImageButton()
        ' The skin is applied before the explicit settings below, so the ID, border, image and
        ' style set here take precedence over any skin values.
        checkedOutButton.ApplyStyleSheetSkin(Me)
        checkedOutButton.ID = "CheckedOutImage"
        checkedOutButton.BorderWidth = New Unit(0.0, UnitType.Pixel)
        checkedOutButton.ImageUrl = "/images/white-info-16.png"
        ' Set through IAttributeAccessor, so the style is written as a raw attribute string rather
        ' than through the control's Style collection.
        CType(checkedOutButton, IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        __PageInspector_SetTraceData(New Object() {checkedOutButton, Nothing, 133905, 160, False})
        Return checkedOutButton
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control497() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 134065, 50, True})
        Return literal
    End Function

    ''' <summary>
    ''' Tooltip attached to the checked-out info icon of the same row; its text content is not built
    ''' in this method.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control498() As RadToolTip
        Dim toolTip As New RadToolTip()
        toolTip.ApplyStyleSheetSkin(Me)
        toolTip.ID = "CheckedOutToolTip"
        ' Must equal the ID given to the ImageButton in __BuildControl__control496. The target is
        ' found by that ID, so renaming either one alone detaches the tooltip.
        toolTip.TargetControlID = "CheckedOutImage"
        toolTip.CssClass = "NotesRadToolTip"
        toolTip.RelativeTo = ToolTipRelativeDisplay.Element
        toolTip.Position = ToolTipPosition.BottomCenter
        toolTip.Skin = "Silk"
        ' Sticky keeps the tooltip open while the pointer moves from the icon onto it.
        toolTip.Sticky = True
        __PageInspector_SetTraceData(New Object() {toolTip, Nothing, 134115, 211, False})
        Return toolTip
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control499() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                            ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 134326, 46, True})
        Return literal
    End Function

    ''' <summary>
    ''' Assembles the "PasswordCheckedOut" div, child index 3 of the Password template: the label
    ''' text, the info icon, a spacer, the tooltip and a trailing literal, added in the order they
    ''' render.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control494() As HtmlGenericControl
        Dim checkedOutDiv As New HtmlGenericControl("div")
        checkedOutDiv.TemplateControl = Me
        checkedOutDiv.ID = "PasswordCheckedOut"
        Dim labelLiteral As LiteralControl = __BuildControl__control495()
        Dim checkedOutButton As ImageButton
        Dim spacerLiteral As LiteralControl
        Dim toolTip As RadToolTip
        Dim trailingLiteral As LiteralControl
        Dim parser As IParserAccessor = checkedOutDiv
        parser.AddParsedSubObject(labelLiteral)
        checkedOutButton = __BuildControl__control496()
        parser.AddParsedSubObject(checkedOutButton)
        spacerLiteral = __BuildControl__control497()
        parser.AddParsedSubObject(spacerLiteral)
        toolTip = __BuildControl__control498()
        parser.AddParsedSubObject(toolTip)
        trailingLiteral = __BuildControl__control499()
        parser.AddParsedSubObject(trailingLiteral)
        __PageInspector_SetTraceData(New Object() {checkedOutDiv, Nothing, 133788, 590, False})
        Return checkedOutDiv
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control501() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                Requires Checkout" & vbCrLf & "                                            ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 134520, 113, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the "PasswordRequiresCheckOut" div, child index 4 of the template, which holds only
    ''' static "Requires Checkout" text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control500() As HtmlGenericControl
        Dim requiresCheckOutDiv As New HtmlGenericControl("div")
        requiresCheckOutDiv.TemplateControl = Me
        requiresCheckOutDiv.ID = "PasswordRequiresCheckOut"
        Dim labelLiteral As LiteralControl = __BuildControl__control501()
        Dim parser As IParserAccessor = requiresCheckOutDiv
        parser.AddParsedSubObject(labelLiteral)
        __PageInspector_SetTraceData(New Object() {requiresCheckOutDiv, Nothing, 134470, 169, False})
        Return requiresCheckOutDiv
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control503() As DataBoundLiteralControl
        ' Two static slots and one bound slot, so the control renders static 0, then the bound
        ' masked value, then static 1. The indentation text sits around the value.
        Dim literal As New DataBoundLiteralControl(2, 1)
        literal.SetStaticString(0, vbCrLf & "                                                ")
        literal.SetStaticString(1, vbCrLf & "                                            ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control503
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 134755, 193, False})
        Return literal
    End Function

    ''' <summary>
    ''' DataBinding handler for the masked literal. It runs once per grid row while that row is
    ''' bound and fills bound slot 0.
    ''' </summary>
    Public Sub __DataBind__control503(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim container As GridItem = CType(target.BindingContainer, GridItem)
        ' When the HTML-encoded Password field is empty, the slot gets "&nbsp;" so the cell still
        ' has content. Otherwise it gets MaskPassword of the same field, read through Page.Eval.
        ' IIf evaluates both of its arguments, so MaskPassword is called for empty passwords too.
        target.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "Password").ToString()) = "", "&nbsp;", MaskPassword(CStr(Eval("Password")))), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Builds "MaskedPasswordAdminAreaDiv", child index 5 of the template, which wraps the
    ''' masked-password literal.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control502() As HtmlGenericControl
        Dim maskedAdminDiv As New HtmlGenericControl("div")
        maskedAdminDiv.TemplateControl = Me
        maskedAdminDiv.ID = "MaskedPasswordAdminAreaDiv"
        ' Starts invisible, so rendering it at index 5 produces nothing unless Visible is turned
        ' on elsewhere.
        maskedAdminDiv.Visible = False
        Dim maskedLiteral As DataBoundLiteralControl = __BuildControl__control503()
        Dim parser As IParserAccessor = maskedAdminDiv
        parser.AddParsedSubObject(maskedLiteral)
        __PageInspector_SetTraceData(New Object() {maskedAdminDiv, Nothing, 134687, 313, False})
        Return maskedAdminDiv
    End Function

    ''' <summary>
    ''' Template instantiation method for the Password column. It is called for each grid row with
    ''' that row's container and adds six divs at fixed positions 0 to 5.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control479(ByVal __ctrl As Control)
        Dim firstDiv As HtmlGenericControl = __BuildControl__control480()
        Dim secondDiv, passwordHiddenDiv, checkedOutDiv, requiresCheckOutDiv, maskedAdminDiv As HtmlGenericControl
        ' The render delegate below reads these children by index, so the order of the
        ' AddParsedSubObject calls must not change.
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(firstDiv)
        secondDiv = __BuildControl__control485()
        parser.AddParsedSubObject(secondDiv)
        passwordHiddenDiv = __BuildControl__control490()
        parser.AddParsedSubObject(passwordHiddenDiv)
        checkedOutDiv = __BuildControl__control494()
        parser.AddParsedSubObject(checkedOutDiv)
        requiresCheckOutDiv = __BuildControl__control500()
        parser.AddParsedSubObject(requiresCheckOutDiv)
        maskedAdminDiv = __BuildControl__control502()
        parser.AddParsedSubObject(maskedAdminDiv)
        ' Replaces the container's normal child rendering with __Render__control479, which emits
        ' the literal text and chooses which children to draw.
        __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __Render__control479))
    End Sub

    ''' <summary>
    ''' Custom render for the Password cell. The Begin/EndRenderTracing pairs only bracket each
    ''' piece of output for the page-inspector hooks and do not change what is written.
    ''' </summary>
    Private Sub __Render__control479(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        __PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/viewpasswords.aspx", 129940, 46, True})
        __w.Write(vbCrLf & "                                            ")
        __PageInspector_EndRenderTracing(New Object() {__w})
        __PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/viewpasswords.aspx", 129986, 41, False})
        ' Chooses between showing the password and hiding it. When HidePasswords compares equal to
        ' False, children 0 and 1 are rendered, each followed by a written closing div tag.
        ' Otherwise child 2, the hidden placeholder, is rendered.
        If Session("HidePasswords") = False Then
            __PageInspector_EndRenderTracing(New Object() {__w})
            ' Index 0 is the div from __BuildControl__control480, the first child added in
            ' __BuildControl__control479.
            parameterContainer.Controls(0).RenderControl(__w)
            __PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/viewpasswords.aspx", 131422, 189, True})
            __w.Write(vbCrLf & "                                            </div>" & vbCrLf & "                                                                                         " & vbCrLf & "                                            ")
            __PageInspector_EndRenderTracing(New Object() {__w})
            parameterContainer.Controls(1).RenderControl(__w)
            __PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/viewpasswords.aspx", 132976, 98, True})
            __w.Write(vbCrLf & "                                            </div>" & vbCrLf & "                                            ")
            __PageInspector_EndRenderTracing(New Object() {__w})
            __PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/viewpasswords.aspx", 133074, 10, False})
        Else
            __PageInspector_EndRenderTracing(New Object() {__w})
            ' Index 2 is the PasswordHidden div from __BuildControl__control490.
            parameterContainer.Controls(2).RenderControl(__w)
            __PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/viewpasswords.aspx", 133683, 46, True})
            __w.Write(vbCrLf & "                                            ")
            __PageInspector_EndRenderTracing(New Object() {__w})
            __PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/viewpasswords.aspx", 133729, 11, False})
        End If
        __PageInspector_EndRenderTracing(New Object() {__w})
        ' Children 3, 4 and 5, the checked-out, requires-checkout and masked-admin divs, are
        ' rendered for every row whatever the session flag. Whether each one shows depends on its
        ' own Visible state.
        parameterContainer.Controls(3).RenderControl(__w)
        __PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/viewpasswords.aspx", 134378, 92, True})
        __w.Write(vbCrLf & "                                            " & vbCrLf & "                                            ")
        __PageInspector_EndRenderTracing(New Object() {__w})
        parameterContainer.Controls(4).RenderControl(__w)
        __PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/viewpasswords.aspx", 134639, 48, True})
        __w.Write(vbCrLf & vbCrLf & "                                            ")
        __PageInspector_EndRenderTracing(New Object() {__w})
        parameterContainer.Controls(5).RenderControl(__w)
        __PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate7/passwords/shared/viewpasswords.aspx", 135000, 44, True})
        __w.Write(vbCrLf & vbCrLf & "                                        ")
        __PageInspector_EndRenderTracing(New Object() {__w})
    End Sub

    ''' <summary>
    ''' Password grid column. Its cells come from the compiled template rather than from DataField,
    ''' and DataField and UniqueName give the column the key "Password".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control478() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        ' Wraps __BuildControl__control479 as a bindable item template. The second argument is
        ' Nothing, so no extract-values method is supplied.
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control479), Nothing)
        column.HeaderText = "Password"
        column.UniqueName = "Password"
        column.DataField = "Password"
        ' Filtering is turned off for this column.
        column.AllowFiltering = False
        column.AutoPostBackOnFilter = True
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control506() As LiteralControl
        Dim literal As New LiteralControl("  " & vbCrLf & "                                            ")
        literal.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 135361, 48, True})
        Return literal
    End Function

    ''' <summary>
    ''' The strength image gets its URL only while the row is being bound, through the DataBinding
    ''' handler attached below.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control507() As WebControls.Image
        Dim strengthImage As New WebControls.Image()
        strengthImage.TemplateControl = Me
        strengthImage.ApplyStyleSheetSkin(Me)
        strengthImage.ID = "PasswordStrengthImage"
        strengthImage.BorderWidth = New Unit(0.0, UnitType.Pixel)
        CType(strengthImage, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
        AddHandler strengthImage.DataBinding, AddressOf __DataBinding__control507
        __PageInspector_SetTraceData(New Object() {strengthImage, Nothing, 135409, 224, False})
        Return strengthImage
    End Function

    ''' <summary>
    ''' Maps the row's PasswordStrength field to an image path through GetPasswordStrengthImage. The
    ''' field is turned into a string before the call, so the page method always receives text.
    ''' </summary>
    Public Sub __DataBinding__control507(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As WebControls.Image = CType(sender, WebControls.Image)
        Dim container As GridItem = CType(target.BindingContainer, GridItem)
        target.ImageUrl = Convert.ToString(GetPasswordStrengthImage(DataBinder.Eval(container.DataItem, "PasswordStrength").ToString()), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control508() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                        ")
        literal.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 135633, 42, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control505(ByVal __ctrl As Control)
        Dim leadingLiteral As LiteralControl = __BuildControl__control506()
        Dim strengthImage As WebControls.Image
        Dim trailingLiteral As LiteralControl
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(leadingLiteral)
        strengthImage = __BuildControl__control507()
        parser.AddParsedSubObject(strengthImage)
        trailingLiteral = __BuildControl__control508()
        parser.AddParsedSubObject(trailingLiteral)
    End Sub

    ''' <summary>
    ''' Password Strength column. Each cell holds only the image from __BuildControl__control505,
    ''' placed between two whitespace literals.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control504() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control505), Nothing)
        column.HeaderText = "Password Strength"
        column.UniqueName = "PasswordStrength"
        column.DataField = "PasswordStrength"
        column.AllowFiltering = False
        Return column
    End Function

    ''' <summary>
    ''' Date column on LastUpdated. With filtering enabled and AutoPostBackOnFilter set, a filter
    ''' change posts back.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control509() As GridDateTimeColumn
        Dim column As New GridDateTimeColumn()
        column.DataField = "LastUpdated"
        column.HeaderText = "Password Last Updated"
        column.SortExpression = "LastUpdated"
        column.UniqueName = "LastUpdated"
        column.DataType = GetType(DateTime)
        column.ItemStyle.Width = New Unit(165.0, UnitType.Pixel)
        column.HeaderStyle.Width = New Unit(165.0, UnitType.Pixel)
        ' The filter box is 140 px, 25 px narrower than the 165 px column.
        column.FilterControlWidth = New Unit(140.0, UnitType.Pixel)
        column.AutoPostBackOnFilter = True
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control512() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                             ")
        literal.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 136462, 47, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control514() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                 ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 136549, 51, True})
        Return literal
    End Function

    ''' <summary>
    ''' Per-row reset/audit icon. Clicking it first runs the ShowAuditingFiltering() script in the
    ''' browser and then posts back a "FilterAuditing" command with this row's PasswordID as its
    ''' argument.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control515() As ImageButton
        Dim resetButton As New ImageButton()
        resetButton.ApplyStyleSheetSkin(Me)
        resetButton.ID = "ResetStatusImage"
        resetButton.BorderWidth = New Unit(0.0, UnitType.Pixel)
        ' The command name is what an ItemCommand handler would match on. Changing it here alone
        ' would stop such a handler from recognising the click.
        resetButton.CommandName = "FilterAuditing"
        resetButton.OnClientClick = "ShowAuditingFiltering();"
        CType(resetButton, IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        AddHandler resetButton.DataBinding, AddressOf __DataBinding__control515
        __PageInspector_SetTraceData(New Object() {resetButton, Nothing, 136600, 307, False})
        Return resetButton
    End Function

    ''' <summary>
    ''' Sets the per-row command argument and icon during data binding, so both reflect the row
    ''' being bound at that moment.
    ''' </summary>
    Public Sub __DataBinding__control515(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As ImageButton = CType(sender, ImageButton)
        Dim container As GridItem = CType(target.BindingContainer, GridItem)
        ' String.Format("{0}", …) turns PasswordID into text, for example an ID of 42 becomes
        ' "42".
        target.CommandArgument = Convert.ToString(String.Format("{0}", Eval("PasswordID")), CultureInfo.CurrentCulture)
        ' The icon path comes directly from the row's ResetImage field.
        target.ImageUrl = Convert.ToString(Eval("ResetImage").ToString(), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control516() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                 ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 136907, 51, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control518() As DataBoundLiteralControl
        ' One static slot and one bound slot. The static slot is never set, so only the bound
        ' tooltip text is written.
        Dim literal As New DataBoundLiteralControl(1, 1)
        AddHandler literal.DataBinding, AddressOf __DataBind__control518
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 137147, 36, False})
        Return literal
    End Function

    ''' <summary>
    ''' Writes the row's ResetTooltip field into bound slot 0 when the row binds.
    ''' </summary>
    Public Sub __DataBind__control518(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim container As GridItem = CType(target.BindingContainer, GridItem)
        target.SetDataBoundString(0, Convert.ToString(Eval("ResetTooltip").ToString(), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Sticky tooltip on the reset icon whose content is the data-bound ResetTooltip literal.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control517() As RadToolTip
        Dim toolTip As New RadToolTip()
        toolTip.ApplyStyleSheetSkin(Me)
        toolTip.ID = "ResetRadToolTip"
        ' Must match "ResetStatusImage", the ID set in __BuildControl__control515, or the tooltip
        ' loses its target.
        toolTip.TargetControlID = "ResetStatusImage"
        toolTip.CssClass = "NotesRadToolTip"
        toolTip.RelativeTo = ToolTipRelativeDisplay.Element
        toolTip.Position = ToolTipPosition.BottomCenter
        toolTip.Skin = "Silk"
        toolTip.Sticky = True
        Dim tooltipLiteral As DataBoundLiteralControl = __BuildControl__control518()
        Dim parser As IParserAccessor = toolTip
        parser.AddParsedSubObject(tooltipLiteral)
        __PageInspector_SetTraceData(New Object() {toolTip, Nothing, 136958, 246, False})
        Return toolTip
    End Function

    ''' <summary>
    ''' Whitespace literal that closes this block. Like the other literals it is registered with the
    ''' page-inspector hook before it is returned.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control519() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                             ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 137204, 47, True})
        Return literal
    End Function

End Class
End Namespace
