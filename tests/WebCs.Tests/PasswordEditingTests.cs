using System.Collections.Generic;
using System.Net;
using Xunit;

// Issue 8: adding (005) and editing (030) a password record of a list, signed in as TESTDOMAIN\admin.
public class PasswordEditingTests : IClassFixture<SiteFixture>
{
    readonly SiteFixture site;

    public PasswordEditingTests(SiteFixture site)
    {
        this.site = site;
        site.Execute("INSERT OR IGNORE INTO [Users] (UserID, FirstName, Surname) VALUES ('TESTDOMAIN\\admin', 'Ada', 'Admin')");
        site.Cookies = new CookieContainer();
    }

    /// <summary>A list (with a strength policy of 8 characters and 1 digit) the user has the right on, opened as the current list.</summary>
    object OpenList(string right = "A")
    {
        var policy = site.Scalar("INSERT INTO [PasswordStrengthPolicies] (PolicyName, PreferredPasswordLength, MinimumNumericCharacters) VALUES ('P', 8, 1); SELECT last_insert_rowid()");
        var list = site.Scalar("INSERT INTO [PasswordLists] (PasswordList, PasswordStrengthPolicyID, GenericField1_Visible, GenericField1_Label) VALUES ('Mail', ?, 1, 'Port'); SELECT last_insert_rowid()", policy);
        site.Execute("INSERT INTO [Permissions] (PasswordListID, UserID, Permissions) VALUES (?, 'TESTDOMAIN\\admin', ?)", list, right);
        site.Get("/passwords/shared/viewpasswords.aspx?PasswordListID=" + list);
        return list;
    }

    Page Add(string title, string password, string confirm)
    {
        var p = site.Get("/passwords/shared/addpassword.aspx");
        return site.PostBack(p, "", new Dictionary<string, string> { { "Title_Field", title }, { "UserName", "postmaster" }, { "GenericField1", "993" },
            { "Password", password }, { "ConfirmPassword", confirm }, { "SaveButton", "Save" } });
    }

    [Fact]
    public void AddPasswordStoresItEncryptedAndAudited()
    {
        var list = OpenList();
        var p = Add("Mail01", "Secret123", "Secret123");
        Assert.Contains("The password record &#39;Mail01&#39; was added.", p.Html);
        var row = site.Query("SELECT PasswordID, Password, GenericField1, UserName FROM [Passwords] WHERE PasswordListID = ? AND Title = 'Mail01'", list).Rows[0];
        Assert.Equal("postmaster", row["UserName"]);
        Assert.NotEqual("Secret123", row["Password"]);
        Assert.NotEqual("993", row["GenericField1"]);
        Assert.Equal(1L, site.Scalar("SELECT COUNT(*) FROM [Auditing] WHERE Activity = 'Password Added' AND PasswordID = ?", row["PasswordID"]));
        Assert.Matches(@">\s*993\s*<", site.Get("/passwords/shared/viewpasswords.aspx?PasswordListID=" + list).Html);
    }

    [Theory]
    [InlineData("Secret123", "Secret124", "The Password and Confirm Password fields do not match.")]
    [InlineData("short", "short", "does not meet the Password Strength Policy")]
    [InlineData("", "", "Title is a required field.")]
    public void AddPasswordRefusesWhatTheRulesForbid(string password, string confirm, string message)
    {
        var list = OpenList();
        var p = Add(message.StartsWith("Title") ? "" : "Refused", password, confirm);
        Assert.Contains(message, p.Html);
        Assert.Equal(0L, site.Scalar("SELECT COUNT(*) FROM [Passwords] WHERE PasswordListID = ?", list));
    }

    [Fact]
    public void CheckADAccountExistsAsksTheDirectory()
    {
        OpenList();
        var p = site.Get("/passwords/shared/addpassword.aspx");
        Assert.Contains("exists in Active Directory", site.PostBack(p, "CheckADAccountExistsButton", new Dictionary<string, string> { { "UserName", "TESTDOMAIN\\jsmith" } }).Html);
        Assert.Contains("does not exist in Active Directory", site.PostBack(p, "CheckADAccountExistsButton", new Dictionary<string, string> { { "UserName", "nobody" } }).Html);
    }
}
