Imports Xunit

' Part 021: the system settings screen.
Public Class SystemSettingsPageTests
    Implements IClassFixture(Of SiteFixture)

    Private ReadOnly site As SiteFixture

    Public Sub New(site As SiteFixture)
        Me.site = site
        site.Execute("INSERT OR IGNORE INTO [PasswordGenerators] (PasswordGeneratorID, GeneratorName) VALUES (1, 'Default Generator')")
    End Sub

    <Fact>
    Public Sub SaveStoresTheSettingsThatTheNextSessionReads()
        SignInWithRoles(site, "Role_SystemSettings")
        Dim p = site.Get("/admin/systemsettings/default.aspx")
        Assert.Contains("value=""127.0.0.1"" name=""MailServer""", p.Html)
        site.PostBack(p, "SaveButton", New Dictionary(Of String, String) From {{"PageTitle", "Team Vault"}, {"InactivityTimeout", "45"}, {"BasePalettePreview", "#112233"}})
        Assert.Equal(45L, site.Scalar("SELECT InactivityTimeout FROM [SystemSettings]"))

        SignInWithRoles(site, "Role_SystemSettings")
        p = site.Get("/admin/systemsettings/default.aspx")
        Assert.Contains("value=""Team Vault"" name=""PageTitle""", p.Html)
        Assert.Contains("color: #112233", p.Html)
    End Sub

    <Fact>
    Public Sub OpensWithFormsAuthenticationAndAnonymousADBothOn()
        site.Execute("UPDATE [SystemSettings] SET FormsBasedAuthentication = 1, ADAnonymousEnabled = 1")
        SignInWithRoles(site, "Role_SystemSettings")
        Dim p = site.Get("/admin/systemsettings/default.aspx")
        site.Execute("UPDATE [SystemSettings] SET FormsBasedAuthentication = 0, ADAnonymousEnabled = 0")
        Assert.Equal(200, p.Status)
        Assert.Contains("Only Forms Based Authentication", p.Html)
    End Sub

    <Theory>
    <InlineData("InactivityTimeout", "abc")>
    <InlineData("MailServerPort", "")>
    Public Sub AValueThatIsNotAWholeNumberIsRefusedAndNothingStored(field As String, value As String)
        SignInWithRoles(site, "Role_SystemSettings")
        Dim before = site.Query("SELECT * FROM [SystemSettings]").Rows(0).ItemArray
        Dim p = site.PostBack(site.Get("/admin/systemsettings/default.aspx"), "SaveButton", New Dictionary(Of String, String) From {{"PageTitle", "Refused"}, {field, value}})
        Assert.Contains("must be a whole number.</li>", p.Html)
        Assert.Equal(before, site.Query("SELECT * FROM [SystemSettings]").Rows(0).ItemArray)
    End Sub

    <Fact>
    Public Sub TheFormSavedAsLoadedStoresWhatItLoaded()
        ' the row as a new site has it: the schema's defaults
        site.Execute("DELETE FROM [SystemSettings]; INSERT INTO [SystemSettings] (SystemSettingID) VALUES (1)")
        Dim before = site.Query("SELECT * FROM [SystemSettings]").Rows(0).ItemArray
        SignInWithRoles(site, "Role_SystemSettings")
        site.PostBack(site.Get("/admin/systemsettings/default.aspx"), "SaveButton")
        Assert.Equal(before, site.Query("SELECT * FROM [SystemSettings]").Rows(0).ItemArray)
    End Sub
End Class
