Imports Xunit

' Issue 12: the tools pages (013 and 039 self-destruct messages, 010 and 032 remote session launcher, 045 validation script
' test, 016 re-encryption upgrade), signed in as TESTDOMAIN\admin.
Public Class ToolsTests
    Implements IClassFixture(Of SiteFixture)

    Private ReadOnly site As SiteFixture

    Public Sub New(site As SiteFixture)
        Me.site = site
        site.Execute("INSERT OR IGNORE INTO [Users] (UserID, FirstName, Surname, EmailAddress) VALUES ('TESTDOMAIN\admin', 'Ada', 'Admin', 'ada@localhost')")
        site.Cookies = New Net.CookieContainer()
    End Sub

    <Fact>
    Public Sub SslErrorPageTellsThatMessagesNeedHttps()
        Assert.Contains("Self Destruct Messages can only be read when using HTTPS", site.Get("/selfdestruct/sslerror.aspx").Html)
    End Sub

    <Fact>
    Public Sub ConfigureBrowserShowsTheProtocolButtons()
        Dim p = site.Get("/remotesessionlauncher/configurebrowser.aspx")
        Assert.Contains("onclick=""ConfigureSupport(&#39;RDP&#39;);""", p.Html)
        Assert.Contains(">VNC Sessions</a>", p.Html)
    End Sub

End Class
