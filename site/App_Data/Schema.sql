-- The site's database (SQLite), applied at application start (CREATE TABLE IF NOT EXISTS).
-- Names are the ones the code reads (given SQL, DataRow/Eval reads, Session keys).
-- Types: BOOLEAN is used for flags on purpose (SQLite NUMERIC affinity, stored as 0/1): System.Data.SQLite
-- reads a column declared BOOLEAN as System.Boolean, which the pages' `= True`, `= "False"`, `.ToString() == "True"`
-- and Convert.ToBoolean all accept; an INTEGER 1 fails `= True` (VB: True is -1) and throws on `= "True"`.
-- Columns that Session_Start / login copy into Session are NOT NULL with a default: a DBNull in Session
-- throws on the pages' `<> ""` comparisons. Dates are TEXT ('yyyy-MM-dd HH:mm:ss'); '' = none where the page tests "".

-- [SystemSettings]: one row; every column is copied into Session under its name (SystemSetting.QuerySystemSettings).
-- Read by: 018 (given SQL UPDATE NewVersionNo/NewBuildNo/LastUpdateCheck; most keys), 002, 005, 013, 014, 021, 025, 030, 033, 035, 038, 040, 042, 044, 048, 049 (service loads settings)
CREATE TABLE IF NOT EXISTS [SystemSettings] (
    SystemSettingID INTEGER PRIMARY KEY,
    NewVersionNo TEXT NOT NULL DEFAULT '',
    NewBuildNo TEXT NOT NULL DEFAULT '',
    LastUpdateCheck TEXT NOT NULL DEFAULT '',
    Version TEXT NOT NULL DEFAULT '7',
    BuildNo TEXT NOT NULL DEFAULT '7721',
    ProposedBuildNo TEXT NOT NULL DEFAULT '',
    ShowBuilNoToAllUsers BOOLEAN NOT NULL DEFAULT 1,
    CheckForNewUpdates INTEGER NOT NULL DEFAULT 0,
    ShowNewBuildsTo INTEGER NOT NULL DEFAULT 0,
    ProxyServer TEXT NOT NULL DEFAULT '',
    ProxyUserName TEXT NOT NULL DEFAULT '',
    ProxyPassword TEXT NOT NULL DEFAULT '',
    PageTitle TEXT NOT NULL DEFAULT '',
    DialogTitle TEXT NOT NULL DEFAULT '',
    DialogLogoFileName TEXT NOT NULL DEFAULT '',
    CustomLogoFileName TEXT NOT NULL DEFAULT '',
    BaseColor TEXT NOT NULL DEFAULT '#2A6EBB',
    BackgroundColor TEXT NOT NULL DEFAULT '#FFFFFF',
    NavigationMenuType TEXT NOT NULL DEFAULT 'H',
    DisableMenusWithNoAccess BOOLEAN NOT NULL DEFAULT 0,
    TrackingCodePosition INTEGER NOT NULL DEFAULT 0,
    CultureInfo TEXT NOT NULL DEFAULT 'en-US',
    ForceSSL BOOLEAN NOT NULL DEFAULT 0,
    InactivityTimeout INTEGER NOT NULL DEFAULT 20,
    RemoteInactivityTimeout INTEGER NOT NULL DEFAULT 20,
    BruteForceAttempts INTEGER NOT NULL DEFAULT 5,
    FormsBasedAuthentication BOOLEAN NOT NULL DEFAULT 0,
    DisableFormsPasswordResets BOOLEAN NOT NULL DEFAULT 0,
    ShowDomainsLoginScreens BOOLEAN NOT NULL DEFAULT 0,
    AutoPopManualUserID BOOLEAN NOT NULL DEFAULT 0,
    ADAnonymousEnabled BOOLEAN NOT NULL DEFAULT 0,
    AllowADActions BOOLEAN NOT NULL DEFAULT 0,
    DuoIntegrationKey TEXT NOT NULL DEFAULT '',
    DuoSecretKey TEXT NOT NULL DEFAULT '',
    DuoAPIHostName TEXT NOT NULL DEFAULT '',
    DuoUsernameReadOnly BOOLEAN NOT NULL DEFAULT 0,
    PassiveNode BOOLEAN NOT NULL DEFAULT 0,
    SendHAAccessEmail INTEGER NOT NULL DEFAULT 0,
    MaintenanceModeUserID TEXT NOT NULL DEFAULT '',
    PolicyAlertOption TEXT NOT NULL DEFAULT '',
    DisableGuidedTour BOOLEAN NOT NULL DEFAULT 0,
    AutoClearClipboard TEXT NOT NULL DEFAULT '',
    AutoHidePasswords TEXT NOT NULL DEFAULT '',
    AutoHidePasswordsComplexity TEXT NOT NULL DEFAULT '',
    AutoHidePasswordsLength TEXT NOT NULL DEFAULT '',
    BadPasswordStrengthIndicator TEXT NOT NULL DEFAULT '',
    UseRegExMatchingBadPasswords BOOLEAN NOT NULL DEFAULT 0,
    PreventPersonalGenerator BOOLEAN NOT NULL DEFAULT 0,
    PreventGeneratorChange BOOLEAN NOT NULL DEFAULT 0,
    DefaultPasswordGenerator INTEGER NOT NULL DEFAULT 0,
    PasswordGeneratorAPIKey TEXT NOT NULL DEFAULT '',
    ExportSharedPasswordLists BOOLEAN NOT NULL DEFAULT 0,
    APR_Shared_Enabled BOOLEAN NOT NULL DEFAULT 0,
    SyncLinkedPasswordDeleteStatus BOOLEAN NOT NULL DEFAULT 0,
    MailServer TEXT NOT NULL DEFAULT '127.0.0.1',
    MailServerPort INTEGER NOT NULL DEFAULT 25,
    FromEmailAddress TEXT NOT NULL DEFAULT 'passwords@localhost',
    MB_Password TEXT NOT NULL DEFAULT '',
    BrowserBuildNo TEXT NOT NULL DEFAULT '',
    MobileBuildNo TEXT NOT NULL DEFAULT '',
    InstallDate TEXT NOT NULL DEFAULT (datetime('now', 'localtime')),
    NewBuildInfoURL TEXT NOT NULL DEFAULT 'http://127.0.0.1:9/NewBuildInfo.xml',
    UsageTrackingCode TEXT NOT NULL DEFAULT '',
    AllowBrowserExtension BOOLEAN NOT NULL DEFAULT 1,
    BackupsEnabled BOOLEAN NOT NULL DEFAULT 0,
    BackupStartTime TEXT NOT NULL DEFAULT '',
    BackupInterval INTEGER NOT NULL DEFAULT 1,
    BackupFilePath TEXT NOT NULL DEFAULT '',
    BackupsToKeep INTEGER NOT NULL DEFAULT 7,
    BackupStatus TEXT NOT NULL DEFAULT '',
    BackupFileName TEXT NOT NULL DEFAULT '',
    BackupSuccess BOOLEAN NOT NULL DEFAULT 1,
    BackupFailure BOOLEAN NOT NULL DEFAULT 1,
    EnableADSync BOOLEAN NOT NULL DEFAULT 0,
    ADSyncInterval INTEGER NOT NULL DEFAULT 60,
    ADSyncAutoAddUsers BOOLEAN NOT NULL DEFAULT 0,
    SyncADEnabledStatus BOOLEAN NOT NULL DEFAULT 0,
    DelayPasswordResetTasks INTEGER NOT NULL DEFAULT 0,
    PasswordResetResults BOOLEAN NOT NULL DEFAULT 1,
    DiscoveryJobResults BOOLEAN NOT NULL DEFAULT 1,
    HBPingRequests INTEGER NOT NULL DEFAULT 2,
    HBPingTimeout INTEGER NOT NULL DEFAULT 1000,
    HBOpenPortTimeout INTEGER NOT NULL DEFAULT 1000,
    AuthenticationOption TEXT NOT NULL DEFAULT '0',
    DeniedIPAuthOption TEXT NOT NULL DEFAULT '5',
    MobileAuthenticationOption TEXT NOT NULL DEFAULT '0',
    UseMailboxtoSend BOOLEAN NOT NULL DEFAULT 0,
    MobileLogoFileName TEXT NOT NULL DEFAULT ''
);
INSERT OR IGNORE INTO [SystemSettings] (SystemSettingID) VALUES (1);

