''' <summary>Signs the host's user (TESTDOMAIN\admin) in afresh as a Security Administrator holding the given roles (none: a plain user).</summary>
Public Module AdminSignIn
    Public Sub SignInWithRoles(site As TestSite, ParamArray roles As String())
        site.Execute("INSERT OR IGNORE INTO [Users] (UserID, FirstName, Surname) VALUES ('TESTDOMAIN\admin', 'Ada', 'Admin')")
        site.Execute("DELETE FROM [SecurityAdministrators]")
        If roles.Length > 0 Then
            site.Execute("INSERT INTO [SecurityAdministrators] (UserSGType, UserSGID, " & String.Join(", ", roles) & ") VALUES ('User', 'TESTDOMAIN\admin'" & String.Concat(roles.Select(Function(r) ", 1")) & ")")
        End If
        site.Cookies = New Net.CookieContainer()
    End Sub
End Module
