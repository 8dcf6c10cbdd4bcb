Imports Telerik.Web.UI

''' <summary>Setup wizard navigation: the tree of setup stages in the shell's left pane.</summary>
Public Class setup_navigation_default
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents litHead As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents RadCodeBlock1 As RadCodeBlock
    Protected WithEvents RadScriptManager1 As RadScriptManager
    Protected WithEvents RadAjaxManager1 As RadAjaxManager
    Protected WithEvents RadTreeView1 As RadTreeView
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    Protected Sub Page_Load(sender As Object, e As EventArgs) Handles Me.Load
        Setup.Read_SetupStage()
        litHead.Text = Environment.NewLine & Common.ReturnCSSStyling()
    End Sub

End Class
