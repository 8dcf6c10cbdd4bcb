using System.Collections.Generic;
using System.Net;
using Xunit;

// Adding (005) and editing (030) a password record of a list, signed in as TESTDOMAIN\admin.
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

    Page Add(string title, string password, string confirm, string userName = "postmaster")
    {
        var p = site.Get("/passwords/shared/addpassword.aspx");
        return site.PostBack(p, "", new Dictionary<string, string> { { "Title_Field", title }, { "UserName", userName }, { "GenericField1", "993" },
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

    /// <summary>Opens the edit page of the list's only (or first) record, as its title link does.</summary>
    Page Edit(object list, string title, string userName = "")
    {
        site.Execute("INSERT INTO [Passwords] (PasswordListID, Title, UserName) VALUES (?, ?, ?)", list, title, userName);
        site.PostBack(site.Get("/passwords/shared/viewpasswords.aspx?PasswordListID=" + list), "RadGrid1$i0$LinkButton1");
        return site.Get("/passwords/shared/editpassword.aspx");
    }

    Page Save(Page edit, string field, string value)
    {
        return site.PostBack(edit, "", new Dictionary<string, string> { { field, value }, { "SaveButton", "Save" } });
    }

    [Fact]
    public void EditPasswordSavesTheChangesWithHistoryAndAudit()
    {
        var list = OpenList();
        var p = Save(Edit(list, "Old title"), "Title_Field", "New title");
        Assert.Contains("The password record &#39;New title&#39; was saved.", p.Html);
        var id = site.Scalar("SELECT PasswordID FROM [Passwords] WHERE PasswordListID = ? AND Title = 'New title'", list);
        Assert.Equal("Old title", site.Scalar("SELECT Title FROM [PasswordHistory] WHERE PasswordID = ?", id));
        Assert.Equal(1L, site.Scalar("SELECT COUNT(*) FROM [Auditing] WHERE Activity = 'Password Updated' AND PasswordID = ?", id));
    }

    [Fact]
    public void UserWithViewRightsCannotSave()
    {
        var list = OpenList("V");
        var p = Save(Edit(list, "Kept"), "Title_Field", "Changed");
        Assert.Contains("You do not have the required permissions", p.Html);
        Assert.Equal(0L, site.Scalar("SELECT COUNT(*) FROM [Passwords] WHERE Title = 'Changed'"));
    }

    [Fact]
    public void GenericPasswordFieldIsGeneratedAndItsRevealAudited()
    {
        var list = OpenList();
        var generator = site.Scalar("INSERT INTO [PasswordGenerators] (GeneratorName, MinLength, MaxLength) VALUES ('G20', 20, 20); SELECT last_insert_rowid()");
        site.Execute("UPDATE [PasswordLists] SET PasswordGeneratorID = ?, GenericField1FieldType = 3 WHERE PasswordListID = ?", generator, list);
        var p = Edit(list, "Router");
        p = site.PostBack(p, "", new Dictionary<string, string> { { "GenericField1GeneratePasswordButton.x", "1" }, { "GenericField1GeneratePasswordButton.y", "1" } });
        Assert.Matches("name=\"GenericField1Password\"[^>]* value=\"[^\"]{20}\"", p.Html);
        site.PostBack(p, "", new Dictionary<string, string> { { "GenericField1VisibilityButton.x", "1" }, { "GenericField1VisibilityButton.y", "1" } });
        Assert.Equal(1L, site.Scalar("SELECT COUNT(*) FROM [Auditing] WHERE Activity = 'Password Viewed' AND Description LIKE '%(Port) for ''Router''%'"));
    }

    [Fact]
    public void ActiveDirectoryActionRunsThroughTheDirectoryWithThePrivilegedAccount()
    {
        var list = OpenList();
        Add("Privileged", "Adm1n!Pass", "Adm1n!Pass", "TESTDOMAIN\\admin");
        var edit = Edit(list, "John", "TESTDOMAIN\\jsmith");
        site.Execute("UPDATE [Passwords] SET PrivilegedAccountID = (SELECT PasswordID FROM [Passwords] WHERE Title = 'Privileged') WHERE Title = 'John'");
        Save(edit, "DisableAccountCheckbox", "on");
        Assert.Matches("sAMAccountName=\"jsmith\"[^>]* userAccountControl=\"514\"", System.IO.File.ReadAllText(System.IO.Path.Combine(site.Dir, "App_Data", "directory.xml")));
        Assert.Equal(1L, site.Scalar("SELECT COUNT(*) FROM [Auditing] WHERE Activity = 'Password Reset Successful' AND Description LIKE '%Disable Account%'"));
        // A user name without a domain part names the account alone.
        var bill = Edit(OpenList(), "Bill", "bbrown");
        site.Execute("UPDATE [Passwords] SET PrivilegedAccountID = (SELECT PasswordID FROM [Passwords] WHERE Title = 'Privileged') WHERE Title = 'Bill'");
        Save(bill, "EnableAccountCheckbox", "on");
        Assert.Matches("sAMAccountName=\"bbrown\"[^>]* userAccountControl=\"512\"", System.IO.File.ReadAllText(System.IO.Path.Combine(site.Dir, "App_Data", "directory.xml")));
    }
}
