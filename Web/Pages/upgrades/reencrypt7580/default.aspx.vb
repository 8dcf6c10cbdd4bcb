Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

''' <summary>
''' Code-behind of upgrade step 3, re-encrypt data (part 016): the tables holding encrypted data are re-encrypted one at a
''' time with a key joined from new split secrets, each through the hidden TableNButton that the page's script posts back;
''' FinishButton then makes the new secrets the site's and goes on.
''' </summary>
Partial Public Class upgrades_reencrypt7580_Default
    Inherits System.Web.UI.Page

    Protected WithEvents litHead As Literal
    Protected WithEvents Head1 As HtmlHead
    Protected WithEvents RadCodeBlock1 As RadCodeBlock
    Protected WithEvents RadScriptManager1 As RadScriptManager
    Protected WithEvents RadAjaxManager1 As RadAjaxManager
    Protected WithEvents PasswordstateLogo As HtmlImage
    Protected WithEvents Image2 As Image
    Protected WithEvents RadGrid1 As RadGrid
    Protected WithEvents StatusLabel As Label
    Protected WithEvents BeginUpgradeButton, UpgradeButton, FinishButton As LinkButton
    Protected WithEvents Table1Button, Table2Button, Table3Button, Table4Button, Table5Button, Table6Button, Table7Button, Table8Button, Table9Button,
        Table10Button, Table11Button, Table12Button, Table13Button, Table14Button, Table15Button, Table16Button, Table17Button, Table18Button,
        Table19Button, Table20Button, Table21Button, Table22Button, Table23Button, Table24Button, Table25Button, Table26Button, Table27Button As LinkButton
    Protected WithEvents PopUpMessage As HtmlGenericControl
    Protected WithEvents form1 As HtmlForm

    ''' <summary>The grid's rows (the tables and their status), kept for the run.</summary>
    Private ReadOnly Property Tables As DataTable
        Get
            Return Session("ReEncryptTables")
        End Get
    End Property

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            Passwordstate.Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)
            litHead.Text = Environment.NewLine & Passwordstate.Common.ReturnCSSStyling()
            Session("ReEncryptTables") = Passwordstate.Upgrade.QueryReEncryptionTables()
        End If
    End Sub

    Protected Sub RadGrid1_NeedDataSource(sender As Object, e As GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource
        RadGrid1.DataSource = Tables
    End Sub

    ''' <summary>The icon of a table's status.</summary>
    Protected Function ReturnStatusImage(Status As Object) As String
        Return {"~/images/black-clock-16.png", "~/images/green-tick-16.png", "~/images/red-cross-16.png"}(CInt(Status))
    End Function

    Protected Sub BeginUpgradeButton_Click(sender As Object, e As EventArgs) Handles BeginUpgradeButton.Click
        Session("ReEncryptSecrets") = Passwordstate.Upgrade.NewSplitSecrets()
        BeginUpgradeButton.Enabled = False
        BeginUpgradeButton.CssClass = "stLink2_Disabled"
        BeginUpgradeButton.Text = "Please Wait..."
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "ProcessTable", "ProcessTable('Table1Button');", True)
    End Sub

    ''' <summary>Re-encrypts the table of the button's row, then goes on with the next table, or finishes after the last; a failure stops the run.</summary>
    Protected Sub TableButton_Click(sender As Object, e As EventArgs) Handles Table1Button.Click, Table2Button.Click, Table3Button.Click, Table4Button.Click,
            Table5Button.Click, Table6Button.Click, Table7Button.Click, Table8Button.Click, Table9Button.Click, Table10Button.Click, Table11Button.Click,
            Table12Button.Click, Table13Button.Click, Table14Button.Click, Table15Button.Click, Table16Button.Click, Table17Button.Click, Table18Button.Click,
            Table19Button.Click, Table20Button.Click, Table21Button.Click, Table22Button.Click, Table23Button.Click, Table24Button.Click, Table25Button.Click,
            Table26Button.Click, Table27Button.Click
        Dim N As Integer = CInt(sender.ID.Replace("Table", "").Replace("Button", ""))
        Dim Row As DataRow = Tables.Rows(N - 1)
        BeginUpgradeButton.Enabled = False
        BeginUpgradeButton.CssClass = "stLink2_Disabled"
        BeginUpgradeButton.Text = "Please Wait..."
        Try
            Passwordstate.Upgrade.ReEncryptTable(Row("TableName"), Session("ReEncryptSecrets"))
            Row("Status") = 1
            StatusLabel.Text = "Status: Table '" & Row("TableName") & "' re-encrypted (" & N & " of " & Tables.Rows.Count & ")."
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "ProcessTable", If(N < Tables.Rows.Count, "ProcessTable('Table" & (N + 1) & "Button');", "FinishProcessing();"), True)
        Catch ex As Exception
            Row("Status") = 2
            StatusLabel.Text = "Status: Table '" & Row("TableName") & "' could not be re-encrypted: " & HttpUtility.HtmlEncode(ex.Message)
        End Try
        RadGrid1.Rebind()
    End Sub

    Protected Sub FinishButton_Click(sender As Object, e As EventArgs) Handles FinishButton.Click
        Passwordstate.Upgrade.CompleteReEncryption(Session("ReEncryptSecrets"))
        Session.Remove("ReEncryptSecrets")
        Response.Redirect("/", False)
    End Sub

End Class
