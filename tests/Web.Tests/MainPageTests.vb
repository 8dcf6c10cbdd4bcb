Imports System.Net
Imports System.Text.RegularExpressions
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

' Part 022: the administration home page.
Public Class AdminHomeTests
    Implements IClassFixture(Of SignedInSiteFixture)

    Private ReadOnly site As SignedInSiteFixture

    Public Sub New(site As SignedInSiteFixture)
        Me.site = site
        site.NewSession()
    End Sub

    <Fact>
    Public Sub ShowsTheStatisticsCountedFromTheDatabase()
        Dim listID = site.Scalar("INSERT INTO [PasswordLists] (PasswordList) VALUES ('Shared'); SELECT last_insert_rowid()")
        site.Execute("INSERT INTO [PasswordLists] (PasswordList, PrivatePasswordList) VALUES ('Mine', 1)")
        site.Execute("INSERT INTO [Passwords] (PasswordListID, Title, ExpiryDate) VALUES (?, 'a', '2001-01-01 00:00:00'), (?, 'b', NULL)", listID, listID)
        site.Execute("INSERT INTO [Auditing] (AuditDate, Activity) VALUES ('2020-01-01 00:00:00', 'Reporting')")
        Dim p = site.Get("/admin/default.aspx")
        Assert.Contains("id=""SharedPasswordListsLabel"">1<", p.Html)
        Assert.Contains("id=""SharedPasswordsLabel"">2<", p.Html)
        Assert.Contains("id=""ExpiredSharedPasswordsLabel"">1<", p.Html)
        Assert.Contains("id=""AuditEventsLabel"">1<", p.Html)
        Assert.Contains("id=""UsersLabel"">1<", p.Html)
        Assert.DoesNotContain("id=""SpeedTestButton""", p.Html)
    End Sub

    <Fact>
    Public Sub SpeedTestSendsBackTheDatabaseTimes()
        Dim p = site.Get("/admin/default.aspx?SpeedTest=true")
        Dim r = site.PostBack(p, "SpeedTestButton")
        Assert.Matches("roundTripFinished\('\d\d/\d\d/\d{4} [^']+', '\d\d/\d\d/\d{4} [^']+'\);", r.Html)
    End Sub

    <Fact>
    Public Sub MaintenanceModeIsTurnedOff()
        site.Execute("UPDATE [SystemSettings] SET MaintenanceModeUserID = 'TESTDOMAIN\admin'")
        Dim p = site.Get("/admin/default.aspx")
        Assert.Contains("id=""MaintenanceModeDiv""", p.Html)
        Assert.DoesNotContain("id=""EnableMaintenanceModeDiv""", p.Html)
        Dim r = site.PostBack(p, "MaintenanceModeButton")
        Assert.Equal("", site.Scalar("SELECT MaintenanceModeUserID FROM [SystemSettings]"))
        Assert.Contains("disableMainenanceMode();", r.Html)
        Assert.Contains("id=""EnableMaintenanceModeDiv""", r.Html)
        Assert.DoesNotContain("id=""MaintenanceModeDiv""", r.Html)
    End Sub

    <Fact>
    Public Sub EnablingNeedsTheSecurityAdministratorRole()
        Dim p = site.Get("/admin/default.aspx")
        Assert.DoesNotContain("id=""MissingRoleDiv""", p.Html)
        Assert.Equal("/admin/maintenancemode.aspx", site.PostBack(p, "EnableMaintenanceButton").Location)
        site.Execute("UPDATE [SecurityAdministrators] SET Role_SecurityAdministrators = 0")
        Try
            site.NewSession()
            p = site.Get("/admin/default.aspx")
            Assert.Contains("id=""MissingRoleDiv""", p.Html)
            Assert.Contains("id=""EnableMaintenanceButton"" class=""aspNetDisabled", p.Html)
        Finally
            site.Execute("UPDATE [SecurityAdministrators] SET Role_SecurityAdministrators = 1")
        End Try
    End Sub
End Class

