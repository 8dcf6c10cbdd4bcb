// What the service class lacks: OnStart/OnStop, the MaintenanceModeTimer and CleanupUploadTimer properties, and the job
// of each timer, done plainly on the site's database (found through the site's web.config at PasswordstatePath).
using System;
using System.Collections.Generic;
using System.Configuration;
using System.Data;
using System.Data.SQLite;
using System.Diagnostics;
using System.DirectoryServices;
using System.IO;
using System.Linq;
using System.Management.Automation;
using System.Net;
using System.Net.Mail;
using System.Net.NetworkInformation;
using System.Net.Sockets;
using System.Runtime.CompilerServices;
using System.Security.Cryptography;
using System.Text;
using System.Text.RegularExpressions;
using System.Timers;
using System.Xml.Linq;

[assembly: InternalsVisibleTo("Service.Tests")]

namespace PasswordstateService
{
    public partial class PasswordstateService
    {
        private DateTime LastADSync;

        // Starts with the site folder of the service's appSettings PasswordstatePath (relative to the service's folder);
        // Initialise_Timer does the rest.
        protected override void OnStart(string[] args)
        {
            PasswordstatePath = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, ConfigurationManager.AppSettings["PasswordstatePath"]);
            strPasswordstatePath = PasswordstatePath;
            Initialise_Timer.Start();
        }

        protected override void OnStop()
        {
            foreach (Timer t in new[] { Initialise_Timer, CheckDBChanges_Timer, HATimer1, HACheckForImages_Timer, MaintenanceModeTimer, CleanupUploadTimer }.Concat(JobTimers))
                t.Stop();
        }

        private Timer[] JobTimers => new[] { Process_Timer, BackupTimer, ADSyncTimer, PasswordResetTimer, MobileClientTimer, ScheduledReportsTimer, DiscoveryTimer, FolderPermissionsTimer, HostHeartbeatTimer, AccountHeartbeatTimer };

        // The jobs run unless the site is in maintenance mode or this is the passive node of a high-availability pair.
        private void EnableJobTimers()
        {
            foreach (Timer t in JobTimers)
                t.Enabled = !MainenanceModeEnabled && PassiveNode != "True";
        }

        // First start: the connection string and the split secrets (joined as the site joins them) from the site's web.config,
        // the directory data file the site uses, the system settings; then the other timers.
        internal void Initialise_Timer_Elapsed(object sender, ElapsedEventArgs e)
        {
            Initialise_Timer.Stop();
            XElement config = XElement.Load(Path.Combine(PasswordstatePath, "web.config"));
            Func<string, string> setting = key => (string)config.Element("appSettings").Elements("add").FirstOrDefault(a => (string)a.Attribute("key") == key)?.Attribute("value") ?? "";
            strDBConnectionString = ((string)config.Element("connectionStrings").Elements("add").First(a => (string)a.Attribute("name") == "PasswordstateConnectionString").Attribute("connectionString"))
                .Replace("|DataDirectory|", Path.Combine(PasswordstatePath, "App_Data") + Path.DirectorySeparatorChar);
            byte[] part1 = Convert.FromBase64String(setting("Secret1")), part2 = Convert.FromBase64String(setting("Secret2"));
            EncryptionKey = part1.Select((b, i) => (byte)(b ^ part2[i])).ToArray();
            Environment.SetEnvironmentVariable("DIRECTORY_DATA_FILE", Path.Combine(PasswordstatePath, setting("DirectoryDataFile")));
            LoadSystemSettings();
            CheckDBChanges_Timer.Start();
            HATimer1.Start();
            EnableJobTimers();
        }

        // Each public field takes the [SystemSettings] column of its name (less a str/bool/int prefix), where there is one.
        private void LoadSystemSettings()
        {
            DataRow settings = Query("SELECT * FROM [SystemSettings]").Rows[0];
            foreach (var field in typeof(PasswordstateService).GetFields())
            {
                string column = Regex.Replace(field.Name, "^(str|bool|int)(?=[A-Z])", "");
                if (settings.Table.Columns.Contains(column) && Convert.ToString(settings[column]) != "")
                    field.SetValue(this, Convert.ChangeType(settings[column], field.FieldType));
            }
            MainenanceModeEnabled = (string)settings["MaintenanceModeUserID"] != "";
        }

        internal void CheckDBChanges_Timer_Elapsed(object sender, ElapsedEventArgs e)
        {
            LoadSystemSettings();
        }

        // The site is in maintenance mode while MaintenanceModeUserID names the user who set it.
        internal void MaintenanceModeTimer_Elapsed(object sender, ElapsedEventArgs e)
        {
            if (strDBConnectionString == "") return;
            MainenanceModeEnabled = (string)Scalar("SELECT MaintenanceModeUserID FROM [SystemSettings]") != "";
            EnableJobTimers();
        }

