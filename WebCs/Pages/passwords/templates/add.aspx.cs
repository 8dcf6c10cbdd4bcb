/*
 * Creates a password list template from a form. On first load, Page_Load checks the session, fills
 * the image and password strength policy combo boxes, and then enables or locks options from
 * session flags and a feature permission. Arriving from ViewPasswords copies settings from the
 * session's password list; otherwise column settings are reset and generators loaded.
 * QueryPasswordStrengthPolicies fills eleven policy combo boxes from one table and redirects to an
 * error page when it is empty. SaveButton_Click passes every control value to one
 * AddPasswordListTemplate call, saves column settings when a nonzero ID comes back, and redirects
 * using the session's NavigatedFromAdministration flag.
 */
using System;
using System.Web;
using System.Web.UI;
using System.Web.UI.WebControls;
using System.Data;
using System.Web.UI.HtmlControls;
using Microsoft.VisualBasic;
using Passwordstate;
using Telerik.Web.UI;

public partial class passwords_templates_add : System.Web.UI.Page 
{
    protected void Page_Load(object sender, EventArgs e)
    {
        // All setup sits inside this check, so a postback such as Save keeps the user's edits
        // instead of resetting the controls.
        if (!Page.IsPostBack)
        {
            Common.QuerySessionStatus(Page.Request.Url.AbsolutePath);

            litHead.Text = Environment.NewLine + Common.ReturnCSSStyling();

            PopulateImageComboBox();
            // The policy query may start a redirect without ending the response, so the rest of
            // this block still runs afterwards.
            QueryPasswordStrengthPolicies();

            // The separate-password box is hidden and the per-session and expiry day fields are
            // disabled as the starting state of a new template.
            AuthPassword.Style["Display"] = "none";
            AuthenticationPerSession.Enabled = false;
            AuthenticationPerSession.Checked = false;
            SetExpiryDate.Enabled = false;
            ResetExpiryDate.Enabled = false;


            // Convert.ToBoolean on a missing session value gives false, so an unset flag locks the
            // Active Directory option like an explicit false.
            if (Convert.ToBoolean(Session["AllowADActions"]) == false)
            {
                ShowActiveDirectoryActions.Enabled = false;
                ShowActiveDirectoryActions.Checked = false;
                ShowActiveDirectoryActions.ToolTip = "This option has been disabled by your Security Administrator(s)";
            }
            else
            {
                ShowActiveDirectoryActions.Enabled = true;
            }

            if (Request.QueryString["NavFrom"] == "ViewPasswords")
            {
                // A missing PasswordListID session value converts to 0 here.
                PopulateFieldsFromPasswordList(Convert.ToInt32(Session["PasswordListID"]));
            }
            else
            {
                // Without a source list, column settings go back to defaults and the generator
                // combo is filled with an empty filter.
                ResetColumnSettings();
                QueryPasswordGenerators("");
            }

            HandshakeApprovalRequired.Enabled = true;

            // The check is keyed by the session's UserID as a string, and on denial the reset
            // option is only disabled, leaving its checked state as it was.
            if (!FeaturePermission.QueryFeaturesAccess("Enable Password Reset Option", Convert.ToString(Session["UserID"])))
            {
                PasswordResetEnabled.Enabled = false;
                PasswordResetEnabled.ToolTip = "The Security Administrators of Passwordstate have disabled this option for your account.";
            }

            if (Convert.ToBoolean(Session["ExportSharedPasswordLists"]) == false)
            {
                AllowExport.Checked = false;
                AllowExport.Enabled = false;
                AllowExport.ToolTip = "This option has been disabled by the Security Administrators of Passwordstate";
                AllowExportImage.ToolTip = "This option has been disabled by the Security Administrators of Passwordstate";
            }

            // Disable Account Reset options if the On Site Session settings have one of the features disabled
            if (Convert.ToBoolean(Session["APR_Shared_Enabled"]) == false)
            {
                // This disables PasswordResetEnabled again, whatever the permission check above
                // decided.
                PasswordResetEnabled.Enabled = false;
                EnablePasswordResetSchedule.Checked = false;
                EnablePasswordResetSchedule.Enabled = false;
                // The schedule fields are pinned to 00, 00 and 90, so SaveButton_Click still
                // builds "00:00" and parses 90 days when they are locked.
                AG_HourRadComboBox.SelectedValue = "00";
                AG_HourRadComboBox.Enabled = false;
                AG_MinuteRadComboBox.SelectedValue = "00";
                AG_MinuteRadComboBox.Enabled = false;
                AddDaysToExpiryDate.Text = "90";
                AddDaysToExpiryDate.Enabled = false;

                APR_Image.Visible = true;
                APR_Label.Text = "Your Security Administrator(s) have disabled this feature for Shared Password Lists.<br><br>";
                APR_Label.Visible = true;
            }

            // Exactly one of the two authentication entries is hidden, matching the authentication
            // mode stored in the session.
            if (Convert.ToBoolean(HttpContext.Current.Session["FormsBasedAuthentication"]) == true)
                AuthenticationType.Items.FindItemByText("Use Active Directory Authentication").Visible = false;
            else
                AuthenticationType.Items.FindItemByText("Use Forms Based Authentication").Visible = false;
        }

    }


