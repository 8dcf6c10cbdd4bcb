Imports System.IO
Imports System.Security.Cryptography
Imports System.Xml
Imports Xunit

' Part 025: manual AD (or local) sign-in with a Duo Push (stand-ins: directory.xml, duo-users.xml).
Public Class DuoLoginTests
    Implements IClassFixture(Of SiteFixture)

    Private ReadOnly site As SiteFixture

    Public Sub New(site As SiteFixture)
        Me.site = site
        site.Execute("INSERT OR REPLACE INTO [Users] (UserID, AuthenticateUsingOption, DuoUserName) VALUES ('TESTDOMAIN\admin', '13', 'admin')")
        site.Execute("INSERT OR IGNORE INTO [ADDomains] (ADDomainID, ADDomainNetBIOS, ADDomainLDAP, DefaultDomain) VALUES (1, 'TESTDOMAIN', 'DC=testdomain,DC=local', 1)")
    End Sub

    ' A new session: the start sends a user with option 13 to the login page.
    Private Function LoginPage() As Page
        site.Cookies = New Net.CookieContainer()
        Dim p = site.Get("/help/tips/tip2.aspx")
        Assert.Equal("/logins/duoad.aspx", p.Location)
        Return site.Get(p.Location)
    End Function

    Private Function SendPush(userID As String, password As String, duoUser As String) As Page
        Return site.PostBack(LoginPage(), "SendPushButton", New Dictionary(Of String, String) From {{"UserID2", userID}, {"Password", password}, {"Username", duoUser}})
    End Function

    ' First factor accepted: the page posts back SendPushButton2, which sends the push; Timer2 then polls its status.
    Private Function PushAndPoll(p As Page) As Page
        Assert.Contains("SendPushButton2_Click();", p.Html)
        p = site.PostBack(p, "SendPushButton2")
        Return If(p.Html.Contains("Waiting for Push Notification"), site.PostBack(p, "Timer2"), p)
    End Function

    <Fact>
    Public Sub DirectoryPasswordAndApprovedPushSignIn()
        Dim p = PushAndPoll(SendPush("TESTDOMAIN\admin", "Adm1n!Pass", "admin"))
        Assert.Equal("/", p.Location)
        Assert.Equal(1L, site.Scalar("SELECT COUNT(*) FROM [Auditing] WHERE Activity = 'Login Attempt Succeeded' AND Description LIKE '%testdomain\admin%'"))
        Assert.NotEqual("", site.Scalar("SELECT LastLoginDate FROM [Users] WHERE UserID = 'TESTDOMAIN\admin'"))
    End Sub

    <Fact>
    Public Sub WrongPasswordFailsAndIsCountedToTheBruteForceLimit()
        site.Execute("UPDATE [SystemSettings] SET BruteForceAttempts = 2")
        Try
            Dim p = SendPush("TESTDOMAIN\jsmith", "wrong", "jsmith")
            Assert.Contains("Login failed - please check AD user name and password", p.Html)
            Assert.Equal(1L, site.Scalar("SELECT COUNT(*) FROM [Auditing] WHERE Activity = 'Login Attempt Failed' AND Description LIKE '%testdomain\jsmith%'"))
            p = site.PostBack(p, "SendPushButton", New Dictionary(Of String, String) From {{"Password", "wrong"}})
            Assert.Equal("/error/bruteforcelockout.aspx", p.Location)
        Finally
            site.Execute("UPDATE [SystemSettings] SET BruteForceAttempts = 5")
        End Try
    End Sub

    <Fact>
    Public Sub BlankDuoUsernameIsRefused()
        Assert.Contains("Status: Username cannot be blank.", SendPush("TESTDOMAIN\admin", "Adm1n!Pass", "").Html)
    End Sub

    <Fact>
    Public Sub UnknownDuoUserFails()
        Assert.Contains("Status: Duo Username Not Known", PushAndPoll(SendPush("TESTDOMAIN\jsmith", "Summer2024!", "nobody")).Html)
    End Sub

    <Fact>
    Public Sub DeniedPushFails()
        Dim p = PushAndPoll(SendPush("TESTDOMAIN\jsmith", "Summer2024!", "mjones"))
        Assert.Contains("Status: Dou Authentication Failed", p.Html)
        Assert.Null(p.Location)
        ' the status polled is that of the push this sign-in sent, not of a transaction posted in its place
        Dim approved = site.PostBack(SendPush("TESTDOMAIN\admin", "Adm1n!Pass", "admin"), "SendPushButton2").Fields("txid")
        p = site.PostBack(SendPush("TESTDOMAIN\jsmith", "Summer2024!", "mjones"), "SendPushButton2")
        p = site.PostBack(p, "Timer2", New Dictionary(Of String, String) From {{"txid", approved}})
        Assert.Contains("Status: Dou Authentication Failed", p.Html)
        Assert.Null(p.Location)
    End Sub

    <Fact>
    Public Sub DomainListAndUserIDAreFilledInFromTheSessionsUserID()
        site.Execute("UPDATE [SystemSettings] SET ShowDomainsLoginScreens = 1, AutoPopManualUserID = 1")
        Try
            Dim p = LoginPage()
            Assert.Contains("name=""UserID"" id=""UserID_Input"" value=""admin""", p.Html)
            ' a local account's user ID, as a sign-in attempt with the Local Login Account leaves it, has no domain part
            site.PostBack(p, "SendPushButton", New Dictionary(Of String, String) From {{"UserID$context", "1"}, {"UserID", "localuser"}, {"Password", "wrong"}, {"Username", "jsmith"}})
            Assert.Contains("name=""UserID"" id=""UserID_Input"" value=""localuser""", site.Get("/logins/duoad.aspx").Html)
        Finally
            site.Execute("UPDATE [SystemSettings] SET ShowDomainsLoginScreens = 0, AutoPopManualUserID = 0")
        End Try
    End Sub

    <Fact>
    Public Sub LocalLoginAccountIsCheckedAgainstItsPasswordHash()
        Dim salt(15) As Byte
        Using kdf As New Rfc2898DeriveBytes("L0cal!Pass", salt, 10000)
            site.Execute("INSERT OR REPLACE INTO [Users] (UserID, Password) VALUES ('localuser', ?)", Convert.ToBase64String(salt) & ":" & Convert.ToBase64String(kdf.GetBytes(32)))
        End Using
        Assert.Contains("Status: Incorrect UserName or Password", SendPush("localuser", "wrong", "jsmith").Html)
        Assert.Equal("/", PushAndPoll(SendPush("localuser", "L0cal!Pass", "jsmith")).Location)
        Assert.NotEqual("", site.Scalar("SELECT LastLoginDate FROM [Users] WHERE UserID = 'localuser'"))
    End Sub
