Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class default_aspx
    Inherits Global._default

    '''<summary>
    '''__BuildControl__control185 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control185() As System.Web.UI.WebControls.LinkButton
        ' Builds the Auditing Graphs row of the reports pop-out. The row works only in the
        ' browser. OnClientClick calls navMenuItemClicked with the row label and 'V_RadMenu', then
        ' returns false. Returning false from an onclick handler cancels the link's default
        ' action, so the LinkButton's postback link is never followed and no server Click event is
        ' raised by a click here.
        Dim __ctrl As System.Web.UI.WebControls.LinkButton
        __ctrl = New System.Web.UI.WebControls.LinkButton()
        ' __parser is the same button seen through IParserAccessor. AddParsedSubObject on it is
        ' how the label literal becomes the button's content, which supplies the visible link
        ' text.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        ' TemplateControl ties the button to this page as its owning template control, because the
        ' button is created inside an item template rather than added to the page's own tree.
        __ctrl.TemplateControl = Me
        ' The page's style sheet skin is applied before the explicit settings below, so CssClass,
        ' ID and the other properties set afterwards take precedence over any skin value.
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        ' The ID must stay unique among its siblings in the template. No page field is bound to
        ' this button, so server code can reach it only by searching the instantiated template for
        ' this ID.
        __ctrl.ID = "AuditingGraphsButton2"
        __ctrl.CssClass = "vPopOutMenuItem"
        ' With CausesValidation False, clicking the row does not trigger page validators.
        __ctrl.CausesValidation = False
        ' The label is written inside single quotes within a JavaScript call, so it must not
        ' contain an apostrophe, or the script string would end early.
        __ctrl.OnClientClick = "navMenuItemClicked('Auditing Graphs', 'V_RadMenu'); return false;"
        ' display: block !important makes each row fill the panel width and stack under the
        ' previous one. It also overrides any display rule from the vPopOutMenuItem class that
        ' lacks !important.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")
        ' The label literal comes from __BuildControl__control186 and is the button's only parsed
        ' child.
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control186()
        __parser.AddParsedSubObject(__ctrl1)
        ' The finished button is passed to __PageInspector_SetTraceData only after every property
        ' and child is set. The numeric arguments are fixed for this control, and the last
        ' argument is False here but True for the plain text literals in this class.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 116828, 395, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control187 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control187() As System.Web.UI.LiteralControl
        ' Creates the whitespace between the Auditing Graphs and Scheduled Reports buttons: a line
        ' break and indentation. The next button is a block element, so this text does not add a
        ' visible gap.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                                                ")
        ' TemplateControl is set here as on the other direct children of the item template. The
        ' label literals nested inside the buttons, such as __BuildControl__control189, do not set
        ' it.
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 117223, 66, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control189 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control189() As System.Web.UI.LiteralControl
        ' Creates the Scheduled Reports label, including its surrounding line break and
        ' indentation. The button takes this text as its content, so the whitespace sits inside
        ' the link, where HTML collapses it around the words.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                                                    Scheduled Reports" & vbCrLf & "                                                                ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 117520, 153, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control188 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control188() As System.Web.UI.WebControls.LinkButton
        ' Builds the Scheduled Reports row in the same pattern as __BuildControl__control185: same
        ' CssClass, CausesValidation False, a client call ending in return false, and a block
        ' style. Keeping these settings identical across rows makes all pop-out rows look and
        ' behave alike.
        Dim __ctrl As System.Web.UI.WebControls.LinkButton
        __ctrl = New System.Web.UI.WebControls.LinkButton()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "ScheduledReportsButton2"
        __ctrl.CssClass = "vPopOutMenuItem"
        __ctrl.CausesValidation = False
        ' The first argument, 'Scheduled Reports', matches the row's visible label. The second
        ' argument, 'V_RadMenu', is the same in every row of both pop-outs.
        __ctrl.OnClientClick = "navMenuItemClicked('Scheduled Reports', 'V_RadMenu'); return false;"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control189()
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 117289, 401, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control190 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control190() As System.Web.UI.LiteralControl
        ' Creates the trailing whitespace that closes the reports template. Its indentation is
        ' shorter than the literals between buttons.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 117690, 58, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control180 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control180(ByVal __ctrl As System.Web.UI.Control)
        ' Fills one container with the reports pop-out contents. CompiledTemplateBuilder calls
        ' this method each time the item template is instantiated, so each call creates fresh
        ' controls. The container arrives as a plain Control and is used only through
        ' IParserAccessor. Children are added in a fixed order, which is also their render order:
        ' a literal, a button, then alternating literal and button pairs, ending with a literal.
        ' Swapping two AddParsedSubObject calls reorders the menu rows.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        ' The first child is the literal from __BuildControl__control181, placed before any
        ' button.
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control181()
        __parser.AddParsedSubObject(__ctrl1)

        ' The first button, from __BuildControl__control182, is the top row of the reports panel.
        Dim __ctrl2 As System.Web.UI.WebControls.LinkButton = Me.__BuildControl__control182()
        __parser.AddParsedSubObject(__ctrl2)

        ' The literal from __BuildControl__control184 separates the first and second buttons.
        Dim __ctrl3 As System.Web.UI.LiteralControl = Me.__BuildControl__control184()
        __parser.AddParsedSubObject(__ctrl3)

        ' Auditing Graphs is the second button row.
        Dim __ctrl4 As System.Web.UI.WebControls.LinkButton = Me.__BuildControl__control185()
        __parser.AddParsedSubObject(__ctrl4)

        ' Whitespace separates Auditing Graphs from Scheduled Reports.
        Dim __ctrl5 As System.Web.UI.LiteralControl = Me.__BuildControl__control187()
        __parser.AddParsedSubObject(__ctrl5)

        ' Scheduled Reports is the third and last button row.
        Dim __ctrl6 As System.Web.UI.WebControls.LinkButton = Me.__BuildControl__control188()
        __parser.AddParsedSubObject(__ctrl6)

        ' The trailing whitespace must stay last so the template ends as the markup does.
        Dim __ctrl7 As System.Web.UI.LiteralControl = Me.__BuildControl__control190()
        __parser.AddParsedSubObject(__ctrl7)
    End Sub

    '''<summary>
    '''__BuildControl__control179 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control179() As Telerik.Web.UI.RadMenuItem
        ' Builds the only child item of the Reports top item. The item has no text of its own;
        ' everything it shows comes from ItemTemplate. Its 260 px width therefore sets the width
        ' of the dropdown panel, compared with the 36 px icon item it hangs from. The value
        ' 'ReportsTemplate' distinguishes this item from its parent, whose value is 'Reports'.
        Dim __ctrl As New Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        ' Only a delegate to __BuildControl__control180 is stored here. None of the row controls
        ' exist until the menu instantiates the template into a container.
        __ctrl.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control180)
        ' Unit(260.0R, Pixel) renders as a width of 260px.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(260.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Value = "ReportsTemplate"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 115747, 2092, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control178 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control178(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)
        ' Adds exactly one templated item to the Reports item's child collection. The collection
        ' is passed in by its owner, so the new item attaches to that parent and is not returned.
        Dim __item As Telerik.Web.UI.RadMenuItem

        __item = Me.__BuildControl__control179()
        __ctrl.Add(__item)
    End Sub

    '''<summary>
    '''__BuildControl__control176 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control176() As Telerik.Web.UI.RadMenuItem
        ' Builds the Reports top item, shown as a 36 x 30 px icon. Its raw onclick attribute calls
        ' navMenuItemClicked with 'Auditing' and returns false, so clicking the icon is handled in
        ' the browser without navigating. Because the menu has ClickToOpen set to False, the child
        ' panel opens on hover, not on this click.
        Dim __ctrl As New Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Value = "Reports"
        ' OffsetY -11 moves the child panel 11 px up from its default placement. OffsetX 0 leaves
        ' it in place horizontally. The Preferences item uses the same offsets, so both panels
        ' line up.
        __ctrl.GroupSettings.OffsetY = -11
        __ctrl.GroupSettings.OffsetX = 0
        __ctrl.Width = New System.Web.UI.WebControls.Unit(36.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(30.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' The image path is root-relative, so it resolves from the site root whatever folder the
        ' page is served from.
        __ctrl.ImageUrl = "/images/black-reporting-16.png"
        ' The style is set as a raw attribute. margin-left: -3px pulls the icon 3 px left, and the
        ' font settings apply to any text the item renders.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-left: -3px; font-size: 15px; font-weight: 400;")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "navMenuItemClicked('Auditing', 'V_RadMenu'); return false;")
        ' The group settings are configured by __BuildControl__control177 before the child items
        ' are added by __BuildControl__control178. Both methods work on sub-objects owned by this
        ' item.
        Me.__BuildControl__control177(__ctrl.GroupSettings)
        Me.__BuildControl__control178(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 115258, 2707, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control175 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control175(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)
        ' Adds the single Reports top item to the menu's item collection, so RadMenu5 ends up with
        ' one top-level item.
        Dim __item As Telerik.Web.UI.RadMenuItem

        __item = Me.__BuildControl__control176()
        __ctrl.Add(__item)
    End Sub

    '''<summary>
    '''__BuildControlRadMenu5 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadMenu5() As Telerik.Web.UI.RadMenu
        ' Builds the vertical menu inside the reports pop-out div. The instance is stored in the
        ' RadMenu5 field before any property is set, so page code reading that field sees this
        ' same object. With EnableEmbeddedSkins False, the menu loads none of its built-in skin
        ' stylesheets, so the styles for the MetroTouch skin name must come from the site's own
        ' CSS.
        Dim __ctrl As New Telerik.Web.UI.RadMenu
        Me.RadMenu5 = __ctrl
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadMenu5"
        __ctrl.EnableEmbeddedSkins = False
        __ctrl.Skin = "MetroTouch"
        ' Expanding and collapsing use no animation but a 150 ms delay. For example, the panel
        ' opens 150 ms after the pointer rests on the icon, so a pointer just passing across it
        ' does not open the panel.
        __ctrl.ExpandAnimation.Type = Telerik.Web.UI.AnimationType.None
        __ctrl.ExpandDelay = 150
        __ctrl.CollapseAnimation.Type = Telerik.Web.UI.AnimationType.None
        __ctrl.CollapseDelay = 150
        ' Vertical flow stacks top-level items from top to bottom. This menu has a single
        ' top-level item.
        __ctrl.Flow = Telerik.Web.UI.ItemFlow.Vertical
        __ctrl.EnableImagePreloading = True
        ' With ClickToOpen False, hovering opens the child panel, which is why the icon's own
        ' onclick can return false without blocking the menu.
        __ctrl.ClickToOpen = False
        ' The handler is named by a string, so a JavaScript function called
        ' OnClientMouseOverHandler must exist on the client page. RadMenu6 uses the same name.
        __ctrl.OnClientMouseOver = "OnClientMouseOverHandler"
        ' Absolute positioning with z-index 10 takes the menu out of normal flow. The expanded
        ' panel therefore overlays the content below it instead of stretching the 30px-high div
        ' that holds it.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "z-index: 10; position: absolute;")
        ' The items are added last, after all menu-level settings are in place.
        Me.__BuildControl__control175(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 114824, 3247, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control191 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control191() As System.Web.UI.LiteralControl
        ' Creates the trailing whitespace inside the reports pop-out div, added after RadMenu5.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 118071, 34, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlPopOutMenu_Reports builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPopOutMenu_Reports() As System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds the outer div of the reports pop-out and stores it in PopOutMenu_Reports for page
        ' code. Its children are, in order, a literal, RadMenu5 and a trailing literal. Building
        ' the menu in the middle step is also what assigns the RadMenu5 field.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PopOutMenu_Reports = __ctrl
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __ctrl.ID = "PopOutMenu_Reports"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "vMenuBackground")
        ' Under the default content-box sizing, the div is 30px of content plus 10px of top
        ' padding plus a 1px bottom border, for 41px in all.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%; height: 30px; border-bottom: 1px solid #DBE3E4; padding-top: 10px;")
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control174()
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Telerik.Web.UI.RadMenu = Me.__BuildControlRadMenu5()
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl = Me.__BuildControl__control191()
        __parser.AddParsedSubObject(__ctrl3)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 114630, 3481, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control192 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control192() As System.Web.UI.LiteralControl
        ' Creates a whitespace literal with two line breaks and indentation.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                                              " & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 118111, 98, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control193 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control193() As System.Web.UI.LiteralControl
        ' Creates the leading whitespace of the preferences pop-out div: two line breaks and
        ' indentation.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 118369, 40, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control196 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control196(ByVal __ctrl As Telerik.Web.UI.RadMenuItemGroupSettings)
        ' Makes the Preferences item's child panel open to the right of the item, beside the
        ' vertical menu.
        __ctrl.ExpandDirection = Telerik.Web.UI.ExpandDirection.Right
    End Sub

    '''<summary>
    '''__BuildControl__control200 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control200() As System.Web.UI.LiteralControl
        ' Creates the header of the preferences panel as fixed HTML: a knob_left.png image and a
        ' 30px-high div titled Preferences. It holds no server controls, so server code cannot
        ' change it. The doubled quotes are VB escapes for the single double quotes in the HTML.
        ' The image is shifted 8 px left and 14 px down by its inline margins.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                                            <img alt="""" src=""/images/knob_left.png"" class=""rmItem rmLast"" style=""margin-left: -8px; margin-top: 14px;"" />" & vbCrLf & "                                                             <div class=""vMenuTopItem"" style=""height: 30px; line-height: 30px;"">" & vbCrLf & "                                                                   Preferences" & vbCrLf & "                                                            </div>" & vbCrLf & "                                                                ")
        ' TemplateControl is set because this literal is a direct child of the preferences item
        ' template.
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 119475, 515, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control202 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control202() As System.Web.UI.LiteralControl
        ' Creates the Preferences label. Its whitespace ends up inside the button's link.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                                                    Preferences" & vbCrLf & "                                                                ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 120210, 147, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control201 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control201() As System.Web.UI.WebControls.LinkButton
        ' Builds the Preferences row. Its client call passes 'Preferences', the same argument as
        ' the Preferences top item's onclick, so clicking either the icon or this row makes the
        ' same navMenuItemClicked call.
        Dim __ctrl As System.Web.UI.WebControls.LinkButton
        __ctrl = New System.Web.UI.WebControls.LinkButton()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "PreferencesButton2"
        __ctrl.CssClass = "vPopOutMenuItem"
        __ctrl.CausesValidation = False
        __ctrl.OnClientClick = "navMenuItemClicked('Preferences', 'V_RadMenu'); return false;"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control202()
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 119990, 384, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control203 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control203() As System.Web.UI.LiteralControl
        ' Creates the whitespace between the Preferences and Email Notifications buttons.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                                                ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 120374, 66, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control205 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control205() As System.Web.UI.LiteralControl
        ' Creates the Email Notifications label text.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                                                    Email Notifications" & vbCrLf & "                                                                ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 120675, 155, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control204 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control204() As System.Web.UI.WebControls.LinkButton
        ' Builds the Email Notifications row in the same pattern as the other pop-out rows,
        ' without a postback.
        Dim __ctrl As System.Web.UI.WebControls.LinkButton
        __ctrl = New System.Web.UI.WebControls.LinkButton()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "EmailNotificationsButton2"
        __ctrl.CssClass = "vPopOutMenuItem"
        __ctrl.CausesValidation = False
        __ctrl.OnClientClick = "navMenuItemClicked('Email Notifications', 'V_RadMenu'); return false;"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control205()
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 120440, 407, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control206 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control206() As System.Web.UI.LiteralControl
        ' Creates the whitespace between the Email Notifications and Remote Session Credentials
        ' buttons.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                                                ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 120847, 66, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control208 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control208() As System.Web.UI.LiteralControl
        ' Creates the Remote Session Credentials label text.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                                                    Remote Session Credentials" & vbCrLf & "                                                                ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 121161, 162, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control207 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control207() As System.Web.UI.WebControls.LinkButton
        ' Builds the Remote Session Credentials row. It is the last button in the preferences
        ' panel.
        Dim __ctrl As System.Web.UI.WebControls.LinkButton
        __ctrl = New System.Web.UI.WebControls.LinkButton()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RemoteSessionCredentialsButton2"
        __ctrl.CssClass = "vPopOutMenuItem"
        __ctrl.CausesValidation = False
        ' The label argument is the longest in either panel. It must still contain no apostrophe,
        ' because it sits inside single quotes.
        __ctrl.OnClientClick = "navMenuItemClicked('Remote Session Credentials', 'V_RadMenu'); return false;"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control208()
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 120913, 427, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control209 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control209() As System.Web.UI.LiteralControl
        ' Creates the trailing whitespace that closes the preferences template.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 121340, 58, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control199 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control199(ByVal __ctrl As System.Web.UI.Control)
        ' Fills one container with the preferences panel contents each time the template is
        ' instantiated. It differs from the reports template in starting with the static header
        ' from __BuildControl__control200 rather than a whitespace literal. It is followed by
        ' three buttons, Preferences, Email Notifications and Remote Session Credentials,
        ' separated by whitespace literals, in render order.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control200()
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.LinkButton = Me.__BuildControl__control201()
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl = Me.__BuildControl__control203()
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As System.Web.UI.WebControls.LinkButton = Me.__BuildControl__control204()
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As System.Web.UI.LiteralControl = Me.__BuildControl__control206()
        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As System.Web.UI.WebControls.LinkButton = Me.__BuildControl__control207()
        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As System.Web.UI.LiteralControl = Me.__BuildControl__control209()
        __parser.AddParsedSubObject(__ctrl7)
    End Sub

    '''<summary>
    '''__BuildControl__control198 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control198() As Telerik.Web.UI.RadMenuItem
        ' Builds the single templated child of the Preferences top item. It is 260 px wide like
        ' its reports counterpart, so both panels have the same width. The value
        ' 'PreferencesTemplate' sets it apart from its parent, 'Preferences'.
        Dim __ctrl As New Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        ' The delegate to __BuildControl__control199 runs later, when the menu instantiates this
        ' template.
        __ctrl.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control199)
        __ctrl.Width = New System.Web.UI.WebControls.Unit(260.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Value = "PreferencesTemplate"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 119342, 2147, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control197 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control197(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)
        ' Adds exactly one templated item to the Preferences item's children.
        Dim __item As Telerik.Web.UI.RadMenuItem

        __item = Me.__BuildControl__control198()
        __ctrl.Add(__item)
    End Sub

    '''<summary>
    '''__BuildControl__control195 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control195() As Telerik.Web.UI.RadMenuItem
        ' Builds the Preferences top item as a 36 x 30 px icon, with the same offsets and style as
        ' the Reports item. Its onclick passes 'Preferences' and returns false, so the click stays
        ' in the browser while hover opens the panel.
        Dim __ctrl As New Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Value = "Preferences"
        __ctrl.GroupSettings.OffsetY = -11
        __ctrl.GroupSettings.OffsetX = 0
        __ctrl.Width = New System.Web.UI.WebControls.Unit(36.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(30.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' Only the icon path differs from the Reports item. It is root-relative like that one.
        __ctrl.ImageUrl = "/images/black-preferences-16.png"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-left: -3px; font-size: 15px; font-weight: 400;")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "navMenuItemClicked('Preferences', 'V_RadMenu'); return false;")
        ' Group settings come from __BuildControl__control196, which sets ExpandDirection to
        ' Right, before the child item is added.
        Me.__BuildControl__control196(__ctrl.GroupSettings)
        Me.__BuildControl__control197(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 118843, 2772, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control194 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control194(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)
        ' Gives RadMenu6 its single top-level item, Preferences.
        Dim __item As Telerik.Web.UI.RadMenuItem

        __item = Me.__BuildControl__control195()
        __ctrl.Add(__item)
    End Sub

    '''<summary>
    '''__BuildControlRadMenu6 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadMenu6() As Telerik.Web.UI.RadMenu
        ' Builds the vertical menu for the preferences pop-out, stored in RadMenu6 before
        ' configuration. Its settings match RadMenu5 apart from ID, field and items: same skin,
        ' 150 ms delays, hover opening, shared mouse-over handler and absolute positioning.
        ' Changing one menu's settings without the other makes the two pop-outs behave
        ' differently.
        Dim __ctrl As New Telerik.Web.UI.RadMenu
        Me.RadMenu6 = __ctrl
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadMenu6"
        __ctrl.EnableEmbeddedSkins = False
        __ctrl.Skin = "MetroTouch"
        __ctrl.ExpandAnimation.Type = Telerik.Web.UI.AnimationType.None
        __ctrl.ExpandDelay = 150
        __ctrl.CollapseAnimation.Type = Telerik.Web.UI.AnimationType.None
        __ctrl.CollapseDelay = 150
        __ctrl.Flow = Telerik.Web.UI.ItemFlow.Vertical
        __ctrl.EnableImagePreloading = True
        __ctrl.ClickToOpen = False
        __ctrl.OnClientMouseOver = "OnClientMouseOverHandler"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "z-index: 10; position: absolute;")
        Me.__BuildControl__control194(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 118409, 3312, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control210 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control210() As System.Web.UI.LiteralControl
        ' Creates the trailing whitespace inside the preferences pop-out div, after RadMenu6.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 121721, 34, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlPopOutMenu_Preferences builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPopOutMenu_Preferences() As System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds the outer div of the preferences pop-out and stores it in PopOutMenu_Preferences.
        ' It has the same class and 41px box as the reports div, and contains a literal, RadMenu6
        ' and a trailing literal, in that order.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PopOutMenu_Preferences = __ctrl
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __ctrl.ID = "PopOutMenu_Preferences"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "vMenuBackground")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%; height: 30px; border-bottom: 1px solid #DBE3E4; padding-top: 10px;")
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control193()
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Telerik.Web.UI.RadMenu = Me.__BuildControlRadMenu6()
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl = Me.__BuildControl__control210()
        __parser.AddParsedSubObject(__ctrl3)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 118209, 3552, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control211 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control211() As System.Web.UI.LiteralControl
        ' Creates whitespace of two line breaks and indentation.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 121761, 36, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control212 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control212() As System.Web.UI.LiteralControl
        ' Creates whitespace of one line break and deeper indentation.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 121960, 38, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control215 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control215(ByVal __ctrl As Telerik.Web.UI.RadMenuItemGroupSettings)
        ' Sets a child panel to open to the right, the same setting as __BuildControl__control196.
        __ctrl.ExpandDirection = Telerik.Web.UI.ExpandDirection.Right
    End Sub

    '''<summary>
    '''__BuildControl__control219 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control219() As System.Web.UI.LiteralControl
        ' Creates a header matching __BuildControl__control200's markup, with the same image,
        ' margins and 30px div, titled Administration instead of Preferences. It sets
        ' TemplateControl as the other template-level literals do.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                                            <img alt="""" src=""/images/knob_left.png"" class=""rmItem rmLast"" style=""margin-left: -8px; margin-top: 14px;"" />" & vbCrLf & "                                                             <div class=""vMenuTopItem"" style=""height: 30px; line-height: 30px;"">" & vbCrLf & "                                                                   Administration" & vbCrLf & "                                                            </div>" & vbCrLf & "                                                                ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 123076, 518, True)
        Return __ctrl
    End Function

End Class
End Namespace
