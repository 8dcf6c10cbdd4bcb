using System;
using System.Data;
using System.Web.UI.HtmlControls;
using System.Web.UI.WebControls;
using Passwordstate;
using Telerik.Web.UI;

/// <summary>
/// What the code-behind add.aspx.cs lacks: the controls of its markup (site/passwords/templates/add.aspx),
/// the six methods it calls, and from the left-out copy add.aspx.PreRenderVariant.cs the Load wiring and the AuthenticationType change
/// handler (written without that copy's missing `utilities` class).
/// </summary>
public partial class passwords_templates_add
{
    protected HtmlHead Head1;
    protected Literal litHead;
    protected HtmlForm form1;
    protected RadScriptManager RadScriptManager1;
    protected TextBox PasswordList, Description, PreventPasswordReuse, Password, SetExpiryDate, ResetExpiryDate, AddDaysToExpiryDate;
    protected RadComboBox ImageComboBox, PasswordStrengthComboBox, PasswordGeneratorComboBox, CodePage, AuthenticationType, AG_HourRadComboBox, AG_MinuteRadComboBox;
    protected RadEditor RadEditor1;
    protected CheckBox AllowExport, TimeBasedAccessRequired, HandshakeApprovalRequired, PreventPasswordReuseCheckBox, AuthenticationPerSession,
        PreventExpiryDateModification, PreventDragDrop, PreventBadPasswordUse, ProvideAccessReason, ShowActiveDirectoryActions,
        EnablePasswordResetSchedule, PasswordResetEnabled, ForcePasswordGenerator, HidePasswords, ShowGuide;
    protected Image AllowExportImage, APR_Image;
    protected Label APR_Label;
    protected HtmlGenericControl AuthPassword;
    protected RadComboBox GenField1PasswordStrengthPolicy, GenField2PasswordStrengthPolicy, GenField3PasswordStrengthPolicy,
        GenField4PasswordStrengthPolicy, GenField5PasswordStrengthPolicy, GenField6PasswordStrengthPolicy, GenField7PasswordStrengthPolicy,
        GenField8PasswordStrengthPolicy, GenField9PasswordStrengthPolicy, GenField10PasswordStrengthPolicy;
    protected Button SaveButton;

    public passwords_templates_add()
    {
        Load += Page_Load;
    }

    /// <summary>The per-session option applies to an authentication; the separate password only to "Use Separate Password".</summary>
    protected void AuthenticationType_OnSelectedIndexChanged(object sender, EventArgs e)
    {
        AuthenticationPerSession.Enabled = AuthenticationType.SelectedValue != "0";
        if (!AuthenticationPerSession.Enabled) AuthenticationPerSession.Checked = false;
        if (AuthenticationType.SelectedItem.Text == "Use Separate Password") AuthPassword.Style.Remove("Display");
        else AuthPassword.Style["Display"] = "none";
    }

    void PopulateImageComboBox() => TemplateForm.FillImages(ImageComboBox);

    void FillRadComboBox(RadComboBox combo, DataTable dt, string textField, string valueField, string descField) =>
        TemplateForm.FillCombo(combo, dt, textField, valueField, descField);

    /// <summary>Fills the main and the ten generic-field generator combos; selects the given generator ("" = the first).</summary>
    void QueryPasswordGenerators(string passwordGeneratorID)
    {
        DataTable dt = PasswordGenerator.QueryPasswordGenerators("");
        FillRadComboBox(PasswordGeneratorComboBox, dt, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription");
        for (int n = 1; n <= 10; n++)
            FillRadComboBox((RadComboBox)FindControl("GenField" + n + "PasswordGenerator"), dt, "GeneratorName", "PasswordGeneratorID", "GeneratorDescription");
        if (passwordGeneratorID != "") PasswordGeneratorComboBox.SelectedValue = passwordGeneratorID;
    }

    /// <summary>Customize Fields defaults: standard fields shown and not required, generic fields off, named "Generic Field N", text fields.</summary>
    void ResetColumnSettings()
    {
        foreach (var (column, control) in TemplateForm.Fields())
            switch (FindControl(control))
            {
                case CheckBox box: box.Checked = column.EndsWith("_Visible") && !column.StartsWith("GenericField"); break;
                case TextBox text: text.Text = ""; break;
                case RadComboBox combo: combo.SelectedValue = column.EndsWith("FieldType") ? "1" : ""; break;
            }
        for (int n = 1; n <= 10; n++) ((TextBox)FindControl("GenericField" + n + "Textbox")).Text = "Generic Field " + n;
    }

    /// <summary>Starts the template from the password list's settings and fields.</summary>
    void PopulateFieldsFromPasswordList(int passwordListID)
    {
        DataRow list = Passwordstate.PasswordList.QueryPasswordList(passwordListID).Rows[0];
        ResetColumnSettings();
        QueryPasswordGenerators(Convert.ToString(list["PasswordGeneratorID"]));
        TemplateForm.Fill(this, list, TemplateForm.All());
        ImageComboBox.SelectedValue = Convert.ToString(list["ImageFileName"]);
        RadEditor1.Content = Convert.ToString(list["Guide"]);
        PasswordStrengthComboBox.SelectedValue = Convert.ToString(list["PasswordStrengthPolicyID"]);
        PreventPasswordReuseCheckBox.Checked = PreventPasswordReuse.Text != "0";
    }

    /// <summary>Stores the Customize Fields settings of the new template.</summary>
    void UpdatePasswordTemplateColumnSettings(string passwordListTemplateID) =>
        PasswordListTemplate.UpdatePasswordListTemplate(Convert.ToInt32(passwordListTemplateID), TemplateForm.Read(this, TemplateForm.Fields()));
}
