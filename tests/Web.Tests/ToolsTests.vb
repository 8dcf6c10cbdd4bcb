Imports System.Security.Cryptography
Imports Xunit

' The tools pages (013 and 039 self-destruct messages, 010 and 032 remote session launcher, 045 validation script
' test, 016 re-encryption upgrade), signed in as TESTDOMAIN\admin.
Public Class ToolsTests
    Implements IClassFixture(Of SiteFixture)

    Private ReadOnly site As SiteFixture

    Public Sub New(site As SiteFixture)
        Me.site = site
        site.Execute("INSERT OR IGNORE INTO [Users] (UserID, FirstName, Surname, EmailAddress) VALUES ('TESTDOMAIN\admin', 'Ada', 'Admin', 'ada@localhost')")
        site.Cookies = New Net.CookieContainer()
    End Sub

    ' A password record in a list of its own, made the current password of the session (through its permalink).
    Private Function SelectPassword(userName As String, password As String, Optional provideReason As Boolean = False) As Object
        Dim list = site.Scalar("INSERT INTO [PasswordLists] (PasswordList, ProvideAccessReason) VALUES ('Servers', ?); SELECT last_insert_rowid()", provideReason)
        Dim id = site.Scalar("INSERT INTO [Passwords] (PasswordListID, Title, Description, UserName, Password) VALUES (?, 'Web root', 'web & db', ?, ?); SELECT last_insert_rowid()", list, userName, Encrypt(site, password))
        site.Get(site.Get("/pid=" & id).Location)
        Return id
    End Function

    Private Shared Function XorText(key As String, text As String) As String
        Return New String(text.Select(Function(c, i) ChrW(AscW(c) Xor AscW(key(i Mod key.Length)))).ToArray())
    End Function

    <Fact>
    Public Sub ManualLaunchBuildsTheConnectionOfThePickedHostAndAuditsIt()
        site.Execute("UPDATE [Users] SET RemoteSessionAPIKey = 'K3y' WHERE UserID = 'TESTDOMAIN\admin'")
        Dim id = SelectPassword("root", "S3cret")
        Dim host = site.Scalar("INSERT INTO [Hosts] (HostName, RemoteConnectionType, RemoteConnectionPortNumber, RemoteConnectionParameters) VALUES ('web01', 'SSH', '2222', '-v'); SELECT last_insert_rowid()")
        Dim p = site.Get("/remotesessionlauncher/manuallaunchwithcredentials.aspx?width=800&height=600&top=0&left=0")
        p = site.PostBack(p, "QueryHostButton", New Dictionary(Of String, String) From {{"HostID", host.ToString()}})
        Assert.Equal("SSH", p.Fields("RemoteConnectionType"))
        p = site.PostBack(p, "LaunchButton")
        Dim connection = Text.RegularExpressions.Regex.Match(p.Html, "openConnection\('psssh://(.*?):([^:']*)','800','600','0','0'\);", Text.RegularExpressions.RegexOptions.Singleline)
        Assert.Equal("web01:2222:-v:root:S3cret", XorText("K3y", connection.Groups(1).Value))
        Assert.Equal("TESTDOMAIN\admin", XorText("9119", connection.Groups(2).Value))
        Assert.Equal(host, site.Scalar("SELECT CAST(HostID AS INTEGER) FROM [Auditing] WHERE Activity = 'Remote Session Connection' AND PasswordID = ? AND Description LIKE '%to Host ''web01'' using credential ''\ -> root''.'", id))
    End Sub

    Private Function LastMessage() As DataRow
        Return site.Query("SELECT * FROM [SelfDestructMessages] ORDER BY SelfDestructID DESC LIMIT 1").Rows(0)
    End Function

    <Fact>
    Public Sub SelfDestructMessageIsStoredEncryptedWithItsExpiryAndViews()
        Dim p = site.PostBack(site.Get("/selfdestructcreate/createmessage.aspx"), "CreateButton", New Dictionary(Of String, String) From {
            {"RadEditor1", Uri.EscapeDataString("<p>the code is 1234</p><script>alert(1)</script><img src=""x.png"" onerror=""alert(2)"">")}, {"ExpiresAt", "1440"}, {"NoViews", "3"}})
        Dim m = LastMessage()
        Assert.Equal("/selfdestructcreate/sendemail.aspx?SelfDestructURL=" & m("URLGuid") & "&ExpiresIn=1+Day", p.Location)
        Assert.Equal("<p>the code is 1234</p><img src=""x.png"">", Decrypt(site, m("Message")))
        Assert.Equal(3L, m("NoViews"))
        Assert.InRange(DateTime.Parse(m("ExpiresAt")), Now.AddMinutes(1439), Now.AddMinutes(1441))
    End Sub

    <Fact>
    Public Sub SelfDestructMessageOfAPasswordFillsTheSanitisedTemplateAndNeedsTheReason()
        site.Execute("UPDATE [EmailTemplates] SET EmailBody = EmailBody || '<img src=""x.png"" onerror=""alert(1)"">' WHERE Category = 'Self Destruct Message Content'")
        Dim id = SelectPassword("root", "p<w>d", provideReason:=True)
        Dim p = site.Get("/selfdestructcreate/createmessage.aspx?For=PasswordRecord")
        Assert.Contains("<p>Description: web &amp; db</p><p>UserName: root</p><p>Password: [Updated When Message Sent - Do Not Alter]</p><img src=""x.png"">", Net.WebUtility.UrlDecode(p.Fields("RadEditor1")))
        Assert.Contains("You must first specify a reason", site.PostBack(p, "CreateButton").Html)
        p = site.PostBack(p, "CreateButton", New Dictionary(Of String, String) From {{"Reason", "handover"}})
        Dim m = LastMessage()
        Assert.Contains("<p>Password: p&lt;w&gt;d</p>", Decrypt(site, m("Message")))
        Assert.Equal({id, "handover"}, {m("PasswordID"), m("Reason")})
    End Sub

    <Fact>
    Public Sub BlankSelfDestructMessageIsRefused()
        Dim count = site.Scalar("SELECT COUNT(*) FROM [SelfDestructMessages]")
        Dim p = site.PostBack(site.Get("/selfdestructcreate/createmessage.aspx"), "CreateButton", New Dictionary(Of String, String) From {{"RadEditor1", ""}})
        Assert.Contains("You must first type your message to be encrypted.", p.Html)
        Assert.Equal(count, site.Scalar("SELECT COUNT(*) FROM [SelfDestructMessages]"))
    End Sub

    <Fact>
    Public Sub SelfDestructMessageOfAnUnknownPasswordGoesToRecordNotFound()
        Dim id = SelectPassword("root", "x")
        site.Execute("UPDATE [Passwords] SET Deleted = 1 WHERE PasswordID = ?", id)
        Assert.Equal("/error/recordnotfound.aspx", site.Get("/selfdestructcreate/createmessage.aspx?For=PasswordRecord").Location)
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

