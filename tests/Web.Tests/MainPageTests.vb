Imports System.Net
Imports Xunit

''' <summary>The site behind setup, with the host's user TESTDOMAIN\admin known and holding every Security Administrator role.</summary>
Public Class SignedInSiteFixture
    Inherits SiteFixture

    Public Sub New()
        Execute("INSERT INTO [Users] (UserID, FirstName, Surname) VALUES ('TESTDOMAIN\admin', 'Ada', 'Admin')")
        Execute("INSERT INTO [SecurityAdministrators] (UserSGType, UserSGID, Role_SecurityAdministrators, Role_SystemSettings, Role_UserAccounts) VALUES ('User', 'TESTDOMAIN\admin', 1, 1, 1)")
    End Sub

    ''' <summary>A new session: Session_Start signs the user in again with the rows as they are now.</summary>
    Public Sub NewSession()
        Cookies = New CookieContainer()
    End Sub
End Class

' Part 023: the main shell frame keeps the user's navigation pane width.
Public Class MainShellTests
    Implements IClassFixture(Of SignedInSiteFixture)

    Private ReadOnly site As SignedInSiteFixture

    Public Sub New(site As SignedInSiteFixture)
        Me.site = site
        site.NewSession()
    End Sub

    <Fact>
    Public Sub SavesTheNavigationPaneWidthForTheUser()
        Dim p = site.Get("/defaultshell.aspx")
        Assert.Contains("id=""navigationPane""", p.Html)
        Assert.Contains("width:250px", p.Html)
        site.PostBack(p, "", New Dictionary(Of String, String) From {{"navigationPane_ClientState", "320px"}, {"SaveRadSplitterBarButton", "Continue"}})
        Assert.Equal(320L, site.Scalar("SELECT NavigationPaneWidth FROM [Users] WHERE UserID = 'TESTDOMAIN\admin'"))
        site.NewSession()
        Assert.Contains("width:320px", site.Get("/defaultshell.aspx").Html)
    End Sub
End Class

' Part 034: the navigation shell hands the deep links to its script.
Public Class NavigationShellTests
    Implements IClassFixture(Of SignedInSiteFixture)

    Private ReadOnly site As SignedInSiteFixture

    Public Sub New(site As SignedInSiteFixture)
        Me.site = site
        site.NewSession()
    End Sub

    <Fact>
    Public Sub RendersThePaneAndTheDeepLink()
        Dim p = site.Get("/navshell.aspx?ViewPassword=12")
        Assert.Equal(200, p.Status)
        Assert.Contains("id=""topLeftPane""", p.Html)
        Assert.Contains("var viewPasswordLink = '12';", p.Html)
    End Sub
End Class