    public void QueryPasswordStrengthPolicies()
    {
        DataTable dt = new DataTable();
        dt = PasswordStrengthPolicy.QueryPasswordStrengthPolicy("");

        // With no policies, the page path and this method's name go into the session for the error
        // page, and the combos stay empty.
        if (dt.Rows.Count == 0)
        {
            HttpContext.Current.Session["FunctionCall"] = "Page = " + Page.Request.Url.AbsolutePath + ", Method = " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString();
            // Passing false lets this method continue to the default selection and Dispose below.
            Response.Redirect("/error/recordnotfound.aspx", false);
        }
        else
        {
            // Each combo uses PolicyName as text, PasswordStrengthPolicyID as value and
            // PolicyDescription as the third column.
            FillRadComboBox(PasswordStrengthComboBox, dt, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription");
            FillRadComboBox(GenField1PasswordStrengthPolicy, dt, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription");
            FillRadComboBox(GenField2PasswordStrengthPolicy, dt, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription");
            FillRadComboBox(GenField3PasswordStrengthPolicy, dt, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription");
            FillRadComboBox(GenField4PasswordStrengthPolicy, dt, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription");
            FillRadComboBox(GenField5PasswordStrengthPolicy, dt, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription");
            FillRadComboBox(GenField6PasswordStrengthPolicy, dt, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription");
            FillRadComboBox(GenField7PasswordStrengthPolicy, dt, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription");
            FillRadComboBox(GenField8PasswordStrengthPolicy, dt, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription");
            FillRadComboBox(GenField9PasswordStrengthPolicy, dt, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription");
            FillRadComboBox(GenField10PasswordStrengthPolicy, dt, "PolicyName", "PasswordStrengthPolicyID", "PolicyDescription");
        }

        // This runs whether or not the combo boxes were filled, and makes the policy with value
        // "1", when present, the default selection. It must come after the FillRadComboBox calls, because before
        // them the list has no items to select.
        RadComboBoxItem defaultPolicyItem = PasswordStrengthComboBox.Items.FindItemByValue(Convert.ToString(1));
        // The lookup returns null when the list is empty or has no policy with ID 1, and then
        // nothing is preselected.
        if (defaultPolicyItem != null)
            defaultPolicyItem.Selected = true;
        dt.Dispose();
    }


    protected void SaveButton_Click(object sender, EventArgs e)
    {
        // Server-side validators must pass before any value below is converted or saved.
        if (!Page.IsValid) return;
        int PasswordListTemplateID = 0;
        int PreventPasswordReuseCount = 0;

        // The reuse count stays 0 unless the box is ticked; for example, text "5" gives 5.
        if (PreventPasswordReuseCheckBox.Checked == true)
            PreventPasswordReuseCount = Convert.ToInt32(PreventPasswordReuse.Text);

        // Only the "Use Separate Password" type keeps the typed password; any other type sends an
        // empty string.
        if (AuthenticationType.SelectedItem.Text != "Use Separate Password")
            Password.Text = "";


        // For example, hour "07" and minute "30" give "07:30".
        string accountResetTime = AG_HourRadComboBox.SelectedValue + ":" + AG_MinuteRadComboBox.SelectedValue;

        // Editor content is cut to its first 8000 characters, and the eighth argument is always
        // false; the return value is the new template's ID.
        PasswordListTemplateID = Passwordstate.PasswordListTemplate.AddPasswordListTemplate(PasswordList.Text,
                                                                                            Description.Text,
                                                                                            ImageComboBox.SelectedValue,
                                                                                            Strings.Left(RadEditor1.Content, 8000),
                                                                                            Convert.ToBoolean(AllowExport.Checked),
                                                                                            Convert.ToBoolean(TimeBasedAccessRequired.Checked),
                                                                                            Convert.ToBoolean(HandshakeApprovalRequired.Checked),
                                                                                            false,
                                                                                            Convert.ToInt32(PasswordStrengthComboBox.SelectedValue),
                                                                                            PasswordGeneratorComboBox.SelectedValue,
                                                                                            CodePage.SelectedValue,
                                                                                            PreventPasswordReuseCount,
                                                                                            Convert.ToInt32(AuthenticationType.SelectedValue),
                                                                                            Convert.ToBoolean(AuthenticationPerSession.Checked),
                                                                                            Password.Text,
                                                                                            Convert.ToBoolean(PreventExpiryDateModification.Checked),
                                                                                            Convert.ToInt32(SetExpiryDate.Text),
                                                                                            Convert.ToInt32(ResetExpiryDate.Text),
                                                                                            Convert.ToBoolean(PreventDragDrop.Checked),
                                                                                            Convert.ToBoolean(PreventBadPasswordUse.Checked),
                                                                                            Convert.ToBoolean(ProvideAccessReason.Checked),
                                                                                            Convert.ToBoolean(ShowActiveDirectoryActions.Checked),
                                                                                            Convert.ToBoolean(EnablePasswordResetSchedule.Checked),
                                                                                            accountResetTime,
                                                                                            Convert.ToInt32(AddDaysToExpiryDate.Text),
                                                                                            Convert.ToBoolean(PasswordResetEnabled.Checked),
                                                                                            Convert.ToBoolean(ForcePasswordGenerator.Checked),
                                                                                            Convert.ToBoolean(HidePasswords.Checked),
                                                                                            Convert.ToBoolean(ShowGuide.Checked));


        // A zero ID is treated as no template created, so column settings are saved only for a
        // real ID.
        if (PasswordListTemplateID != 0)
        {
            UpdatePasswordTemplateColumnSettings(Convert.ToString(PasswordListTemplateID));
        }


        // Only the exact string "True" selects the admin list; the flag is cleared in both
        // branches so a later visit does not reuse it.
        if (Convert.ToString(Session["NavigatedFromAdministration"]) == "True")
        {
            Session["NavigatedFromAdministration"] = "";
            // This one-argument Redirect ends the response, so nothing after it runs.
            Response.Redirect("/admin/templates/default.aspx");
        }
        else
        {
            Session["NavigatedFromAdministration"] = "";
            // This relative URL resolves against the current folder, sending the user back to the
            // templates list beside this page.
            Response.Redirect("default.aspx");
        }

    }
    
}
