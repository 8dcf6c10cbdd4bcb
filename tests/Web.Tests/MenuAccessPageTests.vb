Imports Xunit

' Part 033: menu access (disable or hide) and the permissions of each menu feature.
Public Class MenuAccessPageTests
    Implements IClassFixture(Of SiteFixture)

    Private ReadOnly site As SiteFixture

    Public Sub New(site As SiteFixture)
        Me.site = site
    End Sub

    <Fact>
    Public Sub StoresTheChoiceAndTheFeaturePermissions()
        SignInWithRoles(site, "Role_SystemSettings")
        site.Execute("INSERT INTO [Users] (UserID, FirstName, Surname) VALUES ('TESTDOMAIN\jsmith', 'John', 'Smith')")
        Dim p = site.Get("/admin/systemsettings/menuaccess.aspx")
        site.PostBack(p, "DisableMenusWithNoAccess", New Dictionary(Of String, String) From {{"DisableMenusWithNoAccess", "True"}})
        Assert.Equal(True, site.Scalar("SELECT DisableMenusWithNoAccess FROM [SystemSettings]"))

        Dim editor = site.PostBack(p, "LinkButton37")
        Assert.Equal("/admin/systemsettings/featurepermissions.aspx?Feature=Remote+Session+Launcher+Help", editor.Location)
        p = site.Get(editor.Location)
        Dim saved = site.PostBack(p, "SaveButton", New Dictionary(Of String, String) From {{"AccessOption", "Selected"}, {"UsersAndGroups$1", "User¿TESTDOMAIN\jsmith"}})
        Assert.Equal("/admin/systemsettings/menuaccess.aspx", saved.Location)
        Dim rows = site.Query("SELECT UserSGType, UserSGID FROM [FeaturePermissions] WHERE Feature = 'Remote Session Launcher Help'")
        Assert.Equal(1, rows.Rows.Count)
        Assert.Equal("TESTDOMAIN\jsmith", rows.Rows(0)("UserSGID"))
    End Sub
End Class