        internal void HATimer1_Elapsed(object sender, ElapsedEventArgs e)
        {
            PassiveNode = Convert.ToString(Scalar("SELECT PassiveNode FROM [SystemSettings]"));
            EnableJobTimers();
        }

        // The site keeps its images (logos) on each node's disk, and no table holds them, so there is nothing to bring over.
        internal void HACheckForImages_Timer_Elapsed(object sender, ElapsedEventArgs e)
        {
            HACheckForImages_Timer.Stop();
        }

        // No part holds a mobile client or its data, so there is nothing to refresh.
        internal void MobileClientTimer_Elapsed(object sender, ElapsedEventArgs e)
        {
            MobileClientTimer.Stop();
        }

        // Sends the queued e-mails; one that cannot be sent stays queued for the next run.
        internal void Process_Timer_Elapsed(object sender, ElapsedEventArgs e)
        {
            foreach (DataRow m in Query("SELECT * FROM [QueuedEmails] ORDER BY QueuedEmailID").Rows)
            {
                SendEmail((string)m["ToAddress"], (string)m["Subject"], (string)m["Body"]);
                Execute("DELETE FROM [QueuedEmails] WHERE QueuedEmailID = ?", m["QueuedEmailID"]);
            }
        }

        // Temporary upload files (the upload control's folder App_Data/RadUploadTemp) are stale after 4 hours.
        internal void CleanupUploadTimer_Elapsed(object sender, ElapsedEventArgs e)
        {
            string folder = Path.Combine(PasswordstatePath, "App_Data", "RadUploadTemp");
            if (PasswordstatePath == "" || !Directory.Exists(folder)) return;
            foreach (FileInfo f in new DirectoryInfo(folder).GetFiles().Where(f => f.LastWriteTime < DateTime.Now.AddHours(-4)))
                f.Delete();
        }

        // When due (BackupStartTime, then every BackupInterval days): the database copied to BackupFilePath, the newest
        // BackupsToKeep copies kept, the outcome stored and e-mailed as the notification flags say.
        internal void BackupTimer_Elapsed(object sender, ElapsedEventArgs e)
        {
            if (!BackupsEnabled || string.CompareOrdinal(BackupStartTime, Now()) > 0) return;
            DateTime next = BackupStartTime == "" ? DateTime.Now : DateTime.Parse(BackupStartTime);
            while (next <= DateTime.Now) next = next.AddDays(BackupInterval);
            BackupStartTime = next.ToString("yyyy-MM-dd HH:mm:ss");
            try
            {
                BackupFileName = "Backup_" + DateTime.Now.ToString("yyyyMMdd_HHmmss") + ".db";
                Directory.CreateDirectory(BackupFilePath);
                Execute("VACUUM INTO ?", Path.Combine(BackupFilePath, BackupFileName));
                foreach (FileInfo old in new DirectoryInfo(BackupFilePath).GetFiles("Backup_*.db").OrderByDescending(f => f.Name).Skip(BackupsToKeep))
                    old.Delete();
                BackupStatus = "Success";
                if (boolBackupSuccess) Notify("Backup Successful", "The database was backed up to " + Path.Combine(BackupFilePath, BackupFileName) + ".");
            }
            catch (Exception ex)
            {
                BackupStatus = "Failed: " + ex.Message;
                if (boolBackupFailure) Notify("Backup Failed", "The database backup failed: " + WebUtility.HtmlEncode(ex.Message));
            }
            Execute("UPDATE [SystemSettings] SET BackupStartTime = ?, BackupStatus = ?, BackupFileName = ?", BackupStartTime, BackupStatus, BackupFileName);
        }

        // The reports that the report owner may run, by report ID (part 003's values). Each query gets the report's owner,
        // password list filter (0 = all), expiry horizon and the time now, as Args. The administrators' reports (3 and up) give the
        // columns and rows of the Reporting screen's report of the same name (part 017); 6 and 9 are finished by Reuse and Strength.
        private const string Visible = " IN (SELECT PasswordListID FROM [Permissions] WHERE UserID = a.UserID OR SecurityGroupID IN (SELECT SecurityGroupID FROM [SecurityGroupsMembership] WHERE UserID = a.UserID))";
        private const string AuditRecords = "SELECT x.AuditDate, x.UserID, x.Activity, x.Description, IFNULL(l.PasswordList, '') AS PasswordList, IFNULL(p.Title, '') AS Title FROM [Auditing] x " +
            "LEFT JOIN [PasswordLists] l ON l.PasswordListID = x.PasswordListID LEFT JOIN [Passwords] p ON p.PasswordID = x.PasswordID, Args a WHERE ";
        private const string AdminAudit = "SELECT x.AuditDate, IFNULL(u.FirstName, '') AS FirstName, IFNULL(u.Surname, '') AS Surname, x.UserID, x.Activity, {0}x.Description FROM [Auditing] x " +
            "LEFT JOIN [Users] u ON u.UserID = x.UserID LEFT JOIN [PasswordLists] l ON l.PasswordListID = x.PasswordListID LEFT JOIN [Passwords] p ON p.PasswordID = x.PasswordID WHERE x.PasswordListID {1} ORDER BY x.AuditDate DESC, x.AuditingID DESC";
        private const string Rights = "CASE m.Permissions WHEN 'V' THEN 'View' WHEN 'M' THEN 'Modify' ELSE 'Administrator' END AS Permissions";

