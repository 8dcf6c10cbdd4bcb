Imports Telerik.Web.UI

''' <summary>Setup wizard shell: the stage tree on the left, the current stage's page on the right (chosen by its script from Session("SetupStage")).</summary>
Public Class setup_defaultshell
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents litHead As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents RadCodeBlock3 As RadCodeBlock
    Protected WithEvents RadScriptManager1 As RadScriptManager
    Protected WithEvents RadAjaxManager1 As RadAjaxManager
    Protected WithEvents navigationPane As RadPane
    Protected WithEvents RadSplitbar1 As RadSplitBar
    Protected WithEvents contentPane As RadPane
    Protected WithEvents RadSplitter1 As RadSplitter
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    Protected Sub Page_Load(sender As Object, e As EventArgs) Handles Me.Load
        Setup.Read_SetupStage()
        litHead.Text = Environment.NewLine & Common.ReturnCSSStyling()
    End Sub

End Class
