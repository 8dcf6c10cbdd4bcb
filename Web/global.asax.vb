Imports System.Text.RegularExpressions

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
        ''' enabled user is loaded into Session (the user's details also from the directory of the user's domain, when it is
        ''' one of [ADDomains]) and, with the authentication option "19", authenticated; option "13" continues at the manual
        ''' AD and Duo Push login page. A web server that is not registered, a failing directory query and a policy the user
        ''' has not accepted each hand the user to their page.
        ''' </summary>
        Protected Sub Session_Start(sender As Object, e As EventArgs)
            Passwordstate.SystemSetting.QuerySystemSettings()
            Session("UserID") = Request.ServerVariables("LOGON_USER")
            Session("Authenticated") = ""
            Session("LoginFailureCount") = 0
            Session("GUID1ValueFound") = ConfigurationManager.AppSettings("GUID1") <> ""
            If Not Passwordstate.WebServer.IsWebServerRegistered() Then
                HandTo("/error/webservernotregistered.aspx?HostName=" & Server.UrlEncode(Server.MachineName))
                Exit Sub
            End If
            Dim UserRecord As DataTable = Passwordstate.Database.Query("SELECT Enabled FROM [Users] WHERE UserID = ?", Session("UserID"))
            If UserRecord.Rows.Count = 1 AndAlso UserRecord.Rows(0)("Enabled") = True Then
                Passwordstate.Authenticate.QueryADAuthenticationDetails(Session("UserID"), False, True)
                Dim UserBits As String() = Session("UserID").ToString().Split("\"c)
                Dim Domain As DataTable = Passwordstate.Database.Query("SELECT ADDomainLDAP FROM [ADDomains] WHERE ADDomainNetBIOS = ?", UserBits(0))
                If UserBits.Length = 2 AndAlso Domain.Rows.Count > 0 AndAlso Not Passwordstate.ActiveDirectory.QueryADUserDetails(Domain.Rows(0)("ADDomainLDAP"), UserBits(1)) Then
                    Dim LDAP As String = Domain.Rows(0)("ADDomainLDAP")
                    Dim FQDN As String = String.Join(".", Regex.Matches(LDAP, "DC=([^,]+)", RegexOptions.IgnoreCase).Cast(Of Match)().Select(Function(m) m.Groups(1).Value))
                    HandTo("/error/aderror.aspx?NetBIOSName=" & Server.UrlEncode(UserBits(0)) & "&FQDN=" & Server.UrlEncode(FQDN) & "&LDAPQueryString=" & Server.UrlEncode(LDAP))
                    Exit Sub
                End If
                If Session("AuthenticateUsingOption") = "19" Then
                    Session("Authenticated") = "True"
                    Application("ActiveUsers").Add(Session("UserID"))
                    If Session("PolicyAlertOption") <> "" AndAlso Session("UAPAccepted") = False Then HandTo("/uapnotconfirmed.aspx")
                ElseIf Session("AuthenticateUsingOption") = "13" Then
                    HandTo("/logins/duoad.aspx")
                End If
            End If
        End Sub

        ''' <summary>Sends the browser to the page and ends the request there.</summary>
        Private Sub HandTo(Url As String)
            Response.Redirect(Url, False)
            CompleteRequest()
        End Sub

        ''' <summary>The user of an ended session is no longer active.</summary>
        Protected Sub Session_End(sender As Object, e As EventArgs)
            Application("ActiveUsers").Remove(Session("UserID"))
        End Sub

    End Class

End Namespace
