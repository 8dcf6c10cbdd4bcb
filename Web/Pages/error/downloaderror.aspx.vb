' Backs the download-error page: the first load writes shared CSS styling into the head literal,
' and the restart link redirects to the upgrades start page.
Imports Passwordstate.Security
Imports System.Data.SqlClient
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports System.Web.Mail

Partial Class error_downloaderror
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected Sub Page_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        ' Postbacks skip this, and litHead's text persists through view state.
        If Not Page.IsPostBack Then
            litHead.Text = Environment.NewLine & Passwordstate.Common.ReturnCSSStyling()

        End If
    End Sub

    Protected Sub RestartButton_Click(sender As Object, e As EventArgs) Handles RestartButton.Click
        Response.Redirect("/upgrades/default.aspx")
    End Sub

End Class
