Imports Xunit

' Parts 019, 017, 021, 033: each screen refuses a user without its Security Administrator role.
Public Class AdminRoleTests
    Implements IClassFixture(Of SiteFixture)

    Private ReadOnly site As SiteFixture

    Public Sub New(site As SiteFixture)
        Me.site = site
    End Sub

    <Theory>
    <InlineData("/admin/addomains/default.aspx")>
    <InlineData("/admin/reporting/default.aspx")>
    <InlineData("/admin/systemsettings/default.aspx")>
    <InlineData("/admin/systemsettings/menuaccess.aspx")>
    Public Sub UserWithoutTheRoleIsRefused(url As String)
        SignInWithRoles(site, "Role_PasswordLists")
        Assert.Equal("/error/nonsecurityadmin.aspx", site.Get(url).Location)
    End Sub
End Class
