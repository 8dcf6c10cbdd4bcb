' Builds the administration navigation page. On the first load it checks the session, writes
' shared CSS into the page head and greys out each tree entry that the signed-in user's role flags
' do not allow. Role flags are read from session values set elsewhere, and each flag maps to one
' or more nodes that DisableNode finds by their display text. An AJAX request with the argument
' RefreshAdminTree selects the home node again and re-renders the tree in the response.
Imports Microsoft.VisualBasic
Imports System.Data.SqlClient
Imports System.Web.UI
Imports System.Web.UI.WebControls 
Imports System.Collections.Generic
Imports Telerik.Web.UI
Imports Passwordstate

Partial Class navigation_administration 
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected WithEvents litHead As System.Web.UI.WebControls.Literal
    Protected WithEvents RadCodeBlock1 As Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManager
    ''' <summary>
    ''' The display texts of this tree's nodes are the lookup keys used by ShowHideTreeNotes,
    ''' DisableNode and the AJAX handler.
    ''' </summary>
    Protected WithEvents RadTreeView1 As Telerik.Web.UI.RadTreeView
    Protected WithEvents MainPanel As Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents form1 As System.Web.UI.HtmlControls.HtmlForm

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Runs only on the first request, not on postbacks.
        If Not Page.IsPostBack Then

            Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            litHead.Text = Environment.NewLine & Common.ReturnCSSStyling

            ' The emergency access account skips all role checks, so every node stays enabled for
            ' it.
            If Session("UserID") <> "Passwordstate\EmergencyAccess" Then
                ShowHideTreeNotes()
            End If

        End If
    End Sub

    Protected Sub RadAjaxManager1_AjaxRequest(ByVal sender As Object, ByVal e As Telerik.Web.UI.AjaxRequestEventArgs) Handles RadAjaxManager1.AjaxRequest
        If e.Argument = "RefreshAdminTree" Then
            RadTreeView1.FindNodeByText("Administration Home").Selected = True
            ' Registering the tree as updated by the AJAX manager makes this callback's response
            ' re-render it, so the new selection appears on the client.
            RadAjaxManager1.AjaxSettings.AddAjaxSetting(RadAjaxManager1, RadTreeView1)
        End If
    End Sub

    ''' <summary>
    ''' Each role flag is compared with False. A flag missing from the session also compares equal
    ''' to False under late binding, so a missing role disables its nodes. One flag can cover
    ''' several nodes; for example, lacking Role_SystemSettings greys out ten entries.
    ''' </summary>
    Sub ShowHideTreeNotes()

        If Session("Role_UserAccounts") = False Then
            DisableNode("User Accounts")
            DisableNode("User Account Policies")
        End If

        If Session("Role_SecurityAdministrators") = False Then
            DisableNode("Security Administrators")
        End If

        If Session("Role_SecurityGroups") = False Then
            DisableNode("Security Groups")
        End If

        If Session("Role_PasswordLists") = False Then
            DisableNode("Password Lists")
            DisableNode("Images and Account Types")
            DisableNode("Password Folders")
            DisableNode("Password List Templates")
        End If

        If Session("Role_Reporting") = False Then
            DisableNode("Reporting")
        End If

        If Session("Role_ExportPasswords") = False Then
            DisableNode("Export All Passwords")
        End If

        If Session("Role_Auditing") = False Then
            DisableNode("Auditing")
            DisableNode("Auditing Graphs")
        End If

        If Session("Role_EmailTemplates") = False Then
            DisableNode("Email Templates")
            DisableNode("Email Notification Groups")
        End If

        If Session("Role_PasswordStrengthPolicy") = False Then
            DisableNode("Password Strength Policies")
        End If

        If Session("Role_BadPasswords") = False Then
            DisableNode("Bad Passwords")
        End If

        If Session("Role_PasswordGenerator") = False Then
            DisableNode("Password Generator Policies")
        End If


        If Session("Role_ADDomains") = False Then
            DisableNode("Active Directory Domains")
        End If

        If Session("Role_SystemSettings") = False Then
            DisableNode("Authorized Web Servers")
            DisableNode("System Settings")
            DisableNode("Backups and Upgrades")
            DisableNode("Host Types & Operating Systems")
            DisableNode("Menu Access")
            DisableNode("Privileged Account Credentials")
            DisableNode("Password Resets")
            DisableNode("Browser Extension Settings")
            DisableNode("Error Console")
            DisableNode("Encryption Keys")
        End If

        If Session("Role_EmergencyAccess") = False Then
            DisableNode("Emergency Access")
        End If

        If Session("Role_Licensing") = False Then
            DisableNode("License Information")
        End If


    End Sub

    ''' <summary>
    ''' NodeName must exactly match an existing node's text, because FindNodeByText returns Nothing
    ''' otherwise and the first assignment would throw. Clearing Value removes the value the node
    ''' carries, while the grey colour, italics and tooltip show the user that the entry is
    ''' unavailable.
    ''' </summary>
    Sub DisableNode(ByVal NodeName As String)
        RadTreeView1.FindNodeByText(NodeName).Enabled = False
        RadTreeView1.FindNodeByText(NodeName).Value = ""
        RadTreeView1.FindNodeByText(NodeName).ForeColor = System.Drawing.Color.DarkGray
        RadTreeView1.FindNodeByText(NodeName).Font.Italic = True
        RadTreeView1.FindNodeByText(NodeName).ToolTip = "This feature Is Not enabled for your account."
    End Sub

End Class