-- [Users]: UserID is the 'DOMAIN\name' text key (Session("UserID")); local accounts have no '\'.
-- Session-loaded columns (by name) at sign-in (Authenticate.QueryADAuthenticationDetails, part 025) / Session_Start (Windows sign-in).
-- Read by: 001/018 (ReturnRSLScreen), 018 (FirstName, Surname, UserNavigationMenuType, ClickToOpenNavMenu, MenuPinned, HideNodes, FormsPassReset, UAPAccepted, APIKey),
-- 014/042 (ShowTour, Notes_Visible, RecentActivity_Visible, ShowAccountTypeLabel), 017/030/032/035 (FirstName, Surname), 034 (HP_PasswordListID, HomePageIsFolder),
-- 035/038 (UserCultureInfo), 025 (Password, LastLoginDate, DuoUserName, ResetPasswordFirstLogon), 032 (RemoteSessionAPIKey), 017 (QueryUsersForExporting)
CREATE TABLE IF NOT EXISTS [Users] (
    UserID TEXT PRIMARY KEY COLLATE NOCASE,
    FirstName TEXT NOT NULL DEFAULT '',
    Surname TEXT NOT NULL DEFAULT '',
    EmailAddress TEXT NOT NULL DEFAULT '',
    Password TEXT NOT NULL DEFAULT '',
    ResetPasswordFirstLogon BOOLEAN NOT NULL DEFAULT 0,
    FormsPassReset TEXT NOT NULL DEFAULT '',
    LastLoginDate TEXT NOT NULL DEFAULT '',
    APIKey TEXT NOT NULL DEFAULT '',
    RemoteSessionAPIKey TEXT NOT NULL DEFAULT '',
    DuoUserName TEXT NOT NULL DEFAULT '',
    UAPAccepted BOOLEAN NOT NULL DEFAULT 0,
    ReturnRSLScreen BOOLEAN NOT NULL DEFAULT 0,
    UserNavigationMenuType TEXT NOT NULL DEFAULT '',
    ClickToOpenNavMenu BOOLEAN NOT NULL DEFAULT 0,
    MenuPinned BOOLEAN NOT NULL DEFAULT 0,
    HideNodes BOOLEAN NOT NULL DEFAULT 0,
    HP_PasswordListID INTEGER NOT NULL DEFAULT 0,
    HomePageIsFolder BOOLEAN NOT NULL DEFAULT 0,
    ShowTour BOOLEAN NOT NULL DEFAULT 1,
    Notes_Visible BOOLEAN NOT NULL DEFAULT 1,
    RecentActivity_Visible BOOLEAN NOT NULL DEFAULT 1,
    ShowAccountTypeLabel BOOLEAN NOT NULL DEFAULT 0,
    UserCultureInfo TEXT NOT NULL DEFAULT '',
    AuthenticateUsingOption TEXT NOT NULL DEFAULT '19',
    Enabled BOOLEAN NOT NULL DEFAULT 1,
    RememberLastPasswordList BOOLEAN NOT NULL DEFAULT 1,
    CollapseTree BOOLEAN NOT NULL DEFAULT 1,
    NavTreeNodeLimit TEXT NOT NULL DEFAULT '0',
    PasswordVisibility BOOLEAN NOT NULL DEFAULT 1,
    AutoGeneratePasswords BOOLEAN NOT NULL DEFAULT 1,
    EnableSearchStickiness BOOLEAN NOT NULL DEFAULT 0,
    ShowActionsToolbar BOOLEAN NOT NULL DEFAULT 1,
    SortPasswordListGrids TEXT NOT NULL DEFAULT 'Title ASC',
    SortHomeFolderGrids TEXT NOT NULL DEFAULT 'PasswordList ASC',
    DefaultPasswordListTemplate INTEGER NOT NULL DEFAULT 0,
    DefaultPasswordListTemplatePermissions INTEGER NOT NULL DEFAULT 0,
    UserBaseColor TEXT NOT NULL DEFAULT '',
    UserBackgroundColor TEXT NOT NULL DEFAULT '',
    OTPType TEXT NOT NULL DEFAULT 'TOTP',
    TOTPTimeStep TEXT NOT NULL DEFAULT '30',
    TOTPClockDrift TEXT NOT NULL DEFAULT '0',
    HOTPUserCounter TEXT NOT NULL DEFAULT '0',
    HOTPOTPDigits TEXT NOT NULL DEFAULT '6',
    OTPSecretKey TEXT NOT NULL DEFAULT '',
    RADIUSUserName TEXT NOT NULL DEFAULT '',
    SecurIDUserID TEXT NOT NULL DEFAULT '',
    AuthAnvilUsername TEXT NOT NULL DEFAULT '',
    SafeNetUsername TEXT NOT NULL DEFAULT '',
    MobileMaxRecords TEXT NOT NULL DEFAULT '50',
    MobileAccessPin TEXT NOT NULL DEFAULT '',
    BEAutoLogoutAfterClose BOOLEAN NOT NULL DEFAULT 0,
    BEAutoLogoutIdle TEXT NOT NULL DEFAULT '0',
    NavigationPaneWidth INTEGER NOT NULL DEFAULT 0
);

-- [SecurityGroups] + membership. Read by: 027 (SecurityGroup.QueryIfUserExistsInSecurityGroupsMembership; UserSGID), 017 (ExportSecurityGroupsMemberships_Admin), 009 (bulk permissions), 049 (AD sync)
CREATE TABLE IF NOT EXISTS [SecurityGroups] (
    SecurityGroupID INTEGER PRIMARY KEY AUTOINCREMENT,
    SecurityGroupName TEXT NOT NULL
);
CREATE TABLE IF NOT EXISTS [SecurityGroupsMembership] (
    SecurityGroupID INTEGER NOT NULL REFERENCES [SecurityGroups] (SecurityGroupID),
    UserID TEXT NOT NULL COLLATE NOCASE REFERENCES [Users] (UserID),
    PRIMARY KEY (SecurityGroupID, UserID)
);

-- [SecurityAdministrators]: one row per user or security group holding admin roles. A signed-in user's Session Role_* = OR over
-- their own row and their groups' rows; UserIsAdministrator = any row applies. Read by: 027 (QuerySecurityAdmins / UpdateSecurityAdministratorRole),
-- 007/017/019/021/027 (Session Role_*), 017 (SecurityAdministratorsReport_Admin), 018/022 (UserIsAdministrator)
CREATE TABLE IF NOT EXISTS [SecurityAdministrators] (
    SecurityAdminID INTEGER PRIMARY KEY AUTOINCREMENT,
    UserSGType TEXT NOT NULL,
    UserSGID TEXT NOT NULL,
    UserSecurityGroup TEXT NOT NULL DEFAULT '',
    Role_ADDomains BOOLEAN NOT NULL DEFAULT 0,
    Role_Auditing BOOLEAN NOT NULL DEFAULT 0,
    Role_BadPasswords BOOLEAN NOT NULL DEFAULT 0,
    Role_EmailTemplates BOOLEAN NOT NULL DEFAULT 0,
    Role_EmergencyAccess BOOLEAN NOT NULL DEFAULT 0,
    Role_ExportPasswords BOOLEAN NOT NULL DEFAULT 0,
    Role_Licensing BOOLEAN NOT NULL DEFAULT 0,
    Role_PasswordGenerator BOOLEAN NOT NULL DEFAULT 0,
    Role_PasswordLists BOOLEAN NOT NULL DEFAULT 0,
    Role_PasswordStrengthPolicy BOOLEAN NOT NULL DEFAULT 0,
    Role_Reporting BOOLEAN NOT NULL DEFAULT 0,
    Role_SecurityAdministrators BOOLEAN NOT NULL DEFAULT 0,
    Role_SecurityGroups BOOLEAN NOT NULL DEFAULT 0,
    Role_SystemSettings BOOLEAN NOT NULL DEFAULT 0,
    Role_UserAccounts BOOLEAN NOT NULL DEFAULT 0
);

