using System.Collections.Generic;
using System.Net;
using System.Text.RegularExpressions;
using Xunit;

// Part 009: bulk permissions on the individual passwords of a list, for a user or security group. The list is opened from the
// passwords home (its tree path link), which keeps it in Session.
public class BulkPermissionsTests : IClassFixture<SiteFixture>
{
    readonly SiteFixture site;
    const string Url = "/passwords/shared/bulkpermissionspasswords.aspx";

    public BulkPermissionsTests(SiteFixture site)
    {
        this.site = site;
        site.Execute("DELETE FROM [Permissions]; DELETE FROM [Passwords]; DELETE FROM [PasswordLists]; DELETE FROM [SecurityGroups]; DELETE FROM [Users];" +
            "INSERT INTO [Users] (UserID, FirstName, Surname) VALUES ('TESTDOMAIN\\admin', 'Ada', 'Min');" +
            "INSERT INTO [SecurityGroups] (SecurityGroupID, SecurityGroupName) VALUES (7, 'IT Staff');" +
            "INSERT INTO [PasswordLists] (PasswordListID, PasswordList) VALUES (1, 'Servers');" +
            "INSERT INTO [Permissions] (PasswordListID, UserID, Permissions) VALUES (1, 'TESTDOMAIN\\admin', 'A');" +
            "INSERT INTO [Passwords] (PasswordID, PasswordListID, Title) VALUES (5, 1, 'Router')");
        site.Cookies = new CookieContainer();
        var home = site.PostBack(site.Get("/passwords/shared/default.aspx"), "", new Dictionary<string, string> { { "RadComboBox1", "Router" }, { "SearchButton.x", "1" }, { "SearchButton.y", "1" } });
        site.PostBack(home, "SearchPasswordsGrid$i0$TreePathLinkButton1");
    }

    // Picks the security group in the list of users and groups.
    Page PickGroup()
    {
        var p = site.Get(Url);
        string group = Regex.Match(p.Html, "<option value=\"(\\d+)\"[^>]*>IT Staff").Groups[1].Value;
        return site.PostBack(p, "SearchResultsListBox", new Dictionary<string, string> { { "SearchResultsListBox", group } });
    }

    static string List(Page p, string name) => Regex.Match(p.Html, "<select[^>]*name=\"" + name + "\".*?</select>", RegexOptions.Singleline).Value;

    [Fact]
    public void GrantGivesTheGroupTheRightOnThePassword()
    {
        var p = PickGroup();
        Assert.Contains("Router", List(p, "AvailablePasswordLists"));
        p = site.PostBack(p, "", new Dictionary<string, string> { { "AvailablePasswordLists", "0" }, { "GrantViewButton", ">>" } });
        Assert.Contains("Router", List(p, "ViewPasswordsAccessListBox"));
        Assert.DoesNotContain("Router", List(p, "AvailablePasswordLists"));
        Assert.Equal("V", site.Scalar("SELECT Permissions FROM [Permissions] WHERE PasswordID = 5 AND SecurityGroupID = 7 AND PasswordListID = 1"));
        Assert.Equal(1L, site.Scalar("SELECT COUNT(*) FROM [Auditing] WHERE Activity = 'Password Permissions Added' AND PasswordID = 5"));
    }

    [Fact]
    public void RevokeRemovesTheRight()
    {
        site.Execute("INSERT INTO [Permissions] (PasswordListID, PasswordID, SecurityGroupID, Permissions) VALUES (1, 5, 7, 'M')");
        var p = PickGroup();
        Assert.Contains("Router", List(p, "ModifyPasswordsAccessListBox"));
        p = site.PostBack(p, "", new Dictionary<string, string> { { "ModifyPasswordsAccessListBox", "0" }, { "RevokeModifyButton", "<<" } });
        Assert.Contains("Router", List(p, "AvailablePasswordLists"));
        Assert.Equal(0L, site.Scalar("SELECT COUNT(*) FROM [Permissions] WHERE PasswordID = 5"));
        Assert.Equal(1L, site.Scalar("SELECT COUNT(*) FROM [Auditing] WHERE Activity = 'Password Permissions Removed' AND PasswordID = 5"));
    }
}
