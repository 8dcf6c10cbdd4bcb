' On first load only, passes the page's own URL path to QuerySessionStatus and writes
' ReturnCSSStyling output into litHead.
Imports Passwordstate

Public Partial Class remotesessionlauncher_configurebrowser
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Page.IsPostBack = False Then
            QuerySessionStatus(Page.Request.Url.AbsolutePath)

            ' The text starts with a newline, so the styling begins on its own line in the head
            ' markup.
            litHead.Text = Environment.NewLine & ReturnCSSStyling()
        End If

    End Sub

End Class
