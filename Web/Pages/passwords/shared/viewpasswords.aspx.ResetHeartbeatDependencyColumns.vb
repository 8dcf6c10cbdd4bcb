Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    ''' <summary>
    ''' Builds the "NoPendingReset" div with five children, each made by its own builder. The order
    ''' of the AddParsedSubObject calls is the order in which they render. The div is returned
    ''' rather than attached here, so it joins the row only when control511 adds it to the cell
    ''' container.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control513() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        __ctrl.TemplateControl = Me

        ' This ID only has to be unique inside its naming container. Because control511 runs once
        ' per grid item, every row gets its own "NoPendingReset" div, so any lookup by this ID
        ' must search within the row, not the whole page.
        __ctrl.ID = "NoPendingReset"

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = __BuildControl__control514()
        Dim __ctrl2 As Global.System.Web.UI.WebControls.ImageButton
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        Dim __ctrl4 As Global.Telerik.Web.UI.RadToolTip
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl

        ' Children are added through IParserAccessor, the same path the page parser uses. For an
        ' HtmlGenericControl this appends to Controls in call order.
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(__ctrl1)

        __ctrl2 = __BuildControl__control515()
        __parser.AddParsedSubObject(__ctrl2)

        __ctrl3 = __BuildControl__control516()
        __parser.AddParsedSubObject(__ctrl3)

        __ctrl4 = __BuildControl__control517()
        __parser.AddParsedSubObject(__ctrl4)

        __ctrl5 = __BuildControl__control519()
        __parser.AddParsedSubObject(__ctrl5)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 136509, 748, False})

        Return __ctrl

    End Function


    ''' <summary>
    ''' Returns the whitespace literal that sits between the two status divs in the Reset Status
    ''' cell. The text is a CRLF plus indentation, which keeps the rendered HTML laid out like the
    ''' markup.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control520() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl()

        __ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "

        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 137257, 46, True})

        Return __ctrl

    End Function


    ''' <summary>
    ''' Returns the "Queued" label that leads the PendingReset div. LiteralControl writes Text
    ''' without encoding, so the two &amp;nbsp; entities render as two non-breaking spaces that keep
    ''' the label apart from the image button that follows it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control522() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl()

        __ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                Queued&nbsp;&nbsp;"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 137341, 68, True})

        Return __ctrl

    End Function


    ''' <summary>
    ''' Builds the image button inside PendingReset. A click first runs OnClientClick in the
    ''' browser, then posts back. The command event, carrying CommandName
    ''' "RefreshGridsPendingReset", bubbles up to the containing grid. No CommandArgument is set, so
    ''' handlers get an empty argument, unlike ValidationStatusImage and DependenciesButton, which
    ''' carry PasswordID.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control523() As Global.System.Web.UI.WebControls.ImageButton

        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton

        __ctrl = New Global.System.Web.UI.WebControls.ImageButton()

        ' The skin is applied before the explicit assignments below, so every property set
        ' afterwards overrides the same property from the theme skin.
        __ctrl.ApplyStyleSheetSkin(Me)

        ' PendingResetToolTip finds this button through TargetControlID by exactly this string.
        ' Renaming one side without the other leaves the tooltip with no target.
        __ctrl.ID = "PendingResetImage"

        __ctrl.CommandName = "RefreshGridsPendingReset"

        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.ImageUrl = "/images/white-info-16.png"

        ' The script has no return statement, so it does not cancel the click, and the postback
        ' follows the message.
        __ctrl.OnClientClick = "displayPopupMessage('Grids have been refreshed.');"

        ' IAttributeAccessor writes the raw attribute as given, so this CSS reaches the rendered
        ' element unchanged and lines the icon up with the top of the "Queued" text.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 137409, 268, False})

        Return __ctrl

    End Function


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control524() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl()

        __ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 137677, 50, True})

        Return __ctrl

    End Function


    ''' <summary>
    ''' Builds the tooltip attached to PendingResetImage in the same row. The casts only select the
    ''' base type that declares each property and do not change behavior. RelativeTo Element with
    ''' BottomCenter places the tooltip under the middle of its target, and Sticky keeps it open
    ''' while the pointer is over it. This tooltip gets no child content here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control525() As Global.Telerik.Web.UI.RadToolTip

        Dim __ctrl As Global.Telerik.Web.UI.RadToolTip

        __ctrl = New Global.Telerik.Web.UI.RadToolTip()

        CType(__ctrl, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)

        CType(__ctrl, Global.System.Web.UI.Control).ID = "PendingResetToolTip"

        ' This must stay equal to the ID set in control523. Since both controls are built into the
        ' same cell, each row's tooltip attaches to that row's button.
        __ctrl.TargetControlID = "PendingResetImage"

        CType(__ctrl, Global.Telerik.Web.UI.RadWebControl).CssClass = "NotesRadToolTip"

        CType(__ctrl, Global.Telerik.Web.UI.RadToolTipBase).RelativeTo = Global.Telerik.Web.UI.ToolTipRelativeDisplay.Element

        CType(__ctrl, Global.Telerik.Web.UI.RadToolTipBase).Position = Global.Telerik.Web.UI.ToolTipPosition.BottomCenter

        CType(__ctrl, Global.Telerik.Web.UI.RadWebControl).Skin = "Silk"

        CType(__ctrl, Global.Telerik.Web.UI.RadToolTipBase).Sticky = True

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 137727, 215, False})

        Return __ctrl

    End Function


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control526() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl()

        __ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                             "

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 137942, 47, True})

        Return __ctrl

    End Function


    ''' <summary>
    ''' Builds the "PendingReset" div with the same shape as NoPendingReset: literal, image button,
    ''' literal, tooltip, literal. Neither div builder sets Visible, so both divs render in every
    ''' cell unless something changes them after the template is instantiated.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control521() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        __ctrl.TemplateControl = Me

        __ctrl.ID = "PendingReset"

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = __BuildControl__control522()
        Dim __ctrl2 As Global.System.Web.UI.WebControls.ImageButton
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        Dim __ctrl4 As Global.Telerik.Web.UI.RadToolTip
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(__ctrl1)

        __ctrl2 = __BuildControl__control523()
        __parser.AddParsedSubObject(__ctrl2)

        __ctrl3 = __BuildControl__control524()
        __parser.AddParsedSubObject(__ctrl3)

        __ctrl4 = __BuildControl__control525()
        __parser.AddParsedSubObject(__ctrl4)

        __ctrl5 = __BuildControl__control526()
        __parser.AddParsedSubObject(__ctrl5)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 137303, 692, False})

        Return __ctrl

    End Function


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control527() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl()

        __ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "

        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 137995, 42, True})

        Return __ctrl

    End Function


    ''' <summary>
    ''' This is the ItemTemplate build method of the Reset Status column. The grid calls it once for
    ''' each item it instantiates and passes that item's cell container in __ctrl. The children are
    ''' attached straight to that container, so nothing is returned. Each call makes a fresh set:
    ''' whitespace, NoPendingReset, whitespace, PendingReset, whitespace.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control511(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = __BuildControl__control512()
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(__ctrl1)

        __ctrl2 = __BuildControl__control513()
        __parser.AddParsedSubObject(__ctrl2)

        __ctrl3 = __BuildControl__control520()
        __parser.AddParsedSubObject(__ctrl3)

        __ctrl4 = __BuildControl__control521()
        __parser.AddParsedSubObject(__ctrl4)

        __ctrl5 = __BuildControl__control527()
        __parser.AddParsedSubObject(__ctrl5)

    End Sub


    ''' <summary>
    ''' Builds the "Reset Status" column. Its cells come from control511, and it has no DataField,
    ''' so sorting relies on "ResetStatus" being a sortable field of the grid's data source.
    ''' Filtering is turned off for this column.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control510() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn()

        ' The second constructor argument is Nothing, so no extract-values method is supplied.
        ' This template supports only one-way binding and returns no values from the cell when the
        ' grid updates.
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control511), Nothing)

        __ctrl.UniqueName = "ResetStatus"

        __ctrl.Visible = True

        __ctrl.SortExpression = "ResetStatus"

        __ctrl.HeaderText = "Reset Status"

        __ctrl.DataType = GetType(System.String)

        __ctrl.AllowFiltering = False

        __ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center

        __ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center

        ' The width is set on the header style only: 85 pixels. Item cells keep their default
        ' width and line up under the header cell in the rendered table.
        __ctrl.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(85.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Return __ctrl

    End Function


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control530() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl()

        __ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                             "

        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 138497, 47, True})

        Return __ctrl

    End Function


    ''' <summary>
    ''' Builds the heartbeat image button. Unlike PendingResetImage, it gets its ImageUrl and
    ''' CommandArgument per row in __DataBinding__control531 rather than here. A click runs
    ''' ShowAuditingFiltering() in the browser, then posts back a "FilterAuditing" command carrying
    ''' the row's PasswordID.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control531() As Global.System.Web.UI.WebControls.ImageButton

        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton

        __ctrl = New Global.System.Web.UI.WebControls.ImageButton()

        __ctrl.TemplateControl = Me

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "ValidationStatusImage"

        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.CommandName = "FilterAuditing"

        __ctrl.OnClientClick = "ShowAuditingFiltering();"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")

        ' The handler runs only when DataBind reaches this button. Until the grid binds the item,
        ' ImageUrl and CommandArgument stay empty.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control531

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 138544, 316, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Binding handler for ValidationStatusImage. The CType on BindingContainer needs the button to
    ''' sit inside a GridItem; any other container makes the cast throw InvalidCastException.
    ''' Me.Eval reads from the data item on top of the page's data-binding context, which during
    ''' this event is the row being bound.
    ''' </summary>
    Public Sub __DataBinding__control531(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim Container As Global.Telerik.Web.UI.GridItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton = CType(sender, Global.System.Web.UI.WebControls.ImageButton)
        Container = CType(CType(__ctrl.BindingContainer, Object), Global.Telerik.Web.UI.GridItem)

        ' For example, PasswordID 42 becomes the string "42" in CommandArgument, so the grid's
        ' command handler receives text and must convert it back. String.Format turns a Nothing
        ' argument into an empty string.
        __ctrl.CommandArgument = System.Convert.ToString(String.Format("{0}", Me.Eval("PasswordID")), System.Globalization.CultureInfo.CurrentCulture)
        ' HeartbeatImage is used as the URL unchanged. A DBNull value gives an empty string and so
        ' no image. The value must not be Nothing, because ToString is called on it directly.
        __ctrl.ImageUrl = System.Convert.ToString(Me.Eval("HeartbeatImage").ToString(), System.Globalization.CultureInfo.CurrentCulture)
    End Sub


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control532() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl()

        __ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                             "

        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 138860, 47, True})

        Return __ctrl

    End Function


    ''' <summary>
    ''' DataBoundLiteralControl(1, 1) reserves one static string and one data-bound string. Only
    ''' bound slot 0 is filled, in __DataBind__control534, and the static slot is never set. The
    ''' rendered text is therefore just the tooltip value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control534() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control534

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 139105, 40, False})

        Return __ctrl

    End Function

    ''' <summary>
    ''' Fills the tooltip body from HeartbeatTooltip for the row being bound. As in control531's
    ''' handler, DBNull gives an empty string, and the field must not be Nothing because ToString is
    ''' called on it.
    ''' </summary>
    Public Sub __DataBind__control534(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim Container As Global.Telerik.Web.UI.GridItem
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(CType(__ctrl.BindingContainer, Object), Global.Telerik.Web.UI.GridItem)

        __ctrl.SetDataBoundString(0, System.Convert.ToString(Me.Eval("HeartbeatTooltip").ToString(), System.Globalization.CultureInfo.CurrentCulture))
    End Sub


    ''' <summary>
    ''' Builds the heartbeat tooltip. Its TargetControlID must match ValidationStatusImage, built in
    ''' the same cell. Unlike PendingResetToolTip, it holds a bound child literal, so its text
    ''' differs per row. Placement and stickiness match the Reset Status tooltip.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control533() As Global.Telerik.Web.UI.RadToolTip

        Dim __ctrl As Global.Telerik.Web.UI.RadToolTip

        __ctrl = New Global.Telerik.Web.UI.RadToolTip()

        CType(__ctrl, Global.System.Web.UI.Control).TemplateControl = Me

        CType(__ctrl, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)

        CType(__ctrl, Global.System.Web.UI.Control).ID = "HeartbeatRadToolTip"

        __ctrl.TargetControlID = "ValidationStatusImage"

        CType(__ctrl, Global.Telerik.Web.UI.RadWebControl).CssClass = "NotesRadToolTip"

        CType(__ctrl, Global.Telerik.Web.UI.RadToolTipBase).RelativeTo = Global.Telerik.Web.UI.ToolTipRelativeDisplay.Element

        CType(__ctrl, Global.Telerik.Web.UI.RadToolTipBase).Position = Global.Telerik.Web.UI.ToolTipPosition.BottomCenter

        CType(__ctrl, Global.Telerik.Web.UI.RadWebControl).Skin = "Silk"

        CType(__ctrl, Global.Telerik.Web.UI.RadToolTipBase).Sticky = True

        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl = __BuildControl__control534()

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        ' The bound literal becomes the tooltip's content. It is bound together with the rest of
        ' the row when the grid data-binds the item.
        __parser.AddParsedSubObject(__ctrl1)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 138907, 259, False})

        Return __ctrl

    End Function


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control535() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl()

        __ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "

        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 139166, 42, True})

        Return __ctrl

    End Function


    ''' <summary>
    ''' This is the ItemTemplate build method of the Heartbeat Status column. It runs once per grid
    ''' item and adds whitespace, the image button, whitespace, the tooltip and whitespace, in that
    ''' order, directly to the cell container.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control529(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = __BuildControl__control530()
        Dim __ctrl2 As Global.System.Web.UI.WebControls.ImageButton
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        Dim __ctrl4 As Global.Telerik.Web.UI.RadToolTip
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(__ctrl1)

        __ctrl2 = __BuildControl__control531()
        __parser.AddParsedSubObject(__ctrl2)

        __ctrl3 = __BuildControl__control532()
        __parser.AddParsedSubObject(__ctrl3)

        __ctrl4 = __BuildControl__control533()
        __parser.AddParsedSubObject(__ctrl4)

        __ctrl5 = __BuildControl__control535()
        __parser.AddParsedSubObject(__ctrl5)

    End Sub


    ''' <summary>
    ''' Builds the "Heartbeat Status" column. It mirrors the Reset Status column but is 115 pixels
    ''' wide, takes its cells from control529 and sorts by "HeartbeatStatus".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control528() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn()

        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control529), Nothing)

        __ctrl.UniqueName = "HeartbeatStatus"

        __ctrl.Visible = True

        __ctrl.SortExpression = "HeartbeatStatus"

        __ctrl.HeaderText = "Heartbeat Status"

        __ctrl.DataType = GetType(System.String)

        __ctrl.AllowFiltering = False

        __ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center

        __ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center

        __ctrl.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(115.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Return __ctrl

    End Function


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control538() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl()

        __ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "

        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 139688, 46, True})

        Return __ctrl

    End Function


    ''' <summary>
    ''' Builds the link text for DependenciesButton. It uses the same one-static, one-bound layout
    ''' as control534, and only bound slot 0 is ever set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control540() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control540

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 139907, 50, False})

        Return __ctrl

    End Function

    Public Sub __DataBind__control540(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim Container As Global.Telerik.Web.UI.GridItem
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(CType(__ctrl.BindingContainer, Object), Global.Telerik.Web.UI.GridItem)

        ' The Dependencies value is HTML-encoded before it is written. For example, "A & B"
        ' becomes "A &amp; B", so it displays literally inside the link.
        __ctrl.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("Dependencies")), System.Globalization.CultureInfo.CurrentCulture))
    End Sub


    ''' <summary>
    ''' Builds the Dependencies link. Its visible text is the bound literal child, not the Text
    ''' property. A click posts back a "Dependencies" command whose argument is the row's
    ''' PasswordID, set in __DataBinding__control539.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control539() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton()

        __ctrl.TemplateControl = Me

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "DependenciesButton"

        __ctrl.CssClass = "GridHyperlink"

        __ctrl.CommandName = "Dependencies"

        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl = __BuildControl__control540()

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        ' This adds a DataBoundLiteralControl, not a LiteralControl, so it becomes a child
        ' control. The link then renders its children as the link body.
        __parser.AddParsedSubObject(__ctrl1)

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control539

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 139734, 240, False})

        Return __ctrl

    End Function

    Public Sub __DataBinding__control539(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim Container As Global.Telerik.Web.UI.GridItem
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton = CType(sender, Global.System.Web.UI.WebControls.LinkButton)
        Container = CType(CType(__ctrl.BindingContainer, Object), Global.Telerik.Web.UI.GridItem)

        ' CommandArgument is formatted the same way as on ValidationStatusImage: PasswordID 7
        ' becomes "7", and Nothing becomes an empty string.
        __ctrl.CommandArgument = System.Convert.ToString(String.Format("{0}", Me.Eval("PasswordID")), System.Globalization.CultureInfo.CurrentCulture)
    End Sub


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control541() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl()

        __ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "

        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 139974, 42, True})

        Return __ctrl

    End Function


    ''' <summary>
    ''' This is the ItemTemplate build method of the Dependencies column. It adds whitespace,
    ''' DependenciesButton and whitespace to each row's cell container.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control537(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = __BuildControl__control538()
        Dim __ctrl2 As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(__ctrl1)

        __ctrl2 = __BuildControl__control539()
        __parser.AddParsedSubObject(__ctrl2)

        __ctrl3 = __BuildControl__control541()
        __parser.AddParsedSubObject(__ctrl3)

    End Sub


    ''' <summary>
    ''' Takes the column's ItemStyle and changes nothing on it, so Dependencies cells keep only the
    ''' center alignment set in control536.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control542(ByVal __ctrl As Global.System.Web.UI.WebControls.TableItemStyle)

    End Sub


    ''' <summary>
    ''' Builds the "Dependencies" column. Unlike the two status columns, it also sets DataField to
    ''' "Dependencies" and turns off reordering. Its header is 50 pixels wide, and its cells come
    ''' from control537.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control536() As Global.Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn()

        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control537), Nothing)

        __ctrl.DataField = "Dependencies"

        __ctrl.UniqueName = "Dependencies"

        __ctrl.SortExpression = "Dependencies"

        __ctrl.HeaderText = "Dependencies"

        __ctrl.DataType = GetType(System.String)

        __ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center

        __ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center

        __ctrl.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(50.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Reorderable = False

        __ctrl.AllowFiltering = False

        __BuildControl__control542(__ctrl.ItemStyle)

        Return __ctrl

    End Function


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control545() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl()

        __ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "

        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 140577, 46, True})

        Return __ctrl

    End Function


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control547() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl()

        __ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                "

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 140672, 50, True})

        Return __ctrl

    End Function


    ''' <summary>
    ''' Builds the image inside PasswordResetEnabledDiv. Its picture is picked per row in
    ''' __DataBinding__control548. It is a plain Image, so clicks do not post back.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control548() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image()

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "PasswordResetEnabledEnabledImage"

        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control548

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 140722, 267, False})

        Return __ctrl

    End Function

    Public Sub __DataBinding__control548(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim Container As Global.Telerik.Web.UI.GridItem
        Dim __ctrl As Global.System.Web.UI.WebControls.Image = CType(sender, Global.System.Web.UI.WebControls.Image)
        Container = CType(CType(__ctrl.BindingContainer, Object), Global.Telerik.Web.UI.GridItem)

        ' This reads the field through DataBinder.Eval on Container.DataItem instead of Me.Eval,
        ' so it depends on Container being the GridItem. The comparison is exact text: "False"
        ' gives /images/no.png, while "True", "0" or an empty string give /images/yes.png. IIf
        ' evaluates both paths, but both are constant strings.
        __ctrl.ImageUrl = System.Convert.ToString(Global.Microsoft.VisualBasic.IIf(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "PasswordResetEnabled").ToString() = "False", "/images/no.png", "/images/yes.png"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub


    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control549() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl()

        __ctrl.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 140989, 46, True})

        Return __ctrl

    End Function


    ''' <summary>
    ''' Builds the "PasswordResetEnabledDiv" with the order literal, image, literal. Like the other
    ''' div builders, it returns the div for a caller to attach.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control546() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        __ctrl.TemplateControl = Me

        __ctrl.ID = "PasswordResetEnabledDiv"

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = __BuildControl__control547()
        Dim __ctrl2 As Global.System.Web.UI.WebControls.Image
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(__ctrl1)

        __ctrl2 = __BuildControl__control548()
        __parser.AddParsedSubObject(__ctrl2)

        __ctrl3 = __BuildControl__control549()
        __parser.AddParsedSubObject(__ctrl3)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 140623, 418, False})

        Return __ctrl

    End Function

End Class
End Namespace
