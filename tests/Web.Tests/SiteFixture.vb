''' <summary>One fresh site (own copy, own database) for all tests of a class, signed in as the host's default user.</summary>
Public Class SiteFixture
    Inherits TestSite

    Public Sub New()
        MyBase.New()
        ' The first request starts the application, which creates the database from its schema.
        [Get]("/help/tips/tip2.aspx")
        Cookies = New Net.CookieContainer()
    End Sub
End Class