-- [PasswordLists]: the navigation tree's nodes, folders AND password lists, in one ID space (see datamodel.md "Navigation tree"):
-- a folder is a row with IsFolder = 1. ParentID = PasswordListID of the parent folder (0 = root). TreePath = path of the parent
-- folders, '\' at the root, '\IT\Web' below (full path = TreePath & '\' & PasswordList, see 038 ReturnTreePath / 014 ReturnFullTreePath).
-- Read by: 001 (given SQL: PasswordListID, PasswordList; fid permalink), 035 (given SQL join), 003, 004, 006, 011, 014, 031, 032, 034, 038, 042
-- Added for 004/006/031: ManualPermissions (folders), the list options of the details and API Key tabs (named as their controls), and the
-- Customize Fields settings <Field>_Visible / <Field>_Required (standard and generic fields), GenericFieldN_Label, GenericFieldNFieldType (1 = Text).
CREATE TABLE IF NOT EXISTS [PasswordLists] (
    PasswordListID INTEGER PRIMARY KEY AUTOINCREMENT,
    PasswordList TEXT NOT NULL,
    Description TEXT NOT NULL DEFAULT '',
    IsFolder BOOLEAN NOT NULL DEFAULT 0,
    ParentID INTEGER NOT NULL DEFAULT 0,
    TreePath TEXT NOT NULL DEFAULT '\',
    PrivatePasswordList BOOLEAN NOT NULL DEFAULT 0,
    ImageFileName TEXT NOT NULL DEFAULT '',
    Guide TEXT NOT NULL DEFAULT '',
    ShowGuide BOOLEAN NOT NULL DEFAULT 0,
    PropagatePermissions BOOLEAN NOT NULL DEFAULT 0,
    PreventDragDrop BOOLEAN NOT NULL DEFAULT 0,
    PasswordStrengthPolicyID INTEGER NOT NULL DEFAULT 0,
    PasswordGeneratorID INTEGER NOT NULL DEFAULT 0,
    ProvideAccessReason BOOLEAN NOT NULL DEFAULT 0,
    HidePasswords BOOLEAN NOT NULL DEFAULT 0,
    PasswordResetEnabled BOOLEAN NOT NULL DEFAULT 0,
    ManualPermissions BOOLEAN NOT NULL DEFAULT 0,
    AllowExport BOOLEAN NOT NULL DEFAULT 0,
    TimeBasedAccessRequired BOOLEAN NOT NULL DEFAULT 0,
    HandshakeApprovalRequired BOOLEAN NOT NULL DEFAULT 0,
    CodePage TEXT NOT NULL DEFAULT '',
    PreventPasswordReuse INTEGER NOT NULL DEFAULT 0,
    AuthenticationType INTEGER NOT NULL DEFAULT 0,
    AuthenticationPerSession BOOLEAN NOT NULL DEFAULT 0,
    ForcePasswordGenerator BOOLEAN NOT NULL DEFAULT 0,
    PreventBadPasswordUse BOOLEAN NOT NULL DEFAULT 0,
    PreventExpiryDateModification BOOLEAN NOT NULL DEFAULT 0,
    SetExpiryDate INTEGER NOT NULL DEFAULT 0,
    ResetExpiryDate INTEGER NOT NULL DEFAULT 0,
    ShowActiveDirectoryActions BOOLEAN NOT NULL DEFAULT 0,
    EnablePasswordResetSchedule BOOLEAN NOT NULL DEFAULT 0,
    PasswordResetTime TEXT NOT NULL DEFAULT '00:00',
    AddDaysToExpiryDate INTEGER NOT NULL DEFAULT 90,
    APIKey TEXT NOT NULL DEFAULT '',
    API_RetrievePasswords BOOLEAN NOT NULL DEFAULT 1,
    API_UpdatePasswords BOOLEAN NOT NULL DEFAULT 1,
    API_AddPasswords BOOLEAN NOT NULL DEFAULT 1,
    API_RetrieveHistory BOOLEAN NOT NULL DEFAULT 1,
    API_ReturnBlankPasswords BOOLEAN NOT NULL DEFAULT 0,
    API_ReturnBlankPasswordsGenericFields BOOLEAN NOT NULL DEFAULT 0,
    APIAllowedIPRanges TEXT NOT NULL DEFAULT '',
    UserName_Visible BOOLEAN NOT NULL DEFAULT 1,
    UserName_Required BOOLEAN NOT NULL DEFAULT 0,
    Description_Visible BOOLEAN NOT NULL DEFAULT 1,
    Description_Required BOOLEAN NOT NULL DEFAULT 0,
    AccountType_Visible BOOLEAN NOT NULL DEFAULT 1,
    AccountType_Required BOOLEAN NOT NULL DEFAULT 0,
    URL_Visible BOOLEAN NOT NULL DEFAULT 1,
    URL_Required BOOLEAN NOT NULL DEFAULT 0,
    Password_Visible BOOLEAN NOT NULL DEFAULT 1,
    Password_Required BOOLEAN NOT NULL DEFAULT 0,
    PasswordStrength_Visible BOOLEAN NOT NULL DEFAULT 1,
    PasswordStrength_Required BOOLEAN NOT NULL DEFAULT 0,
    ExpiryDate_Visible BOOLEAN NOT NULL DEFAULT 1,
    ExpiryDate_Required BOOLEAN NOT NULL DEFAULT 0,
    Notes_Visible BOOLEAN NOT NULL DEFAULT 1,
    Notes_Required BOOLEAN NOT NULL DEFAULT 0,
    GenericField1_Visible BOOLEAN NOT NULL DEFAULT 0,
    GenericField1_Required BOOLEAN NOT NULL DEFAULT 0,
    GenericField1_Label TEXT NOT NULL DEFAULT 'Generic Field 1',
    GenericField1FieldType INTEGER NOT NULL DEFAULT 1,
    GenericField2_Visible BOOLEAN NOT NULL DEFAULT 0,
    GenericField2_Required BOOLEAN NOT NULL DEFAULT 0,
    GenericField2_Label TEXT NOT NULL DEFAULT 'Generic Field 2',
    GenericField2FieldType INTEGER NOT NULL DEFAULT 1,
    GenericField3_Visible BOOLEAN NOT NULL DEFAULT 0,
    GenericField3_Required BOOLEAN NOT NULL DEFAULT 0,
    GenericField3_Label TEXT NOT NULL DEFAULT 'Generic Field 3',
    GenericField3FieldType INTEGER NOT NULL DEFAULT 1,
    GenericField4_Visible BOOLEAN NOT NULL DEFAULT 0,
    GenericField4_Required BOOLEAN NOT NULL DEFAULT 0,
    GenericField4_Label TEXT NOT NULL DEFAULT 'Generic Field 4',
    GenericField4FieldType INTEGER NOT NULL DEFAULT 1,
    GenericField5_Visible BOOLEAN NOT NULL DEFAULT 0,
    GenericField5_Required BOOLEAN NOT NULL DEFAULT 0,
    GenericField5_Label TEXT NOT NULL DEFAULT 'Generic Field 5',
    GenericField5FieldType INTEGER NOT NULL DEFAULT 1,
    GenericField6_Visible BOOLEAN NOT NULL DEFAULT 0,
    GenericField6_Required BOOLEAN NOT NULL DEFAULT 0,
    GenericField6_Label TEXT NOT NULL DEFAULT 'Generic Field 6',
    GenericField6FieldType INTEGER NOT NULL DEFAULT 1,
    GenericField7_Visible BOOLEAN NOT NULL DEFAULT 0,
    GenericField7_Required BOOLEAN NOT NULL DEFAULT 0,
    GenericField7_Label TEXT NOT NULL DEFAULT 'Generic Field 7',
    GenericField7FieldType INTEGER NOT NULL DEFAULT 1,
    GenericField8_Visible BOOLEAN NOT NULL DEFAULT 0,
    GenericField8_Required BOOLEAN NOT NULL DEFAULT 0,
    GenericField8_Label TEXT NOT NULL DEFAULT 'Generic Field 8',
    GenericField8FieldType INTEGER NOT NULL DEFAULT 1,
    GenericField9_Visible BOOLEAN NOT NULL DEFAULT 0,
    GenericField9_Required BOOLEAN NOT NULL DEFAULT 0,
    GenericField9_Label TEXT NOT NULL DEFAULT 'Generic Field 9',
    GenericField9FieldType INTEGER NOT NULL DEFAULT 1,
    GenericField10_Visible BOOLEAN NOT NULL DEFAULT 0,
    GenericField10_Required BOOLEAN NOT NULL DEFAULT 0,
    GenericField10_Label TEXT NOT NULL DEFAULT 'Generic Field 10',
    GenericField10FieldType INTEGER NOT NULL DEFAULT 1
);

