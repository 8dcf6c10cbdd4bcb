using System.Collections.Generic;
using System.Net;
using Xunit;

// Part 015: the signed-in user's preferences.
public class PreferencesTests : IClassFixture<SiteFixture>
{
    readonly SiteFixture site;

    public PreferencesTests(SiteFixture site)
    {
        this.site = site;
        site.Execute("DELETE FROM [Users]; DELETE FROM [IgnoredURLs]");
        site.Execute("INSERT INTO [Users] (UserID, FirstName, Surname) VALUES ('TESTDOMAIN\\admin', 'Ad', 'Min')");
    }

    Page Open()
    {
        site.Cookies = new CookieContainer();
        return site.Get("/preferences/default.aspx");
    }

    [Fact]
    public void SaveStoresThePreferencesAndTheNextSessionUsesThem()
    {
        var saved = site.PostBack(Open(), "SaveButton", new Dictionary<string, string> {
            { "NavigationMenuType", "V" }, { "LocaleComboBox", "en-GB" }, { "MobileMaxRecords", "70" }, { "RadioButtonList1", "False" } });
        Assert.Equal(200, saved.Status);
        var user = site.Query("SELECT * FROM [Users]").Rows[0];
        Assert.Equal("V", user["UserNavigationMenuType"]);
        Assert.Equal("en-GB", user["UserCultureInfo"]);
        Assert.Equal("70", user["MobileMaxRecords"]);
        Assert.Equal(false, user["PasswordVisibility"]);
        var p = Open();
        Assert.Contains("value=\"V\" checked=\"checked\"", p.Html);
        Assert.Contains("<option value=\"en-GB\" selected=\"selected\">", p.Html);
    }

    [Fact]
    public void IgnoredUrlIsAddedAndDeletedFromItsActionsMenu()
    {
        var p = site.PostBack(Open(), "AddButton", new Dictionary<string, string> { { "URL", "intranet.example.com" } });
        Assert.Contains("intranet.example.com", p.Html);
        Assert.Equal(1L, site.Scalar("SELECT COUNT(*) FROM [IgnoredURLs]"));
        p = site.PostBack(p, "RadGrid1$i0$RadMenu1", new Dictionary<string, string> { { "__EVENTARGUMENT", "0:0" } });
        Assert.DoesNotContain("intranet.example.com", p.Html);
        Assert.Equal(0L, site.Scalar("SELECT COUNT(*) FROM [IgnoredURLs]"));
    }
}
