Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

' Part 018: the members of the generated page class ASP.default_aspx that its pieces (default.aspx.*.vb) call and no
' piece holds: the class infrastructure and the missing builders, written in the generated style. The page's compiled
' string resource is a blank placeholder, so the script of RadCodeBlock1 renders as blanks.
Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Public Class default_aspx
    Inherits Global._default
    Implements System.Web.SessionState.IRequiresSessionState

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object
    Private Shared __PageInspector_SetTraceDataMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("SetTraceData")

    <DebuggerNonUserCode>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/default.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies(1) As String
            dependencies(0) = "~/Default.aspx"
            dependencies(1) = "~/Default.aspx.vb"
            __fileDependencies = GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        Server.ScriptTimeout = 30000000
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    Private Shared Function __PageInspector_LoadHelper(ByVal helperName As String) As System.Reflection.MethodInfo
        Dim helperType As System.Type = System.Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Tracing, Version=14.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
        If helperType IsNot Nothing Then
            Return helperType.GetMethod(helperName)
        End If
        Return Nothing
    End Function

    ''' <summary>The pieces call it with one array and with separate arguments.</summary>
    Private Sub __PageInspector_SetTraceData(ByVal ParamArray parameters As Object())
        If __PageInspector_SetTraceDataMethod IsNot Nothing Then
            __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
        End If
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control2() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf & "    ")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control3() As HtmlLink
        Dim link As New HtmlLink()
        link.Href = "~/images/favicon.ico"
        DirectCast(link, IAttributeAccessor).SetAttribute("rel", "shortcut icon")
        DirectCast(link, IAttributeAccessor).SetAttribute("type", "image/x-icon")
        Return link
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control4() As HtmlLink
        Dim link As New HtmlLink()
        link.Href = "~/App_Themes/stylesheet-7721.css"
        DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        DirectCast(link, IAttributeAccessor).SetAttribute("type", "text/css")
        Return link
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control5() As HtmlLink
        Dim link As New HtmlLink()
        link.Href = "~/App_Themes/Menu.MetroTouch.css"
        DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        DirectCast(link, IAttributeAccessor).SetAttribute("type", "text/css")
        Return link
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control6() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        <script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf &
            "        <script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf &
            "        <script type=""text/javascript"" src=""/App_JScript/clipboard.min.js""></script> " & vbCrLf & "        ")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control7() As LiteralControl
        Dim literal As New LiteralControl("")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control8() As HtmlTitle
        Dim title As New HtmlTitle()
        Return title
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControllitHead() As Literal
        Dim literal As New Literal()
        litHead = literal
        literal.ID = "litHead"
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlTrackCodeUsage1() As RadCodeBlock
        Dim codeBlock As New RadCodeBlock()
        TrackCodeUsage1 = codeBlock
        codeBlock.ID = "TrackCodeUsage1"
        Return codeBlock
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlRadCodeBlock3() As RadCodeBlock
        Dim codeBlock As New RadCodeBlock()
        RadCodeBlock3 = codeBlock
        codeBlock.ID = "RadCodeBlock3"
        Dim parser As IParserAccessor = codeBlock
        parser.AddParsedSubObject(__BuildControl__control9())
        Return codeBlock
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control9() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        <style type=""text/css"">" & vbCrLf & "            html, body, form " & vbCrLf & "            {" & vbCrLf &
            "            height:100%;" & vbCrLf & "            margin:0;" & vbCrLf & "            padding:0;" & vbCrLf & "            overflow:hidden;" & vbCrLf &
            "            }" & vbCrLf & vbCrLf & "            #wrapper {" & vbCrLf & "            width: 100%;" & vbCrLf & "            height: 100%;" & vbCrLf &
            "            margin: auto;" & vbCrLf & "            position: relative;" & vbCrLf & "            }" & vbCrLf & vbCrLf & "            #content {" &
            vbCrLf & "            position:absolute;" & vbCrLf & "            width:100%;" & vbCrLf & "            overflow: none;" & vbCrLf & "            }" &
            vbCrLf & vbCrLf & "            #footer {" & vbCrLf & "            height: 40px !important;" & vbCrLf & "            width:100%;" & vbCrLf &
            "            position:absolute;" & vbCrLf & "            bottom:0;" & vbCrLf & "            color: #fff;" & vbCrLf & "            }        " & vbCrLf &
            "            " & vbCrLf & "            div.TelerikModalOverlay" & vbCrLf & "            {" & vbCrLf & "            background: black;" & vbCrLf &
            "            background-color: Black !important;" & vbCrLf & "            filter: alpha(opacity=40) !important;/*for IE 5.5+*/ " & vbCrLf &
            "            opacity: .4 !important;/*for FF 2x, Opera 9x*/ " & vbCrLf & "            -moz-opacity: .4 !important;/*for FF 1x*/  " & vbCrLf &
            "            }" & vbCrLf & "    " & vbCrLf & "            .hiddenClipboardButton " & vbCrLf & "            {" & vbCrLf & "            float: right; " &
            vbCrLf & "            text-decoration: none;" & vbCrLf & "            filter: alpha(opacity=0) !important; " & vbCrLf &
            "            opacity: 0 !important; " & vbCrLf & "            -moz-opacity: 0 !important;" & vbCrLf & "            }" & vbCrLf & "    " & vbCrLf &
            "            .visibleClipboardButton " & vbCrLf & "            {" & vbCrLf & "            float: right; " & vbCrLf &
            "            text-decoration: none;" & vbCrLf & "            filter: alpha(opacity=1) !important; " & vbCrLf & "            opacity: 1 !important; " &
            vbCrLf & "            -moz-opacity: 1 !important;" & vbCrLf & "            }" & vbCrLf & vbCrLf & "            .ClearClipboardButton:hover {" & vbCrLf &
            "              color: #000000 !important;" & vbCrLf & "              text-decoration: none;" & vbCrLf & "              }" & vbCrLf & vbCrLf &
            "            /* Remove white borders for RadWindow Metro theme, and reposition left icon*/" & vbCrLf &
            "            .RadWindow_Metro table .rwTopLeft, " & vbCrLf & "            .RadWindow_Metro table .rwTopRight,  " & vbCrLf &
            "            .RadWindow_Metro table .rwFooterLeft,  " & vbCrLf & "            .RadWindow_Metro table .rwFooterRight,  " & vbCrLf &
            "            .RadWindow_Metro table .rwFooterCenter,  " & vbCrLf & "            .RadWindow_Metro table .rwBodyLeft,  " & vbCrLf &
            "            .RadWindow_Metro table .rwBodyRight" & vbCrLf & "            {    " & vbCrLf & "                display: none !important;   " & vbCrLf &
            "            }" & vbCrLf & "            .RadWindow_Metro .rwIcon" & vbCrLf & "            {" & vbCrLf & "                padding-left: 15px;" & vbCrLf &
            "            }" & vbCrLf & vbCrLf & vbCrLf &
            "            /* -------------------------------------------------------------------------------------------------------------- */" & vbCrLf &
            "            /* These changes are required for the new Vertical Menu*/" & vbCrLf &
            "            /* -------------------------------------------------------------------------------------------------------------- */" & vbCrLf &
            "            .vPopOutMenuItem {" & vbCrLf & "                padding: 5px 10px 5px 10px;" & vbCrLf & "                color: #ffffff;" & vbCrLf &
            "                font-size: 14px;" & vbCrLf & "            }" & vbCrLf & "            " & vbCrLf & "            .vPopOutMenuItem_Disabled" & vbCrLf &
            "            {" & vbCrLf & "                padding: 5px 10px 5px 10px;" & vbCrLf & vbTab & "            color: #AAAAAA;" & vbCrLf &
            "                font-family: ""Segoe UI"",Tahoma,arial,sans-serif; " & vbCrLf & "                font-size: 14px;" & vbCrLf & "            }" &
            vbCrLf & vbCrLf & "            .vPopOutMenuItem:hover {" & vbCrLf & "                background: #e8e8e8;" & vbCrLf &
            "                color: #353535 !important;" & vbCrLf & "            }" & vbCrLf & "                                  " & vbCrLf &
            "            .vMenuTopItem {" & vbCrLf & "                padding: 5px 10px 5px 10px;" & vbCrLf &
            "                background-color: #686e70 !important; /* Dark Grey*/" & vbCrLf & "                color: #ffffff !important; " & vbCrLf &
            "            }" & vbCrLf & vbCrLf & "            .vMenuTopItem:hover a.RadMenu_Link {" & vbCrLf & "                color: #ffffff !important;" &
            vbCrLf & "            }" & vbCrLf & "                  " & vbCrLf & "            .vDropDownMenuItem {" & vbCrLf &
            "                padding: 5px 10px 5px 35px;" & vbCrLf & "                color: #353535;" & vbCrLf & "            }" & vbCrLf & vbCrLf &
            "             .vDropDownMenuItem:hover {" & vbCrLf & "                background-color: #686e70 !important; /* Dark Grey*/" & vbCrLf &
            "                color: White;" & vbCrLf & "                cursor: pointer;" & vbCrLf & "                width: 100%;" & vbCrLf & "            }" &
            vbCrLf & vbCrLf &
            "           #RadMenu2 .rmGroup .rmText, #RadMenu3 .rmGroup .rmText, #RadMenu4 .rmGroup .rmText, #RadMenu5 .rmGroup .rmText, #RadMenu6 .rmGroup .rmText, #RadMenu7 .rmGroup .rmText, #RadMenu8 .rmGroup .rmText {" &
            vbCrLf & "                padding: 0 !important;" & vbCrLf & "                margin: 0 !important;" & vbCrLf & "            }" & vbCrLf &
            "        </style>" & vbCrLf & "        ")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlRadCodeBlock1() As RadCodeBlock
        Dim codeBlock As New RadCodeBlock()
        RadCodeBlock1 = codeBlock
        codeBlock.ID = "RadCodeBlock1"
        codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock1))
        Return codeBlock
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlPopOutMenu_Tools() As HtmlGenericControl
        Dim container As New HtmlGenericControl("div")
        PopOutMenu_Tools = container
        container.ID = "PopOutMenu_Tools"
        DirectCast(container, IAttributeAccessor).SetAttribute("class", "vMenuBackground")
        DirectCast(container, IAttributeAccessor).SetAttribute("style", "width: 100%; height: 30px; border-bottom: 1px solid #DBE3E4; padding-top: 10px;")
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(__BuildControl__control127())
        parser.AddParsedSubObject(__BuildControlRadMenu3())
        parser.AddParsedSubObject(__BuildControl__control144())
        Return container
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control145() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                           " & vbCrLf & "                                ")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlPopOutMenu_Resets() As HtmlGenericControl
        Dim container As New HtmlGenericControl("div")
        PopOutMenu_Resets = container
        container.ID = "PopOutMenu_Resets"
        DirectCast(container, IAttributeAccessor).SetAttribute("class", "vMenuBackground")
        DirectCast(container, IAttributeAccessor).SetAttribute("style", "width: 100%; height: 30px; border-bottom: 1px solid #DBE3E4; padding-top: 10px;")
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(__BuildControl__control146())
        parser.AddParsedSubObject(__BuildControlRadMenu4())
        parser.AddParsedSubObject(__BuildControl__control172())
        Return container
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control146() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                    ")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlRadMenu4() As RadMenu
        Dim menu As New RadMenu()
        RadMenu4 = menu
        menu.ApplyStyleSheetSkin(Me)
        menu.ID = "RadMenu4"
        menu.EnableEmbeddedSkins = False
        menu.Skin = "MetroTouch"
        menu.ExpandAnimation.Type = AnimationType.None
        menu.ExpandDelay = 150
        menu.CollapseAnimation.Type = AnimationType.None
        menu.CollapseDelay = 150
        menu.Flow = ItemFlow.Vertical
        menu.EnableImagePreloading = True
        menu.ClickToOpen = False
        menu.OnClientMouseOver = "OnClientMouseOverHandler"
        DirectCast(menu, IAttributeAccessor).SetAttribute("Style", "z-index: 10; position: absolute;")
        __BuildControl__control147(menu.Items)
        Return menu
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control147(ByVal __ctrl As RadMenuItemCollection)
        Dim item As RadMenuItem = __BuildControl__control148()
        __ctrl.Add(item)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control148() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.Value = "Resets"
        item.GroupSettings.OffsetY = -11
        item.GroupSettings.OffsetX = 0
        item.Width = New Unit(36.0R, UnitType.Pixel)
        item.Height = New Unit(30.0R, UnitType.Pixel)
        item.ImageUrl = "/images/black-hosts-16.png"
        DirectCast(item, IAttributeAccessor).SetAttribute("Style", "margin-left: -3px; font-size: 15px; font-weight: 400;")
        DirectCast(item, IAttributeAccessor).SetAttribute("onclick", "navMenuItemClicked('Hosts', 'V_RadMenu');return false;")
        __BuildControl__control149(item.GroupSettings)
        __BuildControl__control150(item.Items)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control149(ByVal __ctrl As RadMenuItemGroupSettings)
        __ctrl.ExpandDirection = ExpandDirection.Right
    End Sub

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control150(ByVal __ctrl As RadMenuItemCollection)
        Dim item As RadMenuItem = __BuildControl__control151()
        __ctrl.Add(item)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control151() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control152))
        item.Width = New Unit(260.0R, UnitType.Pixel)
        item.Value = "ResetsTemplate"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control152(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(__BuildControl__control153())
        parser.AddParsedSubObject(__BuildControl__control154())
        parser.AddParsedSubObject(__BuildControl__control156())
        parser.AddParsedSubObject(__BuildControl__control157())
        parser.AddParsedSubObject(__BuildControl__control159())
        parser.AddParsedSubObject(__BuildControl__control160())
        parser.AddParsedSubObject(__BuildControl__control162())
        parser.AddParsedSubObject(__BuildControl__control163())
        parser.AddParsedSubObject(__BuildControl__control165())
        parser.AddParsedSubObject(__BuildControl__control166())
        parser.AddParsedSubObject(__BuildControl__control168())
        parser.AddParsedSubObject(__BuildControl__control169())
        parser.AddParsedSubObject(__BuildControl__control171())
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control153() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "                                                            <img alt="""" src=""/images/knob_left.png"" class=""rmItem rmLast"" style=""margin-left: -8px; margin-top: 14px;"" />" &
            vbCrLf & "                                                             <div class=""vMenuTopItem"" style=""height: 30px; line-height: 30px;"">" &
            vbCrLf & "                                                                   Resets" & vbCrLf &
            "                                                            </div>" & vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control154() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "HostsButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Hosts', 'V_RadMenu'); return false;"
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(__BuildControl__control155())
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control155() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Hosts" & vbCrLf &
            "                                                                ")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control156() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control157() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "DiscoveryButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Host and Account Discovery', 'V_RadMenu'); return false;"
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(__BuildControl__control158())
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control158() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Host and Account Discovery" & vbCrLf &
            "                                                                ")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control159() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control160() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "QueuedPasswordResetsButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Queued Password Resets', 'V_RadMenu'); return false;"
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(__BuildControl__control161())
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control161() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Queued Password Resets" & vbCrLf &
            "                                                                ")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control162() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control163() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "DependencyDiscoveryScriptsButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Scripts - Account Discovery', 'V_RadMenu'); return false;"
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(__BuildControl__control164())
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control164() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Scripts - Account Discovery" & vbCrLf &
            "                                                                ")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control165() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control166() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "PasswordResetScriptsButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Scripts - Password Reset', 'V_RadMenu'); return false;"
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(__BuildControl__control167())
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control167() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Scripts - Password Reset" & vbCrLf &
            "                                                                ")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control168() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control169() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "PasswordValidationScriptsButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Scripts - Password Validation', 'V_RadMenu'); return false;"
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(__BuildControl__control170())
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control170() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Scripts - Password Validation" & vbCrLf &
            "                                                                ")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control171() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        ")
        literal.TemplateControl = Me
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control172() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                ")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control173() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                           " & vbCrLf & "                                ")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control174() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                                    ")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control177(ByVal __ctrl As RadMenuItemGroupSettings)
        __ctrl.ExpandDirection = ExpandDirection.Right
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control181() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "                                                            <img alt="""" src=""/images/knob_left.png"" class=""rmItem rmLast"" style=""margin-left: -8px; margin-top: 14px;"" />" &
            vbCrLf & "                                                             <div class=""vMenuTopItem"" style=""height: 30px; line-height: 30px;"">" &
            vbCrLf & "                                                                   Reports" & vbCrLf &
            "                                                            </div>" & vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control182() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "AuditingButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Auditing', 'V_RadMenu'); return false;"
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(__BuildControl__control183())
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control183() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Auditing" & vbCrLf &
            "                                                                ")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control184() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control186() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Auditing Graphs" & vbCrLf &
            "                                                                ")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlPopOutMenu_Administration() As HtmlGenericControl
        Dim container As New HtmlGenericControl("div")
        PopOutMenu_Administration = container
        container.ID = "PopOutMenu_Administration"
        DirectCast(container, IAttributeAccessor).SetAttribute("class", "vMenuBackground")
        DirectCast(container, IAttributeAccessor).SetAttribute("style", "width: 100%; height: 30px; border-bottom: 1px solid #DBE3E4; padding-top: 10px;")
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(__BuildControl__control212())
        parser.AddParsedSubObject(__BuildControlRadMenu7())
        parser.AddParsedSubObject(__BuildControl__control223())
        Return container
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlRadMenu7() As RadMenu
        Dim menu As New RadMenu()
        RadMenu7 = menu
        menu.ApplyStyleSheetSkin(Me)
        menu.ID = "RadMenu7"
        menu.EnableEmbeddedSkins = False
        menu.Skin = "MetroTouch"
        menu.ExpandAnimation.Type = AnimationType.None
        menu.ExpandDelay = 150
        menu.CollapseAnimation.Type = AnimationType.None
        menu.CollapseDelay = 150
        menu.Flow = ItemFlow.Vertical
        menu.EnableImagePreloading = True
        menu.ClickToOpen = False
        menu.OnClientMouseOver = "OnClientMouseOverHandler"
        DirectCast(menu, IAttributeAccessor).SetAttribute("Style", "z-index: 10; position: absolute;")
        __BuildControl__control213(menu.Items)
        Return menu
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control213(ByVal __ctrl As RadMenuItemCollection)
        Dim item As RadMenuItem = __BuildControl__control214()
        __ctrl.Add(item)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control214() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.Value = "Administration"
        item.GroupSettings.OffsetY = -11
        item.GroupSettings.OffsetX = 0
        item.Width = New Unit(36.0R, UnitType.Pixel)
        item.Height = New Unit(30.0R, UnitType.Pixel)
        item.ImageUrl = "/images/black-system-settings-16.png"
        DirectCast(item, IAttributeAccessor).SetAttribute("Style", "margin-left: -3px; font-size: 15px; font-weight: 400;")
        DirectCast(item, IAttributeAccessor).SetAttribute("onclick", "navMenuItemClicked('Administration', 'V_RadMenu');return false;")
        __BuildControl__control215(item.GroupSettings)
        __BuildControl__control216(item.Items)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control216(ByVal __ctrl As RadMenuItemCollection)
        Dim item As RadMenuItem = __BuildControl__control217()
        __ctrl.Add(item)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control217() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control218))
        item.Width = New Unit(260.0R, UnitType.Pixel)
        item.Value = "AdministrationTemplate"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control218(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(__BuildControl__control219())
        parser.AddParsedSubObject(__BuildControl__control220())
        parser.AddParsedSubObject(__BuildControl__control222())
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control220() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "AdministrationButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Administration', 'V_RadMenu'); return false;"
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(__BuildControl__control221())
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control221() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Administration" & vbCrLf &
            "                                                                ")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control222() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        ")
        literal.TemplateControl = Me
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control223() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                ")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control224() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                                ")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control225() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                                    ")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control228(ByVal __ctrl As RadMenuItemGroupSettings)
        __ctrl.ExpandDirection = ExpandDirection.Right
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control232() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "                                                            <img alt="""" src=""/images/knob_left.png"" class=""rmItem rmLast"" style=""margin-left: -8px; margin-top: 14px;"" />" &
            vbCrLf & "                                                             <div class=""vMenuTopItem"" style=""height: 30px; line-height: 30px;"">" &
            vbCrLf & "                                                                   Help" & vbCrLf &
            "                                                            </div>" & vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control233() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "BrowserExtensionManualButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Browser Extension Manual', 'V_RadMenu'); return false;"
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(__BuildControl__control234())
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control234() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Browser Extension Manual" & vbCrLf &
            "                                                                ")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control235() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control236() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "GuidedTourButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Guided Tour', 'V_RadMenu'); return false;"
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(__BuildControl__control237())
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control237() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Guided Tour" & vbCrLf &
            "                                                                ")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control238() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control239() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "MobileClientManualButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Mobile Client Manual', 'V_RadMenu'); return false;"
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(__BuildControl__control240())
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control240() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Mobile Client Manual" & vbCrLf &
            "                                                                ")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control241() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control242() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "OnlineHelpButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Online Help', 'V_RadMenu'); return false;"
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(__BuildControl__control243())
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control243() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Online Help" & vbCrLf &
            "                                                                ")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control244() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control245() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "RemoteSessionLauncherHelpButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Remote Session Launcher Help', 'V_RadMenu'); return false;"
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(__BuildControl__control246())
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control246() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Remote Session Launcher Help" & vbCrLf &
            "                                                                ")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control247() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control248() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "SecurityAdminManualButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Security Administrators Manual', 'V_RadMenu'); return false;"
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(__BuildControl__control249())
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control249() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Security Administrators Manual" & vbCrLf &
            "                                                                ")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control250() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control251() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "UserManualButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('User Manual', 'V_RadMenu'); return false;"
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(__BuildControl__control252())
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control252() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    User Manual" & vbCrLf &
            "                                                                ")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control253() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control254() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "WebAPIDocumentationButton2"
        button.CssClass = "vPopOutMenuItem"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Web API Documentation', 'V_RadMenu'); return false;"
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(__BuildControl__control255())
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control255() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Web API Documentation" & vbCrLf &
            "                                                                ")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control256() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control258() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    What's New" & vbCrLf)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control345() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.Value = "Reports"
        item.GroupSettings.OffsetY = -8
        item.GroupSettings.OffsetX = 20
        item.Selected = False
        item.SelectedImageUrl = "/images/nav-reports-red.png"
        item.ClickedImageUrl = "/images/nav-reports-red.png"
        item.HoveredImageUrl = "/images/nav-reports-red.png"
        item.ImageUrl = "/images/nav-reports-black.png"
        __BuildControl__control346(item.GroupSettings)
        __BuildControl__control347(item.Items)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control347(ByVal __ctrl As RadMenuItemCollection)
        Dim item As RadMenuItem = __BuildControl__control348()
        __ctrl.Add(item)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control348() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control349))
        item.Value = "ReportsTemplate"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control349(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(__BuildControl__control350())
        parser.AddParsedSubObject(__BuildControl__control351())
        parser.AddParsedSubObject(__BuildControl__control353())
        parser.AddParsedSubObject(__BuildControl__control354())
        parser.AddParsedSubObject(__BuildControl__control356())
        parser.AddParsedSubObject(__BuildControl__control357())
        parser.AddParsedSubObject(__BuildControl__control359())
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control357() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "ScheduledReportsButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Scheduled Reports', 'H_RadMenu');return false;"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(__BuildControl__control358())
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control359() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                        </div>" & vbCrLf &
            "                                                                </td>" & vbCrLf & "                                                            </tr>" &
            vbCrLf & "                                                        </table>" & vbCrLf &
            "                                                        <br />" & vbCrLf & "                                                        <br />" & vbCrLf &
            "                                                        <br /><br /><br /><br />" & vbCrLf &
            "                                                        <img alt="""" src=""/images/knob_down.png"" class=""rmItem rmLast"" style=""margin-left: 30px; margin-bottom: -20px;"" />" &
            vbCrLf & "                                                    ")
        literal.TemplateControl = Me
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control360() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.Value = "Preferences"
        item.GroupSettings.OffsetY = -8
        item.GroupSettings.OffsetX = 20
        item.Selected = False
        item.SelectedImageUrl = "/images/nav-preferences-red.png"
        item.ClickedImageUrl = "/images/nav-preferences-red.png"
        item.HoveredImageUrl = "/images/nav-preferences-red.png"
        item.ImageUrl = "/images/nav-preferences-black.png"
        __BuildControl__control361(item.GroupSettings)
        __BuildControl__control362(item.Items)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control361(ByVal __ctrl As RadMenuItemGroupSettings)
        __ctrl.ExpandDirection = ExpandDirection.Up
    End Sub

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control362(ByVal __ctrl As RadMenuItemCollection)
        Dim item As RadMenuItem = __BuildControl__control363()
        __ctrl.Add(item)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control363() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control364))
        item.Value = "PreferencesTemplate"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control364(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(__BuildControl__control365())
        parser.AddParsedSubObject(__BuildControl__control366())
        parser.AddParsedSubObject(__BuildControl__control368())
        parser.AddParsedSubObject(__BuildControl__control369())
        parser.AddParsedSubObject(__BuildControl__control371())
        parser.AddParsedSubObject(__BuildControl__control372())
        parser.AddParsedSubObject(__BuildControl__control374())
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control365() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        <div class=""title"" style=""font-size: 24px;"">Preferences</div>" & vbCrLf &
            "                                                        <div style=""float: right; margin-top: -42px; margin-right: -45px;""><a href=""#"" onclick=""collapseMenu('Preferences');"" title=""Close menu"">" &
            vbCrLf &
            "                                                            <img src=""/images/black-close-16.png"" alt="""" class=""RadMenu_Navigation_Image"" height=""10"" width=""10"" /></a></div>" &
            vbCrLf & "                                                        <div style=""border-bottom: 1px solid #E9EAF1; margin-bottom: 10px;""></div>" &
            vbCrLf & vbCrLf & "                                                        <table style=""width: 250px; border: none;"">" & vbCrLf &
            "                                                            <tr>" & vbCrLf &
            "                                                                <td style=""vertical-align: top;"">" & vbCrLf &
            "                                                                   <div class=""psMenu"">" & vbCrLf &
            "                                                                            ")
        literal.TemplateControl = Me
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control366() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "PreferencesButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Preferences', 'H_RadMenu');return false;"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(__BuildControl__control367())
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control367() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "                                                                                <img src=""/images/black-preferences-16.png"" alt="""" class=""RadMenu_Navigation_Image"" />Preferences" &
            vbCrLf & "                                                                            ")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control368() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                        </div>" & vbCrLf &
            "                                                                        <div class=""psMenu"">" & vbCrLf &
            "                                                                            ")
        literal.TemplateControl = Me
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control369() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "EmailNotificationsButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Email Notifications', 'H_RadMenu');return false;"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(__BuildControl__control370())
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control370() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "                                                                                <img src=""/images/black-email-templates-16.png"" alt="""" class=""RadMenu_Navigation_Image"" />Email Notifications" &
            vbCrLf & "                                                                            ")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control371() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                        </div>" & vbCrLf &
            "                                                                        <div class=""psMenu"">" & vbCrLf &
            "                                                                            ")
        literal.TemplateControl = Me
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control372() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "RemoteSessionCredentialsButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Remote Session Credentials', 'H_RadMenu');return false;"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(__BuildControl__control373())
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control373() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "                                                                                <img src=""/images/black-credentials-16.png"" alt="""" class=""RadMenu_Navigation_Image"" />Remote Session Credentials" &
            vbCrLf & "                                                                            ")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control374() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                        </div>" & vbCrLf &
            "                                                                </td>" & vbCrLf & "                                                            </tr>" &
            vbCrLf & "                                                        </table>" & vbCrLf &
            "                                                        <br />" & vbCrLf & "                                                        <br />" & vbCrLf &
            "                                                        <br /><br /><br /><br />" & vbCrLf &
            "                                                        <img alt="""" src=""/images/knob_down.png"" class=""rmItem rmLast"" style=""margin-left: 30px; margin-bottom: -20px;"" />" &
            vbCrLf & "                                                    ")
        literal.TemplateControl = Me
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control375() As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.Value = "Administration"
        item.Selected = False
        item.SelectedImageUrl = "/images/nav-administration-red.png"
        item.ClickedImageUrl = "/images/nav-administration-red.png"
        item.HoveredImageUrl = "/images/nav-administration-red.png"
        item.ImageUrl = "/images/nav-administration-black.png"
        DirectCast(item, IAttributeAccessor).SetAttribute("onclick", "navMenuClicked('Administration');")
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control377(ByVal __ctrl As RadMenuItemGroupSettings)
        __ctrl.ExpandDirection = ExpandDirection.Up
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control381() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        <div class=""title"" style=""font-size: 24px;"">Help</div>" & vbCrLf &
            "                                                        <div style=""float: right; margin-top: -42px; margin-right: -45px;""><a href=""#"" onclick=""collapseMenu('Help');"" title=""Close menu"">" &
            vbCrLf &
            "                                                            <img src=""/images/black-close-16.png"" alt="""" class=""RadMenu_Navigation_Image"" height=""10"" width=""10"" /></a></div>" &
            vbCrLf & "                                                        <div style=""border-bottom: 1px solid #E9EAF1; margin-bottom: 10px;""></div>" &
            vbCrLf & vbCrLf &
            "                                                        <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" &
            vbCrLf & "                                                            ")
        literal.TemplateControl = Me
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control382() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "BrowserExtensionManualButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Browser Extension Manual', 'H_RadMenu');return false;"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(__BuildControl__control383())
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control383() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "                                                                    <img src=""/images/black-internet-16.png"" alt="""" class=""RadMenu_Navigation_Image"" />Browser Extension Manual" &
            vbCrLf & "                                                            ")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control384() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        </div>" & vbCrLf &
            "                                                        <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" &
            vbCrLf & "                                                            ")
        literal.TemplateControl = Me
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control385() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "GuidedTourButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Guided Tour', 'H_RadMenu');return false;"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(__BuildControl__control386())
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control386() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "                                                                    <img src=""/images/black-information-16.png"" alt="""" class=""RadMenu_Navigation_Image"" />Guided Tour" &
            vbCrLf & "                                                            ")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control387() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        </div>" & vbCrLf &
            "                                                        <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" &
            vbCrLf & "                                                            ")
        literal.TemplateControl = Me
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control388() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "MobileClientManualButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Mobile Client Manual', 'H_RadMenu');return false;"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(__BuildControl__control389())
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control389() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "                                                                    <img src=""/images/black-help-16.png"" alt="""" class=""RadMenu_Navigation_Image"" />Mobile Client Manual" &
            vbCrLf & "                                                            ")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control390() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        </div>" & vbCrLf &
            "                                                        <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" &
            vbCrLf & "                                                            ")
        literal.TemplateControl = Me
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control391() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "OnlineHelpButton"
        button.CssClass = "RadMenu_Link"
        button.CausesValidation = False
        button.OnClientClick = "navMenuItemClicked('Online Help', 'H_RadMenu');return false;"
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(__BuildControl__control392())
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control392() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "                                                                    <img src=""/images/black-help-16.png"" alt="""" class=""RadMenu_Navigation_Image"" />Online Help" &
            vbCrLf & "                                                            ")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control393() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        </div>" & vbCrLf &
            "                                                        <div style=""margin-bottom: 5px;"" onmouseover=""this.style.background = '#e8e8e8';"" onmouseout=""this.style.background = '#ffffff';"">" &
            vbCrLf & "                                                            ")
        literal.TemplateControl = Me
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control395() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "                                                                    <img src=""/images/black-launcher-16.png"" alt="""" class=""RadMenu_Navigation_Image"" />Remote Session Launcher Help" &
            vbCrLf & "                                                            ")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlPasswordstateBrowserExtensionURL() As TextBox
        Dim textBox As New TextBox()
        PasswordstateBrowserExtensionURL = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "PasswordstateBrowserExtensionURL"
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control417() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "            ")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlReturnRSLScreen() As TextBox
        Dim textBox As New TextBox()
        ReturnRSLScreen = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "ReturnRSLScreen"
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control418() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "            ")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlAdminScreenVisible() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        AdminScreenVisible = hidden
        hidden.ID = "AdminScreenVisible"
        Return hidden
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control419() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "            ")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlPopUpMessage() As HtmlGenericControl
        Dim container As New HtmlGenericControl("div")
        PopUpMessage = container
        container.ID = "PopUpMessage"
        DirectCast(container, IAttributeAccessor).SetAttribute("class", "popupmessage")
        Return container
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control420() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlform1() As HtmlForm
        Dim form As New HtmlForm()
        form1 = form
        form.ID = "form1"
        Dim parser As IParserAccessor = form
        parser.AddParsedSubObject(__BuildControl__control11())
        parser.AddParsedSubObject(__BuildControlRadScriptManager1())
        parser.AddParsedSubObject(__BuildControl__control12())
        parser.AddParsedSubObject(__BuildControlPopupWindow())
        parser.AddParsedSubObject(__BuildControl__control13())
        parser.AddParsedSubObject(__BuildControlRadAjaxManager1())
        parser.AddParsedSubObject(__BuildControl__control21())
        parser.AddParsedSubObject(__BuildControlRadCodeBlock2())
        parser.AddParsedSubObject(__BuildControl__control412())
        parser.AddParsedSubObject(__BuildControlPasswordGeneratorEnabled())
        parser.AddParsedSubObject(__BuildControl__control413())
        parser.AddParsedSubObject(__BuildControlAuditingEnabled())
        parser.AddParsedSubObject(__BuildControl__control414())
        parser.AddParsedSubObject(__BuildControlHostsEnabled())
        parser.AddParsedSubObject(__BuildControl__control415())
        parser.AddParsedSubObject(__BuildControlAdministrationEnabled())
        parser.AddParsedSubObject(__BuildControl__control416())
        parser.AddParsedSubObject(__BuildControlPasswordstateBrowserExtensionURL())
        parser.AddParsedSubObject(__BuildControl__control417())
        parser.AddParsedSubObject(__BuildControlReturnRSLScreen())
        parser.AddParsedSubObject(__BuildControl__control418())
        parser.AddParsedSubObject(__BuildControlAdminScreenVisible())
        parser.AddParsedSubObject(__BuildControl__control419())
        parser.AddParsedSubObject(__BuildControlPopUpMessage())
        parser.AddParsedSubObject(__BuildControl__control420())
        Return form
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control421() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    ")
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlTrackCodeUsage3() As RadCodeBlock
        Dim codeBlock As New RadCodeBlock()
        TrackCodeUsage3 = codeBlock
        codeBlock.ID = "TrackCodeUsage3"
        Return codeBlock
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control422() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControlTree(ByVal __ctrl As default_aspx)
        __ctrl.Title = "Home"
        __ctrl.EnableEventValidation = False
        InitializeCulture()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(__BuildControl__control2())
        parser.AddParsedSubObject(__BuildControlHead1())
        parser.AddParsedSubObject(__BuildControl__control10())
        parser.AddParsedSubObject(__BuildControlform1())
        parser.AddParsedSubObject(__BuildControl__control421())
        parser.AddParsedSubObject(__BuildControlTrackCodeUsage3())
        parser.AddParsedSubObject(__BuildControl__control422())
    End Sub

    <DebuggerNonUserCode>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
        AddWrappedFileDependencies(__fileDependencies)
        Request.ValidateInput()
    End Sub

    <DebuggerNonUserCode>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 1180736823
    End Function

    <DebuggerNonUserCode>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