' Values as the site stores them at rest (Crypto): AES with the key joined from its two split secrets (web.config), IV first, Base64.
Module SiteCrypto
    Function SiteKey(site As TestSite) As Byte()
        Dim app = XElement.Load(IO.Path.Combine(site.Dir, "web.config")).<appSettings>.<add>
        Dim s1 = Convert.FromBase64String(app.First(Function(a) a.@key = "Secret1").@value), s2 = Convert.FromBase64String(app.First(Function(a) a.@key = "Secret2").@value)
        Return s1.Select(Function(b, i) CByte(b Xor s2(i))).ToArray()
    End Function

    Function Encrypt(site As TestSite, plain As String) As String
        Using a = Aes.Create()
            a.Key = SiteKey(site)
            Dim data = Text.Encoding.UTF8.GetBytes(plain)
            Return Convert.ToBase64String(a.IV.Concat(a.CreateEncryptor().TransformFinalBlock(data, 0, data.Length)).ToArray())
        End Using
    End Function

    Function Decrypt(site As TestSite, stored As String) As String
        Dim data = Convert.FromBase64String(stored)
        Using a = Aes.Create()
            a.Key = SiteKey(site) : a.IV = data.Take(16).ToArray()
            Return Text.Encoding.UTF8.GetString(a.CreateDecryptor().TransformFinalBlock(data, 16, data.Length - 16))
        End Using
    End Function
End Module

' Part 016 (own site: finishing saves new split secrets to web.config, which restarts the site).
Public Class ReEncryptUpgradeTests
    Implements IClassFixture(Of SiteFixture)

    Private ReadOnly site As SiteFixture

    Public Sub New(site As SiteFixture)
        Me.site = site
        site.Execute("INSERT OR IGNORE INTO [Users] (UserID) VALUES ('TESTDOMAIN\admin')")
    End Sub

    <Fact>
    Public Sub ReEncryptProcessesEachTableWithTheNewKeyAndFinishes()
        Dim list = site.Scalar("INSERT INTO [PasswordLists] (PasswordList) VALUES ('Servers'); SELECT last_insert_rowid()")
        Dim id = site.Scalar("INSERT INTO [Passwords] (PasswordListID, Title, Password, GenericField1) VALUES (?, 'a', ?, ?); SELECT last_insert_rowid()", list, Encrypt(site, "S3cret"), Encrypt(site, "gf"))
        site.Execute("UPDATE [EmergencyAccess] SET EA_Password = ?", Encrypt(site, "ea"))
        Dim oldKey = SiteKey(site)
        Dim p = site.Get("/upgrades/reencrypt7580/default.aspx")
        Assert.Contains("<td>Passwords</td><td>1</td>", p.Html)
        p = site.PostBack(p, "BeginUpgradeButton")
        Dim n = 1
        Do While p.Html.Contains("ProcessTable('Table" & n & "Button');")
            p = site.PostBack(p, "Table" & n & "Button")
            Assert.Contains("RadGrid1_i" & (n - 1) & "_StatusImage"" src=""../../images/green-tick-16.png""", p.Html)
            n += 1
        Loop
        Assert.Contains(" re-encrypted (" & (n - 1) & " of " & (n - 1) & ").", p.Html)
        Assert.Contains("FinishProcessing();", p.Html)
        Assert.Equal("/", site.PostBack(p, "FinishButton").Location)
        Assert.NotEqual(oldKey, SiteKey(site))
        Dim row = site.Query("SELECT Password, GenericField1 FROM [Passwords] WHERE PasswordID = ?", id).Rows(0)
        Assert.Equal({"S3cret", "gf", "ea"}, {Decrypt(site, row(0)), Decrypt(site, row(1)), Decrypt(site, site.Scalar("SELECT EA_Password FROM [EmergencyAccess]"))})
        Assert.Equal(1L, site.Scalar("SELECT COUNT(*) FROM [UpgradeSteps] WHERE UpgradeStep = 'Re-Encrypt Data 7580'"))
    End Sub

End Class
