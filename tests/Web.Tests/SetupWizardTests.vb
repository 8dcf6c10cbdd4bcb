Imports Xunit

' Setup wizard (parts 048, 044, 037, 008, 012). Each class runs its own site at the stage it tests (split secrets set, so
' nothing writes them); a page that moves setup on saves the next stage in the site's web.config.
Public MustInherit Class SetupStageSite
    Inherits TestSite

    Protected Sub New(stage As String)
        MyBase.New("TESTDOMAIN\admin", New Dictionary(Of String, String) From {{"SetupStage", stage},
            {"Secret1", Convert.ToBase64String(New Byte(31) {})}, {"Secret2", Convert.ToBase64String(Enumerable.Repeat(CByte(7), 32).ToArray())}})
    End Sub

    Public Function Stage() As String
        Return XDocument.Load(IO.Path.Combine(Dir, "web.config")).Descendants("add").First(Function(a) a.@key = "SetupStage").@value
    End Function
End Class

Public Class RegistrationStageSite
    Inherits SetupStageSite
    Public Sub New()
        MyBase.New("Registration Details")
    End Sub
End Class

Public Class ADStageSite
    Inherits SetupStageSite
    Public Sub New()
        MyBase.New("Active Directory Settings")
    End Sub
End Class

Public Class AdminStageSite
    Inherits SetupStageSite
    Public Sub New()
        MyBase.New("Create Admin Account")
    End Sub
End Class

' 048 shell, 044 navigation, 037 registration: the site as shipped stops at Registration Details.
Public Class RegistrationStageTests
    Implements IClassFixture(Of RegistrationStageSite)

    Private ReadOnly site As RegistrationStageSite

    Public Sub New(site As RegistrationStageSite)
        Me.site = site
    End Sub

    <Fact>
    Public Sub StartLeadsToTheShellWithTheStageAndTheNavigationPane()
        Dim start = site.Get("/")
        Assert.Equal("/setup/", start.Location)
        Dim p = site.Get(start.Location)
        Assert.Equal(200, p.Status)
        Assert.Contains("var SetupStage = 'Registration Details", p.Html)
        Assert.Contains("<iframe src=""/setup/navigation/default.aspx""", p.Html)
    End Sub

    <Fact>
    Public Sub NavigationShowsTheStageTree()
        Dim html = site.Get("/setup/navigation/default.aspx").Html
        For Each stage In {"Welcome", "Introduction", "Registration Details", "Active Directory Settings", "Create Admin Account", "Setup Complete"}
            Assert.Contains("<span>" & stage & "</span>", html)
        Next
    End Sub

    <Fact>
    Public Sub NextRefusesTheRegistrationAndStaysAtTheStage()
        Dim p = site.Get("/setup/registrationdetails.aspx")
        Dim result = site.PostBack(p, "NextButton", New Dictionary(Of String, String) From {
            {"RegistrationName", "Acme"}, {"NoLicenses", "25"}, {"RegistrationKey", "ABCD-EFGH-1234"}})
        Assert.Equal(200, result.Status)
        Assert.Contains("alert('The Registration Key is not valid", result.Html)
        Assert.Equal("Registration Details", site.Stage())
        Assert.Contains("Registration of 25 Client Access Licenses for 'Acme' refused", IO.File.ReadAllText(IO.Path.Combine(site.Dir, "App_Data", "InstallLog.txt")))
    End Sub

    <Fact>
    Public Sub LaterStagePagesGoToSetupStage()
        For Each url In {"/setup/adsettings.aspx", "/setup/createadminaccount.aspx"}
            Assert.Equal("/setup/setupstage.aspx", site.Get(url).Location)
        Next
    End Sub
End Class

' 008: Check Password binds with the read account through the directory stand-in.
Public Class ADSettingsCheckPasswordTests
    Implements IClassFixture(Of ADStageSite)

    Private ReadOnly site As ADStageSite

    Public Sub New(site As ADStageSite)
        Me.site = site
    End Sub

    Private Function Check(password As String) As Page
        Return site.PostBack(site.Get("/setup/adsettings.aspx"), "", New Dictionary(Of String, String) From {
            {"WindowsSyncUserID", "TESTDOMAIN\admin"}, {"WindowsSyncPassword", password}, {"CheckPasswordButton1.x", "5"}, {"CheckPasswordButton1.y", "5"}})
    End Function

    <Fact>
    Public Sub CheckPasswordShowsWhetherTheReadAccountBinds()
        Dim right = Check("Adm1n!Pass")
        Assert.Contains("ShowVerifyStatus1(""The password for TESTDOMAIN\\admin is correct."");", right.Html)
        Assert.Contains("src=""../images/checkpassword.png""", right.Html)

        Dim wrong = Check("nope")
        Assert.Contains("could not be verified: The user name or password is incorrect.", wrong.Html)
        Assert.Contains("src=""../images/checkpassword_issue.png""", wrong.Html)
    End Sub

    <Fact>
    Public Sub RegistrationPageAtAnotherStageGoesToSetupStage()
        Assert.Equal("/setup/setupstage.aspx", site.Get("/setup/registrationdetails.aspx").Location)
    End Sub
