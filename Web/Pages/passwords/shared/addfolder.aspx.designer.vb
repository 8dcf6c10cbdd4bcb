Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class passwords_shared_addfolder_aspx
        Inherits Global.passwords_shared_addfolder

        Private Shared _initialized As Boolean
        Private Shared _stringResource As Object
        Private Shared _fileDependencies As Object

        Public Sub New()
            Me.AppRelativeVirtualPath = "~/passwords/shared/addfolder.aspx"
            If Not _initialized Then
                _stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/passwords/shared/addfolder.aspx"
                dependencies(1) = "~/passwords/shared/addfolder.aspx.vb"
                _fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                _initialized = True
            End If
            Server.ScriptTimeout = 30000000
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        Private Function BuildStylesheetLink() As HtmlLink
            Dim link As New HtmlLink()
            link.Href = "~/App_Themes/stylesheet-7721.css"
            DirectCast(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            DirectCast(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        Private Function BuildLitHead() As Literal
            Dim literal As New Literal()
            litHead = literal
            literal.ID = "litHead"
            Return literal
        End Function

        Private Function BuildRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf RenderRadCodeBlock1))
            Return codeBlock
        End Function

        Private Sub RenderRadCodeBlock1(output As HtmlTextWriter, parameterContainer As Control)
            output.Write(vbCrLf & Space(4) & "<script type=""text/javascript"">" & vbCrLf &
                         Space(8) & "function pageLoad() {" & vbCrLf & vbCrLf &
                         Space(12) & "//Give the RadComboBox focus - we need a delay for IE8 - seems to be a known issue" & vbCrLf &
                         Space(12) & "setTimeout(function () {" & vbCrLf &
                         Space(16) & "document.getElementById('")
            output.Write(Folder.ClientID)
            output.Write("').focus();" & vbCrLf & Space(12) & "}, 500);" & vbCrLf & vbCrLf & Space(12) & "document.getElementById('")
            output.Write(HiddenSelectedTreeNode.ClientID)
            Me.WriteUTF8ResourceString(output, 0, 672, True)
            output.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString("NodeID")))
            Me.WriteUTF8ResourceString(output, 672, 452, True)
            output.Write(HiddenSelectedTreeNode.ClientID)
            Me.WriteUTF8ResourceString(output, 1124, 277, True)
            output.Write(Folder.ClientID)
            output.Write("').value = '';" & vbCrLf & Space(20) & "document.getElementById('")
            output.Write(Description.ClientID)
            output.Write("').value = '';" & vbCrLf & Space(16) & "}, 2500);" & vbCrLf &
                         Space(12) & "}" & Space(13) & vbCrLf &
                         Space(8) & "}" & vbCrLf & vbCrLf & vbCrLf &
                         "</script> " & vbCrLf)
        End Sub

        Private Function BuildHead1() As HtmlHead
            Dim head As New HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim parser As IParserAccessor = head
            parser.AddParsedSubObject(BuildStylesheetLink())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf &
                "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf &
                Space(4)))
            parser.AddParsedSubObject(New HtmlTitle())
            parser.AddParsedSubObject(BuildLitHead())
            parser.AddParsedSubObject(BuildRadCodeBlock1())
            Return head
        End Function

        Private Function BuildRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim scriptManager As New Telerik.Web.UI.RadScriptManager()
            RadScriptManager1 = scriptManager
            scriptManager.ID = "RadScriptManager1"
            scriptManager.AsyncPostBackTimeout = 3600
            Return scriptManager
        End Function

        Private Function BuildAjaxSetting(ajaxControlId As String, ParamArray updatedControlIds As String()) As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = ajaxControlId
            For Each controlId As String In updatedControlIds
                Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
                updated.ControlID = controlId
                updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
                setting.UpdatedControls.Add(updated)
            Next
            Return setting
        End Function

        Private Function BuildRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            Dim manager As New Telerik.Web.UI.RadAjaxManager()
            RadAjaxManager1 = manager
            manager.ApplyStyleSheetSkin(Me)
            manager.ID = "RadAjaxManager1"
            DirectCast(manager, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
            manager.AjaxSettings.Add(BuildAjaxSetting("SaveButton", "RadAjaxPanel1", "SaveButton"))
            manager.AjaxSettings.Add(BuildAjaxSetting("SaveAddButton", "RadAjaxPanel1", "SaveAddButton"))
            manager.AjaxSettings.Add(BuildAjaxSetting("ManualFolderPermissions", "MainPanel", "AllowPermissionProp"))
            Return manager
        End Function

        Private Function BuildImage2() As Image
            Dim image As New Image()
            Image2 = image
            image.ApplyStyleSheetSkin(Me)
            image.ID = "Image2"
            image.ImageUrl = "~/images/black-password-folders-16.png"
            image.ImageAlign = ImageAlign.Baseline
            DirectCast(image, IAttributeAccessor).SetAttribute("style", "margin-right: 7px;")
            Return image
        End Function

        Private Function BuildTab(text As String) As Telerik.Web.UI.RadTab
            Dim tab As New Telerik.Web.UI.RadTab()
            tab.ApplyStyleSheetSkin(Me)
            tab.Text = text
            Return tab
        End Function

        Private Function BuildRadTabStrip1() As Telerik.Web.UI.RadTabStrip
            Dim tabStrip As New Telerik.Web.UI.RadTabStrip()
            RadTabStrip1 = tabStrip
            tabStrip.ApplyStyleSheetSkin(Me)
            tabStrip.ID = "RadTabStrip1"
            tabStrip.Orientation = Telerik.Web.UI.TabStripOrientation.HorizontalTop
            tabStrip.SelectedIndex = 0
            tabStrip.MultiPageID = "RadMultiPage1"
            tabStrip.Skin = "Metro"
            tabStrip.Width = New Unit(677.0, UnitType.Pixel)
            tabStrip.CausesValidation = False
            tabStrip.Tabs.Add(BuildTab("Folder Details"))
            tabStrip.Tabs.Add(BuildTab("Guide"))
            Return tabStrip
        End Function

        Private Function BuildLabel1() As Label
            Dim label As New Label()
            Label1 = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "Label1"
            label.Text = "Folder Name"
            Return label
        End Function

        Private Function BuildFolder() As TextBox
            Dim box As New TextBox()
            Folder = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "Folder"
            box.Width = New Unit(400.0, UnitType.Pixel)
            box.MaxLength = 50
            Return box
        End Function

        Private Function BuildLabel3() As Label
            Dim label As New Label()
            Label3 = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "Label3"
            label.Text = "Description"
            Return label
        End Function

        Private Function BuildDescription() As TextBox
            Dim box As New TextBox()
            Description = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "Description"
            box.Width = New Unit(400.0, UnitType.Pixel)
            box.MaxLength = 255
            Return box
        End Function

        Private Shared Function BuildListItem(value As String, text As String, selected As Boolean) As ListItem
            Dim item As New ListItem()
            item.Value = value
            If selected Then
                item.Selected = True
            End If
            item.Text = text
            Return item
        End Function

        Private Function BuildPreventDragDrop() As RadioButtonList
            Dim list As New RadioButtonList()
            PreventDragDrop = list
            list.ApplyStyleSheetSkin(Me)
            list.ID = "PreventDragDrop"
            list.RepeatDirection = RepeatDirection.Horizontal
            list.Items.Add(BuildListItem("True", "Yes", True))
            list.Items.Add(BuildListItem("False", "No", False))
            Return list
        End Function

        Private Function BuildFolderPermissionsDescriptionDiv() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            FolderPermissionsDescriptionDiv = div
            div.ID = "FolderPermissionsDescriptionDiv"
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                Space(48) & "Permissions on Folders and Password Lists can be managed in one of two ways:<br />" & vbCrLf &
                Space(48) & "<ul>" & vbCrLf &
                Space(52) & "<li>A Folder can propagate permissions down to all nested Password Lists and Folders</li>" & vbCrLf &
                Space(52) & "<li>Permissions set on nested Password Lists can propagate upwards to any upper level folders - each Password List must have permission set explicitly when doing this</li>" & vbCrLf &
                Space(48) & "</ul>" & vbCrLf &
                Space(44)))
            Return div
        End Function

        Private Function BuildManualFolderPermissions() As RadioButtonList
            Dim list As New RadioButtonList()
            ManualFolderPermissions = list
            list.ApplyStyleSheetSkin(Me)
            list.ID = "ManualFolderPermissions"
            list.RepeatDirection = RepeatDirection.Horizontal
            list.AutoPostBack = True
            list.Items.Add(BuildListItem("True", "Yes", False))
            list.Items.Add(BuildListItem("False", "No", True))
            Return list
        End Function

        Private Function BuildManualFolderPermissionsDiv() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            ManualFolderPermissionsDiv = div
            div.ID = "ManualFolderPermissionsDiv"
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                Space(48) & "<strong>Manage permissions manually for this folder</strong> (setting this to Yes means the Folder will not inherit permissions from any nested Password Lists)<br />" & vbCrLf &
                Space(48)))
            parser.AddParsedSubObject(BuildManualFolderPermissions())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & Space(48) & "<br />" & vbCrLf & Space(44)))
            Return div
        End Function

        Private Function BuildAllowPermissionProp() As RadioButtonList
            Dim list As New RadioButtonList()
            AllowPermissionProp = list
            list.ApplyStyleSheetSkin(Me)
            list.ID = "AllowPermissionProp"
            list.RepeatDirection = RepeatDirection.Horizontal
            list.Enabled = False
            list.Items.Add(BuildListItem("True", "Yes", False))
            list.Items.Add(BuildListItem("False", "No", True))
            Return list
        End Function

        Private Function BuildPropagatePermissionsDiv() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            PropagatePermissionsDiv = div
            div.ID = "PropagatePermissionsDiv"
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                Space(48) & "<strong>Propagate Permissions Downwards</strong> (by checking this option, permissions on this Folder will be propagated down to all nested Password Lists and Folders)<br />" & vbCrLf & vbCrLf &
                Space(48)))
            parser.AddParsedSubObject(BuildAllowPermissionProp())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(44)))
            Return div
        End Function

        Private Function BuildInheritPermissionsDiv() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            InheritPermissionsDiv = div
            div.ID = "InheritPermissionsDiv"
            div.Visible = False
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                Space(48) & "<img src=""/images/red-info-16.png"" /><strong> Note: </strong> This folder will inherit permissions from its upper-level folder." & vbCrLf &
                Space(44)))
            Return div
        End Function

        Private Function BuildManageFolderPermissionsDiv() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            ManageFolderPermissionsDiv = div
            div.ID = "ManageFolderPermissionsDiv"
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                Space(40) & "<fieldset style=""height: 100%;"">" & vbCrLf &
                Space(40) & "<legend class=""title"">Folder Permission Model</legend>" & vbCrLf & vbCrLf &
                Space(44)))
            parser.AddParsedSubObject(BuildFolderPermissionsDescriptionDiv())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(58) & vbCrLf & Space(44)))
            parser.AddParsedSubObject(BuildManualFolderPermissionsDiv())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(44) & vbCrLf & Space(44)))
            parser.AddParsedSubObject(BuildPropagatePermissionsDiv())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & Space(44)))
            parser.AddParsedSubObject(BuildInheritPermissionsDiv())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                Space(40) & "</fieldset>" & Space(39) & vbCrLf & vbCrLf &
                Space(36)))
            Return div
        End Function

        Private Function BuildFolderDetailsPage() As Telerik.Web.UI.RadPageView
            Dim pageView As New Telerik.Web.UI.RadPageView()
            FolderDetailsPage = pageView
            pageView.ApplyStyleSheetSkin(Me)
            pageView.ID = "FolderDetailsPage"
            Dim parser As IParserAccessor = pageView
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                Space(32) & "<div style=""padding: 10px;"">" & vbCrLf &
                Space(36) & "Please specify appropriate details below, then click on the Save Button." & vbCrLf &
                Space(36) & "<br />" & vbCrLf & vbCrLf &
                Space(36) & "<fieldset style=""height: 100%;"">" & vbCrLf &
                Space(36) & "<legend class=""title"">Folder Settings</legend>" & vbCrLf &
                Space(40) & "<table cellpadding=""0"" cellspacing=""0"">" & vbCrLf &
                Space(45) & "<tr>" & vbCrLf &
                Space(48) & "<td style=""height: 30px; width: 135px;"">"))
            parser.AddParsedSubObject(BuildLabel1())
            parser.AddParsedSubObject(New LiteralControl("<span class=""requiredField"">*</span>" & vbCrLf &
                Space(48) & "</td>" & vbCrLf &
                Space(48) & "<td style=""height: 30px;"">"))
            parser.AddParsedSubObject(BuildFolder())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                Space(48) & "</td>" & vbCrLf &
                Space(44) & "</tr>" & vbCrLf &
                Space(44) & "<tr>" & vbCrLf &
                Space(48) & "<td style=""height: 30px; width: 135px;"">"))
            parser.AddParsedSubObject(BuildLabel3())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                Space(48) & "</td>" & vbCrLf &
                Space(48) & "<td style=""height: 30px;"">"))
            parser.AddParsedSubObject(BuildDescription())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                Space(48) & "</td>" & vbCrLf &
                Space(44) & "</tr>" & vbCrLf &
                Space(40) & "</table>" & vbCrLf & vbCrLf &
                Space(40) & "<br />" & vbCrLf & vbCrLf &
                Space(40) & "<strong>Prevent Non-Admin users from Dragging and Dropping this Folder in the Navigation Tree</strong><br />" & vbCrLf &
                Space(40)))
            parser.AddParsedSubObject(BuildPreventDragDrop())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(36) & "</fieldset>" & vbCrLf & vbCrLf & Space(36)))
            parser.AddParsedSubObject(BuildManageFolderPermissionsDiv())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(32) & "</div>" & vbCrLf & Space(28)))
            Return pageView
        End Function

        Private Function BuildRadEditor1() As Telerik.Web.UI.RadEditor
            Dim editor As New Telerik.Web.UI.RadEditor()
            RadEditor1 = editor
            editor.ApplyStyleSheetSkin(Me)
            editor.ID = "RadEditor1"
            editor.Skin = "Metro"
            editor.Height = New Unit(400.0, UnitType.Pixel)
            editor.AutoResizeHeight = False
            editor.Width = New Unit(665.0, UnitType.Pixel)
            editor.NewLineMode = Telerik.Web.UI.EditorNewLineModes.Br
            editor.ToolsFile = "~/App_Data/RadEditorToolbarBasic.xml"
            editor.ToolbarMode = Telerik.Web.UI.EditorToolbarMode.[Default]
            editor.EnableResize = False
            editor.BorderStyle = BorderStyle.None
            editor.StripFormattingOnPaste = Telerik.Web.UI.EditorStripFormattingOptions.AllExceptNewLines
            Dim cssFile As New Telerik.Web.UI.EditorCssFile()
            cssFile.Value = "~/App_Themes/EditorContentArea.css"
            editor.CssFiles.Add(cssFile)
            Return editor
        End Function

        Private Function BuildGuidePage() As Telerik.Web.UI.RadPageView
            Dim pageView As New Telerik.Web.UI.RadPageView()
            GuidePage = pageView
            pageView.ApplyStyleSheetSkin(Me)
            pageView.ID = "GuidePage"
            Dim parser As IParserAccessor = pageView
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(32)))
            parser.AddParsedSubObject(BuildRadEditor1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(28)))
            Return pageView
        End Function

        Private Function BuildRadMultiPage1() As Telerik.Web.UI.RadMultiPage
            Dim multiPage As New Telerik.Web.UI.RadMultiPage()
            RadMultiPage1 = multiPage
            multiPage.ApplyStyleSheetSkin(Me)
            multiPage.ID = "RadMultiPage1"
            multiPage.SelectedIndex = 0
            multiPage.Width = New Unit(675.0, UnitType.Pixel)
            multiPage.CssClass = "multiPage"
            Dim parser As IParserAccessor = multiPage
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf &
                Space(24) & "<!-- Beginning of Folder Details Tab -->" & vbCrLf & vbCrLf &
                Space(28)))
            parser.AddParsedSubObject(BuildFolderDetailsPage())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf &
                Space(24) & "<!-- End of Folder Details Tab -->" & vbCrLf & vbCrLf &
                Space(25) & "<!-- Beginning of Guide Tab -->" & vbCrLf &
                Space(28)))
            parser.AddParsedSubObject(BuildGuidePage())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf &
                Space(24) & "<!-- End of Guide Tab -->" & vbCrLf & vbCrLf &
                Space(24)))
            Return multiPage
        End Function

        Private Function BuildSaveButton() As LinkButton
            Dim button As New LinkButton()
            SaveButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "SaveButton"
            button.CssClass = "stLink2"
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(New LiteralControl("Save"))
            Return button
        End Function

        Private Function BuildSaveAddButton() As LinkButton
            Dim button As New LinkButton()
            SaveAddButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "SaveAddButton"
            button.CssClass = "stLink2"
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(New LiteralControl("Save & Add Another"))
            Return button
        End Function

        Private Function BuildCancelButton() As LinkButton
            Dim button As New LinkButton()
            CancelButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "CancelButton"
            button.CssClass = "stLink2"
            button.CausesValidation = False
            button.OnClientClick = "CancelButtonClicked();"
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(New LiteralControl("Cancel"))
            Return button
        End Function

        Private Function BuildHiddenSelectedTreeNode() As TextBox
            Dim box As New TextBox()
            HiddenSelectedTreeNode = box
            box.ApplyStyleSheetSkin(Me)
            box.ID = "HiddenSelectedTreeNode"
            DirectCast(box, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return box
        End Function

        Private Function BuildRequiredFieldValidator1() As RequiredFieldValidator
            Dim validator As New RequiredFieldValidator()
            RequiredFieldValidator1 = validator
            validator.ApplyStyleSheetSkin(Me)
            validator.ID = "RequiredFieldValidator1"
            validator.ControlToValidate = "Folder"
            validator.Display = ValidatorDisplay.None
            validator.ErrorMessage = "Folder is a required field"
            Return validator
        End Function

        Private Function BuildValidationSummary1() As ValidationSummary
            Dim summary As New ValidationSummary()
            ValidationSummary1 = summary
            summary.ApplyStyleSheetSkin(Me)
            summary.ID = "ValidationSummary1"
            summary.Height = New Unit(67.0, UnitType.Pixel)
            summary.ShowMessageBox = True
            summary.ShowSummary = False
            Return summary
        End Function

        Private Function BuildMainPanel() As Telerik.Web.UI.RadAjaxPanel
            Dim panel As New Telerik.Web.UI.RadAjaxPanel()
            MainPanel = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "MainPanel"
            panel.Width = New Unit(100.0, UnitType.Percentage)
            panel.Height = New Unit(100.0, UnitType.Percentage)
            panel.CssClass = "mainPanel"
            DirectCast(panel, IAttributeAccessor).SetAttribute("style", "overflow: auto;")
            Dim parser As IParserAccessor = panel
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                Space(8) & "<div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf &
                Space(12) & "<div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf &
                Space(9) & "<div class=""title"">"))
            parser.AddParsedSubObject(BuildImage2())
            parser.AddParsedSubObject(New LiteralControl("Add New Folder</div> " & vbCrLf &
                Space(9) & "<div class=""line"" style=""width: 190px;""></div>  " & vbCrLf &
                Space(8) & "<table>" & vbCrLf &
                Space(13) & "<tr>" & vbCrLf &
                Space(16) & "<td>To add a new folder, allowing you to organize your Password Lists in a structured way, please fill in the details below.<br /><br />" & vbCrLf &
                Space(16) & "</td>" & vbCrLf &
                Space(12) & "</tr>" & vbCrLf &
                Space(16) & "<tr><td style=""padding-left: 3px;"">" & vbCrLf &
                Space(25) & vbCrLf &
                Space(16)))
            parser.AddParsedSubObject(BuildRadTabStrip1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                Space(24) & "<!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf &
                Space(24)))
            parser.AddParsedSubObject(BuildRadMultiPage1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                Space(16) & "</td></tr>" & vbCrLf &
                Space(16) & "<tr><td align=""right"" style=""padding-top: 8px; padding-right: 2px;"">" & vbCrLf &
                Space(20)))
            parser.AddParsedSubObject(BuildSaveButton())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(20)))
            parser.AddParsedSubObject(BuildSaveAddButton())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(20)))
            parser.AddParsedSubObject(BuildCancelButton())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                Space(16) & "</td></tr>" & vbCrLf &
                Space(16) & "</table>" & vbCrLf &
                Space(9) & vbCrLf &
                Space(9) & "<!-- Beginning Hidden Fields -->" & vbCrLf &
                Space(8)))
            parser.AddParsedSubObject(BuildHiddenSelectedTreeNode())
            parser.AddParsedSubObject(New LiteralControl(" <!-- Used so we can store the selected tree node value from the page /navigation/passwords/aspx -->" & vbCrLf &
                Space(8) & "<!-- End Hidden Fields -->" & vbCrLf & vbCrLf &
                Space(8)))
            parser.AddParsedSubObject(BuildRequiredFieldValidator1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(8)))
            parser.AddParsedSubObject(BuildValidationSummary1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf &
                Space(8) & "</div>" & vbCrLf &
                Space(12) & "</div>" & vbCrLf &
                Space(7)))
            Return panel
        End Function

        Private Function BuildPopUpMessage() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            PopUpMessage = div
            div.ID = "PopUpMessage"
            DirectCast(div, IAttributeAccessor).SetAttribute("class", "popupmessage")
            Return div
        End Function

        Private Function BuildForm1() As HtmlForm
            Dim htmlForm As New HtmlForm()
            form1 = htmlForm
            htmlForm.ID = "form1"
            Dim parser As IParserAccessor = htmlForm
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(5)))
            parser.AddParsedSubObject(BuildRadScriptManager1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(5)))
            parser.AddParsedSubObject(BuildRadAjaxManager1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                Space(4) & "<div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf &
                Space(8)))
            parser.AddParsedSubObject(BuildMainPanel())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & Space(8) & "</div>" & vbCrLf & Space(8)))
            parser.AddParsedSubObject(BuildPopUpMessage())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(4)))
            Return htmlForm
        End Function

        Private Sub BuildControlTree(pageControl As passwords_shared_addfolder_aspx)
            pageControl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
            InitializeCulture()
            Dim parser As IParserAccessor = pageControl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf &
                "<!DOCTYPE html>" & vbCrLf & vbCrLf &
                "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
            parser.AddParsedSubObject(BuildHead1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & Space(4)))
            parser.AddParsedSubObject(BuildForm1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>"))
        End Sub

        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(_stringResource, 0)
            BuildControlTree(Me)
            Me.AddWrappedFileDependencies(_fileDependencies)
            Request.ValidateInput()
        End Sub

        Public Overrides Function GetTypeHashCode() As Integer
            Return -1698341816
        End Function

        Public Overrides Sub ProcessRequest(context As HttpContext)
            MyBase.ProcessRequest(context)
        End Sub

    End Class

End Namespace
