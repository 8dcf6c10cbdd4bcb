using System.Collections.Generic;
using System.Net;
using Xunit;

// Part 026: a user account policy, and its settings reaching the users it applies to.
public class UserAccountPolicyTests : IClassFixture<SiteFixture>
{
    readonly SiteFixture site;
    readonly object policyID;

    public UserAccountPolicyTests(SiteFixture site)
    {
        this.site = site;
        site.Execute("DELETE FROM [Users]; DELETE FROM [SecurityAdministrators]; DELETE FROM [UserAccountPolicies]; DELETE FROM [UserAccountPolicyMembers]");
        site.Execute("INSERT INTO [Users] (UserID, UserNavigationMenuType) VALUES ('TESTDOMAIN\\admin', 'V')");
        site.Execute("INSERT INTO [SecurityAdministrators] (UserSGType, UserSGID, Role_UserAccounts) VALUES ('User', 'TESTDOMAIN\\admin', 1)");
        policyID = site.Scalar("INSERT INTO [UserAccountPolicies] (PolicyName, PolicyDescription, ClickToOpenNavMenu) VALUES ('Staff', 'For staff', 'True'); SELECT last_insert_rowid()");
    }

    Page Open(string url)
    {
        site.Cookies = new CookieContainer();
        return site.Get(url);
    }

    [Fact]
    public void PolicyLoadsAndSaveStoresIt()
    {
        var p = Open("/admin/useraccountpolicies/edit.aspx?UserAccountPolicyID=" + policyID);
        Assert.Contains("value=\"Staff\"", p.Html);
        Assert.Contains("<option value=\"True\" selected=\"selected\">Yes</option>", p.Html);
        var saved = site.PostBack(p, "SaveButton", new Dictionary<string, string> {
            { "PolicyName", "Staff 2" }, { "NavigationMenuType", "H" }, { "ClickToOpenNavMenu", "Ignore" }, { "MobileMaxRecords", "450" } });
        Assert.Equal("/admin/useraccountpolicies/default.aspx", new System.Uri(saved.Location).AbsolutePath);
        var row = site.Query("SELECT * FROM [UserAccountPolicies]").Rows[0];
        Assert.Equal("Staff 2", row["PolicyName"]);
        Assert.Equal("H", row["UserNavigationMenuType"]);
        Assert.Equal("", row["ClickToOpenNavMenu"]);
        Assert.Equal("450", row["MobileMaxRecords"]);
        Assert.Equal(1L, site.Scalar("SELECT COUNT(*) FROM [Auditing] WHERE Description LIKE '%Staff 2%'"));
    }

    [Fact]
    public void PolicyNameIsRequired()
    {
        var p = site.PostBack(Open("/admin/useraccountpolicies/edit.aspx?UserAccountPolicyID=" + policyID), "SaveButton", new Dictionary<string, string> { { "PolicyName", "" } });
        Assert.Equal(200, p.Status);
        Assert.Equal("Staff", site.Scalar("SELECT PolicyName FROM [UserAccountPolicies]"));
    }

    [Fact]
    public void UsersOfThePolicyGetItsValuesInTheirNextSessionAndIgnoreLeavesTheirOwn()
    {
        site.Execute("INSERT INTO [UserAccountPolicyMembers] VALUES (?, 'User', 'TESTDOMAIN\\admin')", policyID);
        var p = Open("/preferences/default.aspx");
        Assert.Contains("id=\"ClickToOpenNavMenuAlert\"", p.Html);
        Assert.Contains("name=\"ClickToOpenNavMenu\" disabled=\"disabled\" value=\"True\" checked=\"checked\"", p.Html);
        Assert.DoesNotContain("id=\"NavigationMenuTypeAlert\"", p.Html);
        Assert.Contains("id=\"NavigationMenuType_1\" type=\"radio\" name=\"NavigationMenuType\" value=\"V\" checked=\"checked\" />", p.Html);
    }
}
