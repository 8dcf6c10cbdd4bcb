using System;
using System.Data;
using System.Linq;
using System.Web.UI;
using System.Web.UI.HtmlControls;
using System.Web.UI.WebControls;
using Telerik.Web.UI;
using Passwordstate;

/// <summary>
/// Bulk permissions on individual passwords (part 009): for a user or security group picked in the list, the passwords of the current
/// Password List that it holds View, Modify or Administrator rights on, granted (&gt;&gt;) and revoked (&lt;&lt;) with the buttons.
/// The code-behind of the generated class ASP.passwords_shared_bulkpermissionspasswords_aspx.
/// </summary>
public partial class passwords_shared_bulkpermissionspasswords : Page
{
    protected HtmlHead Head1;
    protected Literal litHead;
    protected HtmlForm form1;
    protected RadScriptManager RadScriptManager1;
    protected RadAjaxManager RadAjaxManager1;
    protected RadAjaxPanel MainPanel, RadAjaxPanel1, RadAjaxPanel2, RadAjaxPanel3, RadAjaxPanel4, RadAjaxPanel5;
    protected RadListBox SearchResultsListBox, AvailablePasswordLists, ViewPasswordsAccessListBox, ModifyPasswordsAccessListBox, AdminPasswordsAccessListBox;
    protected RadButton GrantViewButton, RevokeViewButton, GrantModifyButton, RevokeModifyButton, GrantListAdminButton, RevokeListAdminButton;

    /// <summary>The list box that holds the passwords of each right.</summary>
    RadListBox[] RightLists => new[] { ViewPasswordsAccessListBox, ModifyPasswordsAccessListBox, AdminPasswordsAccessListBox };

    protected override void OnInit(EventArgs e)
    {
        base.OnInit(e);
        Load += Page_Load;
        SearchResultsListBox.SelectedIndexChanged += (s, a) => BindPasswords();
        GrantViewButton.Click += (s, a) => Update(AvailablePasswordLists, "V");
        GrantModifyButton.Click += (s, a) => Update(AvailablePasswordLists, "M");
        GrantListAdminButton.Click += (s, a) => Update(AvailablePasswordLists, "A");
        RevokeViewButton.Click += (s, a) => Update(ViewPasswordsAccessListBox, "");
        RevokeModifyButton.Click += (s, a) => Update(ModifyPasswordsAccessListBox, "");
        RevokeListAdminButton.Click += (s, a) => Update(AdminPasswordsAccessListBox, "");
    }

    protected void Page_Load(object sender, EventArgs e)
    {
        Common.QuerySessionStatus(Request.Url.AbsolutePath);
        if (IsPostBack) return;
        litHead.Text = Environment.NewLine + Common.ReturnCSSStyling();
        foreach (DataRow row in SecurityGroup.QueryUsersAndSecurityGroups().Rows)
            SearchResultsListBox.Items.Add(new RadListBoxItem { Text = row["Name"].ToString(), Value = row["UserSGType"] + "¿" + row["UserSGID"] });
    }

    /// <summary>The picked user or security group: its type ("User", "SecurityGroup"), ID and name; null when none is picked.</summary>
    string[] Picked
    {
        get
        {
            var item = SearchResultsListBox.Items.FirstOrDefault(i => i.Selected);
            return item == null ? null : item.Value.Split('¿').Concat(new[] { item.Text }).ToArray();
        }
    }

    /// <summary>Fills the lists with the current Password List's passwords: those the picked user or group holds each right on, and the rest.</summary>
    void BindPasswords()
    {
        foreach (var list in RightLists.Concat(new[] { AvailablePasswordLists })) list.Items.Clear();
        GrantListAdminButton.Enabled = RevokeListAdminButton.Enabled = Picked != null;
        if (Picked == null) return;
        foreach (DataRow row in Passwordstate.Permission.QueryPasswordPermissions(Session["PasswordListID"], Picked[0], Picked[1]).Rows)
        {
            var right = row["Permissions"] as string;
            (right == null ? AvailablePasswordLists : RightLists["VMA".IndexOf(right)]).Items.Add(new RadListBoxItem { Text = row["Title"].ToString(), Value = row["PasswordID"].ToString() });
        }
    }

    /// <summary>Gives the picked user or group the right on the passwords selected in the list (or takes their right away), then shows the lists again.</summary>
    void Update(RadListBox from, string permissions)
    {
        if (Picked == null) return;
        foreach (var item in from.Items.Where(i => i.Selected))
            Passwordstate.Permission.UpdatePasswordPermission(item.Value, Picked[0], Picked[1], Picked[2], permissions);
        BindPasswords();
    }
}
