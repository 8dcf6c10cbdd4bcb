Imports Xunit

' Part 033: menu access (disable or hide) and the permissions of each menu feature, which the main page honours.
Public Class MenuAccessPageTests
    Implements IClassFixture(Of SiteFixture)

    Private ReadOnly site As SiteFixture

    Public Sub New(site As SiteFixture)
        Me.site = site
    End Sub

    Private Function SetDisableMenus(value As String) As Page
        Dim p = site.Get("/admin/systemsettings/menuaccess.aspx")
        Return site.PostBack(p, "DisableMenusWithNoAccess", New Dictionary(Of String, String) From {{"DisableMenusWithNoAccess", value}})
    End Function

    <Fact>
    Public Sub StoresTheFeaturePermissionsThatTheMainPageHonours()
        SignInWithRoles(site, "Role_SystemSettings")
        site.Execute("INSERT INTO [Users] (UserID, FirstName, Surname) VALUES ('TESTDOMAIN\jsmith', 'John', 'Smith')")
        Dim p = SetDisableMenus("True")
        Assert.Equal(True, site.Scalar("SELECT DisableMenusWithNoAccess FROM [SystemSettings]"))

        Dim editor = site.PostBack(p, "LinkButton1")
        Assert.Equal("/admin/systemsettings/featurepermissions.aspx?Feature=Add+Folder", editor.Location)
        p = site.Get(editor.Location)
        Dim saved = site.PostBack(p, "SaveButton", New Dictionary(Of String, String) From {{"AccessOption", "Selected"}, {"UsersAndGroups$1", "User¿TESTDOMAIN\jsmith"}})
        Assert.Equal("/admin/systemsettings/menuaccess.aspx", saved.Location)
        Assert.Equal("TESTDOMAIN\jsmith", site.Scalar("SELECT UserSGID FROM [FeaturePermissions] WHERE Feature = 'Add Folder' AND UserSGType = 'User'"))

        SignInWithRoles(site, "Role_SystemSettings")
        Assert.Contains("<a id=""AddFolderButton"" title=""This feature is not enabled for your account.""", site.Get("/default.aspx").Html)
        SetDisableMenus("False")
        SignInWithRoles(site, "Role_SystemSettings")
        Assert.DoesNotContain("id=""AddFolderButton""", site.Get("/default.aspx").Html)
    End Sub
End Class
