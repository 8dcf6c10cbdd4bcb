Imports Xunit

' Part 001: the 404 page and its permalinks.
Public Class NotFoundPageTests
    Implements IClassFixture(Of SiteFixture)

    Private ReadOnly site As SiteFixture

    Public Sub New(site As SiteFixture)
        Me.site = site
    End Sub

    Private Function Follow(url As String) As Page
        Dim p = site.Get(url)
        Assert.Equal(302, p.Status)
        Assert.Contains("/error/404.aspx", p.Location)
        Return site.Get(p.Location)
    End Function

    <Fact>
    Public Sub UnknownUrlShowsNotFoundPanel()
        Dim p = Follow("/no/such/page.aspx")
        Assert.Contains("id=""PageNotFoundDiv""", p.Html)
        Assert.DoesNotContain("id=""PermalinkDiv""", p.Html)
    End Sub

    <Fact>
    Public Sub PasswordPermalinkOpensItsPasswordOnlyWhenNotDeleted()
        Dim listID = site.Scalar("INSERT INTO [PasswordLists] (PasswordList) VALUES ('Servers'); SELECT last_insert_rowid()")
        Dim liveID = site.Scalar("INSERT INTO [Passwords] (PasswordListID, Title, Deleted) VALUES (?, 'root', 0); SELECT last_insert_rowid()", listID)
        Dim deletedID = site.Scalar("INSERT INTO [Passwords] (PasswordListID, Title, Deleted) VALUES (?, 'old', 1); SELECT last_insert_rowid()", listID)

        Dim p = Follow("/pid=" & liveID)
        Assert.Contains("id=""PermalinkDiv""", p.Html)
        Assert.Contains("RedirectURL('/default.aspx?viewpassword=true&GridVisible=false');", p.Html)

        Assert.Contains("RedirectURL('/error/permalinknotfound.aspx');", Follow("/pid=" & deletedID).Html)
    End Sub

    <Fact>
    Public Sub ListAndFolderPermalinksCheckTheList()
        Dim listID = site.Scalar("INSERT INTO [PasswordLists] (PasswordList) VALUES ('Network'); SELECT last_insert_rowid()")
        Assert.Contains("RedirectURL('/default.aspx?viewpasswordlist=true');", Follow("/plid=" & listID).Html)
        Assert.Contains("RedirectURL('/default.aspx?viewfolder=true');", Follow("/fid=" & listID).Html)
        Assert.Contains("RedirectURL('/error/permalinknotfound.aspx');", Follow("/plid=99999").Html)
    End Sub

    <Fact>
    Public Sub NonNumericIdRegistersNoRedirect()
        Dim p = Follow("/pid=12x")
        Assert.Contains("id=""PermalinkDiv""", p.Html)
        Assert.DoesNotContain("RedirectURL('", p.Html)
    End Sub
End Class

' Part 024: the upgrade download error page, served by its generated class.
Public Class DownloadErrorPageTests
    Implements IClassFixture(Of SiteFixture)

    Private ReadOnly site As SiteFixture

    Public Sub New(site As SiteFixture)
        Me.site = site
    End Sub

    <Fact>
    Public Sub RestartUpgradeGoesToTheUpgradePage()
        Dim p = site.Get("/error/downloaderror.aspx")
        Assert.Equal(200, p.Status)
        Assert.Contains("downloadlink", p.Html)
        Dim restart = site.PostBack(p, "RestartButton")
        Assert.Equal(302, restart.Status)
        Assert.Equal("/upgrades/default.aspx", restart.Location)
    End Sub
End Class

' Part 040: help tip 2 shows the block for the system's navigation menu type.
Public Class TipPageTests
    Implements IClassFixture(Of SiteFixture)

    Private ReadOnly site As SiteFixture

    Public Sub New(site As SiteFixture)
        Me.site = site
    End Sub

    <Theory>
    <InlineData("H", "HMenu", "VMenu")>
    <InlineData("V", "VMenu", "HMenu")>
    Public Sub ShowsTheMenuBlockOfTheMenuType(menuType As String, shown As String, hidden As String)
        site.Execute("UPDATE [SystemSettings] SET NavigationMenuType = ?", menuType)
        site.Cookies = New Net.CookieContainer()
        Dim p = site.Get("/help/tips/tip2.aspx")
        Assert.Contains("id=""" & shown & """", p.Html)
        Assert.DoesNotContain("id=""" & hidden & """", p.Html)
    End Sub
End Class
