Imports System.Diagnostics
Imports System.Data
Imports System.Data.SqlClient
Imports System.Net
Imports System.IO
Imports System.Drawing
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Xml
Imports Telerik.Web.UI
Imports System.Data.OleDb
Imports System.Configuration
Imports Passwordstate

Partial Class _default
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Not Page.IsPostBack Then

            ' If the site has not finished setting up, send the user to the setup screens
            If ConfigurationManager.AppSettings.Item("SetupStage") <> "Setup Complete" Then
                Response.Redirect("/setup/", True)
                Exit Sub ' no need to execute any further code if the site hasnt finished setting up
            End If

            Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)
            SystemSetting.CheckMaintenanceModeStatus(True)

            If HttpContext.Current.Application("MaintenanceModeUserID") <> "" And HttpContext.Current.Session("UserID") <> "Passwordstate\EmergencyAccess" Then
                MaintenanceModeDiv.Style.Add("display", "block")
            End If

            If Session("UserNavigationMenuType") = "V" Then
                Session("VerticalMenu") = "True"
            ElseIf Session("UserNavigationMenuType") <> "H" And Session("NavigationMenuType") = "V" Then
                Session("VerticalMenu") = "True"
            Else
                Session("VerticalMenu") = "False"
            End If

            litHead.Text = Environment.NewLine + Common.ReturnCSSStyling()

            Page.Title = (HttpUtility.HtmlEncode(Session("PageTitle")))

            SetPinUnpinnedMenuState()

            If HttpContext.Current.Session("ForceSSL") = True And Not HttpContext.Current.Request.IsSecureConnection Then
                If HttpContext.Current.Request.QueryString.ToString = "" Then
                    HttpContext.Current.Response.Redirect("https://" & HttpContext.Current.Request.ServerVariables("HTTP_HOST"), True)
                Else
                    HttpContext.Current.Response.Redirect("https://" & HttpContext.Current.Request.ServerVariables("HTTP_HOST") & "/default.aspx?" & HttpContext.Current.Request.QueryString.ToString(), True)
                End If
            End If


            ' setup background color
            If Session("BackgroundColor") <> "" Then
                shell_frame.Style.Add("background-color", Session("BackgroundColor"))
            Else
                shell_frame.Style.Add("background-color", "#ffffff")
            End If

            ' work out if were going to hide certain nodes for admins, due to filtering
            If Session("HideNodes") = True Then
                Session("HP_PasswordListID") = "0"
                Session("SessionHideNodes") = True
            End If

            ' flag for returning to RSL screen
            ReturnRSLScreen.Text = Session("ReturnRSLScreen")

            ' reset return RSL session variable here
            If Session("ReturnRSLScreen") = True Then
                Session("ReturnRSLScreen") = False
                Passwordstate.User.UpdateReturnRSLScreen(False)
            End If

            ' We need to set a default pane height for the main menu pane, otherwise the header height changes when loading
            If Session("VerticalMenu") = "True" Then
                content.Style.Add("bottom", "0px !important;")
                footer.Style.Add("display", "none")
                HorizontalMenu.Style.Add("display", "none")
            Else
                ExpandCollapseDiv.Style.Add("display", "none")
                VerticalMenu.Style.Add("display", "none")
                iframeDiv.Style.Add("margin-left", "0px !important;")
                GreyHeaderBar.Style.Add("margin-left", "0px !important;")
                content.Style.Add("bottom", "40px !important;")
                PopUpMessage.Style.Add("margin-bottom", "40px !important;")
            End If

            ' Work out if we should be using User Specificed remote timeout, or the default one
            If Session("IPAddressValid") = "False" Then
                HttpContext.Current.Session.Timeout = CType(HttpContext.Current.Session("RemoteInactivityTimeout"), Integer)
            Else
                HttpContext.Current.Session.Timeout = CType(HttpContext.Current.Session("InactivityTimeout"), Integer)
            End If


            ' Just in case there are any issues with validatio of IP address in Global.asax
            If Session("Authenticated") <> "True" Then
                If Session("LoginFailureCount") = Session("BruteForceAttempts") Then
                    HttpContext.Current.Response.Redirect("/error/bruteforcelockout.aspx", True)
                Else
                    Response.Redirect("/loggedout.aspx")
                End If
            End If

            License.ValidateLicenseKeys()

            DisplayLogo() ' Changes made to renaming logo will take place next time user loads home page

            If Session("PassiveNode") = True Then
                PassiveNodeMessage.Visible = True

                ' This code is for High Availability Site Email Notifications
                If HttpContext.Current.Session("High Availability Site Accessed") = True AndAlso HttpContext.Current.Session("SendHAAccessEmail") <> "0" AndAlso Session("HAAccessEmailSent") <> "True" Then
                    Session("HAAccessEmailSent") = "True"
                    Email.SendHighAvailabilityAccessEmail()
                End If
            ElseIf Session("UserIsAdministrator") = True Then
                CheckForUpdates()

                ActiveUsersTD.Style.Add("Width", "120px")
                ActiveUsersDiv.Visible = True

                If HttpContext.Current.Session("TrialDaysLeft").ToString() <> "" Then
                    TrialDaysLeftDiv.Visible = True
                    If HttpContext.Current.Session("TrialDaysLeft").ToString() = "1" Then
                        TrialDaysLeft.Text = "Switching to 5 User Version in " & HttpContext.Current.Session("TrialDaysLeft").ToString & " Day"
                    Else
                        TrialDaysLeft.Text = "Switching to 5 User Version in " & HttpContext.Current.Session("TrialDaysLeft").ToString & " Days"
                    End If
                End If

                If Session("SupportExpires").ToString <> "" Then
                    Dim JavaScriptString As String = ""

                    maintenancehref.HRef = maintenancehref.HRef & "?CustomerName=" & Server.UrlEncode(Session("InvoiceRegistrationName")) & "&SupportExpires=" & Server.UrlEncode(Session("ExpiresOn"))

                    If CInt(Session("SupportExpires")) < 0 Then
                        AnnualMaintenanceLabel.Text = "Your Annual Maintenance has expired - Renew Now"
                        AnnualMaintenanceDiv.Visible = True
                    End If

                    If CInt(Session("SupportExpires")) = 0 Then
                        AnnualMaintenanceLabel.Text = "Your Annual Maintenance expires today - Renew Now"
                        AnnualMaintenanceDiv.Visible = True
                    End If

                    If CInt(Session("SupportExpires")) = 1 Then
                        AnnualMaintenanceLabel.Text = "Your Annual Maintenance expires tomorrow - Renew Now"
                        AnnualMaintenanceDiv.Visible = True
                    End If

                    If CInt(Session("SupportExpires")) <= 60 And CInt(Session("SupportExpires")) > 1 Then
                        AnnualMaintenanceLabel.Text = "Your Annual Maintenance expires in " & Session("SupportExpires").ToString & " days - Renew Now"
                        AnnualMaintenanceDiv.Visible = True
                    End If

                    If CInt(Session("SupportExpires")) > 60 Then
                        AnnualMaintenanceDiv.Visible = False
                    End If
                End If

                Dim NoOfQueuedEmails As Integer = Email.QueryQueuedEmails()
                Dim NoOfActiveUsers As Integer = CountActiveUsers()

                Dim jsCodeUpdate As String = "parent.updateEmailUserAccount('" & NoOfQueuedEmails & "', '" & NoOfActiveUsers & "');"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "AnyTitle", jsCodeUpdate.ToString(), True)

            Else
                ActiveUsersTD.Style.Add("Width", "0px")
            End If


            If Session("ShowBuilNoToAllUsers") = "False" AndAlso Session("UserIsAdministrator") = False Then
                BuildDiv.Visible = False
            End If

            Session("NavigatedFromAdministration") = False ' this is set to true in the Administration Menu module

            BuildLabel.Text = "V" & Session("Version") & " (Build " & Session("BuildNo") & ")"

            Dim dt As DataTable = PasswordList.QueryPendingAccessRequests()
            dt.Dispose()

            SetupNavigationMenuItems()
            QueryPasswordGenerators()

            UserName.Text = Session("FirstName") & " " & Session("Surname")

            If Session("ImpersonatingUser") = "True" Then
                ImpersonatingUserDIV.Visible = True
            End If

            If HttpContext.Current.Session("FormsBasedAuthentication") = True Then
                AD_UI1.Visible = True

                ' Get days until forms password reset
                If Session("PassiveNode") = False And HttpContext.Current.Session("UserID") <> "Passwordstate\EmergencyAccess" Then

                    ' Check if we are Impersonating a user
                    If Session("ImpersonatingUser") <> "True" Then

                        If Session("DisableFormsPasswordResets") = "False" Then
                            Dim DaysOfPasswordReset As Integer = 90
                            If Session("FormsPassReset") <> "" Then
                                DaysOfPasswordReset = DateDiff("d", (DateTime.Now.Date), Session("FormsPassReset"))
                            End If

                            ' if less than 14 days, then show message on screen
                            If DaysOfPasswordReset <= 14 Then
                                FormsPasswordRestIn.Text = DaysOfPasswordReset.ToString + " Days"
                                FormsPasswordResetReminder.Visible = True
                            End If
                        End If
                    End If
                End If
            Else
                If Not Session("UserID").ToString().Contains("\") Then
                    AD_UI1.Visible = True
                Else
                    AD_UI1.Visible = False
                End If
            End If

            ' Add custom tracking code if we are using RadControls in Trial/Evaluation mode to the Header
            If Session("TrackingCodePosition") <> "0" Then
                Dim litTrackingCode As String = ""
                If Session("TrackingCodePosition") = "1" Then
                    TrackCodeUsage1.Controls.Add(New LiteralControl(SystemSetting.QueryUsageTrackingCode()))
                End If
                If Session("TrackingCodePosition") = "2" Then
                    TrackCodeUsage2.Controls.Add(New LiteralControl(SystemSetting.QueryUsageTrackingCode()))
                End If
                If Session("TrackingCodePosition") = "3" Then
                    TrackCodeUsage3.Controls.Add(New LiteralControl(SystemSetting.QueryUsageTrackingCode()))
                End If
            End If

            If Session("UserID") <> "Passwordstate\EmergencyAccess" And Session("UserID") <> "" Then
                ProcessUsersAPIKey()
            End If
        End If
    End Sub

    Sub DisplayLogo()
        Try
            If Session("CustomLogoFileName").ToString <> "" Then
                PasswordstateLogo.Attributes("src") = "/images/logos/" & Session("CustomLogoFileName").ToString

                Dim bmpImage As New Bitmap(Server.MapPath("/images/logos/" & Session("CustomLogoFileName").ToString))

                Dim w As Integer = bmpImage.Width
                Dim h As Integer = bmpImage.Height
                Dim setIFrameHeight As Integer = 46 + h
                bmpImage.Dispose()

                content.Style.Add("top", setIFrameHeight.ToString + "px")
            Else
                PasswordstateLogo.Attributes("src") = "/images/logos/passwordstate_logo.png"

                Dim bmpImage As New Bitmap(Server.MapPath("/images/logos/passwordstate_logo.png"))

                Dim w As Integer = bmpImage.Width
                Dim h As Integer = bmpImage.Height
                Dim setIFrameHeight As Integer = 46 + h
                bmpImage.Dispose()

                content.Style.Add("top", setIFrameHeight.ToString + "px")

            End If
        Catch ex As Exception
            Response.Redirect("/error/logoerror.aspx", True)
        End Try
    End Sub

    Sub ProcessUsersAPIKey()
        Dim APIKey As String = ""
        Dim CanUseBrowserExtension As Boolean = False

        APIKey = Authenticate.QueryUsersAPIKey(Session("UserID"))

        Dim url As String = Request.Url.Scheme & "://" & Request.Url.Authority & Request.ApplicationPath.TrimEnd("/"c)

        CanUseBrowserExtension = BrowserExtension.QueryIfUserAllowedToUseExtension(Session("UserID"))

        If APIKey = "" Then
            ' We only want to get a new API KEY generated when not in passive node
            If Session("PassiveNode") = False Then
                APIKey = Passwordstate.RandomPassword.Generate(True, False, 32, 32, False, False, True, False, False, True, "abcdef", False, "", 1, 8, "P", "D", 0, "", False, "")
                Passwordstate.User.UpdateUsersAPIKey(Session("UserID"), APIKey)

                If CanUseBrowserExtension = True Then
                    Dim QueryString As String = Crypto.XOREncryption("9119", Session("UserID"))
                    Dim APIKeyQueryString As String = Crypto.XOREncryption("9119", APIKey)

                    PasswordstateBrowserExtensionURL.Text = url & "/" & QueryString & ":" & APIKeyQueryString
                End If
            End If
        Else
            If CanUseBrowserExtension = True Then
                Dim QueryString As String = Crypto.XOREncryption("9119", Session("UserID"))
                Dim APIKeyQueryString As String = Crypto.XOREncryption("9119", APIKey)

                PasswordstateBrowserExtensionURL.Text = url & "/" & QueryString & ":" & APIKeyQueryString
            End If
        End If

        Session("WebCharts") = APIKey
    End Sub

    Sub CheckForUpdates()
        Dim RunCheck As Boolean

        If Session("CheckForNewUpdates") <> 0 Then
            If Session("PassiveNode") = False Then
                If Session("LastUpdateCheck").ToString <> "" Then
                    Dim CurrentDate As DateTime = Now
                    Dim LastUpdateCheck As DateTime = CType(Session("LastUpdateCheck"), DateTime)

                    Dim UseDate As Date = DateAdd("d", CDbl(Session("CheckForNewUpdates")), LastUpdateCheck)
                    If CurrentDate > UseDate Then
                        RunCheck = True
                    End If
                Else
                    RunCheck = True
                End If

                If RunCheck = True Then
                    CheckForNewBuildNo()
                End If
            End If

            If Session("NewBuildNo").ToString <> "" Then
                If CInt(Session("NewBuildNo")) > CInt(Session("BuildNo")) Then
                    If Session("ShowNewBuildsTo") = 0 Then ' Anyone
                        NewBuildLabel.Text = ("New Version Available (V" & Session("NewVersionNo").ToString & " Build ") & Session("NewBuildNo") & ")"
                        NewBuildDiv.Visible = True
                    ElseIf Session("UserIsAdministrator") = True Then
                        NewBuildLabel.Text = ("New Version Available (V" & Session("NewVersionNo").ToString & " Build ") & Session("NewBuildNo") & ")"
                        NewBuildDiv.Visible = True
                    End If
                End If
            End If
        End If
    End Sub

    Sub CheckForNewBuildNo()
        Dim writer As XmlTextReader = Nothing
        Dim resp As WebResponse = Nothing
        Dim req As WebRequest
        Dim Root As XmlElement
        Dim xn, ver As XmlNodeList

        Dim NoOfRowsUpdated As Integer = 0
        Dim redirectURL As String = ""
        Dim sql As String = ""
        Dim NewBuildNo As String = ""
        Dim NewVersionNo As String = ""

        Dim ProxyServer As String = Session("ProxyServer").ToString()
        Dim wpDefault As Object = Nothing

        Try
            If ProxyServer <> "" Then
                wpDefault = New WebProxy(ProxyServer, True)
                wpDefault.UseDefaultCredentials = "True"
                If Session("ProxyUserName").ToString() <> "" Then
                    wpDefault.Credentials = New NetworkCredential(Session("ProxyUserName").ToString(), Session("ProxyPassword").ToString())
                End If
            End If

            req = WebRequest.Create(Session("NewBuildInfoURL").ToString())
            req.Method = "GET"
            req.Timeout = 10000

            If ProxyServer <> "" Then
                req.Proxy = wpDefault
            End If

            resp = req.GetResponse()
            writer = New XmlTextReader(resp.GetResponseStream())
            writer.DtdProcessing = DtdProcessing.Ignore
            writer.XmlResolver = Nothing

            Dim doc As XmlDocument = New XmlDocument()

            doc.Load(writer)
            Root = doc.DocumentElement
            ver = Root.SelectNodes("descendant::VersionNo")
            xn = Root.SelectNodes("descendant::BuildNo")

            If xn.Count > 0 Then
                NewVersionNo = ver.Item(0).InnerXml
                NewBuildNo = xn.Item(0).InnerXml
            End If
            doc = Nothing

            If NewBuildNo <> "" Then

                Dim dbConnection As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                sql = "UPDATE [SystemSettings] SET NewVersionNo = ?, NewBuildNo = ?, LastUpdateCheck = ?"
                Dim dbCommand As New OleDbCommand(sql, dbConnection)

                dbCommand.Parameters.AddWithValue("NewVersionNo", NewVersionNo)
                dbCommand.Parameters.AddWithValue("NewBuildNo", NewBuildNo)
                dbCommand.Parameters.AddWithValue("LastUpdateCheck", Now())

                dbConnection.Open()

                NoOfRowsUpdated = dbCommand.ExecuteNonQuery()

                dbConnection.Close()

                dbCommand.Dispose()
                dbConnection.Dispose()

                Session("NewVersionNo") = NewVersionNo
                Session("NewBuildNo") = NewBuildNo
                Session("LastUpdateCheck") = Now.ToString()
            End If

        Catch ex As Exception
            If ex.Message = "RedirectException" Then
                HttpContext.Current.Response.Redirect(redirectURL, True)
            Else
                HttpContext.Current.Response.Redirect("/error/httprequesttimeout.aspx?ErrorCode=" & HttpContext.Current.Server.UrlEncode(ex.Message) & "&stacktrace=" & HttpContext.Current.Server.UrlEncode(ex.StackTrace))
            End If
        Finally
            If writer IsNot Nothing Then writer.Close()
            If resp IsNot Nothing Then resp.Close()
        End Try
    End Sub

    Function CountActiveUsers() As Integer
        Dim NoOfUsers As Integer = 0

        Dim ActiveUsers As List(Of String) = Application("ActiveUsers")
        For Each User As String In ActiveUsers
            NoOfUsers = NoOfUsers + 1
        Next

        Return NoOfUsers
    End Function

    Sub QueryPasswordGenerators()
        Dim dt As New DataTable
        Dim rowObj As RadComboBoxItem
        Dim UserRowObj As RadComboBoxItem
        Dim Count As Integer = 0

        dt = PasswordGenerator.QueryPasswordGenerators("")

        ' Add Users own profile to passwordgenerator 
        If Session("PreventPersonalGenerator") = "False" Then
            UserRowObj = New RadComboBoxItem
            UserRowObj.Text = "My Generator Settings"
            UserRowObj.Value = "0"

            If Session("PreventGeneratorChange") = "True" And Session("DefaultPasswordGenerator") <> "0" Then
                UserRowObj.Enabled = False
                UserRowObj.ToolTip = "Your Passwordstate Security Administrator(s) have disabled the use of this Password Generator Policy"
            End If

            PasswordGeneratorComboBox.Items.Add(UserRowObj)
        End If

        ' Now add Password Generator Policies
        Dim yaf As DataRow
        If dt.Rows.Count = 0 Then
            HttpContext.Current.Session("FunctionCall") = "Page = " & Page.Request.Url.AbsolutePath() & ", Method = " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString()
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else
            For Each yaf In dt.Rows
                rowObj = New RadComboBoxItem(yaf("GeneratorName").ToString(), yaf("PasswordGeneratorID"))
                rowObj.ToolTip = yaf("GeneratorDescription")

                PasswordGeneratorComboBox.Items.Add(rowObj)

                ' if generator changes are prevented, disable every generator except the users default
                If Session("PreventGeneratorChange") = "True" AndAlso yaf("PasswordGeneratorID") <> Session("DefaultPasswordGenerator") Then
                    rowObj.Enabled = False
                    rowObj.ToolTip = "Your Passwordstate Security Administrator(s) have disabled the use of this Password Generator Policy"
                End If

                Math.Max(System.Threading.Interlocked.Increment(Count), Count - 1)
                Count += 1
            Next
        End If

        dt.Dispose()

        ' Set the Default Password Generator in the Combo List
        PasswordGeneratorComboBox.SelectedValue = Session("DefaultPasswordGenerator")
    End Sub

    Protected Function QueryHandshakeRequests() As Integer
        Dim sql As String = ""
        Dim dt As New DataTable
        Dim rows As Integer = 1
        Dim totalRows As Integer = 0

        Try
            dt = Handshake.QueryHandshakeRequest("")

            Dim myRow As DataRow
            For Each myRow In dt.Rows
                If myRow("Approver1UserID") = Session("UserID") Or myRow("Approver2UserID") = Session("UserID") Then
                    totalRows = CInt(myRow("HandshakeRequestID"))
                End If
            Next

        Catch ex As Exception
            HttpContext.Current.Session("ErrorCode") = ex.Message.ToString()
            HttpContext.Current.Session("stacktrace") = ex.StackTrace.ToString()
            Common.AddDebugInfoData("General Error", "Error Code = " & ex.Message.ToString() & ", StackTrace = " & ex.StackTrace.ToString(), "Error")
        Finally
            dt.Dispose()
        End Try

        Return totalRows
    End Function

    Sub SetupNavigationMenuItems()
        RadMenu1.ClickToOpen = CBool(Session("ClickToOpenNavMenu"))

        If Session("UserID") <> "Passwordstate\EmergencyAccess" Then

            If Session("VerticalMenu") = "True" Then
                DisableVerticalMenuItems()
            Else
                DisableHorizontalMenuItems()
            End If

            ' If not an admin, then turn off the menu
            If Session("UserIsAdministrator") = False Then
                RadMenu1.FindItemByValue("Administration").Visible = False
                AdministrationEnabled.Text = "False"

                PopOutMenu_Administration.Visible = False
            End If

        Else
            ' Emergency Access Account - hide everything and show just the logout button
            RadMenu1.FindItemByValue("Passwords").Visible = False
            RadMenu1.FindItemByValue("Tools").Visible = False
            RadMenu1.FindItemByValue("Resets").Visible = False
            RadMenu1.FindItemByValue("Reports").Visible = False
            RadMenu1.FindItemByValue("Preferences").Visible = False

            ExpandCollapseDiv.Visible = False
            VerticalMenu.Visible = False
            GreyHeaderBar.Style.Add("margin-left", "0px !important")
            iframeDiv.Style.Add("margin-left", "0px !important;")

            RandomPassword.Visible = False
            GeneratePasswordButton.Visible = False
            EraseButton.Visible = False
            PasswordGeneratorComboBox.Visible = False
            SpellButton.Visible = False
        End If


    End Sub

    Sub DisableHorizontalMenuItems()
        Dim dt As New DataTable

        Dim canAddFolder, canAddPasswordListTemplate, canAdministerBulkPermissions, canAddPrivatePasswordList, canAddSharedPasswordList As Boolean
        canAddFolder = False
        canAddPasswordListTemplate = False
        canAdministerBulkPermissions = False
        canAddPrivatePasswordList = False
        canAddSharedPasswordList = False

        Dim canSeeExpiringCalendar, canRequestAccessToPasswordLists, canRequestAccessToPasswords, canToggleAllPasswordListVisibility, canSeeToolsMenu As Boolean
        canSeeExpiringCalendar = False
        canRequestAccessToPasswordLists = False
        canRequestAccessToPasswords = False
        canToggleAllPasswordListVisibility = False
        canSeeToolsMenu = False

        Dim canUsePasswordGenerator, canUseRSL, canUseSelfDestruct, canSeeResetsMenu As Boolean
        canUsePasswordGenerator = False
        canUseRSL = False
        canUseSelfDestruct = False
        canSeeResetsMenu = False

        Dim canSeeHosts, canSeeHostsAndAccountDiscoveryMenu, canSeeScriptsMenu, _
            canSeePasswordResetScriptsButton, canSeePasswordValidationScriptsButton, canSeeHostsDependencyDiscoveryScriptsButton As Boolean

        canSeeHosts = False
        canSeeHostsAndAccountDiscoveryMenu = False
        canSeeScriptsMenu = False
        canSeePasswordValidationScriptsButton = False
        canSeePasswordResetScriptsButton = False
        canSeeHostsDependencyDiscoveryScriptsButton = False

        Dim canSeeQueuedPasswordResets As Boolean = False

        Dim canSeeReportsMenu, canSeeAuditingGraphReports, canSeeAuditingReports, canSeeScheduledReports As Boolean
        canSeeReportsMenu = False
        canSeeAuditingGraphReports = False
        canSeeAuditingReports = False
        canSeeScheduledReports = False

        Dim canSeePreferencesMenu, canSeePreferences, canSeeEmailNotifications, canSeeRemoteSessionCredentials, canSeeHelpMenu As Boolean
        canSeePreferencesMenu = False
        canSeePreferences = False
        canSeeEmailNotifications = False
        canSeeRemoteSessionCredentials = False
        canSeeHelpMenu = False

        Dim canSeeUserManual, canSeeGuidedTour, canSeeMobileClientManual, canSeeSecurityAdministratorsManual, canSeeWebAPIDocumentation As Boolean
        canSeeUserManual = False
        canSeeGuidedTour = False
        canSeeMobileClientManual = False
        canSeeSecurityAdministratorsManual = False
        canSeeWebAPIDocumentation = False

        Dim canSeeOnlineHelp, canSeeRSLHelp, canSeeWhatsNew, canSeeBrowserExtensionManual As Boolean
        canSeeOnlineHelp = False
        canSeeRSLHelp = False
        canSeeWhatsNew = False
        canSeeBrowserExtensionManual = False

        dt = FeaturePermission.QueryAllFeaturesAccess()

        For Each myRow As DataRow In dt.Rows
            If myRow("Feature") = "Add Folder" Then
                canAddFolder = True
            End If

            If myRow("Feature") = "Add Private Password List" Then
                canAddPrivatePasswordList = True
            End If

            If myRow("Feature") = "Add Shared Password List" Then
                canAddSharedPasswordList = True
            End If

            If myRow("Feature") = "Administer Bulk Permissions" Then
                canAdministerBulkPermissions = True
            End If

            If myRow("Feature") = "Expiring Passwords Calendar" Then
                canSeeExpiringCalendar = True
            End If

            If myRow("Feature") = "Password List Templates" Then
                canAddPasswordListTemplate = True
            End If

            If myRow("Feature") = "Request Access to Password Lists" Then
                canRequestAccessToPasswordLists = True
            End If

            If myRow("Feature") = "Request Access to Passwords" Then
                canRequestAccessToPasswords = True
            End If

            If myRow("Feature") = "Toggle All Password Lists Visibility" Then
                canToggleAllPasswordListVisibility = True
            End If

            If myRow("Feature") = "Tools Menu" Then
                canSeeToolsMenu = True
            End If

            If myRow("Feature") = "Password Generator" Then
                canUsePasswordGenerator = True
            End If

            If myRow("Feature") = "Remote Session Launcher" Then
                canUseRSL = True
            End If

            If myRow("Feature") = "Self Destruct Message" Then
                canUseSelfDestruct = True
            End If

            If myRow("Feature") = "Resets Menu" Then
                canSeeResetsMenu = True
            End If

            If myRow("Feature") = "Hosts" Then
                canSeeHosts = True
            End If

            If myRow("Feature") = "Hosts and Account Discovery" Then
                canSeeHostsAndAccountDiscoveryMenu = True
            End If

            If myRow("Feature") = "Scripts - Password Reset" Then
                canSeePasswordResetScriptsButton = True
            End If

            If myRow("Feature") = "Scripts - Password Validation" Then
                canSeePasswordValidationScriptsButton = True
            End If

            If myRow("Feature") = "Scripts - Account Discovery" Then
                canSeeHostsDependencyDiscoveryScriptsButton = True
            End If

            If myRow("Feature") = "Queued Password Resets" Then
                canSeeQueuedPasswordResets = True
            End If

            If myRow("Feature") = "Reports Menu" Then
                canSeeReportsMenu = True
            End If

            If myRow("Feature") = "Auditing" Then
                canSeeAuditingReports = True
            End If

            If myRow("Feature") = "Auditing Graphs" Then
                canSeeAuditingGraphReports = True
            End If

            If myRow("Feature") = "Scheduled Reports" Then
                canSeeScheduledReports = True
            End If

            If myRow("Feature") = "Preferences Menu" Then
                canSeePreferencesMenu = True
            End If

            If myRow("Feature") = "Preferences" Then
                canSeePreferences = True
            End If

            If myRow("Feature") = "Email Notifications" Then
                canSeeEmailNotifications = True
            End If

            If myRow("Feature") = "Remote Session Credentials" Then
                canSeeRemoteSessionCredentials = True
            End If

            If myRow("Feature") = "Help Menu" Then
                canSeeHelpMenu = True
            End If

            If myRow("Feature") = "User Manual" Then
                canSeeUserManual = True
            End If

            If myRow("Feature") = "Guided Tour" Then
                canSeeGuidedTour = True
            End If

            If myRow("Feature") = "Mobile Client Manual" Then
                canSeeMobileClientManual = True
            End If

            If myRow("Feature") = "Security Administrators Manual" Then
                canSeeSecurityAdministratorsManual = True
            End If

            If myRow("Feature") = "Web API Documentation" Then
                canSeeWebAPIDocumentation = True
            End If

            If myRow("Feature") = "Online Help" Then
                canSeeOnlineHelp = True
            End If

            If myRow("Feature") = "Remote Session Launcher Help" Then
                canSeeRSLHelp = True
            End If

            If myRow("Feature") = "Whats New" Then
                canSeeWhatsNew = True
            End If

            If myRow("Feature") = "Browser Extension Manual" Then
                canSeeBrowserExtensionManual = True
            End If
        Next

        dt.Dispose()

        If Not canSeeToolsMenu Then
            RadMenu1.FindItemByValue("Tools").Visible = False
        End If

        If Not canSeeResetsMenu Then
            RadMenu1.FindItemByValue("Resets").Visible = False
        End If

        If Not canSeeReportsMenu Then
            RadMenu1.FindItemByValue("Reports").Visible = False
        End If

        If Not canSeePreferencesMenu Then
            RadMenu1.FindItemByValue("Preferences").Visible = False
        End If

        If Not canSeeHelpMenu Then
            RadMenu1.FindItemByValue("Help").Visible = False
        End If


        If Not canAddSharedPasswordList Then
            Dim NewPasswordListButton As LinkButton = CType(RadMenu1.FindItemByValue("PasswordsTemplate").FindControl("NewPasswordListButton"), LinkButton)
            NewPasswordListButton.Enabled = False
            NewPasswordListButton.OnClientClick = Nothing
            NewPasswordListButton.CssClass = "NaviationLinkButton_Disabled"
            NewPasswordListButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                NewPasswordListButton.Visible = False
            End If
        End If

        If Not canAddPrivatePasswordList Then
            Dim NewPrivatePasswordListButton As LinkButton = CType(RadMenu1.FindItemByValue("PasswordsTemplate").FindControl("NewPrivatePasswordListButton"), LinkButton)
            NewPrivatePasswordListButton.Enabled = False
            NewPrivatePasswordListButton.OnClientClick = Nothing
            NewPrivatePasswordListButton.CssClass = "NaviationLinkButton_Disabled"
            NewPrivatePasswordListButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                NewPrivatePasswordListButton.Visible = False
            End If
        End If

        If Not canAddFolder Then
            Dim AddFolderButton As LinkButton = CType(RadMenu1.FindItemByValue("PasswordsTemplate").FindControl("AddFolderButton"), LinkButton)
            AddFolderButton.Enabled = False
            AddFolderButton.OnClientClick = Nothing
            AddFolderButton.CssClass = "NaviationLinkButton_Disabled"
            AddFolderButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                AddFolderButton.Visible = False
            End If
        End If

        If Not canAddPasswordListTemplate Then
            Dim TemplatesButton As LinkButton = CType(RadMenu1.FindItemByValue("PasswordsTemplate").FindControl("TemplatesButton"), LinkButton)
            TemplatesButton.Enabled = False
            TemplatesButton.OnClientClick = Nothing
            TemplatesButton.CssClass = "NaviationLinkButton_Disabled"
            TemplatesButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                TemplatesButton.Visible = False
            End If
        End If

        If Not canAdministerBulkPermissions Then
            Dim BulkPermissionsButton As LinkButton = CType(RadMenu1.FindItemByValue("PasswordsTemplate").FindControl("BulkPermissionsButton"), LinkButton)
            BulkPermissionsButton.Enabled = False
            BulkPermissionsButton.OnClientClick = Nothing
            BulkPermissionsButton.CssClass = "NaviationLinkButton_Disabled"
            BulkPermissionsButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                BulkPermissionsButton.Visible = False
            End If
        End If

        If Not canRequestAccessToPasswordLists Then
            Dim RequestAccessPasswordListsButton As LinkButton = CType(RadMenu1.FindItemByValue("PasswordsTemplate").FindControl("RequestAccessPasswordListsButton"), LinkButton)
            RequestAccessPasswordListsButton.Enabled = False
            RequestAccessPasswordListsButton.OnClientClick = Nothing
            RequestAccessPasswordListsButton.CssClass = "NaviationLinkButton_Disabled"
            RequestAccessPasswordListsButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                RequestAccessPasswordListsButton.Visible = False
            End If
        End If

        If Not canRequestAccessToPasswords Then
            Dim RequestAccessPasswordsButton As LinkButton = CType(RadMenu1.FindItemByValue("PasswordsTemplate").FindControl("RequestAccessPasswordsButton"), LinkButton)
            RequestAccessPasswordsButton.Enabled = False
            RequestAccessPasswordsButton.OnClientClick = Nothing
            RequestAccessPasswordsButton.CssClass = "NaviationLinkButton_Disabled"
            RequestAccessPasswordsButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                RequestAccessPasswordsButton.Visible = False
            End If
        End If

        If Not canToggleAllPasswordListVisibility Then
            Dim ToggleButton As LinkButton = CType(RadMenu1.FindItemByValue("PasswordsTemplate").FindControl("ToggleButton"), LinkButton)
            ToggleButton.Enabled = False
            ToggleButton.OnClientClick = Nothing
            ToggleButton.CssClass = "NaviationLinkButton_Disabled"
            ToggleButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                ToggleButton.Visible = False
            End If
        End If

        If Not canSeeExpiringCalendar Then
            Dim ExpiringCalendarButton As LinkButton = CType(RadMenu1.FindItemByValue("PasswordsTemplate").FindControl("ExpiringCalendarButton"), LinkButton)
            ExpiringCalendarButton.Enabled = False
            ExpiringCalendarButton.OnClientClick = Nothing
            ExpiringCalendarButton.CssClass = "NaviationLinkButton_Disabled"
            ExpiringCalendarButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                ExpiringCalendarButton.Visible = False
            End If
        End If

        If Not canUsePasswordGenerator Then
            Dim PasswordGeneratorButton As LinkButton = CType(RadMenu1.FindItemByValue("ToolsTemplate").FindControl("PasswordGeneratorButton"), LinkButton)
            PasswordGeneratorButton.Enabled = False
            PasswordGeneratorButton.OnClientClick = Nothing
            PasswordGeneratorButton.CssClass = "NaviationLinkButton_Disabled"
            PasswordGeneratorButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                PasswordGeneratorButton.Visible = False
            End If
        End If

        If Not canUseRSL Then
            Dim RemoteSessionButtonButton As LinkButton = CType(RadMenu1.FindItemByValue("ToolsTemplate").FindControl("RemoteSessionButtonButton"), LinkButton)
            RemoteSessionButtonButton.Enabled = False
            RemoteSessionButtonButton.OnClientClick = Nothing
            RemoteSessionButtonButton.CssClass = "NaviationLinkButton_Disabled"
            RemoteSessionButtonButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                RemoteSessionButtonButton.Visible = False
            End If
        End If

        If Not canUseSelfDestruct Then
            Dim SelfDestructButton As LinkButton = CType(RadMenu1.FindItemByValue("ToolsTemplate").FindControl("SelfDestructButton"), LinkButton)
            SelfDestructButton.Enabled = False
            SelfDestructButton.OnClientClick = Nothing
            SelfDestructButton.CssClass = "NaviationLinkButton_Disabled"
            SelfDestructButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                SelfDestructButton.Visible = False
            End If
        End If

        If Not canSeeHosts Then
            Dim HostsButton As LinkButton = CType(RadMenu1.FindItemByValue("ResetsTemplate").FindControl("HostsButton"), LinkButton)
            HostsButton.Enabled = False
            HostsButton.OnClientClick = Nothing
            HostsButton.CssClass = "NaviationLinkButton_Disabled"
            HostsButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                HostsButton.Visible = False
            End If
        End If

        If Not canSeeHostsAndAccountDiscoveryMenu Then
            Dim DiscoveryButton As LinkButton = CType(RadMenu1.FindItemByValue("ResetsTemplate").FindControl("DiscoveryButton"), LinkButton)
            DiscoveryButton.Enabled = False
            DiscoveryButton.OnClientClick = Nothing
            DiscoveryButton.CssClass = "NaviationLinkButton_Disabled"
            DiscoveryButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                DiscoveryButton.Visible = False
            End If
        End If

        If Not canSeePasswordResetScriptsButton Then
            Dim PasswordResetScriptsButton As LinkButton = CType(RadMenu1.FindItemByValue("ResetsTemplate").FindControl("PasswordResetScriptsButton"), LinkButton)
            PasswordResetScriptsButton.Enabled = False
            PasswordResetScriptsButton.OnClientClick = Nothing
            PasswordResetScriptsButton.CssClass = "NaviationLinkButton_Disabled"
            PasswordResetScriptsButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                PasswordResetScriptsButton.Visible = False
            End If
        End If

        If Not canSeePasswordValidationScriptsButton Then
            Dim PasswordValidationScriptsButton As LinkButton = CType(RadMenu1.FindItemByValue("ResetsTemplate").FindControl("PasswordValidationScriptsButton"), LinkButton)
            PasswordValidationScriptsButton.Enabled = False
            PasswordValidationScriptsButton.OnClientClick = Nothing
            PasswordValidationScriptsButton.CssClass = "NaviationLinkButton_Disabled"
            PasswordValidationScriptsButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                PasswordValidationScriptsButton.Visible = False
            End If
        End If

        If Not canSeeHostsDependencyDiscoveryScriptsButton Then
            Dim DependencyDiscoveryScriptsButton As LinkButton = CType(RadMenu1.FindItemByValue("ResetsTemplate").FindControl("DependencyDiscoveryScriptsButton"), LinkButton)
            DependencyDiscoveryScriptsButton.Enabled = False
            DependencyDiscoveryScriptsButton.OnClientClick = Nothing
            DependencyDiscoveryScriptsButton.CssClass = "NaviationLinkButton_Disabled"
            DependencyDiscoveryScriptsButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                DependencyDiscoveryScriptsButton.Visible = False
            End If
        End If

        If Not canSeeQueuedPasswordResets Then
            Dim QueuedPasswordResetsButton As LinkButton = CType(RadMenu1.FindItemByValue("ResetsTemplate").FindControl("QueuedPasswordResetsButton"), LinkButton)
            QueuedPasswordResetsButton.Enabled = False
            QueuedPasswordResetsButton.OnClientClick = Nothing
            QueuedPasswordResetsButton.CssClass = "NaviationLinkButton_Disabled"
            QueuedPasswordResetsButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                QueuedPasswordResetsButton.Visible = False
            End If
        End If

        If Not canSeeAuditingReports Then
            Dim AuditingButton As LinkButton = CType(RadMenu1.FindItemByValue("ReportsTemplate").FindControl("AuditingButton"), LinkButton)
            AuditingButton.Enabled = False
            AuditingButton.OnClientClick = Nothing
            AuditingButton.CssClass = "NaviationLinkButton_Disabled"
            AuditingButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                AuditingButton.Visible = False
            End If
        End If

        If Not canSeeAuditingGraphReports Then
            Dim AuditingGraphsButton As LinkButton = CType(RadMenu1.FindItemByValue("ReportsTemplate").FindControl("AuditingGraphsButton"), LinkButton)
            AuditingGraphsButton.Enabled = False
            AuditingGraphsButton.OnClientClick = Nothing
            AuditingGraphsButton.CssClass = "NaviationLinkButton_Disabled"
            AuditingGraphsButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                AuditingGraphsButton.Visible = False
            End If
        End If

        If Not canSeeScheduledReports Then
            Dim ScheduledReportsButton As LinkButton = CType(RadMenu1.FindItemByValue("ReportsTemplate").FindControl("ScheduledReportsButton"), LinkButton)
            ScheduledReportsButton.Enabled = False
            ScheduledReportsButton.OnClientClick = Nothing
            ScheduledReportsButton.CssClass = "NaviationLinkButton_Disabled"
            ScheduledReportsButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                ScheduledReportsButton.Visible = False
            End If
        End If

        If Not canSeePreferences Then
            Dim PreferencesButton As LinkButton = CType(RadMenu1.FindItemByValue("PreferencesTemplate").FindControl("PreferencesButton"), LinkButton)
            PreferencesButton.Enabled = False
            PreferencesButton.OnClientClick = Nothing
            PreferencesButton.CssClass = "NaviationLinkButton_Disabled"
            PreferencesButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                PreferencesButton.Visible = False
            End If
        End If

        If Not canSeeEmailNotifications Then
            Dim EmailNotificationsButton As LinkButton = CType(RadMenu1.FindItemByValue("PreferencesTemplate").FindControl("EmailNotificationsButton"), LinkButton)
            EmailNotificationsButton.Enabled = False
            EmailNotificationsButton.OnClientClick = Nothing
            EmailNotificationsButton.CssClass = "NaviationLinkButton_Disabled"
            EmailNotificationsButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                EmailNotificationsButton.Visible = False
            End If
        End If

        If Not canSeeRemoteSessionCredentials Then
            Dim RemoteSessionCredentialsButton As LinkButton = CType(RadMenu1.FindItemByValue("PreferencesTemplate").FindControl("RemoteSessionCredentialsButton"), LinkButton)
            RemoteSessionCredentialsButton.Enabled = False
            RemoteSessionCredentialsButton.OnClientClick = Nothing
            RemoteSessionCredentialsButton.CssClass = "NaviationLinkButton_Disabled"
            RemoteSessionCredentialsButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                RemoteSessionCredentialsButton.Visible = False
            End If
        End If

        If Not canSeeUserManual Then
            Dim UserManualButton As LinkButton = CType(RadMenu1.FindItemByValue("HelpTemplate").FindControl("UserManualButton"), LinkButton)
            UserManualButton.Enabled = False
            UserManualButton.OnClientClick = Nothing
            UserManualButton.CssClass = "NaviationLinkButton_Disabled"
            UserManualButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                UserManualButton.Visible = False
            End If
        End If

        If Not canSeeGuidedTour Then
            Dim GuidedTourButton As LinkButton = CType(RadMenu1.FindItemByValue("HelpTemplate").FindControl("GuidedTourButton"), LinkButton)
            GuidedTourButton.Enabled = False
            GuidedTourButton.OnClientClick = Nothing
            GuidedTourButton.CssClass = "NaviationLinkButton_Disabled"
            GuidedTourButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                GuidedTourButton.Visible = False
            End If
        End If

        If Not canSeeMobileClientManual Then
            Dim MobileClientManualButton As LinkButton = CType(RadMenu1.FindItemByValue("HelpTemplate").FindControl("MobileClientManualButton"), LinkButton)
            MobileClientManualButton.Enabled = False
            MobileClientManualButton.OnClientClick = Nothing
            MobileClientManualButton.CssClass = "NaviationLinkButton_Disabled"
            MobileClientManualButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                MobileClientManualButton.Visible = False
            End If
        End If

        If Not canSeeSecurityAdministratorsManual Then
            Dim SecurityAdminManualButton As LinkButton = CType(RadMenu1.FindItemByValue("HelpTemplate").FindControl("SecurityAdminManualButton"), LinkButton)
            SecurityAdminManualButton.Enabled = False
            SecurityAdminManualButton.OnClientClick = Nothing
            SecurityAdminManualButton.CssClass = "NaviationLinkButton_Disabled"
            SecurityAdminManualButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                SecurityAdminManualButton.Visible = False
            End If
        End If

        If Not canSeeWebAPIDocumentation Then
            Dim WebAPIDocumentationButton As LinkButton = CType(RadMenu1.FindItemByValue("HelpTemplate").FindControl("WebAPIDocumentationButton"), LinkButton)
            WebAPIDocumentationButton.Enabled = False
            WebAPIDocumentationButton.OnClientClick = Nothing
            WebAPIDocumentationButton.CssClass = "NaviationLinkButton_Disabled"
            WebAPIDocumentationButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                WebAPIDocumentationButton.Visible = False
            End If
        End If

        If Not canSeeOnlineHelp Then
            Dim OnlineHelpButton As LinkButton = CType(RadMenu1.FindItemByValue("HelpTemplate").FindControl("OnlineHelpButton"), LinkButton)
            OnlineHelpButton.Enabled = False
            OnlineHelpButton.OnClientClick = Nothing
            OnlineHelpButton.CssClass = "NaviationLinkButton_Disabled"
            OnlineHelpButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                OnlineHelpButton.Visible = False
            End If
        End If

        If Not canSeeRSLHelp Then
            Dim RemoteSessionLauncherHelpButton As LinkButton = CType(RadMenu1.FindItemByValue("HelpTemplate").FindControl("RemoteSessionLauncherHelpButton"), LinkButton)
            RemoteSessionLauncherHelpButton.Enabled = False
            RemoteSessionLauncherHelpButton.OnClientClick = Nothing
            RemoteSessionLauncherHelpButton.CssClass = "NaviationLinkButton_Disabled"
            RemoteSessionLauncherHelpButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                RemoteSessionLauncherHelpButton.Visible = False
            End If
        End If

        If Not canSeeWhatsNew Then
            Dim WhatsNewButton As LinkButton = CType(RadMenu1.FindItemByValue("HelpTemplate").FindControl("WhatsNewButton"), LinkButton)
            WhatsNewButton.Enabled = False
            WhatsNewButton.OnClientClick = Nothing
            WhatsNewButton.CssClass = "NaviationLinkButton_Disabled"
            WhatsNewButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                WhatsNewButton.Visible = False
            End If
        End If

        If Not canSeeBrowserExtensionManual Then
            Dim BrowserExtensionManualButton As LinkButton = CType(RadMenu1.FindItemByValue("HelpTemplate").FindControl("BrowserExtensionManualButton"), LinkButton)
            BrowserExtensionManualButton.Enabled = False
            BrowserExtensionManualButton.OnClientClick = Nothing
            BrowserExtensionManualButton.CssClass = "NaviationLinkButton_Disabled"
            BrowserExtensionManualButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                BrowserExtensionManualButton.Visible = False
            End If
        End If
    End Sub

    Sub DisableVerticalMenuItems()
        Dim dt As New DataTable

        Dim canAddFolder, canAddPasswordListTemplate, canAdministerBulkPermissions, canAddPrivatePasswordList, canAddSharedPasswordList As Boolean
        canAddFolder = False
        canAddPasswordListTemplate = False
        canAdministerBulkPermissions = False
        canAddPrivatePasswordList = False
        canAddSharedPasswordList = False

        Dim canSeeExpiringCalendar, canRequestAccessToPasswordLists, canRequestAccessToPasswords, canToggleAllPasswordListVisibility, canSeeToolsMenu As Boolean
        canSeeExpiringCalendar = False
        canRequestAccessToPasswordLists = False
        canRequestAccessToPasswords = False
        canToggleAllPasswordListVisibility = False
        canSeeToolsMenu = False

        Dim canUsePasswordGenerator, canUseRSL, canUseSelfDestruct, canSeeResetsMenu As Boolean
        canUsePasswordGenerator = False
        canUseRSL = False
        canUseSelfDestruct = False
        canSeeResetsMenu = False

        Dim canSeeHosts, canSeeHostsAndAccountDiscoveryMenu, canSeeScriptsMenu, _
            canSeePasswordResetScriptsButton, canSeePasswordValidationScriptsButton, canSeeHostsDependencyDiscoveryScriptsButton As Boolean

        canSeeHosts = False
        canSeeHostsAndAccountDiscoveryMenu = False
        canSeeScriptsMenu = False
        canSeePasswordValidationScriptsButton = False
        canSeePasswordResetScriptsButton = False
        canSeeHostsDependencyDiscoveryScriptsButton = False

        Dim canSeeQueuedPasswordResets As Boolean = False

        Dim canSeeReportsMenu, canSeeAuditingGraphReports, canSeeAuditingReports, canSeeScheduledReports As Boolean
        canSeeReportsMenu = False
        canSeeAuditingGraphReports = False
        canSeeAuditingReports = False
        canSeeScheduledReports = False

        Dim canSeePreferencesMenu, canSeePreferences, canSeeEmailNotifications, canSeeRemoteSessionCredentials, canSeeHelpMenu As Boolean
        canSeePreferencesMenu = False
        canSeePreferences = False
        canSeeEmailNotifications = False
        canSeeRemoteSessionCredentials = False
        canSeeHelpMenu = False

        Dim canSeeUserManual, canSeeGuidedTour, canSeeMobileClientManual, canSeeSecurityAdministratorsManual, canSeeWebAPIDocumentation As Boolean
        canSeeUserManual = False
        canSeeGuidedTour = False
        canSeeMobileClientManual = False
        canSeeSecurityAdministratorsManual = False
        canSeeWebAPIDocumentation = False

        Dim canSeeOnlineHelp, canSeeRSLHelp, canSeeWhatsNew, canSeeBrowserExtensionManual As Boolean
        canSeeOnlineHelp = False
        canSeeRSLHelp = False
        canSeeWhatsNew = False
        canSeeBrowserExtensionManual = False

        dt = FeaturePermission.QueryAllFeaturesAccess()

        For Each myRow As DataRow In dt.Rows
            If myRow("Feature") = "Add Folder" Then
                canAddFolder = True
            End If

            If myRow("Feature") = "Add Private Password List" Then
                canAddPrivatePasswordList = True
            End If

            If myRow("Feature") = "Add Shared Password List" Then
                canAddSharedPasswordList = True
            End If

            If myRow("Feature") = "Administer Bulk Permissions" Then
                canAdministerBulkPermissions = True
            End If

            If myRow("Feature") = "Expiring Passwords Calendar" Then
                canSeeExpiringCalendar = True
            End If

            If myRow("Feature") = "Password List Templates" Then
                canAddPasswordListTemplate = True
            End If

            If myRow("Feature") = "Request Access to Password Lists" Then
                canRequestAccessToPasswordLists = True
            End If

            If myRow("Feature") = "Request Access to Passwords" Then
                canRequestAccessToPasswords = True
            End If

            If myRow("Feature") = "Toggle All Password Lists Visibility" Then
                canToggleAllPasswordListVisibility = True
            End If

            If myRow("Feature") = "Tools Menu" Then
                canSeeToolsMenu = True
            End If

            If myRow("Feature") = "Password Generator" Then
                canUsePasswordGenerator = True
            End If

            If myRow("Feature") = "Remote Session Launcher" Then
                canUseRSL = True
            End If

            If myRow("Feature") = "Self Destruct Message" Then
                canUseSelfDestruct = True
            End If

            If myRow("Feature") = "Resets Menu" Then
                canSeeResetsMenu = True
            End If

            If myRow("Feature") = "Hosts" Then
                canSeeHosts = True
            End If

            If myRow("Feature") = "Hosts and Account Discovery" Then
                canSeeHostsAndAccountDiscoveryMenu = True
            End If

            If myRow("Feature") = "Scripts - Password Reset" Then
                canSeePasswordResetScriptsButton = True
            End If

            If myRow("Feature") = "Scripts - Password Validation" Then
                canSeePasswordValidationScriptsButton = True
            End If

            If myRow("Feature") = "Scripts - Account Discovery" Then
                canSeeHostsDependencyDiscoveryScriptsButton = True
            End If

            If myRow("Feature") = "Queued Password Resets" Then
                canSeeQueuedPasswordResets = True
            End If

            If myRow("Feature") = "Reports Menu" Then
                canSeeReportsMenu = True
            End If

            If myRow("Feature") = "Auditing" Then
                canSeeAuditingReports = True
            End If

            If myRow("Feature") = "Auditing Graphs" Then
                canSeeAuditingGraphReports = True
            End If

            If myRow("Feature") = "Scheduled Reports" Then
                canSeeScheduledReports = True
            End If

            If myRow("Feature") = "Preferences Menu" Then
                canSeePreferencesMenu = True
            End If

            If myRow("Feature") = "Preferences" Then
                canSeePreferences = True
            End If

            If myRow("Feature") = "Email Notifications" Then
                canSeeEmailNotifications = True
            End If

            If myRow("Feature") = "Remote Session Credentials" Then
                canSeeRemoteSessionCredentials = True
            End If

            If myRow("Feature") = "Help Menu" Then
                canSeeHelpMenu = True
            End If

            If myRow("Feature") = "User Manual" Then
                canSeeUserManual = True
            End If

            If myRow("Feature") = "Guided Tour" Then
                canSeeGuidedTour = True
            End If

            If myRow("Feature") = "Mobile Client Manual" Then
                canSeeMobileClientManual = True
            End If

            If myRow("Feature") = "Security Administrators Manual" Then
                canSeeSecurityAdministratorsManual = True
            End If

            If myRow("Feature") = "Web API Documentation" Then
                canSeeWebAPIDocumentation = True
            End If

            If myRow("Feature") = "Online Help" Then
                canSeeOnlineHelp = True
            End If

            If myRow("Feature") = "Remote Session Launcher Help" Then
                canSeeRSLHelp = True
            End If

            If myRow("Feature") = "Whats New" Then
                canSeeWhatsNew = True
            End If

            If myRow("Feature") = "Browser Extension Manual" Then
                canSeeBrowserExtensionManual = True
            End If
        Next

        dt.Dispose()

        If Not canSeeToolsMenu Then
            PopOutMenu_Tools.Visible = False
        End If

        If Not canSeeResetsMenu Then
            PopOutMenu_Resets.Visible = False
        End If

        If Not canSeeReportsMenu Then
            PopOutMenu_Reports.Visible = False
        End If

        If Not canSeePreferencesMenu Then
            PopOutMenu_Preferences.Visible = False
        End If

        If Not canSeeHelpMenu Then
            PopOutMenu_Help.Visible = False
        End If

        If Not canAddFolder Then
            Dim AddFolderButton As LinkButton = CType(RadMenu2.FindItemByValue("PasswordsTemplate").FindControl("AddFolderButton2"), LinkButton)
            AddFolderButton.Enabled = False
            AddFolderButton.OnClientClick = Nothing
            AddFolderButton.CssClass = "vPopOutMenuItem_Disabled"
            AddFolderButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                AddFolderButton.Visible = False
            End If
        End If

        If Not canAddPrivatePasswordList Then
            Dim NewPrivatePasswordListButton As LinkButton = CType(RadMenu2.FindItemByValue("PasswordsTemplate").FindControl("NewPrivatePasswordListButton2"), LinkButton)
            NewPrivatePasswordListButton.Enabled = False
            NewPrivatePasswordListButton.OnClientClick = Nothing
            NewPrivatePasswordListButton.CssClass = "vPopOutMenuItem_Disabled"
            NewPrivatePasswordListButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                NewPrivatePasswordListButton.Visible = False
            End If
        End If

        If Not canAddSharedPasswordList Then
            Dim NewPasswordListButton As LinkButton = CType(RadMenu2.FindItemByValue("PasswordsTemplate").FindControl("NewPasswordListButton2"), LinkButton)
            NewPasswordListButton.Enabled = False
            NewPasswordListButton.OnClientClick = Nothing
            NewPasswordListButton.CssClass = "vPopOutMenuItem_Disabled"
            NewPasswordListButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                NewPasswordListButton.Visible = False
            End If
        End If

        If Not canAdministerBulkPermissions Then
            Dim BulkPermissionsButton As LinkButton = CType(RadMenu2.FindItemByValue("PasswordsTemplate").FindControl("BulkPermissionsButton2"), LinkButton)
            BulkPermissionsButton.Enabled = False
            BulkPermissionsButton.OnClientClick = Nothing
            BulkPermissionsButton.CssClass = "vPopOutMenuItem_Disabled"
            BulkPermissionsButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                BulkPermissionsButton.Visible = False
            End If
        End If

        If Not canSeeExpiringCalendar Then
            Dim ExpiringCalendarButton As LinkButton = CType(RadMenu2.FindItemByValue("PasswordsTemplate").FindControl("ExpiringCalendarButton2"), LinkButton)
            ExpiringCalendarButton.Enabled = False
            ExpiringCalendarButton.OnClientClick = Nothing
            ExpiringCalendarButton.CssClass = "vPopOutMenuItem_Disabled"
            ExpiringCalendarButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                ExpiringCalendarButton.Visible = False
            End If
        End If

        If Not canAddPasswordListTemplate Then
            Dim TemplatesButton As LinkButton = CType(RadMenu2.FindItemByValue("PasswordsTemplate").FindControl("TemplatesButton2"), LinkButton)
            TemplatesButton.Enabled = False
            TemplatesButton.OnClientClick = Nothing
            TemplatesButton.CssClass = "vPopOutMenuItem_Disabled"
            TemplatesButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                TemplatesButton.Visible = False
            End If
        End If

        If Not canRequestAccessToPasswordLists Then
            Dim RequestAccessPasswordListsButton As LinkButton = CType(RadMenu2.FindItemByValue("PasswordsTemplate").FindControl("RequestAccessPasswordListsButton2"), LinkButton)
            RequestAccessPasswordListsButton.Enabled = False
            RequestAccessPasswordListsButton.OnClientClick = Nothing
            RequestAccessPasswordListsButton.CssClass = "vPopOutMenuItem_Disabled"
            RequestAccessPasswordListsButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                RequestAccessPasswordListsButton.Visible = False
            End If
        End If

        If Not canRequestAccessToPasswords Then
            Dim RequestAccessPasswordsButton As LinkButton = CType(RadMenu2.FindItemByValue("PasswordsTemplate").FindControl("RequestAccessPasswordsButton2"), LinkButton)
            RequestAccessPasswordsButton.Enabled = False
            RequestAccessPasswordsButton.OnClientClick = Nothing
            RequestAccessPasswordsButton.CssClass = "vPopOutMenuItem_Disabled"
            RequestAccessPasswordsButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                RequestAccessPasswordsButton.Visible = False
            End If
        End If

        If Not canToggleAllPasswordListVisibility Then
            Dim ToggleButton As LinkButton = CType(RadMenu2.FindItemByValue("PasswordsTemplate").FindControl("ToggleButton2"), LinkButton)
            ToggleButton.Enabled = False
            ToggleButton.OnClientClick = Nothing
            ToggleButton.CssClass = "vPopOutMenuItem_Disabled"
            ToggleButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                ToggleButton.Visible = False
            End If
        End If

        If Not canUsePasswordGenerator Then
            Dim PasswordGeneratorButton As LinkButton = CType(RadMenu3.FindItemByValue("ToolsTemplate").FindControl("PasswordGeneratorButton2"), LinkButton)
            PasswordGeneratorButton.Enabled = False
            PasswordGeneratorButton.OnClientClick = Nothing
            PasswordGeneratorButton.CssClass = "vPopOutMenuItem_Disabled"
            PasswordGeneratorButton.ToolTip = "This feature is not enabled for your account."
            RadMenu3.FindItemByValue("Tools").Attributes("onclick") = "return false"
            If Session("DisableMenusWithNoAccess") = False Then
                PasswordGeneratorButton.Visible = False
            End If
        End If

        If Not canUseRSL Then
            Dim RemoteSessionLauncherButton As LinkButton = CType(RadMenu3.FindItemByValue("ToolsTemplate").FindControl("RemoteSessionLauncherButton2"), LinkButton)
            RemoteSessionLauncherButton.Enabled = False
            RemoteSessionLauncherButton.OnClientClick = Nothing
            RemoteSessionLauncherButton.CssClass = "vPopOutMenuItem_Disabled"
            RemoteSessionLauncherButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                RemoteSessionLauncherButton.Visible = False
            End If
        End If

        If Not canUseSelfDestruct Then
            Dim SelfDestructButton As LinkButton = CType(RadMenu3.FindItemByValue("ToolsTemplate").FindControl("SelfDestructButton2"), LinkButton)
            SelfDestructButton.Enabled = False
            SelfDestructButton.OnClientClick = Nothing
            SelfDestructButton.CssClass = "vPopOutMenuItem_Disabled"
            SelfDestructButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                SelfDestructButton.Visible = False
            End If
        End If

        If Not canSeeHosts Then
            Dim HostsButton As LinkButton = CType(RadMenu4.FindItemByValue("ResetsTemplate").FindControl("HostsButton2"), LinkButton)
            HostsButton.Enabled = False
            HostsButton.OnClientClick = Nothing
            HostsButton.CssClass = "vPopOutMenuItem_Disabled"
            HostsButton.ToolTip = "This feature is not enabled for your account."
            RadMenu4.FindItemByValue("Resets").Attributes("onclick") = "return false"
            If Session("DisableMenusWithNoAccess") = False Then
                HostsButton.Visible = False
            End If
        End If

        If Not canSeeHostsAndAccountDiscoveryMenu Then
            Dim DiscoveryButton As LinkButton = CType(RadMenu4.FindItemByValue("ResetsTemplate").FindControl("DiscoveryButton2"), LinkButton)
            DiscoveryButton.Enabled = False
            DiscoveryButton.OnClientClick = Nothing
            DiscoveryButton.CssClass = "vPopOutMenuItem_Disabled"
            DiscoveryButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                DiscoveryButton.Visible = False
            End If
        End If

        If Not canSeePasswordResetScriptsButton Then
            Dim PasswordResetScriptsButton As LinkButton = CType(RadMenu4.FindItemByValue("ResetsTemplate").FindControl("PasswordResetScriptsButton2"), LinkButton)
            PasswordResetScriptsButton.Enabled = False
            PasswordResetScriptsButton.OnClientClick = Nothing
            PasswordResetScriptsButton.CssClass = "vPopOutMenuItem_Disabled"
            PasswordResetScriptsButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                PasswordResetScriptsButton.Visible = False
            End If
        End If

        If Not canSeePasswordValidationScriptsButton Then
            Dim PasswordValidationScriptsButton As LinkButton = CType(RadMenu4.FindItemByValue("ResetsTemplate").FindControl("PasswordValidationScriptsButton2"), LinkButton)
            PasswordValidationScriptsButton.Enabled = False
            PasswordValidationScriptsButton.OnClientClick = Nothing
            PasswordValidationScriptsButton.CssClass = "vPopOutMenuItem_Disabled"
            PasswordValidationScriptsButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                PasswordValidationScriptsButton.Visible = False
            End If
        End If

        If Not canSeeHostsDependencyDiscoveryScriptsButton Then
            Dim DependencyDiscoveryScriptsButton As LinkButton = CType(RadMenu4.FindItemByValue("ResetsTemplate").FindControl("DependencyDiscoveryScriptsButton2"), LinkButton)
            DependencyDiscoveryScriptsButton.Enabled = False
            DependencyDiscoveryScriptsButton.OnClientClick = Nothing
            DependencyDiscoveryScriptsButton.CssClass = "vPopOutMenuItem_Disabled"
            DependencyDiscoveryScriptsButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                DependencyDiscoveryScriptsButton.Visible = False
            End If
        End If

        If Not canSeeQueuedPasswordResets Then
            Dim QueuedPasswordResetsButton As LinkButton = CType(RadMenu4.FindItemByValue("ResetsTemplate").FindControl("QueuedPasswordResetsButton2"), LinkButton)
            QueuedPasswordResetsButton.Enabled = False
            QueuedPasswordResetsButton.OnClientClick = Nothing
            QueuedPasswordResetsButton.CssClass = "vPopOutMenuItem_Disabled"
            QueuedPasswordResetsButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                QueuedPasswordResetsButton.Visible = False
            End If
        End If

        If Not canSeeAuditingReports Then
            Dim AuditingButton As LinkButton = CType(RadMenu5.FindItemByValue("ReportsTemplate").FindControl("AuditingButton2"), LinkButton)
            AuditingButton.Enabled = False
            AuditingButton.OnClientClick = Nothing
            AuditingButton.CssClass = "vPopOutMenuItem_Disabled"
            AuditingButton.ToolTip = "This feature is not enabled for your account."
            RadMenu5.FindItemByValue("Reports").Attributes("onclick") = "return false"
            If Session("DisableMenusWithNoAccess") = False Then
                AuditingButton.Visible = False
            End If
        End If

        If Not canSeeAuditingGraphReports Then
            Dim AuditingGraphsButton As LinkButton = CType(RadMenu5.FindItemByValue("ReportsTemplate").FindControl("AuditingGraphsButton2"), LinkButton)
            AuditingGraphsButton.Enabled = False
            AuditingGraphsButton.OnClientClick = Nothing
            AuditingGraphsButton.CssClass = "vPopOutMenuItem_Disabled"
            AuditingGraphsButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                AuditingGraphsButton.Visible = False
            End If
        End If

        If Not canSeeScheduledReports Then
            Dim ScheduledReportsButton As LinkButton = CType(RadMenu5.FindItemByValue("ReportsTemplate").FindControl("ScheduledReportsButton2"), LinkButton)
            ScheduledReportsButton.Enabled = False
            ScheduledReportsButton.OnClientClick = Nothing
            ScheduledReportsButton.CssClass = "vPopOutMenuItem_Disabled"
            ScheduledReportsButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                ScheduledReportsButton.Visible = False
            End If
        End If

        If Not canSeePreferences Then
            Dim PreferencesButton As LinkButton = CType(RadMenu6.FindItemByValue("PreferencesTemplate").FindControl("PreferencesButton2"), LinkButton)
            PreferencesButton.Enabled = False
            PreferencesButton.OnClientClick = Nothing
            PreferencesButton.CssClass = "vPopOutMenuItem_Disabled"
            PreferencesButton.ToolTip = "This feature is not enabled for your account."
            RadMenu6.FindItemByValue("Preferences").Attributes("onclick") = "return false"
            If Session("DisableMenusWithNoAccess") = False Then
                PreferencesButton.Visible = False
            End If
        End If

        If Not canSeeEmailNotifications Then
            Dim EmailNotificationsButton As LinkButton = CType(RadMenu6.FindItemByValue("PreferencesTemplate").FindControl("EmailNotificationsButton2"), LinkButton)
            EmailNotificationsButton.Enabled = False
            EmailNotificationsButton.OnClientClick = Nothing
            EmailNotificationsButton.CssClass = "vPopOutMenuItem_Disabled"
            EmailNotificationsButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                EmailNotificationsButton.Visible = False
            End If
        End If

        If Not canSeeRemoteSessionCredentials Then
            Dim RemoteSessionCredentialsButton As LinkButton = CType(RadMenu6.FindItemByValue("PreferencesTemplate").FindControl("RemoteSessionCredentialsButton2"), LinkButton)
            RemoteSessionCredentialsButton.Enabled = False
            RemoteSessionCredentialsButton.OnClientClick = Nothing
            RemoteSessionCredentialsButton.CssClass = "vPopOutMenuItem_Disabled"
            RemoteSessionCredentialsButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                RemoteSessionCredentialsButton.Visible = False
            End If
        End If

        If Session("UserIsAdministrator") = False Then
            Dim AdministrationButton As LinkButton = CType(RadMenu7.FindItemByValue("AdministrationTemplate").FindControl("AdministrationButton2"), LinkButton)
            AdministrationButton.Enabled = False
            AdministrationButton.OnClientClick = Nothing
            AdministrationButton.CssClass = "vPopOutMenuItem_Disabled"
            AdministrationButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                AdministrationButton.Visible = False
            End If
        End If

        If Not canSeeUserManual Then
            Dim UserManualButton As LinkButton = CType(RadMenu8.FindItemByValue("HelpTemplate").FindControl("UserManualButton2"), LinkButton)
            UserManualButton.Enabled = False
            UserManualButton.OnClientClick = Nothing
            UserManualButton.CssClass = "vPopOutMenuItem_Disabled"
            UserManualButton.ToolTip = "This feature is not enabled for your account."
            RadMenu8.FindItemByValue("Help").Attributes("onclick") = "return false"
            If Session("DisableMenusWithNoAccess") = False Then
                UserManualButton.Visible = False
            End If
        End If

        If Not canSeeGuidedTour Then
            Dim GuidedTourButton As LinkButton = CType(RadMenu8.FindItemByValue("HelpTemplate").FindControl("GuidedTourButton2"), LinkButton)
            GuidedTourButton.Enabled = False
            GuidedTourButton.OnClientClick = Nothing
            GuidedTourButton.CssClass = "vPopOutMenuItem_Disabled"
            GuidedTourButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                GuidedTourButton.Visible = False
            End If
        End If

        If Not canSeeMobileClientManual Then
            Dim MobileClientManualButton As LinkButton = CType(RadMenu8.FindItemByValue("HelpTemplate").FindControl("MobileClientManualButton2"), LinkButton)
            MobileClientManualButton.Enabled = False
            MobileClientManualButton.OnClientClick = Nothing
            MobileClientManualButton.CssClass = "vPopOutMenuItem_Disabled"
            MobileClientManualButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                MobileClientManualButton.Visible = False
            End If
        End If

        If Not canSeeSecurityAdministratorsManual Then
            Dim SecurityAdminManualButton As LinkButton = CType(RadMenu8.FindItemByValue("HelpTemplate").FindControl("SecurityAdminManualButton2"), LinkButton)
            SecurityAdminManualButton.Enabled = False
            SecurityAdminManualButton.OnClientClick = Nothing
            SecurityAdminManualButton.CssClass = "vPopOutMenuItem_Disabled"
            SecurityAdminManualButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                SecurityAdminManualButton.Visible = False
            End If
        End If

        If Not canSeeWebAPIDocumentation Then
            Dim WebAPIDocumentationButton As LinkButton = CType(RadMenu8.FindItemByValue("HelpTemplate").FindControl("WebAPIDocumentationButton2"), LinkButton)
            WebAPIDocumentationButton.Enabled = False
            WebAPIDocumentationButton.OnClientClick = Nothing
            WebAPIDocumentationButton.CssClass = "vPopOutMenuItem_Disabled"
            WebAPIDocumentationButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                WebAPIDocumentationButton.Visible = False
            End If
        End If

        If Not canSeeOnlineHelp Then
            Dim OnlineHelpButton As LinkButton = CType(RadMenu8.FindItemByValue("HelpTemplate").FindControl("OnlineHelpButton2"), LinkButton)
            OnlineHelpButton.Enabled = False
            OnlineHelpButton.OnClientClick = Nothing
            OnlineHelpButton.CssClass = "vPopOutMenuItem_Disabled"
            OnlineHelpButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                OnlineHelpButton.Visible = False
            End If
        End If

        If Not canSeeRSLHelp Then
            Dim RemoteSessionLauncherHelpButton As LinkButton = CType(RadMenu8.FindItemByValue("HelpTemplate").FindControl("RemoteSessionLauncherHelpButton2"), LinkButton)
            RemoteSessionLauncherHelpButton.Enabled = False
            RemoteSessionLauncherHelpButton.OnClientClick = Nothing
            RemoteSessionLauncherHelpButton.CssClass = "vPopOutMenuItem_Disabled"
            RemoteSessionLauncherHelpButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                RemoteSessionLauncherHelpButton.Visible = False
            End If
        End If

        If Not canSeeWhatsNew Then
            Dim WhatsNewButton As LinkButton = CType(RadMenu8.FindItemByValue("HelpTemplate").FindControl("WhatsNewButton2"), LinkButton)
            WhatsNewButton.Enabled = False
            WhatsNewButton.OnClientClick = Nothing
            WhatsNewButton.CssClass = "vPopOutMenuItem_Disabled"
            WhatsNewButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                WhatsNewButton.Visible = False
            End If
        End If

        If Not canSeeBrowserExtensionManual Then
            Dim BrowserExtensionManualButton As LinkButton = CType(RadMenu8.FindItemByValue("HelpTemplate").FindControl("BrowserExtensionManualButton2"), LinkButton)
            BrowserExtensionManualButton.Enabled = False
            BrowserExtensionManualButton.OnClientClick = Nothing
            BrowserExtensionManualButton.CssClass = "vPopOutMenuItem_Disabled"
            BrowserExtensionManualButton.ToolTip = "This feature is not enabled for your account."
            If Session("DisableMenusWithNoAccess") = False Then
                BrowserExtensionManualButton.Visible = False
            End If
        End If

    End Sub

    Sub SetPinUnpinnedMenuState()
        If Session("NavigationMenuType") = "V" Then
            If Session("MenuPinned") = "True" Then
                VerticalMenu.Style.Add("width", "141px")
                iframeDiv.Style.Add("margin-left", "141px")
                ExpandCollapseDiv.Style.Add("width", "141px")
                GreyHeaderBar.Style.Add("margin-left", "141px")
                PinnedImage.Src = "/images/black-pinned-16.png"
            Else
                VerticalMenu.Style.Add("width", "36px")
                iframeDiv.Style.Add("margin-left", "36px")
                ExpandCollapseDiv.Style.Add("width", "36px")
                GreyHeaderBar.Style.Add("margin-left", "36px")
                PinnedImage.Src = "/images/black-unpinned-16.png"
            End If
        End If
    End Sub

End Class
