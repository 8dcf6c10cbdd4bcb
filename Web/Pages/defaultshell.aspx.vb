Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Public Class defaultshell
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected WithEvents litHead As System.Web.UI.WebControls.Literal
    Protected WithEvents Head1 As System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents form1 As System.Web.UI.HtmlControls.HtmlForm
    Protected WithEvents RadCodeBlock3 As Telerik.Web.UI.RadCodeBlock
    Protected WithEvents RadScriptManager1 As Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManager
    Protected WithEvents RadSplitter1 As Telerik.Web.UI.RadSplitter
    Protected WithEvents navigationPane As Telerik.Web.UI.RadPane
    Protected WithEvents RadSplitbar1 As Telerik.Web.UI.RadSplitBar
    Protected WithEvents contentPane As Telerik.Web.UI.RadPane
    Protected WithEvents AjaxLoadingPanel1 As Telerik.Web.UI.RadAjaxLoadingPanel
    Protected WithEvents SaveRadSplitterBarButton As Telerik.Web.UI.RadButton

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            litHead.Text = Environment.NewLine & Common.ReturnCSSStyling()

            ' the page script finds the content pane by this id
            Session("contentPaneID") = contentPane.ClientID

            If Request.QueryString("MenuID") = "Administration" Then
                navigationPane.ContentUrl = "/navigation/administration.aspx"
                contentPane.ContentUrl = "/admin/default.aspx"
            End If

            ' the width of the navigation pane the user last left it at
            If Session("NavigationPaneWidth") > 0 Then
                navigationPane.Width = Unit.Pixel(Session("NavigationPaneWidth"))
            End If
        End If
    End Sub

    Protected Sub SaveRadSplitterBarButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveRadSplitterBarButton.Click
        Passwordstate.User.UpdateNavigationPaneWidth(CInt(navigationPane.Width.Value))
    End Sub

End Class