' Part 007: the administration tree greys out what the user's roles don't allow.
Public Class AdminTreeTests
    Implements IClassFixture(Of SignedInSiteFixture)

    Private ReadOnly site As SignedInSiteFixture

    Public Sub New(site As SignedInSiteFixture)
        Me.site = site
        site.NewSession()
    End Sub

    Friend Shared Function NodeIsDisabled(html As String, text As String) As Boolean
        Dim m = Regex.Match(html, "<li([^>]*)><a[^>]*><img[^>]*><span>" & text & "</span>")
        Assert.True(m.Success, text)
        Return m.Groups(1).Value.Contains("disabled=""disabled""")
    End Function

    <Fact>
    Public Sub NodesOfMissingRolesAreDisabled()
        Dim p = site.Get("/navigation/administration.aspx")
        Assert.False(NodeIsDisabled(p.Html, "Security Administrators"))
        Assert.False(NodeIsDisabled(p.Html, "User Account Policies"))
        Assert.True(NodeIsDisabled(p.Html, "Auditing"))
        Assert.True(NodeIsDisabled(p.Html, "License Information"))
    End Sub

    <Fact>
    Public Sub RefreshRequestSelectsTheRoot()
        Dim p = site.Get("/navigation/administration.aspx")
        Dim r = site.PostBack(p, "RadAjaxManager1", New Dictionary(Of String, String) From {{"__EVENTARGUMENT", "RefreshAdminTree"}})
        Assert.Equal(200, r.Status)
        Assert.Contains("class=""rtIn rtSelected""><span>Administration Home<", Regex.Replace(r.Html, "<img[^>]*>", "").Replace("href=""#"" ", ""))
        Assert.True(NodeIsDisabled(r.Html, "Auditing"))
    End Sub
End Class

