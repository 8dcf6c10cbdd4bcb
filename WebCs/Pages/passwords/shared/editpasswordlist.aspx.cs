using System;
using System.Data;
using System.Web.UI.HtmlControls;
using System.Web.UI.WebControls;
using Passwordstate;
using Telerik.Web.UI;

/// <summary>
/// Code-behind of ~/passwords/shared/editpasswordlist.aspx (part 031, served by the generated class ASP.passwords_shared_editpasswordlist_aspx):
/// the settings of the open Password List (Session["PasswordListID"]); only its Administrators may save them.
/// </summary>
public class passwords_shared_editpasswordlist : PasswordListSettingsPage
{
    protected RadComboBox CopyTemplate, CopyPasswordList, CopyPermissionsTemplate, CopyPermissionsPasswordList;
    protected CheckBox LinkToTemplate;
    protected Image Image15, LinkedTemplateAlert;
    protected HtmlGenericControl MarkAsPrivateDiv, PropPermissionsDiv2;

    protected override void OnInit(EventArgs e)
    {
        base.OnInit(e);
        Load += Page_Load;
        SaveButton.Click += SaveButton_Click;
    }

    protected void Page_Load(object sender, EventArgs e)
    {
        if (Page.IsPostBack) return;
        Common.QuerySessionStatus(Page.Request.Url.AbsolutePath);
        DataTable list = Passwordstate.PasswordList.QueryPasswordList(Session["PasswordListID"]);
        if (list.Rows.Count == 0)
        {
            Response.Redirect("/error/recordnotfound.aspx", true);
            return;
        }
        FillLists();
        LoadSettings(list.Rows[0]);
        PropPermissionsDiv2.Visible = Convert.ToBoolean(list.Rows[0]["PropagatePermissions"]);
        if (!IsAdministrator()) SaveButton.Enabled = false;
    }

    bool IsAdministrator()
    {
        if (Permission.QueryUserPermission(Session["PasswordListID"]) == "A") return true;
        PopUpMessage.InnerText = "Only the Administrators of this Password List can change its settings.";
        return false;
    }

    protected void SaveButton_Click(object sender, EventArgs e)
    {
        if (!IsAdministrator() || !Page.IsValid) return;
        Passwordstate.PasswordList.UpdatePasswordList(Session["PasswordListID"], ReadSettings());
        PopUpMessage.InnerText = "The Password List's settings have been saved.";
    }
}