        // The live passwords outside Private Password Lists, by folder path, list and title, with the given columns.
        private static string LivePasswords(string columns, string joins = "", string orderBy = "") => "SELECT l.TreePath, l.PasswordList, p.Title, p.UserName, " + columns +
            " FROM [Passwords] p JOIN [PasswordLists] l ON l.PasswordListID = p.PasswordListID " + joins + "WHERE p.Deleted = 0 AND l.PrivatePasswordList = 0 ORDER BY l.TreePath, l.PasswordList, p.Title" + orderBy;

        private static readonly Dictionary<string, string> Reports = new Dictionary<string, string>
        {
            ["0"] = "SELECT l.TreePath, l.PasswordList, p.Title, p.UserName, p.ExpiryDate FROM [Passwords] p JOIN [PasswordLists] l ON l.PasswordListID = p.PasswordListID, Args a " +
                    "WHERE p.Deleted = 0 AND p.ExpiryDate <= a.Until AND (a.Expired OR p.ExpiryDate >= a.Now) AND p.PasswordListID" + Visible + " ORDER BY p.ExpiryDate",
            ["1"] = AuditRecords + "(a.ListID = 0 OR x.PasswordListID = a.ListID) AND x.PasswordListID" + Visible + " ORDER BY x.AuditDate DESC",
            ["2"] = AuditRecords + "(a.ListID = 0 OR x.PasswordListID = a.ListID) ORDER BY x.AuditDate DESC",
            ["3"] = string.Format(AdminAudit, "", "= 0"),
            ["4"] = string.Format(AdminAudit, "IFNULL(l.TreePath, '') AS TreePath, IFNULL(l.PasswordList, '') AS PasswordList, IFNULL(p.Title, '') AS Title, IFNULL(p.UserName, '') AS UserName, ", "<> 0"),
            ["5"] = "SELECT l.TreePath, l.PasswordList, IFNULL(p.Title, '') AS Title, IFNULL(g.SecurityGroupName, m.UserID) AS UserOrSecurityGroup, CASE WHEN m.SecurityGroupID IS NULL THEN 'User' ELSE 'Security Group' END AS AppliedTo, " +
                    Rights + " FROM [Permissions] m JOIN [PasswordLists] l ON l.PasswordListID = m.PasswordListID LEFT JOIN [Passwords] p ON p.PasswordID = m.PasswordID " +
                    "LEFT JOIN [SecurityGroups] g ON g.SecurityGroupID = m.SecurityGroupID WHERE l.PrivatePasswordList = 0 ORDER BY l.TreePath, l.PasswordList, Title, UserOrSecurityGroup",
            ["6"] = LivePasswords("p.Password"),
            ["7"] = LivePasswords("IFNULL((SELECT MAX(AuditDate) FROM [Auditing] x WHERE x.PasswordID = p.PasswordID), IFNULL(p.LastUpdated, '')) AS LastActivity"),
            ["8"] = LivePasswords("u.UserID, u.FirstName, u.Surname, " + Rights + ", IFNULL(g.SecurityGroupName, '') AS ViaSecurityGroup", "JOIN [Permissions] m ON m.PasswordListID = p.PasswordListID AND m.PasswordID IN (0, p.PasswordID) " +
                    "LEFT JOIN [SecurityGroups] g ON g.SecurityGroupID = m.SecurityGroupID JOIN [Users] u ON u.UserID = m.UserID OR u.UserID IN (SELECT s.UserID FROM [SecurityGroupsMembership] s WHERE s.SecurityGroupID = m.SecurityGroupID) ", ", u.UserID"),
            ["9"] = LivePasswords("p.Password, IFNULL(s.PreferredPasswordLength, 0) AS MinLength, IFNULL(s.MinimumLowerCaseCharacters, 0) AS MinLower, IFNULL(s.MinimumUpperCaseCharacters, 0) AS MinUpper, " +
                    "IFNULL(s.MinimumNumericCharacters, 0) AS MinNumeric, IFNULL(s.MinimumSymbolCharacters, 0) AS MinSymbol", "LEFT JOIN [PasswordStrengthPolicies] s ON s.PasswordStrengthPolicyID = l.PasswordStrengthPolicyID "),
            ["10"] = "SELECT g.SecurityGroupName, u.UserID, u.FirstName, u.Surname, u.EmailAddress FROM [SecurityGroups] g JOIN [SecurityGroupsMembership] m ON m.SecurityGroupID = g.SecurityGroupID " +
                    "JOIN [Users] u ON u.UserID = m.UserID ORDER BY g.SecurityGroupName, u.Surname, u.FirstName",
            ["11"] = "SELECT UserID, FirstName, Surname, EmailAddress, LastLoginDate, Enabled FROM [Users] ORDER BY Surname, FirstName, UserID",
            ["12"] = "SELECT UserSGType AS AccessVia, CASE WHEN UserSecurityGroup <> '' THEN UserSecurityGroup ELSE UserSGID END AS UserOrSecurityGroup, Role_ADDomains, Role_Auditing, Role_BadPasswords, " +
                    "Role_EmailTemplates, Role_EmergencyAccess, Role_ExportPasswords, Role_Licensing, Role_PasswordGenerator, Role_PasswordLists, Role_PasswordStrengthPolicy, Role_Reporting, " +
                    "Role_SecurityAdministrators, Role_SecurityGroups, Role_SystemSettings, Role_UserAccounts FROM [SecurityAdministrators] ORDER BY UserOrSecurityGroup",
            ["14"] = LivePasswords("IFNULL(p.LastUpdated, '') AS LastUpdated"),
        };

