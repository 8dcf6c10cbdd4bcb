using System;
using System.Collections.Generic;
using System.Linq;
using System.Web.UI;
using System.Web.UI.HtmlControls;
using System.Web.UI.WebControls;
using Passwordstate;
using Telerik.Web.UI;

/// <summary>
/// Add Scheduled Report (part 003): the report with its type, parameters, schedule and e-mail options is stored for the
/// service to run; the Security Admin reports are open only to administrators holding the report's roles.
/// </summary>
public partial class reports_add : Page
{
    protected HtmlHead Head1;
    protected Literal litHead;
    protected HtmlForm form1;
    protected RadScriptManager RadScriptManager1;
    protected RadTabStrip RadTabStrip1;
    protected RadMultiPage RadMultiPage1;
    protected RadPageView ReportSettingsPage, SchedulePage, ExpiringPasswordsPage, AuditingPage;
    protected TextBox ReportName, ReportDescription, CCEmailAddresses, FileName, ExpiringPasswordsPeriod;
    protected RadioButtonList EmailReportAs, GeneralUsersReports, SecurityAdminsReports, Interval, DayOfMonth, Platform, Instance;
    protected CheckBox AppendDate, DoNotSendEmailNoResults, QueryExpiredPasswords;
    protected Image WarningImage;
    protected Label WarningLabel;
    protected HtmlGenericControl WarningDiv, ReportDescriptionHelp, OneTimeDiv, DailyDiv, WeeklyDiv, MonthlyDiv;
    protected RadComboBox ReportHour, ReportMinute, PasswordListComboBox, ActivityType;
    protected RadDatePicker ReportDate;
    protected CheckBoxList DaysOfWeek;
    protected LinkButton SaveButton, CancelButton;

    /// <summary>The Security Administrator role each Security Admin report needs, besides Role_Reporting (as on the Reporting screen).</summary>
    static readonly Dictionary<string, string> ReportRoles = new Dictionary<string, string> {
        { "2", "Role_Auditing" }, { "3", "Role_Auditing" }, { "4", "Role_Auditing" }, { "5", "Role_PasswordLists" }, { "14", "Role_PasswordLists" },
        { "6", "Role_PasswordLists" }, { "7", "Role_PasswordLists" }, { "8", "Role_PasswordLists" }, { "9", "Role_PasswordLists" },
        { "12", "Role_Reporting" }, { "10", "Role_SecurityGroups" }, { "11", "Role_UserAccounts" } };

    // The generated class supports no auto events: the handlers are attached here, once the control tree is built.
    protected override void OnInit(EventArgs e)
    {
        base.OnInit(e);
        Load += Page_Load;
        GeneralUsersReports.SelectedIndexChanged += Report_SelectedIndexChanged;
        SecurityAdminsReports.SelectedIndexChanged += Report_SelectedIndexChanged;
        Interval.SelectedIndexChanged += Interval_SelectedIndexChanged;
        SaveButton.Click += SaveButton_Click;
        CancelButton.Click += (sender, args) => Response.Redirect("default.aspx", true);
    }

    bool Permitted(string report) => !ReportRoles.ContainsKey(report) || Convert.ToBoolean(Session["Role_Reporting"]) && Convert.ToBoolean(Session[ReportRoles[report]]);

    protected void Page_Load(object sender, EventArgs e)
    {
        if (IsPostBack) return;
        Common.QuerySessionStatus(Request.Url.AbsolutePath);
        litHead.Text = Environment.NewLine + Common.ReturnCSSStyling();
        foreach (ListItem item in SecurityAdminsReports.Items) item.Enabled = Permitted(item.Value);
        WarningDiv.Visible = SecurityAdminsReports.Items.Cast<ListItem>().Any(i => !i.Enabled);
        PasswordListComboBox.DataSource = ScheduledReport.QueryReportPasswordLists(Session["UserID"]);
        PasswordListComboBox.DataBind();
    }

    /// <summary>A report is chosen in one list: the other list is cleared, its description shown, and its parameters' tab offered.</summary>
    protected void Report_SelectedIndexChanged(object sender, EventArgs e)
    {
        RadioButtonList chosen = (RadioButtonList)sender;
        (chosen == GeneralUsersReports ? SecurityAdminsReports : GeneralUsersReports).ClearSelection();
        string report = chosen.SelectedValue;
        ReportDescriptionHelp.InnerHtml = System.Web.HttpUtility.HtmlEncode("'" + chosen.SelectedItem.Text + "' " + (report == "0"
            ? "lists the passwords which expire within the period set on the Expiring Passwords Settings tab."
            : report == "1" || report == "2" ? "lists the audit records which match the filter set on the Auditing Settings tab."
            : "is the Security Administrators' report of the same name on the Reporting screen."));
        RadTabStrip1.Tabs[2].Visible = report == "0";
        RadTabStrip1.Tabs[3].Visible = report == "1" || report == "2";
    }

    /// <summary>Shows the schedule options of the chosen interval.</summary>
    protected void Interval_SelectedIndexChanged(object sender, EventArgs e)
    {
        OneTimeDiv.Visible = Interval.SelectedValue == "OneTime";
        DailyDiv.Visible = Interval.SelectedValue == "Daily";
        WeeklyDiv.Visible = Interval.SelectedValue == "Weekly";
        MonthlyDiv.Visible = Interval.SelectedValue == "Monthly";
    }

    protected void SaveButton_Click(object sender, EventArgs e)
    {
        if (!Page.IsValid) return;
        string report = GeneralUsersReports.SelectedValue + SecurityAdminsReports.SelectedValue;
        if (report == "")
        {
            ReportDescriptionHelp.InnerHtml = "Please select one of the available reports.";
            return;
        }
        if (!Permitted(report))
        {
            WarningDiv.Visible = true;
            SecurityAdminsReports.ClearSelection();
            return;
        }
        ScheduledReport.AddScheduledReport(new Dictionary<string, object> {
            { "ReportName", ReportName.Text }, { "ReportDescription", ReportDescription.Text }, { "ReportID", int.Parse(report) },
            { "CCEmailAddresses", CCEmailAddresses.Text }, { "EmailReportAs", EmailReportAs.SelectedValue }, { "FileName", FileName.Text },
            { "AppendDate", AppendDate.Checked }, { "DoNotSendEmailNoResults", DoNotSendEmailNoResults.Checked },
            { "ReportTime", ReportHour.SelectedValue + ":" + ReportMinute.SelectedValue }, { "Interval", Interval.SelectedValue },
            { "ReportDate", ReportDate.SelectedDate?.ToString("yyyy-MM-dd") ?? "" },
            { "DaysOfWeek", string.Join(",", DaysOfWeek.Items.Cast<ListItem>().Where(i => i.Selected).Select(i => i.Value)) },
            { "DayOfMonth", DayOfMonth.SelectedValue }, { "ExpiringPasswordsPeriod", ExpiringPasswordsPeriod.Text }, { "QueryExpiredPasswords", QueryExpiredPasswords.Checked },
            { "Platform", Platform.SelectedValue }, { "Instance", Instance.SelectedValue }, { "PasswordListID", PasswordListComboBox.SelectedValue == "" ? "0" : PasswordListComboBox.SelectedValue },
            { "ActivityType", ActivityType.SelectedValue } });
        Audit.AddAuditing("Scheduled Report Added", Session["FirstName"] + " " + Session["Surname"] + " (" + Session["UserID"] + ") added the Scheduled Report '" + ReportName.Text + "'.", 0, 0);
        Response.Redirect("default.aspx", true);
    }
}
