using System.Collections.Generic;
using System.Net;
using Xunit;

// Part 002: adding a password list template.
public class AddTemplatePageTests : IClassFixture<SiteFixture>
{
    readonly SiteFixture site;

    public AddTemplatePageTests(SiteFixture site)
    {
        this.site = site;
        site.Execute("DELETE FROM [Users]; DELETE FROM [PasswordListTemplates]; DELETE FROM [PasswordStrengthPolicies]; DELETE FROM [PasswordGenerators]");
        site.Execute("INSERT INTO [Users] (UserID) VALUES ('TESTDOMAIN\\admin')");
        site.Execute("INSERT INTO [PasswordStrengthPolicies] (PasswordStrengthPolicyID, PolicyName) VALUES (1, 'Default'), (2, 'Strong')");
        site.Execute("INSERT INTO [PasswordGenerators] (PasswordGeneratorID, GeneratorName) VALUES (1, 'Default'), (2, 'Hex')");
        site.Cookies = new CookieContainer();
    }

    Page Save(Page p, Dictionary<string, string> fields)
    {
        fields["SaveButton"] = "Save";
        return site.PostBack(p, "", fields);
    }

    [Fact]
    public void AddsTheTemplateWithItsOptionsAndColumnSettings()
    {
        var saved = Save(site.Get("/passwords/templates/add.aspx"), new Dictionary<string, string> {
            { "PasswordList", "Web Servers" }, { "HidePasswords", "on" }, { "PreventPasswordReuseCheckBox", "on" }, { "PreventPasswordReuse", "5" },
            { "PasswordStrengthComboBox", "2" }, { "NotesRequiredCheckBox", "on" },
            { "GenericField1CheckBox", "on" }, { "GenericField1Textbox", "Port" }, { "GenField1FieldType", "4" }, { "SelectField1Values", "80,443" } });
        Assert.Equal(302, saved.Status);
        Assert.Equal("/passwords/templates/default.aspx", saved.Location);
        var t = site.Query("SELECT * FROM [PasswordListTemplates]").Rows[0];
        Assert.Equal(true, t["HidePasswords"]);
        Assert.Equal(5L, t["PreventPasswordReuse"]);
        Assert.Equal(2L, t["PasswordStrengthPolicyID"]);
        Assert.Equal(true, t["Notes_Required"]);
        Assert.Equal("Port", t["GenericField1_Label"]);
        Assert.Equal(4L, t["GenericField1FieldType"]);
        Assert.Equal("80,443", t["GenericField1_SelectValues"]);
        Assert.Equal("Password List Template Added", site.Scalar("SELECT Activity FROM [Auditing] ORDER BY AuditingID DESC"));
    }

    [Fact]
    public void BlankNameOrNonNumericCountIsRefused()
    {
        var p = Save(site.Get("/passwords/templates/add.aspx"), new Dictionary<string, string> { { "PasswordList", "" } });
        Assert.Contains("Please specify a Template Name.", p.Html);
        p = Save(p, new Dictionary<string, string> { { "PasswordList", "Servers" }, { "PreventPasswordReuseCheckBox", "on" }, { "PreventPasswordReuse", "five" } });
        Assert.Equal(200, p.Status);
        Assert.Contains("Please specify a whole number.", p.Html);
        Assert.Equal(0L, site.Scalar("SELECT COUNT(*) FROM [PasswordListTemplates]"));
    }

    [Fact]
    public void OpenedFromAListTheFormStartsFromTheList()
    {
        var listID = site.Scalar("INSERT INTO [PasswordLists] (PasswordList, Description, HidePasswords, PasswordStrengthPolicyID, PasswordGeneratorID) " +
                                 "VALUES ('Network', 'Switches', 1, 2, 2); SELECT last_insert_rowid()");
        site.Get(site.Get("/plid=" + listID).Location);   // the list permalink makes it the current list
        var p = site.Get("/passwords/templates/add.aspx?NavFrom=ViewPasswords");
        Assert.Equal("Network", p.Fields["PasswordList"]);
        Assert.Equal("Switches", p.Fields["Description"]);
        Assert.Equal("on", p.Fields["HidePasswords"]);
        Assert.Equal("2", p.Fields["PasswordStrengthComboBox"]);
        Assert.Equal("2", p.Fields["PasswordGeneratorComboBox"]);
    }

