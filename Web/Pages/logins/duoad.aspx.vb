Imports System
Imports System.Collections.Generic
Imports System.Configuration
Imports System.Data.OleDb
Imports System.Drawing
Imports System.Web
Imports System.Web.UI
Imports Telerik.Web.UI
Imports Passwordstate

''' <summary>
''' Page class for sign-in with a first factor followed by a Duo push. State that must survive
''' between requests is kept in Session keys: UserID, DuoFirstFactorUserID, DuoTxid, the three Duo
''' settings and the failure counters.
''' </summary>
Public Class logins_duoad
    Inherits System.Web.UI.Page

    Protected WithEvents litHead As Global.System.Web.UI.WebControls.Literal
    Protected WithEvents RadCodeBlock1 As Global.Telerik.Web.UI.RadCodeBlock
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents RadScriptManager1 As Global.Telerik.Web.UI.RadScriptManager
    Protected WithEvents Timer1 As Global.System.Web.UI.Timer
    Protected WithEvents Timer2 As Global.System.Web.UI.Timer
    Protected WithEvents RadAjaxManager1 As Global.Telerik.Web.UI.RadAjaxManager
    Protected WithEvents DialogTitleLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents Logo As Global.System.Web.UI.HtmlControls.HtmlImage
    Protected WithEvents LoginLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents UserID As Global.Telerik.Web.UI.RadSearchBox
    Protected WithEvents ShowDomains As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents UserID2 As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents HideDomains As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents Password As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents Username As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents DeviceName As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents SendPushButton As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents StatusLabel As Global.System.Web.UI.WebControls.Label
    Protected WithEvents txid As Global.System.Web.UI.WebControls.TextBox
    Protected WithEvents SendPushButton2 As Global.System.Web.UI.WebControls.LinkButton
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    ''' <summary>
    ''' Shared, so the value belongs to the class and is the same for every request and session the
    ''' application serves. It counts Timer1 ticks toward the six-tick status reset, and every path
    ''' that starts Timer1 afresh sets it back to 0.
    ''' </summary>
    Public Shared Counter As Integer = 0

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Me.Page.IsPostBack = False Then

            ' The string converts to the integer 1440 minutes, so the session lasts 24 hours of
            ' inactivity.
            Session.Timeout = ("1440")

            litHead.Text = Environment.NewLine & Common.ReturnCSSStyling()

            SystemSetting.CheckMaintenanceModeStatus(False)

            ' A missing Session value compares equal to "" in Visual Basic, so a session that
            ' never went through the site root is sent back there. Redirect with one argument ends
            ' the response, so nothing below runs.
            If Session("BuildNo") = "" Then
                Response.Redirect("/")
            End If

            Page.Title = HttpUtility.HtmlEncode(Session("PageTitle"))
            DialogTitleLabel.Text = HttpUtility.HtmlEncode(Session("DialogTitle"))

            If Session("DialogLogoFileName").ToString <> "" Then
                Logo.Attributes("src") = "/images/logos/" + Session("DialogLogoFileName").ToString
            End If

            ' Runs before the brute-force check and the page setup, so a request meant for another
            ' login method is redirected before any Duo or domain work is done here.
            CheckCorrectAuthenticationPage()

            ' Lockout is triggered only when the failure count equals the configured attempt limit
            ' exactly. The same equality test is repeated after every failure path further down.
            If Session("LoginFailureCount") = Session("BruteForceAttempts") Then
                HttpContext.Current.Response.Redirect("/error/bruteforcelockout.aspx", True)
            End If


            LoginLabel.Text = "Please enter your Domain Credentials and Duo Username below and press the 'Send Push' button to start the authentication process."

            'Query Duo Settings
            QueryDuoSettings()


            ' Two alternative input layouts exist. One is a domain picker plus user name (UserID);
            ' the other is a single free-text box (UserID2). Later methods branch on the same
            ' session flag to decide which control to read.
            If Session("ShowDomainsLoginScreens") = True Then
                ShowDomains.Visible = True
                HideDomains.Visible = False
                QueryADDomains()
                UserID.Focus()
            Else
                ShowDomains.Visible = False
                HideDomains.Visible = True
                UserID2.Focus()
            End If


            ' Pre-fills the stored UserID. For "corp\jsmith", Split gives {"corp","jsmith"}. The
            ' first domain item whose text contains "corp" (a case-sensitive substring test) is
            ' selected, and UserID gets "jsmith". With no backslash, the whole value serves as
            ' both the search text and the user name.
            If Session("AutoPopManualUserID") = True Then
                If Session("ShowDomainsLoginScreens") = True Then
                    Dim UserIDParts() As String
                    Dim DomainSelected As Boolean
                    Dim i As Integer
                    Dim UserBits As String = Session("UserID")

                    DomainSelected = False

                    UserIDParts = UserBits.ToString.Split(CChar("\"))

                    For i = 0 To UserID.SearchContext.Items.Count - 1
                        ' DomainSelected stops the loop from selecting a second matching item once
                        ' one has been found.
                        If UserID.SearchContext.Items(i).Text.Contains(UserIDParts(0)) And DomainSelected = False Then
                            UserID.SearchContext.Items(i).Selected = True
                            DomainSelected = True
                        End If
                    Next

                    UserID.Text = UserIDParts(UserIDParts.Length - 1)
                Else
                    UserID2.Text = Session("UserID")
                End If

                Password.Focus()

            Else

                If Session("ShowDomainsLoginScreens") = True Then
                    UserID.Focus()
                Else
                    UserID2.Focus()
                End If

            End If


            'Query DuoUserName 
            Authenticate.QueryDuoUserName(Session("UserID"))

            ' Filled from the session value read straight after QueryDuoUserName ran for the
            ' current UserID. SendDuoPush uses this box only when the Duo user name is not
            ' read-only.
            Username.Text = Session("DuoUserName")


            ' The box is locked only when the read-only flag is the string "True" and anonymous AD
            ' is off. In every other combination the user can edit the Duo user name.
            If Session("DuoUsernameReadOnly") = "True" Then
                If Session("ADAnonymousEnabled") = False Then
                    Username.Enabled = False
                End If
            End If

        Else
            ' On postback the posted password is written back as the value attribute, so the field
            ' still holds it when the page is rendered again. AuthenticateAD and
            ' AuthenticateLocalLoginAccount read Password.Text on later requests.
            Password.Attributes.Add("value", Password.Text)
        End If

    End Sub



    Sub QueryADDomains()

        Dim DefaultName As String = ""
        Dim RowCounter As Integer = 0
        Dim dtADDomains As New DataTable
        Dim DefaultDomain As String = ""

        'Query Database for AD Domains and LDAP string
        dtADDomains = ActiveDirectory.QueryADDomainsSortedDefaultDomain()

        ' An empty table adds no domain items, but the local-account item below is still added, so
        ' the picker always has at least one choice.
        If dtADDomains.Rows.Count <> 0 Then

            For Each row As DataRow In dtADDomains.Rows

                'Add page specific records 
                Dim SearchContextItem2 As SearchContextItem = New SearchContextItem(row("ADDomainNetBIOS").ToString + "\", row("ADDomainNetBIOS").ToString)
                UserID.SearchContext.Items.Add(SearchContextItem2)

            Next

        End If

        ' "Local Login Account\" is added last. The other methods recognise the local choice by
        ' the lowercase substring "local login account" in the selected text, not by its empty
        ' value.
        dtADDomains.Dispose()

        ' add other blank record	  		
        Dim SearchContextItem As SearchContextItem = New SearchContextItem("Local Login Account\", "")
        UserID.SearchContext.Items.Add(SearchContextItem)

    End Sub


    ''' <summary>
    ''' Copies the Duo integration key, secret key and API host into Session for SendDuoPush and
    ''' AuthenticateDuoPush. With several rows the last row wins. With none, whatever the session
    ''' already held is left as it is.
    ''' </summary>
    Sub QueryDuoSettings()

        Dim dtTable As New DataTable

        dtTable = SystemSetting.QueryDuoSettings()

        For Each row As DataRow In dtTable.Rows
            Session("DuoIntegrationKey") = row("DuoIntegrationKey")
            Session("DuoSecretKey") = row("DuoSecretKey")
            Session("DuoAPIHostName") = row("DuoAPIHostName")
        Next

        dtTable.Dispose()

    End Sub


    ''' <summary>
    ''' Sends the request to the login page for the configured option and keeps the query string.
    ''' Option "13" has no body, and any value not listed also falls through, so in those cases this
    ''' page carries on loading.
    ''' </summary>
    Sub CheckCorrectAuthenticationPage()

        Dim AuthUsingOpt As String = Session("AuthenticateUsingOption")
        Select Case AuthUsingOpt
            Case "1" ' Active Directory - Acive Directory
                HttpContext.Current.Response.Redirect("/logins/loginad.aspx?" & HttpContext.Current.Request.QueryString.ToString, True)
            Case "2" ' Active Directory - Google
                HttpContext.Current.Response.Redirect("/logins/googlead.aspx?" & HttpContext.Current.Request.QueryString.ToString, True)
            Case "3" ' Active Directory - Secure ID
                HttpContext.Current.Response.Redirect("/logins/securidad.aspx?" & HttpContext.Current.Request.QueryString.ToString, True)
            Case "4" ' Active Directory - Scramble Pad
                HttpContext.Current.Response.Redirect("/logins/scramblead.aspx?" & HttpContext.Current.Request.QueryString.ToString, True)
            Case "5" ' Local Login - Google
                HttpContext.Current.Response.Redirect("/logins/google.aspx?" & HttpContext.Current.Request.QueryString.ToString, True)
            Case "6" ' Local Login - Secure ID
                HttpContext.Current.Response.Redirect("/logins/securid.aspx?" & HttpContext.Current.Request.QueryString.ToString, True)
            Case "7" ' Local Login - Scramble Pad
                HttpContext.Current.Response.Redirect("/logins/scramble.aspx?" & HttpContext.Current.Request.QueryString.ToString, True)
            Case "8" ' Local Login - Security Question / Password
                HttpContext.Current.Response.Redirect("/logins/password.aspx?" & HttpContext.Current.Request.QueryString.ToString, True)
            Case "9" ' Temp Pincode - Active Directory
                HttpContext.Current.Response.Redirect("/logins/temppincodead.aspx?" & HttpContext.Current.Request.QueryString.ToString, True)
            Case "10" ' Temp Pincode - Local
                HttpContext.Current.Response.Redirect("/logins/temppincode.aspx?" & HttpContext.Current.Request.QueryString.ToString, True)
            Case "11"       ' AuthAnvil Login Account - Active Directory - Enter Account Details
                HttpContext.Current.Response.Redirect("/logins/authanvilad.aspx?" & HttpContext.Current.Request.QueryString.ToString, True)
            Case "12"    ' AuthAnvil Login Account - Local - Enter Account Details
                HttpContext.Current.Response.Redirect("/logins/authanvil.aspx?" & HttpContext.Current.Request.QueryString.ToString, True)
            Case "13" ' ' AuthAnvil Login Account - Active Directory - Manual Entry of Account Details
            Case "14"     ' Duo Login Account - Active Directory or Local Accounts
                HttpContext.Current.Response.Redirect("/logins/duo.aspx?" & HttpContext.Current.Request.QueryString.ToString, True)
            Case "15"    ' SafeNet Account - Active Directory - Enter Account Details
                HttpContext.Current.Response.Redirect("/logins/safenetad.aspx?" & HttpContext.Current.Request.QueryString.ToString, True)
            Case "16"    ' SafeNet Account - Local Account - Enter Account Details
                HttpContext.Current.Response.Redirect("/logins/safenet.aspx?" & HttpContext.Current.Request.QueryString.ToString, True)
            Case "17"    ' OTP Account - AD Login - Enter Account Details
                HttpContext.Current.Response.Redirect("/logins/otpad.aspx?" & HttpContext.Current.Request.QueryString.ToString, True)
            Case "18"    '  OTP Account - Local Login - Enter Account Details
                HttpContext.Current.Response.Redirect("/logins/otp.aspx?" & HttpContext.Current.Request.QueryString.ToString, True)
            Case "19" 'No Authentication Options Selected
                HttpContext.Current.Response.Redirect("/default.aspx?" & HttpContext.Current.Request.QueryString.ToString, True)
            Case "20" ' Radius - Active Directory
                HttpContext.Current.Response.Redirect("/logins/radiusad.aspx?" & HttpContext.Current.Request.QueryString.ToString, True)
            Case "21" ' Radius - Local
                HttpContext.Current.Response.Redirect("/logins/radius.aspx?" & HttpContext.Current.Request.QueryString.ToString, True)
        End Select

    End Sub


    ''' <summary>
    ''' Step one of sign-in. It validates the Duo user name, records the UserID, and checks the
    ''' first factor (a local account or AD). Only on success does it store DuoFirstFactorUserID,
    ''' the marker that SendPushButton2_Click and the "allow" result both require before Duo is
    ''' trusted.
    ''' </summary>
    Protected Sub SendPushButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SendPushButton.Click

        ' Called before anything else runs on the click.
        Common.QuerySessionStatus(Me.Page.Request.Url.AbsolutePath)

        litHead.Text = Environment.NewLine & Common.ReturnCSSStyling()

        StatusLabel.Text = "Status: Awaiting Login"
        StatusLabel.ForeColor = System.Drawing.Color.FromArgb(119, 119, 119)
        Timer1.Enabled = False

        ' Restarts the six-tick countdown so the status message set below stays visible for the
        ' full period.
        Counter = 0

        ' Clearing the marker and the previous transaction id first means a failed first factor on
        ' this click leaves nothing from an earlier attempt that FirstFactorVerified or the poll
        ' could accept.
        Session.Remove("DuoFirstFactorUserID")
        Session.Remove("DuoTxid")

        ' Only the Duo user name box is checked for blank here. Empty domain credentials are
        ' handled inside the first-factor methods.
        If Username.Text = "" Then
            StatusLabel.Text = "Status: Username cannot be blank."
            StatusLabel.ForeColor = Color.Red
            Timer1.Enabled = True

        Else
            StatusLabel.Text = "Status: Sending Push Notification..."
            StatusLabel.ForeColor = System.Drawing.Color.Blue
            Timer1.Enabled = True

            ' Set Session variable that record the users User ID
            UpdateUserIDSessionVariable()

            'Query DuoUserName 
            Authenticate.QueryDuoUserName(Session("UserID"))

            'Authenticate user to the local account, if chosen
            If DetermineIfLocalLoginAccount() = True Then
                If AuthenticateLocalLoginAccount() = True Then
                    Session("DuoFirstFactorUserID") = Session("UserID")
                    ' Registers a startup script that calls the client function
                    ' SendPushButton2_Click. The push itself is sent by SendPushButton2's server
                    ' handler, which checks the marker stored just above.
                    Dim JavaScript As String = "SendPushButton2_Click();"
                    ScriptManager.RegisterStartupScript(Me, Me.[GetType](), "MyJavaScript", JavaScript.ToString(), True)
                End If
            ElseIf AuthenticateAD() = True Then
                Session("DuoFirstFactorUserID") = Session("UserID")
                Dim JavaScript As String = "SendPushButton2_Click();"
                ScriptManager.RegisterStartupScript(Me, Me.[GetType](), "MyJavaScript", JavaScript.ToString(), True)

            End If

        End If

    End Sub

    ''' <summary>
    ''' Builds the lowercase UserID from the visible inputs. "CORP\" plus "JSmith" gives
    ''' "corp\jsmith". "Local Login Account\" plus "jsmith" contains the local marker, so it is
    ''' reduced to "jsmith".
    ''' </summary>
    Sub UpdateUserIDSessionVariable()

        Dim UserIDVar As String = ""

        If Session("ShowDomainsLoginScreens") = True Then
            UserIDVar = LCase(UserID.SearchContext.SelectedItem.Text & UserID.Text)

            If UserIDVar.Contains("local login account") Then
                UserIDVar = LCase(UserID.Text)
            End If
        Else
            UserIDVar = LCase(UserID2.Text)
        End If

        Session("UserID") = UserIDVar

    End Sub


    ''' <summary>
    ''' Sends the push only when the first factor for the current UserID has been verified in this
    ''' session. Posting this button directly without passing SendPushButton_Click does nothing.
    ''' </summary>
    Protected Sub SendPushButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SendPushButton2.Click

        If FirstFactorVerified() Then
            SendDuoPush()
        End If

    End Sub


    ''' <summary>
    ''' True only when the marker exists and equals Session("UserID") exactly, with an ordinal,
    ''' case-sensitive comparison. Changing the user after the first factor therefore invalidates
    ''' it. Convert.ToString turns a missing UserID into "".
    ''' </summary>
    Private Function FirstFactorVerified() As Boolean

        Dim VerifiedUserID As Object = Session("DuoFirstFactorUserID")
        Return VerifiedUserID IsNot Nothing AndAlso String.Equals(VerifiedUserID.ToString(), Convert.ToString(Session("UserID")))

    End Function


    ''' <summary>
    ''' Calls Duo preauth for the user name and client IP. If the result is "auth", it requests an
    ''' async push and stores the returned txid in the textbox and in Session, disables the inputs
    ''' and starts Timer2. Timer2 then polls AuthenticateDuoPush until the push is allowed or
    ''' denied.
    ''' </summary>
    Sub SendDuoPush()

        Dim IKEY As String = Session("DuoIntegrationKey")
        Dim SKEY As String = Session("DuoSecretKey")
        Dim API_HOSTNAME As String = Session("DuoAPIHostName")
        Dim resultObj2 As Object
        Dim IP As String
        Dim prams As Dictionary(Of String, String)
        Dim AllDevices As ArrayList
        Dim DeviceID As String = ""

        Dim duoClient = New Duo.DuoApi(IKEY, SKEY, API_HOSTNAME)

        prams = New Dictionary(Of String, String)()

        ' With a read-only Duo user name the session value is used, so an edited or disabled
        ' textbox cannot change which Duo account is pushed.
        If Session("DuoUsernameReadOnly") = "True" Then
            prams("username") = Session("DuoUserName")
        Else
            prams("username") = Username.Text
        End If

        IP = Common.GetIPAddress()
        prams("ipaddr") = IP
        resultObj2 = duoClient.JSONApiCall(Of Dictionary(Of String, Object))("POST", "/auth/v2/preauth", prams)


        ' If the response has no "result" key, nothing further happens and the status stays at
        ' "Sending Push Notification...".
        If resultObj2.ContainsKey("result") Then

            ' Any preauth result other than "auth" is treated as an unknown Duo user and recorded
            ' as a failed login.
            If resultObj2("result").ToString.ToLower = "auth" Then

                prams("factor") = "push"

                ' Async mode lets the auth call return a txid at once instead of blocking until
                ' the user responds. Polling in AuthenticateDuoPush depends on that txid.
                prams("async") = "1"

                If DeviceName.Text = "" Then
                    ' If not device name has been passed into the function to authenticate against, then we'll just pick the default first device
                    prams("device") = "auto"

                Else
                    ' If the above variable has been passed in, then we'll try and automatically determine the device id to use instead
                    AllDevices = New ArrayList

                    ' Keeps the value of the "devices" entry of the preauth response, which
                    ' GetDeviceID walks as a list of per-device dictionaries.
                    For Each item As KeyValuePair(Of String, Object) In resultObj2
                        If item.Key = "devices" Then
                            AllDevices = item.Value
                        End If

                    Next


                    ' Get the Device ID based on the device name in Password State
                    DeviceID = GetDeviceID(AllDevices, DeviceName.Text)

                    ' An unmatched device name ends the attempt as a failure. DeviceID stays "",
                    ' so the auth call below is skipped.
                    If DeviceID = "" Then
                        ' Could not find the inputted device name based on the Duo Username, so will force the user to enter a valid device name for their account
                        DeviceNotFound(DeviceName.Text)
                    Else
                        ' Set the variable to the Device ID to be used
                        prams("device") = DeviceID
                    End If

                End If

                ' Runs when no device was named ("auto" was set) or when a named device matched. A
                ' response without a txid leaves the controls enabled and Timer2 off.
                If DeviceName.Text = "" Or DeviceID <> "" Then
                    Dim result
                    result = duoClient.JSONApiCall(Of Dictionary(Of String, Object))("POST", "/auth/v2/auth", prams)

                    If result.ContainsKey("txid") Then

                        txid.Text = result("txid").ToString()
                        Session("DuoTxid") = txid.Text

                        ' The inputs stay locked while the push is pending, so the user and device
                        ' cannot change under a transaction that is already being polled.
                        DisableControls()

                        StatusLabel.Text = "Status: Waiting for Push Notification to be Accepted"
                        StatusLabel.ForeColor = Color.Red
                        Timer2.Enabled = True

                    End If

                End If

            Else

                ' Clears any authenticated state before reporting the failure.
                Session("Authenticated") = ""
                Session("HomePage_Records") = Nothing

                StatusLabel.Text = "Status: Duo Username Not Known"
                StatusLabel.ForeColor = Color.Red

                Authenticate.SendFailedLoginAttemptAlert(Session("UserID"), "Manual AD and Duo Push Authentication")

                If Session("LoginFailureCount") = Session("BruteForceAttempts") Then
                    HttpContext.Current.Response.Redirect("/error/bruteforcelockout.aspx", True)
                End If

                Timer1.Enabled = True

            End If
        End If

    End Sub

    ''' <summary>
    ''' Clears OnClientClick as well as disabling the button, so no client-side click handler is
    ''' rendered while polling is in progress.
    ''' </summary>
    Sub DisableControls()

        SendPushButton.Enabled = False
        SendPushButton.OnClientClick = Nothing
        SendPushButton.CssClass = "stLink2_Disabled"
        UserID.Enabled = False
        Password.Enabled = False
        Username.Enabled = False
        DeviceName.Enabled = False

    End Sub

    ''' <summary>
    ''' Undoes DisableControls after a deny or a missing device. Username is re-enabled only when
    ''' the read-only setting is exactly the string "False", so a missing setting leaves it locked.
    ''' </summary>
    Sub EnableControls()

        SendPushButton.Enabled = True
        SendPushButton.Attributes("OnClick") = ""
        SendPushButton.CssClass = "stLink2"
        UserID.Enabled = True
        Password.Enabled = True


        If Session("DuoUsernameReadOnly") = "False" Then
            Username.Enabled = True
        End If


        DeviceName.Enabled = True

    End Sub


    ''' <summary>
    ''' Returns the id of the first device whose "name" matches, ignoring case. The id comes from a
    ''' "device" entry seen earlier in the same dictionary. For
    ''' [{device:"D1",name:"Phone"},{device:"D2",name:"iPad"}] and "ipad" the result is "D2". With
    ''' no match the result is "".
    ''' </summary>
    Function GetDeviceID(Devices As ArrayList, DeviceName As String) As String

        Dim DeviceID As String = ""
        Dim DeviceIDTemp As String = ""

        For Each ListItem In Devices

            For Each item As KeyValuePair(Of String, Object) In ListItem


                If item.Key.ToString = "device" Then
                    DeviceIDTemp = item.Value.ToString
                End If

                If item.Key.ToString = "name" Then
                    ' Once a match is found, later devices cannot overwrite it, so the first match
                    ' wins.
                    If DeviceID = "" Then
                        If item.Value.ToString.ToLower = DeviceName.ToLower Then
                            DeviceID = DeviceIDTemp
                        End If
                    End If
                End If

            Next

            ' Reset for each device, so one device's id can never be paired with the next device's
            ' name.
            DeviceIDTemp = ""

        Next

        Return DeviceID

    End Function

    ''' <summary>
    ''' Handles a named device that is missing from the user's Duo account. It clears auth state,
    ''' unlocks the inputs, writes an audit entry, increments the failure count and applies the
    ''' lockout check, then starts the status reset timer.
    ''' </summary>
    Sub DeviceNotFound(Device As String)

        Session("Authenticated") = ""
        Session("HomePage_Records") = Nothing

        StatusLabel.Text = "Status: Duo Device Not Found"
        StatusLabel.ForeColor = Color.Red

        EnableControls()


        Audit.AddAuditing("Login Attempt Failed", "Failed 'Duo Push Authentication' login attempt for UserID '" & Session("UserID") & "' from the IP Address '" & Common.GetIPAddress & "'. The Device '" & Device & " could not be found for their account.", 0, 0)

        ' This failure path increments the count here, which brings the user one attempt closer to
        ' the equality check on the next line.
        Session("LoginFailureCount") += 1

        If Session("LoginFailureCount") = Session("BruteForceAttempts") Then
            HttpContext.Current.Response.Redirect("/error/bruteforcelockout.aspx", True)
        End If

        Timer1.Enabled = True

    End Sub


    ''' <summary>
    ''' Runs on each Timer2 tick. It asks Duo for the status of the stored txid. "waiting" leaves
    ''' polling on. "deny" stops it, unlocks the form and records a failure. "allow" completes
    ''' sign-in. Any other result changes nothing, and polling continues.
    ''' </summary>
    Sub AuthenticateDuoPush()

        Dim IKEY As String = Session("DuoIntegrationKey")
        Dim SKEY As String = Session("DuoSecretKey")
        Dim API_HOSTNAME As String = Session("DuoAPIHostName")

        Dim duoClient = New Duo.DuoApi(IKEY, SKEY, API_HOSTNAME)


        Dim prams As Dictionary(Of String, String) = New Dictionary(Of String, String)()
        ' Convert.ToString turns a missing session txid into "", which the next test reports as no
        ' push sent yet.
        prams("txid") = Convert.ToString(Session("DuoTxid"))

        If prams("txid") = "" Then

            StatusLabel.Text = "Status: Push Notification Not Sent Yet"
            StatusLabel.ForeColor = Color.Red
            Timer1.Enabled = True

        Else
            Dim result = duoClient.JSONApiCall(Of Dictionary(Of String, Object))("GET", "/auth/v2/auth_status", prams)

            If result.ContainsKey("result") Then
                Select Case result("result").ToString.ToLower
                    Case "waiting"
                        StatusLabel.Text = "Status: Waiting for Push Notification to be Accepted"
                        StatusLabel.ForeColor = Color.Red
                        ' Timer1 is turned off so the six-tick reset does not overwrite the
                        ' waiting message while polling continues.
                        Timer1.Enabled = False

                    Case "deny"
                        Session("Authenticated") = ""
                        Session("HomePage_Records") = Nothing

                        StatusLabel.Text = "Status: Dou Authentication Failed"
                        StatusLabel.ForeColor = Color.Red
                        Timer1.Enabled = True

                        Timer2.Enabled = False

                        EnableControls()

                        Authenticate.SendFailedLoginAttemptAlert(Session("UserID"), "Manual AD and Duo Push Authentication")

                        If Session("LoginFailureCount") = Session("BruteForceAttempts") Then
                            HttpContext.Current.Response.Redirect("/error/bruteforcelockout.aspx", True)
                        End If

                    Case "allow"
                        ' Stops polling without signing in when the first-factor marker is missing
                        ' or now belongs to a different UserID. This keeps a Duo approval from
                        ' standing in for the first factor.
                        If Not FirstFactorVerified() Then
                            Timer2.Enabled = False
                            Exit Select
                        End If

                        ' The marker is removed first so it cannot be reused for another sign-in
                        ' in this session.
                        Session.Remove("DuoFirstFactorUserID")
                        Session("Authenticated") = "True"
                        Session("LoginFailureCount") = 0
                        Timer2.Enabled = False

                        Authenticate.QueryADAuthenticationDetails(Session("UserID"), False, True)
                        SystemSetting.QuerySystemSettings()
                        Audit.AddAuditing("Login Attempt Succeeded", "Successful 'Duo Push Authentication' login for UserID '" & Session("UserID") & "' from the IP Address '" & Common.GetIPAddress & "'.", 0, 0)
                        Passwordstate.User.UpdateLastLoginDate(Session("UserID"))


                        ' After success the Duo keys are dropped from Session. A new attempt
                        ' reloads them only through QueryDuoSettings in the initial page load.
                        Session.Remove("DuoIntegrationKey")
                        Session.Remove("DuoSecretKey")
                        Session.Remove("DuoAPIHostName")

                        ' Keeps any incoming query string by sending it on to default.aspx;
                        ' otherwise the user goes to the site root.
                        If Request.QueryString.ToString = "" Then
                            Response.Redirect("/")
                        Else
                            Response.Redirect("/default.aspx?" & Request.QueryString.ToString)
                        End If

                End Select
            End If
        End If

    End Sub


    Function AuthenticateAD() As Boolean

        Dim ErrorMessage As String = ""
        Dim strSQL As String = ""
        Dim DomainNetBIOS As String = ""
        Dim ADDomainLDAP As String = ""
        Dim AuthenticatedOK As Boolean = False
        Dim UserIDVar As String = ""

        If Session("ShowDomainsLoginScreens") = True Then
            UserIDVar = LCase(UserID.SearchContext.SelectedItem.Text & UserID.Text)
        Else
            UserIDVar = LCase(UserID2.Text)
        End If

        Dim Username As String = UserIDVar

        ' For "corp\jsmith" this gives {"corp","jsmith"}. The caller reaches this method only when
        ' the name is not local, which in free-text mode means it contains a backslash, so index 1
        ' exists.
        Dim UserIDParts() As String = Username.Split("\")
        Dim SAMAccountName As String = UserIDParts(1)
        DomainNetBIOS = UserIDParts(0)

        Dim Container As String = ""
        Dim DefaultNamingContext As String = ""
        Dim LDAPString As String = ""

        'Query Database for AD Domain LDAP string
        Dim con As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
        con.Open()

        ' OLE DB binds "?" placeholders by position, so the parameter name passed to AddWithValue
        ' is not used; only the order of added parameters matters.
        strSQL = "SELECT * FROM [ADDomains] WHERE (ADDomainNetBIOS = ?) ORDER BY DefaultDomain ASC"
        Dim cmd As New OleDbCommand(strSQL, con)

        cmd.Parameters.AddWithValue("@ADDomainNetBIOS", DomainNetBIOS)

        Dim reader2 As OleDbDataReader = cmd.ExecuteReader()
        If reader2.HasRows Then

            ' Each row overwrites ADDomainLDAP, so the row that sorts last by DefaultDomain
            ' supplies the path.
            While reader2.Read()
                ADDomainLDAP = reader2("ADDomainLDAP")
            End While
        End If

        reader2.Dispose()
        cmd.Dispose()
        con.Dispose()

        LDAPString = "LDAP://" & ADDomainLDAP

        If ADDomainLDAP <> "" Then

            Dim entry As New DirectoryServices.DirectoryEntry(LDAPString, UserIDVar, Password.Text, DirectoryServices.AuthenticationTypes.Secure)

            Try
                ' Reading NativeObject forces the bind. Wrong credentials throw here and land in
                ' the Catch branch.
                Dim NativeObject As Object = entry.NativeObject

                Dim searcher As New DirectoryServices.DirectorySearcher(entry)
                ' Escaping keeps characters in the typed name from changing the filter. "a*b"
                ' becomes "a\2ab", which matches the literal name and not a wildcard.
                searcher.Filter = "(SAMAccountName=" + EscapeLdapFilterValue(SAMAccountName) + ")"
                searcher.PropertiesToLoad.Add("cn")
                Dim result As DirectoryServices.SearchResult = searcher.FindOne()

                If result Is Nothing Then
                    Session("Authenticated") = ""
                    Session("HomePage_Records") = Nothing
                    AuthenticatedOK = False
                    ErrorMessage = "Login failed - please check AD user name and password"
                    Authenticate.SendFailedLoginAttemptAlert(UserIDVar, "Manual AD and Duo Push Authentication")

                    If Session("LoginFailureCount") = Session("BruteForceAttempts") Then
                        HttpContext.Current.Response.Redirect("/error/bruteforcelockout.aspx", True)
                    End If

                    ' Update screen to show error message to the user
                    StatusLabel.Text = HttpUtility.HtmlEncode(ErrorMessage)
                    StatusLabel.ForeColor = Color.Red
                    Counter = 0
                    Timer1.Enabled = True

                Else
                    AuthenticatedOK = True
                End If

            Catch ex As Exception

                Session("Authenticated") = ""
                Session("HomePage_Records") = Nothing
                AuthenticatedOK = False
                ErrorMessage = "Login failed - please check AD user name and password"
                Authenticate.SendFailedLoginAttemptAlert(UserIDVar, "Manual AD and Duo Push Authentication")

                If Session("LoginFailureCount") = Session("BruteForceAttempts") Then
                    HttpContext.Current.Response.Redirect("/error/bruteforcelockout.aspx", True)
                End If

                ' Update screen to show error message to the user
                StatusLabel.Text = HttpUtility.HtmlEncode(ErrorMessage)
                StatusLabel.ForeColor = Color.Red
                Counter = 0
                Timer1.Enabled = True

            End Try

        Else
            ' No LDAP path was found for the domain. This branch only shows an error; unlike the
            ' other failures it sends no failed-login alert.
            Session("Authenticated") = ""
            Session("HomePage_Records") = Nothing
            AuthenticatedOK = False
            ErrorMessage = "Login failed - error querying Active Directory"

            ' Update screen to show error message to the user
            StatusLabel.ForeColor = Color.Red
            Counter = 0
            Timer1.Enabled = True
            StatusLabel.Text = HttpUtility.HtmlEncode(ErrorMessage)

        End If

        Return AuthenticatedOK

    End Function


    Private Shared Function EscapeLdapFilterValue(ByVal Value As String) As String

        ' The backslash is replaced first. Otherwise the backslashes added by the later
        ' replacements would themselves be escaped again.
        Return Value.Replace("\", "\5c").Replace("*", "\2a").Replace("(", "\28").Replace(")", "\29").Replace(ChrW(0), "\00")

    End Function


    ''' <summary>
    ''' Resets the status text once six ticks have passed since the last restart. Ticks one to five
    ''' only count.
    ''' </summary>
    Protected Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick

        Counter += 1

        If Counter = 6 Then

            StatusLabel.Text = "Status: Awaiting Login"
            StatusLabel.ForeColor = Color.FromArgb(119, 119, 119)
            Timer1.Enabled = False
            Counter = 0
        End If

    End Sub


    ''' <summary>
    ''' Each tick makes one auth_status request. Polling stops when a branch in AuthenticateDuoPush
    ''' disables Timer2.
    ''' </summary>
    Protected Sub Timer2_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer2.Tick

        AuthenticateDuoPush()

    End Sub


    ''' <summary>
    ''' In domain mode the account is local when the selected picker text contains "local login
    ''' account". In free-text mode, "jsmith" counts as local and "corp\jsmith" counts as AD.
    ''' </summary>
    Function DetermineIfLocalLoginAccount() As Boolean

        Dim Local As Boolean = False

        'Need to determine if this is a local login account
        If Session("ShowDomainsLoginScreens") = True Then
            If LCase(UserID.SearchContext.SelectedItem.Text).Contains("local login account") Then
                Local = True
            Else
                Local = False
            End If

        Else

            '  The user has NOT entered a '\' in their USERNAME
            If UserID2.Text.Contains("\") Then
                Local = False
            Else
                Local = True
            End If

        End If

        Return Local

    End Function

    ''' <summary>
    ''' Checks a local account password and, on success, loads that user's details and settings into
    ''' Session. An empty password returns False with no alert and no status change, so the status
    ''' stays at "Sending Push Notification...".
    ''' </summary>
    Function AuthenticateLocalLoginAccount() As Boolean

        Dim Username As String = ""
        Dim Authenticated As Boolean

        Authenticated = False

        If Session("ShowDomainsLoginScreens") = True Then
            ' Only the user name part is read, without the picker text, so it matches the UserID
            ' that UpdateUserIDSessionVariable stored for the local choice.
            Username = LCase(UserID.Text)
        Else
            Username = LCase(UserID2.Text)
        End If

        If Password.Text <> "" Then

            If Authenticate.AuthenticateUser(Username, Password.Text, True) Then

                ' Re-stored so Session("UserID") equals the value SendPushButton_Click copies into
                ' the marker, which FirstFactorVerified compares against later.
                Session("UserID") = Username

                ' Update the tblUsers tables LastLoginDate field
                Passwordstate.User.UpdateLastLoginDate(Session("UserID"))

                ' Get AD Authentication details
                Authenticate.QueryADAuthenticationDetails(HttpContext.Current.Session("UserID"), True, True)

                ' Query System Settings, and update session variables
                SystemSetting.QuerySystemSettings()

                ' Redirects to the password reset page and passes on HandshakeRequestID. The
                ' redirect ends the response, so no push is started for this request.
                If Session("ResetPasswordFirstLogon") = True Then
                    Response.Redirect("resetpassword.aspx?HandshakeRequestID=" & HttpContext.Current.Request.QueryString("HandshakeRequestID"))
                End If

                Authenticated = True

            Else

                Session("Authenticated") = ""

                Authenticate.SendFailedLoginAttemptAlert(Username, "Local Account")

                ' Update screen to show error message to the user
                StatusLabel.Text = "Status: Incorrect UserName or Password"
                StatusLabel.ForeColor = Color.Red

                ' The lockout check uses the count as it stands after the failed-login alert call
                ' above.
                If Session("LoginFailureCount") = Session("BruteForceAttempts") Then
                    HttpContext.Current.Response.Redirect("/error/bruteforcelockout.aspx", True)
                End If
            End If

        End If

        Return Authenticated

    End Function

End Class