-- [Passwords]. Password and the GenericFieldN flagged encrypted are stored encrypted (see datamodel.md); queries hand them back decrypted.
-- Read by: 001 (given SQL: PasswordID, PasswordListID, Title, Deleted), 035 (given SQL: PasswordID, Title, PasswordListID, LinkID),
-- 013/032 (Password.QueryPassword), 014 (3 password grids), 042 (password grid, GenericField1..10), 005/030 (add/edit), 011 (copy/move/link), 017 (reports)
CREATE TABLE IF NOT EXISTS [Passwords] (
    PasswordID INTEGER PRIMARY KEY AUTOINCREMENT,
    PasswordListID INTEGER NOT NULL REFERENCES [PasswordLists] (PasswordListID),
    Title TEXT NOT NULL DEFAULT '',
    UserName TEXT NOT NULL DEFAULT '',
    Description TEXT NOT NULL DEFAULT '',
    Password TEXT NOT NULL DEFAULT '',
    URL TEXT NOT NULL DEFAULT '',
    Notes TEXT NOT NULL DEFAULT '',
    DomainOrHost TEXT NOT NULL DEFAULT '',
    ADDomainID INTEGER,
    HostID INTEGER,
    GenericField1 TEXT NOT NULL DEFAULT '',
    GenericField2 TEXT NOT NULL DEFAULT '',
    GenericField3 TEXT NOT NULL DEFAULT '',
    GenericField4 TEXT NOT NULL DEFAULT '',
    GenericField5 TEXT NOT NULL DEFAULT '',
    GenericField6 TEXT NOT NULL DEFAULT '',
    GenericField7 TEXT NOT NULL DEFAULT '',
    GenericField8 TEXT NOT NULL DEFAULT '',
    GenericField9 TEXT NOT NULL DEFAULT '',
    GenericField10 TEXT NOT NULL DEFAULT '',
    ExpiryDate TEXT,
    LastUpdated TEXT,
    LinkID INTEGER,
    Deleted BOOLEAN NOT NULL DEFAULT 0,
    PasswordResetEnabled BOOLEAN NOT NULL DEFAULT 0,
    ScriptID INTEGER,
    ValidationScriptID INTEGER,
    HeartbeatEnabled BOOLEAN NOT NULL DEFAULT 0,
    Unmanaged BOOLEAN NOT NULL DEFAULT 0,
    RequiresCheckOut BOOLEAN NOT NULL DEFAULT 0,
    CheckOutUserID TEXT NOT NULL DEFAULT '',
    CheckInAt TEXT NOT NULL DEFAULT '',
    ChangeOnCheckin BOOLEAN NOT NULL DEFAULT 0,
    HeartbeatStatus TEXT NOT NULL DEFAULT '',
    PrivilegedAccountID INTEGER
);

-- [Permissions]: rights on a tree node (list or folder: PasswordListID) or on one password (PasswordID > 0; its PermissionID is the grids'
-- PasswordACLID). Exactly one of UserID / SecurityGroupID is set. Permissions = 'V' view, 'M' modify, 'A' administrator.
-- Read by: 014/042 (Permissions, PasswordACLID), 038 (Permissions, AccessExpiresAt), 046 (given SQL Permissions), 009 (bulk), 017 (permission reports), 004 (folder permissions)
CREATE TABLE IF NOT EXISTS [Permissions] (
    PermissionID INTEGER PRIMARY KEY AUTOINCREMENT,
    PasswordListID INTEGER NOT NULL REFERENCES [PasswordLists] (PasswordListID),
    PasswordID INTEGER NOT NULL DEFAULT 0,
    UserID TEXT COLLATE NOCASE,
    SecurityGroupID INTEGER,
    Permissions TEXT NOT NULL,
    AccessExpiresAt TEXT
);

-- [Auditing]: Audit.AddAuditing(Activity, Description, PasswordListID, PasswordID) (0 = none), AddHostAuditing(..., HostID).
-- Read by: 017 (QueryAuditing_Admin_Reporting "General" = PasswordListID 0 / "Passwords"), 020 (audit grid: AuditDate, Description, PasswordID, PasswordListID), 042 (recent activity grid), 022 (count)
CREATE TABLE IF NOT EXISTS [Auditing] (
    AuditingID INTEGER PRIMARY KEY AUTOINCREMENT,
    AuditDate TEXT NOT NULL,
    UserID TEXT NOT NULL DEFAULT '',
    Activity TEXT NOT NULL,
    Description TEXT NOT NULL DEFAULT '',
    PasswordListID INTEGER NOT NULL DEFAULT 0,
    PasswordID INTEGER NOT NULL DEFAULT 0,
    HostID TEXT NOT NULL DEFAULT ''
);

-- [AccessRequests]: given SQL in 046 (SELECT * ... WHERE AccessRequestID = ?). Read by: 046, 018 (PasswordList.QueryPendingAccessRequests), 038 (requests)
CREATE TABLE IF NOT EXISTS [AccessRequests] (
    AccessRequestID INTEGER PRIMARY KEY AUTOINCREMENT,
    PasswordListID INTEGER NOT NULL,
    PasswordID INTEGER NOT NULL DEFAULT 0,
    PasswordList TEXT NOT NULL DEFAULT '',
    Title TEXT NOT NULL DEFAULT '',
    Permissions TEXT NOT NULL,
    UserID TEXT NOT NULL COLLATE NOCASE,
    UserName TEXT NOT NULL DEFAULT '',
    Reason TEXT NOT NULL DEFAULT '',
    Status TEXT NOT NULL DEFAULT 'Pending'
);

-- [ADDomains]: given SQL in 025 (SELECT * ... WHERE ADDomainNetBIOS = ? ORDER BY DefaultDomain ASC, reads ADDomainLDAP).
-- Read by: 025, 019 (ActiveDirectory.QueryADDomains / ToggleDefaultDomain / DomainInUse / DeleteADDomain), 008 (setup), 042 (Passwords.ADDomainID)
-- ADReadUserID / ADReadPassword (encrypted): the domain's "Read" account that queries AD users and groups (008 setup).
CREATE TABLE IF NOT EXISTS [ADDomains] (
    ADDomainID INTEGER PRIMARY KEY AUTOINCREMENT,
    ADDomainNetBIOS TEXT NOT NULL COLLATE NOCASE,
    ADDomainLDAP TEXT NOT NULL DEFAULT '',
    DefaultDomain BOOLEAN NOT NULL DEFAULT 0,
    ADReadUserID TEXT NOT NULL DEFAULT '',
    ADReadPassword TEXT NOT NULL DEFAULT ''
);