    [Fact]
    public void WithoutStrengthPoliciesThePageGoesToRecordNotFound()
    {
        site.Execute("DELETE FROM [PasswordStrengthPolicies]");
        var p = site.Get("/passwords/templates/add.aspx");
        Assert.Equal(302, p.Status);
        Assert.Equal("/error/recordnotfound.aspx", p.Location);
    }

    [Fact]
    public void SeparatePasswordShowsWithItsAuthenticationType()
    {
        var p = site.PostBack(site.Get("/passwords/templates/add.aspx"), "AuthenticationType", new Dictionary<string, string> { { "AuthenticationType", "3" } });
        Assert.Contains("<div id=\"AuthPassword\">", p.Html);
        Assert.DoesNotContain("name=\"AuthenticationPerSession\" disabled", p.Html);
    }
}

// Part 028: editing a password list template.
public class EditTemplatePageTests : IClassFixture<SiteFixture>
{
    readonly SiteFixture site;

    public EditTemplatePageTests(SiteFixture site)
    {
        this.site = site;
        site.Execute("INSERT OR IGNORE INTO [Users] (UserID) VALUES ('TESTDOMAIN\\admin')");
        site.Execute("INSERT OR IGNORE INTO [PasswordStrengthPolicies] (PasswordStrengthPolicyID, PolicyName) VALUES (1, 'Default'), (2, 'Strong')");
        site.Cookies = new CookieContainer();
    }

    [Fact]
    public void TheTemplateLoadsAndSaveStoresItsDetailsAndFields()
    {
        var id = site.Scalar("INSERT INTO [PasswordListTemplates] (PasswordList, HidePasswords, PasswordStrengthPolicyID, PasswordResetTime, GenericField2_Label, " +
                             "GenericField2FieldType) VALUES ('Routers', 1, 2, '07:15', 'PIN', 3); SELECT last_insert_rowid()");
        var p = site.Get("/passwords/templates/edit.aspx?PasswordListTemplateID=" + id);
        Assert.Equal("Routers", p.Fields["PasswordList"]);
        Assert.Equal("on", p.Fields["HidePasswords"]);
        Assert.Equal("07", p.Fields["AG_HourRadComboBox"]);
        Assert.Equal("PIN", p.Fields["GenericField2Textbox"]);
        Assert.Contains("<div id=\"PasswordField2Settings\">", p.Html);

        p.Fields.Remove("HidePasswords");
        var saved = site.PostBack(p, "", new Dictionary<string, string> {
            { "SaveButton", "Save" }, { "PasswordList", "Core Routers" }, { "SetExpiryDateOption", "on" }, { "SetExpiryDate", "30" },
            { "URLRequiredCheckBox", "on" }, { "GenericField2EncryptCheckBox", "on" }, { "GenField2PasswordStrengthPolicy", "1" } });
        Assert.Equal(302, saved.Status);
        var t = site.Query("SELECT * FROM [PasswordListTemplates] WHERE PasswordListTemplateID = ?", id).Rows[0];
        Assert.Equal("Core Routers", t["PasswordList"]);
        Assert.Equal(false, t["HidePasswords"]);
        Assert.Equal(30L, t["SetExpiryDate"]);
        Assert.Equal("07:15", t["PasswordResetTime"]);
        Assert.Equal(true, t["URL_Required"]);
        Assert.Equal(true, t["GenericField2_Encrypt"]);
        Assert.Equal("1", t["GenericField2_PasswordStrengthPolicy"]);
        Assert.Equal("Password List Template Updated", site.Scalar("SELECT Activity FROM [Auditing] ORDER BY AuditingID DESC"));
    }
}
