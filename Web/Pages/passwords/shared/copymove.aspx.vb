Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

''' <summary>Copy or Move Password (part 011): the code-behind of the generated class ASP.passwords_shared_copymove_aspx.</summary>
Public Class passwords_shared_copymove
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected WithEvents Head1 As HtmlHead
    Protected WithEvents litHead As Literal
    Protected WithEvents form1 As HtmlForm
    Protected WithEvents RadCodeBlock1 As RadCodeBlock
    Protected WithEvents RadCodeBlock3 As RadCodeBlock
    Protected WithEvents RadScriptManager1 As RadScriptManager
    Protected WithEvents RadAjaxManager1 As RadAjaxManager
    Protected WithEvents MainPanel As RadAjaxPanel
    Protected WithEvents Image2 As Image
    Protected WithEvents PasswordResetsNotification As HtmlGenericControl
    Protected WithEvents CopyMoveRadioList As RadioButtonList
    Protected WithEvents RadComboBox1 As RadTextBox
    Protected WithEvents SearchButton As ImageButton
    Protected WithEvents EraseButton As ImageButton
    Protected WithEvents RadTreeView1 As RadTreeView
    Protected WithEvents SaveChangesButton As LinkButton
    Protected WithEvents SaveButton As LinkButton
    Protected WithEvents CancelButton As LinkButton

    Protected Sub Page_Load(sender As Object, e As EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)
            litHead.Text = Environment.NewLine & Common.ReturnCSSStyling()
            ' A record enabled for password resets can only be moved; a user with view access only can copy it, not move it.
            If Password.QueryPasswordResetEnabled(Session("PasswordID")) Then
                PasswordResetsNotification.Visible = True
                CopyMoveRadioList.SelectedValue = "Move"
            End If
            If Session("CopyMoveForViewAccess") = True Then CopyMoveRadioList.Items.Remove(CopyMoveRadioList.Items.FindByValue("Move"))
            BindTree()
        End If
    End Sub

    ''' <summary>Fills the tree with the password lists the user may add to (Modify or Administrator rights) whose name holds the quick
    ''' navigation text, under their folders.</summary>
    Private Sub BindTree()
        RadTreeView1.Nodes.Clear()
        AddNodes(PasswordList.QueryNavigationTree(), 0, RadTreeView1.Nodes)
    End Sub

    ''' <summary>Adds the nodes under the folder ParentID (0: the root), a folder only when it holds such a list; False when none.</summary>
    Private Function AddNodes(Nodes As DataTable, ParentID As Integer, Into As RadTreeNodeCollection) As Boolean
        For Each Row As DataRow In Nodes.Select("ParentID = " & ParentID)
            Dim Node As New RadTreeNode() With {.Text = Row("PasswordList"), .Value = Row("PasswordListID")}
            If Row("IsFolder") = True Then
                Node.Enabled = False
                Node.Expanded = True
                Into.Add(Node)
                If Not AddNodes(Nodes, Row("PasswordListID"), Node.Nodes) Then Into.Remove(Node)
            ElseIf {"M", "A"}.Contains("" & Row("Permissions")) AndAlso Node.Text.IndexOf(RadComboBox1.Text, StringComparison.CurrentCultureIgnoreCase) >= 0 Then
                Into.Add(Node)
            End If
        Next
        Return Into.Count > 0
    End Function

    ''' <summary>A click on a list picks it as the destination (the tree marks the clicked node selected).</summary>
    Protected Sub RadTreeView1_NodeClick(sender As Object, e As RadTreeNodeEventArgs) Handles RadTreeView1.NodeClick
    End Sub

    Protected Sub SearchButton_Click(sender As Object, e As ImageClickEventArgs) Handles SearchButton.Click
        Search()
    End Sub

    Protected Sub RadComboBox1_TextChanged(sender As Object, e As EventArgs) Handles RadComboBox1.TextChanged
        Search()
    End Sub

    Private Sub Search()
        EraseButton.Visible = RadComboBox1.Text <> ""
        BindTree()
    End Sub

    Protected Sub EraseButton_Click(sender As Object, e As ImageClickEventArgs) Handles EraseButton.Click
        RadComboBox1.Text = ""
        Search()
    End Sub

    ''' <summary>Copies, copies and links or moves the password into the picked list, then refreshes the grid it came from and closes.</summary>
    Protected Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click, SaveChangesButton.Click
        If RadTreeView1.SelectedNode Is Nothing Then
            RadAjaxManager1.Alert("Please select a Password List to copy or move this password to.")
        ElseIf Not Password.CopyMovePassword(Session("PasswordID"), RadTreeView1.SelectedNode.Value, CopyMoveRadioList.SelectedValue) Then
            PasswordResetsNotification.Visible = True
        Else
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "Saved", "top.frames['shell_frame']." & If(Request.QueryString("NavFrom") = "PasswordsHome", "refreshHomePageGrids", "refreshPasswordsGrid") &
                "('Password successfully copied or moved.'); GetRadWindow().close(""Confirmed"");", True)
        End If
    End Sub

    Protected Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "Cancel", "GetRadWindow().close();", True)
    End Sub

End Class
