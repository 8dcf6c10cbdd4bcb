using System;
using System.Collections.Generic;
using System.Data;
using System.Web.UI.HtmlControls;
using System.Web.UI.WebControls;
using Passwordstate;
using Telerik.Web.UI;
using C = UserSettingControls;

/// <summary>
/// Edits one User Account Policy (~/admin/useraccountpolicies/edit.aspx?UserAccountPolicyID=N): its name, description and the value of
/// each setting ("Ignore" or a value), which the users the policy applies to get in their next session.
/// </summary>
public partial class admin_useraccountpolicies_edit : System.Web.UI.Page, System.Web.SessionState.IRequiresSessionState
{
    protected Literal litHead;
    protected RadCodeBlock RadCodeBlock1;
    protected HtmlHead Head1;
    protected RadScriptManager RadScriptManager1;
    protected RadAjaxManager RadAjaxManager1;
    protected RadAjaxPanel MainPanel;
    protected Image Image2;
    protected Label Label1, Label3;
    protected TextBox PolicyName, PolicyDescription, BaseColor, BackgroundColor;
    protected RadTabStrip RadTabStrip1;
    protected RadMultiPage RadMultiPage1;
    protected RadPageView RadPageView1, RadPageView2, RadPageView3, RadPageView4, RadPageView5;
    protected RadComboBox PasswordVisibility, AutoGeneratePasswords, EnableSearchStickiness, ShowActionsToolbar, ClickToOpenNavMenu, LocaleComboBox, AuthenticationOption,
        NavigationMenuType, P_ShowHeader, P_ShowFilters, RA_ShowHeader, RA_Visible, PagerStyle, Charts_Visible, SortPasswordListGrids, DockSettings, Statistics_Visible,
        StatisticsGraphType, StatisticsGraphStacked, StatisticsGraphTheme, SortHomeFolderGrids, MobileHomePage, MobileMaxRecords, DefaultPasswordListTemplate,
        DefaultPasswordListTemplatePermissions, LinkToTemplate, DefaultPrivatePasswordListTemplate, LinkPrivateToTemplate;
    protected LinkButton SaveButton, CancelButton;
    protected RequiredFieldValidator RequiredFieldValidator1, RequiredFieldValidator2;
    protected ValidationSummary ValidationSummary1;
    protected HtmlGenericControl PopUpMessage;
    protected HtmlForm form1;

    /// <summary>The control of each policy setting: named as the setting, but for these three.</summary>
    private System.Web.UI.Control SettingControl(string setting) =>
        setting == "UserCultureInfo" ? LocaleComboBox : setting == "AuthenticateUsingOption" ? AuthenticationOption : setting == "UserNavigationMenuType" ? NavigationMenuType : FindControl(setting);

    protected override void OnInit(EventArgs e)
    {
        base.OnInit(e);
        Load += Page_Load;
        SaveButton.Click += SaveButton_Click;
        CancelButton.Click += (s, a) => Response.Redirect("default.aspx");
    }

    protected void Page_Load(object sender, EventArgs e)
    {
        if (IsPostBack) return;
        Common.QuerySessionStatus(Request.Url.AbsolutePath);
        litHead.Text = Environment.NewLine + Common.ReturnCSSStyling();
        if (!Convert.ToBoolean(Session["Role_UserAccounts"]) && Convert.ToString(Session["UserID"]) != "Passwordstate\\EmergencyAccess")
            Response.Redirect("/error/nonsecurityadmin.aspx", true);
        DataTable policy = UserAccountPolicy.QueryUserAccountPolicy(Request.QueryString["UserAccountPolicyID"]);
        if (policy.Rows.Count == 0)
        {
            Response.Redirect("/error/recordnotfound.aspx", true);
            return;
        }
        C.AddLocales(LocaleComboBox);
        C.AddTemplates(DefaultPasswordListTemplate);
        C.AddTemplates(DefaultPasswordListTemplatePermissions);
        C.AddTemplates(DefaultPrivatePasswordListTemplate);
        DataRow row = policy.Rows[0];
        PolicyName.Text = row["PolicyName"].ToString();
        PolicyDescription.Text = row["PolicyDescription"].ToString();
        foreach (string setting in UserAccountPolicy.Settings) C.Set(SettingControl(setting), row[setting]);
        if (Convert.ToBoolean(Session["PassiveNode"]))
        {
            SaveButton.Enabled = false;
            SaveButton.CssClass = "stLink2_Disabled";
        }
    }

    protected void SaveButton_Click(object sender, EventArgs e)
    {
        if (!Page.IsValid) return;
        var values = new Dictionary<string, string>();
        foreach (string setting in UserAccountPolicy.Settings) values[setting] = C.Get(SettingControl(setting));
        UserAccountPolicy.UpdateUserAccountPolicy(Request.QueryString["UserAccountPolicyID"], PolicyName.Text, PolicyDescription.Text, values);
        Response.Redirect("default.aspx");
    }
}
