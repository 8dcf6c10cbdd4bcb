Imports Xunit

' Parts 014 (passwords home) and 011 (copy or move a password). The user TESTDOMAIN\admin has Administrator rights on the lists
' IT\Web and Servers (through a security group on Servers), none on HR; the passwords are rows of those lists.
Public Class PasswordsHomeTests
    Implements IClassFixture(Of SiteFixture)

    Private ReadOnly site As SiteFixture
    Private Const Home As String = "/passwords/shared/default.aspx"

    Public Sub New(site As SiteFixture)
        Me.site = site
        site.Execute("INSERT OR IGNORE INTO [Users] (UserID, FirstName, Surname) VALUES ('TESTDOMAIN\admin', 'Ada', 'Min')")
        If site.Scalar("SELECT COUNT(*) FROM [PasswordLists]") = 0 Then
            site.Execute("INSERT INTO [PasswordLists] (PasswordListID, PasswordList, IsFolder, ParentID, TreePath) VALUES (1, 'IT', 1, 0, '\'), (2, 'Web', 0, 1, '\IT'), (3, 'Servers', 0, 0, '\'), (4, 'HR', 0, 0, '\');" &
                "INSERT INTO [SecurityGroups] (SecurityGroupID, SecurityGroupName) VALUES (1, 'IT Staff'); INSERT INTO [SecurityGroupsMembership] VALUES (1, 'TESTDOMAIN\admin');" &
                "INSERT INTO [Permissions] (PasswordListID, UserID, SecurityGroupID, Permissions) VALUES (2, 'TESTDOMAIN\admin', NULL, 'A'), (3, NULL, 1, 'A');" &
                "INSERT INTO [Passwords] (PasswordID, PasswordListID, Title, UserName) VALUES (1, 2, 'Web admin', 'www'), (2, 3, 'Router', 'root'), (3, 4, 'Payroll root', 'pay');")
        End If
        site.Cookies = New Net.CookieContainer()
    End Sub

    Private Function Search(text As String) As Page
        Return site.PostBack(site.Get(Home), "", New Dictionary(Of String, String) From {{"RadComboBox1", text}, {"SearchButton.x", "1"}, {"SearchButton.y", "1"}})
    End Function

    Private Function Grid(p As Page, id As String) As String
        Dim html = p.Html.Substring(p.Html.IndexOf("id=""" & id & """"))
        Return html.Substring(0, html.IndexOf("</table>"))
    End Function

    ' Clicks the item of a row's menu in the search grid: item 2 is "Copy or Move to Different Password List", 7 "Toggle Favorite Status".
    Private Function ClickMenu(p As Page, row As Integer, item As Integer) As Page
        Return site.PostBack(p, "SearchPasswordsGrid$i" & row & "$SearchPasswordsRadMenu", New Dictionary(Of String, String) From {{"__EVENTARGUMENT", "0:" & item}})
    End Function

    <Fact>
    Public Sub SearchListsThePasswordsOfTheUsersListsAndTogglesFavourites()
        Dim p = Search("ro")
        Assert.Contains("Passwords Home", p.Html)
        Dim found = Grid(p, "SearchPasswordsGrid")
        Assert.Contains("Router", found)
        Assert.Contains("\Servers", found)
        Assert.DoesNotContain("Payroll", found)
        Assert.Contains("You have no Passwords tagged as favorites.", Grid(p, "FavoritePasswordsGrid"))
        p = ClickMenu(p, 0, 7)
        Assert.Contains("Router", Grid(p, "FavoritePasswordsGrid"))
        Assert.Equal(2L, site.Scalar("SELECT PasswordID FROM [FavoritePasswords] WHERE UserID = 'TESTDOMAIN\admin'"))
    End Sub

    <Fact>
    Public Sub SearchWithNoMatchShowsNone()
        Dim found = Grid(Search("no such password"), "SearchPasswordsGrid")
        Assert.Contains("No records found or you must enter some search criteria.", found)
        Assert.DoesNotContain("Router", found)
    End Sub

    <Fact>
    Public Sub HostSearchListsTheMatchingHosts()
        site.Execute("INSERT INTO [Hosts] (HostName, OperatingSystem) VALUES ('web01', 'Linux'), ('db01', 'Windows')")
        Dim p = site.PostBack(site.Get(Home), "", New Dictionary(Of String, String) From {{"SearchHostsTextbox", "linux"}, {"SearchButton2.x", "1"}, {"SearchButton2.y", "1"}})
        Dim found = Grid(p, "SearchHostsGrid")
        Assert.Contains("web01", found)
        Assert.DoesNotContain("db01", found)
    End Sub

    <Fact>
    Public Sub GetValueHandsBackTheValueOfARecordTheUserMaySeeAudited()
        site.Execute("UPDATE [Passwords] SET Password = ? WHERE PasswordID IN (2, 3)", Encrypt(site, "R0uter!"))
        Dim GetValue = Function(id As String) site.PostBack(site.Get(Home), "GetValueButton", New Dictionary(Of String, String) From {{"PasswordID", id}, {"ObjectID", "Password"}}).Fields("TheValue")
        Assert.Equal("R0uter!", GetValue("2"))
        Assert.Equal(1L, site.Scalar("SELECT COUNT(*) FROM [Auditing] WHERE Activity = 'Password Viewed' AND PasswordID = 2"))
        Assert.Equal("", GetValue("3"))
    End Sub

    ' The row menu's "Copy or Move" keeps the password in Session for the dialog; the dialog's tree offers the user's lists.
    Private Function OpenCopyMove(title As String) As Page
        ClickMenu(Search(title), 0, 2)
        Return site.Get("/passwords/shared/copymove.aspx?NavFrom=PasswordsHome")
    End Function

    <Fact>
    Public Sub MoveTakesThePasswordOutOfItsListAndAudits()
        Dim p = OpenCopyMove("Web admin")
        Assert.DoesNotContain("<span>HR</span>", p.Html)
        Assert.Contains("<span>Servers</span>", p.Html)
        p = site.PostBack(p, "RadTreeView1", New Dictionary(Of String, String) From {{"__EVENTARGUMENT", "1"}})
        p = site.PostBack(p, "SaveButton", New Dictionary(Of String, String) From {{"CopyMoveRadioList", "Move"}})
        Assert.Contains("refreshHomePageGrids('Password successfully copied or moved.'); GetRadWindow().close(""Confirmed"");", p.Html)
        Assert.Equal(0L, site.Scalar("SELECT COUNT(*) FROM [Passwords] WHERE PasswordListID = 2"))
        Assert.Equal(3L, site.Scalar("SELECT PasswordListID FROM [Passwords] WHERE PasswordID = 1"))
        Assert.Equal(1L, site.Scalar("SELECT COUNT(*) FROM [Auditing] WHERE Activity = 'Password Moved' AND PasswordID = 1 AND PasswordListID = 3"))
    End Sub

    <Fact>
    Public Sub FolderStaysRefusedAsTargetAfterAPostback()
        Dim p = site.PostBack(OpenCopyMove("Router"), "RadTreeView1", New Dictionary(Of String, String) From {{"__EVENTARGUMENT", "1"}})
        Assert.Contains("<span>IT</span>", p.Html)
        Assert.Contains("__doPostBack(&#39;RadTreeView1&#39;,&#39;0:0&#39;)", p.Html)
        Assert.DoesNotContain("__doPostBack(&#39;RadTreeView1&#39;,&#39;0&#39;)", p.Html)
    End Sub

    <Fact>
    Public Sub CopyOfAPasswordEnabledForResetsIsRefused()
        site.Execute("INSERT INTO [Passwords] (PasswordListID, Title, PasswordResetEnabled) VALUES (3, 'Reset account', 1)")
        Dim p = OpenCopyMove("Reset account")
        Assert.Contains("You cannot copy a Password record which is enabled for Password Resets.", p.Html)
        p = site.PostBack(p, "RadTreeView1", New Dictionary(Of String, String) From {{"__EVENTARGUMENT", "0:0"}})
        site.PostBack(p, "SaveButton", New Dictionary(Of String, String) From {{"CopyMoveRadioList", "Copy"}})
        Assert.Equal(1L, site.Scalar("SELECT COUNT(*) FROM [Passwords] WHERE Title = 'Reset account'"))
    End Sub

End Class
