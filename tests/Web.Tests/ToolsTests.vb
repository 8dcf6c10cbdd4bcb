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

    Private Function ScriptPage() As Page
        Dim id = site.Scalar("INSERT INTO [PasswordValidationScripts] (ScriptName, Script) VALUES ('Check', 'param($HostName, $UserName)" & vbLf & "Write-Output ""Checking $UserName on $HostName""'); SELECT last_insert_rowid()")
        Return site.Get("/passwords/validationscripts/testscript.aspx?ValidationScriptID=" & id)
    End Function

    <Fact>
    Public Sub TestScriptRunsForEachHostWithTheValuesAndShowsFailures()
        Dim p = ScriptPage()
        Assert.Contains("id=""UsernameDiv""", p.Html)
        Assert.DoesNotContain("id=""TitleDiv""", p.Html)
        p = site.PostBack(p, "RunScriptButton", New Dictionary(Of String, String) From {{"Hosts", "web01" & vbLf & "web02"}, {"Username", "svc"},
            {"HiddenScript", p.Fields("HiddenScript") & vbLf & "throw ""cannot reach $HostName"""}})
        Assert.Contains("Checking svc on web01" & vbCrLf & "Error: cannot reach web01" & vbCrLf & "Checking svc on web02" & vbCrLf & "Error: cannot reach web02", p.Fields("Results"))
        Assert.Equal("Waiting for script to be run...", site.PostBack(p, "ClearResultsButton").Fields("Results").Trim())
    End Sub

    <Fact>
    Public Sub TestScriptSaveStoresTheEditedScript()
        Dim p = site.PostBack(ScriptPage(), "SaveButton", New Dictionary(Of String, String) From {{"HiddenScript", "Write-Output ""v2"""}})
        Assert.Contains("has been saved.", p.Html)
        Assert.Equal("Write-Output ""v2""", site.Scalar("SELECT Script FROM [PasswordValidationScripts] ORDER BY ValidationScriptID DESC LIMIT 1"))
    End Sub

End Class
