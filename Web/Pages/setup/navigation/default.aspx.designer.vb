Option Explicit On

Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class setup_navigation_default_aspx
        Inherits Global.setup_navigation_default

        Private Shared _initialized As Boolean
        Private Shared _stringResource As Object
        Private Shared _fileDependencies As Object

        Public Sub New()
            Me.AppRelativeVirtualPath = "~/setup/navigation/default.aspx"
            If Not _initialized Then
                _stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/setup/navigation/default.aspx"
                dependencies(1) = "~/setup/navigation/default.aspx.vb"
                _fileDependencies = GetWrappedFileDependencies(dependencies)
                _initialized = True
            End If
            Server.ScriptTimeout = 30000000
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        Private Function BuildDocumentStart() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            Return literal
        End Function

        Private Function BuildStyleSheetLink() As HtmlLink
            Dim link As New HtmlLink()
            link.Href = "~/App_Themes/stylesheet-7721.css"
            CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        Private Function BuildTitle() As HtmlTitle
            Dim title As New HtmlTitle()
            Return title
        End Function

        Private Function BuildLitHead() As Literal
            Dim literal As New Literal()
            litHead = literal
            literal.ID = "litHead"
            Return literal
        End Function

        Private Function BuildRadCodeBlock1() As RadCodeBlock
            Dim codeBlock As New RadCodeBlock()
            RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            codeBlock.SetRenderMethodDelegate(AddressOf RenderRadCodeBlock1)
            Return codeBlock
        End Function

        Private Sub RenderRadCodeBlock1(ByVal writer As HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            Me.WriteUTF8ResourceString(writer, 0, 278, True)
            If Session("PassiveNode") = True Then
                writer.Write(vbCrLf & "        enableDisableTreeNodes('hide');" & vbCrLf & "        ")
            End If
            Me.WriteUTF8ResourceString(writer, 278, 4165, True)
            If Session("FormsBasedAuthentication") = True Then
                writer.Write(vbCrLf & "                    parent.setContentPaneUrl('Create Admin Account', '/setup/createadminaccountforms.aspx');" & vbCrLf & "                ")
            Else
                writer.Write(vbCrLf & "                    parent.setContentPaneUrl('Create Admin Account', '/setup/createadminaccount.aspx');" & vbCrLf & "                ")
            End If
            writer.Write(vbCrLf & "                break" & vbCrLf & vbCrLf & "            case 'Setup Complete':" & vbCrLf & "                parent.setContentPaneUrl('Setup Complete', '/setup/setupcomplete.aspx');" & vbCrLf & "                break" & vbCrLf & vbCrLf & "        }" & vbCrLf & "    }" & vbCrLf & "</script>" & vbCrLf)
        End Sub

        Private Function BuildHead1() As HtmlHead
            Dim head As New HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim link As HtmlLink = BuildStyleSheetLink()
            Dim title As HtmlTitle
            Dim literal As Literal
            Dim codeBlock As RadCodeBlock
            Dim parser As IParserAccessor = head
            parser.AddParsedSubObject(link)
            title = BuildTitle()
            parser.AddParsedSubObject(title)
            literal = BuildLitHead()
            parser.AddParsedSubObject(literal)
            codeBlock = BuildRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            Return head
        End Function

        Private Function BuildBodyStart() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "<body>" & vbCrLf)
            Return literal
        End Function

        Private Function BuildDivStart() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "<div>" & vbCrLf)
            Return literal
        End Function

        Private Function BuildRadScriptManager1() As RadScriptManager
            Dim scriptManager As New RadScriptManager()
            RadScriptManager1 = scriptManager
            scriptManager.ID = "RadScriptManager1"
            scriptManager.AsyncPostBackTimeout = 3600
            Return scriptManager
        End Function

        Private Function BuildLineBreak() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf)
            Return literal
        End Function

        Private Function BuildUpdatedTreeView() As AjaxUpdatedControl
            Dim updatedControl As New AjaxUpdatedControl()
            updatedControl.ControlID = "RadTreeView1"
            updatedControl.UpdatePanelHeight = Unit.Empty
            Return updatedControl
        End Function

        Private Sub BuildUpdatedControls(ByVal controls As AjaxUpdatedControlsCollection)
            Dim updatedControl As AjaxUpdatedControl = BuildUpdatedTreeView()
            controls.Add(updatedControl)
        End Sub

        Private Function BuildTreeViewAjaxSetting() As AjaxSetting
            Dim setting As New AjaxSetting()
            setting.AjaxControlID = "RadTreeView1"
            BuildUpdatedControls(setting.UpdatedControls)
            Return setting
        End Function

        Private Sub BuildAjaxSettings(ByVal settings As AjaxSettingsCollection)
            Dim setting As AjaxSetting = BuildTreeViewAjaxSetting()
            settings.Add(setting)
        End Sub

        Private Function BuildRadAjaxManager1() As RadAjaxManager
            Dim ajaxManager As New RadAjaxManager()
            RadAjaxManager1 = ajaxManager
            ajaxManager.ApplyStyleSheetSkin(Me)
            ajaxManager.ID = "RadAjaxManager1"
            CType(ajaxManager, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
            BuildAjaxSettings(ajaxManager.AjaxSettings)
            Return ajaxManager
        End Function

        Private Function BuildSpacer() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "<div style=""height: 20px;""></div>" & vbCrLf & "        ")
            Return literal
        End Function

        Private Function BuildIntroductionNode() As RadTreeNode
            Dim node As New RadTreeNode()
            node.ApplyStyleSheetSkin(Me)
            node.Text = "Introduction"
            node.Value = "Introduction"
            node.ImageUrl = "~/images/black-welcome-16.png"
            node.Selected = True
            Return node
        End Function

        Private Function BuildDatabaseSettingsNode() As RadTreeNode
            Dim node As New RadTreeNode()
            node.ApplyStyleSheetSkin(Me)
            node.Text = "Database Settings"
            node.Value = "Database Settings"
            node.ImageUrl = "~/images/black-database-16.png"
            Return node
        End Function

        Private Function BuildSystemSettingsNode() As RadTreeNode
            Dim node As New RadTreeNode()
            node.ApplyStyleSheetSkin(Me)
            node.Text = "System Settings"
            node.Value = "System Settings"
            node.ImageUrl = "~/images/black-system-settings-16.png"
            Return node
        End Function

        Private Function BuildRegistrationDetailsNode() As RadTreeNode
            Dim node As New RadTreeNode()
            node.ApplyStyleSheetSkin(Me)
            node.Text = "Registration Details"
            node.Value = "Registration Details"
            node.ImageUrl = "~/images/black-licensing-16.png"
            Return node
        End Function

        Private Function BuildActiveDirectorySettingsNode() As RadTreeNode
            Dim node As New RadTreeNode()
            node.ApplyStyleSheetSkin(Me)
            node.Text = "Active Directory Settings"
            node.Value = "Active Directory Settings"
            node.ImageUrl = "~/images/black-active-directory-16.png"
            Return node
        End Function

        Private Function BuildCreateAdminAccountNode() As RadTreeNode
            Dim node As New RadTreeNode()
            node.ApplyStyleSheetSkin(Me)
            node.Text = "Create Admin Account"
            node.Value = "Create Admin Account"
            node.ImageUrl = "~/images/black-security-admins-16.png"
            Return node
        End Function

        Private Function BuildSetupCompleteNode() As RadTreeNode
            Dim node As New RadTreeNode()
            node.ApplyStyleSheetSkin(Me)
            node.Text = "Setup Complete"
            node.Value = "Setup Complete"
            node.ImageUrl = "~/images/black-checkbox-16.png"
            Return node
        End Function

        Private Sub BuildWelcomeChildNodes(ByVal nodes As RadTreeNodeCollection)
            Dim introduction As RadTreeNode = BuildIntroductionNode()
            nodes.Add(introduction)
            Dim databaseSettings As RadTreeNode = BuildDatabaseSettingsNode()
            nodes.Add(databaseSettings)
            Dim systemSettings As RadTreeNode = BuildSystemSettingsNode()
            nodes.Add(systemSettings)
            Dim registrationDetails As RadTreeNode = BuildRegistrationDetailsNode()
            nodes.Add(registrationDetails)
            Dim activeDirectorySettings As RadTreeNode = BuildActiveDirectorySettingsNode()
            nodes.Add(activeDirectorySettings)
            Dim createAdminAccount As RadTreeNode = BuildCreateAdminAccountNode()
            nodes.Add(createAdminAccount)
            Dim setupComplete As RadTreeNode = BuildSetupCompleteNode()
            nodes.Add(setupComplete)
        End Sub

        Private Function BuildWelcomeNode() As RadTreeNode
            Dim node As New RadTreeNode()
            node.ApplyStyleSheetSkin(Me)
            node.Text = "Welcome"
            node.Value = "Welcome"
            node.ImageUrl = "~/images/nav-osc.png"
            node.Expanded = True
            BuildWelcomeChildNodes(node.Nodes)
            Return node
        End Function

        Private Sub BuildTreeNodes(ByVal nodes As RadTreeNodeCollection)
            Dim welcome As RadTreeNode = BuildWelcomeNode()
            nodes.Add(welcome)
        End Sub

        Private Sub BuildCollapseAnimation(ByVal animation As AnimationSettings)
            animation.Type = AnimationType.InOutQuint
            animation.Duration = 100
        End Sub

        Private Sub BuildExpandAnimation(ByVal animation As AnimationSettings)
            animation.Duration = 100
        End Sub

        Private Function BuildRadTreeView1() As RadTreeView
            Dim treeView As New RadTreeView()
            RadTreeView1 = treeView
            treeView.ApplyStyleSheetSkin(Me)
            treeView.ID = "RadTreeView1"
            treeView.Skin = "Metro"
            treeView.CssClass = "navTree"
            treeView.OnClientNodeClicking = "onNodeClicking"
            Dim namesFont As FontInfo = treeView.Font
            Dim fontNames(3) As String
            fontNames(0) = "'Segoe UI'"
            fontNames(1) = "Tahoma"
            fontNames(2) = "arial"
            fontNames(3) = "sans-serif"
            namesFont.Names = fontNames
            Dim sizeFont As FontInfo = treeView.Font
            Dim size As New Unit(13.0, UnitType.Pixel)
            Dim fontSize As New FontUnit(size)
            sizeFont.Size = fontSize
            BuildTreeNodes(treeView.Nodes)
            BuildCollapseAnimation(treeView.CollapseAnimation)
            BuildExpandAnimation(treeView.ExpandAnimation)
            Return treeView
        End Function

        Private Function BuildDivEnd() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    ")
            Return literal
        End Function

        Private Function BuildForm1() As HtmlForm
            Dim form As New HtmlForm()
            form1 = form
            form.ID = "form1"
            Dim divStart As LiteralControl = BuildDivStart()
            Dim scriptManager As RadScriptManager
            Dim lineBreak As LiteralControl
            Dim ajaxManager As RadAjaxManager
            Dim spacer As LiteralControl
            Dim treeView As RadTreeView
            Dim divEnd As LiteralControl
            Dim parser As IParserAccessor = form
            parser.AddParsedSubObject(divStart)
            scriptManager = BuildRadScriptManager1()
            parser.AddParsedSubObject(scriptManager)
            lineBreak = BuildLineBreak()
            parser.AddParsedSubObject(lineBreak)
            ajaxManager = BuildRadAjaxManager1()
            parser.AddParsedSubObject(ajaxManager)
            spacer = BuildSpacer()
            parser.AddParsedSubObject(spacer)
            treeView = BuildRadTreeView1()
            parser.AddParsedSubObject(treeView)
            divEnd = BuildDivEnd()
            parser.AddParsedSubObject(divEnd)
            Return form
        End Function

        Private Function BuildDocumentEnd() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf)
            Return literal
        End Function

        Private Sub BuildControlTree(ByVal page As setup_navigation_default_aspx)
            page.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            InitializeCulture()
            Dim documentStart As LiteralControl = BuildDocumentStart()
            Dim head As HtmlHead
            Dim bodyStart As LiteralControl
            Dim form As HtmlForm
            Dim documentEnd As LiteralControl
            Dim parser As IParserAccessor = page
            parser.AddParsedSubObject(documentStart)
            head = BuildHead1()
            parser.AddParsedSubObject(head)
            bodyStart = BuildBodyStart()
            parser.AddParsedSubObject(bodyStart)
            form = BuildForm1()
            parser.AddParsedSubObject(form)
            documentEnd = BuildDocumentEnd()
            parser.AddParsedSubObject(documentEnd)
        End Sub

        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(_stringResource, 0)
            BuildControlTree(Me)
            AddWrappedFileDependencies(_fileDependencies)
            Request.ValidateInput()
        End Sub

        Public Overrides Function GetTypeHashCode() As Integer
            Return -1140460309
        End Function

        Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
