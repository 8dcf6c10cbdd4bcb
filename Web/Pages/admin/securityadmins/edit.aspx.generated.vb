' Builds the whole control tree of the page that edits a user's or security group's administrator
' roles, appending each piece to its parent in render order through
' IParserAccessor.AddParsedSubObject. FrameworkInitialize calls BuildControlTree, which adds the
' document start, head, body start, form and document end to the page. Each Build method creates
' one control or one literal HTML fragment, stores named controls in the page's fields so the
' code-behind can reach them, and nests child builders. Literal fragments open and close HTML tags
' that span several controls, so the order of calls inside each builder is what keeps the markup
' well formed. The file-dependency list is computed by the first instance constructed and reused
' by every later request.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Public Class admin_securityadmins_edit_aspx
    Inherits Global.admin_securityadmins_edit

    ''' <summary>
    ''' Shared by every instance of the page, so only the first instance constructed builds the
    ''' dependency list; later instances skip that block.
    ''' </summary>
    Private Shared initialized As Boolean
    ''' <summary>
    ''' Holds the wrapped dependency list returned by GetWrappedFileDependencies;
    ''' FrameworkInitialize passes it to AddWrappedFileDependencies on every request, so it has to
    ''' be assigned before the first FrameworkInitialize, which the constructor ensures.
    ''' </summary>
    Private Shared fileDependencies As Object

    ''' <summary>
    ''' Sets the app-relative path that "~" URLs on this page resolve against. On first construction
    ''' only, it records the markup file and its code file as dependencies, so a change to either
    ''' makes the built page out of date.
    ''' </summary>
    <DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/admin/securityadmins/edit.aspx"
        If Not initialized Then
            Dim dependencies(1) As String
            dependencies(0) = "~/admin/securityadmins/edit.aspx"
            dependencies(1) = "~/admin/securityadmins/edit.aspx.vb"
            fileDependencies = GetWrappedFileDependencies(dependencies)
            ' Set only after fileDependencies is assigned, so an instance that finds the flag True
            ' also finds the list ready.
            initialized = True
        End If
        ' Runs on every construction, not just the first, because it sits outside the initialized
        ' check; it raises the script timeout of the current request to a very large value.
        Server.ScriptTimeout = 30000000
    End Sub

    ''' <summary>
    ''' Returning False turns off wiring page events to handlers by method name, so a load or init
    ''' handler in the code-behind runs only if it is attached explicitly, for example with a
    ''' Handles clause.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
        Get
            Return False
        End Get
    End Property

    ''' <summary>
    ''' First fragment of the output: blank lines, the HTML5 doctype and the opening html element,
    ''' which BuildDocumentEnd closes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function BuildDocumentStart() As LiteralControl
        Return New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
    End Function

    ''' <summary>
    ''' Stylesheet link placed first in the head; the "~" in Href is resolved against the page path
    ''' when the head renders, while rel and type are written as raw attributes through
    ''' IAttributeAccessor.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function BuildStyleSheetLink() As HtmlLink
        Dim link As New HtmlLink()
        link.Href = "~/App_Themes/stylesheet-7721.css"
        CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
        Return link
    End Function

    ''' <summary>
    ''' Loads jQuery and the site script library by root-relative paths, so unlike the stylesheet
    ''' they are not rebased through "~" and point at the site root whatever the application path
    ''' is.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function BuildScriptIncludes() As LiteralControl
        Return New LiteralControl(vbCrLf &
            "<script type=""text/javascript"" src=""/App_JScript/jquery-1.9.1.min.js""></script>" & vbCrLf &
            "<script type=""text/javascript"" src=""/App_JScript/cs_library-7623.min.js""></script>" & vbCrLf &
            "    ")
    End Function

    ''' <summary>
    ''' Empty title element; any title text has to be supplied at run time, for example through the
    ''' page's Title property.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function BuildTitle() As HtmlTitle
        Return New HtmlTitle()
    End Function

    ''' <summary>
    ''' Literal with ID litHead inside the head, stored in the litHead field so the code-behind can
    ''' add head markup; a Literal writes its Text unencoded by default, so whatever is placed there
    ''' reaches the page as raw HTML.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function BuildLitHead() As Literal
        Dim headLiteral As New Literal()
        litHead = headLiteral
        headLiteral.ID = "litHead"
        Return headLiteral
    End Function

    ''' <summary>
    ''' Client handlers for the role list box: RoleMouseOver reads the hovered item's text and asks
    ''' the shell_frame window in the top frame set to highlight a comma-separated set of node
    ''' indexes, and RoleMouseOut clears them. The case labels must match each item's Text exactly;
    ''' a renamed or added role with no matching case highlights nothing. Example: hovering
    ''' "Password Lists" calls highlightNodes with "17,14,19,20".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function BuildRoleScript() As LiteralControl
        Return New LiteralControl(vbCrLf &
            "   <script type=""text/javascript"">" & vbCrLf &
            "       " & vbCrLf &
            "       function RoleMouseOver(sender, args) {" & vbCrLf &
            "           var hoverItem = args.get_item().get_text();" & vbCrLf &
            vbCrLf &
            "           switch (hoverItem) {" & vbCrLf &
            "               case 'Active Directory Domains':" & vbCrLf &
            "                   top.frames['shell_frame'].highlightNodes('0');" & vbCrLf &
            "                   break;" & vbCrLf &
            vbCrLf &
            "               case 'Auditing':" & vbCrLf &
            "                   top.frames['shell_frame'].highlightNodes('1,2');" & vbCrLf &
            "                   break;" & vbCrLf &
            vbCrLf &
            "               case 'Bad Passwords':" & vbCrLf &
            "                   top.frames['shell_frame'].highlightNodes('5');" & vbCrLf &
            "                   break;" & vbCrLf &
            vbCrLf &
            "               case 'Email Templates':" & vbCrLf &
            "                   top.frames['shell_frame'].highlightNodes('7,8');" & vbCrLf &
            "                   break;" & vbCrLf &
            vbCrLf &
            "               case 'Emergency Access':" & vbCrLf &
            "                   top.frames['shell_frame'].highlightNodes('9');" & vbCrLf &
            "                   break;" & vbCrLf &
            vbCrLf &
            "               case 'Export All Passwords':" & vbCrLf &
            "                   top.frames['shell_frame'].highlightNodes('12');" & vbCrLf &
            "                   break;" & vbCrLf &
            vbCrLf &
            "               case 'Licensing':" & vbCrLf &
            "                   top.frames['shell_frame'].highlightNodes('15');" & vbCrLf &
            "                   break;" & vbCrLf &
            vbCrLf &
            "               case 'Password Generator':" & vbCrLf &
            "                   top.frames['shell_frame'].highlightNodes('18');" & vbCrLf &
            "                   break;" & vbCrLf &
            vbCrLf &
            "               case 'Password Lists':" & vbCrLf &
            "                   top.frames['shell_frame'].highlightNodes('17,14,19,20');" & vbCrLf &
            "                   break;" & vbCrLf &
            vbCrLf &
            "               case 'Password Strength Policy':" & vbCrLf &
            "                   top.frames['shell_frame'].highlightNodes('22');" & vbCrLf &
            "                   break;" & vbCrLf &
            vbCrLf &
            "               case 'Reporting':" & vbCrLf &
            "                   top.frames['shell_frame'].highlightNodes('24');" & vbCrLf &
            "                   break;" & vbCrLf &
            vbCrLf &
            "               case 'Security Administrators':" & vbCrLf &
            "                   top.frames['shell_frame'].highlightNodes('25');" & vbCrLf &
            "                   break;" & vbCrLf &
            vbCrLf &
            "               case 'Security Groups':" & vbCrLf &
            "                   top.frames['shell_frame'].highlightNodes('26');" & vbCrLf &
            "                   break;" & vbCrLf &
            vbCrLf &
            "               case 'System Settings':" & vbCrLf &
            "                   top.frames['shell_frame'].highlightNodes('3,4,6,10,11,13,16,21,23,27,30');" & vbCrLf &
            "                   break;" & vbCrLf &
            vbCrLf &
            "               case 'User Accounts':" & vbCrLf &
            "                   top.frames['shell_frame'].highlightNodes('28,29');" & vbCrLf &
            "                   break;" & vbCrLf &
            "           }" & vbCrLf &
            "       }" & vbCrLf &
            vbCrLf &
            "       function RoleMouseOut() {" & vbCrLf &
            "           top.frames['shell_frame'].removeHighlights();" & vbCrLf &
            "       }" & vbCrLf &
            "   </script>" & vbCrLf &
            "   ")
    End Function

    ''' <summary>
    ''' Creates the RadCodeBlock stored in RadCodeBlock2 and gives it the role script as its only
    ''' child, so the script renders inside the head through this block.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function BuildRadCodeBlock2() As RadCodeBlock
        Dim codeBlock As New RadCodeBlock()
        RadCodeBlock2 = codeBlock
        codeBlock.ID = "RadCodeBlock2"
        Dim script As LiteralControl = BuildRoleScript()
        Dim parser As IParserAccessor = codeBlock
        parser.AddParsedSubObject(script)
        Return codeBlock
    End Function

    ''' <summary>
    ''' Assembles the head in a fixed order: stylesheet link, script includes, title, litHead, then
    ''' the role-script block. Because the script includes come before litHead, markup injected
    ''' there can rely on jQuery already being loaded. Head1 is set before any children are added.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function BuildHead1() As HtmlHead
        Dim head As New HtmlHead("head")
        Head1 = head
        head.ID = "Head1"
        Dim link As HtmlLink = BuildStyleSheetLink()
        Dim scripts As LiteralControl
        Dim title As HtmlTitle
        Dim headLiteral As Literal
        Dim codeBlock As RadCodeBlock
        Dim parser As IParserAccessor = head
        parser.AddParsedSubObject(link)
        scripts = BuildScriptIncludes()
        parser.AddParsedSubObject(scripts)
        title = BuildTitle()
        parser.AddParsedSubObject(title)
        headLiteral = BuildLitHead()
        parser.AddParsedSubObject(headLiteral)
        codeBlock = BuildRadCodeBlock2()
        parser.AddParsedSubObject(codeBlock)
        Return head
    End Function

    ''' <summary>
    ''' Opens the body element; BuildDocumentEnd closes it after the form.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function BuildBodyStart() As LiteralControl
        Return New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
    End Function

    ''' <summary>
    ''' Whitespace only, so the first control in the form starts on its own line in the output.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function BuildFormStart() As LiteralControl
        Return New LiteralControl(vbCrLf & "         ")
    End Function

    ''' <summary>
    ''' Script manager stored in RadScriptManager1 and placed first in the form, ahead of the
    ''' RadAjaxPanel that relies on it for partial postbacks. AsyncPostBackTimeout of 3600 lets a
    ''' partial postback run for up to 3600 seconds, one hour, before the client gives up on it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function BuildRadScriptManager1() As RadScriptManager
        Dim scriptManager As New RadScriptManager()
        RadScriptManager1 = scriptManager
        scriptManager.ID = "RadScriptManager1"
        scriptManager.AsyncPostBackTimeout = 3600
        Return scriptManager
    End Function

    ''' <summary>
    ''' Opens outerPageContainer, which BuildHiddenFieldsStart closes right after MainPanel, so the
    ''' hidden fields sit outside this div.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function BuildOuterContainerStart() As LiteralControl
        Return New LiteralControl(vbCrLf & "     <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        ")
    End Function

    ''' <summary>
    ''' First content of MainPanel: opens innerPageContainer, paddingContainer and the title div;
    ''' BuildIntroText closes the title div after the icon, and BuildPanelEnd closes the other two.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function BuildInnerContainerStart() As LiteralControl
        Return New LiteralControl(vbCrLf &
            "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf &
            "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf &
            "         <div class=""title"">")
    End Function

    ''' <summary>
    ''' Title icon stored in Image2; ApplyStyleSheetSkin runs before the explicit properties, so
    ''' values set here override any skin from the theme, and every builder below follows the same
    ''' order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function BuildImage2() As Image
        Dim titleImage As New Image()
        Image2 = titleImage
        titleImage.ApplyStyleSheetSkin(Me)
        titleImage.ID = "Image2"
        titleImage.ImageUrl = "~/images/black-security-admins-16.png"
        titleImage.ImageAlign = ImageAlign.Baseline
        Return titleImage
    End Function

    ''' <summary>
    ''' Finishes the title div with the heading text, draws a 320-pixel rule and opens the outer
    ''' table whose first cell holds the instructions followed by OwnRecordLabel.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function BuildIntroText() As LiteralControl
        Return New LiteralControl("&nbsp;Modify Security Administrator Roles</div> " & vbCrLf &
            "    <div class=""line"" style=""width: 320px;""></div>  " & vbCrLf &
            "        <table>" & vbCrLf &
            "             <tr>" & vbCrLf &
            "                <td>To modify the Users or Security Groups Security Administrator roles, please make changes to the roles below and click on the 'Save' button.<br /><br />" & vbCrLf &
            "                ")
    End Function

    ''' <summary>
    ''' Warning placed in the instructions cell; it starts hidden and renders nothing until the
    ''' code-behind sets Visible to True. A Label writes its Text unencoded, so the br tags in it
    ''' come out as real line breaks.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function BuildOwnRecordLabel() As Label
        Dim noteLabel As New Label()
        OwnRecordLabel = noteLabel
        noteLabel.ApplyStyleSheetSkin(Me)
        noteLabel.ID = "OwnRecordLabel"
        noteLabel.CssClass = "requiredField"
        noteLabel.Visible = False
        noteLabel.Text = "Please Note: You are not allowed to make changes to your own account, or a security group you are a member of - you will need to ask another Security Administrator to do this for you.<br /><br />"
        Return noteLabel
    End Function

    ''' <summary>
    ''' Closes the instructions cell and opens three nested tables for the detail grid, whose first
    ''' cell, 175 pixels wide, holds Label5. Each fragment from here to BuildPanelEnd closes what
    ''' the one before opened, so dropping a builder from MainPanel leaves unbalanced tags; for
    ''' example, BuildUserSGCellStart closes Label5's cell and opens the cell for UserSGLabel.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function BuildDetailsTableStart() As LiteralControl
        Return New LiteralControl(vbCrLf &
            "                </td>" & vbCrLf &
            "            </tr>" & vbCrLf &
            "            <tr>" & vbCrLf &
            "                <td>" & vbCrLf &
            "                <table>" & vbCrLf &
            "                <tr><td>" & vbCrLf &
            "                <table>" & vbCrLf &
            "                        <tr>" & vbCrLf &
            "                            <td style=""height: 25px; width: 175px;"">")
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildLabel5() As Label
        Dim captionLabel As New Label()
        Label5 = captionLabel
        captionLabel.ApplyStyleSheetSkin(Me)
        captionLabel.ID = "Label5"
        captionLabel.Text = "User or Security Group :"
        Return captionLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildUserSGCellStart() As LiteralControl
        Return New LiteralControl("</td>" & vbCrLf & "                            <td style=""height: 25px;"">")
    End Function

    ''' <summary>
    ''' Bold label in the second cell of the name row, stored in UserSGLabel; it starts empty and
    ''' shows only what the code-behind writes into it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function BuildUserSGLabel() As Label
        Dim nameLabel As New Label()
        UserSGLabel = nameLabel
        nameLabel.ApplyStyleSheetSkin(Me)
        nameLabel.ID = "UserSGLabel"
        nameLabel.Text = ""
        nameLabel.Font.Bold = True
        Return nameLabel
    End Function

    ''' <summary>
    ''' Ends the name row and opens the roles row; its caption cell is top-aligned so "Roles :"
    ''' stays level with the first item when the list is tall.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function BuildRolesRowStart() As LiteralControl
        Return New LiteralControl("</td>" & vbCrLf &
            "                        </tr>" & vbCrLf &
            "                        <tr>" & vbCrLf &
            "                            <td style=""width: 150px; vertical-align: top"">")
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildLabel2() As Label
        Dim rolesLabel As New Label()
        Label2 = rolesLabel
        rolesLabel.ApplyStyleSheetSkin(Me)
        rolesLabel.ID = "Label2"
        rolesLabel.Text = "Roles :"
        Return rolesLabel
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildRolesCellStart() As LiteralControl
        Return New LiteralControl("</td>" & vbCrLf & "                            <td>" & vbCrLf & "                                ")
    End Function

    ''' <summary>
    ''' One of fifteen role items built the same way: Text is what the user sees and what
    ''' RoleMouseOver switches on, Value is the role key the server reads back, and Checked starts
    ''' True, so every role shows as selected unless later state changes it. A new role needs its
    ''' own builder, a call in BuildRoleItems and a matching case in the role script.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function BuildRoleItemADDomains() As RadListBoxItem
        Dim item As New RadListBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Active Directory Domains"
        item.Value = "Role_ADDomains"
        item.ImageUrl = "~/images/black-active-directory-16.png"
        item.Checked = True
        item.ToolTip = "Provides access to Active Directory Domains"
        Return item
    End Function

    ''' <summary>
    ''' Its hover case highlights two nodes, "1,2".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function BuildRoleItemAuditing() As RadListBoxItem
        Dim item As New RadListBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Auditing"
        item.Value = "Role_Auditing"
        item.ImageUrl = "~/images/black-auditing-16.png"
        item.Checked = True
        item.ToolTip = "Provides access to Auditing & Auditing Graphs"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildRoleItemBadPasswords() As RadListBoxItem
        Dim item As New RadListBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Bad Passwords"
        item.Value = "Role_BadPasswords"
        item.ImageUrl = "~/images/black-bad-passwords-16.png"
        item.Checked = True
        item.ToolTip = "Provides access to Bad Passwords"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildRoleItemEmailTemplates() As RadListBoxItem
        Dim item As New RadListBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Email Templates"
        item.Value = "Role_EmailTemplates"
        item.ImageUrl = "~/images/black-email-templates-16.png"
        item.Checked = True
        item.ToolTip = "Provides access to Email Notification Groups & Email Templates"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildRoleItemEmergencyAccess() As RadListBoxItem
        Dim item As New RadListBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Emergency Access"
        item.Value = "Role_EmergencyAccess"
        item.ImageUrl = "~/images/black-emergency-access-16.png"
        item.Checked = True
        item.ToolTip = "Provides access to Emergency Access"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildRoleItemExportPasswords() As RadListBoxItem
        Dim item As New RadListBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Export All Passwords"
        item.Value = "Role_ExportPasswords"
        item.ImageUrl = "~/images/black-export-16.png"
        item.Checked = True
        item.ToolTip = "Provides access to Export All Passwords"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildRoleItemLicensing() As RadListBoxItem
        Dim item As New RadListBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Licensing"
        item.Value = "Role_Licensing"
        item.ImageUrl = "~/images/black-licensing-16.png"
        item.Checked = True
        item.ToolTip = "Provides access to License Information"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildRoleItemPasswordGenerator() As RadListBoxItem
        Dim item As New RadListBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password Generator"
        item.Value = "Role_PasswordGenerator"
        item.ImageUrl = "~/images/black-password-generators-16.png"
        item.Checked = True
        item.ToolTip = "Provides access to Password Generator Policies"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildRoleItemPasswordLists() As RadListBoxItem
        Dim item As New RadListBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password Lists"
        item.Value = "Role_PasswordLists"
        item.ImageUrl = "~/images/black-password-lists-16.png"
        item.Checked = True
        item.ToolTip = "Provides access to Images and Account Types, Password Folders, Password Lists and Password List Templates"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildRoleItemPasswordStrengthPolicy() As RadListBoxItem
        Dim item As New RadListBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password Strength Policy"
        item.Value = "Role_PasswordStrengthPolicy"
        item.ImageUrl = "~/images/black-strength-policies-16.png"
        item.Checked = True
        item.ToolTip = "Provides access to Password Strength Policies"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildRoleItemReporting() As RadListBoxItem
        Dim item As New RadListBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reporting"
        item.Value = "Role_Reporting"
        item.ImageUrl = "~/images/black-reporting-16.png"
        item.Checked = True
        item.ToolTip = "Provides access to Reporting"
        Return item
    End Function

    ''' <summary>
    ''' Uses the same icon as the page's title image, Image2; no other role shares an icon with the
    ''' page.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function BuildRoleItemSecurityAdministrators() As RadListBoxItem
        Dim item As New RadListBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Security Administrators"
        item.Value = "Role_SecurityAdministrators"
        item.ImageUrl = "~/images/black-security-admins-16.png"
        item.Checked = True
        item.ToolTip = "Provides access to Security Administrators"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildRoleItemSecurityGroups() As RadListBoxItem
        Dim item As New RadListBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Security Groups"
        item.Value = "Role_SecurityGroups"
        item.ImageUrl = "~/images/black-security-groups-16.png"
        item.Checked = True
        item.ToolTip = "Provides access to Security Groups"
        Return item
    End Function

    ''' <summary>
    ''' Longest tooltip, naming each area the role covers; its hover case highlights eleven nodes,
    ''' more than any other role.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function BuildRoleItemSystemSettings() As RadListBoxItem
        Dim item As New RadListBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "System Settings"
        item.Value = "Role_SystemSettings"
        item.ImageUrl = "~/images/black-system-settings-16.png"
        item.Checked = True
        item.ToolTip = "Provides access to Authorized Web Servers, Backups and Upgrades, Browser Extension Settings, Encryption Keys, Error Console, Password Resets, Host Types & Operating Systems, Menu Access, Privileged Account Credentials and System Settings"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildRoleItemUserAccounts() As RadListBoxItem
        Dim item As New RadListBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "User Accounts"
        item.Value = "Role_UserAccounts"
        item.ImageUrl = "~/images/black-user-accounts-16.png"
        item.Checked = True
        item.ToolTip = "Provides access to User Accounts & User Account Policies"
        Return item
    End Function

    ''' <summary>
    ''' Adds the role items in alphabetical order of their Text; the list box shows items in the
    ''' order they are added, so the call order here is the display order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub BuildRoleItems(ByVal items As RadListBoxItemCollection)
        items.Add(BuildRoleItemADDomains())
        items.Add(BuildRoleItemAuditing())
        items.Add(BuildRoleItemBadPasswords())
        items.Add(BuildRoleItemEmailTemplates())
        items.Add(BuildRoleItemEmergencyAccess())
        items.Add(BuildRoleItemExportPasswords())
        items.Add(BuildRoleItemLicensing())
        items.Add(BuildRoleItemPasswordGenerator())
        items.Add(BuildRoleItemPasswordLists())
        items.Add(BuildRoleItemPasswordStrengthPolicy())
        items.Add(BuildRoleItemReporting())
        items.Add(BuildRoleItemSecurityAdministrators())
        items.Add(BuildRoleItemSecurityGroups())
        items.Add(BuildRoleItemSystemSettings())
        items.Add(BuildRoleItemUserAccounts())
    End Sub

    ''' <summary>
    ''' Role list stored in RolesListBox: checkboxes on, Metro skin, no border, 200 pixels wide.
    ''' OnClientMouseOver and OnClientMouseOut name the role script's functions by string, so
    ''' renaming either function there needs the same change here. Items are added last, after every
    ''' list setting is applied.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function BuildRolesListBox() As RadListBox
        Dim listBox As New RadListBox()
        RolesListBox = listBox
        listBox.ApplyStyleSheetSkin(Me)
        listBox.ID = "RolesListBox"
        listBox.CheckBoxes = True
        listBox.Width = New Unit(200.0R, UnitType.Pixel)
        listBox.Skin = "Metro"
        listBox.BorderStyle = BorderStyle.None
        listBox.BorderWidth = New Unit(0.0R, UnitType.Pixel)
        listBox.OnClientMouseOver = "RoleMouseOver"
        listBox.OnClientMouseOut = "RoleMouseOut"
        BuildRoleItems(listBox.Items)
        Return listBox
    End Function

    ''' <summary>
    ''' Closes the roles cell, its row and the innermost table, draws a rule row, then opens the
    ''' right-aligned cell that holds the two buttons.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function BuildButtonsRowStart() As LiteralControl
        Return New LiteralControl(vbCrLf &
            "                            </td>" & vbCrLf &
            "                        </tr>" & vbCrLf &
            "                    </table>" & vbCrLf &
            "                </td>" & vbCrLf &
            "                </tr>" & vbCrLf &
            "                <tr><td><div class=""line"" style=""margin-bottom: 5px !important;""></div></td></tr>" & vbCrLf &
            "                <tr><td align=""right"" style=""padding-right: 3px;"">" & vbCrLf &
            "                    ")
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildSaveText() As LiteralControl
        Return New LiteralControl("Save")
    End Function

    ''' <summary>
    ''' Save link button stored in SaveButton; its caption is a child literal added through
    ''' AddParsedSubObject rather than the Text property. It keeps CausesValidation at its default
    ''' of True, so any validators on the page would run on Save.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function BuildSaveButton() As LinkButton
        Dim button As New LinkButton()
        SaveButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "SaveButton"
        button.CssClass = "stLink2"
        Dim caption As LiteralControl = BuildSaveText()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(caption)
        Return button
    End Function

    ''' <summary>
    ''' Whitespace between the two buttons, which renders as a space separating the Save and Cancel
    ''' links.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function BuildButtonSpacer() As LiteralControl
        Return New LiteralControl(vbCrLf & "                    ")
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildCancelText() As LiteralControl
        Return New LiteralControl("Cancel")
    End Function

    ''' <summary>
    ''' Cancel link button stored in CancelButton; CausesValidation False lets it post back without
    ''' running page validation, even when the entered values would fail it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function BuildCancelButton() As LinkButton
        Dim button As New LinkButton()
        CancelButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "CancelButton"
        button.CssClass = "stLink2"
        button.CausesValidation = False
        Dim caption As LiteralControl = BuildCancelText()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(caption)
        Return button
    End Function

    ''' <summary>
    ''' Closes the button cell, the nested tables, the outer table and the paddingContainer and
    ''' innerPageContainer divs opened in BuildInnerContainerStart; it has to remain the last child
    ''' of MainPanel.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function BuildPanelEnd() As LiteralControl
        Return New LiteralControl(vbCrLf &
            "                </td></tr>" & vbCrLf &
            "                </table>" & vbCrLf &
            "                </td>" & vbCrLf &
            "            </tr>" & vbCrLf &
            "        </table>" & vbCrLf &
            "        </div>" & vbCrLf &
            "            </div>" & vbCrLf &
            "        ")
    End Function

    ''' <summary>
    ''' Wraps the editable content in a RadAjaxPanel stored in MainPanel, so postbacks from controls
    ''' inside it, such as Save and Cancel, can be handled as partial updates of the panel. It fills
    ''' its parent in both directions and scrolls through an inline overflow style. The child order
    ''' below is the render order and pairs each literal's open tags with a later literal's close
    ''' tags.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function BuildMainPanel() As RadAjaxPanel
        Dim panel As New RadAjaxPanel()
        MainPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "MainPanel"
        panel.Width = New Unit(100.0R, UnitType.Percentage)
        panel.Height = New Unit(100.0R, UnitType.Percentage)
        panel.CssClass = "mainPanel"
        CType(panel, IAttributeAccessor).SetAttribute("style", "overflow: auto;")
        Dim parser As IParserAccessor = panel
        parser.AddParsedSubObject(BuildInnerContainerStart())
        parser.AddParsedSubObject(BuildImage2())
        parser.AddParsedSubObject(BuildIntroText())
        parser.AddParsedSubObject(BuildOwnRecordLabel())
        parser.AddParsedSubObject(BuildDetailsTableStart())
        parser.AddParsedSubObject(BuildLabel5())
        parser.AddParsedSubObject(BuildUserSGCellStart())
        parser.AddParsedSubObject(BuildUserSGLabel())
        parser.AddParsedSubObject(BuildRolesRowStart())
        parser.AddParsedSubObject(BuildLabel2())
        parser.AddParsedSubObject(BuildRolesCellStart())
        parser.AddParsedSubObject(BuildRolesListBox())
        parser.AddParsedSubObject(BuildButtonsRowStart())
        parser.AddParsedSubObject(BuildSaveButton())
        parser.AddParsedSubObject(BuildButtonSpacer())
        parser.AddParsedSubObject(BuildCancelButton())
        parser.AddParsedSubObject(BuildPanelEnd())
        Return panel
    End Function

    ''' <summary>
    ''' Closes outerPageContainer and marks the start of the server-only fields with an HTML
    ''' comment.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function BuildHiddenFieldsStart() As LiteralControl
        Return New LiteralControl(vbCrLf & "        </div>" & vbCrLf & "         <!-- Beginning Hidden Fields -->" & vbCrLf & "        ")
    End Function

    ''' <summary>
    ''' Invisible TextBox stored in UserID: with Visible False it is not rendered, so the browser
    ''' neither sees nor posts it. A value the code-behind puts in Text is carried across postbacks
    ''' in view state, which BuildControlTree sets to always encrypt; FirstName and Surname below
    ''' work the same way.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function BuildUserID() As TextBox
        Dim field As New TextBox()
        UserID = field
        field.ApplyStyleSheetSkin(Me)
        field.ID = "UserID"
        field.Visible = False
        Return field
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildHiddenFieldSpacer1() As LiteralControl
        Return New LiteralControl(vbCrLf & "        ")
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildFirstName() As TextBox
        Dim field As New TextBox()
        FirstName = field
        field.ApplyStyleSheetSkin(Me)
        field.ID = "FirstName"
        field.Visible = False
        Return field
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildHiddenFieldSpacer2() As LiteralControl
        Return New LiteralControl(vbCrLf & "        ")
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildSurname() As TextBox
        Dim field As New TextBox()
        Surname = field
        field.ApplyStyleSheetSkin(Me)
        field.ID = "Surname"
        field.Visible = False
        Return field
    End Function

    <DebuggerNonUserCode()>
    Private Function BuildHiddenFieldsEnd() As LiteralControl
        Return New LiteralControl(vbCrLf & "    <!-- End Hidden Fields -->" & vbCrLf & "    ")
    End Function

    ''' <summary>
    ''' Form stored in form1, holding the script manager first, then outerPageContainer with
    ''' MainPanel, then the three hidden fields; every control that posts back lives inside it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function BuildForm1() As HtmlForm
        Dim form As New HtmlForm()
        form1 = form
        form.ID = "form1"
        Dim parser As IParserAccessor = form
        parser.AddParsedSubObject(BuildFormStart())
        parser.AddParsedSubObject(BuildRadScriptManager1())
        parser.AddParsedSubObject(BuildOuterContainerStart())
        parser.AddParsedSubObject(BuildMainPanel())
        parser.AddParsedSubObject(BuildHiddenFieldsStart())
        parser.AddParsedSubObject(BuildUserID())
        parser.AddParsedSubObject(BuildHiddenFieldSpacer1())
        parser.AddParsedSubObject(BuildFirstName())
        parser.AddParsedSubObject(BuildHiddenFieldSpacer2())
        parser.AddParsedSubObject(BuildSurname())
        parser.AddParsedSubObject(BuildHiddenFieldsEnd())
        Return form
    End Function

    ''' <summary>
    ''' Closes the body and html elements opened by BuildBodyStart and BuildDocumentStart.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function BuildDocumentEnd() As LiteralControl
        Return New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf)
    End Function

    ''' <summary>
    ''' Sets view state to always be encrypted and runs InitializeCulture before any control is
    ''' added, so culture settings apply while the tree is built. It then adds the five top-level
    ''' pieces in render order: document start, Head1, body start, form1, document end.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub BuildControlTree(ByVal page As admin_securityadmins_edit_aspx)
        page.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
        InitializeCulture()
        Dim parser As IParserAccessor = page
        parser.AddParsedSubObject(BuildDocumentStart())
        parser.AddParsedSubObject(BuildHead1())
        parser.AddParsedSubObject(BuildBodyStart())
        parser.AddParsedSubObject(BuildForm1())
        parser.AddParsedSubObject(BuildDocumentEnd())
    End Sub

    ''' <summary>
    ''' Runs before the page lifecycle events: the base call first, then the control tree, so fields
    ''' such as SaveButton and RolesListBox are set before any Init handler, then the file
    ''' dependencies. Request.ValidateInput turns on request validation, so form, query string and
    ''' cookie values are checked when first read.
    ''' </summary>
    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        BuildControlTree(Me)
        AddWrappedFileDependencies(fileDependencies)
        Request.ValidateInput()
    End Sub

    ''' <summary>
    ''' Reports a fixed integer as this page type's hash code instead of computing one at run time.
    ''' </summary>
    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 646097450
    End Function

    ''' <summary>
    ''' Hands the request to the base Page, which calls FrameworkInitialize above and then runs the
    ''' page lifecycle.
    ''' </summary>
    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
