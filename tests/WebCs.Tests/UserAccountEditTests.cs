using System.Collections.Generic;
using System.Net;
using Xunit;

// Part 029: a security administrator edits a user's account details and preferences.
public class UserAccountEditTests : IClassFixture<SiteFixture>
{
    readonly SiteFixture site;

    public UserAccountEditTests(SiteFixture site)
    {
        this.site = site;
        site.Execute("DELETE FROM [Users]; DELETE FROM [SecurityAdministrators]; DELETE FROM [UserAccountPolicies]; DELETE FROM [UserAccountPolicyMembers]; DELETE FROM [Auditing]");
        site.Execute("INSERT INTO [Users] (UserID, FirstName, Surname) VALUES ('TESTDOMAIN\\admin', 'Ad', 'Min'), ('TESTDOMAIN\\jsmith', 'John', 'Smith')");
        site.Execute("INSERT INTO [SecurityAdministrators] (UserSGType, UserSGID, Role_UserAccounts) VALUES ('User', 'TESTDOMAIN\\admin', 1)");
    }

    Page Open(string userID)
    {
        site.Cookies = new CookieContainer();
        return site.Get("/admin/users/edit.aspx?UserID=" + WebUtility.UrlEncode(userID));
    }

    [Fact]
    public void DetailsAndPreferencesLoadAndSaveStoresThemAuditedButNotWhatAPolicySets()
    {
        var policy = site.Scalar("INSERT INTO [UserAccountPolicies] (PolicyName, ShowActionsToolbar) VALUES ('Staff', 'False'); SELECT last_insert_rowid()");
        site.Execute("INSERT INTO [UserAccountPolicyMembers] VALUES (?, 'User', 'TESTDOMAIN\\jsmith')", policy);
        var p = Open("TESTDOMAIN\\jsmith");
        Assert.Contains("value=\"John\"", p.Html);
        Assert.Contains("id=\"ShowActionsToolbarAlert\"", p.Html);
        var saved = site.PostBack(p, "SaveButton", new Dictionary<string, string> {
            { "FirstName", "Johnny" }, { "AccountEnabled", "False" }, { "EnableSearchStickiness", "True" }, { "LocaleComboBox", "en-GB" } });
        Assert.Equal("/admin/users/default.aspx", new System.Uri(saved.Location).AbsolutePath);
        var user = site.Query("SELECT * FROM [Users] WHERE UserID = 'TESTDOMAIN\\jsmith'").Rows[0];
        Assert.Equal("Johnny", user["FirstName"]);
        Assert.Equal(false, user["Enabled"]);
        Assert.Equal(true, user["EnableSearchStickiness"]);
        Assert.Equal("en-GB", user["UserCultureInfo"]);
        Assert.Equal(true, user["ShowActionsToolbar"]);
        Assert.Equal(1L, site.Scalar("SELECT COUNT(*) FROM [Auditing] WHERE Description LIKE '%TESTDOMAIN\\jsmith%'"));
    }

    [Fact]
    public void ChoosingOwnColorThemeEnablesThePickersAndTheNextSessionUsesTheColor()
    {
        var p = Open("TESTDOMAIN\\admin");
        Assert.Contains("name=\"BaseColorPicker\" value=\"#2a6ebb\" disabled=\"disabled\"", p.Html);
        p = site.PostBack(p, "ChooseColorTheme_1", new Dictionary<string, string> { { "ChooseColorTheme", "MyOwn" } });
        Assert.Contains("name=\"BaseColorPicker\" value=\"#2a6ebb\" />", p.Html);
        site.PostBack(p, "SaveButton", new Dictionary<string, string> { { "BaseColorPicker", "#336699" } });
        Assert.Equal("#336699", site.Scalar("SELECT UserBaseColor FROM [Users] WHERE UserID = 'TESTDOMAIN\\admin'"));
        Assert.Contains("color: #336699;", Open("TESTDOMAIN\\admin").Html);
    }
}
