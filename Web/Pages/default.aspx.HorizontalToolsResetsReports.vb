Namespace ASP
Partial Public Class default_aspx
    Inherits Global._default

    '''<summary>
    '''__BuildControl__control310 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control310(ByVal __ctrl as System.Web.UI.Control)

    ' Runs as the item template of the Tools menu entry, because control309 wraps this method in a
    ' CompiledTemplateBuilder. It is called with each container the template is instantiated into,
    ' and every child added here becomes a child of that container. The cast works because
    ' System.Web.UI.Control implements IParserAccessor.
    Dim __parser as System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

    ' Children are appended in strict alternation: a returned object, then a LinkButton, three
    ' times over, with one more object at the end. Render order follows this call order exactly,
    ' so moving a call moves that piece on the page.
    __parser.AddParsedSubObject(Me.__BuildControl__control311())

    ' Each LinkButton is held in a local before it is added. The local is never read again, so it
    ' has no effect beyond naming the value.
    Dim tmp7 as System.Web.UI.WebControls.LinkButton = Me.__BuildControl__control312()

    __parser.AddParsedSubObject(tmp7)

    __parser.AddParsedSubObject(Me.__BuildControl__control314())

    Dim tmp9 as System.Web.UI.WebControls.LinkButton = Me.__BuildControl__control315()

    __parser.AddParsedSubObject(tmp9)

    __parser.AddParsedSubObject(Me.__BuildControl__control317())

    Dim tmp11 as System.Web.UI.WebControls.LinkButton = Me.__BuildControl__control318()

    __parser.AddParsedSubObject(tmp11)

    ' Added last, so it renders after the third button.
    __parser.AddParsedSubObject(Me.__BuildControl__control320())

    End Sub

    '''<summary>
    '''__BuildControl__control309 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control309() As Telerik.Web.UI.RadMenuItem

    Dim __ctrl as Telerik.Web.UI.RadMenuItem
    ' A new item is created on every call, so each page instance owns its own item and its own
    ' template.
    __ctrl = New Telerik.Web.UI.RadMenuItem
    ' The stylesheet skin is applied before any property is assigned. Values set on the following
    ' lines therefore win over skin values for the same properties.
    __ctrl.ApplyStyleSheetSkin(Me)
    ' Nothing is built yet. CompiledTemplateBuilder only stores the delegate, and control310 runs
    ' later, when the menu instantiates this item's template into a container.
    __ctrl.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control310)
    ' "ToolsTemplate" keeps this inner item apart from its parent, whose Value is "Tools", when
    ' items are looked up by Value.
    __ctrl.Value = "ToolsTemplate"
    ' Every builder in this class makes this call with the control, Nothing, two integers and a
    ' flag. The flag is false for menu items and link buttons and true for plain literal pieces.
    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 142306, 3905, false)
    
    Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control308 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control308(ByVal __ctrl as Telerik.Web.UI.RadMenuItemCollection)

    ' The Tools entry gets exactly one child: the template-bearing item from control309. Its
    ' drop-down therefore shows the template's markup instead of a list of separate items.
    Dim tmp5 as Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control309()

    __ctrl.Add(tmp5)

    End Sub

    '''<summary>
    '''__BuildControl__control306 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control306() As Telerik.Web.UI.RadMenuItem

    Dim __ctrl as Telerik.Web.UI.RadMenuItem
    ' The top-level Tools entry. Its Value "Tools" pairs with the inner "ToolsTemplate" item.
    __ctrl = New Telerik.Web.UI.RadMenuItem
    __ctrl.ApplyStyleSheetSkin(Me)
    __ctrl.Value = "Tools"
    ' Shifts the drop-down group from its default position, by -8 on the vertical axis and 20 on
    ' the horizontal axis. The Resets entry in control321 uses the same pair of offsets.
    __ctrl.GroupSettings.OffsetY = -8
    __ctrl.GroupSettings.OffsetX = 20
    ' The entry starts unselected, so the first render shows the black ImageUrl icon.
    __ctrl.Selected = false
    ' Three of the four icon states (selected, clicked, hovered) use the red image and only the
    ' normal state uses the black one. All four must change together to swap the icon set.
    __ctrl.SelectedImageUrl = "/images/nav-tools-red.png"
    __ctrl.ClickedImageUrl = "/images/nav-tools-red.png"
    __ctrl.HoveredImageUrl = "/images/nav-tools-red.png"
    __ctrl.ImageUrl = "/images/nav-tools-black.png"
    ' Both helpers receive objects owned by this item, GroupSettings and Items. They change them
    ' in place and return nothing, so the item is complete once both calls finish.
    Me.__BuildControl__control307(__ctrl.GroupSettings)
    Me.__BuildControl__control308(__ctrl.Items)
    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 141841, 4488, false)
    
    Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control322 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control322(ByVal __ctrl as Telerik.Web.UI.RadMenuItemGroupSettings)

    ' Makes the group it receives open upward. control321 passes the Resets entry's GroupSettings
    ' here, so the Resets drop-down opens above its entry.
    __ctrl.ExpandDirection = Telerik.Web.UI.ExpandDirection.Up

    End Sub

    '''<summary>
    '''__BuildControl__control326 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control326() As Global.System.Web.UI.LiteralControl

    Dim __ctrl as Global.System.Web.UI.LiteralControl
    ' Opening markup of the Resets panel: a 24px heading, a close link, a divider line, then a
    ' 275px table. The table, its row, its cell and the first psMenu div are left open here;
    ' control344 closes them at the end of the sequence, so this piece must stay first. The close
    ' link calls collapseMenu with 'Resets', which matches the Value given to the Resets entry in
    ' control321.
    __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
        "                                                        <div class=""title"" style=""font-size: 24px;"">Resets</div>" & vbCrLf & _
        "                                                        <div style=""float: right; margin-top: -42px; margin-right: -45px;""><a href=""#"" onclick=""collapseMenu('Resets');"" title=""Close menu"">" & vbCrLf & _
        "                                                            <img src=""/images/black-close-16.png"" alt="""" class=""RadMenu_Navigation_Image"" height=""10"" width=""10"" /></a></div>" & vbCrLf & _
        "                                                        <div style=""border-bottom: 1px solid #E9EAF1; margin-bottom: 10px;""></div>" & vbCrLf & _
        vbCrLf & _
        "                                                        <table style=""width: 275px; border: none;"">" & vbCrLf & _
        "                                                            <tr>" & vbCrLf & _
        "                                                                <td style=""vertical-align: top;"">" & vbCrLf & _
        "                                                                   <div class=""psMenu"">" & vbCrLf & _
        "                                                                        ")
    ' Ties the literal to this page as its template control. The separator literals do the same.
    __ctrl.TemplateControl = Me
    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 146953, 1042, true)
    
    Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control328 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control328() As Global.System.Web.UI.LiteralControl

    Dim __ctrl as Global.System.Web.UI.LiteralControl
    ' Content of the Hosts button: a 16px icon followed by the label "Hosts". The leading and
    ' trailing line breaks and spaces are part of the text and are emitted as-is.
    __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
        "                                                                        <img src=""/images/black-hosts-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Hosts" & vbCrLf & _
        "                                                                        ")
    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 148163, 232, true)
    
    Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control327 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control327() As Global.System.Web.UI.WebControls.LinkButton

    Dim __ctrl as Global.System.Web.UI.WebControls.LinkButton
    ' One of six link buttons in the Resets panel. All share the class RadMenu_Link, disable
    ' validation and cancel their own postback on the client.
    __ctrl = New Global.System.Web.UI.WebControls.LinkButton
    __ctrl.TemplateControl = Me
    __ctrl.ApplyStyleSheetSkin(Me)
    ' The ID "HostsButton" is set before the content is added. Each button in the panel has a
    ' distinct ID.
    __ctrl.ID = "HostsButton"
    __ctrl.CssClass = "RadMenu_Link"
    ' With CausesValidation false, a click does not run the page's validators.
    __ctrl.CausesValidation = false
    ' The script passes the visible label "Hosts" and 'H_RadMenu' to navMenuItemClicked, then
    ' returns false. The false return stops the browser from following the LinkButton's postback
    ' link, so the click is handled only in the browser and no server-side Click runs.
    __ctrl.OnClientClick = "navMenuItemClicked('Hosts', 'H_RadMenu');return false;"
    ' A LinkButton with no child controls takes a LiteralControl passed to AddParsedSubObject as
    ' its Text. The icon-and-label markup from control328 therefore becomes the button's content.
    Dim __parser as Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
    __parser.AddParsedSubObject(Me.__BuildControl__control328())
    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 147995, 417, false)
    
    Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control329 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control329() As Global.System.Web.UI.LiteralControl

    Dim __ctrl as Global.System.Web.UI.LiteralControl
    ' Closes the psMenu div around the Hosts button and opens the next one. Each button in this
    ' panel sits in its own psMenu div.
    __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
        "                                                                    </div>" & vbCrLf & _
        "                                                                    <div class=""psMenu"">" & vbCrLf & _
        "                                                                        ")
    __ctrl.TemplateControl = Me
    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 148412, 240, true)
    
    Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control331 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control331() As Global.System.Web.UI.LiteralControl

    Dim __ctrl as Global.System.Web.UI.LiteralControl
    ' Content of DiscoveryButton. The label reads "Host and Account Discovery", which differs from
    ' the button's ID.
    __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
        "                                                                        <img src=""/images/black-discover-hosts-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Host and Account Discovery" & vbCrLf & _
        "                                                                        ")
    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 148845, 262, true)
    
    Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control330 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control330() As Global.System.Web.UI.WebControls.LinkButton

    Dim __ctrl as Global.System.Web.UI.WebControls.LinkButton
    __ctrl = New Global.System.Web.UI.WebControls.LinkButton
    __ctrl.TemplateControl = Me
    __ctrl.ApplyStyleSheetSkin(Me)
    __ctrl.ID = "DiscoveryButton"
    __ctrl.CssClass = "RadMenu_Link"
    __ctrl.CausesValidation = false
    ' As with every button in this panel, the first script argument repeats the label text
    ' exactly, here 'Host and Account Discovery'.
    __ctrl.OnClientClick = "navMenuItemClicked('Host and Account Discovery', 'H_RadMenu');return false;"
    Dim __parser as Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
    __parser.AddParsedSubObject(Me.__BuildControl__control331())
    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 148652, 472, false)
    
    Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control332 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control332() As Global.System.Web.UI.LiteralControl

    Dim __ctrl as Global.System.Web.UI.LiteralControl
    ' Another div separator. It differs from control329 only in indentation, which has no effect
    ' on layout.
    __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
        "                                                                    </div>" & vbCrLf & _
        "                                                                     <div class=""psMenu"">" & vbCrLf & _
        "                                                                        ")
    __ctrl.TemplateControl = Me
    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 149124, 241, true)
    
    Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control334 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control334() As Global.System.Web.UI.LiteralControl

    Dim __ctrl as Global.System.Web.UI.LiteralControl
    ' Label and pending icon for the queued password resets entry.
    __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
        "                                                                        <img src=""/images/black-pending-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Queued Password Resets" & vbCrLf & _
        "                                                                        ")
    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 149565, 251, true)
    
    Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control333 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control333() As Global.System.Web.UI.WebControls.LinkButton

    Dim __ctrl as Global.System.Web.UI.WebControls.LinkButton
    __ctrl = New Global.System.Web.UI.WebControls.LinkButton
    __ctrl.TemplateControl = Me
    __ctrl.ApplyStyleSheetSkin(Me)
    __ctrl.ID = "QueuedPasswordResetsButton"
    __ctrl.CssClass = "RadMenu_Link"
    __ctrl.CausesValidation = false
    ' The click is reported as 'Queued Password Resets' to navMenuItemClicked and the postback is
    ' cancelled by the false return.
    __ctrl.OnClientClick = "navMenuItemClicked('Queued Password Resets', 'H_RadMenu');return false;"
    Dim __parser as Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
    __parser.AddParsedSubObject(Me.__BuildControl__control334())
    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 149365, 468, false)
    
    Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control335 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control335() As Global.System.Web.UI.LiteralControl

    Dim __ctrl as Global.System.Web.UI.LiteralControl
    ' Separator before the scripts entries. The trailing spaces after the closing div are plain
    ' whitespace in the output.
    __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
        "                                                                    </div>          " & vbCrLf & _
        "                                                                    <div class=""psMenu"">" & vbCrLf & _
        "                                                                        ")
    __ctrl.TemplateControl = Me
    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 149833, 250, true)
    
    Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control337 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control337() As Global.System.Web.UI.LiteralControl

    Dim __ctrl as Global.System.Web.UI.LiteralControl
    ' The account discovery scripts entry. It uses the powershell icon, which the other two script
    ' entries also use.
    __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
        "                                                                        <img src=""/images/black-powershell-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Scripts - Account Discovery" & vbCrLf & _
        "                                                                        ")
    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 150294, 259, true)
    
    Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control336 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control336() As Global.System.Web.UI.WebControls.LinkButton

    Dim __ctrl as Global.System.Web.UI.WebControls.LinkButton
    __ctrl = New Global.System.Web.UI.WebControls.LinkButton
    __ctrl.TemplateControl = Me
    __ctrl.ApplyStyleSheetSkin(Me)
    ' The ID says "DependencyDiscoveryScripts" while the label and script argument say "Scripts -
    ' Account Discovery". Code that finds the button by ID must use this ID, not the label.
    __ctrl.ID = "DependencyDiscoveryScriptsButton"
    __ctrl.CssClass = "RadMenu_Link"
    __ctrl.CausesValidation = false
    __ctrl.OnClientClick = "navMenuItemClicked('Scripts - Account Discovery', 'H_RadMenu');return false;"
    Dim __parser as Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
    __parser.AddParsedSubObject(Me.__BuildControl__control337())
    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 150083, 487, false)
    
    Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control338 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control338() As Global.System.Web.UI.LiteralControl

    Dim __ctrl as Global.System.Web.UI.LiteralControl
    ' A separator whose closing line carries long trailing whitespace. That whitespace collapses
    ' when rendered, so it does not change layout.
    __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
        "                                                                    </div>                                                           " & vbCrLf & _
        "                                                                     <div class=""psMenu"">" & vbCrLf & _
        "                                                                        ")
    __ctrl.TemplateControl = Me
    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 150570, 300, true)
    
    Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control340 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control340() As Global.System.Web.UI.LiteralControl

    Dim __ctrl as Global.System.Web.UI.LiteralControl
    ' Label for the password reset scripts entry.
    __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
        "                                                                        <img src=""/images/black-powershell-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Scripts - Password Reset" & vbCrLf & _
        "                                                                        ")
    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 151072, 256, true)
    
    Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control339 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control339() As Global.System.Web.UI.WebControls.LinkButton

    Dim __ctrl as Global.System.Web.UI.WebControls.LinkButton
    __ctrl = New Global.System.Web.UI.WebControls.LinkButton
    __ctrl.TemplateControl = Me
    __ctrl.ApplyStyleSheetSkin(Me)
    __ctrl.ID = "PasswordResetScriptsButton"
    __ctrl.CssClass = "RadMenu_Link"
    __ctrl.CausesValidation = false
    ' Passes 'Scripts - Password Reset' to navMenuItemClicked and cancels the postback.
    __ctrl.OnClientClick = "navMenuItemClicked('Scripts - Password Reset', 'H_RadMenu');return false;"
    Dim __parser as Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
    __parser.AddParsedSubObject(Me.__BuildControl__control340())
    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 150870, 475, false)
    
    Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control341 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control341() As Global.System.Web.UI.LiteralControl

    Dim __ctrl as Global.System.Web.UI.LiteralControl
    ' Separator before the sixth and last psMenu div of the Resets panel.
    __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
        "                                                                    </div>" & vbCrLf & _
        "                                                                    <div class=""psMenu"">" & vbCrLf & _
        "                                                                        ")
    __ctrl.TemplateControl = Me
    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 151345, 240, true)
    
    Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control343 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control343() As Global.System.Web.UI.LiteralControl

    Dim __ctrl as Global.System.Web.UI.LiteralControl
    ' Label for the password validation scripts entry. It is the last button content in the Resets
    ' panel.
    __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
        "                                                                        <img src=""/images/black-powershell-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Scripts - Password Validation" & vbCrLf & _
        "                                                                        ")
    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 151797, 261, true)
    
    Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control342 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control342() As Global.System.Web.UI.WebControls.LinkButton

    Dim __ctrl as Global.System.Web.UI.WebControls.LinkButton
    __ctrl = New Global.System.Web.UI.WebControls.LinkButton
    __ctrl.TemplateControl = Me
    __ctrl.ApplyStyleSheetSkin(Me)
    __ctrl.ID = "PasswordValidationScriptsButton"
    __ctrl.CssClass = "RadMenu_Link"
    __ctrl.CausesValidation = false
    ' Passes 'Scripts - Password Validation' to navMenuItemClicked and cancels the postback.
    __ctrl.OnClientClick = "navMenuItemClicked('Scripts - Password Validation', 'H_RadMenu');return false;"
    Dim __parser as Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
    __parser.AddParsedSubObject(Me.__BuildControl__control343())
    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 151585, 490, false)
    
    Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control344 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control344() As Global.System.Web.UI.LiteralControl

    Dim __ctrl as Global.System.Web.UI.LiteralControl
    ' Closing markup of the Resets panel. It closes the last psMenu div, then the cell, row and
    ' table opened by control326, then adds six line breaks and the knob image with classes rmItem
    ' and rmLast. Removing it would leave the table unclosed.
    __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
        "                                                                    </div>    " & vbCrLf & _
        "                                                                </td>" & vbCrLf & _
        "                                                            </tr>" & vbCrLf & _
        "                                                        </table>" & vbCrLf & _
        "                                                        <br />" & vbCrLf & _
        "                                                        <br />" & vbCrLf & _
        "                                                        <br /><br /><br /><br />" & vbCrLf & _
        "                                                        <img alt="""" src=""/images/knob_down.png"" class=""rmItem rmLast"" style=""margin-left: 30px; margin-bottom: -20px;"" />" & vbCrLf & _
        "                                                    ")
    __ctrl.TemplateControl = Me
    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 152075, 719, true)
    
    Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control325 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control325(ByVal __ctrl as System.Web.UI.Control)

    ' The Resets item template adds thirteen children in this order: opening literal, then six
    ' pairs of one button and the literal after it. For example, the Hosts button follows
    ' control326 and is followed by separator control329. Adding an entry means inserting a button
    ' and a separator together, before control344.
    Dim __parser as System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

    ' control326 must come first because it opens the table and the first psMenu div that the
    ' buttons sit in.
    __parser.AddParsedSubObject(Me.__BuildControl__control326())

    Dim tmp13 as System.Web.UI.WebControls.LinkButton = Me.__BuildControl__control327()

    __parser.AddParsedSubObject(tmp13)

    __parser.AddParsedSubObject(Me.__BuildControl__control329())

    Dim tmp15 as System.Web.UI.WebControls.LinkButton = Me.__BuildControl__control330()

    __parser.AddParsedSubObject(tmp15)

    __parser.AddParsedSubObject(Me.__BuildControl__control332())

    ' The third button, Queued Password Resets, is preceded by separator control332 and followed
    ' by separator control335.
    Dim tmp17 as System.Web.UI.WebControls.LinkButton = Me.__BuildControl__control333()

    __parser.AddParsedSubObject(tmp17)

    __parser.AddParsedSubObject(Me.__BuildControl__control335())

    Dim tmp19 as System.Web.UI.WebControls.LinkButton = Me.__BuildControl__control336()

    __parser.AddParsedSubObject(tmp19)

    __parser.AddParsedSubObject(Me.__BuildControl__control338())

    Dim tmp21 as System.Web.UI.WebControls.LinkButton = Me.__BuildControl__control339()

    __parser.AddParsedSubObject(tmp21)

    __parser.AddParsedSubObject(Me.__BuildControl__control341())

    Dim tmp23 as System.Web.UI.WebControls.LinkButton = Me.__BuildControl__control342()

    __parser.AddParsedSubObject(tmp23)

    ' control344 must come last because it closes every tag left open by control326.
    __parser.AddParsedSubObject(Me.__BuildControl__control344())

    End Sub

    '''<summary>
    '''__BuildControl__control324 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control324() As Telerik.Web.UI.RadMenuItem

    Dim __ctrl as Telerik.Web.UI.RadMenuItem
    ' The single child of the Resets entry. Its template is control325, and it is built the same
    ' way as the Tools inner item in control309.
    __ctrl = New Telerik.Web.UI.RadMenuItem
    __ctrl.ApplyStyleSheetSkin(Me)
    __ctrl.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control325)
    ' "ResetsTemplate" distinguishes this item from its parent, whose Value is "Resets".
    __ctrl.Value = "ResetsTemplate"
    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 146841, 6040, false)
    
    Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control323 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control323(ByVal __ctrl as Telerik.Web.UI.RadMenuItemCollection)

    ' As with Tools, the Resets entry gets one templated child instead of a list of items.
    Dim tmp3 as Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control324()

    __ctrl.Add(tmp3)

    End Sub

    '''<summary>
    '''__BuildControl__control321 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control321() As Telerik.Web.UI.RadMenuItem

    Dim __ctrl as Telerik.Web.UI.RadMenuItem
    ' The top-level Resets entry. It is built like control306, but with the resets icons and with
    ' upward expansion.
    __ctrl = New Telerik.Web.UI.RadMenuItem
    __ctrl.ApplyStyleSheetSkin(Me)
    __ctrl.Value = "Resets"
    __ctrl.GroupSettings.OffsetY = -8
    __ctrl.GroupSettings.OffsetX = 20
    __ctrl.Selected = false
    ' The red resets icon is used for selected, clicked and hovered; the black icon is used in the
    ' normal state.
    __ctrl.SelectedImageUrl = "/images/nav-resets-red.png"
    __ctrl.ClickedImageUrl = "/images/nav-resets-red.png"
    __ctrl.HoveredImageUrl = "/images/nav-resets-red.png"
    __ctrl.ImageUrl = "/images/nav-resets-black.png"
    ' The group settings go to control322, which sets ExpandDirection.Up. The Tools entry instead
    ' passes its settings to control307.
    Me.__BuildControl__control322(__ctrl.GroupSettings)
    ' Fills Items with the single ResetsTemplate item from control324.
    Me.__BuildControl__control323(__ctrl.Items)
    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 146371, 6628, false)
    
    Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control346 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control346(ByVal __ctrl as Telerik.Web.UI.RadMenuItemGroupSettings)

    ' Sets ExpandDirection.Up on the group settings it receives, the same as control322.
    __ctrl.ExpandDirection = Telerik.Web.UI.ExpandDirection.Up

    End Sub

    '''<summary>
    '''__BuildControl__control350 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control350() As Global.System.Web.UI.LiteralControl

    Dim __ctrl as Global.System.Web.UI.LiteralControl
    ' Opening markup of the Reports panel. Its structure matches control326, but the heading and
    ' the collapseMenu argument are 'Reports' and the table is 250px wide instead of 275px. It
    ' leaves the table, cell and first psMenu div open for later pieces to close.
    __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
        "                                                        <div class=""title"" style=""font-size: 24px;"">Reports</div>" & vbCrLf & _
        "                                                        <div style=""float: right; margin-top: -42px; margin-right: -45px;""><a href=""#"" onclick=""collapseMenu('Reports');"" title=""Close menu"">" & vbCrLf & _
        "                                                            <img src=""/images/black-close-16.png"" alt="""" class=""RadMenu_Navigation_Image"" height=""10"" width=""10"" /></a></div>" & vbCrLf & _
        "                                                        <div style=""border-bottom: 1px solid #E9EAF1; margin-bottom: 10px;""></div>" & vbCrLf & _
        vbCrLf & _
        "                                                        <table style=""width: 250px; border: none;"">" & vbCrLf & _
        "                                                            <tr>" & vbCrLf & _
        "                                                                <td style=""vertical-align: top;"">" & vbCrLf & _
        "                                                                   <div class=""psMenu"">" & vbCrLf & _
        "                                                                        ")
    __ctrl.TemplateControl = Me
    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 153629, 1044, true)
    
    Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control352 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control352() As Global.System.Web.UI.LiteralControl

    Dim __ctrl as Global.System.Web.UI.LiteralControl
    ' Content of the Auditing button: the auditing icon and the label "Auditing".
    __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
        "                                                                        <img src=""/images/black-auditing-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Auditing" & vbCrLf & _
        "                                                                        ")
    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 154847, 238, true)
    
    Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control351 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control351() As Global.System.Web.UI.WebControls.LinkButton

    Dim __ctrl as Global.System.Web.UI.WebControls.LinkButton
    ' The Reports buttons follow the same pattern as the Resets ones: RadMenu_Link class, no
    ' validation, and a client script that cancels the postback.
    __ctrl = New Global.System.Web.UI.WebControls.LinkButton
    __ctrl.TemplateControl = Me
    __ctrl.ApplyStyleSheetSkin(Me)
    __ctrl.ID = "AuditingButton"
    __ctrl.CssClass = "RadMenu_Link"
    __ctrl.CausesValidation = false
    ' Passes 'Auditing' and 'H_RadMenu' to navMenuItemClicked. 'H_RadMenu' is the same id the
    ' Resets buttons pass.
    __ctrl.OnClientClick = "navMenuItemClicked('Auditing', 'H_RadMenu');return false;"
    Dim __parser as Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
    ' The label literal from control352 becomes the button's Text, because the button has no child
    ' controls at this point.
    __parser.AddParsedSubObject(Me.__BuildControl__control352())
    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 154673, 429, false)
    
    Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control353 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control353() As Global.System.Web.UI.LiteralControl

    Dim __ctrl as Global.System.Web.UI.LiteralControl
    ' Closes the psMenu div around the Auditing button and opens the one for the next entry.
    __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
        "                                                                    </div>" & vbCrLf & _
        "                                                                    <div class=""psMenu"">" & vbCrLf & _
        "                                                                        ")
    __ctrl.TemplateControl = Me
    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 155102, 240, true)
    
    Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control355 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control355() As Global.System.Web.UI.LiteralControl

    Dim __ctrl as Global.System.Web.UI.LiteralControl
    ' Label for the graphs entry. It uses the reporting icon, not the auditing one.
    __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
        "                                                                        <img src=""/images/black-reporting-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Auditing Graphs" & vbCrLf & _
        "                                                                        ")
    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 155529, 246, true)
    
    Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control354 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control354() As Global.System.Web.UI.WebControls.LinkButton

    Dim __ctrl as Global.System.Web.UI.WebControls.LinkButton
    __ctrl = New Global.System.Web.UI.WebControls.LinkButton
    __ctrl.TemplateControl = Me
    __ctrl.ApplyStyleSheetSkin(Me)
    __ctrl.ID = "AuditingGraphsButton"
    __ctrl.CssClass = "RadMenu_Link"
    __ctrl.CausesValidation = false
    ' Passes 'Auditing Graphs' to navMenuItemClicked and cancels the postback.
    __ctrl.OnClientClick = "navMenuItemClicked('Auditing Graphs', 'H_RadMenu');return false;"
    Dim __parser as Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
    __parser.AddParsedSubObject(Me.__BuildControl__control355())
    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 155342, 450, false)
    
    Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control356 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control356() As Global.System.Web.UI.LiteralControl

    Dim __ctrl as Global.System.Web.UI.LiteralControl
    ' Separator between the graphs entry and the scheduled reports entry.
    __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
        "                                                                    </div>" & vbCrLf & _
        "                                                                    <div class=""psMenu"">" & vbCrLf & _
        "                                                                        ")
    __ctrl.TemplateControl = Me
    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 155792, 240, true)
    
    Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control358 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control358() As Global.System.Web.UI.LiteralControl

    Dim __ctrl as Global.System.Web.UI.LiteralControl
    ' Label for the scheduled reports entry, using the history icon. Like the other button labels,
    ' it is meant to become a link button's Text when passed to that button's AddParsedSubObject.
    __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & _
        "                                                                        <img src=""/images/black-history-16.png"" alt="""" class=""RadMenu_Navigation_Image""/>Scheduled Reports" & vbCrLf & _
        "                                                                        ")
    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 156223, 246, true)
    
    Return __ctrl

    End Function


End Class
End Namespace
