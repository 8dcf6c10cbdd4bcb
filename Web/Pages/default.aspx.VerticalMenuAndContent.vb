Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class default_aspx
    Inherits Global._default
    
    '''<summary>
    '''       __BuildControl__control257 builds the instance of System.Web.UI.WebControls.LinkButton type.
    '''       </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control257() As System.Web.UI.WebControls.LinkButton
        ' Builds the WhatsNewButton2 LinkButton. Its click is handled only in the browser.
        ' __BuildControl__control231 adds it as the eighteenth of the nineteen children of the
        ' help template, just before the closing whitespace literal.
        Dim ctrl As System.Web.UI.WebControls.LinkButton
        ctrl = New System.Web.UI.WebControls.LinkButton
        
        ctrl.TemplateControl = Me
        
        ' Begin ApplyStyleSheetSkin
        ctrl.ApplyStyleSheetSkin(Me)
        ' End ApplyStyleSheetSkin
        
        ctrl.ID = "WhatsNewButton2"
        ' These properties are set after ApplyStyleSheetSkin, so the CssClass, CausesValidation
        ' and other values here override anything a style-sheet theme skin assigned to the same
        ' properties.
        ctrl.CssClass = "vPopOutMenuItem"
        ' If this button ever does post back, CausesValidation False keeps the page's validators
        ' from running first.
        ctrl.CausesValidation = false
        ' The LinkButton still renders its own postback link. This onclick script runs first,
        ' calling navMenuItemClicked with the label 'Whats New' and the key 'V_RadMenu'. Its
        ' return false then cancels the link, so a normal click never reaches the server. The
        ' buttons in the passwords pop-out pass 'H_RadMenu' as the second argument instead.
        ctrl.OnClientClick = "navMenuItemClicked('Whats New', 'V_RadMenu');return false;"
        ' The style is written as a raw attribute. The !important flag makes display: block win
        ' over any non-important display rule from the vPopOutMenuItem class or elsewhere, so each
        ' link takes a full line of its own inside the template.
        ctrl.Attributes("style") = "display: block !important;"
        
        Dim __ctrl As System.Web.UI.LiteralControl
        ' The LiteralControl returned by __BuildControl__control258 supplies the markup shown
        ' inside the link.
        __ctrl = Me.__BuildControl__control258
        ' AddParsedSubObject is called through IParserAccessor because Control exposes it publicly
        ' only through that interface. The control's own protected implementation still decides
        ' how the child is stored.
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl)
        
        ' Trace data is recorded once the control is complete, with its child already added. Every
        ' builder here makes this call last, just before returning. It passes an array holding the
        ' control, Nothing, two fixed integers, and a flag that is False for this LinkButton and
        ' True for every LiteralControl builder among these methods.
        Me.__PageInspector_SetTraceData((New Object() {ctrl, Nothing, 130451, 376, false}))
        Return ctrl
    End Function
    
    '''<summary>
    '''       __BuildControl__control259 builds the instance of System.Web.UI.LiteralControl type.
    '''       </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control259() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' The text is only spaces and a CR LF pair (ChrW(13) & ChrW(10)). It carries the markup's
        ' line break and indentation after the last help link and adds nothing visible.
        ctrl = New System.Web.UI.LiteralControl("                                                                " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        ")
        ctrl.TemplateControl = Me
        
        Me.__PageInspector_SetTraceData((New Object() {ctrl, Nothing, 130827, 122, true}))
        Return ctrl
    End Function
    
    '''<summary>
    '''       __BuildControl__control231 builds the instance of System.Web.UI.Control type.
    '''       </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control231(ByVal __ctrl As System.Web.UI.Control)
        ' Fills the template container passed in as __ctrl. __BuildControl__control230 wraps this
        ' Sub in a BuildTemplateMethod delegate as its ItemTemplate, so the Sub runs each time the
        ' template is instantiated and creates a fresh set of controls each time. Children are
        ' added in call order, which is also their render order. The list is ten LiteralControls
        ' alternating with nine LinkButtons, starting and ending with a literal.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)
        
        ' The odd-numbered locals hold the literal markup between the buttons; the even-numbered
        ' locals hold the LinkButtons themselves.
        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control232
        __parser.AddParsedSubObject(__ctrl1)
        
        ' Each builder's result is added as soon as it is built. Swapping two of these blocks
        ' swaps the positions of those links in the rendered list.
        Dim __ctrl2 As System.Web.UI.WebControls.LinkButton
        __ctrl2 = Me.__BuildControl__control233
        __parser.AddParsedSubObject(__ctrl2)
        
        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control235
        __parser.AddParsedSubObject(__ctrl3)
        
        Dim __ctrl4 As System.Web.UI.WebControls.LinkButton
        __ctrl4 = Me.__BuildControl__control236
        __parser.AddParsedSubObject(__ctrl4)
        
        Dim __ctrl5 As System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control238
        __parser.AddParsedSubObject(__ctrl5)
        
        Dim __ctrl6 As System.Web.UI.WebControls.LinkButton
        __ctrl6 = Me.__BuildControl__control239
        __parser.AddParsedSubObject(__ctrl6)
        
        Dim __ctrl7 As System.Web.UI.LiteralControl
        __ctrl7 = Me.__BuildControl__control241
        __parser.AddParsedSubObject(__ctrl7)
        
        Dim __ctrl8 As System.Web.UI.WebControls.LinkButton
        __ctrl8 = Me.__BuildControl__control242
        __parser.AddParsedSubObject(__ctrl8)
        
        Dim __ctrl9 As System.Web.UI.LiteralControl
        __ctrl9 = Me.__BuildControl__control244
        __parser.AddParsedSubObject(__ctrl9)
        
        Dim __ctrl10 As System.Web.UI.WebControls.LinkButton
        __ctrl10 = Me.__BuildControl__control245
        __parser.AddParsedSubObject(__ctrl10)
        
        Dim __ctrl11 As System.Web.UI.LiteralControl
        __ctrl11 = Me.__BuildControl__control247
        __parser.AddParsedSubObject(__ctrl11)
        
        Dim __ctrl12 As System.Web.UI.WebControls.LinkButton
        __ctrl12 = Me.__BuildControl__control248
        __parser.AddParsedSubObject(__ctrl12)
        
        Dim __ctrl13 As System.Web.UI.LiteralControl
        __ctrl13 = Me.__BuildControl__control250
        __parser.AddParsedSubObject(__ctrl13)
        
        Dim __ctrl14 As System.Web.UI.WebControls.LinkButton
        __ctrl14 = Me.__BuildControl__control251
        __parser.AddParsedSubObject(__ctrl14)
        
        Dim __ctrl15 As System.Web.UI.LiteralControl
        __ctrl15 = Me.__BuildControl__control253
        __parser.AddParsedSubObject(__ctrl15)
        
        Dim __ctrl16 As System.Web.UI.WebControls.LinkButton
        __ctrl16 = Me.__BuildControl__control254
        __parser.AddParsedSubObject(__ctrl16)
        
        Dim __ctrl17 As System.Web.UI.LiteralControl
        __ctrl17 = Me.__BuildControl__control256
        __parser.AddParsedSubObject(__ctrl17)
        
        ' The last LinkButton is WhatsNewButton2, built by __BuildControl__control257 above.
        Dim __ctrl18 As System.Web.UI.WebControls.LinkButton
        __ctrl18 = Me.__BuildControl__control257
        __parser.AddParsedSubObject(__ctrl18)
        
        ' The trailing whitespace literal from __BuildControl__control259 closes the list, keeping
        ' the template's final line break.
        Dim __ctrl19 As System.Web.UI.LiteralControl
        __ctrl19 = Me.__BuildControl__control259
        __parser.AddParsedSubObject(__ctrl19)
        
    End Sub
    
    '''<summary>
    '''       __BuildControl__control230 builds the instance of Telerik.Web.UI.RadMenuItem type.
    '''       </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control230() As Telerik.Web.UI.RadMenuItem
        ' Builds the only item that __BuildControl__control229 places under the Help entry. This
        ' item has no Text; its visible content comes entirely from the ItemTemplate, so the Help
        ' group shows the link list built by __BuildControl__control231.
        Dim ctrl As Telerik.Web.UI.RadMenuItem
        ' As with every control here, the skin is applied to the new item before its own
        ' properties are assigned, so the assignments below take precedence.
        ctrl = New Telerik.Web.UI.RadMenuItem
        
        ' Begin ApplyStyleSheetSkin
        ctrl.ApplyStyleSheetSkin(Me)
        ' End ApplyStyleSheetSkin
        
        ctrl.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control231))
        ' At 260 px the templated item is much wider than the 36 px Help item and the 36 px
        ' VerticalMenu column, 224 px wider (260 − 36), so the opened group reaches well beyond
        ' the column.
        ctrl.Width = New System.Web.UI.WebControls.Unit(260, System.Web.UI.WebControls.UnitType.Pixel)
        ' The value "HelpTemplate" is distinct from the parent's "Help". Any lookup of menu items
        ' by value has to use these exact strings.
        ctrl.Value = "HelpTemplate"
        Me.__PageInspector_SetTraceData((New Object() {ctrl, Nothing, 125553, 5487, false}))
        ' The item is returned without being attached anywhere. Placement is left to
        ' __BuildControl__control229, which adds it to a collection.
        Return ctrl
    End Function
    
    '''<summary>
    '''       __BuildControl__control229 builds the instance of Telerik.Web.UI.RadMenuItemCollection type.
    '''       </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control229(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)
        ' Adds exactly one item, the templated one, to the collection it receives.
        ' __BuildControl__control227 passes the Help item's Items here, so the templated item
        ' becomes the Help item's child.
        Dim __ctrl1 As Telerik.Web.UI.RadMenuItem
        __ctrl1 = Me.__BuildControl__control230
        __ctrl.Add(__ctrl1)
        
    End Sub
    
    '''<summary>
    '''       __BuildControl__control227 builds the instance of Telerik.Web.UI.RadMenuItem type.
    '''       </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control227() As Telerik.Web.UI.RadMenuItem
        ' Builds the top-level Help entry of RadMenu8. It is a 36 × 30 px icon item whose child
        ' group holds the templated link list.
        Dim ctrl As Telerik.Web.UI.RadMenuItem
        ctrl = New Telerik.Web.UI.RadMenuItem
        
        ' Begin ApplyStyleSheetSkin
        ctrl.ApplyStyleSheetSkin(Me)
        ' End ApplyStyleSheetSkin
        
        ctrl.Value = "Help"
        ' OffsetY −11 moves the child group 11 px up from where the menu would otherwise place it.
        ' OffsetX 0 leaves its horizontal placement unchanged.
        ctrl.GroupSettings.OffsetY = -11
        ctrl.GroupSettings.OffsetX = 0
        ' The 36 px width equals the VerticalMenu column width. The 30 px height equals the height
        ' in PopOutMenu_Help's style. Together they make the icon item match the strip it sits in.
        ctrl.Width = New System.Web.UI.WebControls.Unit(36, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Height = New System.Web.UI.WebControls.Unit(30, System.Web.UI.WebControls.UnitType.Pixel)
        ' The image path starts with "/", so it resolves from the site root no matter which folder
        ' the page is served from.
        ctrl.ImageUrl = "/images/black-help-16.png"
        ' This attribute shifts the item 3 px left and sets its font size and weight. HTML treats
        ' the capitalised key "Style" the same as "style".
        ctrl.Attributes("Style") = "margin-left: -3px; font-size: 15px; font-weight: 400;"
        ' Clicking the Help icon itself calls navMenuItemClicked with 'User Manual' and
        ' 'V_RadMenu', then returns false so the click goes no further. The child group opens on
        ' hover instead, because RadMenu8 has ClickToOpen set to False.
        ctrl.Attributes("onclick") = "navMenuItemClicked('User Manual', 'V_RadMenu');return false;"
        
        Dim __ctrl2 As Telerik.Web.UI.RadMenuItemGroupSettings
        ' The offsets above are set before GroupSettings is handed to __BuildControl__control228.
        ' Any value that method assigns to the same settings therefore replaces them.
        __ctrl2 = ctrl.GroupSettings
        Me.__BuildControl__control228(__ctrl2)
        
        Dim __ctrl1 As Telerik.Web.UI.RadMenuItemCollection
        ' The child items are built last, after the item's own properties and group settings are
        ' in place.
        __ctrl1 = ctrl.Items
        Me.__BuildControl__control229(__ctrl1)
        
        Me.__PageInspector_SetTraceData((New Object() {ctrl, Nothing, 125069, 6097, false}))
        Return ctrl
    End Function
    
    '''<summary>
    '''       __BuildControl__control226 builds the instance of Telerik.Web.UI.RadMenuItemCollection type.
    '''       </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control226(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)
        ' Puts the Help item into the collection it receives. __BuildControlRadMenu8 passes
        ' RadMenu8's root Items, so Help becomes a root item of that menu.
        Dim __ctrl1 As Telerik.Web.UI.RadMenuItem
        __ctrl1 = Me.__BuildControl__control227
        __ctrl.Add(__ctrl1)
        
    End Sub
    
    '''<summary>
    '''       __BuildControlRadMenu8 builds the instance of Telerik.Web.UI.RadMenu type.
    '''       </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlRadMenu8() As Telerik.Web.UI.RadMenu
        ' Builds RadMenu8, the hover menu inside the Help strip. The nesting runs RadMenu8 → Help
        ' item (__BuildControl__control227) → templated item (__BuildControl__control230) → link
        ' list (__BuildControl__control231).
        Dim ctrl As Telerik.Web.UI.RadMenu
        ctrl = New Telerik.Web.UI.RadMenu
        ' The page field is assigned before any property is set. The field and the control placed
        ' in the tree are therefore the same instance, and page code reading RadMenu8 sees the
        ' settings applied below.
        Me.RadMenu8 = ctrl
        
        ' Begin ApplyStyleSheetSkin
        ctrl.ApplyStyleSheetSkin(Me)
        ' End ApplyStyleSheetSkin
        
        ctrl.ID = "RadMenu8"
        ' With embedded skins turned off, the "MetroTouch" name only selects the skin's CSS class
        ' names. The stylesheet for that skin has to be supplied by the site, or the menu renders
        ' without it.
        ctrl.EnableEmbeddedSkins = false
        ctrl.Skin = "MetroTouch"
        ' Both animations are None, so the two 150 ms delays are the only timing. A group starts
        ' opening 150 ms after the pointer arrives and starts closing 150 ms after it leaves.
        ctrl.ExpandAnimation.Type = Telerik.Web.UI.AnimationType.None
        ctrl.ExpandDelay = 150
        ctrl.CollapseAnimation.Type = Telerik.Web.UI.AnimationType.None
        ctrl.CollapseDelay = 150
        ' Vertical flow stacks the root items top to bottom, which fits the 36 px column.
        ctrl.Flow = Telerik.Web.UI.ItemFlow.Vertical
        ctrl.EnableImagePreloading = true
        ' With ClickToOpen False, child groups expand on mouse hover rather than on click.
        ctrl.ClickToOpen = false
        ' The handler is given only by name, so a global script function called
        ' OnClientMouseOverHandler must exist when the menu's client object raises the event.
        ctrl.OnClientMouseOver = "OnClientMouseOverHandler"
        ' Absolute positioning takes the menu out of PopOutMenu_Help's normal flow. The z-index of
        ' 10 lifts it and its expanded groups above page content stacked lower.
        ctrl.Attributes("Style") = "z-index: 10; position: absolute;"
        
        Dim __ctrl1 As Telerik.Web.UI.RadMenuItemCollection
        ' Root items are added only after every menu-level property above has been set.
        __ctrl1 = ctrl.Items
        Me.__BuildControl__control226(__ctrl1)
        
        Me.__PageInspector_SetTraceData((New Object() {ctrl, Nothing, 124635, 6637, false}))
        Return ctrl
    End Function
    
    '''<summary>
    '''       __BuildControl__control260 builds the instance of System.Web.UI.LiteralControl type.
    '''       </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control260() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' A CR LF followed by indentation. It is the whitespace that follows RadMenu8 inside the
        ' Help strip.
        ctrl = New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                ")
        Me.__PageInspector_SetTraceData((New Object() {ctrl, Nothing, 131272, 34, true}))
        Return ctrl
    End Function
    
    '''<summary>
    '''       __BuildControlPopOutMenu_Help builds the instance of System.Web.UI.HtmlControls.HtmlGenericControl type.
    '''       </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlPopOutMenu_Help() As System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds the Help strip of the vertical menu: a div that holds RadMenu8 between two
        ' literals.
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ' The page field is assigned before the ID and attributes are set, so PopOutMenu_Help
        ' refers to the same div that ends up in the tree.
        Me.PopOutMenu_Help = ctrl
        
        ctrl.ID = "PopOutMenu_Help"
        ctrl.Attributes("class") = "vMenuBackground"
        ' Under the default content-box sizing, the strip takes 30 px of content height plus 10 px
        ' of top padding plus a 1 px bottom border, 41 px in all, unless the vMenuBackground class
        ' changes the box model.
        ctrl.Attributes("style") = "width: 100%; height: 30px; border-bottom: 1px solid #DBE3E4; padding-top: 10px;"
        
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        
        Dim __ctrl As System.Web.UI.LiteralControl
        ' The three AddParsedSubObject calls set the render order: the leading literal, RadMenu8,
        ' then the trailing literal.
        __ctrl = Me.__BuildControl__control225
        __parser.AddParsedSubObject(__ctrl)
        
        Dim __ctrl1 As Telerik.Web.UI.RadMenu
        __ctrl1 = Me.__BuildControlRadMenu8
        __parser.AddParsedSubObject(__ctrl1)
        
        Dim __ctrl2 As System.Web.UI.LiteralControl
        __ctrl2 = Me.__BuildControl__control260
        __parser.AddParsedSubObject(__ctrl2)
        
        Me.__PageInspector_SetTraceData((New Object() {ctrl, Nothing, 124444, 6868, false}))
        Return ctrl
    End Function
    
    '''<summary>
    '''       __BuildControl__control261 builds the instance of System.Web.UI.LiteralControl type.
    '''       </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control261() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' A CR LF and indentation placed after the Help strip, closing out the VerticalMenu's
        ' children.
        ctrl = New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            ")
        Me.__PageInspector_SetTraceData((New Object() {ctrl, Nothing, 131312, 30, true}))
        Return ctrl
    End Function
    
    '''<summary>
    '''       __BuildControlVerticalMenu builds the instance of System.Web.UI.HtmlControls.HtmlGenericControl type.
    '''       </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlVerticalMenu() As System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds the left navigation column, a 36 px div holding seven pop-out strips. From top to
        ' bottom they are Passwords, Tools, Resets, Reports, Preferences, Administration and Help.
        ' Each strip is preceded by a literal, and one more literal follows the last.
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.VerticalMenu = ctrl
        
        ctrl.ID = "VerticalMenu"
        ' The column is floated left, 36 px wide and 100% high, so it sits beside iframeDiv.
        ' iframeDiv's margin-left of 36 px leaves exactly this width free. Changing one width
        ' without the other makes the frame overlap the column or leaves a gap. overflow-y auto
        ' lets the strips scroll when they are taller than the column.
        ctrl.Attributes("style") = "width: 36px; background-color: #f0f1f4; height: 100%; float: left; overflow-y: auto; overflow-x: hidden;"
        
        ' As in every container builder here, children are attached through IParserAccessor,
        ' because AddParsedSubObject is reachable publicly only through that interface.
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        
        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control86
        __parser.AddParsedSubObject(__ctrl1)
        
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlGenericControl
        ' Each strip's builder is called and its div is added straight away, so the order of these
        ' blocks is the top-to-bottom order of the strips.
        __ctrl2 = Me.__BuildControlPopOutMenu_Passwords
        __parser.AddParsedSubObject(__ctrl2)
        
        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control126
        __parser.AddParsedSubObject(__ctrl3)
        
        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl4 = Me.__BuildControlPopOutMenu_Tools
        __parser.AddParsedSubObject(__ctrl4)
        
        Dim __ctrl5 As System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control145
        __parser.AddParsedSubObject(__ctrl5)
        
        Dim __ctrl6 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl6 = Me.__BuildControlPopOutMenu_Resets
        __parser.AddParsedSubObject(__ctrl6)
        
        Dim __ctrl7 As System.Web.UI.LiteralControl
        __ctrl7 = Me.__BuildControl__control173
        __parser.AddParsedSubObject(__ctrl7)
        
        Dim __ctrl8 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl8 = Me.__BuildControlPopOutMenu_Reports
        __parser.AddParsedSubObject(__ctrl8)
        
        Dim __ctrl9 As System.Web.UI.LiteralControl
        __ctrl9 = Me.__BuildControl__control192
        __parser.AddParsedSubObject(__ctrl9)
        
        Dim __ctrl10 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl10 = Me.__BuildControlPopOutMenu_Preferences
        __parser.AddParsedSubObject(__ctrl10)
        
        Dim __ctrl11 As System.Web.UI.LiteralControl
        __ctrl11 = Me.__BuildControl__control211
        __parser.AddParsedSubObject(__ctrl11)
        
        Dim __ctrl12 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl12 = Me.__BuildControlPopOutMenu_Administration
        __parser.AddParsedSubObject(__ctrl12)
        
        Dim __ctrl13 As System.Web.UI.LiteralControl
        __ctrl13 = Me.__BuildControl__control224
        __parser.AddParsedSubObject(__ctrl13)
        
        Dim __ctrl14 As System.Web.UI.HtmlControls.HtmlGenericControl
        ' Help is added last, just before the closing literal, which makes it the bottom strip of
        ' the column.
        __ctrl14 = Me.__BuildControlPopOutMenu_Help
        __parser.AddParsedSubObject(__ctrl14)
        
        Dim __ctrl15 As System.Web.UI.LiteralControl
        __ctrl15 = Me.__BuildControl__control261
        __parser.AddParsedSubObject(__ctrl15)
        
        ' The column's trace data is recorded only after all fifteen children have been added.
        Me.__PageInspector_SetTraceData((New Object() {ctrl, Nothing, 98199, 33149, false}))
        Return ctrl
    End Function
    
    '''<summary>
    '''       __BuildControl__control262 builds the instance of System.Web.UI.LiteralControl type.
    '''       </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control262() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' After the VerticalMenu div comes an HTML comment marking its end, then two line breaks
        ' with indentation. The comment reaches the browser as part of the page source.
        ctrl = New System.Web.UI.LiteralControl(" <!-- End Of VerticalMenu -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            ")
        Me.__PageInspector_SetTraceData((New Object() {ctrl, Nothing, 131348, 89, true}))
        Return ctrl
    End Function
    
    '''<summary>
    '''       __BuildControl__control263 builds the instance of System.Web.UI.LiteralControl type.
    '''       </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control263() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' Leading whitespace inside iframeDiv, placed before the frame.
        ctrl = New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                               ")
        Me.__PageInspector_SetTraceData((New Object() {ctrl, Nothing, 131544, 33, true}))
        Return ctrl
    End Function
    
    '''<summary>
    '''       __BuildControlshell_frame builds the instance of System.Web.UI.HtmlControls.HtmlIframe type.
    '''       </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlshell_frame() As System.Web.UI.HtmlControls.HtmlIframe
        ' Builds shell_frame, the iframe that fills the region to the right of the vertical menu.
        Dim ctrl As System.Web.UI.HtmlControls.HtmlIframe
        ctrl = New System.Web.UI.HtmlControls.HtmlIframe
        ' The page field is set first, so shell_frame and the control placed in the tree are the
        ' same object.
        Me.shell_frame = ctrl
        
        ctrl.ID = "shell_frame"
        ' The name attribute is set explicitly alongside the server ID. HTML target names such as
        ' target="shell_frame" are matched against a frame's name, not its id.
        ctrl.Attributes("name") = "shell_frame"
        ' Width and height of 100% make the frame fill iframeDiv. border: none removes the
        ' browser's default frame border, so iframeDiv's left border is the only divider next to
        ' the menu.
        ctrl.Attributes("style") = "width: 100%; height: 100%; border: none;"
        Me.__PageInspector_SetTraceData((New Object() {ctrl, Nothing, 131577, 117, false}))
        Return ctrl
    End Function
    
    '''<summary>
    '''       __BuildControl__control264 builds the instance of System.Web.UI.LiteralControl type.
    '''       </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control264() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            ")
        Me.__PageInspector_SetTraceData((New Object() {ctrl, Nothing, 131694, 30, true}))
        Return ctrl
    End Function
    
    '''<summary>
    '''       __BuildControliframeDiv builds the instance of System.Web.UI.HtmlControls.HtmlGenericControl type.
    '''       </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControliframeDiv() As System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds the right-hand region: a div that holds shell_frame between two whitespace
        ' literals.
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.iframeDiv = ctrl
        
        ctrl.ID = "iframeDiv"
        ' The 36 px margin-left equals the VerticalMenu width, so with the column floated left
        ' this region starts where the column ends. Its 1 px left border draws the divider, in the
        ' same #DBE3E4 colour as the Help strip's bottom border.
        ctrl.Attributes("style") = "margin-left:36px; height: 100%; border-left: 1px solid #DBE3E4;"
        
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        
        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control263
        __parser.AddParsedSubObject(__ctrl1)
        
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlIframe
        ' The frame is built and attached between the two literals, so it renders as the middle
        ' child of iframeDiv.
        __ctrl2 = Me.__BuildControlshell_frame
        __parser.AddParsedSubObject(__ctrl2)
        
        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control264
        __parser.AddParsedSubObject(__ctrl3)
        
        Me.__PageInspector_SetTraceData((New Object() {ctrl, Nothing, 131437, 293, false}))
        Return ctrl
    End Function
    
    '''<summary>
    '''       __BuildControl__control265 builds the instance of System.Web.UI.LiteralControl type.
    '''       </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control265() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' Five spaces, a CR LF and indentation, placed after iframeDiv as the last child of
        ' content.
        ctrl = New System.Web.UI.LiteralControl("     " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        ")
        Me.__PageInspector_SetTraceData((New Object() {ctrl, Nothing, 131730, 31, true}))
        Return ctrl
    End Function
    
    '''<summary>
    '''       __BuildControlcontent builds the instance of System.Web.UI.HtmlControls.HtmlGenericControl type.
    '''       </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlcontent() As System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds the content div that lays out the page body. Its children, in order, are a
        ' leading literal, the VerticalMenu column, the end-of-menu comment literal, iframeDiv,
        ' and a trailing literal.
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.content = ctrl
        
        ' No style is set on content; the layout comes from the float on VerticalMenu and the
        ' margin on iframeDiv.
        ctrl.ID = "content"
        
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        
        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control85
        __parser.AddParsedSubObject(__ctrl1)
        
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlGenericControl
        ' VerticalMenu must be added before iframeDiv. A float only affects content that follows
        ' it, so reversing the two would put the column below the frame instead of beside it.
        __ctrl2 = Me.__BuildControlVerticalMenu
        __parser.AddParsedSubObject(__ctrl2)
        
        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control262
        __parser.AddParsedSubObject(__ctrl3)
        
        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl4 = Me.__BuildControliframeDiv
        __parser.AddParsedSubObject(__ctrl4)
        
        Dim __ctrl5 As System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control265
        __parser.AddParsedSubObject(__ctrl5)
        
        Me.__PageInspector_SetTraceData((New Object() {ctrl, Nothing, 98136, 33631, false}))
        Return ctrl
    End Function
    
    '''<summary>
    '''       __BuildControl__control266 builds the instance of System.Web.UI.LiteralControl type.
    '''       </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control266() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' Two line breaks, an HTML "Footer" comment and indentation. Like every LiteralControl
        ' here, its text is written to the response exactly as given.
        ctrl = New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                       " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <!-- Footer -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        ")
        Me.__PageInspector_SetTraceData((New Object() {ctrl, Nothing, 131767, 92, true}))
        Return ctrl
    End Function
    
    '''<summary>
    '''       __BuildControl__control267 builds the instance of System.Web.UI.LiteralControl type.
    '''       </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control267() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' A CR LF followed by indentation only.
        ctrl = New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            ")
        Me.__PageInspector_SetTraceData((New Object() {ctrl, Nothing, 131908, 30, true}))
        Return ctrl
    End Function
    
    '''<summary>
    '''       __BuildControl__control268 builds the instance of System.Web.UI.LiteralControl type.
    '''       </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control268() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' Static markup for a full-width divider with the greyLine class. Because it lives inside
        ' a literal, it has no server ID and cannot be reached from page code.
        ctrl = New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <div class=""greyLine"" style=""width: 100%""></div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                ")
        Me.__PageInspector_SetTraceData((New Object() {ctrl, Nothing, 131978, 116, true}))
        Return ctrl
    End Function
    
    '''<summary>
    '''       __BuildControl__control271 builds the instance of Telerik.Web.UI.RadMenuItemGroupSettings type.
    '''       </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control271(ByVal __ctrl As Telerik.Web.UI.RadMenuItemGroupSettings)
        ' Makes the group that receives these settings expand upward, above its parent item.
        __ctrl.ExpandDirection = Telerik.Web.UI.ExpandDirection.Up
        
    End Sub
    
    '''<summary>
    '''       __BuildControl__control275 builds the instance of System.Web.UI.LiteralControl type.
    '''       </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control275() As System.Web.UI.LiteralControl
        ' Opens the Passwords pop-out's content. It writes a 24 px "Passwords" title, a close link
        ' whose onclick calls collapseMenu('Passwords'), a separator, a 275 px table split across
        ' the two source lines, one top-aligned cell, and the first psMenu div. The table, row,
        ' cell and div are left open and are closed by later literals, so these literals must stay
        ' in order for the HTML to be well formed.
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        <div class=""title"" style=""font-size: 24px;"">Passwords</div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        <div style=""float: right; margin-top: -42px; margin-right: -45px;""><a href=""#"" onclick=""collapseMenu('Passwords');"" title=""Close menu"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            <img src=""/images/black-close-16.png"" alt="""" class=""RadMenu_Navigation_Image"" height=""10"" width=""10"" /></a></div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        <div style=""border-bottom: 1px solid #E9EAF1; margin-bottom: 10px;""></div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        <table style=""width: 27" & _ 
                    "5px; border: none;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                <td style=""vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    <div class=""psMenu"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        ctrl.TemplateControl = Me
        
        Me.__PageInspector_SetTraceData((New Object() {ctrl, Nothing, 133079, 1049, true}))
        Return ctrl
    End Function
    
    '''<summary>
    '''       __BuildControl__control277 builds the instance of System.Web.UI.LiteralControl type.
    '''       </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control277() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' Content for PasswordHomeButton: a line break, the nav-osc icon and the text "Passwords
        ' Home".
        ctrl = New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                <img src=""/images/nav-osc.png"" alt="""" class=""RadMenu_Navigation_Image"" />Passwords Home" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        Me.__PageInspector_SetTraceData((New Object() {ctrl, Nothing, 134312, 227, true}))
        Return ctrl
    End Function
    
    '''<summary>
    '''       __BuildControl__control276 builds the instance of System.Web.UI.WebControls.LinkButton type.
    '''       </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control276() As System.Web.UI.WebControls.LinkButton
        ' Builds PasswordHomeButton. Its inner content comes from __BuildControl__control277, and
        ' it uses the RadMenu_Link class rather than the vPopOutMenuItem class used by the help
        ' links.
        Dim ctrl As System.Web.UI.WebControls.LinkButton
        ctrl = New System.Web.UI.WebControls.LinkButton
        
        ctrl.TemplateControl = Me
        
        ' Begin ApplyStyleSheetSkin
        ctrl.ApplyStyleSheetSkin(Me)
        ' End ApplyStyleSheetSkin
        
        ctrl.ID = "PasswordHomeButton"
        ctrl.CssClass = "RadMenu_Link"
        ctrl.CausesValidation = false
        ' The click is handled in the browser, as with the help links. navMenuItemClicked receives
        ' 'Passwords Home', matching the visible label, and 'H_RadMenu', and the trailing return
        ' false cancels the postback.
        ctrl.OnClientClick = "navMenuItemClicked('Passwords Home', 'H_RadMenu');return false;"
        
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = Me.__BuildControl__control277
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl)
        
        Me.__PageInspector_SetTraceData((New Object() {ctrl, Nothing, 134128, 428, false}))
        Return ctrl
    End Function
    
    '''<summary>
    '''       __BuildControl__control278 builds the instance of System.Web.UI.LiteralControl type.
    '''       </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control278() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' Closes the current psMenu div and opens the next one, so the link that follows gets a
        ' psMenu block of its own. __BuildControl__control281 and __BuildControl__control284
        ' produce exactly the same text.
        ctrl = New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    <div class=""psMenu"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        ctrl.TemplateControl = Me
        
        Me.__PageInspector_SetTraceData((New Object() {ctrl, Nothing, 134556, 240, true}))
        Return ctrl
    End Function
    
    '''<summary>
    '''       __BuildControl__control280 builds the instance of System.Web.UI.LiteralControl type.
    '''       </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control280() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' Content for AddFolderButton: the password-folders icon and the text "Add Folder".
        ctrl = New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                <img src=""/images/black-password-folders-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Add Folder" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        Me.__PageInspector_SetTraceData((New Object() {ctrl, Nothing, 134973, 240, true}))
        Return ctrl
    End Function
    
    '''<summary>
    '''       __BuildControl__control279 builds the instance of System.Web.UI.WebControls.LinkButton type.
    '''       </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control279() As System.Web.UI.WebControls.LinkButton
        ' Builds AddFolderButton. It is configured the same way as PasswordHomeButton, differing
        ' only in its ID, its inner literal (__BuildControl__control280) and its client-click
        ' arguments.
        Dim ctrl As System.Web.UI.WebControls.LinkButton
        ctrl = New System.Web.UI.WebControls.LinkButton
        
        ctrl.TemplateControl = Me
        
        ' Begin ApplyStyleSheetSkin
        ctrl.ApplyStyleSheetSkin(Me)
        ' End ApplyStyleSheetSkin
        
        ctrl.ID = "AddFolderButton"
        ctrl.CssClass = "RadMenu_Link"
        ctrl.CausesValidation = false
        ' The first argument 'Add Folder' matches the label in __BuildControl__control280;
        ' 'H_RadMenu' and return false behave as in the other password links.
        ctrl.OnClientClick = "navMenuItemClicked('Add Folder', 'H_RadMenu');return false;"
        
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = Me.__BuildControl__control280
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl)
        
        Me.__PageInspector_SetTraceData((New Object() {ctrl, Nothing, 134796, 434, false}))
        Return ctrl
    End Function
    
    '''<summary>
    '''       __BuildControl__control281 builds the instance of System.Web.UI.LiteralControl type.
    '''       </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control281() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' The same psMenu separator as __BuildControl__control278: it closes the previous link's
        ' block and opens the next.
        ctrl = New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    <div class=""psMenu"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        ctrl.TemplateControl = Me
        
        Me.__PageInspector_SetTraceData((New Object() {ctrl, Nothing, 135230, 240, true}))
        Return ctrl
    End Function
    
    '''<summary>
    '''       __BuildControl__control283 builds the instance of System.Web.UI.LiteralControl type.
    '''       </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control283() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' Content for NewPrivatePasswordListButton: the add-password-list icon and the text "Add
        ' Private Password List".
        ctrl = New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                <img src=""/images/black-add-password-list-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Add Private Password List" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        Me.__PageInspector_SetTraceData((New Object() {ctrl, Nothing, 135675, 256, true}))
        Return ctrl
    End Function
    
    '''<summary>
    '''       __BuildControl__control282 builds the instance of System.Web.UI.WebControls.LinkButton type.
    '''       </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control282() As System.Web.UI.WebControls.LinkButton
        ' Builds NewPrivatePasswordListButton, with its inner content from
        ' __BuildControl__control283 and the same RadMenu_Link class as the other password links.
        Dim ctrl As System.Web.UI.WebControls.LinkButton
        ctrl = New System.Web.UI.WebControls.LinkButton
        
        ctrl.TemplateControl = Me
        
        ' Begin ApplyStyleSheetSkin
        ctrl.ApplyStyleSheetSkin(Me)
        ' End ApplyStyleSheetSkin
        
        ctrl.ID = "NewPrivatePasswordListButton"
        ctrl.CssClass = "RadMenu_Link"
        ctrl.CausesValidation = false
        ' The first argument repeats the label "Add Private Password List" exactly, as the other
        ' password links do with theirs; the client call ends with return false, so no postback
        ' follows.
        ctrl.OnClientClick = "navMenuItemClicked('Add Private Password List', 'H_RadMenu');return false;"
        
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = Me.__BuildControl__control283
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl,System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl)
        
        Me.__PageInspector_SetTraceData((New Object() {ctrl, Nothing, 135470, 478, false}))
        Return ctrl
    End Function
    
    '''<summary>
    '''       __BuildControl__control284 builds the instance of System.Web.UI.LiteralControl type.
    '''       </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control284() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' A third copy of the psMenu separator text, opening the block for the next link.
        ctrl = New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    <div class=""psMenu"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        ctrl.TemplateControl = Me
        
        Me.__PageInspector_SetTraceData((New Object() {ctrl, Nothing, 135948, 240, true}))
        Return ctrl
    End Function
    
    '''<summary>
    '''       __BuildControl__control286 builds the instance of System.Web.UI.LiteralControl type.
    '''       </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control286() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' Label content with the text "Add Shared Password List". It uses the same
        ' add-password-list icon as the private-list label in __BuildControl__control283.
        ctrl = New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                <img src=""/images/black-add-password-list-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Add Shared Password List" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        Me.__PageInspector_SetTraceData((New Object() {ctrl, Nothing, 136385, 255, true}))
        Return ctrl
    End Function
    
End Class
End Namespace
