// Code-behind of the add password page (/passwords/shared/addpassword.aspx), served by the generated class ASP.passwords_shared_addpassword_aspx.
using System;
using System.Collections.Generic;
using System.Data;
using System.DirectoryServices;
using System.Web.UI;
using System.Web.UI.HtmlControls;
using System.Web.UI.WebControls;
using Passwordstate;
using Telerik.Web.UI;

public partial class passwords_shared_addpassword : Page, System.Web.SessionState.IRequiresSessionState
{
    protected HtmlHead Head1;
    protected HtmlForm form1;
    protected Literal litHead;
    protected RadCodeBlock RadCodeBlock1, RadCodeBlock2;
    protected RadScriptManager RadScriptManager1;
    protected RadAjaxManager RadAjaxManager1;
    protected RadAjaxPanel MainPanel, PasswordPanel;
    protected Image Image2, ComplianceMandatoryImage, PreventBadPasswordUseImage, BadPasswordImage;
    protected Label TreePath, Label13, Label3, StrengthStatus, GenericField1Label, GenericField2Label, GenericField3Label, GenericField4Label, GenericField5Label, GenericField6Label, GenericField7Label, GenericField8Label, GenericField9Label, GenericField10Label;
    protected RadTabStrip RadTabStrip1;
    protected RadMultiPage RadMultiPage1;
    protected RadPageView PasswordDetailsPage, NotesPage, SecurityPage;
    protected RadEditor RadEditor1;
    protected RadDatePicker Raddatepicker1;
    protected RadComboBox ImageComboBox, CheckInHours;
    protected HtmlGenericControl PasswordIconsDiv, bottomPositionDiv, Notes_Required, NotesDiv, TitleDiv, PasswordResetDiv, AccountTypeDiv, DomainHostDiv, UserNameDiv, DescriptionDiv, URLDiv, ExpiryDateDiv, line1, line2, PopUpMessage, GenericField1Div, GenericField2Div, GenericField3Div, GenericField4Div, GenericField5Div, GenericField6Div, GenericField7Div, GenericField8Div, GenericField9Div, GenericField10Div;
    protected CheckBox RequiresCheckOut, ChangeOnCheckin, PasswordResetEnabled, PG_IncludeAlphaSpecial, PG_IncludeWordPhrases, LowerCaseChars, UpperCaseChars, NumberChars, IncludeHigherAlphaRatio, IncludeAmbiguousChars, IncludeSpecialChars, IncludeBrackets, PG_GeneratePattern, GenericField1_Visible, GenericField2_Visible, GenericField3_Visible, GenericField4_Visible, GenericField5_Visible, GenericField6_Visible, GenericField7_Visible, GenericField8_Visible, GenericField9_Visible, GenericField10_Visible;
    protected TextBox Title_Field, UserName, Description, DomainOrHost, URL, Password, ConfirmPassword, MinLength, MaxLength, SpecialChars, BracketChars, PG_NumberOfWords, PG_MaximumWordLength, PG_PrefixAppendWords, PG_SeparateWordsWith, PG_ExcludeChars, PG_Pattern, BadPasswords, BadPasswordFound, PasswordVisible, UserNameVisible, PasswordStrengthVisible, PrivilegedAccountID, UserHasPermissionsToPrivilegedAccountCredential, IE11PasswordFieldFix, GenericField1, GenericField2, GenericField3, GenericField4, GenericField5, GenericField6, GenericField7, GenericField8, GenericField9, GenericField10, GenericField1FieldType, GenericField2FieldType, GenericField3FieldType, GenericField4FieldType, GenericField5FieldType, GenericField6FieldType, GenericField7FieldType, GenericField8FieldType, GenericField9FieldType, GenericField10FieldType, GenericField1PasswordGeneratorID, GenericField2PasswordGeneratorID, GenericField3PasswordGeneratorID, GenericField4PasswordGeneratorID, GenericField5PasswordGeneratorID, GenericField6PasswordGeneratorID, GenericField7PasswordGeneratorID, GenericField8PasswordGeneratorID, GenericField9PasswordGeneratorID, GenericField10PasswordGeneratorID;
    protected HtmlInputHidden bottomPositionDivx, hiddenPasswordField, hidingClass;
    protected RequiredFieldValidator Title_RequiredFieldValidator, UserName_RequiredFieldValidator, Description_RequiredFieldValidator, GenericField1_RequiredFieldValidator, GenericField2_RequiredFieldValidator, GenericField3_RequiredFieldValidator, GenericField4_RequiredFieldValidator, GenericField5_RequiredFieldValidator, GenericField6_RequiredFieldValidator, GenericField7_RequiredFieldValidator, GenericField8_RequiredFieldValidator, GenericField9_RequiredFieldValidator, GenericField10_RequiredFieldValidator, URL_RequiredFieldValidator, Password_RequiredFieldValidator, ConfirmPassword_RequiredFieldValidator, ExpiryDate_RequiredFieldValidator, Notes_RequiredFieldValidator;
    protected CustomValidator AccountType_RequiredFieldValidator;
    protected CompareValidator CompareValidator1;
    protected RegularExpressionValidator RegularExpressionValidator1;
    protected ValidationSummary ValidationSummary1;
    protected LinkButton AddAuditLink, CheckADAccountExistsButton;
    protected Button SaveButton;