        // Report 6: the records whose password is another record's too, numbered by ReuseGroup.
        private DataTable Reuse(DataTable records)
        {
            DataTable report = records.Clone();
            report.Columns.Add("ReuseGroup", typeof(int));
            var groups = records.Rows.Cast<DataRow>().GroupBy(row => Decrypt((string)row["Password"])).Where(g => g.Key != "" && g.Count() > 1);
            foreach (var group in groups.Select((rows, i) => new { rows, Number = i + 1 }))
                foreach (DataRow row in group.rows)
                    report.Rows.Add(row.ItemArray.Concat(new object[] { group.Number }).ToArray());
            return report.DefaultView.ToTable(false, "TreePath", "PasswordList", "Title", "UserName", "ReuseGroup");
        }

        // Report 9: each password's strength (the site's score: 4 a character, 10 a kind of character) and whether it meets its list's policy.
        private DataTable Strength(DataTable records)
        {
            records.Columns.Add("PasswordStrength");
            records.Columns.Add("Compliant");
            foreach (DataRow row in records.Rows)
            {
                string text = Decrypt((string)row["Password"]);
                int lower = text.Count(char.IsLower), upper = text.Count(char.IsUpper), numeric = text.Count(char.IsDigit);
                int score = text.Length * 4 + 10 * new[] { lower > 0, upper > 0, numeric > 0, text.Any(c => !char.IsLetterOrDigit(c)) }.Count(kind => kind);
                row["PasswordStrength"] = score >= 80 ? "Strong" : score >= 50 ? "Medium" : "Weak";
                row["Compliant"] = text.Length >= Convert.ToInt32(row["MinLength"]) && lower >= Convert.ToInt32(row["MinLower"]) && upper >= Convert.ToInt32(row["MinUpper"]) &&
                    numeric >= Convert.ToInt32(row["MinNumeric"]) && text.Length - lower - upper - numeric >= Convert.ToInt32(row["MinSymbol"]) ? "Yes" : "No";
            }
            return records.DefaultView.ToTable(false, "TreePath", "PasswordList", "Title", "UserName", "PasswordStrength", "Compliant");
        }

