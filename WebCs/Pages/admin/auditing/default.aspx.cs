using System;
using System.Data;
using System.Web.UI;
using System.Web.UI.HtmlControls;
using System.Web.UI.WebControls;
using Passwordstate;
using Telerik.Web.UI;

/// <summary>
/// Auditing (part 020): the audit records in a grid that pages, sorts and filters them; a row's password and its history
/// open from the row; Export downloads the displayed (filtered, sorted) rows as CSV; Purge deletes the older records.
/// </summary>
public partial class admin_auditing_default : Page, System.Web.SessionState.IRequiresSessionState
{
    protected HtmlHead Head1;
    protected Literal litHead;
    protected HtmlForm form1;
    protected RadScriptManager RadScriptManager1;
    protected RadGrid RadGrid1;
    protected LinkButton ExportButton;
    protected RadComboBox PurgeAuditing;
    protected HtmlGenericControl PurgeAuditingDiv;

    // The generated class supports no auto events: the handlers are attached here, once the control tree is built.
    protected override void OnInit(EventArgs e)
    {
        base.OnInit(e);
        Load += Page_Load;
        RadGrid1.NeedDataSource += RadGrid1_NeedDataSource;
        RadGrid1.ItemCommand += RadGrid1_ItemCommand;
        ExportButton.Click += ExportButton_Click;
        PurgeAuditing.SelectedIndexChanged += PurgeAuditing_SelectedIndexChanged;
    }

    protected void Page_Load(object sender, EventArgs e)
    {
        if (IsPostBack) return;
        Common.QuerySessionStatus(Request.Url.AbsolutePath);
        litHead.Text = Environment.NewLine + Common.ReturnCSSStyling();
        if (!Convert.ToBoolean(Session["Role_Auditing"]) && Convert.ToString(Session["UserID"]) != "Passwordstate\\EmergencyAccess")
            Response.Redirect("/error/nonsecurityadmin.aspx", true);
        // a passive (read-only) node keeps its audit records
        PurgeAuditingDiv.Visible = !Convert.ToBoolean(Session["PassiveNode"]);
    }

    protected void RadGrid1_NeedDataSource(object sender, GridNeedDataSourceEventArgs e) => RadGrid1.DataSource = Audit.QueryAuditing();

    /// <summary>View Password / View History: the row's password ("PasswordID¿PasswordListID") becomes the selected one and opens.</summary>
    protected void RadGrid1_ItemCommand(object sender, GridCommandEventArgs e)
    {
        string[] ids = Convert.ToString(e.CommandArgument).Split('¿');
        Session["PasswordID"] = ids[0];
        Session["PasswordListID"] = ids[1];
        if (e.CommandName == "ViewPasswordFromAuditing") Response.Redirect("/passwords/shared/editpassword.aspx?FromAuditing=true&ViewPassword=true", true);
        if (e.CommandName == "ViewHistoryFromAuditing") Response.Redirect("/passwords/shared/passwordhistory.aspx?FromAuditing=true", true);
    }

    /// <summary>Writes the rows the grid shows (all pages, with its filters and sort order) as a CSV download.</summary>
    protected void ExportButton_Click(object sender, EventArgs e)
    {
        RadGrid1.AllowPaging = false;
        RadGrid1.Rebind();
        DataTable rows = ((DataTable)RadGrid1.DataSource).Clone();
        foreach (GridDataItem item in RadGrid1.MasterTableView.Items) rows.ImportRow(((DataRowView)item.DataItem).Row);
        Audit.AddAuditing("Reporting", Session["FirstName"] + " " + Session["Surname"] + " (" + Session["UserID"] + ") exported Auditing data to a csv file.", 0, 0);
        Session["ReportRunning"] = true;
        Common.CreateCSVfile(false, rows, "G", "", "", "", "", "", "", "", "", "", "", Response.Output, true, new[] { "PasswordID", "PasswordListID" });
    }

    /// <summary>Deletes the records older than the chosen age (or all), audited, and shows what is left.</summary>
    protected void PurgeAuditing_SelectedIndexChanged(object sender, RadComboBoxSelectedIndexChangedEventArgs e)
    {
        if (e.Value == "") return;
        int purged = Audit.PurgeAuditRecords(e.Value);
        Audit.AddAuditing("Auditing Records Purged", Session["FirstName"] + " " + Session["Surname"] + " (" + Session["UserID"] + ") purged " + purged + " audit records (" + e.Text + ").", 0, 0);
        PurgeAuditing.SelectedIndex = 0;
        RadGrid1.CurrentPageIndex = 0;
        RadGrid1.Rebind();
    }
}
