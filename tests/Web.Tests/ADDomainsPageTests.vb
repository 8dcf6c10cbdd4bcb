Imports Xunit

' Part 019: the AD domains list and its row menu.
Public Class ADDomainsPageTests
    Implements IClassFixture(Of SiteFixture)

    Private ReadOnly site As SiteFixture

    Public Sub New(site As SiteFixture)
        Me.site = site
    End Sub

    Private Function RowMenu(p As Page, row As Integer, item As Integer) As Page
        Return site.PostBack(p, "RadGrid1$i" & row & "$RadMenu1", New Dictionary(Of String, String) From {{"__EVENTARGUMENT", item.ToString()}})
    End Function

    <Fact>
    Public Sub RowMenuTogglesTheDefaultAndDeletesOnlyUnusedDomains()
        SignInWithRoles(site, "Role_ADDomains")
        site.Execute("DELETE FROM [ADDomains]; INSERT INTO [ADDomains] (ADDomainNetBIOS, DefaultDomain) VALUES ('ALPHA', 1), ('BETA', 0), ('GAMMA', 0)")
        Dim betaID = site.Scalar("SELECT ADDomainID FROM [ADDomains] WHERE ADDomainNetBIOS = 'BETA'")
        Dim listID = site.Scalar("INSERT INTO [PasswordLists] (PasswordList) VALUES ('AD'); SELECT last_insert_rowid()")
        site.Execute("INSERT INTO [Passwords] (PasswordListID, Title, ADDomainID) VALUES (?, 'svc', ?)", listID, betaID)

        Dim p = site.Get("/admin/addomains/default.aspx")
        Assert.Contains("GAMMA", p.Html)
        p = RowMenu(p, 1, 0)
        Assert.Equal("BETA", site.Scalar("SELECT ADDomainNetBIOS FROM [ADDomains] WHERE DefaultDomain = 1"))

        p = RowMenu(p, 1, 1)
        Assert.Contains("cannot be deleted", p.Html)
        p = RowMenu(p, 2, 1)
        Assert.Contains("Active Directory Domain Successfully Deleted", p.Html)
        Assert.Equal(2L, site.Scalar("SELECT COUNT(*) FROM [ADDomains]"))
        Assert.DoesNotContain("GAMMA", p.Html)
    End Sub
End Class
