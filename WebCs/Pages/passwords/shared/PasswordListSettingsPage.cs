using System;
using System.Collections.Generic;
using System.Data;
using System.Linq;
using System.Web.UI;
using System.Web.UI.HtmlControls;
using System.Web.UI.WebControls;
using Microsoft.VisualBasic;
using Passwordstate;
using Telerik.Web.UI;

/// <summary>
/// What the Add (006) and Edit (031) Password List pages share: the controls of their Password List Details, Customize Fields and Guide
/// tabs, filling their lists, and moving a list's settings between the controls and the [PasswordLists] columns. A control whose ID is
/// a column's name holds that column.
/// </summary>
public class PasswordListSettingsPage : System.Web.UI.Page, System.Web.SessionState.IRequiresSessionState
{
    protected Literal litHead;
    protected HtmlHead Head1;
    protected RadCodeBlock RadCodeBlock1;
    protected RadScriptManager RadScriptManager1;
    protected RadAjaxManager RadAjaxManager1;
    protected HtmlForm form1;
    protected RadAjaxPanel MainPanel;
    protected RadTabStrip RadTabStrip1;
    protected RadMultiPage RadMultiPage1;
    protected RadPageView PasswordListDetailsPage, CustomizeFieldsPage, GuidePage;
    protected RadEditor RadEditor1;
    protected TextBox PasswordList, Description, PreventPasswordReuse, SetExpiryDate, ResetExpiryDate, AddDaysToExpiryDate;
    protected RadAjaxPanel NodeImagePanel, StrengthPolicyPanel, PasswordGeneratorPanel, CodePagePanel, RadAjaxPanel1;
    protected RadComboBox ImageComboBox, PasswordStrengthComboBox, PasswordGeneratorComboBox, CodePage, AuthenticationType, AG_HourRadComboBox, AG_MinuteRadComboBox;
    protected CheckBox AllowExport, TimeBasedAccessRequired, HandshakeApprovalRequired, PasswordResetEnabled, PreventPasswordReuseCheckBox, ForcePasswordGenerator,
        HidePasswords, ShowGuide, PreventDragDrop, PreventBadPasswordUse, ProvideAccessReason, PreventExpiryDateModification, SetExpiryDateOption,
        ExpiryDateResetOption, AuthenticationPerSession, ShowActiveDirectoryActions, EnablePasswordResetSchedule, TitleCheckBox, TitleRequiredCheckBox;
    protected Image Image3, Image4, Image5, Image9, Image10, Image11, Image12, Image13, Image14, AllowExportImage, APR_Image;
    protected Label Label1, Label3, Label4, Label5, Label6, Label7, Label8, APR_Label;
    protected HtmlGenericControl Div1, PopUpMessage;
    protected LinkButton SaveButton, CancelButton;
    protected RequiredFieldValidator RequiredFieldValidator1;
    protected ValidationSummary ValidationSummary1;

    /// <summary>The fields of a password record that a list shows or requires (the Title always).</summary>
    protected static readonly string[] Fields = "UserName Description AccountType URL Password PasswordStrength ExpiryDate Notes".Split(' ')
        .Concat(Enumerable.Range(1, 10).Select(n => "GenericField" + n)).ToArray();

    /// <summary>The columns held by the control of the same ID (where the page has it).</summary>
    static readonly string[] Columns = ("PasswordList Description CodePage AuthenticationType PreventPasswordReuse SetExpiryDate ResetExpiryDate AddDaysToExpiryDate " +
        "AllowExport TimeBasedAccessRequired HandshakeApprovalRequired PasswordResetEnabled ForcePasswordGenerator HidePasswords ShowGuide PreventDragDrop " +
        "PreventBadPasswordUse ProvideAccessReason PreventExpiryDateModification AuthenticationPerSession ShowActiveDirectoryActions EnablePasswordResetSchedule " +
        "APIKey APIAllowedIPRanges API_RetrievePasswords API_UpdatePasswords API_AddPasswords API_RetrieveHistory API_ReturnBlankPasswords API_ReturnBlankPasswordsGenericFields").Split(' ')
        .Concat(Fields.SelectMany(f => f.StartsWith("Generic") ? new[] { f + "_Visible", f + "_Required", f + "_Label", f + "FieldType" } : new[] { f + "_Visible", f + "_Required" })).ToArray();

    /// <summary>Adds the Customize Fields rows: for each field whether it is shown and required; a generic field's caption and type.</summary>
    protected static void AddFieldRows(IParserAccessor parser)
    {
        foreach (string field in Fields)
        {
            bool generic = field.StartsWith("Generic");
            parser.AddParsedSubObject(new LiteralControl("</td></tr>\r\n<tr><td>"));
            parser.AddParsedSubObject(new CheckBox { ID = field + "_Visible", Text = "&nbsp;" + field, Checked = !generic });
            parser.AddParsedSubObject(new LiteralControl("</td><td style=\"text-align: center;\">"));
            parser.AddParsedSubObject(new CheckBox { ID = field + "_Required" });
            parser.AddParsedSubObject(new LiteralControl("</td><td>"));
            if (!generic) continue;
            parser.AddParsedSubObject(new TextBox { ID = field + "_Label", MaxLength = 50, Text = "Generic Field " + field.Substring(12) });
            RadComboBox type = new RadComboBox { ID = field + "FieldType" };
            string[] types = { "Text Field", "Free Text Field", "Password", "Select List", "Radio Buttons", "Date Picker", "URL" };
            for (int i = 0; i < types.Length; i++)
                type.Items.Add(new RadComboBoxItem(types[i], (i + 1).ToString()));
            parser.AddParsedSubObject(type);
        }
        parser.AddParsedSubObject(new LiteralControl("</td></tr>\r\n</table>\r\n</div>\r\n"));
    }