        // Runs the scheduled reports that are due (NextRunDate reached) and e-mails each to its owner and CC addresses, as a
        // CSV attachment or (EmailReportAs 'HTML') a table in the message; then moves NextRunDate on to its schedule's next run.
        internal void ScheduledReportsTimer_Elapsed(object sender, ElapsedEventArgs e)
        {
            foreach (DataRow r in Query("SELECT s.*, IFNULL(u.EmailAddress, '') AS EmailAddress FROM [ScheduledReports] s LEFT JOIN [Users] u ON u.UserID = s.UserID WHERE NextRunDate <> '' AND NextRunDate <= ?", Now()).Rows)
            {
                string id = Convert.ToString(r["ReportID"]);
                if (!Reports.ContainsKey(id)) continue;
                DataTable report = Query("WITH Args(UserID, ListID, Until, Now, Expired) AS (SELECT ?, ?, ?, ?, ?) " + Reports[id],
                    r["UserID"], r["PasswordListID"], DateTime.Now.AddDays(Convert.ToInt32(r["ExpiringPasswordsPeriod"])).ToString("yyyy-MM-dd"), Now(), r["QueryExpiredPasswords"]);
                report = id == "6" ? Reuse(report) : id == "9" ? Strength(report) : report;
                if (report.Rows.Count > 0 || !(bool)r["DoNotSendEmailNoResults"])
                {
                    string to = string.Join(",", new[] { (string)r["EmailAddress"], ((string)r["CCEmailAddresses"]).Replace(';', ',') }.Where(a => a.Trim() != ""));
                    if ((string)r["EmailReportAs"] == "HTML")
                        SendEmail(to, (string)r["ReportName"], "<table border=\"1\"><tr>" + string.Concat(report.Columns.Cast<DataColumn>().Select(c => "<th>" + WebUtility.HtmlEncode(c.ColumnName) + "</th>")) + "</tr>" +
                            string.Concat(report.Rows.Cast<DataRow>().Select(row => "<tr>" + string.Concat(row.ItemArray.Select(v => "<td>" + WebUtility.HtmlEncode(Convert.ToString(v)) + "</td>")) + "</tr>")) + "</table>");
                    else
                    {
                        string csv = string.Join("\r\n", new[] { report.Columns.Cast<DataColumn>().Select(c => c.ColumnName) }.Concat(report.Rows.Cast<DataRow>().Select(row => row.ItemArray.Select(Convert.ToString)))
                            .Select(values => string.Join(",", values.Select(v => "\"" + v.Replace("\"", "\"\"") + "\""))));
                        string fileName = (string)r["FileName"] + ((bool)r["AppendDate"] ? "_" + DateTime.Now.ToString("yyyy-MM-dd") : "") + ".csv";
                        SendEmail(to, (string)r["ReportName"], "The report '" + WebUtility.HtmlEncode((string)r["ReportName"]) + "' is attached.",
                            new Attachment(new MemoryStream(Encoding.UTF8.GetBytes(csv)), fileName, "text/csv"));
                    }
                }
                Execute("UPDATE [ScheduledReports] SET NextRunDate = ? WHERE ScheduledReportID = ?", NextRun(r), r["ScheduledReportID"]);
            }
        }

        // A scheduled report's next run: the first moment after now that its schedule names, at its ReportTime every day (Daily), on its
        // DaysOfWeek (Weekly) or on its DayOfMonth ('Last' = the month's last day; Monthly); '' when none (OneTime).
        private static string NextRun(DataRow r)
        {
            string interval = (string)r["Interval"], dayOfMonth = (string)r["DayOfMonth"];
            DateTime next = Enumerable.Range(0, 366).Select(d => DateTime.Today.AddDays(d) + TimeSpan.Parse((string)r["ReportTime"])).FirstOrDefault(t => t > DateTime.Now && (interval == "Daily" ||
                interval == "Weekly" && ((string)r["DaysOfWeek"]).Split(',').Contains(t.DayOfWeek.ToString()) || interval == "Monthly" && (dayOfMonth == t.Day.ToString() || dayOfMonth == "Last" && t.AddDays(1).Day == 1)));
            return next == default ? "" : next.ToString("yyyy-MM-dd HH:mm:ss");
        }

        // Interval 'OneTime' (no next run), 'Daily', 'Weekly' or 'Monthly'.
        private static string NextRun(string last, string interval)
        {
            DateTime next = DateTime.Parse(last);
            while (interval != "OneTime" && next <= DateTime.Now)
                next = interval == "Monthly" ? next.AddMonths(1) : next.AddDays(interval == "Weekly" ? 7 : 1);
            return interval == "OneTime" ? "" : next.ToString("yyyy-MM-dd HH:mm:ss");
        }

        // A folder that propagates its permissions makes every node nested in it inherit them (PropagatePermissions; the site
        // resolves a node's rights up through the inheriting folders).
        internal void FolderPermissionsTimer_Elapsed(object sender, ElapsedEventArgs e)
        {
            Execute("WITH RECURSIVE Nested(ID) AS (SELECT PasswordListID FROM [PasswordLists] WHERE IsFolder = 1 AND PropagatePermissions = 1 " +
                    "UNION SELECT p.PasswordListID FROM [PasswordLists] p JOIN Nested n ON p.ParentID = n.ID) " +
                    "UPDATE [PasswordLists] SET PropagatePermissions = 1 WHERE PropagatePermissions = 0 AND PasswordListID IN (SELECT ID FROM Nested)");
        }

