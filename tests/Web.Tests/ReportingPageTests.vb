Imports Xunit

' Part 017: the administrators' reports, run as CSV downloads.
Public Class ReportingPageTests
    Implements IClassFixture(Of SiteFixture)

    Private ReadOnly site As SiteFixture

    Public Sub New(site As SiteFixture)
        Me.site = site
    End Sub

    Private Function Run(report As String) As Page
        Dim p = site.Get("/admin/reporting/default.aspx")
        Return site.PostBack(p, "RunReportButton", New Dictionary(Of String, String) From {{"RadioButtonList1", report}})
    End Function

    <Fact>
    Public Sub RunReportDownloadsTheCsvAndAuditsIt()
        SignInWithRoles(site, "Role_Reporting", "Role_UserAccounts")
        site.Execute("INSERT INTO [Users] (UserID, FirstName, Surname, EmailAddress) VALUES ('TESTDOMAIN\jsmith', 'John', 'Smith', 'js@example.com')")
        Dim csv = Run("User Accounts")
        Assert.StartsWith("text/csv", csv.Headers("Content-Type"))
        Assert.Contains("attachment", csv.Headers("Content-Disposition"))
        Assert.StartsWith("UserID,FirstName,Surname,EmailAddress,LastLoginDate,Enabled", csv.Html)
        Assert.Contains("TESTDOMAIN\jsmith,John,Smith,js@example.com,,True", csv.Html)
        Assert.Equal(1L, site.Scalar("SELECT COUNT(*) FROM [Auditing] WHERE Activity = 'Reporting' AND Description LIKE '%exported all User Accounts Report%'"))
    End Sub

    <Fact>
    Public Sub ReportOfARoleNotHeldIsNotRun()
        SignInWithRoles(site, "Role_Reporting")
        site.Execute("DELETE FROM [Auditing]")
        Dim p = site.Get("/admin/reporting/default.aspx")
        Assert.Contains("id=""RoleRequired""", p.Html)
        Dim result = Run("Audit Records - General")
        Assert.StartsWith("text/html", result.Headers("Content-Type"))
        Assert.Equal(0L, site.Scalar("SELECT COUNT(*) FROM [Auditing] WHERE Activity = 'Reporting'"))
    End Sub
End Class
