Imports Telerik.Web.UI

''' <summary>Code-behind of the Active Directory query error page (part 047): its generated class ASP.error_aderror_aspx builds the controls.</summary>
Public Class error_aderror
    Inherits System.Web.UI.Page

    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents litHead As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents RadScriptManager1 As RadScriptManager
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents RadCodeBlock1 As RadCodeBlock
    Protected WithEvents MainPanel As RadAjaxPanel
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            litHead.Text = Environment.NewLine & Passwordstate.Common.ReturnCSSStyling()
        End If
    End Sub

End Class
