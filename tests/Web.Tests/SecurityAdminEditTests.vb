Imports Xunit

' Part 027: a security administrator's roles.
Public Class SecurityAdminEditTests
    Implements IClassFixture(Of SiteFixture)

    Private ReadOnly site As SiteFixture

    Public Sub New(site As SiteFixture)
        Me.site = site
        site.Execute("DELETE FROM [Users]; DELETE FROM [SecurityAdministrators]")
        site.Execute("INSERT INTO [Users] (UserID, FirstName, Surname) VALUES ('TESTDOMAIN\admin', 'Ad', 'Min'), ('TESTDOMAIN\jsmith', 'John', 'Smith')")
    End Sub

    Private Function AddAdmin(userID As String, name As String, securityAdmins As Boolean) As Object
        Return site.Scalar("INSERT INTO [SecurityAdministrators] (UserSGType, UserSGID, UserSecurityGroup, Role_SecurityAdministrators) VALUES ('User', ?, ?, ?); SELECT last_insert_rowid()", userID, name, securityAdmins)
    End Function

    Private Function Open(id As Object) As Page
        site.Cookies = New Net.CookieContainer()
        Return site.Get("/admin/securityadmins/edit.aspx?SecurityAdminID=" & id)
    End Function

    <Fact>
    Public Sub RolesLoadAndSaveStoresThem()
        AddAdmin("TESTDOMAIN\admin", "Ad Min", True)
        Dim id = AddAdmin("TESTDOMAIN\jsmith", "John Smith", True)
        Dim p = Open(id)
        Assert.Contains("John Smith", p.Html)
        Assert.Contains("value=""11"" checked=""checked""", p.Html)
        Assert.DoesNotContain("value=""0"" checked", p.Html)
        Dim saved = site.PostBack(p, "SaveButton", New Dictionary(Of String, String) From {{"RolesListBox$checked", "0"}})
        Assert.Equal("/admin/securityadmins/default.aspx", New Uri(saved.Location).AbsolutePath)
        Dim row = site.Query("SELECT * FROM [SecurityAdministrators] WHERE SecurityAdminID = ?", id).Rows(0)
        Assert.True(row("Role_ADDomains"))
        Assert.False(row("Role_SecurityAdministrators"))
        Assert.Equal(1L, site.Scalar("SELECT COUNT(*) FROM [Auditing] WHERE Description LIKE '%John Smith%'"))
    End Sub

    <Fact>
    Public Sub UnknownRecordAfterAnOpenedOneGoesToRecordNotFound()
        AddAdmin("TESTDOMAIN\admin", "Ad Min", True)
        Open(AddAdmin("TESTDOMAIN\jsmith", "John Smith", True))
        Assert.Equal("/error/recordnotfound.aspx", site.Get("/admin/securityadmins/edit.aspx?SecurityAdminID=999").Location)
    End Sub

    <Fact>
    Public Sub OwnRecordCannotBeSaved()
        Dim id = AddAdmin("TESTDOMAIN\admin", "Ad Min", True)
        Dim p = Open(id)
        Assert.Contains("id=""OwnRecordLabel""", p.Html)
        Assert.Contains("<a id=""SaveButton"" class=""aspNetDisabled stLink2_Disabled"">", p.Html)
    End Sub

    <Fact>
    Public Sub NonSecurityAdministratorIsSentAway()
        AddAdmin("TESTDOMAIN\admin", "Ad Min", False)
        Dim id = AddAdmin("TESTDOMAIN\jsmith", "John Smith", True)
        Assert.Equal("/error/nonsecurityadmin.aspx", Open(id).Location)
    End Sub
End Class