End Class

' The session start's outcomes: the AD query error page (047) and the User Acceptance Policy page (041).
Public Class SessionStartTests
    Implements IClassFixture(Of SiteFixture)

    Private ReadOnly site As SiteFixture

    Public Sub New(site As SiteFixture)
        Me.site = site
        site.Execute("INSERT OR REPLACE INTO [Users] (UserID, UAPAccepted) VALUES ('TESTDOMAIN\admin', 0)")
        site.Execute("INSERT OR IGNORE INTO [ADDomains] (ADDomainID, ADDomainNetBIOS, ADDomainLDAP) VALUES (1, 'TESTDOMAIN', 'DC=testdomain,DC=local')")
    End Sub

    Private Function Start() As Page
        site.Cookies = New Net.CookieContainer()
        Return site.Get("/help/tips/tip2.aspx")
    End Function

    <Fact>
    Public Sub FailingDirectoryQueryShowsTheADErrorPage()
        Dim directory = Path.Combine(site.Dir, "App_Data", "directory.xml")
        File.Move(directory, directory & ".off")
        Try
            Dim p = Start()
            Assert.Equal("/error/aderror.aspx?NetBIOSName=TESTDOMAIN&FQDN=testdomain.local&LDAPQueryString=DC%3dtestdomain%2cDC%3dlocal", p.Location)
            Assert.Contains("<strong>FQDN: </strong>testdomain.local", site.Get(p.Location).Html)
        Finally
            File.Move(directory & ".off", directory)
        End Try
    End Sub

    <Fact>
    Public Sub PolicyNotAcceptedShowsTheUAPPageWhichGoesOn()
        site.Execute("UPDATE [SystemSettings] SET PolicyAlertOption = 'Show'")
        Try
            Dim p = Start()
            Assert.Equal("/uapnotconfirmed.aspx", p.Location)
            Assert.Contains("onclick=""document.location.href = &#39;/&#39;;return false;""", site.Get(p.Location).Html)
        Finally
            site.Execute("UPDATE [SystemSettings] SET PolicyAlertOption = ''")
        End Try
    End Sub

    <Fact>
    Public Sub UnauthenticatedSessionIsSentToTheStart()
        site.Execute("UPDATE [Users] SET AuthenticateUsingOption = '8'")
        Try
            Start()
            Assert.Equal("/", site.Get("/passwords/shared/requestaccess.aspx").Location)
        Finally
            site.Execute("UPDATE [Users] SET AuthenticateUsingOption = '19'")
        End Try
    End Sub
