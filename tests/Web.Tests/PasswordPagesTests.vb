Imports Xunit

' The password pages (042 view, 035 documents, 036 generator policy), signed in as TESTDOMAIN\admin.
Public Class PasswordPagesTests
    Implements IClassFixture(Of SiteFixture)

    Private ReadOnly site As SiteFixture

    Public Sub New(site As SiteFixture)
        Me.site = site
        site.Execute("INSERT OR IGNORE INTO [Users] (UserID, FirstName, Surname) VALUES ('TESTDOMAIN\admin', 'Ada', 'Admin')")
        site.Cookies = New Net.CookieContainer()
    End Sub

    Private Function NewList(name As String) As Object
        Dim id = site.Scalar("INSERT INTO [PasswordLists] (PasswordList, GenericField1_Visible, GenericField1_Label) VALUES (?, 1, 'Port'); SELECT last_insert_rowid()", name)
        site.Execute("INSERT INTO [Permissions] (PasswordListID, UserID, Permissions) VALUES (?, 'TESTDOMAIN\admin', 'A')", id)
        Return id
    End Function

    Private Function NewPassword(listID As Object, title As String) As Object
        Return site.Scalar("INSERT INTO [Passwords] (PasswordListID, Title, UserName) VALUES (?, ?, 'root'); SELECT last_insert_rowid()", listID, title)
    End Function

    <Fact>
    Public Sub ViewPasswordsListsAndSearchesTheListsPasswords()
        Dim list = NewList("Servers")
        NewPassword(list, "Web01")
        site.Execute("UPDATE [Passwords] SET LinkID = PasswordID WHERE PasswordID = ?", NewPassword(list, "Db01"))
        NewPassword(NewList("Other"), "Mail01")
        site.Execute("UPDATE [PasswordLists] SET GenericField1FieldType = '7' WHERE PasswordListID = ?", list)
        site.Execute("UPDATE [Passwords] SET GenericField1 = ? WHERE Title = 'Web01'", Encrypt(site, "http://portal/d'arcy"))
        Dim p = site.Get("/passwords/shared/viewpasswords.aspx?PasswordListID=" & list)
        ' The launch link of a URL field keeps the URL's quote inside its script string.
        Assert.Contains("MM_openBrWindow('http://portal/d\u0027arcy');", p.Html)
        Assert.Contains(">Web01<", p.Html)
        Assert.Contains(">Db01<", p.Html)
        Assert.Contains(">Port</a></th>", p.Html)
        Assert.DoesNotContain("Mail01", p.Html)
        p = site.PostBack(p, "RadComboBox1", New Dictionary(Of String, String) From {{"RadComboBox1", "web"}})
        Assert.Contains(">Web01<", p.Html)
        Assert.DoesNotContain(">Db01<", p.Html)
    End Sub

    <Fact>
    Public Sub DeletedPasswordIsNoLongerListed()
        Dim list = NewList("Network")
        Dim id = NewPassword(list, "Alpha")
        NewPassword(list, "Beta")
        Dim p = site.Get("/passwords/shared/viewpasswords.aspx?PasswordListID=" & list)
        p = site.PostBack(p, "RadGrid1$i0$RadMenu1", New Dictionary(Of String, String) From {{"__EVENTARGUMENT", "0:3"}})
        Assert.DoesNotContain(">Alpha<", p.Html)
        Assert.Contains(">Beta<", p.Html)
        Assert.Equal(True, site.Scalar("SELECT Deleted FROM [Passwords] WHERE PasswordID = ?", id))
        Assert.Contains("deleted the password record &#39;Alpha&#39;", p.Html)
    End Sub

    <Fact>
    Public Sub DocumentsOfAPasswordOpenAndDelete()
        Dim list = NewList("Docs")
        Dim id = NewPassword(list, "Router")
        Dim doc = site.Scalar("INSERT INTO [Documents] (PasswordID, DocumentName, DocumentContent, Modified) VALUES (?, 'config.txt', 'enable secret', '2024-05-01 10:00:00'); SELECT last_insert_rowid()", id)
        site.Execute("INSERT INTO [Documents] (PasswordID, DocumentName, DocumentContent, Modified) VALUES (?, 'notes.txt', 'n', '2024-05-02 10:00:00')", id)
        Dim p = site.Get("/passwords/shared/viewpasswords.aspx?PasswordListID=" & list)
        p = site.PostBack(p, "", New Dictionary(Of String, String) From {{"RadGrid1$i0$DocumentButton.x", "1"}, {"RadGrid1$i0$DocumentButton.y", "1"}})
        Assert.Equal("/passwords/documents/passworddocuments.aspx", p.Location)
        p = site.Get(p.Location)
        Assert.Contains("config.txt", p.Html)
        Dim file = site.PostBack(p, "OpenDocumentButton", New Dictionary(Of String, String) From {{"hiddenDocumentProperties", doc & "¿Router"}})
        Assert.Equal("enable secret", file.Html)
        Assert.Contains("attachment; filename=""config.txt""", file.Headers("Content-Disposition"))
        p = site.PostBack(p, "RadGrid1$i0$RadMenu1", New Dictionary(Of String, String) From {{"__EVENTARGUMENT", "1"}})
        Assert.DoesNotContain("config.txt", p.Html)
        Assert.Contains("notes.txt", p.Html)
        Assert.Equal(2L, site.Scalar("SELECT COUNT(*) FROM [Auditing] WHERE PasswordID = ? AND Activity IN ('Document Viewed', 'Document Deleted')", id))
    End Sub

    <Fact>
    Public Sub DeleteOfALinkedDocumentDeletesItFromEachLinkedRecord()
        site.Execute("UPDATE [SystemSettings] SET SyncLinkedPasswordDeleteStatus = 1")
        site.Cookies = New Net.CookieContainer()
        Dim list = NewList("Switches")
        Dim id = NewPassword(list, "Core")
        Dim linked = NewPassword(NewList("Copies"), "Core")
        site.Execute("UPDATE [Passwords] SET LinkID = ? WHERE PasswordID IN (?, ?)", id, id, linked)
        site.Execute("INSERT INTO [Documents] (PasswordID, DocumentName, DocumentContent, Modified) VALUES (?, 'vlan.txt', 'v', '2024-05-01'), (?, 'vlan.txt', 'v', '2024-05-01')", id, linked)
        Dim p = site.PostBack(site.Get("/passwords/shared/viewpasswords.aspx?PasswordListID=" & list), "", New Dictionary(Of String, String) From {{"RadGrid1$i0$DocumentButton.x", "1"}, {"RadGrid1$i0$DocumentButton.y", "1"}})
        p = site.PostBack(site.Get(p.Location), "RadGrid1$i0$RadMenu1", New Dictionary(Of String, String) From {{"__EVENTARGUMENT", "1"}})
        Assert.Equal(200, p.Status)
        Assert.Equal(0L, site.Scalar("SELECT COUNT(*) FROM [Documents] WHERE DocumentName = 'vlan.txt'"))
        site.Execute("UPDATE [SystemSettings] SET SyncLinkedPasswordDeleteStatus = 0")
    End Sub

    <Fact>
    Public Sub RowMenuCopyOrMoveOpensItsDialogForTheRecord()
        Dim list = NewList("Routers")
        NewPassword(list, "Edge")
        Dim target = NewList("Spares")
        Dim p = site.PostBack(site.Get("/passwords/shared/viewpasswords.aspx?PasswordListID=" & list), "RadGrid1$i0$RadMenu1", New Dictionary(Of String, String) From {{"__EVENTARGUMENT", "0:2"}})
        Assert.Contains("top.openMyRadWindow('/passwords/shared/copymove.aspx', 800, 650);", p.Html)
        p = site.Get("/passwords/shared/copymove.aspx")
        Dim node = Text.RegularExpressions.Regex.Match(p.Html, "RadTreeView1&#39;,&#39;([\d:]+)&#39;\)"" class=""rtIn""><span>Spares<").Groups(1).Value
        p = site.PostBack(site.PostBack(p, "RadTreeView1", New Dictionary(Of String, String) From {{"__EVENTARGUMENT", node}}), "SaveButton", New Dictionary(Of String, String) From {{"CopyMoveRadioList", "Copy"}})
        Assert.Equal(1L, site.Scalar("SELECT COUNT(*) FROM [Passwords] WHERE PasswordListID = ? AND Title = 'Edge'", target))
    End Sub

    <Fact>
    Public Sub GeneratorPolicyViewShowsThePolicyReadOnly()
        Dim id = site.Scalar("INSERT INTO [PasswordGenerators] (GeneratorName, MinLength, MaxLength, SpecialChars, PrefixAppend) VALUES ('G', 9, 15, '!#', 'I'); SELECT last_insert_rowid()")
        Dim p = site.Get("/help/passwordgenerator.aspx?PasswordGeneratorID=" & id)
        Assert.Contains("value=""9"" name=""MinLength"" disabled=""disabled""", p.Html)
        Assert.Contains("value=""!#""", p.Html)
        Assert.Contains("value=""I"" checked=""checked""", p.Html)
    End Sub
End Class
