using System.Collections.Generic;
using System.Linq;
using Xunit;

// Part 003: adding a scheduled report.
public class ScheduledReportPageTests : IClassFixture<SiteFixture>
{
    readonly SiteFixture site;

    public ScheduledReportPageTests(SiteFixture site)
    {
        this.site = site;
        site.Execute("DELETE FROM [ScheduledReports]");
    }

    [Fact]
    public void StoresTheReportWithItsParametersAndSchedule()
    {
        AdminSignIn.SignInWithRoles(site);
        var p = site.PostBack(site.Get("/reports/add.aspx"), "GeneralUsersReports", new Dictionary<string, string> { { "GeneralUsersReports", "0" } });
        Assert.Contains("Expiring Passwords Settings", p.Html);
        p = site.PostBack(p, "Interval", new Dictionary<string, string> { { "Interval", "Weekly" } });
        var saved = site.PostBack(p, "SaveButton", new Dictionary<string, string> {
            { "ReportName", "Expiring soon" }, { "FileName", "expiring" }, { "DaysOfWeek$1", "Monday" }, { "ExpiringPasswordsPeriod", "14" },
            { "ReportHour", "07" }, { "ReportMinute", "30" }, { "EmailReportAs", "CSV" } });
        Assert.Equal("/reports/default.aspx", saved.Location);
        var r = site.Query("SELECT * FROM [ScheduledReports]").Rows[0];
        Assert.Equal("TESTDOMAIN\\admin", r["UserID"]);
        Assert.Equal(0L, r["ReportID"]);
        Assert.Equal("CSV", r["EmailReportAs"]);
        Assert.Equal("07:30", r["ReportTime"]);
        Assert.Equal("Weekly", r["Interval"]);
        Assert.Equal("Monday", r["DaysOfWeek"]);
        Assert.Equal(14L, r["ExpiringPasswordsPeriod"]);
        Assert.Equal(Enumerable.Range(0, 8).Select(d => System.DateTime.Today.AddDays(d).AddHours(7.5)).First(t => t >= System.DateTime.Now && t.DayOfWeek == System.DayOfWeek.Monday).ToString("yyyy-MM-dd HH:mm:ss"), r["NextRunDate"]);
    }

    [Fact]
    public void FirstRunIsTheNextChosenWeekdayOrDayOfMonth()
    {
        AdminSignIn.SignInWithRoles(site);
        var day = System.DateTime.Today.AddDays(3);
        foreach (var (interval, field, value) in new[] { ("Weekly", "DaysOfWeek$" + (int)day.DayOfWeek, day.DayOfWeek.ToString()), ("Monthly", "DayOfMonth", day.Day.ToString()) })
        {
            var p = site.PostBack(site.Get("/reports/add.aspx"), "Interval", new Dictionary<string, string> { { "Interval", interval } });
            site.PostBack(p, "SaveButton", new Dictionary<string, string> { { "ReportName", interval }, { "FileName", "r" }, { "GeneralUsersReports", "0" }, { field, value }, { "ReportHour", "07" }, { "ReportMinute", "30" } });
        }
        string firstRun = day.ToString("yyyy-MM-dd") + " 07:30:00";
        Assert.Equal(new[] { firstRun, firstRun }, site.Query("SELECT NextRunDate FROM [ScheduledReports]").Rows.Cast<System.Data.DataRow>().Select(r => (string)r[0]));
    }

    [Fact]
    public void NonAdministratorCannotPickASecurityAdminReport()
    {
        AdminSignIn.SignInWithRoles(site);
        var p = site.Get("/reports/add.aspx");
        Assert.Contains("id=\"WarningDiv\"", p.Html);
        var refused = site.PostBack(p, "SaveButton", new Dictionary<string, string> { { "ReportName", "Audit" }, { "FileName", "audit" }, { "SecurityAdminsReports", "3" } });
        Assert.Equal(200, refused.Status);
        Assert.Equal(0L, site.Scalar("SELECT COUNT(*) FROM [ScheduledReports]"));
    }
}
