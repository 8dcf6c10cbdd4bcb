' On first load, puts the shared CSS styling into the head literal and shows either the horizontal
' or the vertical navigation menu, depending on the session setting.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Partial Class help_tips_tip2
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected Sub Page_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            litHead.Text = Environment.NewLine & Passwordstate.Common.ReturnCSSStyling()
            ' Any value other than "H", including a missing session entry, leads to the vertical
            ' menu.
            If Session("NavigationMenuType") = "H" Then
                VMenu.Visible = False
                HMenu.Visible = True
            Else
                VMenu.Visible = True
                HMenu.Visible = False
            End If
        End If
    End Sub
End Class
