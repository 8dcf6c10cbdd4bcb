using System;
using System.Data;
using System.Web.UI;
using System.Web.UI.HtmlControls;
using System.Web.UI.WebControls;
using Passwordstate;
using Telerik.Web.UI;

/// <summary>
/// Code-behind of ~/passwords/templates/edit.aspx (served by the generated class ASP.passwords_templates_edit_aspx):
/// loads the template named by ?PasswordListTemplateID= and saves its details and customised fields.
/// </summary>
public partial class passwords_templates_edit : System.Web.UI.Page
{
    protected HtmlHead Head1;
    protected Literal litHead;
    protected RadCodeBlock RadCodeBlock1;
    protected HtmlForm form1;
    protected RadScriptManager RadScriptManager1;
    protected RadTabStrip RadTabStrip1;
    protected RadMultiPage RadMultiPage1;
    protected RadPageView PasswordListDetailsPage, CustomizeFieldsPage;
    protected Image Image3, Image4, Image5, Image9, Image11, Image12, Image13, Image14, AllowExportImage, APR_Image;
    protected Label Label1, Label3, Label4, Label5, Label6, Label7, Label8, APR_Label;
    protected TextBox PasswordList, Description, PreventPasswordReuse, SetExpiryDate, ResetExpiryDate, AddDaysToExpiryDate;
    protected RadAjaxPanel NodeImagePanel, StrengthPolicyPanel, PasswordGeneratorPanel, CodePagePanel, RadAjaxPanel1;
    protected CheckBox AllowExport, TimeBasedAccessRequired, HandshakeApprovalRequired, PasswordResetEnabled, PreventPasswordReuseCheckBox,
        ForcePasswordGenerator, HidePasswords, ShowGuide, PreventDragDrop, PreventBadPasswordUse, ProvideAccessReason,
        PreventExpiryDateModification, SetExpiryDateOption, ExpiryDateResetOption, AuthenticationPerSession, ShowActiveDirectoryActions,
        EnablePasswordResetSchedule;
    protected HtmlGenericControl Div1;
    protected RadComboBox AG_HourRadComboBox, AG_MinuteRadComboBox, AuthenticationType, PasswordStrengthComboBox, PasswordGeneratorComboBox,
        ImageComboBox, CodePage;
    protected CheckBox TitleCheckBox, TitleRequiredCheckBox, UserNameCheckBox, UserNameRequiredCheckBox, DescriptionCheckBox,
        DescriptionRequiredCheckBox, AccountTypeCheckBox, AccountTypeRequiredCheckBox, URLCheckBox, URLRequiredCheckBox, PasswordCheckBox,
        PasswordRequiredCheckBox, PasswordStrengthCheckBox, PasswordStrengthRequiredCheckBox, ExpiryDateCheckBox, ExpiryDateRequiredCheckBox,
        NotesCheckBox, NotesRequiredCheckBox;
    protected CheckBox GenericField1CheckBox, GenericField2CheckBox, GenericField3CheckBox, GenericField4CheckBox, GenericField5CheckBox,
        GenericField6CheckBox, GenericField7CheckBox, GenericField8CheckBox, GenericField9CheckBox, GenericField10CheckBox;
    protected CheckBox GenericField1RequiredCheckBox, GenericField2RequiredCheckBox, GenericField3RequiredCheckBox, GenericField4RequiredCheckBox,
        GenericField5RequiredCheckBox, GenericField6RequiredCheckBox, GenericField7RequiredCheckBox, GenericField8RequiredCheckBox,
        GenericField9RequiredCheckBox, GenericField10RequiredCheckBox;
    protected CheckBox GenericField1EncryptCheckBox, GenericField2EncryptCheckBox, GenericField3EncryptCheckBox, GenericField4EncryptCheckBox,
        GenericField5EncryptCheckBox, GenericField6EncryptCheckBox, GenericField7EncryptCheckBox, GenericField8EncryptCheckBox,
        GenericField9EncryptCheckBox, GenericField10EncryptCheckBox;
    protected Label GenericField1Label, GenericField2Label, GenericField3Label, GenericField4Label, GenericField5Label, GenericField6Label,
        GenericField7Label, GenericField8Label, GenericField9Label, GenericField10Label;
    protected TextBox GenericField1Textbox, GenericField2Textbox, GenericField3Textbox, GenericField4Textbox, GenericField5Textbox,
        GenericField6Textbox, GenericField7Textbox, GenericField8Textbox, GenericField9Textbox, GenericField10Textbox;
    protected RadComboBox GenField1FieldType, GenField2FieldType, GenField3FieldType, GenField4FieldType, GenField5FieldType, GenField6FieldType,
        GenField7FieldType, GenField8FieldType, GenField9FieldType, GenField10FieldType;
    protected RadComboBox GenField1PasswordStrengthPolicy, GenField2PasswordStrengthPolicy, GenField3PasswordStrengthPolicy,
        GenField4PasswordStrengthPolicy, GenField5PasswordStrengthPolicy, GenField6PasswordStrengthPolicy, GenField7PasswordStrengthPolicy,
        GenField8PasswordStrengthPolicy, GenField9PasswordStrengthPolicy, GenField10PasswordStrengthPolicy;
    protected RadComboBox GenField1PasswordGenerator, GenField2PasswordGenerator, GenField3PasswordGenerator, GenField4PasswordGenerator,
        GenField5PasswordGenerator, GenField6PasswordGenerator, GenField7PasswordGenerator, GenField8PasswordGenerator,
        GenField9PasswordGenerator, GenField10PasswordGenerator;
    protected HtmlGenericControl PasswordField1Settings, PasswordField2Settings, PasswordField3Settings, PasswordField4Settings,
        PasswordField5Settings, PasswordField6Settings, PasswordField7Settings, PasswordField8Settings, PasswordField9Settings,
        PasswordField10Settings;
    protected HtmlGenericControl SelectField1Settings, SelectField2Settings, SelectField3Settings, SelectField4Settings, SelectField5Settings,
        SelectField6Settings, SelectField7Settings, SelectField8Settings, SelectField9Settings, SelectField10Settings;
    protected HtmlGenericControl RadioField1Settings, RadioField2Settings, RadioField3Settings, RadioField4Settings, RadioField5Settings,
        RadioField6Settings, RadioField7Settings, RadioField8Settings, RadioField9Settings, RadioField10Settings;
    protected TextBox SelectField1Values, SelectField2Values, SelectField3Values, SelectField4Values, SelectField5Values, SelectField6Values,
        SelectField7Values, SelectField8Values, SelectField9Values, SelectField10Values;
    protected TextBox RadioField1Values, RadioField2Values, RadioField3Values, RadioField4Values, RadioField5Values, RadioField6Values,
        RadioField7Values, RadioField8Values, RadioField9Values, RadioField10Values;
    protected Button SaveButton;

