using System;
using System.Data;
using System.Web.UI.HtmlControls;
using System.Web.UI.WebControls;
using Passwordstate;
using Telerik.Web.UI;
using C = UserSettingControls;

/// <summary>
/// A user's account details and preferences, as a security administrator edits them (~/admin/users/edit.aspx?UserID=DOMAIN\name).
/// An option that a User Account Policy sets for the user is shown disabled with its alert, and is not stored.
/// </summary>
public partial class admin_users_edit : System.Web.UI.Page, System.Web.SessionState.IRequiresSessionState
{
    protected HtmlHead Head1;
    protected Literal litHead;
    protected HtmlForm form1;
    protected RadScriptManager RadScriptManager1;
    protected RadTabStrip RadTabStrip1;
    protected RadMultiPage RadMultiPage1;
    protected RadPageView UserDetailsPage, MiscellaneousPage, ColorThemePage;
    protected Label UserIDLabel, Label9, Label10, Label11, Label12, Label13, Label14, Label15, Label16, Label18;
    protected TextBox FirstName, Surname, EmailAddress;
    protected RadioButtonList AccountEnabled, PasswordVisibilityRadio, AutoGeneratePasswordsRadio, EnableSearchStickiness, ShowActionsToolbar, NavigationMenuType,
        ClickToOpenNavMenu, ChooseColorTheme;
    protected Image PasswordVisibilityAlert, AutoGeneratePasswordAlert, EnableSearchStickinessAlert, ShowActionsToolbarAlert, NavigationMenuTypeAlert, ClickToOpenNavMenuAlert,
        SortPasswordListGridsAlert, SortHomeFolderGridsAlert, DefaultPasswordListTemplateAlert, DefaultPasswordListTemplatePermissionsAlert, LocaleAlert, ColorThemeAlert1;
    protected RadComboBox SortPasswordListGrids, SortHomeFolderGrids, DefaultPasswordListTemplate, DefaultPasswordListTemplatePermissions, LocaleComboBox;
    protected RadColorPicker BaseColorPicker, BackgroundColorPicker;
    protected LinkButton SaveButton, CancelButton;

    private (string, WebControl, Image)[] Settings() => new (string, WebControl, Image)[] {
        ("FirstName", FirstName, null), ("Surname", Surname, null), ("EmailAddress", EmailAddress, null), ("Enabled", AccountEnabled, null),
        ("PasswordVisibility", PasswordVisibilityRadio, PasswordVisibilityAlert), ("AutoGeneratePasswords", AutoGeneratePasswordsRadio, AutoGeneratePasswordAlert),
        ("EnableSearchStickiness", EnableSearchStickiness, EnableSearchStickinessAlert), ("ShowActionsToolbar", ShowActionsToolbar, ShowActionsToolbarAlert),
        ("UserNavigationMenuType", NavigationMenuType, NavigationMenuTypeAlert), ("ClickToOpenNavMenu", ClickToOpenNavMenu, ClickToOpenNavMenuAlert),
        ("SortPasswordListGrids", SortPasswordListGrids, SortPasswordListGridsAlert), ("SortHomeFolderGrids", SortHomeFolderGrids, SortHomeFolderGridsAlert),
        ("DefaultPasswordListTemplate", DefaultPasswordListTemplate, DefaultPasswordListTemplateAlert),
        ("DefaultPasswordListTemplatePermissions", DefaultPasswordListTemplatePermissions, DefaultPasswordListTemplatePermissionsAlert),
        ("UserCultureInfo", LocaleComboBox, LocaleAlert) };

    private string UserID => Request.QueryString["UserID"];

    protected override void OnInit(EventArgs e)
    {
        base.OnInit(e);
        Load += Page_Load;
        ChooseColorTheme.SelectedIndexChanged += (s, a) => C.EnableColorPickers(ChooseColorTheme, BaseColorPicker, BackgroundColorPicker);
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
        DataTable user = Passwordstate.User.QueryUserDetails(UserID);
        if (user.Rows.Count == 0)
        {
            Response.Redirect("/error/recordnotfound.aspx", true);
            return;
        }
        C.AddTemplates(DefaultPasswordListTemplate);
        C.AddTemplates(DefaultPasswordListTemplatePermissions);
        LocaleComboBox.Items.Add(new RadComboBoxItem("System Default", ""));
        C.AddLocales(LocaleComboBox);
        DataRow row = user.Rows[0];
        UserIDLabel.Text = row["UserID"].ToString();
        var policy = UserAccountPolicy.QueryUserPolicySettings(UserID);
        C.Show(Settings(), column => policy.ContainsKey(column) ? policy[column] : row[column], policy);
        if (policy.ContainsKey("BaseColor") || policy.ContainsKey("BackgroundColor")) C.Lock(ChooseColorTheme, ColorThemeAlert1);
        C.ShowColorTheme(ChooseColorTheme, BaseColorPicker, BackgroundColorPicker, row["UserBaseColor"].ToString(), row["UserBackgroundColor"].ToString());
    }

    protected void SaveButton_Click(object sender, EventArgs e)
    {
        var values = C.Values(Settings(), UserAccountPolicy.QueryUserPolicySettings(UserID));
        C.AddColorTheme(values, ChooseColorTheme, BaseColorPicker, BackgroundColorPicker);
        Passwordstate.User.UpdateUserSettings(UserID, values);
        Audit.AddAuditing("User Account Updated", "User account '" + UserID + "' updated.", 0, 0);
        Response.Redirect("default.aspx");
    }
}