        // Every ADSyncInterval minutes: for each AD domain (read with its read account) and each security group found there,
        // the group's directory members become its [SecurityGroupsMembership]; their names, e-mail addresses and (SyncADEnabledStatus)
        // enabled state are brought into [Users], and unknown members are added when ADSyncAutoAddUsers is set.
        internal void ADSyncTimer_Elapsed(object sender, ElapsedEventArgs e)
        {
            if (!EnableADSync || ADSyncInProgress || DateTime.Now < LastADSync.AddMinutes(ADSyncInterval)) return;
            ADSyncInProgress = true;
            try
            {
                foreach (DataRow d in Query("SELECT * FROM [ADDomains]").Rows)
                {
                    var root = new DirectoryEntry("LDAP://" + d["ADDomainLDAP"], (string)d["ADReadUserID"], Decrypt((string)d["ADReadPassword"]));
                    foreach (DataRow g in Query("SELECT * FROM [SecurityGroups]").Rows)
                    {
                        SearchResult group = new DirectorySearcher(root) { Filter = "(&(objectClass=group)(sAMAccountName=" + g["SecurityGroupName"] + "))" }.FindOne();
                        if (group == null) continue;
                        Execute("DELETE FROM [SecurityGroupsMembership] WHERE SecurityGroupID = ?", g["SecurityGroupID"]);
                        foreach (SearchResult u in new DirectorySearcher(root) { Filter = "(&(objectClass=user)(memberOf=" + group.Properties["distinguishedName"][0] + "))" }.FindAll())
                        {
                            Func<string, object> attr = name => u.Properties[name].Count > 0 ? u.Properties[name][0] : "";
                            string userID = d["ADDomainNetBIOS"] + "\\" + attr("sAMAccountName");
                            if (Convert.ToInt64(Scalar("SELECT COUNT(*) FROM [Users] WHERE UserID = ?", userID)) == 0)
                            {
                                if (!boolADSyncAutoAddUsers) continue;
                                Execute("INSERT INTO [Users] (UserID) VALUES (?)", userID);
                            }
                            Execute("UPDATE [Users] SET FirstName = ?, Surname = ?, EmailAddress = ? WHERE UserID = ?", attr("givenName"), attr("sn"), attr("mail"), userID);
                            if (boolSyncADEnabledStatus)
                                Execute("UPDATE [Users] SET Enabled = ? WHERE UserID = ?", (Convert.ToInt32(attr("userAccountControl")) & 2) == 0, userID);
                            Execute("INSERT INTO [SecurityGroupsMembership] (SecurityGroupID, UserID) VALUES (?, ?)", g["SecurityGroupID"], userID);
                        }
                    }
                }
                LastADSync = DateTime.Now;
            }
            finally
            {
                ADSyncInProgress = false;
            }
        }

        // The queued resets whose delay (DelayPasswordResetTasks minutes) has passed: a new password is generated, the record's
        // reset script runs with it through PowerShell, and on success the record takes the new password. Audited, results e-mailed.
        internal void PasswordResetTimer_Elapsed(object sender, ElapsedEventArgs e)
        {
            if (boolPasswordResetQueueProcessing) return;
            boolPasswordResetQueueProcessing = true;
            try
            {
                foreach (DataRow r in Query("SELECT q.PasswordResetQueueID, p.*, IFNULL(s.Script, '') AS Script FROM [PasswordResetQueue] q JOIN [Passwords] p ON p.PasswordID = q.PasswordID " +
                                            "LEFT JOIN [PasswordResetScripts] s ON s.ScriptID = p.ScriptID WHERE q.QueuedAt <= ?", Now(-DelayPasswordResetTasks)).Rows)
                {
                    string newPassword = GeneratePassword();
                    string result = (string)r["Script"] == "" ? "Error: the record has no password reset script." :
                        RunScript((string)r["Script"], r, "OldPassword", Decrypt((string)r["Password"]), "NewPassword", newPassword);
                    bool success = !result.Contains("Error: ");
                    if (success)
                        Execute("UPDATE [Passwords] SET Password = ?, LastUpdated = ? WHERE PasswordID = ?", Encrypt(newPassword), Now(), r["PasswordID"]);
                    AddAuditing(success ? "Password Reset Successful" : "Password Reset Failed", "Password reset of '" + r["Title"] + "' (" + r["UserName"] + "): " + result, r["PasswordListID"], r["PasswordID"]);
                    Execute("DELETE FROM [PasswordResetQueue] WHERE PasswordResetQueueID = ?", r["PasswordResetQueueID"]);
                    if (boolPasswordResetResults)
                        Notify("Password Reset " + (success ? "Successful" : "Failed") + ": " + r["Title"], WebUtility.HtmlEncode(result));
                }
            }
            finally
            {
                boolPasswordResetQueueProcessing = false;
            }
        }

        // Runs the discovery jobs that are due through PowerShell, stores their output and e-mails it (DiscoveryJobResults).
        internal void DiscoveryTimer_Elapsed(object sender, ElapsedEventArgs e)
        {
            foreach (DataRow j in Query("SELECT * FROM [DiscoveryJobs] WHERE NextRunDate <> '' AND NextRunDate <= ?", Now()).Rows)
            {
                string result = RunScript((string)j["Script"], null);
                Execute("UPDATE [DiscoveryJobs] SET LastResult = ?, NextRunDate = ? WHERE DiscoveryJobID = ?", result, NextRun((string)j["NextRunDate"], (string)j["Interval"]), j["DiscoveryJobID"]);
                if (boolDiscoveryJobResults)
                    Notify("Discovery Job Results: " + j["JobName"], "<pre>" + WebUtility.HtmlEncode(result) + "</pre>");
            }
        }

