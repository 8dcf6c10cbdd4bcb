Namespace ASP
<Global.System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class remotesessionlauncher_configurebrowser_aspx
    Inherits Global.remotesessionlauncher_configurebrowser

    ''' <summary>
    ''' Shared across every instance in the application domain: the first constructor call sets it
    ''' to True, so later instances skip building the dependency list.
    ''' </summary>
    Private Shared __initialized As Boolean

    ''' <summary>
    ''' Holds the wrapped dependency list built once by the first constructor. FrameworkInitialize
    ''' then hands this same object to every request's page instance.
    ''' </summary>
    Private Shared __fileDependencies As Object

    ''' <summary>
    ''' Resolved once when the type is initialised. It stays Nothing when the tracing helper type
    ''' cannot be loaded, and __PageInspector_SetTraceData then does nothing.
    ''' </summary>
    Private Shared __PageInspector_SetTraceDataMethod As Global.System.Reflection.MethodInfo = __PageInspector_LoadHelper("SetTraceData")

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        ' Identifies this page by its lower-cased app-relative path. The same string is the first
        ' entry of the dependency list below.
        Me.AppRelativeVirtualPath = "~/remotesessionlauncher/configurebrowser.aspx"
        ' The check and the assignment below are not locked. Two first requests arriving together
        ' could both build the list, and the last one to write wins.
        If Global.ASP.remotesessionlauncher_configurebrowser_aspx.__initialized = False Then
            ' Dim fileDependencies(1) declares upper bound 1, so the array has two slots: the
            ' markup file and its code-behind file.
            Dim fileDependencies(1) As String
            fileDependencies(0) = "~/remotesessionlauncher/configurebrowser.aspx"
            fileDependencies(1) = "~/remotesessionlauncher/configurebrowser.aspx.vb"
            ' The list is wrapped once and stored in the shared field. FrameworkInitialize
            ' attaches it to every instance through AddWrappedFileDependencies.
            Global.ASP.remotesessionlauncher_configurebrowser_aspx.__fileDependencies = Me.GetWrappedFileDependencies(fileDependencies)
            Global.ASP.remotesessionlauncher_configurebrowser_aspx.__initialized = True
        End If
        ' Runs on every construction, outside the one-time guard, so each page instance sets the
        ' server script timeout. HttpServerUtility measures this value in seconds.
        Me.Server.ScriptTimeout = 30000000
    End Sub

    ''' <summary>
    ''' Returning False means Page_Load-style methods are not hooked up by name. Page event handlers
    ''' in the inherited class must be attached explicitly, for example with Handles clauses.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control2() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Emits the doctype and the opening html tag as fixed text. The head, body and closing
        ' tags come from separate literals, which __BuildControlTree adds in order around this
        ' one.
        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.CrLf & ControlChars.CrLf & "<!DOCTYPE html>" & ControlChars.CrLf & ControlChars.CrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & ControlChars.CrLf)

        ' Every builder passes its new control with a five-element array to the tracing helper.
        ' The call has no effect on rendering, and it is skipped entirely when the helper method
        ' was not found.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 227, 68, True})
        Return __ctrl
    End Function

    Private Shared Function __PageInspector_LoadHelper(ByVal helperName As String) As Global.System.Reflection.MethodInfo
        ' The throwOnError and ignoreCase arguments are both False. A missing assembly or type
        ' therefore yields Nothing instead of an exception, and the page works without the tracing
        ' assembly installed.
        Dim helpersType As Global.System.Type = Global.System.Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Tracing, Version=14.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
        If helpersType IsNot Nothing Then
            ' Looks up a public method by exact name. The result is Nothing if no such method
            ' exists, which the caller treats like a missing type.
            Return helpersType.GetMethod(helperName)
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Invokes the <see cref="TraceContext.SetTraceData(System.Object, System.Object)"/>
    ''' method dynamically if the type is available.
    ''' </summary>
    Private Sub __PageInspector_SetTraceData(ByVal parameters() As Object)
        ' With the method unresolved, every trace call in this class becomes a no-op. Page
        ' construction never depends on tracing.
        If __PageInspector_SetTraceDataMethod IsNot Nothing Then
            ' Invoked with Nothing as the target, so the helper is called as a static method. The
            ' parameters array is spread as its arguments and must match its parameter count.
            __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control4() As Global.System.Web.UI.HtmlControls.HtmlLink

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlLink

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlLink
        ' The "~" prefix is resolved against the application root when HtmlLink renders. The
        ' stylesheet is therefore found even if the site runs in a virtual directory.
        __ctrl.Href = "~/App_Themes/stylesheet-7721.css"
        ' IAttributeAccessor writes rel and type as plain attributes on the link tag. HtmlLink has
        ' no dedicated properties for them.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 322, 81, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control5() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' These script paths start with "/" rather than "~", so the browser resolves them from the
        ' site root and they are not adjusted for a virtual directory. jQuery is listed first
        ' because the inline script added later in the head calls $ on page load.
        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.CrLf &
            "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & ControlChars.CrLf &
            "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & ControlChars.CrLf &
            "    ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 403, 171, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control6() As Global.System.Web.UI.HtmlControls.HtmlTitle

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTitle

        ' The title element is created with no text here. Its content, if any, must be set
        ' elsewhere before rendering.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTitle

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 574, 15, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControllitHead() As Global.System.Web.UI.WebControls.Literal

        Dim __ctrl As Global.System.Web.UI.WebControls.Literal

        __ctrl = New Global.System.Web.UI.WebControls.Literal
        ' Stores the instance in the inherited litHead field so other page code can set its
        ' content. Setting the ID lets the control be found by FindControl.
        Me.litHead = __ctrl
        __ctrl.ID = "litHead"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 591, 43, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control7() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' ResizeWindow runs on document ready and sizes the hosting RadWindow to the page content
        ' plus 100 pixels. Example: innerPageContainer 600px tall gives 700, which on a 1080px
        ' screen is set directly. At 1100px content the required 1200 exceeds 1080, so overflow is
        ' switched to auto, the container is stretched to 1200, and the window is set to 1060.
        ' Either way the window is centred afterwards.
        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.CrLf &
            "        <script type=""text/javascript"">" & ControlChars.CrLf &
            ControlChars.CrLf &
            "            $(document).ready(function () {" & ControlChars.CrLf &
            "                ResizeWindow();" & ControlChars.CrLf &
            "            });" & ControlChars.CrLf &
            ControlChars.CrLf &
            "            //Automatically resize the window based on the different browser types" & ControlChars.CrLf &
            "            function ResizeWindow() {" & ControlChars.CrLf &
            "                //Get the Rad Window" & ControlChars.CrLf &
            "                var oWindow = GetRadWindow();" & ControlChars.CrLf &
            "                var BrowserHeight = screen.height;" & ControlChars.CrLf &
            "                var x = $('#innerPageContainer').outerHeight();" & ControlChars.CrLf &
            "                var requiredHeight = x + 100; //Add extra height for the footer" & ControlChars.CrLf &
            ControlChars.CrLf &
            "                if (requiredHeight > BrowserHeight) {" & ControlChars.CrLf &
            "                    //Since the RadWindow is higher than the browser window, we need to allow overflow to occur" & ControlChars.CrLf &
            "                    changecss('html', 'overflow', 'auto')" & ControlChars.CrLf &
            "                    changecss('body', 'overflow', 'auto')" & ControlChars.CrLf &
            "                    changecss('form', 'overflow', 'auto')" & ControlChars.CrLf &
            "                    $('#innerPageContainer').height(requiredHeight); //Give the innerpage a little more height so we can see the entire page when scrolling occurs" & ControlChars.CrLf &
            "                    oWindow.set_height(BrowserHeight - 20);" & ControlChars.CrLf &
            "                }" & ControlChars.CrLf &
            "                else {" & ControlChars.CrLf &
            "                    oWindow.set_height(requiredHeight);" & ControlChars.CrLf &
            "                }" & ControlChars.CrLf &
            ControlChars.CrLf &
            "                oWindow.center();" & ControlChars.CrLf &
            "            }" & ControlChars.CrLf &
            ControlChars.CrLf &
            "            function GetRadWindow() {" & ControlChars.CrLf &
            "                var oWindow = null;" & ControlChars.CrLf &
            "                if (window.radWindow) oWindow = window.radWindow; //Will work in Moz in all cases, including clasic dialog  " & ControlChars.CrLf &
            "                else if (window.frameElement.radWindow) oWindow = window.frameElement.radWindow; //IE (and Moz as well)  " & ControlChars.CrLf &
            ControlChars.CrLf &
            "                return oWindow;" & ControlChars.CrLf &
            "            }" & ControlChars.CrLf &
            ControlChars.CrLf &
            "            function Close_Window() {" & ControlChars.CrLf &
            "                GetRadWindow().close();" & ControlChars.CrLf &
            "            }" & ControlChars.CrLf &
            ControlChars.CrLf &
            "            function ConfigureSupport(SessionType) {" & ControlChars.CrLf &
            "                " & ControlChars.CrLf &
            "                var BrowserHeight = screen.height;" & ControlChars.CrLf &
            "                var BrowserWidth = screen.width;" & ControlChars.CrLf &
            "                var URL = '';" & ControlChars.CrLf &
            ControlChars.CrLf &
            "                if (SessionType == 'RDP') {" & ControlChars.CrLf &
            "                    URL = 'psrdp://closethiswindow';" & ControlChars.CrLf &
            "                }" & ControlChars.CrLf &
            ControlChars.CrLf &
            "                if (SessionType == 'SSH') {" & ControlChars.CrLf &
            "                    URL = 'psssh://closethiswindow';" & ControlChars.CrLf &
            "                }" & ControlChars.CrLf &
            ControlChars.CrLf &
            "                if (SessionType == 'TELNET') {" & ControlChars.CrLf &
            "                    URL = 'pstln://closethiswindow';" & ControlChars.CrLf &
            "                }" & ControlChars.CrLf &
            ControlChars.CrLf &
            "                if (SessionType == 'VNC') {" & ControlChars.CrLf &
            "                    URL = 'psvnc://closethiswindow';" & ControlChars.CrLf &
            "                }" & ControlChars.CrLf &
            ControlChars.CrLf &
            "                var target = window.open(URL, target, 'toolbar=no,status=no,location=no,menubar=no,scrollbars=no,resizable=no,width=' + BrowserWidth + ', height=' + BrowserHeight)" & ControlChars.CrLf &
            "            }" & ControlChars.CrLf &
            ControlChars.CrLf &
            "        </script>" & ControlChars.CrLf &
            "    ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 696, 2678, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadCodeBlock1() As Global.Telerik.Web.UI.RadCodeBlock

        Dim __ctrl As Global.Telerik.Web.UI.RadCodeBlock

        ' The whole inline script literal is added as the only child of this code block, which is
        ' then placed last inside the head.
        __ctrl = New Global.Telerik.Web.UI.RadCodeBlock
        Me.RadCodeBlock1 = __ctrl
        __ctrl.ID = "RadCodeBlock1"

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control7()
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)

        ' The head's children are traced after they have all been added, so the head's own trace
        ' entry follows those of its children.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 640, 2757, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control3() As Global.System.Web.UI.HtmlControls.HtmlHead

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlHead

        ' Children are added in order: stylesheet link, script includes, title, litHead, then the
        ' code block. Render order follows this, so the inline script appears after jQuery is
        ' included.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlHead("head")

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlLink = Me.__BuildControl__control4()
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control5()
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.HtmlControls.HtmlTitle = Me.__BuildControl__control6()
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.WebControls.Literal = Me.__BuildControllitHead()
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.RadCodeBlock = Me.__BuildControlRadCodeBlock1()
        __parser.AddParsedSubObject(__ctrl5)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 295, 3111, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control8() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Opens the body. The matching closing tags come from __BuildControl__control23, which is
        ' the last child added to the page.
        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.CrLf & "<body>" & ControlChars.CrLf & "    ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 3406, 14, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control9() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.CrLf & "        ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 3452, 10, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadScriptManager1() As Global.Telerik.Web.UI.RadScriptManager

        Dim __ctrl As Global.Telerik.Web.UI.RadScriptManager

        __ctrl = New Global.Telerik.Web.UI.RadScriptManager
        ' Stored in the inherited field and given an ID so code can reach it. It is placed inside
        ' the form ahead of MainPanel because the AJAX panel relies on a script manager being
        ' present.
        Me.RadScriptManager1 = __ctrl
        __ctrl.ID = "RadScriptManager1"
        ' Async postbacks through this manager may take up to 3600 seconds before the client gives
        ' up.
        __ctrl.AsyncPostBackTimeout = 3600

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 3462, 119, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control10() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Opens outerPageContainer. Its closing tag is in __BuildControl__control21, after
        ' MainPanel, so the panel renders inside this div.
        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.CrLf &
            "        <div id=""outerPageContainer"" class=""outerPageContainer"">" & ControlChars.CrLf &
            "            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 3581, 80, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control11() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' The id innerPageContainer is plain HTML, not a server ID. ResizeWindow selects it by
        ' that exact id to measure and stretch the content, so renaming it here breaks resizing.
        ' The title div is left open for Image1 and the next literal.
        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.CrLf &
            "                <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & ControlChars.CrLf &
            "                    <div id=""paddingContainer"" class=""paddingContainer"">" & ControlChars.CrLf &
            "                        <!-- Beginning of Content Area -->" & ControlChars.CrLf &
            "                              " & ControlChars.CrLf &
            "                        <div class=""title"">")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 3771, 312, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage1() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image
        Me.Image1 = __ctrl
        ' The stylesheet skin is applied before ID and the other properties are set. Values
        ' assigned below therefore take precedence over any skin values.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image1"
        ' The "~" path is resolved against the application root when the image renders.
        __ctrl.ImageUrl = "~/images/black-internet-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4083, 104, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control12() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Starts by closing the title div that __BuildControl__control11 left open, so Image1,
        ' added between them, sits inside the title. The buttons added next follow this
        ' explanatory text.
        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;Configure Browser Support</div>" & ControlChars.CrLf &
            "                        <div class=""line"" style=""width: 280px; margin-bottom: 0px !important;""></div>" & ControlChars.CrLf &
            "                        " & ControlChars.CrLf &
            "                        <br />" & ControlChars.CrLf &
            "                        The Passwordstate Remote Session Launcher feature uses 'Custom Protocol' browser support in order to launch external applications." & ControlChars.CrLf &
            "                        <br /><br />" & ControlChars.CrLf &
            "                        Before you can start to use this feature, your browser needs to be configured to accept these custom protocols, and this can be done by clicking on the one of the appropriate buttons below. " & ControlChars.CrLf &
            "                        <br /><br />" & ControlChars.CrLf &
            "                        When clicking on a button, a popup window will appear, and your browser will ask for you to confirm launching of the external application is okay. " & ControlChars.CrLf &
            "                        Please select the option to <strong>Remember</strong> this setting, and then close any additional popups/windows about the remote computer not being found. Once this is done, you can start to use this feature." & ControlChars.CrLf &
            "                        <br /><br />" & ControlChars.CrLf &
            "                        ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4187, 1118, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control13() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Becomes the only child of RDPButton, so this text is the link's visible caption.
        __ctrl = New Global.System.Web.UI.LiteralControl("RDP Sessions")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 5436, 12, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRDPButton() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton
        Me.RDPButton = __ctrl
        ' Skin first, then explicit properties, as with Image1, so the stLink2 class set below
        ' wins over a skinned class.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RDPButton"
        __ctrl.CssClass = "stLink2"
        ' With validation off, clicking never triggers page validators before posting back.
        __ctrl.CausesValidation = False
        ' ConfigureSupport opens a popup sized to the full screen at a custom-scheme URL chosen by
        ' exact, case-sensitive match on the session type. An unmatched value leaves the URL
        ' empty. Because this handler does not return false, the link's own postback still follows
        ' the click.
        __ctrl.OnClientClick = "ConfigureSupport('RDP');"

        ' The caption literal is built first and then added as the button's child through
        ' IParserAccessor.
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control13()
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 5305, 160, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control14() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Whitespace-only literals like this one sit between the buttons, so the links render on
        ' separate source lines with spacing between them.
        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.CrLf & "                        ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 5465, 26, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control15() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("SSH Sessions")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 5622, 12, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSSHButton() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton
        Me.SSHButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SSHButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.CausesValidation = False
        ' 'SSH' must match the string tested in ConfigureSupport exactly, or the popup opens with
        ' an empty URL.
        __ctrl.OnClientClick = "ConfigureSupport('SSH');"

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control15()
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 5491, 160, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control16() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.CrLf & "                        ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 5651, 26, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control17() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("Telnet Sessions")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 5814, 15, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTelnetButton() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton
        Me.TelnetButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "TelnetButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.CausesValidation = False
        ' The argument is upper-case 'TELNET' while the caption says Telnet. The script compares
        ' against 'TELNET', so the case here matters.
        __ctrl.OnClientClick = "ConfigureSupport('TELNET');"

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control17()
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 5677, 169, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control18() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.CrLf & "                        ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 5846, 26, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control19() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("VNC Sessions")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 6003, 12, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlVNCButton() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton
        Me.VNCButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "VNCButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.CausesValidation = False
        ' 'VNC' selects the VNC custom scheme in ConfigureSupport. Like the other buttons, it
        ' shares the stLink2 class and has validation turned off.
        __ctrl.OnClientClick = "ConfigureSupport('VNC');"

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control19()
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 5872, 160, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control20() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Closes paddingContainer and innerPageContainer, both opened in
        ' __BuildControl__control11. That keeps the panel's HTML balanced, provided the child
        ' order in __BuildControlMainPanel is kept.
        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.CrLf &
            "                        <br />" & ControlChars.CrLf &
            "                        " & ControlChars.CrLf &
            "                        <!-- End of Content Area -->" & ControlChars.CrLf &
            "                    </div>" & ControlChars.CrLf &
            "                </div>" & ControlChars.CrLf &
            "            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 6032, 178, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlMainPanel() As Global.Telerik.Web.UI.RadAjaxPanel

        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxPanel

        __ctrl = New Global.Telerik.Web.UI.RadAjaxPanel
        ' Stored in the inherited MainPanel field. The panel takes the full width of its container
        ' as a percentage unit.
        Me.MainPanel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MainPanel"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.CssClass = "mainPanel"
        ' The attribute name is written as "Style" and passed through IAttributeAccessor, so it is
        ' emitted as a raw attribute rather than merged through the Style property.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "overflow: auto;")

        ' Children alternate fixed HTML and server controls: the opening markup, the icon, the
        ' text, then each button separated by whitespace, and finally the closing markup.
        ' Reordering them would misplace the open and closed divs.
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control11()
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage1()
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control12()
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlRDPButton()
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control14()
        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlSSHButton()
        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control16()
        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlTelnetButton()
        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control18()
        __parser.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlVNCButton()
        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control20()
        __parser.AddParsedSubObject(__ctrl11)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 3661, 2572, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control21() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Closes outerPageContainer from __BuildControl__control10 and opens the footer div.
        ' CloseButton is added next, so it renders inside the footer.
        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.CrLf &
            "        </div>" & ControlChars.CrLf &
            ControlChars.CrLf &
            "        <div class=""popupFooter"">" & ControlChars.CrLf &
            "            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 6233, 67, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlCloseButton() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton
        ' Unlike the session buttons, the caption is set through Text rather than a child literal.
        Me.CloseButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "CloseButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Close"
        ' Close_Window closes the window returned by GetRadWindow. GetRadWindow checks
        ' window.radWindow, then window.frameElement.radWindow, and returns null if neither is
        ' set, so the page expects to be shown inside a RadWindow. No CausesValidation setting is
        ' made here, so the LinkButton default applies.
        __ctrl.OnClientClick = "Close_Window()"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-right: 25px;")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 6300, 156, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control22() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Closes the popupFooter div opened in __BuildControl__control21.
        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.CrLf & "        </div>" & ControlChars.CrLf & "    ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 6456, 22, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlform1() As Global.System.Web.UI.HtmlControls.HtmlForm

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlForm

        ' The form holds everything in the body: the script manager first, then the container
        ' markup, MainPanel, the footer and CloseButton, in that order.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlForm
        Me.form1 = __ctrl
        __ctrl.ID = "form1"

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control9()
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadScriptManager = Me.__BuildControlRadScriptManager1()
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control10()
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlMainPanel()
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control21()
        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlCloseButton()
        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control22()
        __parser.AddParsedSubObject(__ctrl7)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 3420, 3065, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control23() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.CrLf & "</body>" & ControlChars.CrLf & "</html>" & ControlChars.CrLf & ControlChars.CrLf)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 6485, 22, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControlTree(ByVal __ctrl As remotesessionlauncher_configurebrowser_aspx)

        ' View state for this page is always encrypted. It is set before any child control is
        ' built.
        __ctrl.ViewStateEncryptionMode = Global.System.Web.UI.ViewStateEncryptionMode.Always
        ' Called before any child control is created, so a culture chosen in an override takes
        ' effect while the tree is built.
        Me.InitializeCulture()

        ' Top-level order is html opening, head, body opening, form, then the closing tags. Each
        ' builder recursively builds its own children before returning.
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control2()
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlHead = Me.__BuildControl__control3()
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control8()
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlForm = Me.__BuildControlform1()
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control23()
        __parser.AddParsedSubObject(__ctrl5)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub FrameworkInitialize()
        ' The base initialisation runs first, then the control tree is built onto this instance.
        MyBase.FrameworkInitialize()
        Me.__BuildControlTree(Me)
        ' Attaches the shared dependency list that the first constructor call prepared, so edits
        ' to those files can invalidate this page.
        Me.AddWrappedFileDependencies(Global.ASP.remotesessionlauncher_configurebrowser_aspx.__fileDependencies)
        ' Marks the request so its form, query string and cookie collections are validated when
        ' they are first read, not at this point.
        Me.Request.ValidateInput()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function GetTypeHashCode() As Integer
        Return -1038229104
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
        ' Adds no behaviour of its own; the request goes straight to the base page pipeline.
        MyBase.ProcessRequest(context)
    End Sub

End Class
End Namespace
