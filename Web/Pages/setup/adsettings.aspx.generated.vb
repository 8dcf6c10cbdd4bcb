Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    ''' <summary>
    ''' Builds the whole control tree for the Active Directory settings page in code, in render
    ''' order. Each named control is stored in an inherited field so that the base type's code can
    ''' reach it by name.
    ''' </summary>
    Public Class setup_adsettings_aspx
        Inherits Global.setup_adsettings

        ''' <summary>
        ''' The app-relative path is what ASP.NET uses to resolve the "~" URLs on the stylesheet
        ''' link, title image and check button below.
        ''' </summary>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/setup/adsettings.aspx"
            ' ScriptTimeout is counted in seconds and covers the whole request, so a long-running
            ' server step on this page is not cut off at the default limit.
            Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Returning False turns off name-based auto-wiring, so methods such as Page_Load run only
        ''' if they are attached to the page events explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' The base initialisation runs first, then the tree is built. Every control therefore
        ''' exists before view state, postback data or event handlers touch them.
        ''' </summary>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            BuildControlTree(Me)
            ' This is set on the page after the tree is built, so it applies to the page and every
            ' child control that does not set its own mode.
            Me.ValidateRequestMode = System.Web.UI.ValidateRequestMode.Disabled
        End Sub

        ''' <summary>
        ''' Joins the parts with CRLF. A leading "" part therefore yields a leading line break:
        ''' Lines("", "&lt;/body&gt;", "&lt;/html&gt;") gives CRLF + "&lt;/body&gt;" + CRLF +
        ''' "&lt;/html&gt;".
        ''' </summary>
        Private Shared Function Lines(ParamArray parts As String()) As String
            Return String.Join(vbCrLf, parts)
        End Function

        ''' <summary>
        ''' Children are rendered in the order they are added. The literal markup pieces and the
        ''' head and form controls must stay in this sequence, or the HTML tags will not nest
        ''' correctly.
        ''' </summary>
        Private Sub BuildControlTree(pageControl As setup_adsettings_aspx)
            ' With Always, view state is encrypted whether or not any control asks for it.
            pageControl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            ' Culture is set before any control is created, so values that depend on culture are
            ' formatted for the request's culture from the start.
            InitializeCulture()
            Dim parser As IParserAccessor = pageControl
            ' The opening html tag is emitted as plain text. The matching closing tags come only
            ' from the last literal added in this method.
            parser.AddParsedSubObject(New LiteralControl(Lines("", "", "<!DOCTYPE html>", "", "<html xmlns=""http://www.w3.org/1999/xhtml"">", "")))
            ' A server-side head is needed for the theme stylesheet, the server title and the
            ' litHead placeholder to render inside it.
            parser.AddParsedSubObject(BuildHead())
            parser.AddParsedSubObject(New LiteralControl(Lines("", "<body class=""helpBody"">", "    ")))
            parser.AddParsedSubObject(BuildForm())
            parser.AddParsedSubObject(New LiteralControl(Lines("", "</body>", "</html>")))
        End Sub

        ''' <summary>
        ''' Fills the head in this order: the theme stylesheet, the library scripts, the title, the
        ''' litHead placeholder, then the inline styles and script.
        ''' </summary>
        Private Function BuildHead() As HtmlHead
            Dim pageHead As New HtmlHead("head")
            ' The field is assigned before the ID and children are set, so the base type sees the
            ' same instance that is rendered.
            Head1 = pageHead
            pageHead.ID = "Head1"

            Dim styleLink As New HtmlLink()
            ' The "~" prefix is resolved against the application root when the link renders.
            styleLink.Href = "~/App_Themes/stylesheet-7721.css"
            ' rel and type have no typed properties on HtmlLink, so they are written as raw
            ' attributes.
            CType(styleLink, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(styleLink, IAttributeAccessor).SetAttribute("type", "text/css")

            Dim parser As IParserAccessor = pageHead
            parser.AddParsedSubObject(styleLink)
            ' These script paths start with "/" rather than "~", so they resolve from the site
            ' root, not the application root. The jQuery file is loaded before the second library
            ' script so that script can rely on it.
            parser.AddParsedSubObject(New LiteralControl(Lines(
                "",
                "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>",
                "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>",
                "   ")))

            Dim pageTitle As New HtmlTitle()
            ' The title text is a literal child of the title control, not its Text property.
            CType(pageTitle, IParserAccessor).AddParsedSubObject(New LiteralControl("Passwordstate"))
            parser.AddParsedSubObject(pageTitle)

            ' An empty Literal at a fixed spot in the head lets server code inject extra head
            ' markup at run time.
            Dim headLiteral As New Literal()
            litHead = headLiteral
            headLiteral.ID = "litHead"
            parser.AddParsedSubObject(headLiteral)

            ' The inline style block comes after the linked stylesheet, so its rules win over
            ' equal-specificity rules in the theme file.
            parser.AddParsedSubObject(New LiteralControl(HeadStyleAndScript()))
            Return pageHead
        End Function

        ''' <summary>
        ''' pageLoad is called by the ASP.NET AJAX client on every load, including async postbacks,
        ''' and tells the parent frame's goNav which section is shown. ShowADCheckImage1 swaps the
        ''' check button to the loading gif unless its image already shows the issue icon.
        ''' ShowVerifyStatus1 shows a message, then after 4500 ms restores the normal icon under the
        ''' same condition. For example, if the src ends in checkpassword_issue.png, neither
        ''' function changes it. The functions ending in 2 do the same for CheckPasswordButton2.
        ''' </summary>
        Private Shared Function HeadStyleAndScript() As String
            Return Lines(
                "",
                "",
                "     <style type=""text/css"">",
                "        .tdStyle",
                "        {",
                "        " & vbTab & "height: 30px; ",
                "        " & vbTab & "vertical-align: middle;",
                "        }",
                "        ",
                "        .style1",
                "        {",
                "            width: 100%;",
                "            vertical-align: top;",
                "        }",
                "        .style2",
                "        {",
                "            width: 190px;",
                "            height: 25px;",
                "            vertical-align: top;",
                "        }",
                "        .style3",
                "        {",
                "            width: 10px;",
                "            vertical-align: top;",
                "        }",
                "        .style7",
                "        {",
                "            width: 10px;",
                "            height: 25px;",
                "            vertical-align: top;",
                "        }",
                "        .style10",
                "        {",
                "            width: 405px;",
                "            vertical-align: top;",
                "        }",
                "        .style11",
                "        {",
                "            width: 396px;",
                "            vertical-align: top;",
                "        }",
                "        .style12",
                "        {",
                "            width: 140px;",
                "            height: 25px;",
                "            vertical-align: top;",
                "        }",
                "        .style13",
                "        {",
                "            width: 177px;",
                "            height: 25px;",
                "            vertical-align: top;",
                "        }",
                "        .style14",
                "        {",
                "            width: 437px;",
                "            vertical-align: top;",
                "        }",
                "        .style15",
                "        {",
                "            width: 26px;",
                "            vertical-align: top;",
                "        }",
                "        .style17",
                "        {",
                "            width: 170px;",
                "            height: 25px;",
                "            vertical-align: top;",
                "        }",
                "        .style16",
                "        {",
                "            width: 170px;",
                "            height: 25px;",
                "            vertical-align: top;",
                "        }",
                "        .style18",
                "        {",
                "            width: 190px;",
                "            height: 25px;",
                "            vertical-align: top;",
                "        }",
                "        </style>",
                "<script type=""text/javascript"">",
                "",
                "    function pageLoad() {",
                "        parent.goNav('Active Directory Settings');",
                "    }",
                "",
                "    //Display the loading animation gif as we begin to check if the AD password matches",
                "    function ShowADCheckImage1() {",
                "        var buttonImageSrc = document.getElementById('CheckPasswordButton1').src;",
                "        if (buttonImageSrc.indexOf(""checkpassword_issue.png"") == -1)",
                "            document.getElementById('CheckPasswordButton1').src = '/images/loading2.gif';",
                "    }",
                "",
                "    function ShowVerifyStatus1(message) {",
                "        displayPopupMessage(message);",
                "",
                "        //Reset the image back",
                "        setTimeout(function () {",
                "            var buttonImageSrc = document.getElementById('CheckPasswordButton1').src;",
                "",
                "            if (buttonImageSrc.indexOf(""checkpassword_issue.png"") == -1)",
                "                document.getElementById('CheckPasswordButton1').src = '/images/checkpassword.png';",
                "        }, 4500);",
                "    }",
                "",
                "    //Display the loading animation gif as we begin to check if the AD password matches",
                "    function ShowADCheckImage2() {",
                "        var buttonImageSrc = document.getElementById('CheckPasswordButton2').src;",
                "        if (buttonImageSrc.indexOf(""checkpassword_issue.png"") == -1)",
                "            document.getElementById('CheckPasswordButton2').src = '/images/loading2.gif';",
                "    }",
                "",
                "    function ShowVerifyStatus2(message) {",
                "        displayPopupMessage(message);",
                "",
                "        //Reset the image back",
                "        setTimeout(function () {",
                "            var buttonImageSrc = document.getElementById('CheckPasswordButton2').src;",
                "",
                "            if (buttonImageSrc.indexOf(""checkpassword_issue.png"") == -1)",
                "                document.getElementById('CheckPasswordButton2').src = '/images/checkpassword.png';",
                "        }, 4500);",
                "    }",
                "",
                "    function DisableNextButton() {",
                "        if (Page_IsValid) {",
                "            if (document.getElementById('NextButton').className != 'aspNetDisabled stLink2_Disabled') {",
                "                document.getElementById('NextButton').className = 'aspNetDisabled stLink2_Disabled';",
                "                document.getElementById('NextButton').innerHTML = ""Please Wait..."";",
                "                window.location.href = document.getElementById('NextButton').href;",
                "            }",
                "        }",
                "        else",
                "            alert('Please check the Required Fields have been specified.');",
                "    }",
                "</script>",
                "")
        End Function

        ''' <summary>
        ''' Every postback control must sit inside this one server form. The popup div is placed
        ''' after the outer container, outside the AJAX panel.
        ''' </summary>
        Private Function BuildForm() As HtmlForm
            Dim pageForm As New HtmlForm()
            form1 = pageForm
            pageForm.ID = "form1"
            Dim parser As IParserAccessor = pageForm
            ' The form's children are text and controls interleaved in render order, as in the
            ' head.
            parser.AddParsedSubObject(New LiteralControl(Lines("", "     ")))
            ' The script manager must come before any AJAX-enabled control in the form, because
            ' the AJAX manager and panel look it up when they initialise.
            parser.AddParsedSubObject(BuildScriptManager())
            parser.AddParsedSubObject(New LiteralControl(Lines("", "    ")))
            parser.AddParsedSubObject(BuildAjaxManager())
            parser.AddParsedSubObject(New LiteralControl(Lines("", "     <div id=""outerPageContainer"" class=""outerPageContainer"">", "        ")))
            ' Everything the user edits lives inside the AJAX panel, so postbacks from its
            ' contents are sent asynchronously instead of reloading the page.
            parser.AddParsedSubObject(BuildMainPanel())
            parser.AddParsedSubObject(New LiteralControl(Lines("", "        </div>", "", "        ")))
            ' Being outside MainPanel, this div is not replaced when the panel content is
            ' re-rendered by an async postback.
            parser.AddParsedSubObject(BuildPopUpMessage())
            parser.AddParsedSubObject(New LiteralControl(Lines("", "    ")))
            Return pageForm
        End Function

        ''' <summary>
        ''' Configures the page's script manager, which loads the AJAX client scripts that pageLoad
        ''' and the async postbacks depend on.
        ''' </summary>
        Private Function BuildScriptManager() As Telerik.Web.UI.RadScriptManager
            Dim manager As New Telerik.Web.UI.RadScriptManager()
            RadScriptManager1 = manager
            CType(manager, Control).ID = "RadScriptManager1"
            ' The cast reaches the base ScriptManager property. Its value is in seconds and bounds
            ' how long the client waits for an async postback reply.
            CType(manager, ScriptManager).AsyncPostBackTimeout = 3600
            Return manager
        End Function

        ''' <summary>
        ''' Registers the two password-check buttons as AJAX triggers, each updating only itself.
        ''' </summary>
        Private Function BuildAjaxManager() As Telerik.Web.UI.RadAjaxManager
            Dim manager As New Telerik.Web.UI.RadAjaxManager()
            RadAjaxManager1 = manager
            ' The skin is applied before the ID and settings, so values set afterwards override
            ' whatever the skin supplied.
            CType(manager, Control).ApplyStyleSheetSkin(Me)
            CType(manager, Control).ID = "RadAjaxManager1"
            ' This value is passed as a string attribute through IAttributeAccessor rather than
            ' through a typed property.
            CType(manager, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
            ' The IDs are looked up at run time, so renaming a check button needs the string here
            ' changed too.
            manager.AjaxSettings.Add(BuildAjaxSetting("CheckPasswordButton1"))
            manager.AjaxSettings.Add(BuildAjaxSetting("CheckPasswordButton2"))
            Return manager
        End Function

        ''' <summary>
        ''' The control that triggers the postback is also its only updated control. A click
        ''' re-renders just that button inline, so the server can swap its image without touching
        ''' the rest of the panel.
        ''' </summary>
        Private Shared Function BuildAjaxSetting(controlId As String) As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = controlId
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = controlId
            updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            setting.UpdatedControls.Add(updated)
            Return setting
        End Function

        ''' <summary>
        ''' Sizes the AJAX panel to its container, then adds the title, description, tab strip,
        ''' multipage, Next button, validators and summary in render order. The two closing divs at
        ''' the end match the inner and padding containers opened in the first literal.
        ''' </summary>
        Private Function BuildMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim panel As New Telerik.Web.UI.RadAjaxPanel()
            MainPanel = panel
            ' As elsewhere, the skin goes first so the explicit ID, size and class below take
            ' precedence.
            CType(panel, Control).ApplyStyleSheetSkin(Me)
            CType(panel, Control).ID = "MainPanel"
            CType(panel, WebControl).Width = New Unit(100.0, UnitType.Percentage)
            CType(panel, WebControl).Height = New Unit(100.0, UnitType.Percentage)
            CType(panel, WebControl).CssClass = "mainPanel"
            ' There is no typed property for this inline style, so it is written as a raw
            ' attribute. It lets the panel scroll when the content is taller than the frame.
            CType(panel, IAttributeAccessor).SetAttribute("style", "overflow: auto;")

            Dim parser As IParserAccessor = panel
            parser.AddParsedSubObject(New LiteralControl(Lines(
                "",
                "            <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">",
                "                <div id=""paddingContainer"" class=""paddingContainer"">",
                "         <div class=""title"">")))
            ' The image is placed inside the title div that the previous literal opens. The next
            ' literal closes it after the heading text.
            parser.AddParsedSubObject(BuildTitleImage())
            parser.AddParsedSubObject(New LiteralControl(Lines(
                "&nbsp;Active Directory Settings</div> ",
                "    <div class=""line"" style=""width: 225px;""></div>  ",
                "        <!-- Beginning of Content Area -->",
                "        ",
                "       Please confirm the Active Directory Settings below, and also specify Privileged Account Credentials to read AD Security Groups and Accounts. ",
                "       <br /><br />",
                "",
                "       ")))
            ' Added directly before the multipage, with no markup between them, so no gap renders
            ' between the tabs and the content.
            parser.AddParsedSubObject(BuildTabStrip())
            parser.AddParsedSubObject(New LiteralControl(Lines(
                "",
                "        <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->",
                "        ")))
            parser.AddParsedSubObject(BuildMultiPage())
            parser.AddParsedSubObject(New LiteralControl(Lines(
                "",
                "        <div style=""width: 842px; text-align:right; padding-top: 10px;"">")))
            ' The Next link is placed inside a right-aligned div 842 px wide, matching the tab
            ' strip width, so it lines up with the tabs' right edge.
            parser.AddParsedSubObject(BuildNextButton())
            parser.AddParsedSubObject(New LiteralControl(Lines(
                "</div>",
                "",
                "        <!-- End of Content Area -->",
                "        <br />",
                "",
                "        ")))

            ' Each validator names its text box by ID string, so renaming a text box needs the
            ' matching string here changed. Its message only reaches the user through the
            ' validation summary's message box.
            Dim validator As RequiredFieldValidator = BuildRequiredValidator("RequiredFieldValidator5", "ADDomainNetBIOS", "AD Domain NetBIOS Name is a required field")
            RequiredFieldValidator5 = validator
            parser.AddParsedSubObject(validator)
            parser.AddParsedSubObject(New LiteralControl(Lines("", "        ")))

            ' This validator is built the same way, for the LDAP query string box.
            validator = BuildRequiredValidator("RequiredFieldValidator6", "ADDomainLDAP", "AD Domain LDAP Query String")
            RequiredFieldValidator6 = validator
            parser.AddParsedSubObject(validator)
            parser.AddParsedSubObject(New LiteralControl(Lines("", "        ")))

            validator = BuildRequiredValidator("RequiredFieldValidator8", "WindowsSyncUserID", "Active Directory Account UserName field is a required field")
            RequiredFieldValidator8 = validator
            parser.AddParsedSubObject(validator)
            parser.AddParsedSubObject(New LiteralControl(Lines("", "        ")))

            validator = BuildRequiredValidator("RequiredFieldValidator9", "WindowsSyncPassword", "Active Directory Account Password field is a required field")
            RequiredFieldValidator9 = validator
            parser.AddParsedSubObject(validator)
            parser.AddParsedSubObject(New LiteralControl(Lines("", "        ")))

            ' The summary is added after all four validators and collects their ErrorMessage
            ' texts.
            parser.AddParsedSubObject(BuildValidationSummary())
            ' The two closing divs end the innerPageContainer and paddingContainer opened in the
            ' panel's first literal.
            parser.AddParsedSubObject(New LiteralControl(Lines(" ", "        </div>", "        </div>", "        ")))
            Return panel
        End Function

        ''' <summary>
        ''' Builds the small icon shown in front of the page heading text.
        ''' </summary>
        Private Function BuildTitleImage() As System.Web.UI.WebControls.Image
            Dim titleImage As New System.Web.UI.WebControls.Image()
            Image1 = titleImage
            ' The skin is applied first so the URL and alignment set below override it.
            titleImage.ApplyStyleSheetSkin(Me)
            titleImage.ID = "Image1"
            titleImage.ImageUrl = "~/images/black-active-directory-16.png"
            titleImage.ImageAlign = ImageAlign.Baseline
            Return titleImage
        End Function

        ''' <summary>
        ''' Builds a single-tab strip tied to the multipage by ID.
        ''' </summary>
        Private Function BuildTabStrip() As Telerik.Web.UI.RadTabStrip
            Dim tabStrip As New Telerik.Web.UI.RadTabStrip()
            RadTabStrip1 = tabStrip
            CType(tabStrip, Control).ApplyStyleSheetSkin(Me)
            CType(tabStrip, Control).ID = "RadTabStrip1"
            tabStrip.Orientation = Telerik.Web.UI.TabStripOrientation.HorizontalTop
            tabStrip.SelectedIndex = 0
            ' This must equal the ID set in BuildMultiPage, or tab clicks will not switch views.
            tabStrip.MultiPageID = "RadMultiPage1"
            ' Skin and Width are set through the RadDataBoundControl cast, which is where these
            ' properties are reached.
            CType(tabStrip, Telerik.Web.UI.RadDataBoundControl).Skin = "Metro"
            ' Switching tabs does not fire the required-field validators, so the user can move
            ' between tabs with empty fields.
            tabStrip.CausesValidation = False
            ' This is the same 842 px used by the Next button's div. The multipage below is set to
            ' 840 px.
            CType(tabStrip, Telerik.Web.UI.RadDataBoundControl).Width = New Unit(842.0, UnitType.Pixel)

            Dim settingsTab As New Telerik.Web.UI.RadTab()
            CType(settingsTab, Control).ApplyStyleSheetSkin(Me)
            settingsTab.Text = "Active Directory Settings"
            tabStrip.Tabs.Add(settingsTab)
            Return tabStrip
        End Function

        ''' <summary>
        ''' Holds the single settings view. The comment literals around it mark where that view
        ''' begins and ends in the rendered markup.
        ''' </summary>
        Private Function BuildMultiPage() As Telerik.Web.UI.RadMultiPage
            Dim multiPage As New Telerik.Web.UI.RadMultiPage()
            RadMultiPage1 = multiPage
            CType(multiPage, Control).ApplyStyleSheetSkin(Me)
            CType(multiPage, Control).ID = "RadMultiPage1"
            ' This index matches the tab strip's SelectedIndex of 0, so the first tab and the
            ' first view start out selected together.
            multiPage.SelectedIndex = 0
            CType(multiPage, Telerik.Web.UI.RadWebControl).Width = New Unit(840.0, UnitType.Pixel)
            CType(multiPage, Telerik.Web.UI.RadWebControl).CssClass = "multiPage"

            Dim parser As IParserAccessor = multiPage
            parser.AddParsedSubObject(New LiteralControl(Lines(
                "",
                "        ",
                "        <!-- Beginning of Active Directory Tab -->",
                "        ")))
            parser.AddParsedSubObject(BuildSettingsPageView())
            parser.AddParsedSubObject(New LiteralControl(Lines(
                "",
                "        <!-- End of Active Directory Tab -->",
                "        ")))
            Return multiPage
        End Function

        ''' <summary>
        ''' Lays out two fieldsets: the domain NetBIOS name and LDAP string, then the read account's
        ''' user name and password with its check button. Each text box is placed inside a table
        ''' cell that is opened by the literal before it and closed by the literal after it.
        ''' </summary>
        Private Function BuildSettingsPageView() As Telerik.Web.UI.RadPageView
            Dim pageView As New Telerik.Web.UI.RadPageView()
            ' The view is stored in MiscellaneousPage, even though it holds the Active Directory
            ' fields.
            MiscellaneousPage = pageView
            CType(pageView, Control).ApplyStyleSheetSkin(Me)
            CType(pageView, Control).ID = "MiscellaneousPage"

            Dim parser As IParserAccessor = pageView
            parser.AddParsedSubObject(New LiteralControl(Lines(
                "",
                "            <div style=""padding: 10px;"">",
                " ",
                "           ",
                "                <fieldset style=""width: 790px; padding-left: 7px; padding-bottom: 10px;"">",
                "                    <legend>Active Directory Domain</legend>",
                "                    Please confirm the Active Directory settings are correct for your domain.",
                "                    <br /><br />",
                "                    <table class=""style1"">",
                "                        <tr>",
                "                            <td class=""style18"">",
                "                                AD Domain NetBIOS Name<span class=""requiredField"">*</span></td>",
                "                            <td class=""style3"">",
                "                                :</td>",
                "                            <td>",
                "                                ")))

            ' This box is stored in ADDomainNetBIOS, the ID that RequiredFieldValidator5
            ' validates.
            Dim netBiosBox As New TextBox()
            ADDomainNetBIOS = netBiosBox
            netBiosBox.ApplyStyleSheetSkin(Me)
            netBiosBox.ID = "ADDomainNetBIOS"
            ' MaxLength is applied as an HTML attribute on the input, so it limits typing in the
            ' browser.
            netBiosBox.MaxLength = 100
            netBiosBox.Width = New Unit(400.0, UnitType.Pixel)
            parser.AddParsedSubObject(netBiosBox)

            parser.AddParsedSubObject(New LiteralControl(Lines(
                "",
                "                                <br />",
                "                                e.g. cybenex ",
                "                            </td>",
                "                        </tr>",
                "                        <tr>",
                "                            <td class=""style18"">",
                "                                AD Domain LDAP Query String<span class=""requiredField"">*</span></td>",
                "                            <td class=""style3"">",
                "                                :</td>",
                "                            <td>",
                "                                ")))

            ' The ID must stay ADDomainLDAP for RequiredFieldValidator6 to find it. Its
            ' 100-character limit and 400 px width match the NetBIOS box.
            Dim ldapBox As New TextBox()
            ADDomainLDAP = ldapBox
            ldapBox.ApplyStyleSheetSkin(Me)
            ldapBox.ID = "ADDomainLDAP"
            ldapBox.MaxLength = 100
            ldapBox.Width = New Unit(400.0, UnitType.Pixel)
            parser.AddParsedSubObject(ldapBox)

            parser.AddParsedSubObject(New LiteralControl(Lines(
                "",
                "                                <br />",
                "                                e.g. dc=cybenex,dc=com,dc=au ",
                "                            </td>",
                "                        </tr>",
                "                    </table>                            ",
                "                </fieldset>",
                "                <br />",
                "                 <table cellspacing=""0"" cellpadding=""0"" style=""border: none;"">",
                "                    <tr>",
                "                    <td style=""vertical-align: top;"">",
                "                             <fieldset style=""width: 790px; padding-left: 7px; padding-bottom: 10px; margin-right: 10px;"">",
                "                             <legend>""Read"" Privileged Account Credentials</legend>",
                "",
                "                                Specify account with Read access to query Active Directory Users and Security Groups:",
                "                                <br />",
                "                                <table border=""0"" cellpadding=""0"" cellspacing=""0"" style=""padding-top: 15px;"">",
                "                                    <tr>",
                "                                        <td style=""width: 90px; height: 25px; vertical-align: top;"">UserName :&nbsp;<span class=""requiredField"">*</span>",
                "                                        </td>",
                "                                        <td style=""width: 15px; height: 25px; vertical-align: top;""></td>",
                "                                        <td style=""height: 25px; vertical-align: top;"">",
                "                                            ")))

            ' Holds the account name in Domain\UserID form, as the hint text after it shows.
            ' RequiredFieldValidator8 targets this ID.
            Dim userIdBox As New TextBox()
            WindowsSyncUserID = userIdBox
            userIdBox.ApplyStyleSheetSkin(Me)
            userIdBox.ID = "WindowsSyncUserID"
            ' This box's limit is 50 characters, while the password box allows 100.
            userIdBox.MaxLength = 50
            userIdBox.Width = New Unit(270.0, UnitType.Pixel)
            parser.AddParsedSubObject(userIdBox)

            parser.AddParsedSubObject(New LiteralControl(Lines(
                "",
                "                                            Domain\UserID",
                "                                        </td>",
                "                                    </tr>",
                "                                    <tr>",
                "                                        <td style=""width: 90px; height: 25px; vertical-align: top;"">Password :&nbsp;<span class=""requiredField"">*</span>",
                "                                        </td>",
                "                                        <td style=""width: 15px; height: 25px; vertical-align: top;""></td>",
                "                                        <td style=""height: 25px; vertical-align: top;"">",
                "                                            ")))

            ' The password box validated by RequiredFieldValidator9.
            Dim passwordBox As New TextBox()
            WindowsSyncPassword = passwordBox
            passwordBox.ApplyStyleSheetSkin(Me)
            passwordBox.ID = "WindowsSyncPassword"
            passwordBox.MaxLength = 100
            passwordBox.Width = New Unit(270.0, UnitType.Pixel)
            ' In Password mode ASP.NET does not write the value back into the rendered input, so
            ' after any postback, including the check button's, the field comes back empty.
            passwordBox.TextMode = TextBoxMode.Password
            passwordBox.AutoCompleteType = AutoCompleteType.Disabled
            ' The typed AutoCompleteType covers some browsers. The raw autocomplete attribute is
            ' added as well so the input carries autocomplete="off".
            CType(passwordBox, IAttributeAccessor).SetAttribute("autocomplete", "off")
            parser.AddParsedSubObject(passwordBox)

            parser.AddParsedSubObject(New LiteralControl(Lines("", "                                            ")))

            ' Clicking this button posts back through the AJAX setting for CheckPasswordButton1.
            ' The server can then reply by re-rendering just this button.
            Dim checkButton As New ImageButton()
            CheckPasswordButton1 = checkButton
            checkButton.ApplyStyleSheetSkin(Me)
            checkButton.ID = "CheckPasswordButton1"
            checkButton.ImageUrl = "~/images/checkpassword.png"
            checkButton.ToolTip = "Check the password matches"
            ' The S suffix makes the literal a Short, the type TabIndex expects.
            checkButton.TabIndex = 101S
            ' The check runs even when other required fields are empty, because this button skips
            ' validation.
            checkButton.CausesValidation = False
            ' The client script does not return false, so after showing the loading gif the
            ' postback still goes ahead.
            checkButton.OnClientClick = "ShowADCheckImage1();"
            checkButton.ImageAlign = ImageAlign.AbsMiddle
            parser.AddParsedSubObject(checkButton)

            parser.AddParsedSubObject(New LiteralControl(Lines(
                "",
                "                                        </td>",
                "                                    </tr>",
                "                                </table>",
                "                            </fieldset>",
                "                    </td>",
                "                </tr>",
                "            </table>",
                "             ",
                "            </div>",
                "        ")))
            Return pageView
        End Function

        ''' <summary>
        ''' Builds the Next link, whose normal client click is replaced by DisableNextButton.
        ''' </summary>
        Private Function BuildNextButton() As LinkButton
            Dim nextLink As New LinkButton()
            NextButton = nextLink
            nextLink.ApplyStyleSheetSkin(Me)
            nextLink.ID = "NextButton"
            nextLink.CssClass = "stLink2"
            ' return false cancels the link's default navigation. DisableNextButton then reads
            ' Page_IsValid, which the ASP.NET validation script maintains. If it is true and the
            ' link is not already disabled, it sets the disabled classes and "Please Wait...",
            ' then follows the link's href to post back. A second click sees the disabled class
            ' and does nothing. If Page_IsValid is false, it shows an alert instead.
            nextLink.OnClientClick = "DisableNextButton(); return false;"
            ' "Next" is the link's child text. DisableNextButton later replaces it through
            ' innerHTML.
            CType(nextLink, IParserAccessor).AddParsedSubObject(New LiteralControl("Next"))
            Return nextLink
        End Function

        ''' <summary>
        ''' Shared builder for the four required-field validators. The caller assigns the result to
        ''' its field and adds it to the panel.
        ''' </summary>
        Private Function BuildRequiredValidator(validatorId As String, controlToValidate As String, errorMessage As String) As RequiredFieldValidator
            Dim validator As New RequiredFieldValidator()
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = validatorId
            validator.ControlToValidate = controlToValidate
            ' With Display None nothing renders next to the field. The message appears only
            ' through ValidationSummary1.
            validator.Display = ValidatorDisplay.None
            validator.ErrorMessage = errorMessage
            Return validator
        End Function

        ''' <summary>
        ''' Builds the summary that reports the required-field errors as one browser message box
        ''' instead of inline text.
        ''' </summary>
        Private Function BuildValidationSummary() As ValidationSummary
            Dim summary As New ValidationSummary()
            ValidationSummary1 = summary
            summary.ApplyStyleSheetSkin(Me)
            summary.ID = "ValidationSummary1"
            summary.Height = New Unit(67.0, UnitType.Pixel)
            ' Together with ShowSummary False, all required-field errors appear in one browser
            ' alert and no summary text renders on the page.
            summary.ShowMessageBox = True
            summary.ShowSummary = False
            Return summary
        End Function

        ''' <summary>
        ''' Builds an empty div with class popupmessage that stays outside the AJAX panel.
        ''' </summary>
        Private Function BuildPopUpMessage() As HtmlGenericControl
            Dim messageDiv As New HtmlGenericControl("div")
            PopUpMessage = messageDiv
            messageDiv.ID = "PopUpMessage"
            CType(messageDiv, IAttributeAccessor).SetAttribute("class", "popupmessage")
            Return messageDiv
        End Function
    End Class
End Namespace