    /// <summary>Fills the lists from the database and applies what the system settings allow.</summary>
    protected void FillLists()
    {
        litHead.Text = Environment.NewLine + Common.ReturnCSSStyling();
        TemplateForm.FillImages(ImageComboBox);
        TemplateForm.FillCombo(PasswordStrengthComboBox, PasswordStrengthPolicy.QueryPasswordStrengthPolicy(""), "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription");
        PasswordGeneratorComboBox.Items.Add(new RadComboBoxItem("Use the System's default Password Generator", "0"));
        TemplateForm.FillCombo(PasswordGeneratorComboBox, PasswordGenerator.QueryPasswordGenerators(""), "GeneratorName", "PasswordGeneratorID", "GeneratorDescription");

        if (Convert.ToBoolean(Session["FormsBasedAuthentication"]))
            AuthenticationType.Items.FindItemByText("Use Active Directory Authentication").Visible = false;
        else
            AuthenticationType.Items.FindItemByText("Use Forms Based Authentication").Visible = false;

        if (!Convert.ToBoolean(Session["AllowADActions"]))
        {
            ShowActiveDirectoryActions.Enabled = false;
            ShowActiveDirectoryActions.ToolTip = "This option has been disabled by your Security Administrator(s)";
        }
        if (!Convert.ToBoolean(Session["ExportSharedPasswordLists"]))
        {
            AllowExport.Enabled = false;
            AllowExportImage.ToolTip = "This option has been disabled by the Security Administrators of Passwordstate";
        }
        if (!Convert.ToBoolean(Session["APR_Shared_Enabled"]))
        {
            PasswordResetEnabled.Enabled = EnablePasswordResetSchedule.Enabled = AG_HourRadComboBox.Enabled = AG_MinuteRadComboBox.Enabled = AddDaysToExpiryDate.Enabled = false;
            APR_Image.Visible = APR_Label.Visible = true;
            APR_Label.Text = "Your Security Administrator(s) have disabled this feature for Shared Password Lists.<br><br>";
        }
    }

    /// <summary>Shows a list's settings (a [PasswordLists] row) in the controls.</summary>
    protected void LoadSettings(DataRow row)
    {
        foreach (string column in Columns)
        {
            Control control = FindControl(column);
            if (control is CheckBox) ((CheckBox)control).Checked = Convert.ToBoolean(row[column]);
            else if (control is TextBox) ((TextBox)control).Text = Convert.ToString(row[column]);
            else if (control is RadComboBox) ((RadComboBox)control).SelectedValue = Convert.ToString(row[column]);
        }
        ImageComboBox.SelectedValue = Convert.ToString(row["ImageFileName"]);
        PasswordStrengthComboBox.SelectedValue = Convert.ToString(row["PasswordStrengthPolicyID"]);
        PasswordGeneratorComboBox.SelectedValue = Convert.ToString(row["PasswordGeneratorID"]);
        RadEditor1.Content = Convert.ToString(row["Guide"]);
        PreventPasswordReuseCheckBox.Checked = Convert.ToInt32(row["PreventPasswordReuse"]) > 0;
        SetExpiryDateOption.Checked = Convert.ToInt32(row["SetExpiryDate"]) > 0;
        ExpiryDateResetOption.Checked = Convert.ToInt32(row["ResetExpiryDate"]) > 0;
        string[] time = Convert.ToString(row["PasswordResetTime"]).Split(':');
        AG_HourRadComboBox.SelectedValue = time[0];
        AG_MinuteRadComboBox.SelectedValue = time[time.Length - 1];
    }

    /// <summary>The settings in the controls, by column, as the business layer stores them.</summary>
    protected Dictionary<string, object> ReadSettings()
    {
        Dictionary<string, object> settings = new Dictionary<string, object>();
        foreach (string column in Columns)
        {
            Control control = FindControl(column);
            if (control is CheckBox) settings[column] = ((CheckBox)control).Checked;
            else if (control is TextBox) settings[column] = ((TextBox)control).Text;
            else if (control is RadComboBox) settings[column] = ((RadComboBox)control).SelectedValue;
        }
        foreach (string column in new[] { "AuthenticationType", "PreventPasswordReuse", "SetExpiryDate", "ResetExpiryDate", "AddDaysToExpiryDate" })
            settings[column] = (int)Conversion.Val(settings[column]);
        if (!PreventPasswordReuseCheckBox.Checked) settings["PreventPasswordReuse"] = 0;
        if (!SetExpiryDateOption.Checked) settings["SetExpiryDate"] = 0;
        if (!ExpiryDateResetOption.Checked) settings["ResetExpiryDate"] = 0;
        settings["ImageFileName"] = ImageComboBox.SelectedValue;
        settings["PasswordStrengthPolicyID"] = (int)Conversion.Val(PasswordStrengthComboBox.SelectedValue);
        settings["PasswordGeneratorID"] = (int)Conversion.Val(PasswordGeneratorComboBox.SelectedValue);
        settings["Guide"] = Strings.Left(RadEditor1.Content, 8000);
        settings["PasswordResetTime"] = AG_HourRadComboBox.SelectedValue + ":" + AG_MinuteRadComboBox.SelectedValue;
        return settings;
    }
}
