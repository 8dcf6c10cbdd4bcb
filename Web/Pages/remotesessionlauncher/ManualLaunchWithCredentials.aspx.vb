Imports System.Web
Imports System.Web.UI
Imports Telerik.Web.UI
Imports Passwordstate

Partial Class remotesessionlauncher_manuallaunchwithcredentials
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Runs on every request. The search box's host list is rebound before the postback check so it
    ''' still has data on postbacks. The one-time setup (session check, styling, API key, reason
    ''' panel and launcher availability) runs only on the first load.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        RadSearchBox1.DataSource = Host.QueryHostsForRemoteSessionLaunch("")
        RadSearchBox1.Filter = SearchBoxFilter.Contains
        RadSearchBox1.DataTextField = "CombinedHostName"
        RadSearchBox1.DataValueField = "HostID"

        If Not Page.IsPostBack Then
            Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)
            litHead.Text = Environment.NewLine & Common.ReturnCSSStyling()

            RadSearchBox1.Focus()

            ' The key read here is the one LaunchRemoteSession later uses to encrypt the
            ' connection string, so it is kept in a control that persists across postbacks.
            RemoteSessionAPIKey.Text = Authenticate.QueryUsersRemoteSessionAPIKey(HttpContext.Current.Session("UserID"))

            ' Whether a reason is required depends on the password list held in session. The
            ' panel's visibility is what both LaunchButton_Click and the audit message later test.
            If Not Password.QueryProvideAccessReasonStatus(Session("PasswordListID")) Then
                ProvideAccessReason.Visible = False
            Else
                ProvideAccessReason.Visible = True
            End If


            ' With no API key, launching is blocked on the server (button disabled) and on the
            ' client (click script cleared).
            If RemoteSessionAPIKey.Text = "" Then
                DescriptionLabel.Text = "Before you can use the Remote Session Launcher, you need to go to your Preferences page and create an API Key, and also install the Passwordstate Remote Session Launcher utility."
                ManualCredentials.Visible = False
                LaunchButton.Enabled = False
                LaunchButton.OnClientClick = Nothing
                LaunchButton.CssClass = "stLink2_Disabled"
            Else
                DescriptionLabel.Text = "Search or manually specify the Host Name, and other settings as required."
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds a launcher URL from the form and the session's current password record, writes an
    ''' audit entry, then registers a startup script that passes the URL and window geometry (taken
    ''' from the query string) to the client's openConnection function.
    ''' </summary>
    Public Sub LaunchRemoteSession()
        Dim url As String = ""
        Dim connection As String = ""
        Dim connectionString As String = ""
        Dim TreePath As String = ""
        Dim UserName As String = ""
        Dim Password As String = ""


        Dim width As String = Request.QueryString("width")
        Dim height As String = Request.QueryString("height")
        Dim top As String = Request.QueryString("top")
        Dim left As String = Request.QueryString("left")
        Dim HostNameText As String = ""

        HostNameText = HostName.Text

        ' A typed host name takes priority; the search box text is used only when the host name
        ' field is empty.
        If HostNameText = "" Then
            HostNameText = RadSearchBox1.Text
        End If

        Dim dt1 As DataTable = Passwordstate.Password.QueryPassword(Session("PasswordListID"), Session("PasswordID"))

        ' If several rows come back, the last row's values are the ones kept; if none do, the tree
        ' path and credentials stay empty.
        For Each dr As DataRow In dt1.Rows
            TreePath = dr("TreePath").ToString
            UserName = dr("UserName").ToString
            Password = dr("Password").ToString

            ' For RDP a bare account name is qualified with the host, e.g. host "srv01" and user
            ' "admin" give "srv01\admin"; names already containing a backslash are left unchanged.
            If RemoteConnectionType.SelectedValue = "RDP" Then
                If Not UserName.ToString.Contains("\") Then
                    UserName = HostNameText & "\" & UserName
                End If
            End If
        Next

        dt1.Dispose()


        ' A connection type not listed here leaves url empty, so the connection has no scheme
        ' prefix.
        Select Case RemoteConnectionType.SelectedValue
            Case "RDP"
                url = "psrdp://"
            Case "SSH"
                url = "psssh://"
            Case "Telnet"
                url = "pstln://"
            Case "VNC"
                url = "psvnc://"
        End Select

        ' Fields are joined with colons in a fixed order (host, port, parameters, user, password),
        ' e.g. "srv01:3389::srv01\admin:pw" when parameters is empty. The receiving launcher must
        ' split them in this same order.
        connectionString = HostNameText & ":" & RemoteConnectionPortNumber.Text & ":" & RemoteConnectionParameters.Text & ":" & UserName & ":" & Password

        ' The connection string is encrypted with the user's API key and the user ID separately
        ' with a fixed key. The two results are joined by a colon after the scheme.
        connection = url & Crypto.XOREncryption(RemoteSessionAPIKey.Text, connectionString) & ":" & Crypto.XOREncryption("9119", HttpContext.Current.Session("UserID"))

        Dim openWindowString As String = "openConnection('" & connection & "','" & HttpUtility.JavaScriptStringEncode(width) & "','" & HttpUtility.JavaScriptStringEncode(height) & "','" & HttpUtility.JavaScriptStringEncode(top) & "','" & HttpUtility.JavaScriptStringEncode(left) & "');"
        Dim auditMessage As String = HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") initiated a Manual Remote Session connection to Host '" & HostNameText & "' using credential '" & TreePath & " -> " & UserName & "'."

        ' The reason is appended only when the panel is shown, matching the check in
        ' LaunchButton_Click.
        If ProvideAccessReason.Visible = True Then
            auditMessage = auditMessage & " Reason = " & Reason.Text
        End If

        ' The audit entry is written before the script is registered, so if the audit call throws,
        ' no window is opened.
        Audit.AddHostAuditing("Remote Session Connection", auditMessage, Session("PasswordListID"), Session("PasswordID"), HostID.Text)

        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", openWindowString.ToString, True)
    End Sub

    Protected Sub LaunchButton_Click(sender As Object, e As System.EventArgs) Handles LaunchButton.Click
        ' Stops the launch with an alert when a reason is required but none has been entered.
        If ProvideAccessReason.Visible = True And Reason.Text = "" Then
            RadAjaxManager1.Alert("You must first specify a reason why you are using the Password record for a Remote Session.")
            Exit Sub
        End If

        LaunchRemoteSession()
    End Sub

    ''' <summary>
    ''' Each type change writes that type's default port (RDP 3389, SSH 22, Telnet 23, VNC 5901),
    ''' overwriting any port entered earlier.
    ''' </summary>
    Protected Sub RemoteConnectionType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RemoteConnectionType.SelectedIndexChanged
        If RemoteConnectionType.SelectedValue = "RDP" Then
            RemoteConnectionPortNumber.Text = "3389"
        End If

        If RemoteConnectionType.SelectedValue = "SSH" Then
            RemoteConnectionPortNumber.Text = "22"
        End If

        If RemoteConnectionType.SelectedValue = "Telnet" Then
            RemoteConnectionPortNumber.Text = "23"
        End If

        If RemoteConnectionType.SelectedValue = "VNC" Then
            RemoteConnectionPortNumber.Text = "5901"
        End If
    End Sub

    ''' <summary>
    ''' After the host details load, focus moves to the next field the user has to fill in.
    ''' </summary>
    Protected Sub QueryHostButton_Click(sender As Object, e As System.EventArgs) Handles QueryHostButton.Click
        QueryHostDetails()

        If ProvideAccessReason.Visible = True Then
            Reason.Focus()
        Else
            LaunchButton.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Loads the host whose ID is in HostID into the form. With several rows the last one wins;
    ''' with none, the fields keep their current values.
    ''' </summary>
    Public Sub QueryHostDetails()
        Dim dt1 As DataTable = Host.QueryHosts(HostID.Text, "", "", "", "", "", "", False)

        For Each dr As DataRow In dt1.Rows
            HostName.Text = dr("HostName").ToString()
            RemoteConnectionType.SelectedValue = dr("RemoteConnectionType")
            RemoteConnectionPortNumber.Text = dr("RemoteConnectionPortNumber").ToString()
            RemoteConnectionParameters.Text = dr("RemoteConnectionParameters").ToString()
        Next

        dt1.Dispose()
    End Sub

    Protected Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        ' When the page was opened from the passwords home page, the session's list ID is reset to
        ' the folder ID and the selected password is cleared, restoring that page's context before
        ' the window closes.
        If Request.QueryString("NavFrom") = "PasswordsHome" Then
            Session("PasswordListID") = Session("PasswordFolderID")
            Session.Remove("PasswordID")
        End If

        Dim script As String = "Close_Window();"
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "CloseWindow", script.ToString, True)
    End Sub

End Class
