// The rest of the edit password page's code-behind (its other part is editpassword.aspx.cs): the controls,
// loading the record, saving it and generating values for generic password fields.
using System;
using System.Collections.Generic;
using System.Data;
using System.Web.UI;
using System.Web.UI.HtmlControls;
using System.Web.UI.WebControls;
using Passwordstate;
using Telerik.Web.UI;

public partial class passwords_Shared_editpassword
{
    protected HtmlHead Head1;
    protected HtmlForm form1;
    protected Literal litHead;
    protected RadCodeBlock RadCodeBlock1;
    protected RadScriptManager RadScriptManager1;
    protected RadAjaxPanel MainPanel;
    protected RadTabStrip RadTabStrip1;
    protected RadMultiPage RadMultiPage1;
    protected RadPageView PasswordDetailsPage, NotesPage, ActiveDirectoryPage;
    protected RadEditor RadEditor1;
    protected RadComboBox ImageComboBox;
    protected TextBox Title_Field, UserName, Description, URL, Password;
    protected TextBox GenericField1Password, GenericField2Password, GenericField3Password, GenericField4Password, GenericField5Password, GenericField6Password;
    protected TextBox GenericField1PasswordGeneratorID, GenericField2PasswordGeneratorID, GenericField3PasswordGeneratorID, GenericField4PasswordGeneratorID, GenericField5PasswordGeneratorID, GenericField6PasswordGeneratorID;
    protected Label GenericField1Label, GenericField2Label, GenericField3Label, GenericField4Label, GenericField5Label, GenericField6Label;
    protected ImageButton GenericField1VisibilityButton, GenericField2VisibilityButton, GenericField3VisibilityButton, GenericField4VisibilityButton, GenericField5VisibilityButton, GenericField6VisibilityButton;
    protected ImageButton GenericField1GeneratePasswordButton, GenericField2GeneratePasswordButton, GenericField3GeneratePasswordButton, GenericField4GeneratePasswordButton, GenericField5GeneratePasswordButton, GenericField6GeneratePasswordButton;
    protected HtmlGenericControl GenericField1Div, GenericField2Div, GenericField3Div, GenericField4Div, GenericField5Div, GenericField6Div, PopUpMessage;
    protected CheckBox UnlockAccountCheckbox, ChangePasswordFirstLoginCheckbox, DisableAccountCheckbox, EnableAccountCheckbox;
    protected Image CopyClipboard;
    protected Button SaveButton;

    public passwords_Shared_editpassword() { Load += Page_Load; }

    string ListID { get { return Convert.ToString(Session["PasswordListID"]); } }

    /// <summary>
    /// Loads the record (Session PasswordListID, PasswordID) on the first request, and on every request shows the list's generic fields 1
    /// to 6 (masked with reveal and generate buttons when they are password fields) and its Active Directory actions when it shows them.
    /// </summary>
    protected void Page_Load(object sender, EventArgs e)
    {
        Common.QuerySessionStatus(Request.Url.AbsolutePath);
        DataTable record = Passwordstate.Password.QueryPassword(ListID, Convert.ToString(Session["PasswordID"]));
        if (record.Rows.Count == 0)
        {
            Response.Redirect("/error/recordnotfound.aspx", true);
            return;
        }
        DataRow list = Passwordstate.Password.QueryPasswordListSettings(ListID).Rows[0];
        RadTabStrip1.Tabs[2].Visible = (bool)list["ShowActiveDirectoryActions"];
        for (int n = 1; n <= 6; n++)
        {
            bool secret = Convert.ToString(list["GenericField" + n + "FieldType"]) == "3";
            FindControl("GenericField" + n + "Div").Visible = (bool)list["GenericField" + n + "_Visible"];
            FindControl("GenericField" + n + "VisibilityButton").Visible = FindControl("GenericField" + n + "GeneratePasswordButton").Visible = secret;
            ((Label)FindControl("GenericField" + n + "Label")).Text = Convert.ToString(list["GenericField" + n + "_Label"]);
            if (IsPostBack) continue;
            var box = (TextBox)FindControl("GenericField" + n + "Password");
            box.Text = Convert.ToString(record.Rows[0]["GenericField" + n]);
            if (secret) box.TextMode = TextBoxMode.Password;
            box.Attributes.Add("value", box.Text);
            ((TextBox)FindControl("GenericField" + n + "PasswordGeneratorID")).Text = Convert.ToString(list["PasswordGeneratorID"]);
        }
        if (IsPostBack) return;
        litHead.Text = Environment.NewLine + Common.ReturnCSSStyling();
        foreach (string key in new[] { "CalculationWeightings", "PreferredPasswordLength", "MinimumLowerCaseCharacters", "MinimumNumericCharacters", "MinimumSymbolCharacters", "MinimumUpperCaseCharacters", "RequiresUpperAndLowerCase" })
            Session[key] = list[key];
        DataRow row = record.Rows[0];
        Session["PasswordList"] = row["PasswordList"];
        Title_Field.Text = Convert.ToString(row["Title"]);
        UserName.Text = Convert.ToString(row["UserName"]);
        Description.Text = Convert.ToString(row["Description"]);
        URL.Text = Convert.ToString(row["URL"]);
        Password.Attributes.Add("value", Convert.ToString(row["Password"]));
        RadEditor1.Content = Convert.ToString(row["Notes"]);
        ImageComboBox.Items.Add(new RadComboBoxItem("", ""));
    }

