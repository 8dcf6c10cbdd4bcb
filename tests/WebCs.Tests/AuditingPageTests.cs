using System;
using System.Collections.Generic;
using Xunit;

// Part 020: the audit records grid, its export and purge.
public class AuditingPageTests : IClassFixture<SiteFixture>
{
    readonly SiteFixture site;

    public AuditingPageTests(SiteFixture site)
    {
        this.site = site;
        AdminSignIn.SignInWithRoles(site, "Role_Auditing");
        site.Execute("DELETE FROM [Auditing]");
        object listID = site.Scalar("INSERT INTO [PasswordLists] (PasswordList) VALUES ('Servers'); SELECT last_insert_rowid()");
        object passwordID = site.Scalar("INSERT INTO [Passwords] (PasswordListID, Title) VALUES (?, 'root'); SELECT last_insert_rowid()", listID);
        site.Execute("INSERT INTO [Auditing] (AuditDate, UserID, Activity, Description, PasswordListID, PasswordID) VALUES (?, 'TESTDOMAIN\\admin', 'Password Viewed', 'viewed root', ?, ?)",
            DateTime.Now.AddMonths(-1).ToString("yyyy-MM-dd HH:mm:ss"), listID, passwordID);
        site.Execute("INSERT INTO [Auditing] (AuditDate, UserID, Activity, Description) VALUES (?, 'TESTDOMAIN\\admin', 'Login Attempt Succeeded', 'logged in long ago')",
            DateTime.Now.AddYears(-4).ToString("yyyy-MM-dd HH:mm:ss"));
    }

    [Fact]
    public void GridShowsTheRecordsAndOpensARowsPassword()
    {
        var p = site.Get("/admin/auditing/default.aspx");
        Assert.Contains("viewed root", p.Html);
        Assert.Contains("logged in long ago", p.Html);
        Assert.Single(System.Text.RegularExpressions.Regex.Matches(p.Html, ">View Password<"));
        var view = site.PostBack(p, "RadGrid1$i0$ViewPasswordButtonFromAuditing");
        Assert.Equal("/passwords/shared/editpassword.aspx?FromAuditing=true&ViewPassword=true", view.Location);
    }

    [Fact]
    public void ExportWritesTheFilteredRows()
    {
        var p = site.PostBack(site.Get("/admin/auditing/default.aspx"), "RadGrid1", new Dictionary<string, string> { { "RadGrid1$flt$Activity", "login" } });
        Assert.DoesNotContain("viewed root", p.Html);
        var csv = site.PostBack(p, "ExportButton");
        Assert.StartsWith("text/csv", csv.Headers["Content-Type"]);
        Assert.StartsWith("AuditDate,FirstName,Surname,UserID,Activity,TreePath,PasswordList,Title,UserName,Description", csv.Html);
        Assert.Contains("logged in long ago", csv.Html);
        Assert.DoesNotContain("viewed root", csv.Html);
    }

    [Fact]
    public void PurgeDeletesOnlyTheOlderRecordsAndIsAudited()
    {
        var p = site.PostBack(site.Get("/admin/auditing/default.aspx"), "PurgeAuditing", new Dictionary<string, string> { { "PurgeAuditing", "5" } });
        Assert.DoesNotContain("logged in long ago", p.Html);
        Assert.Equal(1L, site.Scalar("SELECT COUNT(*) FROM [Auditing] WHERE Description = 'viewed root'"));
        Assert.Equal(1L, site.Scalar("SELECT COUNT(*) FROM [Auditing] WHERE Activity = 'Auditing Records Purged'"));
    }

    [Fact]
    public void UserWithoutTheAuditingRoleIsRefused()
    {
        AdminSignIn.SignInWithRoles(site, "Role_Reporting");
        Assert.Equal("/error/nonsecurityadmin.aspx", site.Get("/admin/auditing/default.aspx").Location);
    }
}
