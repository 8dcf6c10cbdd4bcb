using System;
using System.Collections.Generic;
using System.Data;
using System.Linq;
using System.Web.UI;
using System.Web.UI.HtmlControls;
using System.Web.UI.WebControls;
using Passwordstate;
using Telerik.Web.UI;
using C = UserSettingControls;

/// <summary>
/// The signed-in user's preferences (~/preferences/default.aspx). The page shows what the session holds (the user's [Users] row with
/// the User Account Policy values over it); a setting that a policy sets is shown disabled with its alert. Save stores the other
/// settings in the user's row and loads the row into the session again.
/// </summary>
public partial class preferences_default : System.Web.UI.Page
{
    protected HtmlHead Head1;
    protected Literal litHead;
    protected HtmlForm form1;
    protected RadScriptManager RadScriptManager1;
    protected RadTabStrip RadTabStrip1;
    protected RadMultiPage RadMultiPage1;
    protected RadPageView HomePage, MiscellaneousPage, ColorThemePage, AuthenticationOptionsPage, MobileAccessPage, BrowserExtensionPage, RemoteSessionLauncherPage;
    protected RadioButtonList RememberLastPasswordList, CollapseTree, HideNodes, RadioButtonList1, AutoGeneratePasswordsRadio, EnableSearchStickiness, ShowActionsToolbar,
        NavigationMenuType, ClickToOpenNavMenu, ChooseColorTheme, BEAutoLogoutAfterClose;
    protected TextBox NavTreeNodeLimit, OTPSecretKey, TOTPTimeStep, TOTPClockDrift, HOTPUserCounter, HOTPOTPDigits, RADIUSUserName, SecurIDUserID, AuthAnvilUsername,
        DuoUsername, SafeNetUsername, MobileMaxRecords, MobileAccessPin, BEAutoLogoutIdle, URL, RemoteSessionAPIKey;
    protected RadTreeView RadTreeView1;
    protected Image PasswordVisibilityAlert, AutoGeneratePasswordAlert, EnableSearchStickinessAlert, ShowActionsToolbarAlert, NavigationMenuTypeAlert, ClickToOpenNavMenuAlert,
        SortPasswordListGridsAlert, SortHomeFolderGridsAlert, DefaultPasswordListTemplateAlert, DefaultPasswordListTemplatePermissionsAlert, LocaleAlert, ColorThemeAlert1, Image4, Image5;
    protected Label Label1, Label9, Label11;
    protected RadComboBox SortPasswordListGrids, SortHomeFolderGrids, DefaultPasswordListTemplate, DefaultPasswordListTemplatePermissions, LocaleComboBox, OTPType;
    protected RadColorPicker BaseColorPicker, BackgroundColorPicker;
    protected RadButton ShowOTPSecretButton, GenerateOTPSecretButton, ClearOTPSecretButton;
    protected RadBarcode OTPBarcode;
    protected HtmlGenericControl OneTimePasswordSettings, RADIUSSettings, SecurIDSettings, AuthAnvilSettings, DuoSecuritySettings, SafeNetSettings, BrowserSystemSettingsApplied, Div1;
    protected LinkButton AddButton, GenerateNewKeyButton2, SaveButton, SaveCloseButton;
    protected RadGrid RadGrid1;
    protected RegularExpressionValidator RegularExpressionValidator1, RegularExpressionValidator2, RegularExpressionValidator3, RegularExpressionValidator4, RegularExpressionValidator5;
    protected ValidationSummary ValidationSummary1;