    /// <summary>
    /// Saves the changes (users with modify or administrator rights on the list; the password must meet the list's strength policy),
    /// keeping the former values as history, then runs the Active Directory actions ticked.
    /// </summary>
    protected void SaveButton_Click(object sender, EventArgs e)
    {
        string problem = Title_Field.Text == "" ? "Title is a required field." : Passwordstate.Password.CheckPasswordPolicy(ListID, Password.Text);
        if (Permission.QueryUserPermission(ListID) == "V") problem = "You do not have the required permissions to make changes to this password record.";
        PopUpMessage.InnerText = problem;
        if (problem != "") return;
        var values = new Dictionary<string, object> { { "Title", Title_Field.Text }, { "UserName", UserName.Text }, { "Description", Description.Text },
            { "URL", URL.Text }, { "Password", Password.Text }, { "Notes", RadEditor1.Content } };
        for (int n = 1; n <= 6; n++)
            if (FindControl("GenericField" + n + "Div").Visible) values["GenericField" + n] = ((TextBox)FindControl("GenericField" + n + "Password")).Text;
        Passwordstate.Password.UpdatePassword(Session["PasswordID"], values);
        if (UnlockAccountCheckbox.Checked || ChangePasswordFirstLoginCheckbox.Checked || DisableAccountCheckbox.Checked || EnableAccountCheckbox.Checked)
        {
            DataRow account = Passwordstate.Password.QueryPrivilegedAccount(Session["PasswordID"]).Rows[0];
            string domain = Convert.ToString(account["ADDomainLDAP"]);
            if (domain == "") domain = UserName.Text.Split('\\')[0];
            if (!ProcessActiveDirectoryActions(domain, Convert.ToString(account["UserName"]), Convert.ToString(account["Password"]))) return;
        }
        PopUpMessage.InnerText = "The password record '" + Title_Field.Text + "' was saved.";
        ScriptManager.RegisterStartupScript(this, GetType(), "Close", "GetRadWindow().close('Confirmed');", true);
    }

    /// <summary>A new value from the password generator policy (its options as [PasswordGenerators] holds them).</summary>
    protected string GeneratePassword(string generatorID)
    {
        DataTable generators = PasswordGenerator.QueryPasswordGenerators(generatorID);
        if (generators.Rows.Count == 0) return "";
        DataRow g = generators.Rows[0];
        return RandomPassword.Generate((bool)g["IncludeAlphaSpecial"], (bool)g["IncludeWordPhrases"], Convert.ToInt32(g["MinLength"]), Convert.ToInt32(g["MaxLength"]),
            (bool)g["LowerCaseChars"], (bool)g["UpperCaseChars"], (bool)g["NumberChars"], (bool)g["IncludeHigherAlphaRatio"], (bool)g["IncludeAmbiguousChars"],
            (bool)g["IncludeSpecialChars"], (string)g["SpecialChars"], (bool)g["IncludeBrackets"], (string)g["BracketChars"], Convert.ToInt32(g["NumberOfWords"]),
            Convert.ToInt32(g["MaxWordLength"]), (string)g["PrefixAppend"], (string)g["SeparateWords"], 0, (string)g["PG_ExcludeChars"], (bool)g["GeneratePattern"], (string)g["Pattern"]);
    }
}