-- [PasswordStrengthPolicies]. Read by: 002 (QueryPasswordStrengthPolicy: PolicyName, PasswordStrengthPolicyID, PolicyDescription),
-- 014 (grid columns), 005/030 (Session keys of the list's policy), 038 (PasswordStrengthPolicyID)
CREATE TABLE IF NOT EXISTS [PasswordStrengthPolicies] (
    PasswordStrengthPolicyID INTEGER PRIMARY KEY AUTOINCREMENT,
    PolicyName TEXT NOT NULL,
    PolicyDescription TEXT NOT NULL DEFAULT '',
    PreferredPasswordLength INTEGER NOT NULL DEFAULT 0,
    MinimumLowerCaseCharacters INTEGER NOT NULL DEFAULT 0,
    MinimumUpperCaseCharacters INTEGER NOT NULL DEFAULT 0,
    MinimumNumericCharacters INTEGER NOT NULL DEFAULT 0,
    MinimumSymbolCharacters INTEGER NOT NULL DEFAULT 0,
    RequiresUpperAndLowerCase BOOLEAN NOT NULL DEFAULT 0,
    CalculationWeightings TEXT NOT NULL DEFAULT ''
);
INSERT OR IGNORE INTO [PasswordStrengthPolicies] (PasswordStrengthPolicyID, PolicyName, PolicyDescription) VALUES (1, 'Default Policy', 'The policy of lists that name no other.');

-- [PasswordGenerators]. Read by: 018/021 (QueryPasswordGenerators: GeneratorName, PasswordGeneratorID, GeneratorDescription),
-- 036 (policy view; option columns named as its controls), 030 (GeneratePassword by generator ID)
CREATE TABLE IF NOT EXISTS [PasswordGenerators] (
    PasswordGeneratorID INTEGER PRIMARY KEY AUTOINCREMENT,
    GeneratorName TEXT NOT NULL,
    GeneratorDescription TEXT NOT NULL DEFAULT '',
    IncludeAlphaSpecial BOOLEAN NOT NULL DEFAULT 1,
    MinLength INTEGER NOT NULL DEFAULT 12,
    MaxLength INTEGER NOT NULL DEFAULT 12,
    LowerCaseChars BOOLEAN NOT NULL DEFAULT 1,
    UpperCaseChars BOOLEAN NOT NULL DEFAULT 1,
    NumberChars BOOLEAN NOT NULL DEFAULT 1,
    IncludeHigherAlphaRatio BOOLEAN NOT NULL DEFAULT 0,
    IncludeAmbiguousChars BOOLEAN NOT NULL DEFAULT 0,
    PG_ExcludeChars TEXT NOT NULL DEFAULT '',
    IncludeSpecialChars BOOLEAN NOT NULL DEFAULT 0,
    SpecialChars TEXT NOT NULL DEFAULT '',
    IncludeBrackets BOOLEAN NOT NULL DEFAULT 0,
    BracketChars TEXT NOT NULL DEFAULT '',
    GeneratePattern BOOLEAN NOT NULL DEFAULT 0,
    Pattern TEXT NOT NULL DEFAULT '',
    IncludeWordPhrases BOOLEAN NOT NULL DEFAULT 0,
    NumberOfWords INTEGER NOT NULL DEFAULT 0,
    MaxWordLength INTEGER NOT NULL DEFAULT 0,
    PrefixAppend TEXT NOT NULL DEFAULT 'P',
    SeparateWords TEXT NOT NULL DEFAULT 'D'
);
-- The generator policy a new site starts with (the main page's generator list must not be empty).
INSERT OR IGNORE INTO [PasswordGenerators] (PasswordGeneratorID, GeneratorName, GeneratorDescription) VALUES (1, 'Default Password Generator', 'Upper and lower case letters and numbers, 12 characters.');

-- [PasswordListTemplates]: the 29 values PasswordListTemplate.AddPasswordListTemplate writes (002), in its argument order; 028 edits them,
-- 026 lists them (DefaultPasswordListTemplate combos).
-- Added for 002/028: the Customize Fields settings, named as in [PasswordLists] (<Field>_Visible / <Field>_Required, GenericFieldN_Label,
-- GenericFieldNFieldType 1-7), and per generic field _Encrypt, its own strength policy / generator ('' = the list's) and select / radio values.
CREATE TABLE IF NOT EXISTS [PasswordListTemplates] (
    PasswordListTemplateID INTEGER PRIMARY KEY AUTOINCREMENT,
    PasswordList TEXT NOT NULL,
    Description TEXT NOT NULL DEFAULT '',
    ImageFileName TEXT NOT NULL DEFAULT '',
    Guide TEXT NOT NULL DEFAULT '',
    AllowExport BOOLEAN NOT NULL DEFAULT 0,
    TimeBasedAccessRequired BOOLEAN NOT NULL DEFAULT 0,
    HandshakeApprovalRequired BOOLEAN NOT NULL DEFAULT 0,
    PasswordStrengthPolicyID INTEGER NOT NULL DEFAULT 0,
    PasswordGeneratorID TEXT NOT NULL DEFAULT '',
    CodePage TEXT NOT NULL DEFAULT '',
    PreventPasswordReuse INTEGER NOT NULL DEFAULT 0,
    AuthenticationType INTEGER NOT NULL DEFAULT 0,
    AuthenticationPerSession BOOLEAN NOT NULL DEFAULT 0,
    Password TEXT NOT NULL DEFAULT '',
    PreventExpiryDateModification BOOLEAN NOT NULL DEFAULT 0,
    SetExpiryDate INTEGER NOT NULL DEFAULT 0,
    ResetExpiryDate INTEGER NOT NULL DEFAULT 0,
    PreventDragDrop BOOLEAN NOT NULL DEFAULT 0,
    PreventBadPasswordUse BOOLEAN NOT NULL DEFAULT 0,
    ProvideAccessReason BOOLEAN NOT NULL DEFAULT 0,
    ShowActiveDirectoryActions BOOLEAN NOT NULL DEFAULT 0,
    EnablePasswordResetSchedule BOOLEAN NOT NULL DEFAULT 0,
    PasswordResetTime TEXT NOT NULL DEFAULT '',
    AddDaysToExpiryDate INTEGER NOT NULL DEFAULT 0,
    PasswordResetEnabled BOOLEAN NOT NULL DEFAULT 0,
    ForcePasswordGenerator BOOLEAN NOT NULL DEFAULT 0,
    HidePasswords BOOLEAN NOT NULL DEFAULT 0,
    ShowGuide BOOLEAN NOT NULL DEFAULT 0,
    UserName_Visible BOOLEAN NOT NULL DEFAULT 1,
    UserName_Required BOOLEAN NOT NULL DEFAULT 0,
    Description_Visible BOOLEAN NOT NULL DEFAULT 1,
    Description_Required BOOLEAN NOT NULL DEFAULT 0,
    AccountType_Visible BOOLEAN NOT NULL DEFAULT 1,
    AccountType_Required BOOLEAN NOT NULL DEFAULT 0,
    URL_Visible BOOLEAN NOT NULL DEFAULT 1,
    URL_Required BOOLEAN NOT NULL DEFAULT 0,
    Password_Visible BOOLEAN NOT NULL DEFAULT 1,
    Password_Required BOOLEAN NOT NULL DEFAULT 0,
    PasswordStrength_Visible BOOLEAN NOT NULL DEFAULT 1,
    PasswordStrength_Required BOOLEAN NOT NULL DEFAULT 0,
    ExpiryDate_Visible BOOLEAN NOT NULL DEFAULT 1,
    ExpiryDate_Required BOOLEAN NOT NULL DEFAULT 0,
    Notes_Visible BOOLEAN NOT NULL DEFAULT 1,
    Notes_Required BOOLEAN NOT NULL DEFAULT 0,
    GenericField1_Visible BOOLEAN NOT NULL DEFAULT 0,
    GenericField1_Required BOOLEAN NOT NULL DEFAULT 0,
    GenericField1_Label TEXT NOT NULL DEFAULT 'Generic Field 1',
    GenericField1FieldType INTEGER NOT NULL DEFAULT 1,
    GenericField1_Encrypt BOOLEAN NOT NULL DEFAULT 0,
    GenericField1_PasswordStrengthPolicy TEXT NOT NULL DEFAULT '',
    GenericField1_PasswordGenerator TEXT NOT NULL DEFAULT '',
    GenericField1_SelectValues TEXT NOT NULL DEFAULT '',
    GenericField1_RadioValues TEXT NOT NULL DEFAULT '',
    GenericField2_Visible BOOLEAN NOT NULL DEFAULT 0,
    GenericField2_Required BOOLEAN NOT NULL DEFAULT 0,
    GenericField2_Label TEXT NOT NULL DEFAULT 'Generic Field 2',
    GenericField2FieldType INTEGER NOT NULL DEFAULT 1,
    GenericField2_Encrypt BOOLEAN NOT NULL DEFAULT 0,
    GenericField2_PasswordStrengthPolicy TEXT NOT NULL DEFAULT '',
    GenericField2_PasswordGenerator TEXT NOT NULL DEFAULT '',
    GenericField2_SelectValues TEXT NOT NULL DEFAULT '',
    GenericField2_RadioValues TEXT NOT NULL DEFAULT '',
    GenericField3_Visible BOOLEAN NOT NULL DEFAULT 0,
    GenericField3_Required BOOLEAN NOT NULL DEFAULT 0,
    GenericField3_Label TEXT NOT NULL DEFAULT 'Generic Field 3',
    GenericField3FieldType INTEGER NOT NULL DEFAULT 1,
    GenericField3_Encrypt BOOLEAN NOT NULL DEFAULT 0,
    GenericField3_PasswordStrengthPolicy TEXT NOT NULL DEFAULT '',
    GenericField3_PasswordGenerator TEXT NOT NULL DEFAULT '',
    GenericField3_SelectValues TEXT NOT NULL DEFAULT '',
    GenericField3_RadioValues TEXT NOT NULL DEFAULT '',
    GenericField4_Visible BOOLEAN NOT NULL DEFAULT 0,
    GenericField4_Required BOOLEAN NOT NULL DEFAULT 0,
    GenericField4_Label TEXT NOT NULL DEFAULT 'Generic Field 4',
    GenericField4FieldType INTEGER NOT NULL DEFAULT 1,
    GenericField4_Encrypt BOOLEAN NOT NULL DEFAULT 0,
    GenericField4_PasswordStrengthPolicy TEXT NOT NULL DEFAULT '',
    GenericField4_PasswordGenerator TEXT NOT NULL DEFAULT '',
    GenericField4_SelectValues TEXT NOT NULL DEFAULT '',
    GenericField4_RadioValues TEXT NOT NULL DEFAULT '',
    GenericField5_Visible BOOLEAN NOT NULL DEFAULT 0,
    GenericField5_Required BOOLEAN NOT NULL DEFAULT 0,
    GenericField5_Label TEXT NOT NULL DEFAULT 'Generic Field 5',
    GenericField5FieldType INTEGER NOT NULL DEFAULT 1,
    GenericField5_Encrypt BOOLEAN NOT NULL DEFAULT 0,
    GenericField5_PasswordStrengthPolicy TEXT NOT NULL DEFAULT '',
    GenericField5_PasswordGenerator TEXT NOT NULL DEFAULT '',
    GenericField5_SelectValues TEXT NOT NULL DEFAULT '',
    GenericField5_RadioValues TEXT NOT NULL DEFAULT '',
    GenericField6_Visible BOOLEAN NOT NULL DEFAULT 0,
    GenericField6_Required BOOLEAN NOT NULL DEFAULT 0,
    GenericField6_Label TEXT NOT NULL DEFAULT 'Generic Field 6',
    GenericField6FieldType INTEGER NOT NULL DEFAULT 1,
    GenericField6_Encrypt BOOLEAN NOT NULL DEFAULT 0,
    GenericField6_PasswordStrengthPolicy TEXT NOT NULL DEFAULT '',
    GenericField6_PasswordGenerator TEXT NOT NULL DEFAULT '',
    GenericField6_SelectValues TEXT NOT NULL DEFAULT '',
    GenericField6_RadioValues TEXT NOT NULL DEFAULT '',
    GenericField7_Visible BOOLEAN NOT NULL DEFAULT 0,
    GenericField7_Required BOOLEAN NOT NULL DEFAULT 0,
    GenericField7_Label TEXT NOT NULL DEFAULT 'Generic Field 7',
    GenericField7FieldType INTEGER NOT NULL DEFAULT 1,
    GenericField7_Encrypt BOOLEAN NOT NULL DEFAULT 0,
    GenericField7_PasswordStrengthPolicy TEXT NOT NULL DEFAULT '',
    GenericField7_PasswordGenerator TEXT NOT NULL DEFAULT '',
    GenericField7_SelectValues TEXT NOT NULL DEFAULT '',
    GenericField7_RadioValues TEXT NOT NULL DEFAULT '',
    GenericField8_Visible BOOLEAN NOT NULL DEFAULT 0,
    GenericField8_Required BOOLEAN NOT NULL DEFAULT 0,
    GenericField8_Label TEXT NOT NULL DEFAULT 'Generic Field 8',
    GenericField8FieldType INTEGER NOT NULL DEFAULT 1,
    GenericField8_Encrypt BOOLEAN NOT NULL DEFAULT 0,
    GenericField8_PasswordStrengthPolicy TEXT NOT NULL DEFAULT '',
    GenericField8_PasswordGenerator TEXT NOT NULL DEFAULT '',
    GenericField8_SelectValues TEXT NOT NULL DEFAULT '',
    GenericField8_RadioValues TEXT NOT NULL DEFAULT '',
    GenericField9_Visible BOOLEAN NOT NULL DEFAULT 0,
    GenericField9_Required BOOLEAN NOT NULL DEFAULT 0,
    GenericField9_Label TEXT NOT NULL DEFAULT 'Generic Field 9',
    GenericField9FieldType INTEGER NOT NULL DEFAULT 1,
    GenericField9_Encrypt BOOLEAN NOT NULL DEFAULT 0,
    GenericField9_PasswordStrengthPolicy TEXT NOT NULL DEFAULT '',
    GenericField9_PasswordGenerator TEXT NOT NULL DEFAULT '',
    GenericField9_SelectValues TEXT NOT NULL DEFAULT '',
    GenericField9_RadioValues TEXT NOT NULL DEFAULT '',
    GenericField10_Visible BOOLEAN NOT NULL DEFAULT 0,
    GenericField10_Required BOOLEAN NOT NULL DEFAULT 0,
    GenericField10_Label TEXT NOT NULL DEFAULT 'Generic Field 10',
    GenericField10FieldType INTEGER NOT NULL DEFAULT 1,
    GenericField10_Encrypt BOOLEAN NOT NULL DEFAULT 0,
    GenericField10_PasswordStrengthPolicy TEXT NOT NULL DEFAULT '',
    GenericField10_PasswordGenerator TEXT NOT NULL DEFAULT '',
    GenericField10_SelectValues TEXT NOT NULL DEFAULT '',
    GenericField10_RadioValues TEXT NOT NULL DEFAULT ''
);

-- [QueuedEmails]: e-mails that could not be sent yet; the service sends them (Email.SendEmail queues on failure).
CREATE TABLE IF NOT EXISTS [QueuedEmails] (
    QueuedEmailID INTEGER PRIMARY KEY AUTOINCREMENT,
    ToAddress TEXT NOT NULL,
    Subject TEXT NOT NULL DEFAULT '',
    Body TEXT NOT NULL DEFAULT '',
    QueuedAt TEXT NOT NULL
);

-- [UserAccountPolicies]: a policy's settings, each column named as the Session key (mostly the [Users] column) it sets; '' = Ignore.
-- The users a policy applies to ([UserAccountPolicyMembers]: a user, or a security group's members) get its non-Ignore values
-- in their next session (UserAccountPolicy.ApplyUserAccountPolicies). Read by: 026 (edit), 015/029 (settings a policy has set).
CREATE TABLE IF NOT EXISTS [UserAccountPolicies] (
    UserAccountPolicyID INTEGER PRIMARY KEY AUTOINCREMENT,
    PolicyName TEXT NOT NULL,
    PolicyDescription TEXT NOT NULL DEFAULT '',
    PasswordVisibility TEXT NOT NULL DEFAULT '',
    AutoGeneratePasswords TEXT NOT NULL DEFAULT '',
    EnableSearchStickiness TEXT NOT NULL DEFAULT '',
    ShowActionsToolbar TEXT NOT NULL DEFAULT '',
    ClickToOpenNavMenu TEXT NOT NULL DEFAULT '',
    UserCultureInfo TEXT NOT NULL DEFAULT '',
    AuthenticateUsingOption TEXT NOT NULL DEFAULT '',
    UserNavigationMenuType TEXT NOT NULL DEFAULT '',
    BaseColor TEXT NOT NULL DEFAULT '',
    BackgroundColor TEXT NOT NULL DEFAULT '',
    P_ShowHeader TEXT NOT NULL DEFAULT '',
    P_ShowFilters TEXT NOT NULL DEFAULT '',
    RA_ShowHeader TEXT NOT NULL DEFAULT '',
    RA_Visible TEXT NOT NULL DEFAULT '',
    PagerStyle TEXT NOT NULL DEFAULT '',
    Charts_Visible TEXT NOT NULL DEFAULT '',
    SortPasswordListGrids TEXT NOT NULL DEFAULT '',
    DockSettings TEXT NOT NULL DEFAULT '',
    Statistics_Visible TEXT NOT NULL DEFAULT '',
    StatisticsGraphType TEXT NOT NULL DEFAULT '',
    StatisticsGraphStacked TEXT NOT NULL DEFAULT '',
    StatisticsGraphTheme TEXT NOT NULL DEFAULT '',
    SortHomeFolderGrids TEXT NOT NULL DEFAULT '',
    MobileHomePage TEXT NOT NULL DEFAULT '',
    MobileMaxRecords TEXT NOT NULL DEFAULT '',
    DefaultPasswordListTemplate TEXT NOT NULL DEFAULT '',
    DefaultPasswordListTemplatePermissions TEXT NOT NULL DEFAULT '',
    LinkToTemplate TEXT NOT NULL DEFAULT '',
    DefaultPrivatePasswordListTemplate TEXT NOT NULL DEFAULT '',
    LinkPrivateToTemplate TEXT NOT NULL DEFAULT ''
);
CREATE TABLE IF NOT EXISTS [UserAccountPolicyMembers] (
    UserAccountPolicyID INTEGER NOT NULL REFERENCES [UserAccountPolicies] (UserAccountPolicyID),
    UserSGType TEXT NOT NULL,
    UserSGID TEXT NOT NULL COLLATE NOCASE
);

-- [IgnoredURLs]: the base URLs a user's browser extension does not offer to save logins for (015).
CREATE TABLE IF NOT EXISTS [IgnoredURLs] (
    SettingID INTEGER PRIMARY KEY AUTOINCREMENT,
    UserID TEXT NOT NULL COLLATE NOCASE,
    URL TEXT NOT NULL
);

-- [DebugInfo]: Common.AddDebugInfoData(DebugType, DebugInfo, Severity), called by 001, 013, 018, 035, 046 (as already in site/App_Data/Schema.sql).
CREATE TABLE IF NOT EXISTS [DebugInfo] (
    DebugType TEXT,
    DebugInfo TEXT,
    Severity TEXT,
    UserID TEXT,
    DateTime TEXT
);

-- [EmergencyAccess]: one row; the Emergency Access password, encrypted ('' = not set). Read by: 043 (EmergencyAccess.QueryEmergencyAccessPassword, decrypted)
CREATE TABLE IF NOT EXISTS [EmergencyAccess] (
    EmergencyAccessID INTEGER PRIMARY KEY,
    EA_Password TEXT NOT NULL DEFAULT ''
);
INSERT OR IGNORE INTO [EmergencyAccess] (EmergencyAccessID) VALUES (1);

-- [AuthorizedWebServers]: the GUID1 values (web.config appSettings) of the registered web servers; the session start sends a server whose
-- GUID1 is not here to 043, which registers it (WebServer.WriteGUID1ToWebConfigFile). The row below registers the GUID1 of the site as shipped.
CREATE TABLE IF NOT EXISTS [AuthorizedWebServers] (
    GUID1 TEXT PRIMARY KEY
);
INSERT OR IGNORE INTO [AuthorizedWebServers] (GUID1) VALUES ('30800fd3-96e0-4c0a-b6cd-100b7485980b');

-- [FeaturePermissions]: who may use a menu feature (033 menu access; FeaturePermission.QueryFeaturesAccess: 002, 018, 038). A feature without
-- rows is open to all users; otherwise UserSGType 'All Users', 'User' (UserSGID = UserID), 'SecurityGroup' (UserSGID = SecurityGroupID) or 'None'.
CREATE TABLE IF NOT EXISTS [FeaturePermissions] (
    Feature TEXT NOT NULL,
    UserSGType TEXT NOT NULL,
    UserSGID TEXT NOT NULL DEFAULT ''
);

-- [HandshakeRequests]: outstanding handshake approvals and their two approvers. Read by: 018 (Handshake.QueryHandshakeRequest)
CREATE TABLE IF NOT EXISTS [HandshakeRequests] (
    HandshakeRequestID INTEGER PRIMARY KEY AUTOINCREMENT,
    Approver1UserID TEXT NOT NULL DEFAULT '' COLLATE NOCASE,
    Approver2UserID TEXT NOT NULL DEFAULT '' COLLATE NOCASE
);

-- [Documents]: files attached to a password record (035: Document.QueryPasswordDocuments / QueryPasswordDocument / DeleteDocument).
CREATE TABLE IF NOT EXISTS [Documents] (
    DocumentID INTEGER PRIMARY KEY AUTOINCREMENT,
    PasswordID INTEGER NOT NULL,
    DocumentName TEXT NOT NULL,
    DocumentContent TEXT NOT NULL DEFAULT '',
    Modified DATETIME NOT NULL
);

-- [GridSettings]: a user's page size of a grid (0 = no paging) at a screen resolution (GridSetting.Load/SaveGridSettings: 019, 035, 038, 042).
CREATE TABLE IF NOT EXISTS [GridSettings] (
    UserID TEXT NOT NULL COLLATE NOCASE,
    GridName TEXT NOT NULL,
    ScreenResolution TEXT NOT NULL DEFAULT '',
    PageSize INTEGER NOT NULL,
    PRIMARY KEY (UserID, GridName, ScreenResolution)
);

-- [PasswordValidationScripts]: PowerShell scripts that validate a password against its host (Passwords.ValidationScriptID).
-- Read by: 045 (ValidationScript.QueryValidationScript / UpdateValidationScript)
CREATE TABLE IF NOT EXISTS [PasswordValidationScripts] (
    ValidationScriptID INTEGER PRIMARY KEY AUTOINCREMENT,
    ScriptName TEXT NOT NULL,
    Script TEXT NOT NULL DEFAULT ''
);

-- [Hosts]: the hosts that remote sessions are launched to. Read by: 032 (Host.QueryHostsForRemoteSessionLaunch: CombinedHostName = HostName
-- with its OperatingSystem, HostID; Host.QueryHosts: HostName, RemoteConnectionType RDP/SSH/Telnet/VNC, RemoteConnectionPortNumber, RemoteConnectionParameters)
CREATE TABLE IF NOT EXISTS [Hosts] (
    HostID INTEGER PRIMARY KEY AUTOINCREMENT,
    HostName TEXT NOT NULL,
    HostType TEXT NOT NULL DEFAULT '',
    OperatingSystem TEXT NOT NULL DEFAULT '',
    Tag TEXT NOT NULL DEFAULT '',
    RemoteConnectionType TEXT NOT NULL DEFAULT 'RDP',
    RemoteConnectionPortNumber TEXT NOT NULL DEFAULT '3389',
    RemoteConnectionParameters TEXT NOT NULL DEFAULT '',
    HeartbeatStatus TEXT NOT NULL DEFAULT '',
    LastHeartbeat TEXT NOT NULL DEFAULT ''
);

-- [EmailTemplates]: the HTML bodies of the e-mails and messages the site composes, one a category. Read by: 013 (EmailTemplate.QueryEmailTemplateByCategory:
-- "Self Destruct Message Content", its placeholders [Title] [Description] [UserName] [Updated When Message Sent - Do Not Alter])
CREATE TABLE IF NOT EXISTS [EmailTemplates] (
    EmailTemplateID INTEGER PRIMARY KEY AUTOINCREMENT,
    Category TEXT NOT NULL,
    EmailBody TEXT NOT NULL DEFAULT ''
);
INSERT OR IGNORE INTO [EmailTemplates] (EmailTemplateID, Category, EmailBody) VALUES (1, 'Self Destruct Message Content',
    '<p>Title: [Title]</p><p>Description: [Description]</p><p>UserName: [UserName]</p><p>Password: [Updated When Message Sent - Do Not Alter]</p>');

-- [SelfDestructMessages]: messages readable through their URL GUID until ExpiresAt or for NoViews views; Message is stored encrypted.
-- Written by: 013 (SelfDestruct.AddSelfDestructMessage; PasswordID/PasswordListID 0 when the message shares no password record)
CREATE TABLE IF NOT EXISTS [SelfDestructMessages] (
    SelfDestructID INTEGER PRIMARY KEY AUTOINCREMENT,
    URLGuid TEXT NOT NULL,
    Message TEXT NOT NULL DEFAULT '',
    ExpiresAt TEXT NOT NULL,
    NoViews INTEGER NOT NULL DEFAULT 1,
    PasswordID INTEGER NOT NULL DEFAULT 0,
    PasswordListID INTEGER NOT NULL DEFAULT 0,
    Reason TEXT NOT NULL DEFAULT '',
    UserID TEXT NOT NULL DEFAULT '',
    DateCreated TEXT NOT NULL
);

-- [UpgradeSteps]: the upgrade steps done. Written by: 016 (Upgrade.CompleteReEncryption, step "Re-Encrypt Data 7580")
CREATE TABLE IF NOT EXISTS [UpgradeSteps] (
    UpgradeStep TEXT PRIMARY KEY,
    CompletedAt TEXT NOT NULL
);

-- The service's jobs (049). The backup, AD sync, reset, heartbeat and notification settings are [SystemSettings] columns above
-- (BackupsEnabled ... HBOpenPortTimeout); an account heartbeat's outcome is [Passwords].HeartbeatStatus, a host's
-- [Hosts].HeartbeatStatus / LastHeartbeat (the service pings it and checks its RemoteConnectionPortNumber).
-- [ScheduledReports]: reports that the service runs and e-mails on a schedule (003 ScheduledReport.AddScheduledReport). ReportID = the report's
-- value on 003 (0 Expiring Passwords, 1/2 Custom Auditing, 3..14 the administrators' reports); Interval 'OneTime'/'Daily'/'Weekly'/'Monthly'. The service runs a report when NextRunDate
-- ('yyyy-MM-dd HH:mm:ss', the schedule's first run when stored; '' = not again) is reached, e-mails it and moves NextRunDate on to the schedule's next run
-- (ReportTime on the DaysOfWeek, comma-separated day names, or the DayOfMonth, '1'..'31' or 'Last').
CREATE TABLE IF NOT EXISTS [ScheduledReports] (
    ScheduledReportID INTEGER PRIMARY KEY AUTOINCREMENT,
    UserID TEXT NOT NULL COLLATE NOCASE,
    ReportName TEXT NOT NULL,
    ReportDescription TEXT NOT NULL DEFAULT '',
    ReportID INTEGER NOT NULL,
    CCEmailAddresses TEXT NOT NULL DEFAULT '',
    EmailReportAs TEXT NOT NULL DEFAULT 'HTML',
    FileName TEXT NOT NULL DEFAULT '',
    AppendDate BOOLEAN NOT NULL DEFAULT 1,
    DoNotSendEmailNoResults BOOLEAN NOT NULL DEFAULT 1,
    ReportTime TEXT NOT NULL DEFAULT '00:00',
    Interval TEXT NOT NULL DEFAULT 'Daily',
    ReportDate TEXT NOT NULL DEFAULT '',
    DaysOfWeek TEXT NOT NULL DEFAULT '',
    DayOfMonth TEXT NOT NULL DEFAULT '',
    ExpiringPasswordsPeriod INTEGER NOT NULL DEFAULT 30,
    QueryExpiredPasswords BOOLEAN NOT NULL DEFAULT 1,
    Platform TEXT NOT NULL DEFAULT 'All Platforms',
    Instance TEXT NOT NULL DEFAULT '0',
    PasswordListID INTEGER NOT NULL DEFAULT 0,
    ActivityType TEXT NOT NULL DEFAULT 'All Activities',
    NextRunDate TEXT NOT NULL DEFAULT ''
);

-- [PasswordResetQueue] / [PasswordResetScripts]: resets of password records waiting for the service, and the PowerShell scripts
-- (Passwords.ScriptID) that change the account's password (parameters HostName, UserName, Title, OldPassword, NewPassword).
CREATE TABLE IF NOT EXISTS [PasswordResetQueue] (
    PasswordResetQueueID INTEGER PRIMARY KEY AUTOINCREMENT,
    PasswordID INTEGER NOT NULL,
    QueuedAt TEXT NOT NULL
);
CREATE TABLE IF NOT EXISTS [PasswordResetScripts] (
    ScriptID INTEGER PRIMARY KEY AUTOINCREMENT,
    ScriptName TEXT NOT NULL,
    Script TEXT NOT NULL DEFAULT ''
);

-- [DiscoveryJobs]: PowerShell discovery scripts the service runs when NextRunDate is reached (Interval as [ScheduledReports]).
CREATE TABLE IF NOT EXISTS [DiscoveryJobs] (
    DiscoveryJobID INTEGER PRIMARY KEY AUTOINCREMENT,
    JobName TEXT NOT NULL,
    Script TEXT NOT NULL DEFAULT '',
    Interval TEXT NOT NULL DEFAULT 'Daily',
    NextRunDate TEXT NOT NULL DEFAULT '',
    LastResult TEXT NOT NULL DEFAULT ''
);

-- [PasswordHistory]: the values of a password record before each change (030 save; 042 history export). Password is stored encrypted.
CREATE TABLE IF NOT EXISTS [PasswordHistory] (
    PasswordHistoryID INTEGER PRIMARY KEY AUTOINCREMENT,
    PasswordID INTEGER NOT NULL,
    Title TEXT NOT NULL DEFAULT '',
    UserName TEXT NOT NULL DEFAULT '',
    Description TEXT NOT NULL DEFAULT '',
    URL TEXT NOT NULL DEFAULT '',
    Password TEXT NOT NULL DEFAULT '',
    Notes TEXT NOT NULL DEFAULT '',
    UpdatedBy TEXT NOT NULL DEFAULT '',
    DateChanged TEXT NOT NULL
);

-- [FavoritePasswords] / [FavoritePasswordLists]: the signed-in user's favourites (042 toggles them; the grids' FavoritePasswordID).
CREATE TABLE IF NOT EXISTS [FavoritePasswords] (
    UserID TEXT NOT NULL COLLATE NOCASE,
    PasswordID INTEGER NOT NULL,
    PRIMARY KEY (UserID, PasswordID)
);
CREATE TABLE IF NOT EXISTS [FavoritePasswordLists] (
    UserID TEXT NOT NULL COLLATE NOCASE,
    PasswordListID INTEGER NOT NULL,
    PRIMARY KEY (UserID, PasswordListID)
);

-- [BadPasswords]: passwords a list may refuse (PreventBadPasswordUse; matched as regular expressions when UseRegExMatchingBadPasswords). Read by 005.
CREATE TABLE IF NOT EXISTS [BadPasswords] (
    BadPassword TEXT NOT NULL PRIMARY KEY
);