End Class

' 008: Next saves the domain and the read account, and moves setup on.
Public Class ADSettingsNextTests
    Implements IClassFixture(Of ADStageSite)

    Private ReadOnly site As ADStageSite

    Public Sub New(site As ADStageSite)
        Me.site = site
    End Sub

    <Fact>
    Public Sub NextSavesTheDomainAndReadAccountAndMovesToCreateAdminAccount()
        Dim p = site.Get("/setup/adsettings.aspx")
        Assert.Equal("TESTDOMAIN", p.Fields("ADDomainNetBIOS"))
        Assert.Equal("DC=testdomain,DC=local", p.Fields("ADDomainLDAP"))

        Dim result = site.PostBack(p, "NextButton", New Dictionary(Of String, String) From {
            {"WindowsSyncUserID", "TESTDOMAIN\admin"}, {"WindowsSyncPassword", "Adm1n!Pass"}})
        Assert.Equal("/setup/createadminaccount.aspx", result.Location)
        Dim domain = site.Query("SELECT * FROM [ADDomains]").Rows.Cast(Of DataRow).Single()
        Assert.Equal({"TESTDOMAIN", "DC=testdomain,DC=local", "TESTDOMAIN\admin"}, {domain("ADDomainNetBIOS"), domain("ADDomainLDAP"), domain("ADReadUserID")})
        Assert.True(domain("DefaultDomain"))
        Assert.NotEqual("", domain("ADReadPassword"))
        Assert.DoesNotContain("Adm1n!Pass", domain("ADReadPassword"))
        Assert.Equal("Create Admin Account", site.Stage())
    End Sub
End Class

' 012: the signed-in user becomes the first Security Administrator, and setup completes.
Public Class CreateAdminAccountTests
    Implements IClassFixture(Of AdminStageSite)

    Private ReadOnly site As AdminStageSite

    Public Sub New(site As AdminStageSite)
        Me.site = site
    End Sub

    <Fact>
    Public Sub NextCreatesTheSecurityAdministratorAndCompletesSetup()
        Dim p = site.Get("/setup/createadminaccount.aspx")
        Assert.Contains("<span id=""UserIDLabel"">TESTDOMAIN\admin</span>", p.Html)
        Assert.Equal({"Ada", "Admin", "admin@testdomain.local"}, {p.Fields("FirstName"), p.Fields("Surname"), p.Fields("EmailAddress")})

        Assert.Equal("/setup/setupcomplete.aspx", site.PostBack(p, "NextButton").Location)
        Assert.Equal(1L, site.Scalar("SELECT COUNT(*) FROM [Users] WHERE UserID = 'TESTDOMAIN\admin' AND FirstName = 'Ada' AND EmailAddress = 'admin@testdomain.local'"))
        Dim admin = site.Query("SELECT * FROM [SecurityAdministrators] WHERE UserSGType = 'User' AND UserSGID = 'TESTDOMAIN\admin'").Rows.Cast(Of DataRow).Single()
        Assert.All(admin.Table.Columns.Cast(Of DataColumn).Where(Function(c) c.ColumnName.StartsWith("Role_")), Sub(c) Assert.True(admin(c)))
        Assert.Equal(1L, site.Scalar("SELECT COUNT(*) FROM [Auditing] WHERE Activity = 'User Account Added' AND UserID = 'TESTDOMAIN\admin'"))
        Assert.Equal("Setup Complete", site.Stage())
        Assert.Equal("/setup/setupstage.aspx", site.Get("/setup/createadminaccount.aspx").Location)
    End Sub
End Class

' 012: the name validators are enabled, so a blank first name creates no account.
Public Class CreateAdminAccountValidationTests
    Implements IClassFixture(Of AdminStageSite)

    Private ReadOnly site As AdminStageSite

    Public Sub New(site As AdminStageSite)
        Me.site = site
    End Sub

    <Fact>
    Public Sub BlankFirstNameIsRejected()
        Dim result = site.PostBack(site.Get("/setup/createadminaccount.aspx"), "NextButton", New Dictionary(Of String, String) From {{"FirstName", ""}})
        Assert.Equal(200, result.Status)
        Assert.Equal(0L, site.Scalar("SELECT COUNT(*) FROM [Users]"))
        Assert.Equal("Create Admin Account", site.Stage())
    End Sub
End Class