    /// <summary>Set by the generated page; Mono's System.Web has no Control.ValidateRequestMode.</summary>
    public new ValidateRequestMode ValidateRequestMode { get; set; }

    /// <summary>The standard fields that a list shows or hides and may require, and the generator options copied for the client's generator.</summary>
    static readonly string[] Fields = { "UserName", "Description", "AccountType", "URL", "Password", "ExpiryDate", "Notes" };
    static readonly string[,] GeneratorOptions = { { "PG_IncludeAlphaSpecial", "IncludeAlphaSpecial" }, { "PG_IncludeWordPhrases", "IncludeWordPhrases" }, { "MinLength", "MinLength" },
        { "MaxLength", "MaxLength" }, { "LowerCaseChars", "LowerCaseChars" }, { "UpperCaseChars", "UpperCaseChars" }, { "NumberChars", "NumberChars" },
        { "IncludeHigherAlphaRatio", "IncludeHigherAlphaRatio" }, { "IncludeAmbiguousChars", "IncludeAmbiguousChars" }, { "IncludeSpecialChars", "IncludeSpecialChars" },
        { "SpecialChars", "SpecialChars" }, { "IncludeBrackets", "IncludeBrackets" }, { "BracketChars", "BracketChars" }, { "PG_NumberOfWords", "NumberOfWords" },
        { "PG_MaximumWordLength", "MaxWordLength" }, { "PG_PrefixAppendWords", "PrefixAppend" }, { "PG_SeparateWordsWith", "SeparateWords" },
        { "PG_ExcludeChars", "PG_ExcludeChars" }, { "PG_GeneratePattern", "GeneratePattern" }, { "PG_Pattern", "Pattern" } };

    public passwords_shared_addpassword() { Load += Page_Load; }

    string ListID { get { return Convert.ToString(Session["PasswordListID"]); } }
    DataRow List;

    /// <summary>
    /// The list (Session PasswordListID) the user may add to: its fields shown and required as it says, its strength policy in
    /// Session for the client's checks, its generator's options in the hidden fields, its default expiry date.
    /// </summary>
    protected void Page_Load(object sender, EventArgs e)
    {
        Common.QuerySessionStatus(Request.Url.AbsolutePath);
        DataTable settings = Passwordstate.Password.QueryPasswordListSettings(ListID);
        string permission = Permission.QueryUserPermission(ListID);
        if (settings.Rows.Count == 0 || permission == "" || permission == "V")
        {
            Response.Redirect("/error/recordnotfound.aspx", true);
            return;
        }
        List = settings.Rows[0];
        foreach (string field in Fields)
        {
            bool shown = (bool)List[field + "_Visible"];
            if (FindControl(field + "Div") != null) FindControl(field + "Div").Visible = shown;
            if (FindControl(field + "_RequiredFieldValidator") is BaseValidator required) required.Enabled = shown && (bool)List[field + "_Required"];
        }
        PasswordPanel.Visible = (bool)List["Password_Visible"];
        NotesDiv.Visible = (bool)List["Notes_Visible"];
        Notes_Required.Visible = Notes_RequiredFieldValidator.Enabled;
        ConfirmPassword_RequiredFieldValidator.Enabled = Password_RequiredFieldValidator.Enabled;
        for (int n = 1; n <= 10; n++)
        {
            bool shown = (bool)List["GenericField" + n + "_Visible"];
            FindControl("GenericField" + n + "Div").Visible = shown;
            ((CheckBox)FindControl("GenericField" + n + "_Visible")).Checked = shown;
            ((BaseValidator)FindControl("GenericField" + n + "_RequiredFieldValidator")).Enabled = shown && (bool)List["GenericField" + n + "_Required"];
            ((Label)FindControl("GenericField" + n + "Label")).Text = List["GenericField" + n + "_Label"] + ":";
            ((TextBox)FindControl("GenericField" + n + "FieldType")).Text = Convert.ToString(List["GenericField" + n + "FieldType"]);
        }
        if (IsPostBack) return;
        litHead.Text = Environment.NewLine + Common.ReturnCSSStyling();
        Session["PasswordList"] = List["PasswordList"];
        TreePath.Text = "(" + List["TreePath"] + ")";
        foreach (string key in new[] { "CalculationWeightings", "PreferredPasswordLength", "MinimumLowerCaseCharacters", "MinimumNumericCharacters", "MinimumSymbolCharacters", "MinimumUpperCaseCharacters", "RequiresUpperAndLowerCase" })
            Session[key] = List[key];
        DataTable generator = PasswordGenerator.QueryPasswordGenerators(Convert.ToString(List["PasswordGeneratorID"]));
        for (int i = 0; i < GeneratorOptions.GetLength(0) && generator.Rows.Count == 1; i++)
        {
            object value = generator.Rows[0][GeneratorOptions[i, 1]];
            if (FindControl(GeneratorOptions[i, 0]) is CheckBox box) box.Checked = (bool)value;
            else ((TextBox)FindControl(GeneratorOptions[i, 0])).Text = Convert.ToString(value);
        }
        ImageComboBox.Items.Add(new RadComboBoxItem("", ""));
        if (Convert.ToInt32(List["SetExpiryDate"]) > 0) Raddatepicker1.SelectedDate = DateTime.Today.AddDays(Convert.ToInt32(List["SetExpiryDate"]));
    }

