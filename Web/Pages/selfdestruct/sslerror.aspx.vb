''' <summary>Code-behind of the Self Destruct Message HTTPS error page (part 039): its generated class ASP.selfdestruct_sslerror_aspx builds the controls.</summary>
Public Class sslerror
    Inherits System.Web.UI.Page

    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents litHead As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents PasswordstateLogo As Global.System.Web.UI.HtmlControls.HtmlImage
    Protected WithEvents Image2 As Global.System.Web.UI.WebControls.Image
    Protected WithEvents SelfDestrucMessage As Global.System.Web.UI.WebControls.Label
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        litHead.Text = Environment.NewLine & Passwordstate.Common.ReturnCSSStyling()
    End Sub

End Class