    public passwords_templates_edit()
    {
        Load += Page_Load;
    }

    protected void Page_Load(object sender, EventArgs e)
    {
        if (Page.IsPostBack) return;
        Common.QuerySessionStatus(Page.Request.Url.AbsolutePath);
        litHead.Text = Environment.NewLine + Common.ReturnCSSStyling();

        DataTable policies = PasswordStrengthPolicy.QueryPasswordStrengthPolicy("");
        DataTable generators = PasswordGenerator.QueryPasswordGenerators("");
        TemplateForm.FillCombo(PasswordStrengthComboBox, policies, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription");
        TemplateForm.FillCombo(PasswordGeneratorComboBox, generators, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription");
        for (int n = 1; n <= 10; n++)
        {
            TemplateForm.FillCombo((RadComboBox)FindControl("GenField" + n + "PasswordStrengthPolicy"), policies, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription");
            TemplateForm.FillCombo((RadComboBox)FindControl("GenField" + n + "PasswordGenerator"), generators, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription");
        }
        TemplateForm.FillImages(ImageComboBox);

        DataTable templates = PasswordListTemplate.QueryPasswordListTemplate(Request.QueryString["PasswordListTemplateID"]);
        if (templates.Rows.Count == 0)
        {
            Response.Redirect("/error/recordnotfound.aspx", false);
            return;
        }
        DataRow template = templates.Rows[0];
        TemplateForm.Fill(this, template, TemplateForm.All());
        ImageComboBox.SelectedValue = Convert.ToString(template["ImageFileName"]);
        PasswordStrengthComboBox.SelectedValue = Convert.ToString(template["PasswordStrengthPolicyID"]);
        PasswordGeneratorComboBox.SelectedValue = Convert.ToString(template["PasswordGeneratorID"]);
        string[] resetTime = (Convert.ToString(template["PasswordResetTime"]) + ":").Split(':');
        AG_HourRadComboBox.SelectedValue = resetTime[0];
        AG_MinuteRadComboBox.SelectedValue = resetTime[1];
        PreventPasswordReuseCheckBox.Checked = Convert.ToInt32(template["PreventPasswordReuse"]) > 0;
        SetExpiryDateOption.Checked = Convert.ToInt32(template["SetExpiryDate"]) > 0;
        ExpiryDateResetOption.Checked = Convert.ToInt32(template["ResetExpiryDate"]) > 0;
        for (int n = 1; n <= 10; n++)
        {
            ((Label)FindControl("GenericField" + n + "Label")).Text = ((TextBox)FindControl("GenericField" + n + "Textbox")).Text;
            // the settings block of the field's type is shown: 3 password, 4 select list, 5 radio buttons
            string type = ((RadComboBox)FindControl("GenField" + n + "FieldType")).SelectedValue;
            string block = type == "3" ? "PasswordField" : type == "4" ? "SelectField" : type == "5" ? "RadioField" : null;
            if (block != null) ((HtmlGenericControl)FindControl(block + n + "Settings")).Style.Remove("display");
        }
    }

    /// <summary>Stores the template's details and customised fields, audits, and returns to the list of templates.</summary>
    protected void SaveButton_Click(object sender, EventArgs e)
    {
        if (!Page.IsValid) return;
        var settings = TemplateForm.Read(this, TemplateForm.All());
        settings["ImageFileName"] = ImageComboBox.SelectedValue;
        settings["PasswordStrengthPolicyID"] = Convert.ToInt32(PasswordStrengthComboBox.SelectedValue);
        settings["PasswordGeneratorID"] = PasswordGeneratorComboBox.SelectedValue;
        settings["PasswordResetTime"] = AG_HourRadComboBox.SelectedValue + ":" + AG_MinuteRadComboBox.SelectedValue;
        settings["PreventPasswordReuse"] = PreventPasswordReuseCheckBox.Checked ? Convert.ToInt32(PreventPasswordReuse.Text) : 0;
        settings["SetExpiryDate"] = SetExpiryDateOption.Checked ? Convert.ToInt32(SetExpiryDate.Text) : 0;
        settings["ResetExpiryDate"] = ExpiryDateResetOption.Checked ? Convert.ToInt32(ResetExpiryDate.Text) : 0;
        settings["AddDaysToExpiryDate"] = Convert.ToInt32(AddDaysToExpiryDate.Text);
        PasswordListTemplate.UpdatePasswordListTemplate(Convert.ToInt32(Request.QueryString["PasswordListTemplateID"]), settings);
        Audit.AddAuditing("Password List Template Updated", "Updated the Password List Template '" + PasswordList.Text + "'.", 0, 0);

        bool fromAdministration = Convert.ToString(Session["NavigatedFromAdministration"]) == "True";
        Session["NavigatedFromAdministration"] = "";
        Response.Redirect(fromAdministration ? "/admin/templates/default.aspx" : "default.aspx");
    }
}
