' Builds the whole server-side control tree for an administration start page and renders its
' static HTML, keeping the surrounding markup and the server controls in one fixed order.
' FrameworkInitialize drives everything: it calls __BuildControlTree, which asks the builders for
' the head, the form and the closing tags. Those builders call smaller ones in turn, and each
' returns one control that its parent adds as a child. Controls that other code reads or changes
' are also stored in fields of the base class. The result is a page that shows the statistics
' labels, the speed-test controls and the maintenance-mode sections. The constructor must have run
' once before FrameworkInitialize, because it fills the shared dependency list that
' FrameworkInitialize registers. Every builder then reports its control to an optional tracing
' helper, and that step does nothing when the helper cannot be loaded.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
    ''' <summary>
    ''' Page class that extends admin_default. Fields such as litHead, BuildNoLabel and
    ''' MaintenanceModeDiv are assigned through Me but are not declared here, so they must be
    ''' inherited from admin_default. That is how the base class gets hold of the controls built
    ''' below.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class admin_default_aspx
        Inherits Global.admin_default

        ''' <summary>
        ''' Shared across every instance of the page. It is set to True after the first
        ''' construction, so only that first instance builds the dependency list and later instances
        ''' reuse it.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Shared, wrapped list of the two files this page depends on. The constructor fills it,
        ''' and FrameworkInitialize passes it to AddWrappedFileDependencies for every request.
        ''' </summary>
        Private Shared __fileDependencies As Object
        ''' <summary>
        ''' Looked up once, when the type is initialised. It stays Nothing when the tracing helper
        ''' type cannot be found, and in that case __PageInspector_SetTraceData silently skips every
        ''' call.
        ''' </summary>
        Private Shared __PageInspector_SetTraceDataMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("SetTraceData")

        <DebuggerNonUserCode()>
        Public Sub New()
            ' Set on every instance, not just the first, because each request gets its own page
            ' object and the path is per instance.
            Me.AppRelativeVirtualPath = "~/admin/Default.aspx"
            ' Only the first instance enters this block. Later instances see the shared flag
            ' already True and keep the list built earlier.
            If Not __initialized Then
                ' In Visual Basic the bound in dependencies(1) is the upper index, so the array
                ' has two slots, 0 and 1, one for each file below.
                Dim dependencies(1) As String
                dependencies(0) = "~/admin/Default.aspx"
                dependencies(1) = "~/admin/default.aspx.vb"
                ' Wraps the plain path array into the object form that AddWrappedFileDependencies
                ' accepts later in FrameworkInitialize.
                __fileDependencies = GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' ScriptTimeout is in seconds, so 30000000 allows a request about 347 days (30000000 /
            ' 86400 ≈ 347.2). It is assigned in the constructor, so it applies to every request
            ' for this page.
            Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Returning False stops ASP.NET from wiring handlers by name, such as Page_Load. Any
        ''' handler in the code-behind must therefore be attached explicitly, for example with
        ''' Handles, or it will never run.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Resolves a static method on the tracing helper type by name, for example "SetTraceData".
        ''' Type.GetType is called with throwOnError False and ignoreCase False, so a missing
        ''' assembly or type gives Nothing instead of an exception. GetMethod can also give Nothing
        ''' if no method with that name exists.
        ''' </summary>
        Private Shared Function __PageInspector_LoadHelper(ByVal helperName As String) As System.Reflection.MethodInfo
            Dim helperType As Type = Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Tracing, Version=14.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
            ' Checks the type before calling GetMethod, so the lookup never dereferences Nothing
            ' when the helper is absent.
            If helperType IsNot Nothing Then
                Return helperType.GetMethod(helperName)
            End If
            Return Nothing
        End Function

        ''' <summary>
        ''' Forwards one builder's trace array to the helper method as its argument list. Every
        ''' builder except the AjaxSetting ones calls this after fully configuring its control, so
        ''' the helper sees the final state. Without the helper the call is a no-op.
        ''' </summary>
        Private Sub __PageInspector_SetTraceData(ByVal parameters As Object())
            If __PageInspector_SetTraceDataMethod IsNot Nothing Then
                ' The helper method is static, so the target instance passed to Invoke is Nothing
                ' and the array elements become the method's arguments.
                __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As LiteralControl
            ' First child of the page. It emits the doctype and the opening html tag as fixed
            ' text, so the html element itself is not a server control and cannot be changed from
            ' code.
            Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf &
                "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            ' The array always has the same shape: the control, Nothing, two integers, and a
            ' Boolean. In this file the Boolean is True for every LiteralControl and False for
            ' every other control passed.
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 192, 68, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlLink
            ' The stylesheet link is a server control, so its "~/" Href is resolved against the
            ' application root when it renders, unlike the script paths in the next literal.
            Dim ctrl As New HtmlLink()
            ctrl.Href = "~/App_Themes/stylesheet-7721.css"
            ' rel and type have no typed property on HtmlLink, so they are written as plain
            ' attributes through IAttributeAccessor and rendered exactly as given.
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 296, 81, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As LiteralControl
            ' The script tags use root-absolute paths that are emitted unchanged. jQuery is loaded
            ' here, ahead of the inline script added later in the head, which relies on $.
            Dim ctrl As New LiteralControl(vbCrLf &
                "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf &
                "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 377, 167, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As HtmlTitle
            ' Empty title element. The page's Title property can fill it, because it is the
            ' HtmlTitle inside the server-side head.
            Dim ctrl As New HtmlTitle()
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 544, 15, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As Literal
            ' Placeholder in the head that the code-behind can write markup into through the
            ' inherited litHead field. It renders after the title and before the inline style
            ' block.
            Dim ctrl As New Literal()
            Me.litHead = ctrl
            ctrl.ID = "litHead"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 561, 43, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As LiteralControl
            ' Inline CSS that adjusts the Telerik dock parts and defines the table cell widths
            ' used below, plus three browser functions. disableMainenanceMode calls
            ' hideMaintenanceModeLabel on the top window, so it only works when the top window
            ' defines that function. updateClientTime writes the browser's time into the hidden
            ' WebTimeStart box just before a speed-test postback. roundTripFinished takes the two
            ' database times as arguments and shows all four timestamps in one alert. Date's
            ' format method is not part of standard JavaScript, so both time functions depend on a
            ' loaded library to supply it.
            Dim ctrl As New LiteralControl(vbCrLf &
                "<style type=""text/css"">" & vbCrLf &
                "    .rdContent:hover" & vbCrLf &
                "    {" & vbCrLf &
                "        background-color: #f0f8ff;" & vbCrLf &
                "        cursor: pointer;" & vbCrLf &
                "    }" & vbCrLf &
                vbCrLf &
                "    .rdLeft, .rdRight, .rdBottom" & vbCrLf &
                "    {" & vbCrLf &
                "        display: none !important;" & vbCrLf &
                "    }" & vbCrLf &
                "    .RadDock" & vbCrLf &
                "    {" & vbCrLf &
                "        border: 1px solid #b7d2e6;" & vbCrLf &
                "        border-top: 0px;" & vbCrLf &
                "    }" & vbCrLf &
                "    " & vbCrLf &
                "    .rdTitleBar" & vbCrLf &
                "    {" & vbCrLf &
                "         display: block;" & vbCrLf &
                "         padding-left: 10px; " & vbCrLf &
                "    }" & vbCrLf &
                vbCrLf &
                "    .style3" & vbCrLf &
                "    {" & vbCrLf &
                "        width: 111px;" & vbCrLf &
                "        height: 10px;" & vbCrLf &
                "    }" & vbCrLf &
                "    .style4" & vbCrLf &
                "    {" & vbCrLf &
                "        width: 570px;" & vbCrLf &
                "    }" & vbCrLf &
                "    .style5" & vbCrLf &
                "    {" & vbCrLf &
                "        width: 5px;" & vbCrLf &
                "    }" & vbCrLf &
                "    .style7" & vbCrLf &
                "    {" & vbCrLf &
                "        text-align: left;" & vbCrLf &
                "        width: 12px;" & vbCrLf &
                "    }" & vbCrLf &
                "    .style8" & vbCrLf &
                "    {" & vbCrLf &
                "        text-align: left;" & vbCrLf &
                "        width: 10px;" & vbCrLf &
                "    }" & vbCrLf &
                "    .style9" & vbCrLf &
                "    {" & vbCrLf &
                "        width: 179px;" & vbCrLf &
                "        height: 10px;" & vbCrLf &
                "    }" & vbCrLf &
                "    .style10" & vbCrLf &
                "    {" & vbCrLf &
                "        width: 179px;" & vbCrLf &
                "        height: 10px;" & vbCrLf &
                "        font-weight: bold;" & vbCrLf &
                "    }" & vbCrLf &
                "    .style12" & vbCrLf &
                "    {" & vbCrLf &
                "        text-align: left;" & vbCrLf &
                "        width: 12px;" & vbCrLf &
                "        height: 10px;" & vbCrLf &
                "    }" & vbCrLf &
                "    .style13" & vbCrLf &
                "    {" & vbCrLf &
                "        height: 10px;" & vbCrLf &
                "    }" & vbCrLf &
                "    .style14" & vbCrLf &
                "    {" & vbCrLf &
                "        width: 179px;" & vbCrLf &
                "        height: 10px;" & vbCrLf &
                "    }" & vbCrLf &
                "    .style15" & vbCrLf &
                "    {" & vbCrLf &
                "        width: 100%;" & vbCrLf &
                "    }" & vbCrLf &
                "    .style16" & vbCrLf &
                "    {" & vbCrLf &
                "        width: 108%;" & vbCrLf &
                "        vertical-align: top;" & vbCrLf &
                "    }" & vbCrLf &
                "    .style17" & vbCrLf &
                "    {" & vbCrLf &
                "        width: 355px;" & vbCrLf &
                "    }" & vbCrLf &
                "</style>" & vbCrLf &
                "     <script type=""text/javascript"">" & vbCrLf &
                vbCrLf &
                "        function disableMainenanceMode() {" & vbCrLf &
                "            top.hideMaintenanceModeLabel();" & vbCrLf &
                "        }" & vbCrLf &
                vbCrLf &
                "        function updateClientTime() {" & vbCrLf &
                "            var d = new Date().format(""dd/MM/yyyy h:mm:ss tt"");" & vbCrLf &
                "            //var n = d.getTime();" & vbCrLf &
                "            $(""#WebTimeStart"").val(d);" & vbCrLf &
                vbCrLf &
                "            //window.location.href = document.getElementById('SpeedTestButton2').href;" & vbCrLf &
                "            //alert($(""#WebTimeStart"").val());" & vbCrLf &
                "        }" & vbCrLf &
                vbCrLf &
                "        function roundTripFinished(DBTimeStart, DBTimeFinish) {" & vbCrLf &
                "            var d = new Date().format(""dd/MM/yyyy h:mm:ss tt"");" & vbCrLf &
                "            var alertText = 'Web Start Time:           ' + $(""#WebTimeStart"").val() + '\n';" & vbCrLf &
                "            alertText = alertText + 'Database Start Time:   ' + DBTimeStart + '\n';" & vbCrLf &
                "            alertText = alertText + 'Database Finish Time: ' + DBTimeFinish + '\n';" & vbCrLf &
                "            alertText = alertText + 'Web Finish Time:         ' + d + '\n';" & vbCrLf &
                vbCrLf &
                "            alert(alertText);" & vbCrLf &
                "            //alert($(""#WebTimeStart"").val());" & vbCrLf &
                "        }" & vbCrLf &
                "        </script>" & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 604, 2364, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            ' Server-side head that holds its children in the order they are added below. Swapping
            ' the calls changes the order of the tags in the rendered head.
            Dim ctrl As New HtmlHead("head")
            Me.Head1 = ctrl
            ctrl.ID = "Head1"
            Dim parser As IParserAccessor = ctrl
            ' Order of the head: stylesheet link, external scripts, title, the litHead
            ' placeholder, then the inline style and script block.
            parser.AddParsedSubObject(Me.__BuildControl__control3())
            parser.AddParsedSubObject(Me.__BuildControl__control4())
            parser.AddParsedSubObject(Me.__BuildControl__control5())
            parser.AddParsedSubObject(Me.__BuildControllitHead())
            parser.AddParsedSubObject(Me.__BuildControl__control6())
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 260, 2715, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As LiteralControl
            ' Opens the body as plain text, so body is not a server element. The whitespace after
            ' it keeps the markup indented.
            Dim ctrl As New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 2975, 14, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3021, 10, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadStyleSheetManager1() As Telerik.Web.UI.RadStyleSheetManager
            ' Placed first inside the form, ahead of the script manager and the ajax manager, and
            ' exposed through the inherited RadStyleSheetManager1 field.
            Dim ctrl As New Telerik.Web.UI.RadStyleSheetManager()
            Me.RadStyleSheetManager1 = ctrl
            ctrl.ID = "RadStyleSheetManager1"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3031, 103, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3134, 10, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            ' The script manager must come before the ajax manager and the ajax panel in the form,
            ' because those controls need a script manager on the page.
            Dim ctrl As New Telerik.Web.UI.RadScriptManager()
            Me.RadScriptManager1 = ctrl
            ctrl.ID = "RadScriptManager1"
            ' AsyncPostBackTimeout is set through the ScriptManager base type and is in seconds,
            ' so 3600 lets a partial postback run for up to 60 minutes before the client gives up.
            DirectCast(ctrl, ScriptManager).AsyncPostBackTimeout = 3600
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3144, 119, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3263, 6, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Target of the single ajax setting. The control with ID WebTimeStart is refreshed when
        ''' that setting's trigger posts back.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "WebTimeStart"
            Return updated
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control13(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updated As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control14()
            __ctrl.Add(updated)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control12() As Telerik.Web.UI.AjaxSetting
            ' Links the trigger, the control with ID SpeedTestButton, to the controls refreshed
            ' after its postback. The IDs are plain strings, so renaming either control without
            ' changing them here breaks the link without any compile error.
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "SpeedTestButton"
            Me.__BuildControl__control13(setting.UpdatedControls)
            Return setting
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control11(ByVal __ctrl As Telerik.Web.UI.AjaxSettingsCollection)
            Dim setting As Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control12()
            __ctrl.Add(setting)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            ' Ajax manager whose only setting makes SpeedTestButton refresh WebTimeStart.
            Dim ctrl As New Telerik.Web.UI.RadAjaxManager()
            Me.RadAjaxManager1 = ctrl
            ' The theme skin is applied before ID and the other properties are set, so values
            ' assigned after it override the skin. The same order is used by every builder below
            ' that calls ApplyStyleSheetSkin.
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxManager1"
            ' Written as a string attribute through IAttributeAccessor rather than through a typed
            ' property, unlike the 3600 timeout set on the script manager.
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
            ' The settings are filled before the manager is returned, so the manager already holds
            ' them when the form adds it as a child.
            Me.__BuildControl__control11(ctrl.AjaxSettings)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3269, 420, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As LiteralControl
            ' Opens the outer container div outside MainPanel. The matching close is in
            ' __BuildControl__control47, which the form adds after the panel.
            Dim ctrl As New LiteralControl(vbCrLf &
                "       <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf &
                "         ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3689, 76, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As LiteralControl
            ' Opens the inner and padding container divs and a title div inside MainPanel. The
            ' containers close in __BuildControl__control46 and the title div closes in the text
            ' after the next image.
            Dim ctrl As New LiteralControl(vbCrLf &
                "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf &
                "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf &
                "    <div class=""title"">")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3889, 184, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage1() As Image
            ' Heading icon. ImageUrl starts with "~/", so it is resolved against the application
            ' root when it renders.
            Dim ctrl As New Image()
            Me.Image1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image1"
            ctrl.ImageUrl = "~/images/black-system-settings-16.png"
            ctrl.ImageAlign = ImageAlign.Baseline
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4073, 111, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As LiteralControl
            ' Finishes the heading, adds the welcome text, and opens the two-row layout table. Its
            ' left cell uses the style4 class defined in the head.
            Dim ctrl As New LiteralControl("&nbsp;Administration</div> " & vbCrLf &
                "    <div class=""line"" style=""width: 225px;""></div>   " & vbCrLf &
                "        <div style=""padding-bottom: 50px;"">" & vbCrLf &
                "            Welcome to the 'Administration' area of Passwordstate." & vbCrLf &
                "        </div>" & vbCrLf &
                "        <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf &
                "            <tr>" & vbCrLf &
                "                <td class=""style4"">" & vbCrLf &
                "                        <div class=""title"">")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4184, 360, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage3() As Image
            Dim ctrl As New Image()
            Me.Image3 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image3"
            ctrl.ImageUrl = "~/images/black-information-16.png"
            ctrl.ImageAlign = ImageAlign.Baseline
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4544, 107, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As LiteralControl
            ' Ends the About heading cell, adds a narrow style5 spacer cell, and opens the right
            ' cell that holds the Statistics heading.
            Dim ctrl As New LiteralControl("&nbsp;About</div>" & vbCrLf &
                "                        <div class=""line"" style=""width: 545px;""></div> " & vbCrLf &
                "                </td>" & vbCrLf &
                "                <td class=""style5"">&nbsp;</td>" & vbCrLf &
                "                <td class=""style17"">" & vbCrLf &
                "                    <div class=""title"">")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4651, 240, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As Image
            Dim ctrl As New Image()
            Me.Image2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image2"
            ctrl.ImageUrl = "~/images/black-reporting-16.png"
            ctrl.ImageAlign = ImageAlign.Baseline
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4891, 105, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As LiteralControl
            ' Starts the second layout row and the nested table of build and server details. It
            ' ends with an open strong tag, so the label added next appears in bold.
            Dim ctrl As New LiteralControl("&nbsp;Statistics</div>" & vbCrLf &
                "                        <div class=""line"" style=""width: 255px;"">                            " & vbCrLf &
                "                    </div> " & vbCrLf &
                "                </td>" & vbCrLf &
                "            </tr>" & vbCrLf &
                "            <tr>" & vbCrLf &
                "                <td class=""style4"" style=""vertical-align: top;"">" & vbCrLf &
                "                    <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf &
                "                        <tr>" & vbCrLf &
                "                            <td class=""style16"">" & vbCrLf &
                "                                Passwordstate Build Number : <strong>")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 4996, 483, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlBuildNoLabel() As Label
            ' Empty until the code-behind sets its Text through the inherited BuildNoLabel field.
            ' Its markup sits between the strong tags of the surrounding literals.
            Dim ctrl As New Label()
            Me.BuildNoLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "BuildNoLabel"
            ctrl.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 5479, 64, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control20() As LiteralControl
            ' Closes the strong tag and row opened in __BuildControl__control19, then opens the
            ' next row with its own strong tag for the following label.
            Dim ctrl As New LiteralControl("</strong></td>" & vbCrLf &
                "                        </tr>" & vbCrLf &
                "                        <tr>" & vbCrLf &
                "                            <td class=""style16"">" & vbCrLf &
                "                                Browser Extension Build Number : <strong>")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 5543, 200, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlBrowserBuildNo() As Label
            ' Second bold value in the details table, empty until the code-behind fills
            ' BrowserBuildNo.
            Dim ctrl As New Label()
            Me.BrowserBuildNo = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "BrowserBuildNo"
            ctrl.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 5743, 66, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control21() As LiteralControl
            ' Same close-and-open pattern as __BuildControl__control20, for the next value row.
            Dim ctrl As New LiteralControl("</strong></td>" & vbCrLf &
                "                        </tr>" & vbCrLf &
                "                        <tr>" & vbCrLf &
                "                            <td class=""style16"">" & vbCrLf &
                "                                Mobile Client Build Number : <strong>")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 5809, 196, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlMobileBuildNo() As Label
            ' Third bold value, empty until MobileBuildNo is set from the code-behind.
            Dim ctrl As New Label()
            Me.MobileBuildNo = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MobileBuildNo"
            ctrl.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 6005, 65, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As LiteralControl
            ' Closes the previous bold value and opens the row for the web server label.
            Dim ctrl As New LiteralControl("</strong></td>" & vbCrLf &
                "                        </tr>" & vbCrLf &
                "                        <tr>" & vbCrLf &
                "                            <td class=""style16"">" & vbCrLf &
                "                                Web Server Name : <strong>")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 6070, 185, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlWebServerName() As Label
            ' Bold value for the web server row, set through the WebServerName field.
            Dim ctrl As New Label()
            Me.WebServerName = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "WebServerName"
            ctrl.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 6255, 65, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control23() As LiteralControl
            ' Closes the web server row and opens the row for the database server label.
            Dim ctrl As New LiteralControl("</strong></td>" & vbCrLf &
                "                        </tr>" & vbCrLf &
                "                        <tr>" & vbCrLf &
                "                            <td class=""style16"">" & vbCrLf &
                "                                Database Server Name : <strong>")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 6320, 190, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlDatabaseServerName() As Label
            ' Bold value for the database server row, set through the DatabaseServerName field.
            Dim ctrl As New Label()
            Me.DatabaseServerName = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "DatabaseServerName"
            ctrl.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 6510, 70, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control24() As LiteralControl
            Dim ctrl As New LiteralControl("</strong></td>" & vbCrLf &
                "                        </tr>" & vbCrLf &
                "                        <tr>" & vbCrLf &
                "                            <td class=""style16"">" & vbCrLf &
                "                                &nbsp;</td>" & vbCrLf &
                "                        </tr>" & vbCrLf &
                "                        <tr>" & vbCrLf &
                "                            <td class=""style16"">" & vbCrLf &
                "                                For technical support and other information, please contact:</td>" & vbCrLf &
                "                        </tr>" & vbCrLf &
                "                        <tr>" & vbCrLf &
                "                            <td class=""style16"">" & vbCrLf &
                "                                &nbsp;</td>" & vbCrLf &
                "                        </tr>" & vbCrLf &
                "                        <tr>" & vbCrLf &
                "                            <td class=""style16"">" & vbCrLf &
                "                                E-mail: <a href=""mailto:support@contoso.example"" class=""homeLink"">support@contoso.example</a></td>" & vbCrLf &
                "                        </tr>" & vbCrLf &
                "                        <tr>" & vbCrLf &
                "                            <td class=""style16"">" & vbCrLf &
                "                                Web: <a href=""https://www.contoso.example"" target=""_blank"" class=""homeLink"">www.contoso.example</a></td>" & vbCrLf &
                "                        </tr>" & vbCrLf &
                "                        <tr>" & vbCrLf &
                "                            <td class=""style16"">" & vbCrLf &
                "                                &nbsp;</td>" & vbCrLf &
                "                        </tr>" & vbCrLf &
                "                        <tr>" & vbCrLf &
                "                            <td class=""style16"">" & vbCrLf &
                "                                Passwordstate is Copyrighted © to Contoso Software Inc. 2004-2016. All rights reserved.</td>" & vbCrLf &
                "                        </tr>" & vbCrLf &
                "                        <tr>" & vbCrLf &
                "                            <td class=""style16"">" & vbCrLf &
                "                                &nbsp;</td>" & vbCrLf &
                "                        </tr>" & vbCrLf &
                "                        <tr>" & vbCrLf &
                "                            <td class=""style16"">" & vbCrLf &
                "                                UI for ASP.NET AJAX Controls are Copyrighted © to Telerik. All rights reserved.</td>" & vbCrLf &
                "                        </tr>" & vbCrLf &
                "                        <tr>" & vbCrLf &
                "                            <td class=""style16"">" & vbCrLf &
                "                                &nbsp;</td>" & vbCrLf &
                "                        </tr>" & vbCrLf &
                "                    </table>" & vbCrLf &
                "                            </td>" & vbCrLf &
                "                <td class=""style5"" style=""vertical-align: top;"">" & vbCrLf &
                "                    &nbsp;</td>" & vbCrLf &
                "                <td class=""style17"" style=""vertical-align: top;"">" & vbCrLf &
                "                    <table style=""width: 350px"">" & vbCrLf &
                "                        <tr>" & vbCrLf &
                "                            <td class=""style10"">" & vbCrLf &
                "                                User Stats</td>" & vbCrLf &
                "                            <td class=""style7"">" & vbCrLf &
                "                                &nbsp;</td>" & vbCrLf &
                "                            <td>" & vbCrLf &
                "                                &nbsp;</td>" & vbCrLf &
                "                        </tr>" & vbCrLf &
                "                        <tr>" & vbCrLf &
                "                            <td class=""style14"">" & vbCrLf &
                "                                &nbsp;&nbsp;&nbsp;Users</td>" & vbCrLf &
                "                            <td class=""style12"">" & vbCrLf &
                "                                :</td>" & vbCrLf &
                "                            <td class=""style13"">" & vbCrLf &
                "                                ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 6580, 2944, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlUsersLabel() As Label
            ' First statistics value, placed in the style13 cell opened by the previous literal
            ' and filled through UsersLabel.
            Dim ctrl As New Label()
            Me.UsersLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "UsersLabel"
            ctrl.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 9524, 62, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control25() As LiteralControl
            ' Closes the previous value cell and opens the next row and its value cell. Each
            ' statistics label is wrapped this way, so a row cannot be added or removed without
            ' keeping its literal and label paired.
            Dim ctrl As New LiteralControl(vbCrLf &
                "                            </td>" & vbCrLf &
                "                        </tr>" & vbCrLf &
                "                        <tr>" & vbCrLf &
                "                            <td class=""style9"">" & vbCrLf &
                "                                &nbsp;&nbsp;&nbsp;Security Administrators</td>" & vbCrLf &
                "                            <td class=""style7"">" & vbCrLf &
                "                                :</td>" & vbCrLf &
                "                            <td>" & vbCrLf &
                "                                ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 9586, 382, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSecurityAdministratorsLabel() As Label
            ' Value for the second user statistics row, filled through
            ' SecurityAdministratorsLabel.
            Dim ctrl As New Label()
            Me.SecurityAdministratorsLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SecurityAdministratorsLabel"
            ctrl.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 9968, 79, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control26() As LiteralControl
            ' Closes the user rows, inserts a blank spacer row and the next group heading, then
            ' opens the first value cell of that group.
            Dim ctrl As New LiteralControl(vbCrLf &
                "                            </td>" & vbCrLf &
                "                        </tr>" & vbCrLf &
                "                        <tr>" & vbCrLf &
                "                            <td class=""style9"">" & vbCrLf &
                "                                &nbsp;</td>" & vbCrLf &
                "                            <td class=""style7"">" & vbCrLf &
                "                                &nbsp;</td>" & vbCrLf &
                "                            <td>" & vbCrLf &
                "                                &nbsp;</td>" & vbCrLf &
                "                        </tr>" & vbCrLf &
                "                        <tr>" & vbCrLf &
                "                            <td class=""style10"">" & vbCrLf &
                "                                Password Stats</td>" & vbCrLf &
                "                            <td class=""style7"">" & vbCrLf &
                "                                &nbsp;</td>" & vbCrLf &
                "                            <td>" & vbCrLf &
                "                                &nbsp;</td>" & vbCrLf &
                "                        </tr>" & vbCrLf &
                "                        <tr>" & vbCrLf &
                "                            <td class=""style9"">" & vbCrLf &
                "                                &nbsp;&nbsp;&nbsp;Password Lists</td>" & vbCrLf &
                "                            <td class=""style7"">" & vbCrLf &
                "                                :</td>" & vbCrLf &
                "                            <td>" & vbCrLf &
                "                                ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 10047, 1038, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSharedPasswordListsLabel() As Label
            ' Value for the first password statistics row, filled through
            ' SharedPasswordListsLabel.
            Dim ctrl As New Label()
            Me.SharedPasswordListsLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SharedPasswordListsLabel"
            ctrl.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 11085, 76, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control27() As LiteralControl
            ' Closes the previous value cell and opens the next password statistics row.
            Dim ctrl As New LiteralControl(vbCrLf &
                "                            </td>" & vbCrLf &
                "                        </tr>" & vbCrLf &
                "                        <tr>" & vbCrLf &
                "                            <td class=""style9"">" & vbCrLf &
                "                                &nbsp;&nbsp;&nbsp;Passwords</td>" & vbCrLf &
                "                            <td class=""style7"">" & vbCrLf &
                "                                :</td>" & vbCrLf &
                "                            <td>" & vbCrLf &
                "                                ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 11161, 368, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSharedPasswordsLabel() As Label
            ' Value for the second password statistics row, filled through SharedPasswordsLabel.
            Dim ctrl As New Label()
            Me.SharedPasswordsLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SharedPasswordsLabel"
            ctrl.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 11529, 72, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control28() As LiteralControl
            ' Closes the previous value cell and opens the row for the expiry count.
            Dim ctrl As New LiteralControl(vbCrLf &
                "                            </td>" & vbCrLf &
                "                        </tr>" & vbCrLf &
                "                        <tr>" & vbCrLf &
                "                            <td class=""style9"">" & vbCrLf &
                "                                &nbsp;&nbsp;&nbsp;Expiring or Expired</td>" & vbCrLf &
                "                            <td class=""style7"">" & vbCrLf &
                "                                :</td>" & vbCrLf &
                "                            <td>" & vbCrLf &
                "                                ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 11601, 378, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlExpiredSharedPasswordsLabel() As Label
            ' Value for the expiry count, filled through ExpiredSharedPasswordsLabel.
            Dim ctrl As New Label()
            Me.ExpiredSharedPasswordsLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "ExpiredSharedPasswordsLabel"
            ctrl.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 11979, 79, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control29() As LiteralControl
            ' Closes the password rows, adds a spacer row and the miscellaneous heading, and opens
            ' the audit events value cell.
            Dim ctrl As New LiteralControl(vbCrLf &
                "                            </td>" & vbCrLf &
                "                        </tr>" & vbCrLf &
                "                        <tr>" & vbCrLf &
                "                            <td class=""style9"">" & vbCrLf &
                "                                &nbsp;</td>" & vbCrLf &
                "                            <td class=""style7"">" & vbCrLf &
                "                                &nbsp;</td>" & vbCrLf &
                "                            <td>" & vbCrLf &
                "                                &nbsp;</td>" & vbCrLf &
                "                        </tr>" & vbCrLf &
                "                        <tr>" & vbCrLf &
                "                            <td class=""style10"">" & vbCrLf &
                "                                Miscellaneous Stats</td>" & vbCrLf &
                "                            <td class=""style7"">" & vbCrLf &
                "                                &nbsp;</td>" & vbCrLf &
                "                            <td>" & vbCrLf &
                "                                &nbsp;</td>" & vbCrLf &
                "                        </tr>" & vbCrLf &
                "                        <tr>" & vbCrLf &
                "                            <td class=""style9"">" & vbCrLf &
                "                                &nbsp;&nbsp;&nbsp;Audit Events</td>" & vbCrLf &
                "                            <td class=""style7"">" & vbCrLf &
                "                                :</td>" & vbCrLf &
                "                            <td>" & vbCrLf &
                "                                ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 12058, 1041, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlAuditEventsLabel() As Label
            ' Last statistics value, filled through AuditEventsLabel.
            Dim ctrl As New Label()
            Me.AuditEventsLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "AuditEventsLabel"
            ctrl.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 13099, 68, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control30() As LiteralControl
            ' Closes the statistics table, its cell and row, and the outer layout table, so every
            ' table opened since __BuildControl__control17 is closed here.
            Dim ctrl As New LiteralControl(vbCrLf &
                "                            </td>" & vbCrLf &
                "                        </tr>" & vbCrLf &
                "                    </table>" & vbCrLf &
                "                </td>" & vbCrLf &
                "            </tr>" & vbCrLf &
                "        </table>" & vbCrLf &
                vbCrLf &
                "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 13167, 168, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control31() As LiteralControl
            ' Link text, added as the only child of SpeedTestButton.
            Dim ctrl As New LiteralControl("Speed Test")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 13483, 10, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSpeedTestButton() As LinkButton
            ' OnClientClick runs updateClientTime before the postback that the link triggers. That
            ' function does not return false, so the postback still happens and carries the
            ' browser time in WebTimeStart. Because Visible is False the link is not rendered at
            ' all until code-behind makes it visible.
            Dim ctrl As New LinkButton()
            Me.SpeedTestButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SpeedTestButton"
            ctrl.CssClass = "stLink2"
            ctrl.CausesValidation = False
            ctrl.OnClientClick = "updateClientTime();"
            ctrl.Visible = False
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.__BuildControl__control31())
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 13335, 175, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control32() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 13510, 14, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control33() As LiteralControl
            ' Opens the maintenance section with a divider line and a title div, which closes in
            ' __BuildControl__control35.
            Dim ctrl As New LiteralControl(vbCrLf &
                "             <div class=""line"" style=""width: 820px;""></div> " & vbCrLf &
                "             <div class=""title"">")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 13568, 96, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage4() As Image
            Dim ctrl As New Image()
            Me.Image4 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image4"
            ctrl.ImageUrl = "~/images/black-upgrade-16.png"
            ctrl.ImageAlign = ImageAlign.Baseline
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 13664, 103, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control34() As LiteralControl
            Dim ctrl As New LiteralControl("&nbsp;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 13767, 6, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlMaintenanceModeLabel() As Label
            ' Starts with the text "Maintenance Mode". The code-behind can replace it through the
            ' MaintenanceModeLabel field.
            Dim ctrl As New Label()
            Me.MaintenanceModeLabel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MaintenanceModeLabel"
            ctrl.Text = "Maintenance Mode"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 13773, 88, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control35() As LiteralControl
            ' Closes the title div and explains how to turn maintenance mode off. It then leaves
            ' the cursor where the button below renders.
            Dim ctrl As New LiteralControl("</div>  " & vbCrLf &
                "              Passwordstate is currently in Maintenance Mode, preventing other users from accessing the site." & vbCrLf &
                "            <br /><br />" & vbCrLf &
                "            To turn off Maintenance Mode, please click the button below. It is also recommended that once you've disabled Maintenance Mode, you restart <br />the site in IIS, and restart the Passwordstate Windows Service." & vbCrLf &
                "            <br /><br />" & vbCrLf &
                "            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 13861, 408, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control36() As LiteralControl
            ' Link text, added as the only child of MaintenanceModeButton.
            Dim ctrl As New LiteralControl("Disable Maintenance Mode")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 14371, 24, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlMaintenanceModeButton() As LinkButton
            ' Plain postback link with no client script. CausesValidation is False, so validators
            ' on the page do not block it.
            Dim ctrl As New LinkButton()
            Me.MaintenanceModeButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MaintenanceModeButton"
            ctrl.CssClass = "stLink2"
            ctrl.CausesValidation = False
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.__BuildControl__control36())
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 14269, 143, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control37() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf &
                "             <br /><br />" & vbCrLf &
                "            <div class=""line"" style=""width: 820px;""></div>   " & vbCrLf &
                "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 14412, 100, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlMaintenanceModeDiv() As HtmlGenericControl
            ' A div run at the server, so the code-behind can show or hide the whole
            ' disable-maintenance block through MaintenanceModeDiv. The seven children render in
            ' the order they are added below.
            Dim ctrl As New HtmlGenericControl("div")
            Me.MaintenanceModeDiv = ctrl
            ctrl.ID = "MaintenanceModeDiv"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.__BuildControl__control33())
            parser.AddParsedSubObject(Me.__BuildControlImage4())
            parser.AddParsedSubObject(Me.__BuildControl__control34())
            parser.AddParsedSubObject(Me.__BuildControlMaintenanceModeLabel())
            parser.AddParsedSubObject(Me.__BuildControl__control35())
            parser.AddParsedSubObject(Me.__BuildControlMaintenanceModeButton())
            parser.AddParsedSubObject(Me.__BuildControl__control37())
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 13524, 994, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control38() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 14518, 10, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control39() As LiteralControl
            ' Opens the enable-maintenance section with the same divider and title layout as the
            ' disable section.
            Dim ctrl As New LiteralControl(vbCrLf &
                "             <div class=""line"" style=""width: 820px;""></div> " & vbCrLf &
                "             <div class=""title"">")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 14578, 96, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage5() As Image
            ' Uses the same image as Image4, so both maintenance sections show the same heading
            ' icon.
            Dim ctrl As New Image()
            Me.Image5 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image5"
            ctrl.ImageUrl = "~/images/black-upgrade-16.png"
            ctrl.ImageAlign = ImageAlign.Baseline
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 14674, 103, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control40() As LiteralControl
            ' Closes the title div and describes what the enable button leads to.
            Dim ctrl As New LiteralControl("&nbsp;Maintenance Mode</div>  " & vbCrLf &
                "            You can enable Maintenance Mode in Passwordstate by clicking the button below. <br /><br />" & vbCrLf &
                "            When you click on this button you will be redirected to a screen which provides instructions for maintenance mode, and also allows you to <br />monitor which users are still logged into Passwordstate." & vbCrLf &
                vbCrLf &
                "            <br /><br />" & vbCrLf &
                "            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 14777, 391, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control41() As LiteralControl
            Dim ctrl As New LiteralControl("Enable Maintenance Mode")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 15293, 23, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlEnableMaintenanceButton() As LinkButton
            ' The float style comes in through IAttributeAccessor as a raw style attribute. This
            ' keeps the button to the left, with the missing-role notice below following in the
            ' same line flow.
            Dim ctrl As New LinkButton()
            Me.EnableMaintenanceButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "EnableMaintenanceButton"
            ctrl.CssClass = "stLink2"
            ctrl.CausesValidation = False
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "float: left;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.__BuildControl__control41())
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 15168, 165, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control42() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 15333, 14, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control43() As LiteralControl
            ' Leading spaces inside MissingRoleDiv that push the warning icon away from the enable
            ' button.
            Dim ctrl As New LiteralControl(vbCrLf & "                 &nbsp;&nbsp;&nbsp;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 15429, 37, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlImage6() As Image
            Dim ctrl As New Image()
            Me.Image6 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image6"
            ctrl.ImageUrl = "~/images/red-info-16.png"
            ' AbsBottom, unlike the Baseline of the other icons, lines the red icon up with the
            ' bottom of the text beside it.
            ctrl.ImageAlign = ImageAlign.AbsBottom
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 15466, 99, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Text of the notice shown when the current user lacks the role that enabling maintenance
        ''' needs.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control44() As LiteralControl
            ' The text sits next to the red icon. Its leading &nbsp; keeps a gap after the image.
            Dim ctrl As New LiteralControl("&nbsp;You do not have the required Security Administrator Role to enable Maintenance Mode." & vbCrLf &
                "            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 15565, 104, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlMissingRoleDiv() As HtmlGenericControl
            ' Hidden by default with Visible False, so none of its children render until the
            ' code-behind sets MissingRoleDiv visible.
            Dim ctrl As New HtmlGenericControl("div")
            Me.MissingRoleDiv = ctrl
            ctrl.ID = "MissingRoleDiv"
            ctrl.Visible = False
            ' Adds a little top padding so the notice sits level with the floated button.
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 3px;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.__BuildControl__control43())
            parser.AddParsedSubObject(Me.__BuildControlImage6())
            parser.AddParsedSubObject(Me.__BuildControl__control44())
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 15347, 328, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control45() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & vbCrLf &
                "             <br />" & vbCrLf &
                "            <br />" & vbCrLf &
                "            <div class=""line"" style=""width: 820px;""></div>   " & vbCrLf &
                "         ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 15675, 117, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlEnableMaintenanceModeDiv() As HtmlGenericControl
            ' Groups the enable section so the code-behind can toggle it through
            ' EnableMaintenanceModeDiv, separately from the disable section in MaintenanceModeDiv.
            Dim ctrl As New HtmlGenericControl("div")
            Me.EnableMaintenanceModeDiv = ctrl
            ctrl.ID = "EnableMaintenanceModeDiv"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.__BuildControl__control39())
            parser.AddParsedSubObject(Me.__BuildControlImage5())
            parser.AddParsedSubObject(Me.__BuildControl__control40())
            parser.AddParsedSubObject(Me.__BuildControlEnableMaintenanceButton())
            parser.AddParsedSubObject(Me.__BuildControl__control42())
            parser.AddParsedSubObject(Me.__BuildControlMissingRoleDiv())
            parser.AddParsedSubObject(Me.__BuildControl__control45())
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 14528, 1270, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control46() As LiteralControl
            ' Closes the padding and inner container divs opened in __BuildControl__control16, so
            ' both open and close inside MainPanel.
            Dim ctrl As New LiteralControl(vbCrLf &
                "        </div>" & vbCrLf &
                "            </div>" & vbCrLf &
                "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 15798, 46, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            ' Ajax panel that wraps the whole visible content. The child calls below must keep
            ' their exact order, because the literals open and close HTML tags around the labels
            ' and images. Moving one call breaks the nesting of the rendered tables and divs.
            Dim ctrl As New Telerik.Web.UI.RadAjaxPanel()
            Me.MainPanel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MainPanel"
            ' The casts reach the WebControl Width and Height properties. Unit(100.0R,
            ' UnitType.Percentage) renders as "100%" for each.
            DirectCast(ctrl, WebControl).Width = New Unit(100.0R, UnitType.Percentage)
            DirectCast(ctrl, WebControl).Height = New Unit(100.0R, UnitType.Percentage)
            ctrl.CssClass = "mainPanel"
            ' overflow: auto is added as a raw style attribute, letting the panel scroll when its
            ' content grows larger than it.
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "overflow: auto;")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.__BuildControl__control16())
            parser.AddParsedSubObject(Me.__BuildControlImage1())
            parser.AddParsedSubObject(Me.__BuildControl__control17())
            parser.AddParsedSubObject(Me.__BuildControlImage3())
            parser.AddParsedSubObject(Me.__BuildControl__control18())
            parser.AddParsedSubObject(Me.__BuildControlImage2())
            parser.AddParsedSubObject(Me.__BuildControl__control19())
            parser.AddParsedSubObject(Me.__BuildControlBuildNoLabel())
            parser.AddParsedSubObject(Me.__BuildControl__control20())
            parser.AddParsedSubObject(Me.__BuildControlBrowserBuildNo())
            parser.AddParsedSubObject(Me.__BuildControl__control21())
            parser.AddParsedSubObject(Me.__BuildControlMobileBuildNo())
            parser.AddParsedSubObject(Me.__BuildControl__control22())
            parser.AddParsedSubObject(Me.__BuildControlWebServerName())
            parser.AddParsedSubObject(Me.__BuildControl__control23())
            parser.AddParsedSubObject(Me.__BuildControlDatabaseServerName())
            parser.AddParsedSubObject(Me.__BuildControl__control24())
            parser.AddParsedSubObject(Me.__BuildControlUsersLabel())
            parser.AddParsedSubObject(Me.__BuildControl__control25())
            parser.AddParsedSubObject(Me.__BuildControlSecurityAdministratorsLabel())
            parser.AddParsedSubObject(Me.__BuildControl__control26())
            parser.AddParsedSubObject(Me.__BuildControlSharedPasswordListsLabel())
            parser.AddParsedSubObject(Me.__BuildControl__control27())
            parser.AddParsedSubObject(Me.__BuildControlSharedPasswordsLabel())
            parser.AddParsedSubObject(Me.__BuildControl__control28())
            parser.AddParsedSubObject(Me.__BuildControlExpiredSharedPasswordsLabel())
            parser.AddParsedSubObject(Me.__BuildControl__control29())
            parser.AddParsedSubObject(Me.__BuildControlAuditEventsLabel())
            parser.AddParsedSubObject(Me.__BuildControl__control30())
            ' The speed-test link comes after the statistics tables and before the two maintenance
            ' sections, so that is where it appears when made visible.
            parser.AddParsedSubObject(Me.__BuildControlSpeedTestButton())
            parser.AddParsedSubObject(Me.__BuildControl__control32())
            parser.AddParsedSubObject(Me.__BuildControlMaintenanceModeDiv())
            parser.AddParsedSubObject(Me.__BuildControl__control38())
            parser.AddParsedSubObject(Me.__BuildControlEnableMaintenanceModeDiv())
            parser.AddParsedSubObject(Me.__BuildControl__control46())
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3765, 12102, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control47() As LiteralControl
            ' Closes the outer container div opened by __BuildControl__control15, so the div wraps
            ' the ajax panel.
            Dim ctrl As New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 15867, 26, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlWebTimeStart() As TextBox
            ' Hidden only through CSS, so unlike a control with Visible False it still renders and
            ' posts its value. updateClientTime fills it, and roundTripFinished reads it. It sits
            ' directly in the form and no naming container prefixes its ID, so its rendered id
            ' stays "WebTimeStart", which the script selects with #WebTimeStart.
            Dim ctrl As New TextBox()
            Me.WebTimeStart = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "WebTimeStart"
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 15893, 83, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control48() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 15976, 10, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlSpeedTestButton2() As LinkButton
            ' Also hidden only through CSS, so it still renders and can post back. Its rendered
            ' id, SpeedTestButton2, is the one named in the commented-out line of
            ' updateClientTime.
            Dim ctrl As New LinkButton()
            Me.SpeedTestButton2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "SpeedTestButton2"
            ctrl.CausesValidation = False
            DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 15986, 118, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control49() As LiteralControl
            Dim ctrl As New LiteralControl("        " & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 16104, 18, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control50() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 16378, 6, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            ' The form holds the managers first, then the outer container and MainPanel, then the
            ' hidden speed-test controls. Script and ajax managers must stay ahead of the controls
            ' that depend on them.
            Dim ctrl As New HtmlForm()
            Me.form1 = ctrl
            ctrl.ID = "form1"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.__BuildControl__control8())
            parser.AddParsedSubObject(Me.__BuildControlRadStyleSheetManager1())
            parser.AddParsedSubObject(Me.__BuildControl__control9())
            parser.AddParsedSubObject(Me.__BuildControlRadScriptManager1())
            parser.AddParsedSubObject(Me.__BuildControl__control10())
            parser.AddParsedSubObject(Me.__BuildControlRadAjaxManager1())
            parser.AddParsedSubObject(Me.__BuildControl__control15())
            parser.AddParsedSubObject(Me.__BuildControlMainPanel())
            parser.AddParsedSubObject(Me.__BuildControl__control47())
            parser.AddParsedSubObject(Me.__BuildControlWebTimeStart())
            parser.AddParsedSubObject(Me.__BuildControl__control48())
            parser.AddParsedSubObject(Me.__BuildControlSpeedTestButton2())
            parser.AddParsedSubObject(Me.__BuildControl__control49())
            parser.AddParsedSubObject(Me.__BuildControl__control50())
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 2989, 13402, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control51() As LiteralControl
            ' Closes the body and html opened as plain text in __BuildControl__control7 and
            ' __BuildControl__control2.
            Dim ctrl As New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 16391, 18, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As admin_default_aspx)
            ' With Always, view state is encrypted for every request to this page, whatever the
            ' controls request.
            __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            ' Culture is set before the children are built, so controls created afterwards see the
            ' culture chosen for this request.
            Me.InitializeCulture()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(Me.__BuildControl__control2())
            parser.AddParsedSubObject(Me.__BuildControlHead1())
            parser.AddParsedSubObject(Me.__BuildControl__control7())
            parser.AddParsedSubObject(Me.__BuildControlform1())
            parser.AddParsedSubObject(Me.__BuildControl__control51())
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' The base initialization must run before the tree is built. Building the tree then
            ' gives the page all its controls and fills the inherited fields before the rest of
            ' the page life cycle uses them.
            MyBase.FrameworkInitialize()
            Me.__BuildControlTree(Me)
            ' Registers the two file paths from the constructor with this page instance. This
            ' relies on the constructor having filled __fileDependencies first.
            Me.AddWrappedFileDependencies(__fileDependencies)
            ' Turns on request validation, so the form, query string and cookie values are checked
            ' when they are first read. Doing it here means the check is already in force before
            ' any handler reads the request.
            Me.Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' Fixed hash for this page type. It is returned unchanged for every instance.
            Return -1364018024
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            ' Adds nothing of its own. The request goes straight to the base page processing,
            ' which runs FrameworkInitialize and the rest of the life cycle.
            MyBase.ProcessRequest(context)
        End Sub

    End Class
End Namespace
