Namespace ASP

    ''' <summary>The application class (what global.asax compiles to): made the site's application class by bin/App_global.asax.compiled.</summary>
    Public Class global_asax
        Inherits System.Web.HttpApplication

        Protected Sub Application_Start(sender As Object, e As EventArgs)
            Passwordstate.Database.ApplySchema(Server.MapPath("~/App_Data/Schema.sql"))
            Application("ActiveUsers") = New List(Of String)
        End Sub

        ''' <summary>
        ''' Loads the system settings, then signs in the Windows user that the web server reports (LOGON_USER): a known,
        ''' enabled user is loaded into Session and, with the authentication option "19", authenticated; option "13"
        ''' continues at the manual AD and Duo Push login page.
        ''' </summary>
        Protected Sub Session_Start(sender As Object, e As EventArgs)
            Passwordstate.SystemSetting.QuerySystemSettings()
            Session("UserID") = Request.ServerVariables("LOGON_USER")
            Session("Authenticated") = ""
            Session("LoginFailureCount") = 0
            Dim UserRecord As DataTable = Passwordstate.Database.Query("SELECT Enabled FROM [Users] WHERE UserID = ?", Session("UserID"))
            If UserRecord.Rows.Count = 1 AndAlso UserRecord.Rows(0)("Enabled") = True Then
                Passwordstate.Authenticate.QueryADAuthenticationDetails(Session("UserID"), False, True)
                If Session("AuthenticateUsingOption") = "19" Then
                    Session("Authenticated") = "True"
                    Application("ActiveUsers").Add(Session("UserID"))
                ElseIf Session("AuthenticateUsingOption") = "13" Then
                    Response.Redirect("/logins/duoad.aspx", False)
                End If
            End If
        End Sub

        ''' <summary>The user of an ended session is no longer active.</summary>
        Protected Sub Session_End(sender As Object, e As EventArgs)
            Application("ActiveUsers").Remove(Session("UserID"))
        End Sub

    End Class

End Namespace
