/*
 * Runs the program as a Windows service whose state lives in public configuration fields, a few
 * DataTables and a set of System.Timers.Timer instances. Main builds one instance and passes it to
 * ServiceBase.Run. The constructor fills every field with a default and creates the tables, and
 * only then calls InitializeComponent, which creates the timers, sets their intervals and assigns
 * them. The timer properties defined below attach an Elapsed handler whenever a timer is assigned,
 * so handlers are wired during construction. Of the timers, InitializeComponent enables only
 * MaintenanceModeTimer and CleanupUploadTimer; no SynchronizingObject is set, so Elapsed handlers
 * run on thread-pool threads and share these fields.
 */
using System;
using Microsoft.VisualBasic;
using System.ServiceProcess;
using System.Data;
using System.Data.SQLite;
using System.DirectoryServices;
using System.Net.Mail;
using System.Runtime.InteropServices;
using System.Management.Automation;
using System.Management.Automation.Runspaces;
using System.Net.Sockets;
using Newtonsoft.Json;
using Newtonsoft.Json.Linq;
using Newtonsoft.Json.Bson;
using System.Diagnostics;
using System.Runtime.CompilerServices;


namespace PasswordstateService
{
    [Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class PasswordstateService : ServiceBase
    {
        /// <summary>
        /// The constructor sets this to an empty string first, so it is non-null after construction
        /// until something reassigns it.
        /// </summary>
        public string strDBConnectionString;
        public string strMailServer;
        /// <summary>
        /// Holds a port as an int despite its str prefix, and starts at 0; the same applies to
        /// strSyslogServerPort.
        /// </summary>
        public int strMailServerPort;
        public string strSyslogServer;
        public int strSyslogServerPort;
        public bool boolMB_SendViaMB;
        public string strMB_UserName;
        public string strMB_Password;
        public string strMB_DomainName;
        public string strVersion;
        public string strSiteURL;
        public string strMB_SMTPAddress;
        /// <summary>
        /// Key material is stored as raw bytes. The constructor starts both keys as zero-length
        /// arrays, so they are non-null with Length 0 until reassigned.
        /// </summary>
        public byte[] EncryptionKey;
        public byte[] HMACKey;
        public bool boolFormsBasedAuthentication;
        public string strADSyncSchedule;
        public bool boolADSyncAutoAddUsers;
        public bool boolPassword_Reset_Recommended_Password_List;
        public bool boolPassword_Reset_Recommended_Password;
        public bool boolAccess_to_Password_List_Removed;
        public bool boolAccess_to_Password_List_Granted;
        public bool boolAccess_to_Password_Removed;
        public bool boolExcessive_Activity_Report;
        public bool boolDelta_Permissions_Report;
        public bool boolBackupSuccess;
        public bool boolBackupFailure;
        public bool boolNew_User_Account;
        public bool boolLicense_Restriction;
        public string PassiveNode;
        public bool boolSyncADEnabledStatus;
        /// <summary>
        /// Defaults to 2 in the constructor, not 0 like most of the integer settings.
        /// </summary>
        public int intSyncADDeleteStatus;
        public int intTotalNumberOfAccountsToAdd;
        public string strGlobalSecurityGroupName;
        public string boolUserExistsInADSecurityGroup;
        public string CultureInfo;
        public string UserCultureInfo;
        public bool boolUser_Account_Disabled;
        public bool boolUser_Account_Enabled;
        /// <summary>
        /// Defaults to 5. This field is separate from HACheckForImages_Timer, whose interval
        /// InitializeComponent fixes at 5000 ms.
        /// </summary>
        public int HACheckForImages;
        public string PasswordstatePath;
        public int ExcessiveEvents;
        public int ExcessiveMinutes;
        /// <summary>
        /// A second path field alongside PasswordstatePath; both start empty and are assigned
        /// independently.
        /// </summary>
        public string strPasswordstatePath;
        public bool boolMailTLS;
        public int BackupsToKeep;
        public bool BackupsEnabled;
        public string BackupStartTime;
        public int BackupInterval;
        public string BackupFilePath;
        public string BackupUserName;
        public string BackupPassword;
        public string BackupStatus;
        public string BackupFileName;
        public string ExcludeDBBackup;
        public int ADSyncInterval;
        public bool EnableADSync;
        public bool boolValidateADPasswordsInSync;
        /// <summary>
        /// Defaults to true, while the similarly named MobileAccessPermissionsDefault defaults to
        /// false; they are separate fields and setting one leaves the other unchanged.
        /// </summary>
        public bool boolMobileAccessPermissionsDefault;
        public string MB_DomainName;
        public string MB_UserName;
        public string ProxyUserName;
        public bool boolMobileClient;
        public bool boolLicenseRestrictionEmailSent;
        public int intPasswordGenComplianceRetries;
        public int BadPasswordStrengthIndicator;
        public bool UseRegExMatchingBadPasswords;
        public string ShowRecentActivityGridTo;
        public int ADNoSecurityGroups;
        public int MaxReportSize;
        public string ADReadPassword;
        public string ADUpdateUserID;
        public string ADUpdatePassword;
        public string BaseColor;
        /// <summary>
        /// A plain bool that starts false; nothing in this class locks around it.
        /// </summary>
        public bool ADSyncInProgress;
        public bool HasScriptBeenRun;
        public bool boolPasswordResetResults;
        public int DelayPasswordResetTasks;
        public bool boolDiscoveryJobResults;
        public int intSecurityGroupSyncPause;
        public bool boolSelfDestructMessageRead;
        public bool EnableADSyncDebug;
        public bool MSAAccountInUse;
        public int ManagedHostOfflineDays;
        public int ManagedHostOfflineProcess;
        public int UnmanagedHostOfflineDays;
        public int UnmanagedHostOfflineProcess;
        public int HBPingRequests;
        public int HBPingTimeout;
        public int HBOpenPortTimeout;
        /// <summary>
        /// Defaults to 32, the only non-zero default among the ping, port and open/operation
        /// timeout settings; the others start at 0.
        /// </summary>
        public int PingPacketSize;
        public int OpenTimeout;
        public int OperationTimeout;
        public bool MainenanceModeEnabled;
        public bool boolAddPrivatePasswordList;
        public string PrivatePasswordListTitle;
        public bool MobileAccessPermissionsDefault;
        public bool FIPSMode;
        public int TOTPDefaultTimeStep;
        public int HOTPDefaultOTPDigits;
        public bool boolAddSharedPasswordList;
        public string SharedPasswordListTitle;
        public string NewPasswordListPermissions;
        public bool boolPasswordResetQueueProcessing;
        public string ODPNETFolder;

        /// <summary>
        /// These are the Win32 logon-type values passed as dwLogonType to LogonUser, for example 3
        /// for a network logon or 9 to clone the caller's token with new outbound credentials.
        /// </summary>
        public const int LOGON32_LOGON_INTERACTIVE = 2;
        public const int LOGON32_LOGON_NETWORK = 3;
        public const int LOGON32_LOGON_BATCH = 4;
        public const int LOGON32_LOGON_SERVICE = 5;
        public const int LOGON32_LOGON_UNLOCK = 7;
        public const int LOGON32_LOGON_NETWORK_CLEARTEXT = 8;
        public const int LOGON32_LOGON_NEW_CREDENTIALS = 9;
        /// <summary>
        /// These are the Win32 logon-provider values for LogonUser's dwLogonProvider; 0 lets
        /// Windows pick the default provider for the logon type.
        /// </summary>
        public const int LOGON32_PROVIDER_DEFAULT = 0;
        public const int LOGON32_PROVIDER_WINNT35 = 1;
        public const int LOGON32_PROVIDER_WINNT40 = 2;
        public const int LOGON32_PROVIDER_WINNT50 = 3;

        /// <summary>
        /// Each table is created in the constructor with no columns, so whatever fills it must
        /// first define its schema before adding rows.
        /// </summary>
        public DataTable UserAccounts_DataTable;
        public DataTable SecurityGroupsMembership_PS_DataTable;
        public DataTable SecurityGroupsMembership_AD_DataTable;
        public DataTable SecurityGroupsMembership_AD_Combined_DataTable;
        public DataTable SecurityGroupProcessed;

        /// <summary>
        /// Returns non-zero on success and zero on failure. SetLastError lets
        /// Marshal.GetLastWin32Error read the failure code right after a zero return. On success
        /// phToken receives a token handle owned by the caller. Example: LogonUser(name, domain,
        /// pwd, LOGON32_LOGON_NETWORK, LOGON32_PROVIDER_DEFAULT, ref token) passes 3 and 0.
        /// </summary>
        [DllImport("advapi32.DLL", EntryPoint = "LogonUser", SetLastError = true)]
        public static extern int LogonUser(string lpszUserName, string lpszDomain, string lpszPassword, int dwLogonType, int dwLogonProvider, ref IntPtr phToken);

        /// <summary>
        /// Static and not readonly, so an assignment changes the 8 and 10 defaults for every
        /// instance in the process.
        /// </summary>
        private static int DEFAULT_MIN_PASSWORD_LENGTH = 8;
        private static int DEFAULT_MAX_PASSWORD_LENGTH = 10;
        /// <summary>
        /// 24 lowercase letters, with l and o left out.
        /// </summary>
        private static string PASSWORD_CHARS_LCASE = "abcdefghijkmnpqrstuvwxyz";
        private static string PASSWORD_CHARS_UCASE = "ABCDEFGHJKLMNPQRSTUVWXYZ";
        /// <summary>
        /// Eight digits, 2 through 9, with 0 and 1 left out.
        /// </summary>
        private static string PASSWORD_CHARS_NUMERIC = "23456789";
        private static string PASSWORD_CHARS_SPECIALCHARS = "";
        private static string PASSWORD_CHARS_AMBIGUOUS_LCASE = "l";
        private static string PASSWORD_CHARS_AMBIGUOUS_UCASE = "I";
        private static string PASSWORD_CHARS_AMBIGUOUS_NUMERIC = "1";

        /// <summary>
        /// base() runs first. Then every field receives its default, the DataTables are created,
        /// and InitializeComponent runs last, so any timer it enables finds fields and tables
        /// already in place.
        /// </summary>
        public PasswordstateService() : base()
        {
            strDBConnectionString = "";
            // Start properties with default values
            strMailServer = "";
            strMailServerPort = 0;
            strSyslogServer = "";
            strSyslogServerPort = 0;
            boolMB_SendViaMB = false;
            strMB_UserName = "";
            strMB_Password = "";
            strMB_DomainName = "";
            strVersion = "";
            strSiteURL = "";
            strMB_SMTPAddress = "";
            EncryptionKey = new byte[] { };
            HMACKey = new byte[] { };
            boolFormsBasedAuthentication = false;
            strADSyncSchedule = "";
            boolADSyncAutoAddUsers = false;
            boolPassword_Reset_Recommended_Password_List = false;
            boolPassword_Reset_Recommended_Password = false;
            boolAccess_to_Password_List_Removed = false;
            boolAccess_to_Password_List_Granted = false;
            boolAccess_to_Password_Removed = false;
            boolExcessive_Activity_Report = false;
            boolDelta_Permissions_Report = false;
            boolBackupSuccess = false;
            boolBackupFailure = false;
            boolNew_User_Account = false;
            boolLicense_Restriction = false;
            PassiveNode = "";
            boolSyncADEnabledStatus = false;
            // One of the few non-zero integer defaults; ADNoSecurityGroups and PingPacketSize
            // below are the others apart from HACheckForImages.
            intSyncADDeleteStatus = 2;
            intTotalNumberOfAccountsToAdd = 0;
            strGlobalSecurityGroupName = "";
            boolUserExistsInADSecurityGroup = "";
            CultureInfo = "";
            UserCultureInfo = "";
            boolUser_Account_Disabled = false;
            boolUser_Account_Enabled = false;
            HACheckForImages = 5;
            PasswordstatePath = "";
            ExcessiveEvents = 0;
            ExcessiveMinutes = 0;
            strPasswordstatePath = "";
            boolMailTLS = false;
            BackupsToKeep = 0;
            BackupsEnabled = false;
            BackupStartTime = "";
            BackupInterval = 0;
            BackupFilePath = "";
            BackupUserName = "";
            BackupPassword = "";
            BackupStatus = "";
            BackupFileName = "";
            ExcludeDBBackup = "";
            ADSyncInterval = 0;
            // Starts true, but ADSyncTimer is not enabled in InitializeComponent, so this flag
            // alone does not make that timer tick.
            EnableADSync = true;
            boolValidateADPasswordsInSync = false;
            // Set true here, whereas MobileAccessPermissionsDefault further down is set false.
            boolMobileAccessPermissionsDefault = true;
            MB_DomainName = "";
            MB_UserName = "";
            ProxyUserName = "";
            boolMobileClient = false;
            boolLicenseRestrictionEmailSent = false;
            intPasswordGenComplianceRetries = 0;
            BadPasswordStrengthIndicator = 0;
            UseRegExMatchingBadPasswords = false;
            ShowRecentActivityGridTo = "";
            ADNoSecurityGroups = 1;
            MaxReportSize = 0;
            ADReadPassword = "";
            ADUpdateUserID = "";
            ADUpdatePassword = "";
            // A hex RGB colour string; all other string settings start empty.
            BaseColor = "#0080af";
            ADSyncInProgress = false;
            HasScriptBeenRun = false;
            boolPasswordResetResults = false;
            DelayPasswordResetTasks = 0;
            boolDiscoveryJobResults = false;
            intSecurityGroupSyncPause = 0;
            boolSelfDestructMessageRead = false;
            EnableADSyncDebug = false;
            MSAAccountInUse = false;
            ManagedHostOfflineDays = 0;
            ManagedHostOfflineProcess = 0;
            UnmanagedHostOfflineDays = 0;
            UnmanagedHostOfflineProcess = 0;
            HBPingRequests = 0;
            HBPingTimeout = 0;
            HBOpenPortTimeout = 0;
            // Defaults to 32; the other heartbeat and timeout integers around it start at 0.
            PingPacketSize = 32;
            OpenTimeout = 0;
            OperationTimeout = 0;
            MainenanceModeEnabled = false;
            boolAddPrivatePasswordList = false;
            PrivatePasswordListTitle = "";
            MobileAccessPermissionsDefault = false;
            FIPSMode = false;
            TOTPDefaultTimeStep = 0;
            HOTPDefaultOTPDigits = 0;
            boolAddSharedPasswordList = false;
            SharedPasswordListTitle = "";
            NewPasswordListPermissions = "";
            boolPasswordResetQueueProcessing = false;
            ODPNETFolder = "";

            // Create DataTables
            UserAccounts_DataTable = new DataTable();
            // The tables are created before InitializeComponent so they exist before the two
            // timers that InitializeComponent enables can first elapse.
            SecurityGroupsMembership_PS_DataTable = new DataTable();
            SecurityGroupsMembership_AD_DataTable = new DataTable();
            SecurityGroupsMembership_AD_Combined_DataTable = new DataTable();
            SecurityGroupProcessed = new DataTable();

            // Called last because it enables MaintenanceModeTimer and CleanupUploadTimer; their
            // first ticks, after 60 s and 300 s, then see the defaults set above.
            InitializeComponent();
        }

        /// <summary>
        /// Disposes the designer container only when disposing is true, that is on an explicit
        /// Dispose rather than from a finalizer.
        /// </summary>
        [DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            try
            {
                // components is declared but not assigned in InitializeComponent, so this branch
                // runs only if something else assigns it.
                if (disposing && components is not null)
                {
                    components?.Dispose();
                }
            }
            finally
            {
                // Runs in finally so ServiceBase still releases its own resources even if
                // disposing the container throws.
                base.Dispose(disposing);
            }
        }

        // The main entry point for the process
        [MTAThread]
        [DebuggerNonUserCode()]
        public static void Main()
        {
            // Builds a one-element array holding a single service instance. Run hands it to the
            // Service Control Manager and blocks until the service stops.
            var ServicesToRun = new ServiceBase[] { new PasswordstateService() };
            Run(ServicesToRun);
        }

        // Required by the Component Designer
        private System.ComponentModel.IContainer components;
        /// <summary>
        /// Each timer is put between BeginInit and EndInit, so an Enabled set inside that window
        /// takes effect only at EndInit. Intervals are in milliseconds: most timers get 60000 (1
        /// minute), CheckDBChanges_Timer and CleanupUploadTimer 300000 (5 minutes),
        /// HACheckForImages_Timer 5000 (5 seconds) and MobileClientTimer 900000 (15 minutes). Only
        /// MaintenanceModeTimer and CleanupUploadTimer are enabled here. Because every timer is
        /// assigned through its property, each assignment also wires its Elapsed handler.
        /// </summary>
        [DebuggerStepThrough()]
        private void InitializeComponent()
        {
            this.Process_Timer = new System.Timers.Timer();
            this.Initialise_Timer = new System.Timers.Timer();
            this.CheckDBChanges_Timer = new System.Timers.Timer();
            this.HACheckForImages_Timer = new System.Timers.Timer();
            this.BackupTimer = new System.Timers.Timer();
            this.ADSyncTimer = new System.Timers.Timer();
            this.PasswordResetTimer = new System.Timers.Timer();
            this.MobileClientTimer = new System.Timers.Timer();
            this.ScheduledReportsTimer = new System.Timers.Timer();
            this.HATimer1 = new System.Timers.Timer();
            this.DiscoveryTimer = new System.Timers.Timer();
            this.FolderPermissionsTimer = new System.Timers.Timer();
            this.HostHeartbeatTimer = new System.Timers.Timer();
            this.AccountHeartbeatTimer = new System.Timers.Timer();
            this.MaintenanceModeTimer = new System.Timers.Timer();
            this.CleanupUploadTimer = new System.Timers.Timer();

            ((System.ComponentModel.ISupportInitialize)this.Process_Timer).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.Initialise_Timer).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.CheckDBChanges_Timer).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.HACheckForImages_Timer).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.BackupTimer).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.ADSyncTimer).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.PasswordResetTimer).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.MobileClientTimer).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.ScheduledReportsTimer).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.HATimer1).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.DiscoveryTimer).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.FolderPermissionsTimer).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.HostHeartbeatTimer).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.AccountHeartbeatTimer).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.MaintenanceModeTimer).BeginInit();
            ((System.ComponentModel.ISupportInitialize)this.CleanupUploadTimer).BeginInit();

            this.Process_Timer.Interval = 60000.0;
            this.Initialise_Timer.Interval = 60000.0;
            this.CheckDBChanges_Timer.Interval = 300000.0;
            this.HACheckForImages_Timer.Interval = 5000.0;
            this.BackupTimer.Interval = 60000.0;
            this.ADSyncTimer.Interval = 60000.0;
            this.PasswordResetTimer.Interval = 60000.0;
            this.MobileClientTimer.Interval = 900000.0;
            this.ScheduledReportsTimer.Interval = 60000.0;
            this.HATimer1.Interval = 60000.0;
            this.DiscoveryTimer.Interval = 60000.0;
            this.FolderPermissionsTimer.Interval = 60000.0;
            this.HostHeartbeatTimer.Interval = 60000.0;
            this.AccountHeartbeatTimer.Interval = 60000.0;
            this.MaintenanceModeTimer.Enabled = true;
            this.MaintenanceModeTimer.Interval = 60000.0;
            this.CleanupUploadTimer.Enabled = true;
            this.CleanupUploadTimer.Interval = 300000.0;

            // 
            // Passwordstate
            // 
            this.ServiceName = "Passwordstate Service";
            ((System.ComponentModel.ISupportInitialize)this.Process_Timer).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.Initialise_Timer).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.CheckDBChanges_Timer).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.HACheckForImages_Timer).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.BackupTimer).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.ADSyncTimer).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.PasswordResetTimer).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.MobileClientTimer).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.ScheduledReportsTimer).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.HATimer1).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.DiscoveryTimer).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.FolderPermissionsTimer).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.HostHeartbeatTimer).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.AccountHeartbeatTimer).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.MaintenanceModeTimer).EndInit();
            ((System.ComponentModel.ISupportInitialize)this.CleanupUploadTimer).EndInit();
        }

        /// <summary>
        /// Ticks every 60000 ms once enabled; InitializeComponent does not enable it.
        /// </summary>
        internal virtual System.Timers.Timer Process_Timer
        {
            get
            {
                return _Process_Timer;
            }

            // Synchronized locks on this instance, so two threads assigning the timer cannot
            // interleave the detach and attach steps and leave a handler on the wrong timer.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Captures the current timer before it is overwritten, so the handler can be
                // removed from that exact object.
                var withEventsField_Process_Timer = _Process_Timer;
                if (withEventsField_Process_Timer is not null)
                {
                    // Detaching first means a replaced timer that keeps running no longer calls
                    // Process_Timer_Elapsed.
                    withEventsField_Process_Timer.Elapsed -= Process_Timer_Elapsed;
                }

                // Stores the new timer, which may be null.
                _Process_Timer = value;
                // Rereads the field, so the attach step works on what was just stored.
                withEventsField_Process_Timer = _Process_Timer;
                // Assigning null ends here with no timer and no handler attached.
                if (withEventsField_Process_Timer is not null)
                {
                    // Assigning the same timer twice removes the handler and then adds it back,
                    // leaving one subscription, so the handler runs once per tick, not twice.
                    withEventsField_Process_Timer.Elapsed += Process_Timer_Elapsed;
                }
            }
        }

        /// <summary>
        /// Hidden from the debugger and tied to the Process_Timer property; writing this field
        /// directly would skip the handler wiring in the setter.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Process_Timer")]
        private System.Timers.Timer _Process_Timer;

        /// <summary>
        /// Ticks every 60000 ms once enabled; it starts disabled because InitializeComponent never
        /// sets Enabled.
        /// </summary>
        internal virtual System.Timers.Timer Initialise_Timer
        {
            get
            {
                return _Initialise_Timer;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                var withEventsField_Initialise_Timer = _Initialise_Timer;
                if (withEventsField_Initialise_Timer is not null)
                {
                    // Same detach-before-replace step as Process_Timer, so a swapped-out timer
                    // stops reaching Initialise_Timer_Elapsed.
                    withEventsField_Initialise_Timer.Elapsed -= Initialise_Timer_Elapsed;
                }

                _Initialise_Timer = value;
                withEventsField_Initialise_Timer = _Initialise_Timer;
                if (withEventsField_Initialise_Timer is not null)
                {
                    withEventsField_Initialise_Timer.Elapsed += Initialise_Timer_Elapsed;
                }
            }
        }

        /// <summary>
        /// Backing field; only assignment through Initialise_Timer attaches the handler.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Initialise_Timer")]
        private System.Timers.Timer _Initialise_Timer;

        /// <summary>
        /// Set to 300000 ms (5 minutes), five times the one-minute interval most timers use, and
        /// not enabled in InitializeComponent.
        /// </summary>
        internal virtual System.Timers.Timer CheckDBChanges_Timer
        {
            get
            {
                return _CheckDBChanges_Timer;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                var withEventsField_CheckDBChanges_Timer = _CheckDBChanges_Timer;
                if (withEventsField_CheckDBChanges_Timer is not null)
                {
                    // Removes the handler from the outgoing timer; without this step, replacing
                    // the timer would leave two sources calling CheckDBChanges_Timer_Elapsed.
                    withEventsField_CheckDBChanges_Timer.Elapsed -= CheckDBChanges_Timer_Elapsed;
                }

                _CheckDBChanges_Timer = value;
                withEventsField_CheckDBChanges_Timer = _CheckDBChanges_Timer;
                if (withEventsField_CheckDBChanges_Timer is not null)
                {
                    withEventsField_CheckDBChanges_Timer.Elapsed += CheckDBChanges_Timer_Elapsed;
                }
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("CheckDBChanges_Timer")]
        private System.Timers.Timer _CheckDBChanges_Timer;

        /// <summary>
        /// Set to 5000 ms, the shortest interval here, giving twelve ticks per minute once enabled.
        /// </summary>
        internal virtual System.Timers.Timer HACheckForImages_Timer
        {
            get
            {
                return _HACheckForImages_Timer;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                var withEventsField_HACheckForImages_Timer = _HACheckForImages_Timer;
                if (withEventsField_HACheckForImages_Timer is not null)
                {
                    withEventsField_HACheckForImages_Timer.Elapsed -= HACheckForImages_Timer_Elapsed;
                }

                _HACheckForImages_Timer = value;
                withEventsField_HACheckForImages_Timer = _HACheckForImages_Timer;
                if (withEventsField_HACheckForImages_Timer is not null)
                {
                    // Attaches only when a non-null timer was stored.
                    withEventsField_HACheckForImages_Timer.Elapsed += HACheckForImages_Timer_Elapsed;
                }
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("HACheckForImages_Timer")]
        private System.Timers.Timer _HACheckForImages_Timer;

        /// <summary>
        /// Ticks every 60000 ms once enabled; InitializeComponent leaves it disabled.
        /// </summary>
        internal virtual System.Timers.Timer BackupTimer
        {
            get
            {
                return _BackupTimer;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                var withEventsField_BackupTimer = _BackupTimer;
                if (withEventsField_BackupTimer is not null)
                {
                    withEventsField_BackupTimer.Elapsed -= BackupTimer_Elapsed;
                }

                _BackupTimer = value;
                withEventsField_BackupTimer = _BackupTimer;
                if (withEventsField_BackupTimer is not null)
                {
                    withEventsField_BackupTimer.Elapsed += BackupTimer_Elapsed;
                }
            }
        }

        /// <summary>
        /// Backing field; writing it directly bypasses BackupTimer_Elapsed wiring.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("BackupTimer")]
        private System.Timers.Timer _BackupTimer;

        /// <summary>
        /// Ticks every 60000 ms once enabled. The EnableADSync field defaulting to true does not
        /// start it.
        /// </summary>
        internal virtual System.Timers.Timer ADSyncTimer
        {
            get
            {
                return _ADSyncTimer;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                var withEventsField_ADSyncTimer = _ADSyncTimer;
                if (withEventsField_ADSyncTimer is not null)
                {
                    withEventsField_ADSyncTimer.Elapsed -= ADSyncTimer_Elapsed;
                }

                // Stores the replacement after the old subscription is gone, so at no point are
                // both timers attached.
                _ADSyncTimer = value;
                withEventsField_ADSyncTimer = _ADSyncTimer;
                if (withEventsField_ADSyncTimer is not null)
                {
                    withEventsField_ADSyncTimer.Elapsed += ADSyncTimer_Elapsed;
                }
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("ADSyncTimer")]
        private System.Timers.Timer _ADSyncTimer;

        /// <summary>
        /// Ticks every 60000 ms once enabled; it starts disabled.
        /// </summary>
        internal virtual System.Timers.Timer PasswordResetTimer
        {
            get
            {
                return _PasswordResetTimer;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                var withEventsField_PasswordResetTimer = _PasswordResetTimer;
                if (withEventsField_PasswordResetTimer is not null)
                {
                    withEventsField_PasswordResetTimer.Elapsed -= PasswordResetTimer_Elapsed;
                }

                // Stores the new PasswordResetTimer before it is rechecked for null below.
                _PasswordResetTimer = value;
                withEventsField_PasswordResetTimer = _PasswordResetTimer;
                if (withEventsField_PasswordResetTimer is not null)
                {
                    withEventsField_PasswordResetTimer.Elapsed += PasswordResetTimer_Elapsed;
                }
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("PasswordResetTimer")]
        private System.Timers.Timer _PasswordResetTimer;

        /// <summary>
        /// Set to 900000 ms (15 minutes), the longest interval here, and not enabled in
        /// InitializeComponent.
        /// </summary>
        internal virtual System.Timers.Timer MobileClientTimer
        {
            get
            {
                return _MobileClientTimer;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                var withEventsField_MobileClientTimer = _MobileClientTimer;
                if (withEventsField_MobileClientTimer is not null)
                {
                    withEventsField_MobileClientTimer.Elapsed -= MobileClientTimer_Elapsed;
                }

                _MobileClientTimer = value;
                withEventsField_MobileClientTimer = _MobileClientTimer;
                if (withEventsField_MobileClientTimer is not null)
                {
                    // Attaches MobileClientTimer_Elapsed to the newly stored timer.
                    withEventsField_MobileClientTimer.Elapsed += MobileClientTimer_Elapsed;
                }
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("MobileClientTimer")]
        private System.Timers.Timer _MobileClientTimer;

        /// <summary>
        /// Ticks every 60000 ms once enabled; InitializeComponent leaves it disabled.
        /// </summary>
        internal virtual System.Timers.Timer ScheduledReportsTimer
        {
            get
            {
                return _ScheduledReportsTimer;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                var withEventsField_ScheduledReportsTimer = _ScheduledReportsTimer;
                if (withEventsField_ScheduledReportsTimer is not null)
                {
                    withEventsField_ScheduledReportsTimer.Elapsed -= ScheduledReportsTimer_Elapsed;
                }

                _ScheduledReportsTimer = value;
                withEventsField_ScheduledReportsTimer = _ScheduledReportsTimer;
                if (withEventsField_ScheduledReportsTimer is not null)
                {
                    withEventsField_ScheduledReportsTimer.Elapsed += ScheduledReportsTimer_Elapsed;
                }
            }
        }

        /// <summary>
        /// Backing field for ScheduledReportsTimer; assign through the property so the handler
        /// follows the timer.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("ScheduledReportsTimer")]
        private System.Timers.Timer _ScheduledReportsTimer;

        /// <summary>
        /// Ticks every 60000 ms once enabled; it is separate from HACheckForImages_Timer, whose
        /// interval is 5000 ms.
        /// </summary>
        internal virtual System.Timers.Timer HATimer1
        {
            get
            {
                return _HATimer1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                var withEventsField_HATimer1 = _HATimer1;
                if (withEventsField_HATimer1 is not null)
                {
                    // Detaches HATimer1_Elapsed from the outgoing timer before the field changes.
                    withEventsField_HATimer1.Elapsed -= HATimer1_Elapsed;
                }

                _HATimer1 = value;
                withEventsField_HATimer1 = _HATimer1;
                if (withEventsField_HATimer1 is not null)
                {
                    withEventsField_HATimer1.Elapsed += HATimer1_Elapsed;
                }
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("HATimer1")]
        private System.Timers.Timer _HATimer1;

        /// <summary>
        /// Ticks every 60000 ms once enabled; it starts disabled.
        /// </summary>
        internal virtual System.Timers.Timer DiscoveryTimer
        {
            get
            {
                return _DiscoveryTimer;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                var withEventsField_DiscoveryTimer = _DiscoveryTimer;
                if (withEventsField_DiscoveryTimer is not null)
                {
                    withEventsField_DiscoveryTimer.Elapsed -= DiscoveryTimer_Elapsed;
                }

                // A null assignment here leaves DiscoveryTimer_Elapsed unattached to anything.
                _DiscoveryTimer = value;
                withEventsField_DiscoveryTimer = _DiscoveryTimer;
                if (withEventsField_DiscoveryTimer is not null)
                {
                    withEventsField_DiscoveryTimer.Elapsed += DiscoveryTimer_Elapsed;
                }
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("DiscoveryTimer")]
        private System.Timers.Timer _DiscoveryTimer;

        /// <summary>
        /// Ticks every 60000 ms once enabled; InitializeComponent does not enable it.
        /// </summary>
        internal virtual System.Timers.Timer FolderPermissionsTimer
        {
            get
            {
                return _FolderPermissionsTimer;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                var withEventsField_FolderPermissionsTimer = _FolderPermissionsTimer;
                if (withEventsField_FolderPermissionsTimer is not null)
                {
                    withEventsField_FolderPermissionsTimer.Elapsed -= FolderPermissionsTimer_Elapsed;
                }

                _FolderPermissionsTimer = value;
                withEventsField_FolderPermissionsTimer = _FolderPermissionsTimer;
                if (withEventsField_FolderPermissionsTimer is not null)
                {
                    withEventsField_FolderPermissionsTimer.Elapsed += FolderPermissionsTimer_Elapsed;
                }
            }
        }

        /// <summary>
        /// Backing field; a direct write would leave FolderPermissionsTimer_Elapsed attached to the
        /// old timer.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("FolderPermissionsTimer")]
        private System.Timers.Timer _FolderPermissionsTimer;

        /// <summary>
        /// Ticks every 60000 ms once enabled, the same interval as AccountHeartbeatTimer.
        /// </summary>
        internal virtual System.Timers.Timer HostHeartbeatTimer
        {
            get
            {
                return _HostHeartbeatTimer;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                var withEventsField_HostHeartbeatTimer = _HostHeartbeatTimer;
                if (withEventsField_HostHeartbeatTimer is not null)
                {
                    withEventsField_HostHeartbeatTimer.Elapsed -= HostHeartbeatTimer_Elapsed;
                }

                _HostHeartbeatTimer = value;
                withEventsField_HostHeartbeatTimer = _HostHeartbeatTimer;
                if (withEventsField_HostHeartbeatTimer is not null)
                {
                    // Attaches HostHeartbeatTimer_Elapsed once per assignment of a non-null timer.
                    withEventsField_HostHeartbeatTimer.Elapsed += HostHeartbeatTimer_Elapsed;
                }
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("HostHeartbeatTimer")]
        private System.Timers.Timer _HostHeartbeatTimer;

        /// <summary>
        /// Ticks every 60000 ms once enabled; like the other timers here except
        /// MaintenanceModeTimer and CleanupUploadTimer, it starts disabled.
        /// </summary>
        internal virtual System.Timers.Timer AccountHeartbeatTimer
        {
            get
            {
                return _AccountHeartbeatTimer;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                var withEventsField_AccountHeartbeatTimer = _AccountHeartbeatTimer;
                if (withEventsField_AccountHeartbeatTimer is not null)
                {
                    withEventsField_AccountHeartbeatTimer.Elapsed -= AccountHeartbeatTimer_Elapsed;
                }

                _AccountHeartbeatTimer = value;
                withEventsField_AccountHeartbeatTimer = _AccountHeartbeatTimer;
                if (withEventsField_AccountHeartbeatTimer is not null)
                {
                    // Because the setter always detaches first, reassigning the same timer still
                    // yields one AccountHeartbeatTimer_Elapsed call per tick.
                    withEventsField_AccountHeartbeatTimer.Elapsed += AccountHeartbeatTimer_Elapsed;
                }
            }
        }

        /// <summary>
        /// Backing field for AccountHeartbeatTimer; only the property setter keeps the handler in
        /// step with the stored timer.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("AccountHeartbeatTimer")]
        private System.Timers.Timer _AccountHeartbeatTimer;
    }
}
