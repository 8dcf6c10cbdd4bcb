' Builds two hover-driven vertical pop-out menus on the default page as trees of Telerik RadMenu
' controls: one for password actions and one for tools. Each menu is built from the top down. The
' RadMenu builder configures the menu and passes its Items collection to a helper, which adds one
' icon-sized top item. That top item gets one wide child item whose content comes from an item
' template. The template callbacks append whitespace literals and LinkButtons to the container in
' a fixed order. No link posts back: each calls the client function navMenuItemClicked with a
' label and 'V_RadMenu', then returns false.
Namespace ASP
Partial Public Class default_aspx
    Inherits Global._default

    ''' <summary>
    ''' Returns the whitespace literal placed before the Request Access link in the Passwords
    ''' template. It holds only line breaks and indentation, so it renders as a gap between anchors.
    ''' Its TemplateControl is set to this page because it becomes a direct child of the template
    ''' container.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control118() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        Dim __parser As System.Web.UI.LiteralControl

        __parser = New System.Web.UI.LiteralControl(vbCrLf & "                                                            " & vbCrLf & "                                                            ")
        CType(__parser, System.Web.UI.LiteralControl).TemplateControl = Me

        ' Passes the finished literal, with fixed values, to the page inspector trace hook. The
        ' call comes after construction, so the traced object is the configured control, which is
        ' then returned.
        Me.__PageInspector_SetTraceData(New Object() {__parser, Nothing, 104303, 124, True})

        __ctrl = __parser
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the caption for the Request Access link. Unlike the whitespace literals, it gets no
    ''' TemplateControl here, because it becomes a child of the LinkButton built below rather than
    ''' of the template container.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control120() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        Dim __parser As System.Web.UI.LiteralControl

        __parser = New System.Web.UI.LiteralControl(vbCrLf & "                                                                Request Access to Passwords" & vbCrLf & "                                                            ")

        Me.__PageInspector_SetTraceData(New Object() {__parser, Nothing, 104674, 155, True})

        __ctrl = __parser
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Request Access link, which is the pattern for every link in both templates. Each
    ''' link is skinned, has a fixed ID, uses the vPopOutMenuItem class and does not validate. Its
    ''' click is handled in the browser only. Its caption literal is added as its single child.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control119() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        __ctrl = New System.Web.UI.WebControls.LinkButton()

        CType(__ctrl, System.Web.UI.WebControls.LinkButton).TemplateControl = Me

        CType(__ctrl, System.Web.UI.WebControls.LinkButton).ApplyStyleSheetSkin(Me)
        ' The ID must stay unique among the controls in the template's naming container. Any
        ' server code that looks up this button must use this exact string.
        CType(__ctrl, System.Web.UI.WebControls.LinkButton).ID = "RequestAccessPasswordsButton2"
        CType(__ctrl, System.Web.UI.WebControls.LinkButton).CssClass = "vPopOutMenuItem"
        ' With CausesValidation off, clicking this link never triggers page validators, even if
        ' other validators exist on the page.
        CType(__ctrl, System.Web.UI.WebControls.LinkButton).CausesValidation = False
        ' The trailing "return false;" cancels the anchor's default action. As a result, the
        ' postback script the LinkButton renders never runs, and navigation happens only through
        ' navMenuItemClicked. Without it, the page would post back, and this builder wires no
        ' server Click handler.
        CType(__ctrl, System.Web.UI.WebControls.LinkButton).OnClientClick = "navMenuItemClicked('Request Access to Passwords', 'V_RadMenu'); return false;"
        ' display: block makes each anchor fill its own line, so the links stack vertically in the
        ' pop-out. The !important flag lets this win over skin or stylesheet rules that set
        ' display on menu anchors.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim __ctrl1 As System.Web.UI.LiteralControl = __BuildControl__control120()
        ' The caption goes in through the parser hook, so it becomes the link's displayed content.
        ' The line breaks and indentation around the words collapse to single spaces when the HTML
        ' renders.
        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104427, 419, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the whitespace literal between the Request Access and Toggle links. Like the other
    ''' gap literals, it is tied to this page as its TemplateControl.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control121() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        Dim __parser As System.Web.UI.LiteralControl

        __parser = New System.Web.UI.LiteralControl(vbCrLf & "                                                            " & vbCrLf & "                                                            ")
        CType(__parser, System.Web.UI.LiteralControl).TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__parser, Nothing, 104846, 124, True})

        __ctrl = __parser
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the caption "Toggle All Password List Visibility" for the ToggleButton2 link built
    ''' next.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control123() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        Dim __parser As System.Web.UI.LiteralControl

        __parser = New System.Web.UI.LiteralControl(vbCrLf & "                                                                Toggle All Password List Visibility" & vbCrLf & "                                                            ")

        Me.__PageInspector_SetTraceData(New Object() {__parser, Nothing, 105209, 163, True})

        __ctrl = __parser
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Toggle link with the same configuration as the Request Access link. Only the ID,
    ''' the caption and the label passed to the client function differ.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control122() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        __ctrl = New System.Web.UI.WebControls.LinkButton()

        CType(__ctrl, System.Web.UI.WebControls.LinkButton).TemplateControl = Me

        CType(__ctrl, System.Web.UI.WebControls.LinkButton).ApplyStyleSheetSkin(Me)
        CType(__ctrl, System.Web.UI.WebControls.LinkButton).ID = "ToggleButton2"
        CType(__ctrl, System.Web.UI.WebControls.LinkButton).CssClass = "vPopOutMenuItem"
        CType(__ctrl, System.Web.UI.WebControls.LinkButton).CausesValidation = False
        ' Every link passes the same second argument, 'V_RadMenu'. The first argument is therefore
        ' the only thing that tells this link's client action apart from its siblings, so the
        ' label must match what the client function checks for.
        CType(__ctrl, System.Web.UI.WebControls.LinkButton).OnClientClick = "navMenuItemClicked('Toggle All Password List Visibility', 'V_RadMenu'); return false;"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim __ctrl1 As System.Web.UI.LiteralControl = __BuildControl__control123()
        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104970, 419, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the closing literal of the Passwords template. Its indentation is shorter than the
    ''' gap literals because it precedes the template's end.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control124() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        Dim __parser As System.Web.UI.LiteralControl

        __parser = New System.Web.UI.LiteralControl(vbCrLf & "                                                        ")
        CType(__parser, System.Web.UI.LiteralControl).TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__parser, Nothing, 105389, 58, True})

        __ctrl = __parser
        Return __ctrl
    End Function


    ''' <summary>
    ''' This is the item template callback for the Passwords child item. Each time the menu
    ''' instantiates the template, this runs against the new container and appends 21 children. Odd
    ''' positions hold literals and even positions hold LinkButtons, so the list starts and ends
    ''' with a literal. The append order is the render order, so moving a literal-and-link pair
    ''' moves that link in the pop-out. Each call builds fresh control instances, because every
    ''' builder creates new objects.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control93(ByVal __ctrl As System.Web.UI.Control)

        ' The container is cast once to its parser accessor, and every child is appended through
        ' AddParsedSubObject. This adds the children the same way markup content is added.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)


        Dim __ctrl1 As System.Web.UI.LiteralControl = __BuildControl__control94()
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.LinkButton = __BuildControl__control95()
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl = __BuildControl__control97()
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As System.Web.UI.WebControls.LinkButton = __BuildControl__control98()
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As System.Web.UI.LiteralControl = __BuildControl__control100()
        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As System.Web.UI.WebControls.LinkButton = __BuildControl__control101()
        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As System.Web.UI.LiteralControl = __BuildControl__control103()
        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As System.Web.UI.WebControls.LinkButton = __BuildControl__control104()
        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As System.Web.UI.LiteralControl = __BuildControl__control106()
        __parser.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As System.Web.UI.WebControls.LinkButton = __BuildControl__control107()
        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As System.Web.UI.LiteralControl = __BuildControl__control109()
        __parser.AddParsedSubObject(__ctrl11)

        Dim __ctrl12 As System.Web.UI.WebControls.LinkButton = __BuildControl__control110()
        __parser.AddParsedSubObject(__ctrl12)

        Dim __ctrl13 As System.Web.UI.LiteralControl = __BuildControl__control112()
        __parser.AddParsedSubObject(__ctrl13)

        Dim __ctrl14 As System.Web.UI.WebControls.LinkButton = __BuildControl__control113()
        __parser.AddParsedSubObject(__ctrl14)

        Dim __ctrl15 As System.Web.UI.LiteralControl = __BuildControl__control115()
        __parser.AddParsedSubObject(__ctrl15)

        Dim __ctrl16 As System.Web.UI.WebControls.LinkButton = __BuildControl__control116()
        __parser.AddParsedSubObject(__ctrl16)

        ' The last two literal-and-link pairs are Request Access and Toggle All. The final
        ' literal, built by the whitespace builder, closes the sequence.
        Dim __ctrl17 As System.Web.UI.LiteralControl = __BuildControl__control118()
        __parser.AddParsedSubObject(__ctrl17)

        Dim __ctrl18 As System.Web.UI.WebControls.LinkButton = __BuildControl__control119()
        __parser.AddParsedSubObject(__ctrl18)

        Dim __ctrl19 As System.Web.UI.LiteralControl = __BuildControl__control121()
        __parser.AddParsedSubObject(__ctrl19)

        Dim __ctrl20 As System.Web.UI.WebControls.LinkButton = __BuildControl__control122()
        __parser.AddParsedSubObject(__ctrl20)

        Dim __ctrl21 As System.Web.UI.LiteralControl = __BuildControl__control124()
        __parser.AddParsedSubObject(__ctrl21)

    End Sub

    ''' <summary>
    ''' Builds the wide child item of the Passwords menu. Its visible content comes only from the
    ''' item template. The CompiledTemplateBuilder stores the delegate without calling it, so the
    ''' Passwords template callback runs only when the menu instantiates the template.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control92() As Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem()

        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        CType(__ctrl, Telerik.Web.UI.RadMenuItem).ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control93)
        ' At 260 pixels, this child is wide enough for the longest captions, while its 36-pixel
        ' parent item shows only an icon.
        CType(__ctrl, System.Web.UI.WebControls.WebControl).Width = New System.Web.UI.WebControls.Unit(260.0, System.Web.UI.WebControls.UnitType.Pixel)
        ' The Value gives code a stable key for finding this item in the menu's item tree.
        ' Changing it breaks any lookup that uses "PasswordsTemplate".
        CType(__ctrl, Telerik.Web.UI.RadMenuItem).Value = "PasswordsTemplate"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 99502, 6036, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the Passwords top item's Items collection with exactly one entry: the templated child
    ''' item.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control91(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)

        Dim __ctrl1 As Telerik.Web.UI.RadMenuItem = __BuildControl__control92()
        __ctrl.Add(__ctrl1)

    End Sub

    ''' <summary>
    ''' Builds the Passwords top item, an icon-only entry 36 by 30 pixels. Hovering it opens the
    ''' templated child panel, and clicking it runs its own client action.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control89() As Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem()

        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        CType(__ctrl, Telerik.Web.UI.RadMenuItem).Value = "Passwords"
        ' OffsetY of -11 lifts the child group 11 pixels above the position the menu would
        ' otherwise give it. OffsetX of 0 keeps the default horizontal placement.
        CType(__ctrl, Telerik.Web.UI.RadMenuItem).GroupSettings.OffsetY = -11
        CType(__ctrl, Telerik.Web.UI.RadMenuItem).GroupSettings.OffsetX = 0
        CType(__ctrl, System.Web.UI.WebControls.WebControl).Width = New System.Web.UI.WebControls.Unit(36.0, System.Web.UI.WebControls.UnitType.Pixel)
        ' The 30-pixel height equals the height of the host div built for this menu, so the icon
        ' fills that strip vertically.
        CType(__ctrl, System.Web.UI.WebControls.WebControl).Height = New System.Web.UI.WebControls.Unit(30.0, System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl, Telerik.Web.UI.RadMenuItem).ImageUrl = "/images/nav-osc.png"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-left: -4px; font-size: 15px; font-weight: 400;")
        ' The onclick attribute on the item itself sends the 'Passwords Home' label, so a click on
        ' the icon navigates while a hover only opens the panel. "return false" stops the item's
        ' default click behaviour.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "navMenuItemClicked('Passwords Home', 'V_RadMenu'); return false;")
        ' The group settings are handed on for further setup before any child items exist. After
        ' that, the child collection is filled.
        __BuildControl__control90(CType(__ctrl, Telerik.Web.UI.RadMenuItem).GroupSettings)

        __BuildControl__control91(CType(__ctrl, Telerik.Web.UI.RadMenuItem).Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 99016, 6648, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the single Passwords top item to the root Items collection of RadMenu2.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control88(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)

        Dim __ctrl1 As Telerik.Web.UI.RadMenuItem = __BuildControl__control89()
        __ctrl.Add(__ctrl1)

    End Sub

    ''' <summary>
    ''' Builds RadMenu2, the menu for the Passwords pop-out. Properties are set first and items are
    ''' added last, so the whole tree hangs under a fully configured menu.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRadMenu2() As Telerik.Web.UI.RadMenu
        Dim __ctrl As Telerik.Web.UI.RadMenu

        __ctrl = New Telerik.Web.UI.RadMenu()

        ' The new menu is stored in the page's RadMenu2 field right away. The field then refers to
        ' the same instance that is placed in the control tree.
        Me.RadMenu2 = __ctrl

        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        CType(__ctrl, System.Web.UI.Control).ID = "RadMenu2"
        ' With embedded skins turned off, the MetroTouch name only selects CSS class names. The
        ' matching stylesheet must be supplied by the site, or the menu renders unstyled.
        CType(__ctrl, Telerik.Web.UI.RadDataBoundControl).EnableEmbeddedSkins = False
        CType(__ctrl, Telerik.Web.UI.RadDataBoundControl).Skin = "MetroTouch"
        ' Both animations are off, so panels appear and disappear at once. The 150 ms expand and
        ' collapse delays keep a quick pass of the pointer from flickering the panel open.
        CType(__ctrl, Telerik.Web.UI.RadMenu).ExpandAnimation.Type = Telerik.Web.UI.AnimationType.None
        CType(__ctrl, Telerik.Web.UI.RadMenu).CollapseAnimation.Type = Telerik.Web.UI.AnimationType.None
        CType(__ctrl, Telerik.Web.UI.RadMenu).ExpandDelay = 150
        CType(__ctrl, Telerik.Web.UI.RadMenu).CollapseDelay = 150
        CType(__ctrl, Telerik.Web.UI.RadMenu).Flow = Telerik.Web.UI.ItemFlow.Vertical
        CType(__ctrl, Telerik.Web.UI.RadMenu).EnableImagePreloading = True
        ' With ClickToOpen off, child panels open on hover. OnClientMouseOver names the JavaScript
        ' function OnClientMouseOverHandler, which the page must define for the hook to work.
        CType(__ctrl, Telerik.Web.UI.RadMenu).ClickToOpen = False
        CType(__ctrl, Telerik.Web.UI.RadMenu).OnClientMouseOver = "OnClientMouseOverHandler"
        ' Absolute positioning with z-index 10 takes the menu out of the normal flow. The expanded
        ' panel then overlays the content below instead of pushing it down.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "z-index: 10; position: absolute;")

        __BuildControl__control88(CType(__ctrl, Telerik.Web.UI.RadMenu).Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 98582, 7188, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the whitespace literal that follows RadMenu2 inside the Passwords pop-out div.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control125() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        Dim __parser As System.Web.UI.LiteralControl

        __parser = New System.Web.UI.LiteralControl(vbCrLf & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {__parser, Nothing, 105770, 34, True})

        __ctrl = __parser
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the PopOutMenu_Passwords div, which hosts RadMenu2 between a leading literal and a
    ''' trailing literal. The three are appended in that order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPopOutMenu_Passwords() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        ' The div is stored in the page's field before its children are added. Server code can
        ' then show, hide or restyle the whole pop-out through one reference.
        Me.PopOutMenu_Passwords = __ctrl

        CType(__ctrl, System.Web.UI.Control).ID = "PopOutMenu_Passwords"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "vMenuBackground")
        ' The div is a 30-pixel strip with 10 pixels of top padding and a bottom border. Because
        ' the menu inside is absolutely positioned, this strip's size does not grow when the panel
        ' expands.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%; height: 30px; border-bottom: 1px solid #DBE3E4; padding-top: 10px;")

        Dim __ctrl1 As System.Web.UI.LiteralControl = __BuildControl__control87()
        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Telerik.Web.UI.RadMenu = __BuildControlRadMenu2()
        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl = __BuildControl__control125()
        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl3)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 98386, 7424, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns a whitespace literal of two line breaks with indentation, for use between
    ''' surrounding blocks of markup.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control126() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        Dim __parser As System.Web.UI.LiteralControl

        __parser = New System.Web.UI.LiteralControl(vbCrLf & "                           " & vbCrLf & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {__parser, Nothing, 105810, 63, True})

        __ctrl = __parser
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns a single line break with indentation, used as spacing markup.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control127() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        Dim __parser As System.Web.UI.LiteralControl

        __parser = New System.Web.UI.LiteralControl(vbCrLf & "                                    ")

        Me.__PageInspector_SetTraceData(New Object() {__parser, Nothing, 106027, 38, True})

        __ctrl = __parser
        Return __ctrl
    End Function

    ''' <summary>
    ''' Sets the Tools item's child group to expand to the right of its icon.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control130(ByVal __ctrl As Telerik.Web.UI.RadMenuItemGroupSettings)

        CType(__ctrl, Telerik.Web.UI.RadMenuItemGroupSettings).ExpandDirection = Telerik.Web.UI.ExpandDirection.Right

    End Sub

    ''' <summary>
    ''' Returns the header markup at the top of the Tools template: an image plus a div containing
    ''' the word "Tools", emitted as raw HTML exactly as written. Because it is a direct child of
    ''' the template container, its TemplateControl is set to this page.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control134() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        Dim __parser As System.Web.UI.LiteralControl

        ' Inside a VB string literal, each doubled quote produces one quote character. The "&
        ' vbCrLf & _" continuations join the five source lines into a single string, so the header
        ' changes by editing this text.
        __parser = New System.Web.UI.LiteralControl(vbCrLf & "                                                            <img alt="""" src=""/images/knob_left.png"" class=""rmItem rmLast"" style=""margin-left: -8px; margin-top: 14px;"" />" & vbCrLf & _
        "                                                             <div class=""vMenuTopItem"" style=""height: 30px; line-height: 30px;"">" & vbCrLf & _
        "                                                                Tools" & vbCrLf & _
        "                                                            </div>" & vbCrLf & _
        "                                                                ")
        CType(__parser, System.Web.UI.LiteralControl).TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__parser, Nothing, 107119, 506, True})

        __ctrl = __parser
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the caption "Password Generator" for the first link in the Tools template.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control136() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        Dim __parser As System.Web.UI.LiteralControl

        __parser = New System.Web.UI.LiteralControl(vbCrLf & "                                                                    Password Generator" & vbCrLf & "                                                                ")

        Me.__PageInspector_SetTraceData(New Object() {__parser, Nothing, 107857, 154, True})

        __ctrl = __parser
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Password Generator link using the same pattern as the password links. Its ID is
    ''' PasswordGeneratorButton2.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control135() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        __ctrl = New System.Web.UI.WebControls.LinkButton()

        CType(__ctrl, System.Web.UI.WebControls.LinkButton).TemplateControl = Me

        CType(__ctrl, System.Web.UI.WebControls.LinkButton).ApplyStyleSheetSkin(Me)
        CType(__ctrl, System.Web.UI.WebControls.LinkButton).ID = "PasswordGeneratorButton2"
        CType(__ctrl, System.Web.UI.WebControls.LinkButton).CssClass = "vPopOutMenuItem"
        CType(__ctrl, System.Web.UI.WebControls.LinkButton).CausesValidation = False
        ' This label is the same one the Tools top item sends on click, so clicking the Tools icon
        ' and clicking this link trigger the same client action.
        CType(__ctrl, System.Web.UI.WebControls.LinkButton).OnClientClick = "navMenuItemClicked('Password Generator', 'V_RadMenu');return false;"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim __ctrl1 As System.Web.UI.LiteralControl = __BuildControl__control136()
        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 107625, 403, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the whitespace literal between the Password Generator and Remote Session Launcher
    ''' links.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control137() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        Dim __parser As System.Web.UI.LiteralControl

        __parser = New System.Web.UI.LiteralControl(vbCrLf & "                                                                ")
        CType(__parser, System.Web.UI.LiteralControl).TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__parser, Nothing, 108028, 66, True})

        __ctrl = __parser
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the caption "Remote Session Launcher" for the second Tools link.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control139() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        Dim __parser As System.Web.UI.LiteralControl

        __parser = New System.Web.UI.LiteralControl(vbCrLf & "                                                                    Remote Session Launcher" & vbCrLf & "                                                                ")

        Me.__PageInspector_SetTraceData(New Object() {__parser, Nothing, 108336, 159, True})

        __ctrl = __parser
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Remote Session Launcher link. Like the other links, its click stays client-side
    ''' and never posts back.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control138() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        __ctrl = New System.Web.UI.WebControls.LinkButton()

        CType(__ctrl, System.Web.UI.WebControls.LinkButton).TemplateControl = Me

        CType(__ctrl, System.Web.UI.WebControls.LinkButton).ApplyStyleSheetSkin(Me)
        CType(__ctrl, System.Web.UI.WebControls.LinkButton).ID = "RemoteSessionLauncherButton2"
        CType(__ctrl, System.Web.UI.WebControls.LinkButton).CssClass = "vPopOutMenuItem"
        CType(__ctrl, System.Web.UI.WebControls.LinkButton).CausesValidation = False
        CType(__ctrl, System.Web.UI.WebControls.LinkButton).OnClientClick = "navMenuItemClicked('Remote Session Launcher', 'V_RadMenu'); return false;"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim __ctrl1 As System.Web.UI.LiteralControl = __BuildControl__control139()
        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 108094, 418, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the whitespace literal between the Remote Session Launcher and Self Destruct Message
    ''' links.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control140() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        Dim __parser As System.Web.UI.LiteralControl

        __parser = New System.Web.UI.LiteralControl(vbCrLf & "                                                                ")
        CType(__parser, System.Web.UI.LiteralControl).TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__parser, Nothing, 108512, 66, True})

        __ctrl = __parser
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the caption "Self Destruct Message" for the last Tools link.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control142() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        Dim __parser As System.Web.UI.LiteralControl

        __parser = New System.Web.UI.LiteralControl(vbCrLf & "                                                                    Self Destruct Message" & vbCrLf & "                                                                ")

        Me.__PageInspector_SetTraceData(New Object() {__parser, Nothing, 108809, 157, True})

        __ctrl = __parser
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Self Destruct Message link, which follows the same client-only pattern.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control141() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        __ctrl = New System.Web.UI.WebControls.LinkButton()

        CType(__ctrl, System.Web.UI.WebControls.LinkButton).TemplateControl = Me

        CType(__ctrl, System.Web.UI.WebControls.LinkButton).ApplyStyleSheetSkin(Me)
        CType(__ctrl, System.Web.UI.WebControls.LinkButton).ID = "SelfDestructButton2"
        CType(__ctrl, System.Web.UI.WebControls.LinkButton).CssClass = "vPopOutMenuItem"
        CType(__ctrl, System.Web.UI.WebControls.LinkButton).CausesValidation = False
        CType(__ctrl, System.Web.UI.WebControls.LinkButton).OnClientClick = "navMenuItemClicked('Self Destruct Message', 'V_RadMenu'); return false;"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim __ctrl1 As System.Web.UI.LiteralControl = __BuildControl__control142()
        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 108578, 405, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the closing literal of the Tools template, which ends its content.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control143() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        Dim __parser As System.Web.UI.LiteralControl

        __parser = New System.Web.UI.LiteralControl(vbCrLf & "                                                        ")
        CType(__parser, System.Web.UI.LiteralControl).TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__parser, Nothing, 108983, 58, True})

        __ctrl = __parser
        Return __ctrl
    End Function


    ''' <summary>
    ''' This is the item template callback for the Tools child item. It appends seven children in
    ''' this order: the header markup, then three links, each followed by a whitespace literal. The
    ''' append order is the render order, so the header must stay first for it to appear above the
    ''' links.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control133(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)


        Dim __ctrl1 As System.Web.UI.LiteralControl = __BuildControl__control134()
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.LinkButton = __BuildControl__control135()
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl = __BuildControl__control137()
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As System.Web.UI.WebControls.LinkButton = __BuildControl__control138()
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As System.Web.UI.LiteralControl = __BuildControl__control140()
        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As System.Web.UI.WebControls.LinkButton = __BuildControl__control141()
        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As System.Web.UI.LiteralControl = __BuildControl__control143()
        __parser.AddParsedSubObject(__ctrl7)

    End Sub

    ''' <summary>
    ''' Builds the Tools child item. Like the Passwords child, it is 260 pixels wide and takes all
    ''' its content from a template, which is built only when the menu instantiates it. Its Value is
    ''' "ToolsTemplate".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control132() As Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem()

        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        CType(__ctrl, Telerik.Web.UI.RadMenuItem).ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control133)
        CType(__ctrl, System.Web.UI.WebControls.WebControl).Width = New System.Web.UI.WebControls.Unit(260.0, System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl, Telerik.Web.UI.RadMenuItem).Value = "ToolsTemplate"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 106992, 2140, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the Tools top item's Items collection with its single templated child.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control131(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)

        Dim __ctrl1 As Telerik.Web.UI.RadMenuItem = __BuildControl__control132()
        __ctrl.Add(__ctrl1)

    End Sub

    ''' <summary>
    ''' Builds the Tools top item, an icon-only entry 36 by 30 pixels. It uses the same group
    ''' offsets as the Passwords item, and its child group is set to expand to the right.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control129() As Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Telerik.Web.UI.RadMenuItem

        __ctrl = New Telerik.Web.UI.RadMenuItem()

        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        CType(__ctrl, Telerik.Web.UI.RadMenuItem).Value = "Tools"
        CType(__ctrl, Telerik.Web.UI.RadMenuItem).GroupSettings.OffsetY = -11
        CType(__ctrl, Telerik.Web.UI.RadMenuItem).GroupSettings.OffsetX = 0
        CType(__ctrl, System.Web.UI.WebControls.WebControl).Width = New System.Web.UI.WebControls.Unit(36.0, System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl, System.Web.UI.WebControls.WebControl).Height = New System.Web.UI.WebControls.Unit(30.0, System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl, Telerik.Web.UI.RadMenuItem).ImageUrl = "/images/black-tools-16.png"
        ' The left margin here is -3px, while the Passwords item uses -4px, so the two icons are
        ' nudged by different amounts.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-left: -3px; font-size: 15px; font-weight: 400;")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "navMenuItemClicked('Password Generator', 'V_RadMenu');return false;")
        ' The group settings receive the expand direction before the child item is added.
        __BuildControl__control130(CType(__ctrl, Telerik.Web.UI.RadMenuItem).GroupSettings)

        __BuildControl__control131(CType(__ctrl, Telerik.Web.UI.RadMenuItem).Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 106499, 2759, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the single Tools top item to the root Items collection of RadMenu3.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control128(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)

        Dim __ctrl1 As Telerik.Web.UI.RadMenuItem = __BuildControl__control129()
        __ctrl.Add(__ctrl1)

    End Sub

    ''' <summary>
    ''' Builds RadMenu3, the Tools menu. Its skin, animation, delay, flow, hover and positioning
    ''' settings match RadMenu2's values, so both pop-outs look and behave the same on hover. To
    ''' keep that, change settings in both menus together.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRadMenu3() As Telerik.Web.UI.RadMenu
        Dim __ctrl As Telerik.Web.UI.RadMenu

        __ctrl = New Telerik.Web.UI.RadMenu()

        ' The menu is stored in the page's RadMenu3 field before configuration, so the field and
        ' the control tree share one instance.
        Me.RadMenu3 = __ctrl

        CType(__ctrl, System.Web.UI.Control).ApplyStyleSheetSkin(Me)
        CType(__ctrl, System.Web.UI.Control).ID = "RadMenu3"
        CType(__ctrl, Telerik.Web.UI.RadDataBoundControl).EnableEmbeddedSkins = False
        CType(__ctrl, Telerik.Web.UI.RadDataBoundControl).Skin = "MetroTouch"
        CType(__ctrl, Telerik.Web.UI.RadMenu).ExpandAnimation.Type = Telerik.Web.UI.AnimationType.None
        CType(__ctrl, Telerik.Web.UI.RadMenu).ExpandDelay = 150
        CType(__ctrl, Telerik.Web.UI.RadMenu).CollapseAnimation.Type = Telerik.Web.UI.AnimationType.None
        CType(__ctrl, Telerik.Web.UI.RadMenu).CollapseDelay = 150
        CType(__ctrl, Telerik.Web.UI.RadMenu).Flow = Telerik.Web.UI.ItemFlow.Vertical
        CType(__ctrl, Telerik.Web.UI.RadMenu).EnableImagePreloading = True
        CType(__ctrl, Telerik.Web.UI.RadMenu).ClickToOpen = False
        CType(__ctrl, Telerik.Web.UI.RadMenu).OnClientMouseOver = "OnClientMouseOverHandler"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "z-index: 10; position: absolute;")

        ' The items are added last, after every menu-level property is set.
        __BuildControl__control128(CType(__ctrl, Telerik.Web.UI.RadMenu).Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 106065, 3299, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns a single line break with indentation, the same spacing literal that follows RadMenu2
    ''' in its host div.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control144() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        Dim __parser As System.Web.UI.LiteralControl

        __parser = New System.Web.UI.LiteralControl(vbCrLf & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {__parser, Nothing, 109364, 34, True})

        __ctrl = __parser
        Return __ctrl
    End Function

End Class
End Namespace