    /// <summary>The [Users] column each control shows, with the alert that a policy setting turns on (null: none on this page).</summary>
    private (string, WebControl, Image)[] Settings() => new (string, WebControl, Image)[] {
        ("RememberLastPasswordList", RememberLastPasswordList, null), ("CollapseTree", CollapseTree, null), ("HideNodes", HideNodes, null), ("NavTreeNodeLimit", NavTreeNodeLimit, null),
        ("PasswordVisibility", RadioButtonList1, PasswordVisibilityAlert), ("AutoGeneratePasswords", AutoGeneratePasswordsRadio, AutoGeneratePasswordAlert),
        ("EnableSearchStickiness", EnableSearchStickiness, EnableSearchStickinessAlert), ("ShowActionsToolbar", ShowActionsToolbar, ShowActionsToolbarAlert),
        ("UserNavigationMenuType", NavigationMenuType, NavigationMenuTypeAlert), ("ClickToOpenNavMenu", ClickToOpenNavMenu, ClickToOpenNavMenuAlert),
        ("SortPasswordListGrids", SortPasswordListGrids, SortPasswordListGridsAlert), ("SortHomeFolderGrids", SortHomeFolderGrids, SortHomeFolderGridsAlert),
        ("DefaultPasswordListTemplate", DefaultPasswordListTemplate, DefaultPasswordListTemplateAlert),
        ("DefaultPasswordListTemplatePermissions", DefaultPasswordListTemplatePermissions, DefaultPasswordListTemplatePermissionsAlert),
        ("UserCultureInfo", LocaleComboBox, LocaleAlert), ("OTPType", OTPType, null), ("TOTPTimeStep", TOTPTimeStep, null), ("TOTPClockDrift", TOTPClockDrift, null),
        ("HOTPUserCounter", HOTPUserCounter, null), ("HOTPOTPDigits", HOTPOTPDigits, null), ("RADIUSUserName", RADIUSUserName, null), ("SecurIDUserID", SecurIDUserID, null),
        ("AuthAnvilUsername", AuthAnvilUsername, null), ("DuoUserName", DuoUsername, null), ("SafeNetUsername", SafeNetUsername, null), ("MobileMaxRecords", MobileMaxRecords, null),
        ("MobileAccessPin", MobileAccessPin, null), ("BEAutoLogoutAfterClose", BEAutoLogoutAfterClose, null), ("BEAutoLogoutIdle", BEAutoLogoutIdle, null) };

    private string OTPSecret { get => (string)ViewState["OTPSecret"] ?? ""; set => ViewState["OTPSecret"] = value; }

    protected override void OnInit(EventArgs e)
    {
        base.OnInit(e);
        Load += Page_Load;
        RememberLastPasswordList.SelectedIndexChanged += (s, a) => ApplyChoices();
        HideNodes.SelectedIndexChanged += (s, a) => ApplyChoices();
        ChooseColorTheme.SelectedIndexChanged += (s, a) => ApplyChoices();
        RadTreeView1.NodeClick += (s, a) => { };
        ShowOTPSecretButton.Click += (s, a) => ShowOTPSecret(OTPSecret);
        GenerateOTPSecretButton.Click += (s, a) => ShowOTPSecret(OTPSecret = NewBase32Secret());
        ClearOTPSecretButton.Click += (s, a) => ShowOTPSecret(OTPSecret = "");
        GenerateNewKeyButton2.Click += (s, a) => RemoteSessionAPIKey.Text = Passwordstate.User.GenerateRemoteSessionAPIKey(Session["UserID"]);
        AddButton.Click += AddButton_Click;
        RadGrid1.NeedDataSource += (s, a) => RadGrid1.DataSource = Passwordstate.User.QueryIgnoredURLs(Session["UserID"]);
        SaveButton.Click += (s, a) => Save(false);
        SaveCloseButton.Click += (s, a) => Save(true);
    }

    protected void Page_Load(object sender, EventArgs e)
    {
        if (IsPostBack) return;
        Common.QuerySessionStatus(Request.Url.AbsolutePath);
        litHead.Text = Environment.NewLine + Common.ReturnCSSStyling();
        C.AddTemplates(DefaultPasswordListTemplate);
        C.AddTemplates(DefaultPasswordListTemplatePermissions);
        C.AddLocales(LocaleComboBox);
        var policy = UserAccountPolicy.QueryUserPolicySettings(Session["UserID"]);
        C.Show(Settings(), column => Session[column], policy);
        DataRow user = Passwordstate.User.QueryUserDetails(Session["UserID"]).Rows[0];
        OTPSecret = user["OTPSecretKey"].ToString();
        RemoteSessionAPIKey.Text = user["RemoteSessionAPIKey"].ToString();
        if (policy.ContainsKey("BaseColor") || policy.ContainsKey("BackgroundColor")) C.Lock(ChooseColorTheme, ColorThemeAlert1);
        C.ShowColorTheme(ChooseColorTheme, BaseColorPicker, BackgroundColorPicker, Session["UserBaseColor"].ToString(), Session["UserBackgroundColor"].ToString());
        var nodes = Passwordstate.User.QueryUserPasswordListNodes(Session["UserID"]);
        var added = new Dictionary<string, RadTreeNode>();
        foreach (DataRow row in nodes.Rows)
        {
            var node = new RadTreeNode { Text = row["PasswordList"].ToString(), Value = row["PasswordListID"].ToString() };
            node.Attributes["IsFolder"] = row["IsFolder"].ToString();
            node.Selected = node.Value == Session["HP_PasswordListID"].ToString();
            (added.TryGetValue(row["ParentID"].ToString(), out var parent) ? parent.Nodes : RadTreeView1.Nodes).Add(node);
            added[node.Value] = node;
        }
        ApplyChoices();
    }

