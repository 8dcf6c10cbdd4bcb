' Builds the password generator help page's control tree in code. The tree holds static HTML
' fragments, a head with stylesheet and scripts, a dialog-resize script, and a form. Inside the
' form, an ajax panel holds a two-tab strip over a two-view multipage of policy settings, plus a
' Close link. FrameworkInitialize drives the build: __BuildControlTree calls one builder per
' top-level node, and each container builder calls its child builders and appends the results with
' AddParsedSubObject in markup order. Builders that create named controls store them in page
' fields so page code can reach them. Each built control is also handed to an optional tracing
' hook, which does nothing when its helper type cannot be loaded.
Imports System.Reflection
Imports System.Runtime.CompilerServices
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
''' <summary>
''' Page class served for the help page URL. It derives from help_passwordgenerator, and the fields
''' the builders assign, such as litHead, MinLength and RadMultiPage1, are not declared here, so
''' they come from that base class and are what its code reads and sets.
''' </summary>
<CompilerGlobalScope()>
Public Class help_passwordgenerator_aspx
    Inherits Global.help_passwordgenerator

    ''' <summary>
    ''' Shared across every page instance in the application domain. Once set, later constructors
    ''' skip building the dependency list and reuse the stored result.
    ''' </summary>
    Private Shared __initialized As Boolean

    ''' <summary>
    ''' Dependency object from GetWrappedFileDependencies, registered on each request in
    ''' FrameworkInitialize, so that a change to either listed file invalidates this page type.
    ''' </summary>
    Private Shared __fileDependencies As Object

    ''' <summary>
    ''' Looked up once, when the class is first used. It holds Nothing when the tracing helper type
    ''' or its SetTraceData method cannot be found, which turns every __PageInspector_SetTraceData
    ''' call into a no-op.
    ''' </summary>
    Private Shared __PageInspector_SetTraceDataMethod As MethodInfo = __PageInspector_LoadHelper("SetTraceData")

    ''' <summary>
    ''' Runs for each request's page instance: it records the app-relative path, fills the shared
    ''' dependency list only on the first construction that sees the flag unset, and raises the
    ''' script timeout.
    ''' </summary>
    <DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        ' Set before any builder runs, since ~ URLs on the link and image are resolved relative to
        ' this page's location.
        Me.AppRelativeVirtualPath = "~/help/passwordgenerator.aspx"
        ' Check-then-set on a shared flag, so the two-entry list below is computed by the first
        ' instance and reused by the rest.
        If (help_passwordgenerator_aspx.__initialized = False) Then
            Dim dependencies() As String
            ' ReDim with upper bound 1 gives two slots: one for the markup file and one for its
            ' code-behind source.
            ReDim dependencies(1)
            dependencies(0) = "~/help/passwordgenerator.aspx"
            dependencies(1) = "~/help/passwordgenerator.aspx.vb"
            ' Converts the virtual paths into the framework's dependency object. The result is
            ' kept in a shared field, not per request.
            help_passwordgenerator_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            help_passwordgenerator_aspx.__initialized = True
        End If
        ' ScriptTimeout is in seconds, so 30000000 is roughly 347 days. It bounds how long a
        ' request may run before the runtime aborts it, and the runtime applies it only when
        ' debugging is off.
        Me.Server.ScriptTimeout = 30000000
    End Sub

    ''' <summary>
    ''' Returning False turns off automatic binding of handlers by name. A method called Page_Load
    ''' in page code therefore runs only if it is wired with Handles or AddHandler.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    ''' <summary>
    ''' First top-level node: the doctype and its surrounding line breaks. Literal text is rendered
    ''' verbatim, so its position in the parent's child list is its position in the output.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf)
        ' Trace hook call. The object array is passed unchanged to the helper's shared method, and
        ' its numeric entries carry no meaning inside this class.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 120, 23, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Resolves a shared method on the tracing helper type by name. Type.GetType is called with
    ''' throwOnError False, so a missing or unloadable assembly yields Nothing instead of an
    ''' exception, and GetMethod also returns Nothing when the name is absent.
    ''' </summary>
    Private Shared Function __PageInspector_LoadHelper(ByVal helperName As String) As MethodInfo
        Dim helperType As Type = Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Tracing, Version=14.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
        If helperType IsNot Nothing Then
            Return helperType.GetMethod(helperName)
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Forwards one control's trace array to the helper. Invoke gets Nothing as the target because
    ''' the helper method is shared. When the lookup failed the call is skipped, so building the
    ''' page never depends on the helper being present.
    ''' </summary>
    Private Sub __PageInspector_SetTraceData(ByVal parameters() As Object)
        If __PageInspector_SetTraceDataMethod IsNot Nothing Then
            __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
        End If
    End Sub

    ''' <summary>
    ''' Opens the html element. Its closing tag comes from __BuildControl__control55, so the markup
    ''' stays balanced only while these two fragments keep their places at the ends of the top-level
    ''' child list.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 231, 49, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Stylesheet link placed in the head. Because Href is set on an HtmlLink, the leading ~ is
    ''' resolved against the application root at render time. rel and type go through
    ''' IAttributeAccessor because they are plain attributes with no typed property on this control.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As HtmlLink
        Dim __ctrl As HtmlLink
        __ctrl = New HtmlLink()
        __ctrl.Href = "~/App_Themes/stylesheet-7721.css"
        CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 316, 81, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Script tags for jQuery and a shared library file. Their src values are root-relative strings
    ''' emitted as written, not resolved like the ~ path on the link. jQuery has to load in the
    ''' head, ahead of the body script, because that script calls $(document).ready as soon as it is
    ''' parsed.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(vbCrLf &
            "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf &
            "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf &
            "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 397, 171, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Empty title element rendered by the head. Page code can fill it through Page.Title.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As HtmlTitle
        Dim __ctrl As HtmlTitle
        __ctrl = New HtmlTitle()
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 568, 15, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Named Literal inside the head, stored in litHead. Whatever Text page code assigns before
    ''' rendering appears at this spot, between the title and the inline styles.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControllitHead() As Literal
        Dim __ctrl As Literal
        __ctrl = New Literal()
        Me.litHead = __ctrl
        __ctrl.ID = "litHead"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 585, 43, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Inline rules for html, body and form overflow plus several fixed-width classes. They are
    ''' appended after the linked stylesheet, so for equal selectors these later rules win in the
    ''' cascade.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(vbCrLf &
            "    <style type=""text/css"">" & vbCrLf &
            "        html,body,form " & vbCrLf &
            "        { " & vbCrLf &
            "        /* We need to change the autoflow here compare to stylesheet-7000.css as we are using a table to wrap all content so the Password Strength image will scroll with the page. " & vbCrLf &
            "            To ensure the image scrolls we need 'position: absolute' on the wrapping table */" & vbCrLf &
            "        overflow: auto; " & vbCrLf &
            "        padding: 0;" & vbCrLf &
            "        margin: 0;" & vbCrLf &
            "        height: 100%; " & vbCrLf &
            "        }" & vbCrLf &
            "        " & vbCrLf &
            "        .style3" & vbCrLf &
            "        {" & vbCrLf &
            "            width: 483px;" & vbCrLf &
            "            text-align: left;" & vbCrLf &
            "            color: #494949;" & vbCrLf &
            "            font-weight: normal;" & vbCrLf &
            "            background-color: #F9FBFF;" & vbCrLf &
            "        }" & vbCrLf &
            "        .style4" & vbCrLf &
            "        {" & vbCrLf &
            "            width: 93px;" & vbCrLf &
            "            height: 16px;" & vbCrLf &
            "            text-align: center;" & vbCrLf &
            "        }" & vbCrLf &
            "        .style5" & vbCrLf &
            "        {" & vbCrLf &
            "            width: 483px;" & vbCrLf &
            "        }" & vbCrLf &
            "        .style7" & vbCrLf &
            "        {" & vbCrLf &
            "            width: 483px;" & vbCrLf &
            "            text-align: left;" & vbCrLf &
            "            color: #494949;" & vbCrLf &
            "            font-weight: normal;" & vbCrLf &
            "            background-color: #F9FBFF;" & vbCrLf &
            "            height: 4px;" & vbCrLf &
            "        }" & vbCrLf &
            "        .style8" & vbCrLf &
            "        {" & vbCrLf &
            "            width: 93px;" & vbCrLf &
            "            height: 8px;" & vbCrLf &
            "        }" & vbCrLf &
            "        .style9" & vbCrLf &
            "        {" & vbCrLf &
            "            width: 64px;" & vbCrLf &
            "            height: 16px;" & vbCrLf &
            "        }" & vbCrLf &
            "        .style11" & vbCrLf &
            "        {" & vbCrLf &
            "            width: 64px;" & vbCrLf &
            "            height: 16px;" & vbCrLf &
            "            text-align: center;" & vbCrLf &
            "        }" & vbCrLf &
            "        .style12" & vbCrLf &
            "        {" & vbCrLf &
            "            width: 93px;" & vbCrLf &
            "            height: 8px;" & vbCrLf &
            "            text-align: center;" & vbCrLf &
            "        }" & vbCrLf &
            "    </style>" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 628, 1522, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the head and appends, in order, the stylesheet link, the script tags, the title,
    ''' litHead and the inline styles; that order is the order of the rendered head. Passing "head"
    ''' to the constructor makes it render as a head element, and storing it in Head1 exposes it to
    ''' page code.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As HtmlHead
        Dim __ctrl As HtmlHead
        __ctrl = New HtmlHead("head")
        Me.Head1 = __ctrl
        __ctrl.ID = "Head1"
        Dim __ctrl1 As HtmlLink
        __ctrl1 = Me.__BuildControl__control4()
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As LiteralControl
        __ctrl2 = Me.__BuildControl__control5()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As HtmlTitle
        __ctrl3 = Me.__BuildControl__control6()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As Literal
        __ctrl4 = Me.__BuildControllitHead()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As LiteralControl
        __ctrl5 = Me.__BuildControl__control7()
        __parser.AddParsedSubObject(__ctrl5)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 280, 1877, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Opens the body. The matching close tag is in __BuildControl__control55.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(vbCrLf & "<body>" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 2157, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Client script that sizes the hosting dialog window to the content. ResizeWindow measures
    ''' innerPageContainer, adds 55 pixels and compares the sum with the top window's height. For
    ''' content 700 tall in a 600-pixel browser, 755 exceeds 600, so overflow is switched on, the
    ''' container grows to 755 and the dialog is set to 580. For content 400 tall, the dialog is
    ''' simply set to 455 and then centred.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(vbCrLf &
            "<script type=""text/javascript"">" & vbCrLf &
            "    $(document).ready(function () {" & vbCrLf &
            "        ResizeWindow();" & vbCrLf &
            "    });" & vbCrLf &
            vbCrLf &
            "    //Automatically resize the window based on the different browser types" & vbCrLf &
            "    function ResizeWindow() {" & vbCrLf &
            "        //Get the Rad Window" & vbCrLf &
            "        var oWindow = GetRadWindow();" & vbCrLf &
            "        var BrowserHeight = $(window.top).height();" & vbCrLf &
            "        var x = $('#innerPageContainer').outerHeight();" & vbCrLf &
            "        var requiredHeight = x + 55; //Add extra height for the footer" & vbCrLf &
            vbCrLf &
            "        if (requiredHeight > BrowserHeight) {" & vbCrLf &
            vbCrLf &
            "            //Since the RadWindow is higher than the browser window, we need to allow overflow to occur" & vbCrLf &
            "            changecss('html', 'overflow', 'auto')" & vbCrLf &
            "            changecss('body', 'overflow', 'auto')" & vbCrLf &
            "            changecss('form', 'overflow', 'auto')" & vbCrLf &
            "            $('#innerPageContainer').height(requiredHeight); //Give the innerpage a little more height so we can see the entire page when scrolling occurs" & vbCrLf &
            "            oWindow.set_height(BrowserHeight - 20);" & vbCrLf &
            "        }" & vbCrLf &
            "        else {" & vbCrLf &
            "            oWindow.set_height(requiredHeight);" & vbCrLf &
            "        }" & vbCrLf &
            vbCrLf &
            "        oWindow.center();" & vbCrLf &
            "    }" & vbCrLf &
            vbCrLf &
            vbCrLf &
            "    function GetRadWindow() {" & vbCrLf &
            "        var oWindow = null;" & vbCrLf &
            "        if (window.radWindow) oWindow = window.radWindow; //Will work in Moz in all cases, including clasic dialog  " & vbCrLf &
            "        else if (window.frameElement.radWindow) oWindow = window.frameElement.radWindow; //IE (and Moz as well)  " & vbCrLf &
            vbCrLf &
            "        return oWindow;" & vbCrLf &
            "    }" & vbCrLf &
            "    function CloseWnd() {" & vbCrLf &
            "        GetRadWindow().close();" & vbCrLf &
            "    }" & vbCrLf &
            "    </script>" & vbCrLf &
            "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 2223, 1524, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Wraps the resize script in the body, outside form1. Its functions are defined while the page
    ''' parses, but ResizeWindow waits for document ready, when innerPageContainer exists. CloseWnd,
    ''' defined here, is what the footer's Close link calls. GetRadWindow looks for the dialog
    ''' object on window first and then on the hosting frame element.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
        Dim __ctrl As Telerik.Web.UI.RadCodeBlock
        __ctrl = New Telerik.Web.UI.RadCodeBlock()
        Me.RadCodeBlock1 = __ctrl
        __ctrl.ID = "RadCodeBlock1"
        Dim __ctrl1 As LiteralControl
        __ctrl1 = Me.__BuildControl__control9()
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 2167, 1603, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 3770, 6, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 3808, 6, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Script manager placed first inside the form. ASP.NET AJAX needs one per page, inside the
    ''' form and ahead of controls that use partial rendering, which here means MainPanel.
    ''' AsyncPostBackTimeout is in seconds, so an asynchronous postback may take up to an hour
    ''' before the client gives up.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
        Dim __ctrl As Telerik.Web.UI.RadScriptManager
        __ctrl = New Telerik.Web.UI.RadScriptManager()
        Me.RadScriptManager1 = __ctrl
        __ctrl.ID = "RadScriptManager1"
        __ctrl.AsyncPostBackTimeout = 3600
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 3814, 119, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Opens outerPageContainer with overflow forced to auto. Its closing div comes from
    ''' __BuildControl__control54, after MainPanel, so this div wraps the whole panel.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(vbCrLf &
            "    " & vbCrLf &
            "<div id=""outerPageContainer"" class=""outerPageContainer"" style=""overflow: auto !important;"">" & vbCrLf &
            "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 3933, 109, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Opens innerPageContainer, paddingContainer and the title div, all inside MainPanel. The
    ''' title div closes in __BuildControl__control14, right after Image2, and the other two close
    ''' in __BuildControl__control52. innerPageContainer is the element ResizeWindow measures, so
    ''' its content decides the dialog height.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(vbCrLf &
            "        <div id=""innerPageContainer"" class=""innerPageContainer"">" & vbCrLf &
            "     <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf &
            "         <div class=""title"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4142, 155, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Heading icon shown before the title text. ApplyStyleSheetSkin runs before the explicit
    ''' property assignments, here and in the other skinned builders, so any theme skin values are
    ''' overwritten by the ones set below. The ~ in ImageUrl is resolved at render time.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlImage2() As Image
        Dim __ctrl As Image
        __ctrl = New Image()
        Me.Image2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image2"
        __ctrl.ImageUrl = "~/images/generatepassword_embedded.png"
        __ctrl.ImageAlign = ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4297, 112, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the title div, then adds the divider line and the intro sentence. The trailing
    ''' whitespace precedes the tab strip.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl("&nbsp;Password Generator Policy Options</div> " & vbCrLf &
            "    <div class=""line"" style=""width: 310px;""></div>  " & vbCrLf &
            "        <br />" & vbCrLf &
            "        Below are the settings applied for the selected Password Generator Policy.<br /><br />" & vbCrLf &
            vbCrLf &
            "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4409, 224, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' First tab. Its position 0 in the tab collection pairs it with the first page view of
    ''' RadMultiPage1, AlphaSpecPage.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As Telerik.Web.UI.RadTab
        Dim __ctrl As Telerik.Web.UI.RadTab
        __ctrl = New Telerik.Web.UI.RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Alphanumerics & Special Characters"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4841, 75, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Second tab, paired by position with WordPhrasePage.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As Telerik.Web.UI.RadTab
        Dim __ctrl As Telerik.Web.UI.RadTab
        __ctrl = New Telerik.Web.UI.RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Word Phrases"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4930, 53, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the tab collection in order. That order must match the page views in RadMultiPage1,
    ''' because a tab selects the view at its own index.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control15(ByVal __ctrl As Telerik.Web.UI.RadTabCollection)
        Dim __ctrl1 As Telerik.Web.UI.RadTab
        __ctrl1 = Me.__BuildControl__control16()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Telerik.Web.UI.RadTab
        __ctrl2 = Me.__BuildControl__control17()
        __ctrl.Add(__ctrl2)
    End Sub

    ''' <summary>
    ''' Tab strip above the multipage. MultiPageID refers to RadMultiPage1 by ID, so changing that
    ''' control's ID breaks the link. Both controls start at index 0, so the first tab and the first
    ''' view show together. CausesValidation False keeps tab changes from running page validators.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStrip1() As Telerik.Web.UI.RadTabStrip
        Dim __ctrl As Telerik.Web.UI.RadTabStrip
        __ctrl = New Telerik.Web.UI.RadTabStrip()
        Me.RadTabStrip1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadTabStrip1"
        __ctrl.Orientation = Telerik.Web.UI.TabStripOrientation.HorizontalTop
        __ctrl.Width = New Unit(582.0R, UnitType.Pixel)
        __ctrl.SelectedIndex = 0
        __ctrl.MultiPageID = "RadMultiPage1"
        __ctrl.Skin = "Metro"
        __ctrl.CausesValidation = False
        Me.__BuildControl__control15(__ctrl.Tabs)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4633, 399, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(vbCrLf &
            "        <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf &
            "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 5032, 116, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(vbCrLf & vbCrLf &
            "        <!-- Beginning of Alphanumerics & Special Characters Tab -->" & vbCrLf &
            "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 5257, 86, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Opens the first view's padded div, which closes in __BuildControl__control35.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(vbCrLf &
            "                                " & vbCrLf &
            "                <div style=""padding: 15px;"">" & vbCrLf &
            "                " & vbCrLf &
            "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 5398, 120, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Master switch for the first tab. AutoPostBack posts back on click, and because it sits
    ''' inside MainPanel that postback goes through the ajax panel. Like every checkbox, text box
    ''' and radio list on both views, it is created disabled, so the settings display read-only
    ''' unless page code enables controls after the tree is built.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlIncludeAlphaSpecial() As CheckBox
        Dim __ctrl As CheckBox
        __ctrl = New CheckBox()
        Me.IncludeAlphaSpecial = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "IncludeAlphaSpecial"
        __ctrl.Text = "Include Alphanumerics & Special Characters"
        __ctrl.AutoPostBack = True
        __ctrl.Enabled = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 5518, 142, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Opens the Quantity fieldset and labels the length pair. The fieldset closes in
    ''' __BuildControl__control23.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(vbCrLf &
            "                    <br /><br />" & vbCrLf &
            vbCrLf &
            "                    <fieldset class=""fieldset1"" style=""width: 480px;"">" & vbCrLf &
            "                    <legend>Quantity</legend>" & vbCrLf &
            "                        <div style=""padding-top: 10px; padding-left: 5px;"">" & vbCrLf &
            "                            Length : ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 5660, 271, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Lower bound of the password length. No format restriction or validator is attached to it
    ''' here, and its value travels as plain Text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlMinLength() As TextBox
        Dim __ctrl As TextBox
        __ctrl = New TextBox()
        Me.MinLength = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MinLength"
        __ctrl.Width = New Unit(50.0R, UnitType.Pixel)
        __ctrl.Enabled = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 5931, 84, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(" Min ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 6015, 5, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Upper bound, rendered right after the literal " Min ", so the row reads: Length : [min] Min
    ''' [max] Max.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlMaxLength() As TextBox
        Dim __ctrl As TextBox
        __ctrl = New TextBox()
        Me.MaxLength = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MaxLength"
        __ctrl.Width = New Unit(50.0R, UnitType.Pixel)
        __ctrl.Enabled = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 6020, 84, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes Quantity and opens the Alphanumerics fieldset with a one-row table. Each of the three
    ''' character-class checkboxes sits in its own cell, with 10-pixel spacer cells from
    ''' __BuildControl__control24 and __BuildControl__control25 between them.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(" Max" & vbCrLf &
            "                        </div>" & vbCrLf &
            "                    </fieldset>" & vbCrLf &
            "              " & vbCrLf &
            "                    <fieldset class=""fieldset2"" style=""width: 480px;"">" & vbCrLf &
            "                    <legend>Alphanumerics</legend>" & vbCrLf &
            "                        <table>" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 6104, 314, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Lower-case option. It has no AutoPostBack, so a change is seen by the server only on the
    ''' next postback.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLowerCaseChars() As CheckBox
        Dim __ctrl As CheckBox
        __ctrl = New CheckBox()
        Me.LowerCaseChars = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LowerCaseChars"
        __ctrl.Text = "Lower-case"
        __ctrl.Enabled = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 6418, 85, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control24() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl("</td>" & vbCrLf &
            "                                <td style=""width: 10px;""></td>" & vbCrLf &
            "                                <td>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 6503, 107, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Upper-case option, built like LowerCaseChars and placed in the middle cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlUpperCaseChars() As CheckBox
        Dim __ctrl As CheckBox
        __ctrl = New CheckBox()
        Me.UpperCaseChars = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "UpperCaseChars"
        __ctrl.Text = "Upper-case"
        __ctrl.Enabled = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 6610, 85, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control25() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl("</td>" & vbCrLf &
            "                                <td style=""width: 10px;""></td>" & vbCrLf &
            "                                <td>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 6695, 107, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Numbers option in the last cell of the row. Its closing cell and table come from
    ''' __BuildControl__control26.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlNumberChars() As CheckBox
        Dim __ctrl As CheckBox
        __ctrl = New CheckBox()
        Me.NumberChars = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "NumberChars"
        __ctrl.Text = "Numbers"
        __ctrl.Enabled = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 6802, 79, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl("</td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                        </table>" & vbCrLf &
            vbCrLf &
            "                         <table>" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 6881, 182, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Ratio option in its own table row. Like the character-class options, it does not post back
    ''' on click.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlIncludeHigherAlphaRatio() As CheckBox
        Dim __ctrl As CheckBox
        __ctrl = New CheckBox()
        Me.IncludeHigherAlphaRatio = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "IncludeHigherAlphaRatio"
        __ctrl.Text = "Include higher ratio of alphanumerics vs special characters"
        __ctrl.Enabled = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 7063, 143, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control27() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl("</td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                        </table>" & vbCrLf &
            "                        <table>" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 7206, 179, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' The label names I, l and 1 as the ambiguous set; the control itself only carries a Checked
    ''' state.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlIncludeAmbiguousChars() As CheckBox
        Dim __ctrl As CheckBox
        __ctrl = New CheckBox()
        Me.IncludeAmbiguousChars = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "IncludeAmbiguousChars"
        __ctrl.Text = "Include ambiguous alphanumerics (I, l, and 1)"
        __ctrl.Enabled = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 7385, 127, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl("</td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                        </table>" & vbCrLf &
            "                         <br />" & vbCrLf &
            "                         Exclude the following characters and numerics<br />" & vbCrLf &
            "                         ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 7512, 212, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Characters to leave out. MaxLength 30 renders a maxlength attribute, which limits typing in
    ''' the browser. The server does not enforce it, so posted text can be longer.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPG_ExcludeChars() As TextBox
        Dim __ctrl As TextBox
        __ctrl = New TextBox()
        Me.PG_ExcludeChars = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PG_ExcludeChars"
        __ctrl.Width = New Unit(250.0R, UnitType.Pixel)
        __ctrl.MaxLength = 30
        __ctrl.Enabled = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 7724, 106, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the Alphanumerics fieldset and opens Special Characters. Its rows hold
    ''' checkbox-then-text-box pairs for special characters and for brackets.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(vbCrLf &
            "                    </fieldset>" & vbCrLf &
            vbCrLf &
            "                    <fieldset class=""fieldset3"" style=""width: 480px;"">" & vbCrLf &
            "                    <legend>Special Characters</legend>" & vbCrLf &
            "                        <table>" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 7830, 269, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlIncludeSpecialChars() As CheckBox
        Dim __ctrl As CheckBox
        __ctrl = New CheckBox()
        Me.IncludeSpecialChars = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "IncludeSpecialChars"
        __ctrl.Text = "Include the following special characters"
        __ctrl.Enabled = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 8099, 120, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control30() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl("</td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 8219, 112, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Special character list, capped at 30 characters in the browser the same way as
    ''' PG_ExcludeChars.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlSpecialChars() As TextBox
        Dim __ctrl As TextBox
        __ctrl = New TextBox()
        Me.SpecialChars = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SpecialChars"
        __ctrl.Width = New Unit(250.0R, UnitType.Pixel)
        __ctrl.MaxLength = 30
        __ctrl.Enabled = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 8331, 103, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl("</td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td><br />")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 8434, 118, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Bracket option, preceded by a line break inside its cell so it sits apart from the special
    ''' character box above.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlIncludeBrackets() As CheckBox
        Dim __ctrl As CheckBox
        __ctrl = New CheckBox()
        Me.IncludeBrackets = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "IncludeBrackets"
        __ctrl.Text = "Include the following brackets"
        __ctrl.Enabled = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 8552, 106, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control32() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl("</td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 8658, 112, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Bracket list, with a browser limit of 15 characters, half that of the other character boxes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlBracketChars() As TextBox
        Dim __ctrl As TextBox
        __ctrl = New TextBox()
        Me.BracketChars = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "BracketChars"
        __ctrl.Width = New Unit(250.0R, UnitType.Pixel)
        __ctrl.MaxLength = 15
        __ctrl.Enabled = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 8770, 103, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the Special Characters fieldset and opens Generate Using a Pattern, which reuses the
    ''' fieldset2 class.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control33() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl("</td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                        </table> " & vbCrLf &
            "                    </fieldset>   " & vbCrLf &
            "                " & vbCrLf &
            "                    <br />" & vbCrLf &
            "                    <fieldset class=""fieldset2"" style=""width: 480px; padding-top: 10px;"">" & vbCrLf &
            "                    <legend>Generate Using a Pattern</legend>" & vbCrLf &
            "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 8873, 337, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Pattern switch. Along with IncludeAlphaSpecial and IncludeWordPhrases, it is one of three
    ''' controls with AutoPostBack on, so toggling it posts back through MainPanel at once.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGeneratePattern() As CheckBox
        Dim __ctrl As CheckBox
        __ctrl = New CheckBox()
        Me.GeneratePattern = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GeneratePattern"
        __ctrl.AutoPostBack = True
        __ctrl.Enabled = False
        __ctrl.Text = "Generate based on a pattern of upper and lowercase letters, and numbers"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 9210, 167, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control34() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl("<br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 9377, 32, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Pattern string, one letter per output position according to the hint text. The sample
    ''' ullllnnnnllllnnnn is 17 characters, within the 30-character browser limit.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPattern() As TextBox
        Dim __ctrl As TextBox
        __ctrl = New TextBox()
        Me.Pattern = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Pattern"
        __ctrl.Width = New Unit(250.0R, UnitType.Pixel)
        __ctrl.MaxLength = 30
        __ctrl.Enabled = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 9409, 98, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the pattern fieldset and the padded div opened in __BuildControl__control20, ending
    ''' the first view's markup.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control35() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl("<br />" & vbCrLf &
            "                        l for Lowercase, u for uppercase, and n for numbers i.e. ullllnnnnllllnnnn" & vbCrLf &
            "                    </fieldset>     " & vbCrLf &
            vbCrLf &
            "                </div>" & vbCrLf &
            vbCrLf &
            "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 9507, 186, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Assembles the first page view. Controls and literal fragments alternate, and each literal
    ''' opens or closes tags its neighbours rely on. Adding a control means inserting it between the
    ''' right fragments in this append sequence; moving one call reorders the HTML and can break the
    ''' fieldset and table nesting.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlAlphaSpecPage() As Telerik.Web.UI.RadPageView
        Dim __ctrl As Telerik.Web.UI.RadPageView
        __ctrl = New Telerik.Web.UI.RadPageView()
        Me.AlphaSpecPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AlphaSpecPage"
        Dim __ctrl1 As LiteralControl
        __ctrl1 = Me.__BuildControl__control20()
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As CheckBox
        __ctrl2 = Me.__BuildControlIncludeAlphaSpecial()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As LiteralControl
        __ctrl3 = Me.__BuildControl__control21()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As TextBox
        __ctrl4 = Me.__BuildControlMinLength()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As LiteralControl
        __ctrl5 = Me.__BuildControl__control22()
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As TextBox
        __ctrl6 = Me.__BuildControlMaxLength()
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As LiteralControl
        __ctrl7 = Me.__BuildControl__control23()
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl8 As CheckBox
        __ctrl8 = Me.__BuildControlLowerCaseChars()
        __parser.AddParsedSubObject(__ctrl8)
        Dim __ctrl9 As LiteralControl
        __ctrl9 = Me.__BuildControl__control24()
        __parser.AddParsedSubObject(__ctrl9)
        Dim __ctrl10 As CheckBox
        __ctrl10 = Me.__BuildControlUpperCaseChars()
        __parser.AddParsedSubObject(__ctrl10)
        Dim __ctrl11 As LiteralControl
        __ctrl11 = Me.__BuildControl__control25()
        __parser.AddParsedSubObject(__ctrl11)
        Dim __ctrl12 As CheckBox
        __ctrl12 = Me.__BuildControlNumberChars()
        __parser.AddParsedSubObject(__ctrl12)
        Dim __ctrl13 As LiteralControl
        __ctrl13 = Me.__BuildControl__control26()
        __parser.AddParsedSubObject(__ctrl13)
        Dim __ctrl14 As CheckBox
        __ctrl14 = Me.__BuildControlIncludeHigherAlphaRatio()
        __parser.AddParsedSubObject(__ctrl14)
        Dim __ctrl15 As LiteralControl
        __ctrl15 = Me.__BuildControl__control27()
        __parser.AddParsedSubObject(__ctrl15)
        Dim __ctrl16 As CheckBox
        __ctrl16 = Me.__BuildControlIncludeAmbiguousChars()
        __parser.AddParsedSubObject(__ctrl16)
        Dim __ctrl17 As LiteralControl
        __ctrl17 = Me.__BuildControl__control28()
        __parser.AddParsedSubObject(__ctrl17)
        Dim __ctrl18 As TextBox
        __ctrl18 = Me.__BuildControlPG_ExcludeChars()
        __parser.AddParsedSubObject(__ctrl18)
        Dim __ctrl19 As LiteralControl
        __ctrl19 = Me.__BuildControl__control29()
        __parser.AddParsedSubObject(__ctrl19)
        Dim __ctrl20 As CheckBox
        __ctrl20 = Me.__BuildControlIncludeSpecialChars()
        __parser.AddParsedSubObject(__ctrl20)
        Dim __ctrl21 As LiteralControl
        __ctrl21 = Me.__BuildControl__control30()
        __parser.AddParsedSubObject(__ctrl21)
        Dim __ctrl22 As TextBox
        __ctrl22 = Me.__BuildControlSpecialChars()
        __parser.AddParsedSubObject(__ctrl22)
        Dim __ctrl23 As LiteralControl
        __ctrl23 = Me.__BuildControl__control31()
        __parser.AddParsedSubObject(__ctrl23)
        Dim __ctrl24 As CheckBox
        __ctrl24 = Me.__BuildControlIncludeBrackets()
        __parser.AddParsedSubObject(__ctrl24)
        Dim __ctrl25 As LiteralControl
        __ctrl25 = Me.__BuildControl__control32()
        __parser.AddParsedSubObject(__ctrl25)
        Dim __ctrl26 As TextBox
        __ctrl26 = Me.__BuildControlBracketChars()
        __parser.AddParsedSubObject(__ctrl26)
        Dim __ctrl27 As LiteralControl
        __ctrl27 = Me.__BuildControl__control33()
        __parser.AddParsedSubObject(__ctrl27)
        Dim __ctrl28 As CheckBox
        __ctrl28 = Me.__BuildControlGeneratePattern()
        __parser.AddParsedSubObject(__ctrl28)
        Dim __ctrl29 As LiteralControl
        __ctrl29 = Me.__BuildControl__control34()
        __parser.AddParsedSubObject(__ctrl29)
        Dim __ctrl30 As TextBox
        __ctrl30 = Me.__BuildControlPattern()
        __parser.AddParsedSubObject(__ctrl30)
        Dim __ctrl31 As LiteralControl
        __ctrl31 = Me.__BuildControl__control35()
        __parser.AddParsedSubObject(__ctrl31)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 5343, 4372, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Markup comments and whitespace between the two views.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control36() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(vbCrLf & vbCrLf &
            "        <!-- End of Alphanumerics & Special Characters Tab -->" & vbCrLf &
            vbCrLf &
            "        <!-- Beginning of Word Phrases Tab -->" & vbCrLf &
            "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 9715, 130, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Opens the second view's padded div, which closes in __BuildControl__control50.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control37() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(vbCrLf &
            "            <div style=""padding: 15px;"">" & vbCrLf &
            "        " & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 9901, 70, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Master switch for the word phrase tab. It posts back on click, like IncludeAlphaSpecial.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlIncludeWordPhrases() As CheckBox
        Dim __ctrl As CheckBox
        __ctrl = New CheckBox()
        Me.IncludeWordPhrases = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "IncludeWordPhrases"
        __ctrl.Text = "Include Word Phrases"
        __ctrl.AutoPostBack = True
        __ctrl.Enabled = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 9971, 119, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Opens the Quantity &amp; Length fieldset with a two-row table. Labels sit in 150-pixel cells
    ''' and the text boxes in the second column.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control38() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(vbCrLf & vbCrLf &
            "                <br /><br />" & vbCrLf &
            "                <fieldset style=""height: 80px; width: 480px;"">" & vbCrLf &
            "                    <legend>Quantity & Length</legend>" & vbCrLf &
            "                        <div style=""padding-top: 5px; padding-left: 5px;"">" & vbCrLf &
            "                            <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td style=""width: 150px; height: 25px;"">Number of Words : </td>" & vbCrLf &
            "                                <td>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10090, 466, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Word count, entered as free text with no restriction attached.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlNumberOfWords() As TextBox
        Dim __ctrl As TextBox
        __ctrl = New TextBox()
        Me.NumberOfWords = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "NumberOfWords"
        __ctrl.Width = New Unit(50.0R, UnitType.Pixel)
        __ctrl.Enabled = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10556, 88, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control39() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl("</td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td style=""width: 150px;"">Maximum Word Length : </td>" & vbCrLf &
            "                                <td>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10644, 199, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Longest allowed word, in the second row of the same table.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlMaxWordLength() As TextBox
        Dim __ctrl As TextBox
        __ctrl = New TextBox()
        Me.MaxWordLength = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MaxWordLength"
        __ctrl.Width = New Unit(50.0R, UnitType.Pixel)
        __ctrl.Enabled = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10843, 88, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes that table and fieldset, then opens the one-cell table and Positioning fieldset that
    ''' hold PrefixAppend.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control40() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl("</td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                            </table>" & vbCrLf &
            "                       " & vbCrLf &
            "                        </div>" & vbCrLf &
            "                </fieldset>" & vbCrLf &
            "            " & vbCrLf &
            "                <br /><br />" & vbCrLf &
            "                <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf &
            "                <tr>" & vbCrLf &
            "                    <td>" & vbCrLf &
            "                        <fieldset style=""height: 95px; width: 480px;"">" & vbCrLf &
            "                            <legend>Positioning </legend>" & vbCrLf &
            "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10931, 478, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item values are single letters. The chosen item's Value (P, A or I) is what SelectedValue
    ''' returns; Text is only the visible label.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control42() As ListItem
        Dim __ctrl As ListItem
        __ctrl = New ListItem()
        __ctrl.Value = "P"
        __ctrl.Text = "Prefix Words to Alphanumerics & Special Characters"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control43() As ListItem
        Dim __ctrl As ListItem
        __ctrl = New ListItem()
        __ctrl.Value = "A"
        __ctrl.Text = "Append Words to Alphanumerics & Special Characters"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control44() As ListItem
        Dim __ctrl As ListItem
        __ctrl = New ListItem()
        __ctrl.Value = "I"
        __ctrl.Text = "Insert Randomly into Alphanumerics & Special Characters"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the three positioning items in display order. None is marked Selected, so SelectedIndex
    ''' is -1 until page code or the user picks one.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control41(ByVal __ctrl As ListItemCollection)
        Dim __ctrl1 As ListItem
        __ctrl1 = Me.__BuildControl__control42()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As ListItem
        __ctrl2 = Me.__BuildControl__control43()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As ListItem
        __ctrl3 = Me.__BuildControl__control44()
        __ctrl.Add(__ctrl3)
    End Sub

    ''' <summary>
    ''' Positioning choice, one option per row. With AutoPostBack False, a change travels only with
    ''' the next postback.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPrefixAppend() As RadioButtonList
        Dim __ctrl As RadioButtonList
        __ctrl = New RadioButtonList()
        Me.PrefixAppend = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PrefixAppend"
        __ctrl.RepeatDirection = RepeatDirection.Vertical
        __ctrl.AutoPostBack = False
        __ctrl.Enabled = False
        Me.__BuildControl__control41(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11409, 560, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the Positioning fieldset and its table, then opens the matching Separation table and
    ''' fieldset.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control45() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(vbCrLf &
            "                        </fieldset>" & vbCrLf &
            "                    </td>" & vbCrLf &
            "                </tr>" & vbCrLf &
            "                </table>  " & vbCrLf &
            "            " & vbCrLf &
            "                <br />" & vbCrLf &
            "                <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf &
            "                <tr>" & vbCrLf &
            "                    <td>" & vbCrLf &
            "                    <fieldset style=""height: 95px; width: 480px;"">" & vbCrLf &
            "                            <legend>Separation </legend>" & vbCrLf &
            "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11969, 418, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Values D, S and N correspond to the item texts: dashes, spaces and no separation.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control47() As ListItem
        Dim __ctrl As ListItem
        __ctrl = New ListItem()
        __ctrl.Value = "D"
        __ctrl.Text = "Separate Words with Dashes"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control48() As ListItem
        Dim __ctrl As ListItem
        __ctrl = New ListItem()
        __ctrl.Value = "S"
        __ctrl.Text = "Separate Words with Spaces"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control49() As ListItem
        Dim __ctrl As ListItem
        __ctrl = New ListItem()
        __ctrl.Value = "N"
        __ctrl.Text = "No Separation"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the separation items in order. As with the positioning list, none starts selected.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control46(ByVal __ctrl As ListItemCollection)
        Dim __ctrl1 As ListItem
        __ctrl1 = Me.__BuildControl__control47()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As ListItem
        __ctrl2 = Me.__BuildControl__control48()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As ListItem
        __ctrl3 = Me.__BuildControl__control49()
        __ctrl.Add(__ctrl3)
    End Sub

    ''' <summary>
    ''' Separation choice, built the same way as PrefixAppend and likewise disabled and non-posting.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlSeparateWords() As RadioButtonList
        Dim __ctrl As RadioButtonList
        __ctrl = New RadioButtonList()
        Me.SeparateWords = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SeparateWords"
        __ctrl.RepeatDirection = RepeatDirection.Vertical
        __ctrl.AutoPostBack = False
        __ctrl.Enabled = False
        Me.__BuildControl__control46(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12387, 535, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes Separation, its table and the second view's padded div.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control50() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(vbCrLf &
            "                    </fieldset>" & vbCrLf &
            "                    </td>               " & vbCrLf &
            "                </tr>" & vbCrLf &
            "                </table>  " & vbCrLf &
            "                                          " & vbCrLf &
            "            </div>                                                        " & vbCrLf &
            "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12922, 260, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Assembles the second page view with the same alternating pattern as AlphaSpecPage. The two
    ''' views are siblings in RadMultiPage1, so only the selected one is shown, but both sets of
    ''' controls are created on every request.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlWordPhrasePage() As Telerik.Web.UI.RadPageView
        Dim __ctrl As Telerik.Web.UI.RadPageView
        __ctrl = New Telerik.Web.UI.RadPageView()
        Me.WordPhrasePage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "WordPhrasePage"
        Dim __ctrl1 As LiteralControl
        __ctrl1 = Me.__BuildControl__control37()
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As CheckBox
        __ctrl2 = Me.__BuildControlIncludeWordPhrases()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As LiteralControl
        __ctrl3 = Me.__BuildControl__control38()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As TextBox
        __ctrl4 = Me.__BuildControlNumberOfWords()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As LiteralControl
        __ctrl5 = Me.__BuildControl__control39()
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As TextBox
        __ctrl6 = Me.__BuildControlMaxWordLength()
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As LiteralControl
        __ctrl7 = Me.__BuildControl__control40()
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl8 As RadioButtonList
        __ctrl8 = Me.__BuildControlPrefixAppend()
        __parser.AddParsedSubObject(__ctrl8)
        Dim __ctrl9 As LiteralControl
        __ctrl9 = Me.__BuildControl__control45()
        __parser.AddParsedSubObject(__ctrl9)
        Dim __ctrl10 As RadioButtonList
        __ctrl10 = Me.__BuildControlSeparateWords()
        __parser.AddParsedSubObject(__ctrl10)
        Dim __ctrl11 As LiteralControl
        __ctrl11 = Me.__BuildControl__control50()
        __parser.AddParsedSubObject(__ctrl11)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 9845, 3359, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control51() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(vbCrLf & vbCrLf &
            "        <!-- End of Word Phrases Tab -->" & vbCrLf &
            "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13204, 54, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Multipage holding the two views in tab order. SelectedIndex 0 shows AlphaSpecPage first, and
    ''' this control's ID must match the tab strip's MultiPageID. The literals around the views
    ''' carry only whitespace and markup comments.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPage1() As Telerik.Web.UI.RadMultiPage
        Dim __ctrl As Telerik.Web.UI.RadMultiPage
        __ctrl = New Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPage1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadMultiPage1"
        __ctrl.SelectedIndex = 0
        __ctrl.Width = New Unit(580.0R, UnitType.Pixel)
        __ctrl.CssClass = "multiPage"
        Dim __ctrl1 As LiteralControl
        __ctrl1 = Me.__BuildControl__control19()
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Telerik.Web.UI.RadPageView
        __ctrl2 = Me.__BuildControlAlphaSpecPage()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As LiteralControl
        __ctrl3 = Me.__BuildControl__control36()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As Telerik.Web.UI.RadPageView
        __ctrl4 = Me.__BuildControlWordPhrasePage()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As LiteralControl
        __ctrl5 = Me.__BuildControl__control51()
        __parser.AddParsedSubObject(__ctrl5)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 5148, 8133, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes paddingContainer and innerPageContainer, then opens the footer div. The footer
    ''' therefore falls outside the element ResizeWindow measures, which is why that script adds
    ''' fixed height for it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control52() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(" " & vbCrLf &
            "        </div>" & vbCrLf &
            "                </div>" & vbCrLf &
            "        " & vbCrLf &
            "    <div id=""popupFooter"" class=""popupFooter"">" & vbCrLf &
            "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13281, 109, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Close link in the footer. OnClientClick runs CloseWnd and then returns false, which cancels
    ''' the link's own postback, so a normal close does not reach the server. The margin is added
    ''' through IAttributeAccessor as a raw style attribute.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlButton2() As LinkButton
        Dim __ctrl As LinkButton
        __ctrl = New LinkButton()
        Me.Button2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Button2"
        __ctrl.CssClass = "stLink2"
        __ctrl.Text = "Close"
        __ctrl.OnClientClick = "CloseWnd();return false;"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "margin-right: 36px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13390, 147, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the footer div.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control53() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(vbCrLf & "    </div> " & vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13537, 29, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Ajax panel holding the whole visible page. Postbacks from controls inside it, such as the
    ''' three AutoPostBack checkboxes, become partial updates that refresh the panel's content,
    ''' which relies on RadScriptManager1 appearing earlier in the form. Full width and height let
    ''' it fill outerPageContainer.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
        Dim __ctrl As Telerik.Web.UI.RadAjaxPanel
        __ctrl = New Telerik.Web.UI.RadAjaxPanel()
        Me.MainPanel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MainPanel"
        __ctrl.Width = New Unit(100.0R, UnitType.Percentage)
        __ctrl.Height = New Unit(100.0R, UnitType.Percentage)
        __ctrl.CssClass = "mainPanel"
        Dim __ctrl1 As LiteralControl
        __ctrl1 = Me.__BuildControl__control13()
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Image
        __ctrl2 = Me.__BuildControlImage2()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As LiteralControl
        __ctrl3 = Me.__BuildControl__control14()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As Telerik.Web.UI.RadTabStrip
        __ctrl4 = Me.__BuildControlRadTabStrip1()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As LiteralControl
        __ctrl5 = Me.__BuildControl__control18()
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As Telerik.Web.UI.RadMultiPage
        __ctrl6 = Me.__BuildControlRadMultiPage1()
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As LiteralControl
        __ctrl7 = Me.__BuildControl__control52()
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl8 As LinkButton
        __ctrl8 = Me.__BuildControlButton2()
        __parser.AddParsedSubObject(__ctrl8)
        Dim __ctrl9 As LiteralControl
        __ctrl9 = Me.__BuildControl__control53()
        __parser.AddParsedSubObject(__ctrl9)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4042, 9547, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes outerPageContainer after MainPanel.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control54() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13589, 22, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Server form holding the script manager and then the panel. Controls that post back, such as
    ''' the checkboxes and the link button, must render inside a server form, so they all live below
    ''' this node.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim __ctrl As HtmlForm
        __ctrl = New HtmlForm()
        Me.form1 = __ctrl
        __ctrl.ID = "form1"
        Dim __ctrl1 As LiteralControl
        __ctrl1 = Me.__BuildControl__control11()
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Telerik.Web.UI.RadScriptManager
        __ctrl2 = Me.__BuildControlRadScriptManager1()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As LiteralControl
        __ctrl3 = Me.__BuildControl__control12()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As Telerik.Web.UI.RadAjaxPanel
        __ctrl4 = Me.__BuildControlMainPanel()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As LiteralControl
        __ctrl5 = Me.__BuildControl__control54()
        __parser.AddParsedSubObject(__ctrl5)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 3776, 9842, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes body and html, balancing the opening tags from __BuildControl__control8 and
    ''' __BuildControl__control3.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control55() As LiteralControl
        Dim __ctrl As LiteralControl
        __ctrl = New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13618, 18, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the page's top-level children in document order: doctype, html open, head, body open,
    ''' script block, whitespace, form and closing tags. View state encryption and culture are set
    ''' before any control is created, so controls built afterwards see the request culture.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As help_passwordgenerator_aspx)
        ' Requests encryption of this page's view state whether or not any control asks for it.
        __ctrl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        Me.InitializeCulture()
        Dim __ctrl1 As LiteralControl
        __ctrl1 = Me.__BuildControl__control2()
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As LiteralControl
        __ctrl2 = Me.__BuildControl__control3()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As HtmlHead
        __ctrl3 = Me.__BuildControlHead1()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As LiteralControl
        __ctrl4 = Me.__BuildControl__control8()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As Telerik.Web.UI.RadCodeBlock
        __ctrl5 = Me.__BuildControlRadCodeBlock1()
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As LiteralControl
        __ctrl6 = Me.__BuildControl__control10()
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As HtmlForm
        __ctrl7 = Me.__BuildControlform1()
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl8 As LiteralControl
        __ctrl8 = Me.__BuildControl__control55()
        __parser.AddParsedSubObject(__ctrl8)
    End Sub

    ''' <summary>
    ''' Called by the page framework during request processing. The base runs first, then the tree
    ''' is built, then the shared dependency list is registered and request validation is switched
    ''' on.
    ''' </summary>
    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(help_passwordgenerator_aspx.__fileDependencies)
        ' Marks Form, QueryString and Cookies for validation. A value that looks like markup, such
        ' as <b typed into PG_ExcludeChars, then raises an error when the collection is first
        ' read, which on a postback includes loading text box values.
        Me.Request.ValidateInput()
    End Sub

    ''' <summary>
    ''' Fixed value the framework uses as this page type's identity when matching posted view state
    ''' to the page. Changing it makes view state from pages rendered earlier fail to load.
    ''' </summary>
    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return -388272523
    End Function

    ''' <summary>
    ''' Delegates to the base Page pipeline unchanged. FrameworkInitialize above is called from
    ''' within that pipeline.
    ''' </summary>
    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
