''' <summary>
''' One fresh site (own copy, own database) for all tests of a class, signed in as the host's default user. The site
''' starts behind setup: its stage is "Setup Complete" and its split secrets are made here.
''' </summary>
Public Class SiteFixture
    Inherits TestSite

    Public Sub New()
        MyBase.New("TESTDOMAIN\admin", New Dictionary(Of String, String) From {
            {"SetupStage", "Setup Complete"}, {"Secret1", NewSecret()}, {"Secret2", NewSecret()}})
        ' The first request starts the application, which creates the database from its schema.
        [Get]("/help/tips/tip2.aspx")
        Cookies = New Net.CookieContainer()
    End Sub

    Private Shared Function NewSecret() As String
        Dim Bytes(31) As Byte
        Security.Cryptography.RandomNumberGenerator.Create().GetBytes(Bytes)
        Return Convert.ToBase64String(Bytes)
    End Function
End Class