''' <summary>A site not yet set up, whose Windows user is the emergency access account.</summary>
Public Class EmergencyAccessSiteFixture
    Inherits TestSite

    Public Sub New()
        MyBase.New("Passwordstate\EmergencyAccess")
        [Get]("/help/tips/tip2.aspx")
        Execute("INSERT INTO [Users] (UserID) VALUES ('Passwordstate\EmergencyAccess')")
        Cookies = New CookieContainer()
    End Sub
End Class

Public Class EmergencyAccessAdminTreeTests
    Implements IClassFixture(Of EmergencyAccessSiteFixture)

    Private ReadOnly site As EmergencyAccessSiteFixture

    Public Sub New(site As EmergencyAccessSiteFixture)
        Me.site = site
    End Sub

    <Fact>
    Public Sub EmergencyAccessAccountSeesEveryNode()
        Dim p = site.Get("/navigation/administration.aspx")
        Assert.False(AdminTreeTests.NodeIsDisabled(p.Html, "Auditing"))
        Assert.DoesNotContain("disabled=""disabled""", p.Html)
    End Sub

    <Fact>
    Public Sub MainPageSendsASiteNotSetUpToSetup()
        Assert.Equal("/setup/", site.Get("/default.aspx").Location)
    End Sub
End Class

' Part 018: the main page.
Public Class MainPageTests
    Implements IClassFixture(Of SignedInSiteFixture)

    Private ReadOnly site As SignedInSiteFixture

    Public Sub New(site As SignedInSiteFixture)
        Me.site = site
        site.NewSession()
    End Sub

    ''' <summary>Runs the SQL, then a new session's main page through check, then the restoring SQL.</summary>
    Private Function MainPageWith(sql As String, restore As String, check As Action(Of Page), ParamArray values As Object()) As Page
        site.Execute(sql, values)
        Try
            site.NewSession()
            Dim p = site.Get("/default.aspx")
            check(p)
            Return p
        Finally
            site.Execute(restore)
        End Try
    End Function

    <Fact>
    Public Sub ShowsTheAdministratorsMainPage()
        site.Execute("INSERT INTO [QueuedEmails] (ToAddress, QueuedAt) VALUES ('a@b.c', '2020-01-01 00:00:00')")
        site.Execute("INSERT INTO [HandshakeRequests] (HandshakeRequestID, Approver1UserID) VALUES (7, 'TESTDOMAIN\admin')")
        Dim p = site.Get("/default.aspx")
        Assert.Equal(200, p.Status)
        Assert.Contains("<span id=""UserName"">Ada Admin</span>", p.Html)
        Assert.Contains(">Default Password Generator</option>", p.Html)
        Assert.Contains("Switching to 5 User Version in 30 Days", p.Html)
        Assert.Matches("parent.updateEmailUserAccount\('1', '[1-9]\d*'\);", p.Html)
        Assert.Contains("var outstandingHandshakeRequests = '7", p.Html)
        Assert.Contains("onclick=""navMenuClicked(&#39;Administration&#39;);""", p.Html)
        Assert.DoesNotContain("id=""ImpersonatingUserDIV""", p.Html)
        ' a user without an API key gets one, and with the browser extension allowed its URL is on the page
        Dim key As String = site.Scalar("SELECT APIKey FROM [Users] WHERE UserID = 'TESTDOMAIN\admin'")
        Assert.Matches("^[0-9a-f]{32}$", key)
        Assert.Contains("id=""PasswordstateBrowserExtensionURL""", p.Html)
    End Sub

    <Fact>
    Public Sub SessionNotSignedInGoesToLoggedOut()
        MainPageWith("UPDATE [Users] SET Enabled = 0", "UPDATE [Users] SET Enabled = 1", Sub(p) Assert.Equal("/loggedout.aspx", p.Location))
        MainPageWith("UPDATE [Users] SET Enabled = 0; UPDATE [SystemSettings] SET BruteForceAttempts = 0", "UPDATE [Users] SET Enabled = 1; UPDATE [SystemSettings] SET BruteForceAttempts = 5",
                     Sub(p) Assert.Equal("/error/bruteforcelockout.aspx", p.Location))
    End Sub

    <Fact>
    Public Sub NonAdministratorLosesAdministration()
        MainPageWith("UPDATE [SecurityAdministrators] SET UserSGID = 'other'", "UPDATE [SecurityAdministrators] SET UserSGID = 'TESTDOMAIN\admin'",
            Sub(p)
                Assert.DoesNotContain("navMenuClicked(&#39;Administration&#39;)", p.Html)
                Assert.Contains("value=""False"" name=""AdministrationEnabled""", p.Html)
                Assert.DoesNotContain("id=""ActiveUsersDiv""", p.Html)
            End Sub)
    End Sub

    <Fact>
    Public Sub DeniedFeatureIsGreyedOrHidden()
        site.Execute("INSERT INTO [FeaturePermissions] (Feature, UserSGType, UserSGID) VALUES ('Add Folder', 'User', 'someone'), ('Tools Menu', 'None', '')")
        Try
            MainPageWith("UPDATE [SystemSettings] SET DisableMenusWithNoAccess = 1", "UPDATE [SystemSettings] SET DisableMenusWithNoAccess = 0",
                Sub(p)
                    Assert.Contains("<a id=""AddFolderButton"" title=""This feature is not enabled for your account."" class=""aspNetDisabled NaviationLinkButton_Disabled"">", p.Html)
                    Assert.DoesNotContain("nav-tools-black.png", p.Html)
                End Sub)
            site.NewSession()
            Assert.DoesNotContain("id=""AddFolderButton""", site.Get("/default.aspx").Html)
            MainPageWith("UPDATE [Users] SET UserNavigationMenuType = 'V'; UPDATE [SystemSettings] SET DisableMenusWithNoAccess = 1",
                         "UPDATE [Users] SET UserNavigationMenuType = ''; UPDATE [SystemSettings] SET DisableMenusWithNoAccess = 0",
                Sub(p)
                    Assert.Contains("<a id=""AddFolderButton2"" title=""This feature is not enabled for your account."" class=""aspNetDisabled vPopOutMenuItem_Disabled""", p.Html)
                    Assert.DoesNotContain("id=""PopOutMenu_Tools""", p.Html)
                    Assert.DoesNotMatch("id=""VerticalMenu"" style=""[^""]*display:none", p.Html)
                End Sub)
        Finally
            site.Execute("DELETE FROM [FeaturePermissions]")
        End Try
    End Sub

    <Fact>
    Public Sub MaintenanceModeShowsItsBanner()
        Assert.Contains("display:none;"">(<a id=""A5""", site.Get("/default.aspx").Html)
        MainPageWith("UPDATE [SystemSettings] SET MaintenanceModeUserID = 'TESTDOMAIN\admin'", "UPDATE [SystemSettings] SET MaintenanceModeUserID = ''",
                     Sub(p) Assert.Contains("display:block;"">(<a id=""A5""", p.Html))
    End Sub

    <Fact>
    Public Sub UpdateCheckRecordsTheNewBuildOrGoesToTheErrorPage()
        Dim listener As New HttpListener()
        Dim port As Integer = New Random().Next(20000, 30000)
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Dim server As New Threading.Thread(Sub()
                                               Dim ctx = listener.GetContext()
                                               Dim body = Text.Encoding.UTF8.GetBytes("<NewBuildInfo><VersionNo>8</VersionNo><BuildNo>9000</BuildNo></NewBuildInfo>")
                                               ctx.Response.OutputStream.Write(body, 0, body.Length)
                                               ctx.Response.Close()
                                           End Sub)
        server.Start()
        Try
            MainPageWith("UPDATE [SystemSettings] SET CheckForNewUpdates = 7, NewBuildInfoURL = ?",
                         "UPDATE [SystemSettings] SET CheckForNewUpdates = 0",
                         Sub(p) Assert.Contains("<span id=""NewBuildLabel"">New Version Available (V8 Build 9000)</span>", p.Html), "http://127.0.0.1:" & port & "/NewBuildInfo.xml")
            Assert.Equal("9000", site.Scalar("SELECT NewBuildNo FROM [SystemSettings]"))
            ' the feed unreachable: the page sends the administrator to its error page
            MainPageWith("UPDATE [SystemSettings] SET CheckForNewUpdates = 7, LastUpdateCheck = '', NewBuildInfoURL = 'http://127.0.0.1:9/NewBuildInfo.xml'",
                         "UPDATE [SystemSettings] SET CheckForNewUpdates = 0",
                         Sub(p) Assert.StartsWith("/error/httprequesttimeout.aspx?ErrorCode=", p.Location))
        Finally
            listener.Close()
        End Try
    End Sub
End Class
