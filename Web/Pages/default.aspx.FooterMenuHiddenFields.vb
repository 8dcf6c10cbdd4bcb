Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class default_aspx
    Inherits Global._default

    <DebuggerNonUserCode>
    Private Function __BuildControl__control394() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "RemoteSessionLauncherHelpButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Remote Session Launcher Help', 'H_RadMenu');return false;"
        Dim literal As LiteralControl = __BuildControl__control395()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 166778, 466, False})
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control396() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        </div>" & vbCrLf & "                                                        <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" & vbCrLf & "                                                            ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 167244, 314, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control398() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    <img src=""/images/black-security-admins-16.png"" alt="""" class=""RadMenu_Navigation_Image"" />Security Administrators Manual" & vbCrLf & "                                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 167765, 252, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control397() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "SecurityAdminManualButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Security Administrators Manual', 'H_RadMenu');return false;"
        Dim literal As LiteralControl = __BuildControl__control398()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 167558, 476, False})
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control399() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        </div>" & vbCrLf & "                                                        <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" & vbCrLf & "                                                            ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 168034, 314, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control401() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    <img src=""/images/black-user-accounts-16.png"" alt="""" class=""RadMenu_Navigation_Image"" />User Manual" & vbCrLf & "                                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 168527, 231, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control400() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "UserManualButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('User Manual', 'H_RadMenu');return false;"
        Dim literal As LiteralControl = __BuildControl__control401()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 168348, 427, False})
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control402() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        </div>" & vbCrLf & "                                                        <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" & vbCrLf & "                                                            ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 168775, 314, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control404() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    <img src=""/images/black-web-api-16.png"" alt="""" class=""RadMenu_Navigation_Image"" />Web API Documentation" & vbCrLf & "                                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 169287, 235, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control403() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "WebAPIDocumentationButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Web API Documentation', 'H_RadMenu');return false;"
        Dim literal As LiteralControl = __BuildControl__control404()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 169089, 450, False})
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control405() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        </div>                                                        " & vbCrLf & "                                                        <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" & vbCrLf & "                                                            ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 169539, 370, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control407() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    <img src=""/images/black-new-16.png"" alt="""" class=""RadMenu_Navigation_Image"" />What's New" & vbCrLf & "                                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 170084, 220, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control406() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "WhatsNewButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Whats New', 'H_RadMenu');return false;"
        Dim literal As LiteralControl = __BuildControl__control407()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 169909, 412, False})
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control408() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        </div>" & vbCrLf & "                                                        <br />" & vbCrLf & "                                                        <br />" & vbCrLf & "                                                        <br />" & vbCrLf & "                                                        <br />" & vbCrLf & "                                                        <br />" & vbCrLf & "                                                        <br />" & vbCrLf & "                                                        <img alt="""" src=""/images/knob_down.png"" class=""rmItem rmLast"" style=""margin-left: 30px; margin-bottom: -20px;"" />" & vbCrLf & "                                                    ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 170321, 673, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control380(ByVal __ctrl As Control)
        Dim openingLiteral As LiteralControl = __BuildControl__control381()
        Dim launcherHelpButton As LinkButton
        Dim launcherHelpLiteral As LiteralControl
        Dim adminManualButton As LinkButton
        Dim adminManualLiteral As LiteralControl
        Dim userManualButton As LinkButton
        Dim userManualLiteral As LiteralControl
        Dim webApiButton As LinkButton
        Dim webApiLiteral As LiteralControl
        Dim whatsNewButton As LinkButton
        Dim closingLiteral As LiteralControl
        Dim firstButton As LinkButton
        Dim firstLiteral As LiteralControl
        Dim secondButton As LinkButton
        Dim secondLiteral As LiteralControl
        Dim thirdButton As LinkButton
        Dim thirdLiteral As LiteralControl
        Dim fourthButton As LinkButton
        Dim fourthLiteral As LiteralControl
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(openingLiteral)
        firstButton = __BuildControl__control382()
        parser.AddParsedSubObject(firstButton)
        firstLiteral = __BuildControl__control384()
        parser.AddParsedSubObject(firstLiteral)
        secondButton = __BuildControl__control385()
        parser.AddParsedSubObject(secondButton)
        secondLiteral = __BuildControl__control387()
        parser.AddParsedSubObject(secondLiteral)
        thirdButton = __BuildControl__control388()
        parser.AddParsedSubObject(thirdButton)
        thirdLiteral = __BuildControl__control390()
        parser.AddParsedSubObject(thirdLiteral)
        fourthButton = __BuildControl__control391()
        parser.AddParsedSubObject(fourthButton)
        fourthLiteral = __BuildControl__control393()
        parser.AddParsedSubObject(fourthLiteral)
        launcherHelpButton = __BuildControl__control394()
        parser.AddParsedSubObject(launcherHelpButton)
        launcherHelpLiteral = __BuildControl__control396()
        parser.AddParsedSubObject(launcherHelpLiteral)
        adminManualButton = __BuildControl__control397()
        parser.AddParsedSubObject(adminManualButton)
        adminManualLiteral = __BuildControl__control399()
        parser.AddParsedSubObject(adminManualLiteral)
        userManualButton = __BuildControl__control400()
        parser.AddParsedSubObject(userManualButton)
        userManualLiteral = __BuildControl__control402()
        parser.AddParsedSubObject(userManualLiteral)
        webApiButton = __BuildControl__control403()
        parser.AddParsedSubObject(webApiButton)
        webApiLiteral = __BuildControl__control405()
        parser.AddParsedSubObject(webApiLiteral)
        whatsNewButton = __BuildControl__control406()
        parser.AddParsedSubObject(whatsNewButton)
        closingLiteral = __BuildControl__control408()
        parser.AddParsedSubObject(closingLiteral)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control379() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control380))
        item.FocusedCssClass = "BaseColor"
        Dim width As New Unit(330.0R, UnitType.Pixel)
        item.Width = width
        item.Value = "HelpTemplate"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 162672, 8409, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control378(ByVal __ctrl As RadMenuItemCollection)
        Dim item As RadMenuItem = __BuildControl__control379()
        __ctrl.Add(item)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control376() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.Value = "Help"
        item.GroupSettings.OffsetY = -10
        item.SelectedImageUrl = "/images/nav-help-red.png"
        item.ClickedImageUrl = "/images/nav-help-red.png"
        item.HoveredImageUrl = "/images/nav-help-red.png"
        item.ImageUrl = "/images/nav-help-black.png"
        __BuildControl__control377(item.GroupSettings)
        __BuildControl__control378(item.Items)
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 162255, 8944, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control269(ByVal __ctrl As RadMenuItemCollection)
        Dim firstItem As RadMenuItem = __BuildControl__control270()
        __ctrl.Add(firstItem)
        Dim secondItem As RadMenuItem = __BuildControl__control306()
        __ctrl.Add(secondItem)
        Dim thirdItem As RadMenuItem = __BuildControl__control321()
        __ctrl.Add(thirdItem)
        Dim fourthItem As RadMenuItem = __BuildControl__control345()
        __ctrl.Add(fourthItem)
        Dim fifthItem As RadMenuItem = __BuildControl__control360()
        __ctrl.Add(fifthItem)
        Dim sixthItem As RadMenuItem = __BuildControl__control375()
        __ctrl.Add(sixthItem)
        Dim helpItem As RadMenuItem = __BuildControl__control376()
        __ctrl.Add(helpItem)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlRadMenu1() As RadMenu
        Dim menu As New RadMenu()
        RadMenu1 = menu
        menu.ApplyStyleSheetSkin(Me)
        menu.ID = "RadMenu1"
        menu.EnableEmbeddedSkins = False
        menu.Skin = "MetroTouch"
        menu.ExpandAnimation.Type = AnimationType.OutExpo
        menu.ExpandDelay = 500
        menu.EnableImagePreloading = True
        menu.ClickToOpen = True
        menu.OnClientMouseOver = "OnClientMouseOverHandler"
        DirectCast(menu, IAttributeAccessor).SetAttribute("Style", "z-index: 10;")
        __BuildControl__control269(menu.Items)
        Me.__PageInspector_SetTraceData(New Object() {menu, Nothing, 132094, 39203, False})
        Return menu
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control409() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 171297, 32, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlHorizontalMenu() As HtmlGenericControl
        Dim container As New HtmlGenericControl("div")
        HorizontalMenu = container
        container.ID = "HorizontalMenu"
        Dim openingLiteral As LiteralControl = __BuildControl__control268()
        Dim menu As RadMenu
        Dim closingLiteral As LiteralControl
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(openingLiteral)
        menu = __BuildControlRadMenu1()
        parser.AddParsedSubObject(menu)
        closingLiteral = __BuildControl__control409()
        parser.AddParsedSubObject(closingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {container, Nothing, 131938, 39397, False})
        Return container
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control410() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 171335, 26, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlfooter() As HtmlGenericControl
        Dim container As New HtmlGenericControl("div")
        footer = container
        container.ID = "footer"
        DirectCast(container, IAttributeAccessor).SetAttribute("class", "greyFill")
        Dim openingLiteral As LiteralControl = __BuildControl__control267()
        Dim menuContainer As HtmlGenericControl
        Dim closingLiteral As LiteralControl
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(openingLiteral)
        menuContainer = __BuildControlHorizontalMenu()
        parser.AddParsedSubObject(menuContainer)
        closingLiteral = __BuildControl__control410()
        parser.AddParsedSubObject(closingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {container, Nothing, 131859, 39508, False})
        Return container
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control411() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                        <!-- iframe needs to be positioned here otherwise it can cause issues with nested documentation in the shell_frame iframe i.e. when clicking on the internal page links for Web API, it was causing the whole page to shift upwards -->" & vbCrLf & "                        <iframe id=""sessionstatus_frame"" name=""sessionstatus_frame"" src=""/sessionstatus.aspx"" style=""width: 100%; height: 0; border: none; BACKGROUND-COLOR:transparent""></iframe>" & vbCrLf & "                    </div>" & vbCrLf & "                </div>                " & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 171367, 535, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlRadCodeBlock2() As RadCodeBlock
        Dim codeBlock As New RadCodeBlock()
        RadCodeBlock2 = codeBlock
        codeBlock.ID = "RadCodeBlock2"
        Dim openingLiteral As LiteralControl = __BuildControl__control22()
        Dim headerContainer As HtmlGenericControl
        Dim afterHeaderLiteral As LiteralControl
        Dim contentContainer As HtmlGenericControl
        Dim afterContentLiteral As LiteralControl
        Dim footerContainer As HtmlGenericControl
        Dim closingLiteral As LiteralControl
        Dim parser As IParserAccessor = codeBlock
        parser.AddParsedSubObject(openingLiteral)
        headerContainer = __BuildControlheader()
        parser.AddParsedSubObject(headerContainer)
        afterHeaderLiteral = __BuildControl__control84()
        parser.AddParsedSubObject(afterHeaderLiteral)
        contentContainer = __BuildControlcontent()
        parser.AddParsedSubObject(contentContainer)
        afterContentLiteral = __BuildControl__control266()
        parser.AddParsedSubObject(afterContentLiteral)
        footerContainer = __BuildControlfooter()
        parser.AddParsedSubObject(footerContainer)
        closingLiteral = __BuildControl__control411()
        parser.AddParsedSubObject(closingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {codeBlock, Nothing, 85363, 86562, False})
        Return codeBlock
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control412() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "             <!-- Beginning of Hidden Fields -->" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 171925, 66, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlPasswordGeneratorEnabled() As TextBox
        Dim textBox As New TextBox()
        PasswordGeneratorEnabled = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "PasswordGeneratorEnabled"
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 171991, 95, False})
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control413() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 172086, 14, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlAuditingEnabled() As TextBox
        Dim textBox As New TextBox()
        AuditingEnabled = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "AuditingEnabled"
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 172100, 86, False})
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control414() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 172186, 14, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlHostsEnabled() As TextBox
        Dim textBox As New TextBox()
        HostsEnabled = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "HostsEnabled"
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 172200, 83, False})
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control415() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 172283, 14, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlAdministrationEnabled() As TextBox
        Dim textBox As New TextBox()
        AdministrationEnabled = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "AdministrationEnabled"
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 172297, 92, False})
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control416() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 172389, 14, True})
        Return literal
    End Function
End Class
End Namespace