        // Checks that the stored password of each record with heartbeat enabled still works: its validation script runs through
        // PowerShell and is in sync when its last output is True.
        internal void AccountHeartbeatTimer_Elapsed(object sender, ElapsedEventArgs e)
        {
            if (HasScriptBeenRun) return;
            HasScriptBeenRun = true;
            try
            {
                foreach (DataRow r in Query("SELECT p.*, s.Script FROM [Passwords] p JOIN [PasswordValidationScripts] s ON s.ValidationScriptID = p.ValidationScriptID WHERE p.HeartbeatEnabled = 1 AND p.Deleted = 0").Rows)
                {
                    string result = RunScript((string)r["Script"], r, "CurrentPassword", Decrypt((string)r["Password"]));
                    Execute("UPDATE [Passwords] SET HeartbeatStatus = ? WHERE PasswordID = ?", result.Contains("Error: ") ? result : result.TrimEnd().EndsWith("True") ? "In Sync" : "Out of Sync", r["PasswordID"]);
                }
            }
            finally
            {
                HasScriptBeenRun = false;
            }
        }

        // Pings each host (HBPingRequests tries of PingPacketSize bytes, HBPingTimeout ms) and checks its remote connection port
        // (HBOpenPortTimeout ms): Online when either answers.
        internal void HostHeartbeatTimer_Elapsed(object sender, ElapsedEventArgs e)
        {
            foreach (DataRow h in Query("SELECT * FROM [Hosts]").Rows)
            {
                string host = (string)h["HostName"];
                bool online = Enumerable.Range(0, HBPingRequests).Any(i => Try(() => new Ping().Send(host, HBPingTimeout, new byte[PingPacketSize]).Status == IPStatus.Success)) ||
                              Try(() => { using (var c = new TcpClient()) return c.ConnectAsync(host, Convert.ToInt32(h["RemoteConnectionPortNumber"])).Wait(HBOpenPortTimeout); });
                Execute("UPDATE [Hosts] SET HeartbeatStatus = ?, LastHeartbeat = ? WHERE HostID = ?", online ? "Online" : "Offline", Now(), h["HostID"]);
            }
        }

        private static bool Try(Func<bool> check)
        {
            try { return check(); }
            catch (Exception) { return false; }
        }

        // A script's output lines, and its errors as "Error: " lines. A password record's values are passed as parameters
        // (HostName, UserName, Title), with the other name/value pairs given.
        private static string RunScript(string script, DataRow record, params string[] parameters)
        {
            using (PowerShell shell = PowerShell.Create())
            {
                shell.AddScript(script);
                if (record != null)
                    shell.AddParameter("HostName", record["DomainOrHost"]).AddParameter("UserName", record["UserName"]).AddParameter("Title", record["Title"]);
                for (int i = 0; i < parameters.Length; i += 2)
                    shell.AddParameter(parameters[i], parameters[i + 1]);
                try
                {
                    return string.Concat(shell.Invoke().Select(o => o + "\r\n")) + string.Concat(shell.Streams.Error.Select(err => "Error: " + err + "\r\n"));
                }
                catch (Exception ex)
                {
                    return "Error: " + ex.Message;
                }
            }
        }

        // A random password of DEFAULT_MIN_PASSWORD_LENGTH to DEFAULT_MAX_PASSWORD_LENGTH characters holding one of each
        // (non-empty) character set.
        private static string GeneratePassword()
        {
            var rng = RandomNumberGenerator.Create();
            Func<int, int> next = n => { var b = new byte[4]; rng.GetBytes(b); return (int)(BitConverter.ToUInt32(b, 0) % n); };
            string[] sets = new[] { PASSWORD_CHARS_LCASE, PASSWORD_CHARS_UCASE, PASSWORD_CHARS_NUMERIC, PASSWORD_CHARS_SPECIALCHARS }.Where(s => s != "").ToArray();
            string all = string.Concat(sets);
            var chars = sets.Select(s => s[next(s.Length)]).ToList();
            for (int length = DEFAULT_MIN_PASSWORD_LENGTH + next(DEFAULT_MAX_PASSWORD_LENGTH - DEFAULT_MIN_PASSWORD_LENGTH + 1); chars.Count < length; )
                chars.Add(all[next(all.Length)]);
            return new string(chars.OrderBy(c => next(int.MaxValue)).ToArray());
        }

        // Encryption at rest as the site does it: AES with the joined key, random IV; Base64 of IV and cipher text.
        internal string Encrypt(string text)
        {
            if (string.IsNullOrEmpty(text)) return "";
            using (Aes aes = Aes.Create())
            {
                aes.Key = EncryptionKey;
                byte[] data = Encoding.UTF8.GetBytes(text);
                return Convert.ToBase64String(aes.IV.Concat(aes.CreateEncryptor().TransformFinalBlock(data, 0, data.Length)).ToArray());
            }
        }

