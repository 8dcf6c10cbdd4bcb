Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

''' <summary>Add Folder (part 004): the code-behind of the generated class ASP.passwords_shared_addfolder_aspx.</summary>
Public Class passwords_shared_addfolder
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected WithEvents litHead As Literal
    Protected WithEvents RadCodeBlock1 As Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As HtmlHead
    Protected WithEvents RadScriptManager1 As Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManager
    Protected WithEvents Image2 As Image
    Protected WithEvents RadTabStrip1 As Telerik.Web.UI.RadTabStrip
    Protected WithEvents Label1 As Label
    Protected WithEvents Folder As TextBox
    Protected WithEvents Label3 As Label
    Protected WithEvents Description As TextBox
    Protected WithEvents PreventDragDrop As RadioButtonList
    Protected WithEvents FolderPermissionsDescriptionDiv As HtmlGenericControl
    Protected WithEvents ManualFolderPermissions As RadioButtonList
    Protected WithEvents ManualFolderPermissionsDiv As HtmlGenericControl
    Protected WithEvents AllowPermissionProp As RadioButtonList
    Protected WithEvents PropagatePermissionsDiv As HtmlGenericControl
    Protected WithEvents InheritPermissionsDiv As HtmlGenericControl
    Protected WithEvents ManageFolderPermissionsDiv As HtmlGenericControl
    Protected WithEvents FolderDetailsPage As Telerik.Web.UI.RadPageView
    Protected WithEvents RadEditor1 As Telerik.Web.UI.RadEditor
    Protected WithEvents GuidePage As Telerik.Web.UI.RadPageView
    Protected WithEvents RadMultiPage1 As Telerik.Web.UI.RadMultiPage
    Protected WithEvents SaveButton As LinkButton
    Protected WithEvents SaveAddButton As LinkButton
    Protected WithEvents CancelButton As LinkButton
    Protected WithEvents HiddenSelectedTreeNode As TextBox
    Protected WithEvents RequiredFieldValidator1 As RequiredFieldValidator
    Protected WithEvents ValidationSummary1 As ValidationSummary
    Protected WithEvents MainPanel As Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents PopUpMessage As HtmlGenericControl
    Protected WithEvents form1 As HtmlForm

    ''' <summary>The node the folder is added under: the tree's selected node, else the NodeID the page was opened with.</summary>
    Private ReadOnly Property ParentNode As String
        Get
            Return If(HiddenSelectedTreeNode.Text <> "", HiddenSelectedTreeNode.Text, Request.QueryString("NodeID"))
        End Get
    End Property

    Protected Sub Page_Load(sender As Object, e As EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)
            litHead.Text = Environment.NewLine & Common.ReturnCSSStyling()

            ' Under a folder that propagates its permissions down, the new folder inherits them: no permission model to choose.
            Dim Parent As DataTable = PasswordList.QueryPasswordList(ParentNode)
            If Parent.Rows.Count = 1 AndAlso Parent.Rows(0)("PropagatePermissions") = True Then
                InheritPermissionsDiv.Visible = True
                ManualFolderPermissionsDiv.Visible = False
                PropagatePermissionsDiv.Visible = False
            End If
        End If
    End Sub

    Protected Sub ManualFolderPermissions_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ManualFolderPermissions.SelectedIndexChanged
        AllowPermissionProp.Enabled = ManualFolderPermissions.SelectedValue = "True"
        If Not AllowPermissionProp.Enabled Then AllowPermissionProp.SelectedValue = "False"
    End Sub

    Private Function SaveFolder() As Integer
        Return Passwordstate.Folder.AddFolder(Folder.Text, Description.Text, RadEditor1.Content, CBool(PreventDragDrop.SelectedValue),
                                              CBool(ManualFolderPermissions.SelectedValue), CBool(AllowPermissionProp.SelectedValue), ParentNode)
    End Function

    ''' <summary>Saves the folder, then the main page shows it (the navigation tree is built again) and the dialog is gone.</summary>
    Protected Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        If Not Page.IsValid Then Exit Sub
        Session("PasswordListID") = SaveFolder()
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "FolderSaved", "window.top.location.href = '/default.aspx?viewfolder=true';", True)
    End Sub

    ''' <summary>Saves the folder and keeps the page for the next one.</summary>
    Protected Sub SaveAddButton_Click(sender As Object, e As EventArgs) Handles SaveAddButton.Click
        If Not Page.IsValid Then Exit Sub
        SaveFolder()
        PopUpMessage.InnerText = "Folder '" & Folder.Text & "' added."
        Folder.Text = ""
        Description.Text = ""
        RadEditor1.Content = ""
    End Sub

End Class
