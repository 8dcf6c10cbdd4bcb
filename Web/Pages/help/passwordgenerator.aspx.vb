Imports Telerik.Web.UI

Partial Public Class help_passwordgenerator
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected WithEvents Head1 As HtmlControls.HtmlHead
    Protected WithEvents litHead As WebControls.Literal
    Protected WithEvents RadCodeBlock1 As RadCodeBlock
    Protected WithEvents RadScriptManager1 As RadScriptManager
    Protected WithEvents MainPanel As RadAjaxPanel
    Protected WithEvents form1 As HtmlControls.HtmlForm
    Protected WithEvents Image2 As WebControls.Image
    Protected WithEvents RadTabStrip1 As RadTabStrip
    Protected WithEvents RadMultiPage1 As RadMultiPage
    Protected WithEvents AlphaSpecPage As RadPageView
    Protected WithEvents WordPhrasePage As RadPageView
    Protected WithEvents Button2 As WebControls.LinkButton
    Protected WithEvents IncludeAlphaSpecial As WebControls.CheckBox
    Protected WithEvents MinLength As WebControls.TextBox
    Protected WithEvents MaxLength As WebControls.TextBox
    Protected WithEvents LowerCaseChars As WebControls.CheckBox
    Protected WithEvents UpperCaseChars As WebControls.CheckBox
    Protected WithEvents NumberChars As WebControls.CheckBox
    Protected WithEvents IncludeHigherAlphaRatio As WebControls.CheckBox
    Protected WithEvents IncludeAmbiguousChars As WebControls.CheckBox
    Protected WithEvents PG_ExcludeChars As WebControls.TextBox
    Protected WithEvents IncludeSpecialChars As WebControls.CheckBox
    Protected WithEvents SpecialChars As WebControls.TextBox
    Protected WithEvents IncludeBrackets As WebControls.CheckBox
    Protected WithEvents BracketChars As WebControls.TextBox
    Protected WithEvents GeneratePattern As WebControls.CheckBox
    Protected WithEvents Pattern As WebControls.TextBox
    Protected WithEvents IncludeWordPhrases As WebControls.CheckBox
    Protected WithEvents NumberOfWords As WebControls.TextBox
    Protected WithEvents MaxWordLength As WebControls.TextBox
    Protected WithEvents PrefixAppend As WebControls.RadioButtonList
    Protected WithEvents SeparateWords As WebControls.RadioButtonList

    ''' <summary>Shows the options of the generator policy given as ?PasswordGeneratorID=, read-only.</summary>
    Protected Sub Page_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Common.QuerySessionStatus(Request.Url.AbsolutePath)
        If Page.IsPostBack Then Exit Sub
        litHead.Text = Environment.NewLine & Common.ReturnCSSStyling()
        Dim Policy As DataTable = PasswordGenerator.QueryPasswordGenerators(Request.QueryString("PasswordGeneratorID"))
        If Policy.Rows.Count = 0 Then Exit Sub
        Dim row As DataRow = Policy.Rows(0)
        IncludeAlphaSpecial.Checked = row("IncludeAlphaSpecial")
        MinLength.Text = row("MinLength")
        MaxLength.Text = row("MaxLength")
        LowerCaseChars.Checked = row("LowerCaseChars")
        UpperCaseChars.Checked = row("UpperCaseChars")
        NumberChars.Checked = row("NumberChars")
        IncludeHigherAlphaRatio.Checked = row("IncludeHigherAlphaRatio")
        IncludeAmbiguousChars.Checked = row("IncludeAmbiguousChars")
        PG_ExcludeChars.Text = row("PG_ExcludeChars")
        IncludeSpecialChars.Checked = row("IncludeSpecialChars")
        SpecialChars.Text = row("SpecialChars")
        IncludeBrackets.Checked = row("IncludeBrackets")
        BracketChars.Text = row("BracketChars")
        GeneratePattern.Checked = row("GeneratePattern")
        Pattern.Text = row("Pattern")
        IncludeWordPhrases.Checked = row("IncludeWordPhrases")
        NumberOfWords.Text = row("NumberOfWords")
        MaxWordLength.Text = row("MaxWordLength")
        PrefixAppend.SelectedValue = row("PrefixAppend")
        SeparateWords.SelectedValue = row("SeparateWords")
        If Not IncludeAlphaSpecial.Checked AndAlso IncludeWordPhrases.Checked Then
            RadTabStrip1.SelectedIndex = 1
            RadMultiPage1.SelectedIndex = 1
        End If
    End Sub

End Class