    protected void AccountType_ServerValidate(object source, ServerValidateEventArgs args)
    {
        args.IsValid = ImageComboBox.SelectedValue != "";
    }

    /// <summary>Adds the password record to the list when the required fields are filled, the password matches its confirmation, the list's strength policy and, where the list says so, is not a bad password.</summary>
    protected void SaveButton_Click(object sender, EventArgs e)
    {
        Page.Validate();
        if (!Page.IsValid) return;
        string problem = Passwordstate.Password.CheckPasswordPolicy(ListID, Password.Text);
        if (problem == "" && (bool)List["PreventBadPasswordUse"] && Passwordstate.Password.IsBadPassword(Password.Text))
            problem = "The password is in the list of bad passwords. Please choose another one.";
        BadPasswordImage.Visible = problem != "";
        StrengthStatus.Text = problem;
        if (problem != "") return;
        var values = new Dictionary<string, object> { { "Title", Title_Field.Text }, { "UserName", UserName.Text }, { "Description", Description.Text },
            { "DomainOrHost", DomainOrHost.Text }, { "URL", URL.Text }, { "Password", Password.Text }, { "Notes", RadEditor1.Content },
            { "ExpiryDate", Raddatepicker1.SelectedDate?.ToString("yyyy-MM-dd") }, { "RequiresCheckOut", RequiresCheckOut.Checked },
            { "ChangeOnCheckin", ChangeOnCheckin.Checked }, { "PasswordResetEnabled", PasswordResetEnabled.Checked } };
        for (int n = 1; n <= 10; n++) values["GenericField" + n] = ((TextBox)FindControl("GenericField" + n)).Text;
        Passwordstate.Password.AddPassword(ListID, values);
        PopUpMessage.InnerText = "The password record '" + Title_Field.Text + "' was added.";
        ScriptManager.RegisterStartupScript(this, GetType(), "Close", "GetRadWindow().close('Confirmed');", true);
    }

    /// <summary>Looks the user name (DOMAIN\name or name) up in Active Directory.</summary>
    protected void CheckADAccountExistsButton_Click(object sender, EventArgs e)
    {
        string[] parts = UserName.Text.Split('\\');
        string name = parts[parts.Length - 1];
        using (var root = new DirectoryEntry("LDAP://" + (parts.Length > 1 ? parts[0] : "")))
        {
            var searcher = new DirectorySearcher(root) { Filter = "(sAMAccountName=" + name.Replace("\\", "\\5c").Replace("*", "\\2a").Replace("(", "\\28").Replace(")", "\\29") + ")" };
            PopUpMessage.InnerText = "The account '" + UserName.Text + "' " + (searcher.FindOne() != null ? "exists" : "does not exist") + " in Active Directory.";
        }
    }
}
