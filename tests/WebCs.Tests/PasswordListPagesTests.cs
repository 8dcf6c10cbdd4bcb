using System.Collections.Generic;
using System.Net;
using Xunit;

// Parts 006 and 031: adding a shared password list, and editing a list's settings.
public class PasswordListPagesTests : IClassFixture<SiteFixture>
{
    readonly SiteFixture site;

    public PasswordListPagesTests(SiteFixture site)
    {
        this.site = site;
        site.Execute("INSERT OR IGNORE INTO [Users] (UserID) VALUES ('TESTDOMAIN\\admin')");
        site.Cookies = new CookieContainer();
    }

    long AddList(string name, string right)
    {
        var id = (long)site.Scalar("INSERT INTO [PasswordLists] (PasswordList, Description, SetExpiryDate, GenericField2_Label) VALUES (?, 'old', 45, 'Port'); SELECT last_insert_rowid()", name);
        site.Execute("INSERT INTO [Permissions] (PasswordListID, UserID, Permissions) VALUES (?, 'TESTDOMAIN\\admin', ?)", id, right);
        site.Get(site.Get("/plid=" + id).Location);   // the permalink opens the list (Session PasswordListID)
        return id;
    }

    [Fact]
    public void AddSavesTheListUnderTheNodeWithItsSettingsAndMakesTheCreatorAdministrator()
    {
        var folderID = site.Scalar("INSERT INTO [PasswordLists] (PasswordList, IsFolder) VALUES ('IT', 1); SELECT last_insert_rowid()");
        var p = site.Get("/passwords/shared/addpasswordlist.aspx?NodeID=" + folderID);
        var saved = site.PostBack(p, "SaveButton", new Dictionary<string, string> {
            { "PasswordList", "Web Servers" }, { "Description", "IIS" }, { "HidePasswords", "on" }, { "SetExpiryDateOption", "on" }, { "SetExpiryDate", "30" },
            { "UserName_Required", "on" }, { "GenericField1_Visible", "on" }, { "GenericField1_Label", "Port" }, { "GenericField1FieldType", "4" },
            { "RadEditor1", "Read me" }, { "APIAllowedIPRanges", "10.0.0.*" } });
        var list = site.Query("SELECT * FROM [PasswordLists] WHERE PasswordList = 'Web Servers'").Rows[0];
        Assert.Contains("PasswordListSaved(" + list["PasswordListID"] + ", true, 0);", saved.Html);
        Assert.Equal(new object[] { folderID, "\\IT", "IIS", true, 30L, true, true, "Port", 4L, "Read me", "10.0.0.*", true },
            new[] { list["ParentID"], list["TreePath"], list["Description"], list["HidePasswords"], list["SetExpiryDate"], list["UserName_Required"],
                list["GenericField1_Visible"], list["GenericField1_Label"], list["GenericField1FieldType"], list["Guide"], list["APIAllowedIPRanges"], list["API_RetrievePasswords"] });
        Assert.Equal("A", site.Scalar("SELECT Permissions FROM [Permissions] WHERE PasswordListID = ? AND UserID = 'TESTDOMAIN\\admin'", list["PasswordListID"]));
        Assert.Equal(1L, site.Scalar("SELECT COUNT(*) FROM [Auditing] WHERE Activity = 'Password List Added' AND PasswordListID = ?", list["PasswordListID"]));
    }

    [Fact]
    public void GuideTypedWithFormattingIsSavedAndShownAgain()
    {
        // the editor's submit script posts its content URL-encoded
        site.PostBack(site.Get("/passwords/shared/addpasswordlist.aspx?NodeID=0"), "SaveButton", new Dictionary<string, string> {
            { "PasswordList", "Guided" }, { "RadEditor1", System.Uri.EscapeDataString("<p>Ops <b>only</b></p>") } });
        var id = site.Scalar("SELECT PasswordListID FROM [PasswordLists] WHERE PasswordList = 'Guided'");
        Assert.Equal("<p>Ops <b>only</b></p>", site.Scalar("SELECT Guide FROM [PasswordLists] WHERE PasswordListID = ?", id));
        site.Get(site.Get("/plid=" + id).Location);
        Assert.Contains("&lt;p&gt;Ops &lt;b&gt;only&lt;/b&gt;&lt;/p&gt;</textarea>", site.Get("/passwords/shared/editpasswordlist.aspx").Html);
    }

    [Fact]
    public void GenerateNewKeyPutsANewRandomKeyIntoAPIKey()
    {
        var first = site.PostBack(site.Get("/passwords/shared/addpasswordlist.aspx?NodeID=0"), "GenerateNewKeyButton");
        var second = site.PostBack(first, "GenerateNewKeyButton");
        Assert.Matches("^[0-9a-f]{32}$", first.Fields["APIKey"]);
        Assert.NotEqual(first.Fields["APIKey"], second.Fields["APIKey"]);
    }

    [Fact]
    public void EditLoadsTheSettingsAndSavesTheChanges()
    {
        var id = AddList("Routers", "A");
        var p = site.Get("/passwords/shared/editpasswordlist.aspx");
        Assert.Equal(new[] { "Routers", "45", "on", "Port" }, new[] { p.Fields["PasswordList"], p.Fields["SetExpiryDate"], p.Fields["SetExpiryDateOption"], p.Fields["GenericField2_Label"] });
        var saved = site.PostBack(p, "SaveButton", new Dictionary<string, string> { { "Description", "core routers" } });
        Assert.Contains("The Password List&#39;s settings have been saved.", saved.Html);
        Assert.Equal("core routers", site.Scalar("SELECT Description FROM [PasswordLists] WHERE PasswordListID = ?", id));
        Assert.Equal(45L, site.Scalar("SELECT SetExpiryDate FROM [PasswordLists] WHERE PasswordListID = ?", id));
        Assert.Equal(1L, site.Scalar("SELECT COUNT(*) FROM [Auditing] WHERE Activity = 'Password List Updated' AND PasswordListID = ?", id));
    }

    [Fact]
    public void WithoutAdministratorRightsEditCannotSave()
    {
        var id = AddList("Switches", "M");
        var p = site.Get("/passwords/shared/editpasswordlist.aspx");
        Assert.Contains("Only the Administrators of this Password List can change its settings.", p.Html);
        site.PostBack(p, "SaveButton", new Dictionary<string, string> { { "Description", "changed" } });
        Assert.Equal("old", site.Scalar("SELECT Description FROM [PasswordLists] WHERE PasswordListID = ?", id));
    }
}
