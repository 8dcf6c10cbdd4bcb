' Builds the download-error page's control tree and ties it to the code-behind class it inherits.
' The constructor records the page's virtual path, prepares the shared file-dependency list once
' per type, and raises the script timeout. FrameworkInitialize then calls __BuildControlTree,
' which adds the doctype, html, head, body, form and closing markup to the page in render order.
' Each builder creates one control, sets its properties and attributes, and attaches its children
' through IParserAccessor. Each builder also reports its control to an optional Page Inspector
' trace hook, which is resolved once by reflection and skipped when absent.
Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class error_downloaderror_aspx
        Inherits Global.error_downloaderror

        ''' <summary>
        ''' Set once the first constructor finishes the shared setup, so later instances reuse
        ''' __fileDependencies instead of rebuilding it.
        ''' </summary>
        Private Shared __initialized As Boolean

        ''' <summary>
        ''' Holds the wrapped dependency list shared by every instance; FrameworkInitialize
        ''' registers it with each page object.
        ''' </summary>
        Private Shared __fileDependencies As Object

        ''' <summary>
        ''' Resolved once when the type is first used. It stays Nothing when the tracing helper type
        ''' cannot be loaded, and then every __PageInspector_SetTraceData call does nothing.
        ''' </summary>
        Private Shared __PageInspector_SetTraceDataMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("SetTraceData")

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            ' Gives the page its app-relative path, the same value listed as the first file
            ' dependency below.
            Me.AppRelativeVirtualPath = "~/error/downloaderror.aspx"
            ' Only the first instance builds the dependency list, and the flag is set only after
            ' the shared field has been assigned.
            If Not __initialized Then
                ' An upper bound of 1 gives two slots: one for the markup file and one for its
                ' code-behind file.
                Dim dependencies As String() = New String(1) {}
                dependencies(0) = "~/error/downloaderror.aspx"
                dependencies(1) = "~/error/downloaderror.aspx.vb"
                ' The list is converted once into the form that AddWrappedFileDependencies
                ' expects, so FrameworkInitialize can hand the same object to every request.
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' Runs for every instance, not only the first. ScriptTimeout is in seconds, so
            ' 30000000 allows roughly 347 days (30000000 / 86400 ≈ 347.2).
            Me.Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Returning False stops the page from wiring handlers by method name, so Page_Load and
        ''' RestartButton_Click in the base class run only through their Handles clauses.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As System.Web.UI.LiteralControl
            ' Each literal builder emits fixed markup, and where its parent adds it decides where
            ' that text appears in the output.
            Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf)
            ' The array holds the control, Nothing and three fixed values that are passed
            ' unchanged to the trace helper; when no helper is loaded, the call does nothing.
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113, 23, True})
            Return ctrl
        End Function

        Private Shared Function __PageInspector_LoadHelper(ByVal helperName As String) As System.Reflection.MethodInfo
            ' Passing False for throwOnError makes GetType return Nothing instead of throwing when
            ' the tracing assembly is unavailable, and the second False keeps the name match
            ' case-sensitive.
            Dim helperType As System.Type = System.Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Tracing, Version=14.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
            If helperType IsNot Nothing Then
                ' GetMethod returns Nothing if the type has no public method of that name, which
                ' the caller treats the same as a missing type.
                Return helperType.GetMethod(helperName)
            Else
                Return Nothing
            End If
        End Function

        Private Sub __PageInspector_SetTraceData(ByVal parameters As Object())
            If __PageInspector_SetTraceDataMethod IsNot Nothing Then
                ' The target is Nothing because the helper method is invoked without an instance,
                ' as a shared method.
                __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As System.Web.UI.LiteralControl
            Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 224, 49, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As System.Web.UI.HtmlControls.HtmlLink
            Dim ctrl As System.Web.UI.HtmlControls.HtmlLink = New System.Web.UI.HtmlControls.HtmlLink()
            ' The leading ~ is resolved against the application root when the link renders, so the
            ' stylesheet loads the same way at any page depth.
            ctrl.Href = "~/App_Themes/stylesheet-7721.css"
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 307, 81, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As System.Web.UI.HtmlControls.HtmlTitle
            ' The title element is created empty, and nothing in this class gives it text.
            Dim ctrl As System.Web.UI.HtmlControls.HtmlTitle = New System.Web.UI.HtmlControls.HtmlTitle()
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 394, 15, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As System.Web.UI.WebControls.Literal
            Dim ctrl As System.Web.UI.WebControls.Literal = New System.Web.UI.WebControls.Literal()
            ' Storing the control in the litHead field is what lets the base class's Page_Load
            ' write the CSS styling into it.
            Me.litHead = ctrl
            ctrl.ID = "litHead"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 411, 43, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As System.Web.UI.HtmlControls.HtmlHead
            ' Children are added as link, then title, then litHead, so the injected styling
            ' follows the stylesheet link in the head and can override its rules of equal
            ' specificity.
            Dim ctrl As System.Web.UI.HtmlControls.HtmlHead = New System.Web.UI.HtmlControls.HtmlHead("head")
            Me.Head1 = ctrl
            ctrl.ID = "Head1"
            Dim link As System.Web.UI.HtmlControls.HtmlLink = Me.__BuildControl__control4()
            Dim title As System.Web.UI.HtmlControls.HtmlTitle
            Dim literal As System.Web.UI.WebControls.Literal
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(link)
            title = Me.__BuildControl__control5()
            parser.AddParsedSubObject(title)
            literal = Me.__BuildControllitHead()
            parser.AddParsedSubObject(literal)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 273, 190, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As System.Web.UI.LiteralControl
            Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 463, 14, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As System.Web.UI.LiteralControl
            Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 509, 6, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim ctrl As Telerik.Web.UI.RadScriptManager = New Telerik.Web.UI.RadScriptManager()
            Me.RadScriptManager1 = ctrl
            ctrl.ID = "RadScriptManager1"
            ' AsyncPostBackTimeout is in seconds, so 3600 lets a partial postback run for up to
            ' one hour before the client gives up.
            ctrl.AsyncPostBackTimeout = 3600
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 515, 119, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As System.Web.UI.LiteralControl
            Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 634, 68, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As System.Web.UI.LiteralControl
            Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "    <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "        <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "         <div class=""title"">")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 826, 181, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As System.Web.UI.WebControls.Image
            Dim ctrl As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
            Me.Image2 = ctrl
            ' Applies the theme's stylesheet skin before the other properties are set, so the
            ' values assigned below take precedence over the skin.
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image2"
            ctrl.ImageUrl = "~/images/black-error-16.png"
            ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 1007, 101, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As System.Web.UI.LiteralControl
            ' This text closes the title div opened at the end of the container literal, then
            ' introduces the download link that is added next.
            Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("&nbsp;HTTP Download Error</div> " & vbCrLf & "    <div class=""line"" style=""width: 200px;""></div>  " & vbCrLf & "        <br />" & vbCrLf & vbCrLf & "        It appears there is an issue in downloading the file ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 1108, 167, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As System.Web.UI.LiteralControl
            Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("http://www.examplevendor.example/downloads/passwordstate_upgrade.zip")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 1447, 66, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControldownloadlink() As System.Web.UI.HtmlControls.HtmlAnchor
            Dim ctrl As System.Web.UI.HtmlControls.HtmlAnchor = New System.Web.UI.HtmlControls.HtmlAnchor()
            ' The anchor's visible text is not set through a property; it comes from the literal
            ' added below as the anchor's only child.
            Me.downloadlink = ctrl
            ctrl.ID = "downloadlink"
            ctrl.HRef = "https://www.examplevendor.example/downloads/passwordstate_upgrade.zip"
            ctrl.Title = ""
            ' Target _blank opens the download in a new browser window or tab, leaving this page
            ' in place with its restart link.
            ctrl.Target = "_blank"
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-decoration: underline;")
            Dim linkText As System.Web.UI.LiteralControl = Me.__BuildControl__control11()
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(linkText)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 1275, 242, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control12() As System.Web.UI.LiteralControl
            Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(" from Example Vendor's web site." & vbCrLf & "        <br /><br />" & vbCrLf & "        This could be caused by numerous things, including internal or external network issues, internal proxy server issues, or timeouts while downloading the file. The log file /upgrades/UpgradeLog.txt may be able to provide some more detail." & vbCrLf & "        <br /><br />" & vbCrLf & "        To progress with the upgrade, you can manually download the file above and place it in the <strong>/upgrades</strong> folder of your Passwordstate install, then click on the <strong>Restart Upgrade</strong> button below." & vbCrLf & "        <br /><br /><br />" & vbCrLf & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 1517, 590, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRestartButton() As System.Web.UI.WebControls.LinkButton
            Dim ctrl As System.Web.UI.WebControls.LinkButton = New System.Web.UI.WebControls.LinkButton()
            ' Assigning the RestartButton field connects this control to the base class's Handles
            ' RestartButton.Click, which redirects to the upgrades start page.
            Me.RestartButton = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RestartButton"
            ctrl.CssClass = "stLink2"
            ctrl.Text = "Restart Upgrade"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 2107, 109, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As System.Web.UI.LiteralControl
            Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "       " & vbCrLf & "        </div>" & vbCrLf & "        </div>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 2216, 47, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim ctrl As Telerik.Web.UI.RadAjaxPanel = New Telerik.Web.UI.RadAjaxPanel()
            ' The panel holds the whole visible message, added in this order: heading, error icon,
            ' text, download link, instructions, restart button and closing divs.
            Me.MainPanel = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "MainPanel"
            Dim headerText As System.Web.UI.LiteralControl
            Dim errorImage As System.Web.UI.WebControls.Image
            Dim introText As System.Web.UI.LiteralControl
            Dim link As System.Web.UI.HtmlControls.HtmlAnchor
            Dim bodyText As System.Web.UI.LiteralControl
            Dim restart As System.Web.UI.WebControls.LinkButton
            Dim closingText As System.Web.UI.LiteralControl
            Dim parser As System.Web.UI.IParserAccessor
            ' A width and height of 100 percent make the panel fill its container, and the style
            ' attribute below lets overflowing content scroll.
            ctrl.Width = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
            ctrl.Height = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
            ctrl.CssClass = "mainPanel"
            CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "overflow: auto;")
            ' The header literal opens the inner container divs that __BuildControl__control13
            ' later closes, so the two must stay in this order around the panel content.
            headerText = Me.__BuildControl__control9()
            parser = ctrl
            parser.AddParsedSubObject(headerText)
            errorImage = Me.__BuildControlImage2()
            parser.AddParsedSubObject(errorImage)
            introText = Me.__BuildControl__control10()
            parser.AddParsedSubObject(introText)
            link = Me.__BuildControldownloadlink()
            parser.AddParsedSubObject(link)
            bodyText = Me.__BuildControl__control12()
            parser.AddParsedSubObject(bodyText)
            restart = Me.__BuildControlRestartButton()
            parser.AddParsedSubObject(restart)
            closingText = Me.__BuildControl__control13()
            parser.AddParsedSubObject(closingText)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 702, 1584, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As System.Web.UI.LiteralControl
            Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "    </div>" & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 2286, 14, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
            ' The script manager is placed ahead of the ajax panel, following the ASP.NET AJAX
            ' rule that a script manager must come before the controls that depend on it.
            Dim ctrl As System.Web.UI.HtmlControls.HtmlForm = New System.Web.UI.HtmlControls.HtmlForm()
            Me.form1 = ctrl
            ctrl.ID = "form1"
            Dim leadingText As System.Web.UI.LiteralControl = Me.__BuildControl__control7()
            Dim scriptManager As Telerik.Web.UI.RadScriptManager
            Dim containerText As System.Web.UI.LiteralControl
            Dim panel As Telerik.Web.UI.RadAjaxPanel
            Dim trailingText As System.Web.UI.LiteralControl
            Dim parser As System.Web.UI.IParserAccessor = ctrl
            parser.AddParsedSubObject(leadingText)
            scriptManager = Me.__BuildControlRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            containerText = Me.__BuildControl__control8()
            parser.AddParsedSubObject(containerText)
            ' The panel sits between __BuildControl__control8, which opens outerPageContainer, and
            ' __BuildControl__control14, which closes it.
            panel = Me.__BuildControlMainPanel()
            parser.AddParsedSubObject(panel)
            trailingText = Me.__BuildControl__control14()
            parser.AddParsedSubObject(trailingText)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 477, 1830, False})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As System.Web.UI.LiteralControl
            Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 2307, 20, True})
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As error_downloaderror_aspx)
            ' Always forces the page's view state to be encrypted, whether or not any control
            ' requests it.
            __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            ' Culture is set before any control is built, so anything culture-sensitive created
            ' below already uses it.
            Me.InitializeCulture()
            ' The top-level output order is doctype, opening html, head, opening body, form, then
            ' the closing body and html tags.
            Dim doctype As System.Web.UI.LiteralControl = Me.__BuildControl__control2()
            Dim htmlStart As System.Web.UI.LiteralControl
            Dim head As System.Web.UI.HtmlControls.HtmlHead
            Dim bodyStart As System.Web.UI.LiteralControl
            Dim form As System.Web.UI.HtmlControls.HtmlForm
            Dim htmlEnd As System.Web.UI.LiteralControl
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(doctype)
            htmlStart = Me.__BuildControl__control3()
            parser.AddParsedSubObject(htmlStart)
            head = Me.__BuildControlHead1()
            parser.AddParsedSubObject(head)
            bodyStart = Me.__BuildControl__control6()
            parser.AddParsedSubObject(bodyStart)
            form = Me.__BuildControlform1()
            parser.AddParsedSubObject(form)
            htmlEnd = Me.__BuildControl__control15()
            parser.AddParsedSubObject(htmlEnd)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' The base call runs first; then the tree is built, the dependencies are registered
            ' and input validation is requested, in that order.
            MyBase.FrameworkInitialize()
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
            ' Turns on request validation for the form, query string and cookie collections, which
            ' is checked when those collections are read.
            Me.Request.ValidateInput()
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' Returns the same constant for every instance, so all pages of this type report one
            ' type hash.
            Return 1161321932
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            ' Adds nothing, and the request is handled entirely by the base page pipeline.
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