End Class

' Part 043: a web server whose GUID1 is not registered is registered with the Emergency Access password.
Public Class WebServerNotRegisteredTests
    Implements IClassFixture(Of SiteFixture)

    Private ReadOnly site As SiteFixture

    Public Sub New(site As SiteFixture)
        Me.site = site
    End Sub

    ' Encrypted at rest as the site does: AES with the key joined from the split secrets, Base64 of IV and cipher text.
    Private Function Encrypt(value As String) As String
        Dim config As New XmlDocument()
        config.Load(Path.Combine(site.Dir, "web.config"))
        Dim secret = Function(k As String) Convert.FromBase64String(config.SelectSingleNode("//appSettings/add[@key='" & k & "']/@value").Value)
        Dim s1 = secret("Secret1"), s2 = secret("Secret2")
        Using aes As Aes = Aes.Create()
            aes.Key = s1.Select(Function(b, i) CByte(b Xor s2(i))).ToArray()
            Dim data = Text.Encoding.UTF8.GetBytes(value)
            Return Convert.ToBase64String(aes.IV.Concat(aes.CreateEncryptor().TransformFinalBlock(data, 0, data.Length)).ToArray())
        End Using
    End Function

    <Fact>
    Public Sub EmergencyAccessPasswordRegistersTheWebServer()
        site.Execute("UPDATE [EmergencyAccess] SET EA_Password = ?", Encrypt("Em3rgency!"))
        site.Execute("DELETE FROM [AuthorizedWebServers]")
        site.Cookies = New Net.CookieContainer()
        Dim p = site.Get("/help/tips/tip2.aspx")
        Assert.StartsWith("/error/webservernotregistered.aspx?HostName=", p.Location)
        p = site.Get(p.Location)

        Dim wrong = site.PostBack(p, "AuthorizedWebServerButton", New Dictionary(Of String, String) From {{"Password", "wrong"}})
        Assert.Contains("does not match the Emergency Access Password", wrong.Html)
        Assert.Equal(0L, site.Scalar("SELECT COUNT(*) FROM [AuthorizedWebServers]"))

        p = site.PostBack(p, "AuthorizedWebServerButton", New Dictionary(Of String, String) From {{"Password", "Em3rgency!"}})
        Assert.Equal("/", p.Location)
        Dim guid1 = Xml.Linq.XDocument.Load(Path.Combine(site.Dir, "web.config")).Descendants("add").First(Function(a) a.@key = "GUID1").@value
        Assert.Equal(1L, site.Scalar("SELECT COUNT(*) FROM [AuthorizedWebServers] WHERE GUID1 = ?", guid1))
    End Sub
End Class
