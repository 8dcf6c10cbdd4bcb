' Code-behind for a page whose only logic writes shared CSS styling markup into a head literal
' when the page is first requested.
Imports System.Web.UI
Imports System.Web.UI.WebControls

Partial Public Class uapnotconfirmed
    Inherits System.Web.UI.Page

    Protected WithEvents litHead As System.Web.UI.WebControls.Literal
    Protected WithEvents Head1 As System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Telerik.Web.UI.RadScriptManager
    Protected WithEvents PasswordstateLogo As System.Web.UI.HtmlControls.HtmlImage
    Protected WithEvents Image2 As System.Web.UI.WebControls.Image
    Protected WithEvents ContinueButton As System.Web.UI.WebControls.LinkButton
    Protected WithEvents form1 As System.Web.UI.HtmlControls.HtmlForm

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Styling is written only on the initial request; postbacks leave the literal's existing
        ' text untouched.
        If Not Page.IsPostBack Then

            ' The leading newline puts the returned styling markup on its own line in the rendered
            ' head.
            litHead.Text = Environment.NewLine & Passwordstate.Common.ReturnCSSStyling()

        End If

    End Sub

End Class
