Namespace Passwordstate

    Public Class Authenticate

        ''' <summary>
        ''' Loads the signed-in user's record into Session (one key a column; not the password or API keys), and the
        ''' Security Administrator roles that the user holds directly or through a security group.
        ''' </summary>
        Public Shared Sub QueryADAuthenticationDetails(UserID As String, LocalLoginAccount As Boolean, QueryRoles As Boolean)
            Dim Session As SessionState.HttpSessionState = HttpContext.Current.Session
            Dim UserRecord As DataTable = User.QueryUserDetails(UserID)
            If UserRecord.Rows.Count = 0 Then Exit Sub
            For Each Column As DataColumn In UserRecord.Columns
                If Column.ColumnName <> "Password" AndAlso Not Column.ColumnName.EndsWith("APIKey") Then Session(Column.ColumnName) = UserRecord.Rows(0)(Column)
            Next
            UserAccountPolicy.ApplyUserAccountPolicies(UserID)
            If Not QueryRoles Then Exit Sub
            Dim Roles As DataTable = Database.Query("SELECT * FROM [SecurityAdministrators] WHERE (UserSGType = 'User' AND UserSGID = ?) OR (UserSGType = 'SecurityGroup' AND UserSGID IN (SELECT CAST(SecurityGroupID AS TEXT) FROM [SecurityGroupsMembership] WHERE UserID = ?))", UserID, UserID)
            Session("UserIsAdministrator") = Roles.Rows.Count > 0
            For Each Column As DataColumn In Roles.Columns
                If Column.ColumnName.StartsWith("Role_") Then
                    Session(Column.ColumnName) = Roles.Select(Column.ColumnName & " = True").Length > 0
                End If
            Next
        End Sub

        ''' <summary>
        ''' Checks a local login account's password against its stored hash ([Users].Password, see HashPassword); a disabled
        ''' account fails. LocalLoginAccount: the caller's flag (True: a local account), not needed for the check.
        ''' </summary>
        Public Shared Function AuthenticateUser(UserName As String, Password As String, LocalLoginAccount As Boolean) As Boolean
            Dim UserRecord As DataTable = Database.Query("SELECT Password, Enabled FROM [Users] WHERE UserID = ?", UserName)
            If UserRecord.Rows.Count = 0 OrElse UserRecord.Rows(0)("Enabled") = False Then Return False
            Dim Stored As String = UserRecord.Rows(0)("Password")
            If Not Stored.Contains(":") Then Return False
            Return HashPassword(Password, Convert.FromBase64String(Stored.Split(":"c)(0))) = Stored
        End Function

        ''' <summary>The stored form of a local account's password: "salt:hash" (Base64; PBKDF2, 10000 rounds). A new salt when none is given.</summary>
        Public Shared Function HashPassword(Password As String, Optional Salt As Byte() = Nothing) As String
            If Salt Is Nothing Then
                ReDim Salt(15)
                Security.Cryptography.RandomNumberGenerator.Create().GetBytes(Salt)
            End If
            Using Pbkdf2 As New Security.Cryptography.Rfc2898DeriveBytes(Password, Salt, 10000)
                Return Convert.ToBase64String(Salt) & ":" & Convert.ToBase64String(Pbkdf2.GetBytes(32))
            End Using
        End Function

        ''' <summary>Sets Session("DuoUserName") to the user's Duo username ("" when the user or the name is unknown).</summary>
        Public Shared Sub QueryDuoUserName(UserID As String)
            HttpContext.Current.Session("DuoUserName") = "" & Database.Scalar("SELECT DuoUserName FROM [Users] WHERE UserID = ?", UserID)
        End Sub

        ''' <summary>
        ''' Records a failed login attempt: counts it in Session("LoginFailureCount") (the pages compare it with the brute-force
        ''' limit), audits it and alerts the account's e-mail address.
        ''' </summary>
        Public Shared Sub SendFailedLoginAttemptAlert(UserID As String, AuthenticationMethod As String)
            HttpContext.Current.Session("LoginFailureCount") += 1
            Dim Description As String = "Failed '" & AuthenticationMethod & "' login attempt for UserID '" & UserID & "' from the IP Address '" & Common.GetIPAddress() & "'."
            Audit.AddAuditing("Login Attempt Failed", Description, 0, 0)
            Dim EmailAddress As String = "" & Database.Scalar("SELECT EmailAddress FROM [Users] WHERE UserID = ?", UserID)
            If EmailAddress <> "" Then Email.SendEmail(EmailAddress, "Failed Login Attempt", HttpUtility.HtmlEncode(Description))
        End Sub

    End Class

End Namespace