    /// <summary>What the auto-postback choices name: the start node is picked only when not returning to the last list, the node limit
    /// applies only while nodes are shown, and the colour pickers only for one's own theme.</summary>
    private void ApplyChoices()
    {
        RadTreeView1.Enabled = RememberLastPasswordList.SelectedValue == "False";
        NavTreeNodeLimit.Enabled = HideNodes.SelectedValue == "False";
        C.EnableColorPickers(ChooseColorTheme, BaseColorPicker, BackgroundColorPicker);
    }

    private static string NewBase32Secret()
    {
        var bytes = new byte[20];
        System.Security.Cryptography.RandomNumberGenerator.Create().GetBytes(bytes);
        const string alphabet = "ABCDEFGHIJKLMNOPQRSTUVWXYZ234567";
        var sb = new System.Text.StringBuilder();
        for (int bit = 0; bit < bytes.Length * 8; bit += 5) sb.Append(alphabet[(int)((((bytes[bit / 8] << 8) | (bit / 8 + 1 < bytes.Length ? bytes[bit / 8 + 1] : 0)) >> (11 - bit % 8)) & 31)]);
        return sb.ToString();
    }

    /// <summary>Shows the secret key and its QR code (an otpauth URI for an authenticator app).</summary>
    private void ShowOTPSecret(string secret)
    {
        OTPSecretKey.Text = secret;
        OTPBarcode.Text = secret == "" ? "" : "otpauth://" + (OTPType.SelectedValue == "HOTP" ? "hotp" : "totp") + "/" + Uri.EscapeDataString(Session["UserID"].ToString()) + "?secret=" + secret;
    }

    private void AddButton_Click(object sender, EventArgs e)
    {
        if (URL.Text.Trim() == "") return;
        Passwordstate.User.AddIgnoredURL(Session["UserID"], URL.Text.Trim());
        URL.Text = "";
        RadGrid1.Rebind();
    }

    /// <summary>The Actions menu of an ignored URL's row: Delete removes that URL.</summary>
    protected void RadMenu1_ItemClick(object sender, RadMenuEventArgs e)
    {
        if (e.Item.Text != "Delete") return;
        Passwordstate.User.DeleteIgnoredURL(Session["UserID"], ((GridDataItem)((Control)sender).NamingContainer).GetDataKeyValue("SettingID"));
        RadGrid1.Rebind();
    }

    private void Save(bool close)
    {
        if (!Page.IsValid) return;
        var policy = UserAccountPolicy.QueryUserPolicySettings(Session["UserID"]);
        var values = C.Values(Settings(), policy);
        values["OTPSecretKey"] = OTPSecret;
        C.AddColorTheme(values, ChooseColorTheme, BaseColorPicker, BackgroundColorPicker);
        var start = RadTreeView1.SelectedNode;
        if (RememberLastPasswordList.SelectedValue == "False" && start != null)
        {
            values["HP_PasswordListID"] = start.Value;
            values["HomePageIsFolder"] = start.Attributes["IsFolder"] == "True";
        }
        Passwordstate.User.UpdateUserSettings(Session["UserID"], values);
        Audit.AddAuditing("Preferences Updated", "Preferences updated.", 0, 0);
        Authenticate.QueryADAuthenticationDetails(Session["UserID"].ToString(), false, false);
        if (close) Response.Redirect("/default.aspx", false);
    }
}
