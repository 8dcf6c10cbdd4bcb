Imports System.DirectoryServices
Imports System.Web.Configuration

Namespace Passwordstate

    Public Class Setup

        ''' <summary>
        ''' Joins the two split secrets (web.config appSettings Secret1 and Secret2, made at the first join) into the key that
        ''' the business layer encrypts data with at rest.
        ''' </summary>
        Public Shared Sub JoinSplitSecrets()
            Dim Secret1 As String = AppSetting("Secret1")
            Dim Secret2 As String = AppSetting("Secret2")
            If String.IsNullOrEmpty(Secret1) OrElse String.IsNullOrEmpty(Secret2) Then
                Secret1 = NewSecret() : Secret2 = NewSecret()
                Dim Config As Configuration = WebConfigurationManager.OpenWebConfiguration("~")
                Config.AppSettings.Settings.Remove("Secret1") : Config.AppSettings.Settings.Add("Secret1", Secret1)
                Config.AppSettings.Settings.Remove("Secret2") : Config.AppSettings.Settings.Add("Secret2", Secret2)
                Config.Save(ConfigurationSaveMode.Modified)
            End If
            HttpRuntime.Cache("EncryptionKey") = JoinSecrets({Secret1, Secret2})
        End Sub

        ''' <summary>The FIPS-mode join: the same two secrets, joined the same way.</summary>
        Public Shared Sub JoinSplitSecrets_FIPS()
            JoinSplitSecrets()
        End Sub

        ''' <summary>Loads the setup stage (web.config appSettings SetupStage) into Session("SetupStage").</summary>
        Public Shared Sub Read_SetupStage()
            HttpContext.Current.Session("SetupStage") = AppSetting("SetupStage")
        End Sub

        ''' <summary>Moves setup on to the given stage: saved in web.config and in Session.</summary>
        Public Shared Sub Update_SetupStage(SetupStage As String)
            Dim Config As Configuration = WebConfigurationManager.OpenWebConfiguration("~")
            Config.AppSettings.Settings.Remove("SetupStage") : Config.AppSettings.Settings.Add("SetupStage", SetupStage)
            Config.Save(ConfigurationSaveMode.Modified)
            HttpContext.Current.Session("SetupStage") = SetupStage
            UpdateInstallLogFile("Setup stage set to " & SetupStage & ".")
        End Sub

        ''' <summary>Appends a time-stamped line to the install log, App_Data/InstallLog.txt.</summary>
        Public Shared Sub UpdateInstallLogFile(LogText As String)
            IO.File.AppendAllText(HttpContext.Current.Server.MapPath("~/App_Data/InstallLog.txt"), Now.ToString("yyyy-MM-dd HH:mm:ss") & "  " & LogText & Environment.NewLine)
        End Sub

        ''' <summary>
        ''' Session("FIPSMode"): whether the system allows only FIPS-validated algorithms (the Windows policy as the framework
        ''' reads it, or the Linux kernel's FIPS mode).
        ''' </summary>
        Public Shared Sub QueryFIPSMode()
            Const KernelFIPS As String = "/proc/sys/crypto/fips_enabled"
            HttpContext.Current.Session("FIPSMode") = Security.Cryptography.CryptoConfig.AllowOnlyFipsAlgorithms OrElse (IO.File.Exists(KernelFIPS) AndAlso IO.File.ReadAllText(KernelFIPS).Trim() = "1")
        End Sub

        ''' <summary>
        ''' Registers the licences with their registration key. No key can be checked here (the key algorithm is not part of
        ''' the application), so every key is refused: the refusal is logged and shown, and setup stays at its stage.
        ''' </summary>
        Public Shared Sub RegisterPasswordstate(LicenseType As String, RegistrationName As String, NoLicenses As String, ExpiresOn As String, RegistrationKey As String, DuringSetup As Boolean)
            UpdateInstallLogFile("Registration of " & NoLicenses & " " & LicenseType & " for '" & RegistrationName & "' refused: the Registration Key is not valid.")
            CType(HttpContext.Current.Handler, Page).ClientScript.RegisterStartupScript(GetType(Setup), "RegistrationRefused",
                "alert('The Registration Key is not valid for these registration details, so the registration has not been completed.');", True)
        End Sub

        ''' <summary>Saves the domain given during setup as the default AD domain, with its "Read" account (password encrypted).</summary>
        Public Shared Sub UpdateADSettings(ADDomainNetBIOS As String, ADDomainLDAP As String, ADReadUserID As String, ADReadPassword As String)
            Database.Execute("INSERT INTO [ADDomains] (ADDomainNetBIOS, ADDomainLDAP, DefaultDomain, ADReadUserID, ADReadPassword) VALUES (?, ?, ?, ?, ?)",
                             ADDomainNetBIOS, ADDomainLDAP, True, ADReadUserID, Crypto.Encrypt(ADReadPassword))
        End Sub

        ''' <summary>The directory object of a Windows user ("DOMAIN\name"), searched under an LDAP path ("" = the whole directory); Nothing if none.</summary>
        Public Shared Function QueryADUser(ADDomainLDAP As String, UserID As String) As SearchResult
            Using Searcher As New DirectorySearcher(New DirectoryEntry("LDAP://" & ADDomainLDAP)) With {.Filter = "(sAMAccountName=" & UserID.Split("\"c).Last() & ")"}
                Return Searcher.FindOne()
            End Using
        End Function

        ''' <summary>Creates the first user account as a Security Administrator holding every administrator role, and audits it.</summary>
        Public Shared Sub CreateAdminAccount(UserID As String, FirstName As String, Surname As String, EmailAddress As String)
            Database.Execute("INSERT INTO [Users] (UserID, FirstName, Surname, EmailAddress) VALUES (?, ?, ?, ?)", UserID, FirstName, Surname, EmailAddress)
            Database.Execute("INSERT INTO [SecurityAdministrators] (UserSGType, UserSGID, UserSecurityGroup, Role_ADDomains, Role_Auditing, Role_BadPasswords, " &
                             "Role_EmailTemplates, Role_EmergencyAccess, Role_ExportPasswords, Role_Licensing, Role_PasswordGenerator, Role_PasswordLists, " &
                             "Role_PasswordStrengthPolicy, Role_Reporting, Role_SecurityAdministrators, Role_SecurityGroups, Role_SystemSettings, Role_UserAccounts) " &
                             "VALUES ('User', ?, ?, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1)", UserID, FirstName & " " & Surname)
            Audit.AddAuditing("User Account Added", "Setup created the account " & UserID & " (" & FirstName & " " & Surname & ") as a Security Administrator with all administrator roles.", 0, 0)
        End Sub

        ''' <summary>
        ''' An appSettings value as web.config holds it now. Under Mono the application's own save of web.config does not
        ''' restart it (or not always), and ConfigurationManager.AppSettings keeps the values read before.
        ''' </summary>
        Private Shared Function AppSetting(Key As String) As String
            Return "" & WebConfigurationManager.OpenWebConfiguration("~").AppSettings.Settings(Key)?.Value
        End Function

        Friend Shared Function NewSecret() As String
            Dim Bytes(31) As Byte
            Security.Cryptography.RandomNumberGenerator.Create().GetBytes(Bytes)
            Return Convert.ToBase64String(Bytes)
        End Function

        ''' <summary>The key joined from two split secrets.</summary>
        Friend Shared Function JoinSecrets(Secrets As String()) As Byte()
            Dim Part1 As Byte() = Convert.FromBase64String(Secrets(0)), Part2 As Byte() = Convert.FromBase64String(Secrets(1))
            Return Part1.Select(Function(b, i) CByte(b Xor Part2(i))).ToArray()
        End Function

    End Class

End Namespace
