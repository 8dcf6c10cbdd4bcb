' Builds the control tree of an error page shown when a query to Active Directory for user
' information fails, and runs it through the base class error_aderror. FrameworkInitialize drives
' construction: BuildControlTree adds the html, head, body/form and closing pieces to the page,
' and each Build function creates one control, stores it in its matching field and nests its
' children through IParserAccessor. The static markup is split across LiteralControl instances
' whose tags open in one and close in another, so their order must be kept. The only per-request
' content is the NetBIOS name, FQDN and LDAP query string, read from the query string at render
' time and HTML-encoded.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope>
    Public Class error_aderror_aspx
        Inherits Global.error_aderror

        ''' <summary>
        ''' Shared across all instances, so the dependency list below is built once per application
        ''' domain rather than once per request.
        ''' </summary>
        Private Shared initialized As Boolean
        ''' <summary>
        ''' Holds the wrapped paths of the markup file and its code file, which every instance
        ''' passes to AddWrappedFileDependencies in FrameworkInitialize.
        ''' </summary>
        Private Shared fileDependencies As Object

        <DebuggerNonUserCode>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/error/aderror.aspx"
            ' Only the first construction wraps the dependency list; later instances reuse the
            ' shared value.
            If Not initialized Then
                Dim dependencies(1) As String
                dependencies(0) = "~/error/aderror.aspx"
                dependencies(1) = "~/error/aderror.aspx.vb"
                fileDependencies = GetWrappedFileDependencies(dependencies)
                initialized = True
            End If
            Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Returning False means handlers such as Page_Load are not wired up by name, so the base
        ''' class must attach its handlers explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode>
        Private Function BuildHtmlOpening() As LiteralControl
            Return New LiteralControl(vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
        End Function

        <DebuggerNonUserCode>
        Private Function BuildStyleSheetLink() As HtmlLink
            Dim link As New HtmlLink()
            ' The app-relative "~/" path is resolved to a client URL when the link renders.
            link.Href = "~/App_Themes/stylesheet-7721.css"
            DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            DirectCast(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <DebuggerNonUserCode>
        Private Function BuildTitle() As HtmlTitle
            ' Left empty here; any title text has to be supplied at run time.
            Return New HtmlTitle()
        End Function

        <DebuggerNonUserCode>
        Private Function BuildLitHead() As System.Web.UI.WebControls.Literal
            Dim literal As New System.Web.UI.WebControls.Literal()
            ' Assigning the field gives the base class a handle to this literal, which renders
            ' inside the head after the title.
            litHead = literal
            literal.ID = "litHead"
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function BuildPageLoadScript() As LiteralControl
            ' The client-side pageLoad function runs after each full load and each partial
            ' postback. It expects the top window to expose shell_frame with HideLoadingPanel, so
            ' the page assumes it is shown inside that frame.
            Return New LiteralControl(vbCrLf &
                "<script type=""text/javascript"">" & vbCrLf &
                "    function pageLoad() {" & vbCrLf &
                "        //Hide the loading panel" & vbCrLf &
                "        window.top.shell_frame.HideLoadingPanel();" & vbCrLf &
                "    } " & vbCrLf &
                "</script>" & vbCrLf)
        End Function

        <DebuggerNonUserCode>
        Private Function BuildHead1() As HtmlHead
            ' Children are added in this order (style sheet link, title, litHead, script), which
            ' is also the order they render in.
            Dim head As New HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim parser As IParserAccessor = head
            parser.AddParsedSubObject(BuildStyleSheetLink())
            parser.AddParsedSubObject(BuildTitle())
            parser.AddParsedSubObject(BuildLitHead())
            parser.AddParsedSubObject(BuildPageLoadScript())
            Return head
        End Function

        <DebuggerNonUserCode>
        Private Function BuildBodyOpening() As LiteralControl
            Return New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
        End Function

        <DebuggerNonUserCode>
        Private Function BuildFormOpening() As LiteralControl
            Return New LiteralControl(vbCrLf & "    ")
        End Function

        <DebuggerNonUserCode>
        Private Function BuildRadScriptManager1() As RadScriptManager
            Dim manager As New RadScriptManager()
            RadScriptManager1 = manager
            manager.ID = "RadScriptManager1"
            ' The timeout is in seconds, so asynchronous postbacks may run for up to an hour.
            manager.AsyncPostBackTimeout = 3600
            Return manager
        End Function

        <DebuggerNonUserCode>
        Private Function BuildOuterContainerOpening() As LiteralControl
            ' Opens the outerPageContainer div, which stays open across MainPanel and is closed by
            ' BuildOuterContainerClosing.
            Return New LiteralControl(vbCrLf &
                "   " & vbCrLf &
                "   <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf &
                "        ")
        End Function

        <DebuggerNonUserCode>
        Private Function BuildInnerContainerOpening() As LiteralControl
            ' Opens innerPageContainer, paddingContainer and a title div. Image2 renders inside
            ' the title div, BuildErrorIntroduction closes the title div, and
            ' BuildTroubleshootingSteps closes the two container divs.
            Return New LiteralControl(vbCrLf &
                "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf &
                "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf &
                "         <div class=""title"">")
        End Function

        <DebuggerNonUserCode>
        Private Function BuildImage2() As System.Web.UI.WebControls.Image
            Dim errorImage As New System.Web.UI.WebControls.Image()
            Image2 = errorImage
            ' The theme skin is applied before the properties below are set, so the explicit ID,
            ' URL and alignment override any skin values.
            errorImage.ApplyStyleSheetSkin(Me)
            errorImage.ID = "Image2"
            errorImage.ImageUrl = "~/images/black-error-16.png"
            errorImage.ImageAlign = ImageAlign.Baseline
            Return errorImage
        End Function

        <DebuggerNonUserCode>
        Private Function BuildErrorIntroduction() As LiteralControl
            ' Ends with an open table row and cell. The code block's output lands inside that
            ' cell, and BuildTroubleshootingSteps closes it.
            Return New LiteralControl("&nbsp;Active Directory Query Error</div> " & vbCrLf &
                "    <div class=""line"" style=""width: 250px;""></div>  " & vbCrLf &
                "        <table border=""0"" cellpadding=""0"" cellspacing=""0"">" & vbCrLf &
                "      <tr>" & vbCrLf &
                "        <td>It appears an error has occured trying to query Active Directory for user information.</td>" & vbCrLf &
                "      </tr>" & vbCrLf &
                "      <tr>" & vbCrLf &
                "        <td>&nbsp;</td>" & vbCrLf &
                "      </tr>" & vbCrLf &
                "      <tr>" & vbCrLf &
                "        <td>Please check the 'Active Directory Domain Name' value specified below is correct. If not, please update in the 'Active Directory Domains'screen.</td>" & vbCrLf &
                "      </tr>" & vbCrLf &
                "      <tr>" & vbCrLf &
                "        <td>&nbsp;</td>" & vbCrLf &
                "      </tr>" & vbCrLf &
                "      <tr>" & vbCrLf &
                "        <td class=""title""><strong>Active Directory Information </strong></td>" & vbCrLf &
                "      </tr>" & vbCrLf &
                "      <tr>" & vbCrLf &
                "        <td>" & vbCrLf &
                "            ")
        End Function

        <DebuggerNonUserCode>
        Private Function BuildRadCodeBlock1() As RadCodeBlock
            Dim codeBlock As New RadCodeBlock()
            RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            ' Rendering is delegated to RenderRadCodeBlock1, so the query string is read when the
            ' page renders, not when the tree is built.
            codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf RenderRadCodeBlock1))
            Return codeBlock
        End Function

        ''' <summary>
        ''' Writes three label/value pairs for NetBIOSName, FQDN and LDAPQueryString. Each value is
        ''' HTML-encoded, so markup in the URL shows as text. A missing parameter writes nothing
        ''' after its label.
        ''' </summary>
        Private Sub RenderRadCodeBlock1(writer As HtmlTextWriter, parameterContainer As Control)
            writer.Write(vbCrLf & "            <strong>NetBIOS Name: </strong>")
            ' Because Request.ValidateInput was called during initialization, this first read of
            ' QueryString is where a value flagged by request validation raises an exception.
            writer.Write(HttpUtility.HtmlEncode(Request.QueryString("NetBIOSName")))
            writer.Write(vbCrLf & "            <br />" & vbCrLf & "            <strong>FQDN: </strong>")
            writer.Write(HttpUtility.HtmlEncode(Request.QueryString("FQDN")))
            writer.Write(vbCrLf & "            <br />" & vbCrLf & "            <strong>LDAP Query String: </strong>")
            writer.Write(HttpUtility.HtmlEncode(Request.QueryString("LDAPQueryString")))
            writer.Write(vbCrLf & "            ")
        End Sub

        <DebuggerNonUserCode>
        Private Function BuildTroubleshootingSteps() As LiteralControl
            ' Closes the table cell left open before the code block, then lists three
            ' troubleshooting steps. It ends by closing the table and the innerPageContainer and
            ' paddingContainer divs.
            Return New LiteralControl(vbCrLf &
                "        </td>" & vbCrLf &
                "      </tr>" & vbCrLf &
                "      <tr>" & vbCrLf &
                "        <td>&nbsp;</td>" & vbCrLf &
                "      </tr>" & vbCrLf &
                "      <tr>" & vbCrLf &
                "        <td class=""title""><strong>Troubleshooting Step 1</strong></td>" & vbCrLf &
                "      </tr>" & vbCrLf &
                "      <tr>" & vbCrLf &
                "        <td>" & vbCrLf &
                "            Please ensure the account and password are correct for the Privileged Account you have associated with this domain, and that the account is not locked out - navigate to the screen Administration -> Privileged Account Credentials." & vbCrLf &
                "            <br /><br />" & vbCrLf &
                "        </td>" & vbCrLf &
                "      </tr>" & vbCrLf &
                "      <tr>" & vbCrLf &
                "        <td class=""title""><strong>Troubleshooting Step 2</strong></td>" & vbCrLf &
                "      </tr>" & vbCrLf &
                "      <tr>" & vbCrLf &
                "        <td>" & vbCrLf &
                "            If you are unsure what the settings are meant to be for Active Directory, please use this guide:" & vbCrLf &
                "            <br /><br />" & vbCrLf &
                "            <ul>" & vbCrLf &
                "                <li>Open a command prompt on your computer and type <strong>set userdomain</strong> - the value returned from this should be the NetBIOS Name.</li>" & vbCrLf &
                "                <li style=""padding-top: 5px;"">Whilst the command prompt is still open, type <strong>set userdnsdomain</strong> - the values returned here should make up the values in the LDAP Query String i.e. if the returned values are contoso.example, then your LDAP Query String should read dc=contoso,dc=example</li>" & vbCrLf &
                "            </ul>" & vbCrLf &
                "        </td>" & vbCrLf &
                "      </tr>" & vbCrLf &
                "      <tr>" & vbCrLf &
                "        <td class=""title""><strong>Troubleshooting Step 3</strong></td>" & vbCrLf &
                "      </tr>" & vbCrLf &
                "      <tr>" & vbCrLf &
                "        <td>" & vbCrLf &
                "            On the screen Administration -> Active Directory Domains, ensure you have at least one Domain which is set to be the <strong>Default Domain</strong>." & vbCrLf &
                "            <br /><br />" & vbCrLf &
                "        </td>" & vbCrLf &
                "      </tr>" & vbCrLf &
                "    </table>" & vbCrLf &
                "        " & vbCrLf &
                "        </div>" & vbCrLf &
                "            </div>" & vbCrLf &
                "        ")
        End Function

        <DebuggerNonUserCode>
        Private Function BuildMainPanel() As RadAjaxPanel
            Dim panel As New RadAjaxPanel()
            MainPanel = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "MainPanel"
            ' Width and height are 100 percent of the containing element, which here is the
            ' outerPageContainer div.
            panel.Width = New Unit(100.0, UnitType.Percentage)
            panel.Height = New Unit(100.0, UnitType.Percentage)
            panel.CssClass = "mainPanel"
            ' Written as a raw attribute through IAttributeAccessor, so the style string reaches
            ' the output as given.
            DirectCast(panel, IAttributeAccessor).SetAttribute("style", "overflow: auto;")
            Dim parser As IParserAccessor = panel
            ' These five children fill the panel in order. Their literals together form balanced
            ' markup, so reordering or removing one leaves tags unclosed.
            parser.AddParsedSubObject(BuildInnerContainerOpening())
            parser.AddParsedSubObject(BuildImage2())
            parser.AddParsedSubObject(BuildErrorIntroduction())
            parser.AddParsedSubObject(BuildRadCodeBlock1())
            parser.AddParsedSubObject(BuildTroubleshootingSteps())
            Return panel
        End Function

        <DebuggerNonUserCode>
        Private Function BuildOuterContainerClosing() As LiteralControl
            ' Closes the outerPageContainer div opened in BuildOuterContainerOpening.
            Return New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "    ")
        End Function

        <DebuggerNonUserCode>
        Private Function BuildForm1() As HtmlForm
            Dim form As New HtmlForm()
            form1 = form
            form.ID = "form1"
            Dim parser As IParserAccessor = form
            parser.AddParsedSubObject(BuildFormOpening())
            ' The script manager is added ahead of MainPanel, so it is in place before the AJAX
            ' panel and the client pageLoad script rely on it.
            parser.AddParsedSubObject(BuildRadScriptManager1())
            parser.AddParsedSubObject(BuildOuterContainerOpening())
            parser.AddParsedSubObject(BuildMainPanel())
            parser.AddParsedSubObject(BuildOuterContainerClosing())
            Return form
        End Function

        <DebuggerNonUserCode>
        Private Function BuildHtmlClosing() As LiteralControl
            Return New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf)
        End Function

        <DebuggerNonUserCode>
        Private Sub BuildControlTree(page As error_aderror_aspx)
            ' View state for this page is always encrypted, whether or not any control requests
            ' it.
            page.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            ' Culture is set before any control is created, so controls built below see the
            ' request's culture.
            InitializeCulture()
            Dim parser As IParserAccessor = page
            ' These pieces render in this order. The html opening has no closing tag until
            ' BuildHtmlClosing, so it must stay last.
            parser.AddParsedSubObject(BuildHtmlOpening())
            parser.AddParsedSubObject(BuildHead1())
            parser.AddParsedSubObject(BuildBodyOpening())
            parser.AddParsedSubObject(BuildForm1())
            parser.AddParsedSubObject(BuildHtmlClosing())
        End Sub

        <DebuggerNonUserCode>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' The tree is built right after base initialization, before the page lifecycle events
            ' run.
            BuildControlTree(Me)
            ' Ties this page to the markup and code files, so a change to either one invalidates
            ' it.
            AddWrappedFileDependencies(fileDependencies)
            ' Turns on validation of request collections. Checks happen when a collection is first
            ' read, which here is during rendering of the code block.
            Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode>
        Public Overrides Function GetTypeHashCode() As Integer
            ' Returns a fixed constant, so every instance of this page reports the same type hash.
            Return -2077950263
        End Function

        <DebuggerNonUserCode>
        Public Overrides Sub ProcessRequest(context As HttpContext)
            ' Passes the request straight to the base Page pipeline, which calls
            ' FrameworkInitialize and then runs the page lifecycle.
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
