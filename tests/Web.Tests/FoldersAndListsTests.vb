Imports Xunit

' Signs in TESTDOMAIN\admin (its [Users] row, then a new session) and makes tree nodes.
Public MustInherit Class SignedInTests
    Implements IClassFixture(Of SiteFixture)

    Protected ReadOnly site As SiteFixture

    Public Sub New(site As SiteFixture)
        Me.site = site
        site.Execute("INSERT OR IGNORE INTO [Users] (UserID, FirstName, Surname, EmailAddress) VALUES ('TESTDOMAIN\admin', 'Ada', 'Min', 'admin@localhost')")
        site.Cookies = New Net.CookieContainer()
    End Sub

    Protected Function AddNode(name As String, Optional isFolder As Boolean = False, Optional propagate As Boolean = False, Optional parentID As Object = 0) As Long
        Return site.Scalar("INSERT INTO [PasswordLists] (PasswordList, IsFolder, PropagatePermissions, ParentID) VALUES (?, ?, ?, ?); SELECT last_insert_rowid()", name, isFolder, propagate, parentID)
    End Function
End Class

' Part 004: add a folder under the selected tree node.
Public Class AddFolderPageTests
    Inherits SignedInTests

    Public Sub New(site As SiteFixture)
        MyBase.New(site)
    End Sub

    <Fact>
    Public Sub SaveAddsTheFolderUnderTheNodeAndAudits()
        Dim parentID = AddNode("IT", True)
        Dim p = site.Get("/passwords/shared/addfolder.aspx?NodeID=" & parentID)
        Assert.DoesNotContain("will inherit permissions", p.Html)
        Dim saved = site.PostBack(p, "SaveButton", New Dictionary(Of String, String) From {{"Folder", "Web"}, {"Description", "Web servers"}, {"PreventDragDrop", "False"}})
        Assert.Contains("/default.aspx?viewfolder=true", saved.Html)
        Dim row = site.Query("SELECT * FROM [PasswordLists] WHERE PasswordList = 'Web'").Rows(0)
        Assert.Equal({True, parentID, "\IT", "Web servers", False}, {row("IsFolder"), row("ParentID"), row("TreePath"), row("Description"), row("PreventDragDrop")})
        Assert.Equal(1L, site.Scalar("SELECT COUNT(*) FROM [Auditing] WHERE Activity = 'Folder Added' AND PasswordListID = ?", row("PasswordListID")))
    End Sub

    <Fact>
    Public Sub SaveAndAddAnotherKeepsThePage()
        Dim p = site.PostBack(site.Get("/passwords/shared/addfolder.aspx?NodeID=0"), "SaveAddButton", New Dictionary(Of String, String) From {{"Folder", "HR"}})
        Assert.Contains("Folder &#39;HR&#39; added.", p.Html)
        Assert.Equal("", p.Fields("Folder"))
        Assert.Equal("\", site.Scalar("SELECT TreePath FROM [PasswordLists] WHERE PasswordList = 'HR' AND ParentID = 0"))
    End Sub

    <Fact>
    Public Sub BlankNameIsRefused()
        site.PostBack(site.Get("/passwords/shared/addfolder.aspx?NodeID=0"), "SaveButton", New Dictionary(Of String, String) From {{"Folder", ""}, {"Description", "nameless"}})
        Assert.Equal(0L, site.Scalar("SELECT COUNT(*) FROM [PasswordLists] WHERE Description = 'nameless'"))
    End Sub

    <Fact>
    Public Sub UnderAPropagatingFolderTheFolderInherits()
        Dim parentID = AddNode("Shared", True, True)
        Dim p = site.Get("/passwords/shared/addfolder.aspx?NodeID=" & parentID)
        Assert.Contains("This folder will inherit permissions from its upper-level folder.", p.Html)
        Assert.DoesNotContain("id=""ManualFolderPermissionsDiv""", p.Html)
        site.PostBack(p, "SaveButton", New Dictionary(Of String, String) From {{"Folder", "Nested"}})
        Assert.Equal(True, site.Scalar("SELECT PropagatePermissions FROM [PasswordLists] WHERE PasswordList = 'Nested'"))
    End Sub
End Class

' Part 046: an access request link opens the permissions screen for the request.
Public Class AccessRequestPrepPageTests
    Inherits SignedInTests

    Public Sub New(site As SiteFixture)
        MyBase.New(site)
    End Sub

    <Fact>
    Public Sub ExistingRequestGoesToAddPermissions()
        Dim id = site.Scalar("INSERT INTO [AccessRequests] (PasswordListID, PasswordList, Permissions, UserID, UserName, Reason) VALUES (5, 'Servers', 'M', 'TESTDOMAIN\jsmith', 'John Smith', 'on call'); SELECT last_insert_rowid()")
        Dim p = site.Get("/passwords/shared/accessrequestprep.aspx?AccessRequestID=" & id & "&NavFromEmail=True")
        Assert.Equal(302, p.Status)
        Assert.Equal("/passwords/shared/addpermissions.aspx?AccessRequest=True&AccessRequestID=" & id & "&NavFromEmail=True&NavFrom=PasswordLists", p.Location)
    End Sub

    <Fact>
    Public Sub UnknownRequestGoesToCompleted()
        Dim p = site.Get("/passwords/shared/accessrequestprep.aspx?AccessRequestID=999")
        Assert.Equal("/passwords/shared/accessrequestcompleted.aspx", p.Location)
    End Sub
End Class

' Part 038: request access to a password list, with a reason, and its administrators are e-mailed.
Public Class RequestAccessPageTests
    Inherits SignedInTests

    Public Sub New(site As SiteFixture)
        MyBase.New(site)
    End Sub

    <Fact>
    Public Sub RequestWithAReasonIsRecordedAndMailedToTheListAdministrators()
        Using sink As New SmtpSink()
            site.Execute("UPDATE [SystemSettings] SET MailServer = '127.0.0.1', MailServerPort = ?", sink.Port)
            site.Execute("INSERT INTO [Users] (UserID, FirstName, EmailAddress) VALUES ('TESTDOMAIN\owner', 'Owner', 'owner@localhost')")
            Dim listID = AddNode("Firewalls")
            site.Execute("INSERT INTO [Permissions] (PasswordListID, UserID, Permissions) VALUES (?, 'TESTDOMAIN\owner', 'A')", listID)

            Dim p = site.Get("/passwords/shared/requestaccess.aspx")
            Assert.Contains(">Firewalls</a>", p.Html)
            Dim menu = Text.RegularExpressions.Regex.Match(p.Html, "__doPostBack\(&#39;([^&]+)&#39;,&#39;1&#39;\)").Groups(1).Value
            Dim chosen = site.PostBack(p, menu, New Dictionary(Of String, String) From {{"__EVENTARGUMENT", "1"}})
            Assert.Contains("openRequestScreen();", chosen.Html)

            Dim form = site.Get("/passwords/shared/accessrequest.aspx")
            Assert.Contains("Request &#39;Modify&#39; access to the Password List &#39;Firewalls&#39;", form.Html)
            Dim sent = site.PostBack(form, "SubmitButton", New Dictionary(Of String, String) From {{"Reason", "Firewall change window"}})
            Assert.Contains("Your request has been sent", sent.Html)

            Dim row = site.Query("SELECT * FROM [AccessRequests] WHERE PasswordListID = ?", listID).Rows(0)
            Assert.Equal({"M", "TESTDOMAIN\admin", "Ada Min", "Firewall change window", "Firewalls"}, {row("Permissions"), row("UserID"), row("UserName"), row("Reason"), row("PasswordList")})
            Dim mail = Assert.Single(sink.Messages)
            Assert.Contains("owner@localhost", mail)
            Assert.Contains("accessrequestprep.aspx?AccessRequestID=" & row("AccessRequestID"), mail)
        End Using
    End Sub
End Class
