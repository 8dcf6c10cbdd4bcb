Imports Xunit

' Issue 8: the password pages (042 view, 035 documents, 036 generator policy), signed in as TESTDOMAIN\admin.
Public Class PasswordPagesTests
    Implements IClassFixture(Of SiteFixture)

    Private ReadOnly site As SiteFixture

    Public Sub New(site As SiteFixture)
        Me.site = site
        site.Execute("INSERT OR IGNORE INTO [Users] (UserID, FirstName, Surname) VALUES ('TESTDOMAIN\admin', 'Ada', 'Admin')")
        site.Cookies = New Net.CookieContainer()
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