        internal string Decrypt(string text)
        {
            if (string.IsNullOrEmpty(text)) return "";
            byte[] data = Convert.FromBase64String(text);
            using (Aes aes = Aes.Create())
            {
                aes.Key = EncryptionKey;
                aes.IV = data.Take(16).ToArray();
                return Encoding.UTF8.GetString(aes.CreateDecryptor().TransformFinalBlock(data, 16, data.Length - 16));
            }
        }

        // Mail through the SMTP server of the system settings, from its FromEmailAddress.
        private void SendEmail(string to, string subject, string body, Attachment attachment = null)
        {
            using (var message = new MailMessage((string)Scalar("SELECT FromEmailAddress FROM [SystemSettings]"), to, subject, body) { IsBodyHtml = true })
            using (var client = new SmtpClient(strMailServer, strMailServerPort) { EnableSsl = boolMailTLS })
            {
                if (attachment != null) message.Attachments.Add(attachment);
                client.Send(message);
            }
        }

        // A notification to the security administrators; queued when it cannot be sent now.
        private void Notify(string subject, string body)
        {
            foreach (DataRow u in Query("SELECT EmailAddress FROM [Users] WHERE EmailAddress <> '' AND UserID IN (SELECT UserSGID FROM [SecurityAdministrators] WHERE UserSGType = 'User')").Rows)
            {
                try
                {
                    SendEmail((string)u[0], subject, body);
                }
                catch (Exception)
                {
                    Execute("INSERT INTO [QueuedEmails] (ToAddress, Subject, Body, QueuedAt) VALUES (?, ?, ?, ?)", u[0], subject, body, Now());
                }
            }
        }

        private void AddAuditing(string activity, string description, object passwordListID, object passwordID)
        {
            Execute("INSERT INTO [Auditing] (AuditDate, Activity, Description, PasswordListID, PasswordID) VALUES (?, ?, ?, ?, ?)", Now(), activity, description, passwordListID, passwordID);
        }

        private static string Now(int addMinutes = 0) => DateTime.Now.AddMinutes(addMinutes).ToString("yyyy-MM-dd HH:mm:ss");

        private SQLiteCommand Command(SQLiteConnection connection, string sql, object[] values)
        {
            var command = new SQLiteCommand(sql, connection);
            foreach (object value in values)
                command.Parameters.Add(new SQLiteParameter { Value = value ?? DBNull.Value });
            return command;
        }

        private SQLiteConnection Open()
        {
            var connection = new SQLiteConnection(strDBConnectionString);
            connection.Open();
            return connection;
        }

        internal DataTable Query(string sql, params object[] values)
        {
            var table = new DataTable();
            using (SQLiteConnection connection = Open())
            using (SQLiteCommand command = Command(connection, sql, values))
            using (SQLiteDataReader reader = command.ExecuteReader())
                table.Load(reader);
            return table;
        }

        internal int Execute(string sql, params object[] values)
        {
            using (SQLiteConnection connection = Open())
            using (SQLiteCommand command = Command(connection, sql, values))
                return command.ExecuteNonQuery();
        }

        internal object Scalar(string sql, params object[] values)
        {
            using (SQLiteConnection connection = Open())
            using (SQLiteCommand command = Command(connection, sql, values))
                return command.ExecuteScalar();
        }

        internal virtual System.Timers.Timer MaintenanceModeTimer
        {
            get
            {
                return _MaintenanceModeTimer;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                var withEventsField_MaintenanceModeTimer = _MaintenanceModeTimer;
                if (withEventsField_MaintenanceModeTimer is not null)
                {
                    withEventsField_MaintenanceModeTimer.Elapsed -= MaintenanceModeTimer_Elapsed;
                }

                _MaintenanceModeTimer = value;
                withEventsField_MaintenanceModeTimer = _MaintenanceModeTimer;
                if (withEventsField_MaintenanceModeTimer is not null)
                {
                    withEventsField_MaintenanceModeTimer.Elapsed += MaintenanceModeTimer_Elapsed;
                }
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("MaintenanceModeTimer")]
        private System.Timers.Timer _MaintenanceModeTimer;

        internal virtual System.Timers.Timer CleanupUploadTimer
        {
            get
            {
                return _CleanupUploadTimer;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                var withEventsField_CleanupUploadTimer = _CleanupUploadTimer;
                if (withEventsField_CleanupUploadTimer is not null)
                {
                    withEventsField_CleanupUploadTimer.Elapsed -= CleanupUploadTimer_Elapsed;
                }

                _CleanupUploadTimer = value;
                withEventsField_CleanupUploadTimer = _CleanupUploadTimer;
                if (withEventsField_CleanupUploadTimer is not null)
                {
                    withEventsField_CleanupUploadTimer.Elapsed += CleanupUploadTimer_Elapsed;
                }
            }
        }

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("CleanupUploadTimer")]
        private System.Timers.Timer _CleanupUploadTimer;
    }
}
