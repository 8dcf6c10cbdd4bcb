using System;
using System.Data;
using System.IO;
using System.Linq;
using System.Net;
using System.Net.Sockets;
using System.Text;
using System.Text.RegularExpressions;
using Xunit;

// Part 049: the service's jobs, each run in-process against a fresh site folder (web.config with split secrets, the
// database made from the site's schema, the sample directory), mail going to a local SMTP sink.
public class ServiceJobsTests : IDisposable
{
    class TestService : PasswordstateService.PasswordstateService
    {
        public void StopTimers() => OnStop();
    }

    readonly string dir = Path.Combine(Path.GetTempPath(), "service-" + Guid.NewGuid().ToString("N"));
    readonly SmtpSink smtp = new SmtpSink();
    readonly TestService service = new TestService();

    public ServiceJobsTests()
    {
        string site = Path.GetDirectoryName(new Uri(typeof(ServiceJobsTests).Assembly.CodeBase).LocalPath);
        while (!File.Exists(Path.Combine(site, "site", "App_Data", "Schema.sql"))) site = Path.GetDirectoryName(site);
        site = Path.Combine(site, "site");
        Directory.CreateDirectory(Path.Combine(dir, "App_Data"));
        File.Copy(Path.Combine(site, "App_Data", "directory.xml"), Path.Combine(dir, "App_Data", "directory.xml"));
        Func<string> secret = () => Convert.ToBase64String(Guid.NewGuid().ToByteArray().Concat(Guid.NewGuid().ToByteArray()).ToArray());
        File.WriteAllText(Path.Combine(dir, "web.config"), $@"<configuration><appSettings><add key=""Secret1"" value=""{secret()}"" /><add key=""Secret2"" value=""{secret()}"" />
            <add key=""DirectoryDataFile"" value=""App_Data/directory.xml"" /></appSettings>
            <connectionStrings><add name=""PasswordstateConnectionString"" connectionString=""Data Source=|DataDirectory|Site.db"" /></connectionStrings></configuration>");
        service.strDBConnectionString = "Data Source=" + Path.Combine(dir, "App_Data", "Site.db");
        service.Execute(File.ReadAllText(Path.Combine(site, "App_Data", "Schema.sql")));
        service.Execute("UPDATE [SystemSettings] SET MailServerPort = ?", smtp.Port);
        service.Execute("INSERT INTO [Users] (UserID, FirstName, EmailAddress) VALUES ('TESTDOMAIN\\admin', 'Ada', 'admin@testdomain.local')");
        service.Execute("INSERT INTO [SecurityAdministrators] (UserSGType, UserSGID) VALUES ('User', 'TESTDOMAIN\\admin')");
        service.PasswordstatePath = dir;
        service.Initialise_Timer_Elapsed(null, null);
    }

    public void Dispose()
    {
        service.StopTimers();
        smtp.Dispose();
        Directory.Delete(dir, true);
    }

    void Settings(string assignments, params object[] values)
    {
        service.Execute("UPDATE [SystemSettings] SET " + assignments, values);
        service.CheckDBChanges_Timer_Elapsed(null, null);
    }

    [Fact]
    public void InitialiseLoadsTheSettingsJoinsTheKeyAndStartsTheJobs()
    {
        Assert.Equal(smtp.Port, service.strMailServerPort);
        Assert.Equal(32, service.EncryptionKey.Length);
        Assert.True(service.BackupTimer.Enabled && service.Process_Timer.Enabled && !service.Initialise_Timer.Enabled);
    }

    [Fact]
    public void MaintenanceModePausesTheJobs()
    {
        service.Execute("UPDATE [SystemSettings] SET MaintenanceModeUserID = 'TESTDOMAIN\\admin'");
        service.MaintenanceModeTimer_Elapsed(null, null);
        Assert.False(service.BackupTimer.Enabled || service.ADSyncTimer.Enabled);
    }

    [Fact]
    public void DueBackupCopiesTheDatabaseKeepsTheNewestAndMailsTheOutcome()
    {
        string backups = Path.Combine(dir, "backups");
        Directory.CreateDirectory(backups);
        File.WriteAllText(Path.Combine(backups, "Backup_20000101_000000.db"), "");
        Settings("BackupsEnabled = 1, BackupFilePath = ?, BackupsToKeep = 1", backups);
        service.BackupTimer_Elapsed(null, null);
        string backup = Directory.GetFiles(backups).Single();
        Assert.NotEqual("Backup_20000101_000000.db", Path.GetFileName(backup));
        Assert.True(new FileInfo(backup).Length > 0);
        Assert.Equal("Success", service.Scalar("SELECT BackupStatus FROM [SystemSettings]"));
        Assert.True(string.CompareOrdinal((string)service.Scalar("SELECT BackupStartTime FROM [SystemSettings]"), DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss")) > 0);
        Assert.Contains("Subject: Backup Successful", smtp.Messages.Single());
    }

    [Fact]
    public void DueScheduledReportIsMailedAsCsv()
    {
        service.Execute("INSERT INTO [ScheduledReports] (UserID, ReportName, ReportID, EmailReportAs, FileName, AppendDate, Interval, NextRunDate) VALUES ('TESTDOMAIN\\admin', 'All Users', 11, 'CSV', 'Users', 0, 'OneTime', '2000-01-01 00:00:00')");
        service.ScheduledReportsTimer_Elapsed(null, null);
        string message = smtp.Messages.Single();
        Assert.Contains("Subject: All Users", message);
        Assert.Contains("Users.csv", message);
        Assert.Equal("", service.Scalar("SELECT NextRunDate FROM [ScheduledReports]"));
    }

    [Fact]
    public void DueReuseAndStrengthReportsAreMailedAsOnTheReportingScreenAndKeepTheirSchedule()
    {
        service.Execute("UPDATE [PasswordStrengthPolicies] SET PreferredPasswordLength = 8");
        service.Execute("INSERT INTO [PasswordLists] (PasswordListID, PasswordList, PasswordStrengthPolicyID) VALUES (1, 'Web', 1)");
        service.Execute("INSERT INTO [Passwords] (PasswordListID, Title, UserName, Password) VALUES (1, 'a', 'x', ?), (1, 'b', 'y', ?), (1, 'c', 'z', ?)", service.Encrypt("Same1"), service.Encrypt("Abcdefgh12!"), service.Encrypt("Same1"));
        DateTime day = DateTime.Today.AddDays(3);
        service.Execute("INSERT INTO [ScheduledReports] (UserID, ReportName, ReportID, EmailReportAs, FileName, AppendDate, ReportTime, Interval, DaysOfWeek, DayOfMonth, NextRunDate) VALUES " +
            "('TESTDOMAIN\\admin', 'Reuse', 6, 'CSV', 'Reuse', 0, '07:30', 'Weekly', ?, '', '2000-01-01 07:30:00'), ('TESTDOMAIN\\admin', 'Strength', 9, 'CSV', 'Strength', 0, '07:30', 'Monthly', '', ?, '2000-01-01 07:30:00')",
            day.DayOfWeek.ToString(), day.Day.ToString());
        service.ScheduledReportsTimer_Elapsed(null, null);
        Func<string, string> csv = name => Encoding.UTF8.GetString(Convert.FromBase64String(Regex.Match(smtp.Messages.Single(m => m.Contains(name + ".csv")), "filename=.*?\\n\\r?\\n([^-]+)", RegexOptions.Singleline).Groups[1].Value)).Replace("\"", "");
        Assert.Equal("TreePath,PasswordList,Title,UserName,ReuseGroup\r\n\\,Web,a,x,1\r\n\\,Web,c,z,1", csv("Reuse"));
        Assert.Equal("TreePath,PasswordList,Title,UserName,PasswordStrength,Compliant\r\n\\,Web,a,x,Medium,No\r\n\\,Web,b,y,Strong,Yes\r\n\\,Web,c,z,Medium,No", csv("Strength"));
        Assert.Equal(new object[] { day.ToString("yyyy-MM-dd") + " 07:30:00", day.ToString("yyyy-MM-dd") + " 07:30:00" }, service.Query("SELECT NextRunDate FROM [ScheduledReports]").Rows.Cast<DataRow>().Select(r => r[0]));
    }

    [Fact]
    public void QueuedEmailIsSentAndLeavesTheQueue()
    {
        service.Execute("INSERT INTO [QueuedEmails] (ToAddress, Subject, Body, QueuedAt) VALUES ('jsmith@testdomain.local', 'Access Granted', 'Hello', '2000-01-01 00:00:00')");
        service.Process_Timer_Elapsed(null, null);
        Assert.Contains("Subject: Access Granted", smtp.Messages.Single());
        Assert.Equal(0L, service.Scalar("SELECT COUNT(*) FROM [QueuedEmails]"));
    }

    [Fact]
    public void StaleUploadIsDeleted()
    {
        string uploads = Path.Combine(dir, "App_Data", "RadUploadTemp");
        Directory.CreateDirectory(uploads);
        File.WriteAllText(Path.Combine(uploads, "stale"), "");
        File.SetLastWriteTime(Path.Combine(uploads, "stale"), DateTime.Now.AddHours(-5));
        File.WriteAllText(Path.Combine(uploads, "fresh"), "");
        service.CleanupUploadTimer_Elapsed(null, null);
        Assert.Equal(new[] { "fresh" }, Directory.GetFiles(uploads).Select(Path.GetFileName));
    }

    [Fact]
    public void DirectoryGroupMembersAreSyncedIntoUsersAndMemberships()
    {
        service.Execute("INSERT INTO [ADDomains] (ADDomainNetBIOS, ADDomainLDAP, ADReadUserID, ADReadPassword) VALUES ('TESTDOMAIN', 'DC=testdomain,DC=local', 'admin', ?)", service.Encrypt("Adm1n!Pass"));
        service.Execute("INSERT INTO [SecurityGroups] (SecurityGroupName) VALUES ('IT Staff')");
        Settings("EnableADSync = 1, ADSyncAutoAddUsers = 1");
        service.ADSyncTimer_Elapsed(null, null);
        Assert.Equal("John", service.Scalar("SELECT FirstName FROM [Users] WHERE UserID = 'TESTDOMAIN\\jsmith'"));
        Assert.Equal(2L, service.Scalar("SELECT COUNT(*) FROM [SecurityGroupsMembership]"));
    }

    [Fact]
    public void QueuedResetRunsItsScriptAndStoresTheNewPassword()
    {
        service.Execute("INSERT INTO [PasswordResetScripts] (ScriptID, ScriptName, Script) VALUES (1, 'Reset', 'Write-Output \"Reset $UserName on $HostName\"')");
        service.Execute("INSERT INTO [Passwords] (PasswordID, PasswordListID, Title, UserName, DomainOrHost, Password, ScriptID) VALUES (1, 1, 'Web', 'svc', 'web1', ?, 1)", service.Encrypt("Old1"));
        service.Execute("INSERT INTO [PasswordResetQueue] (PasswordID, QueuedAt) VALUES (1, '2000-01-01 00:00:00')");
        service.PasswordResetTimer_Elapsed(null, null);
        Assert.NotEqual("Old1", service.Decrypt((string)service.Scalar("SELECT Password FROM [Passwords]")));
        Assert.Contains("Reset svc on web1", (string)service.Scalar("SELECT Description FROM [Auditing] WHERE Activity = 'Password Reset Successful'"));
        Assert.Equal(0L, service.Scalar("SELECT COUNT(*) FROM [PasswordResetQueue]"));
    }

    [Fact]
    public void HostAnsweringOnItsPortIsOnline()
    {
        var listener = new TcpListener(IPAddress.Loopback, 0);
        listener.Start();
        service.Execute("INSERT INTO [Hosts] (HostName, RemoteConnectionPortNumber) VALUES ('127.0.0.1', ?)", ((IPEndPoint)listener.LocalEndpoint).Port);
        service.HostHeartbeatTimer_Elapsed(null, null);
        listener.Stop();
        Assert.Equal("Online", service.Scalar("SELECT HeartbeatStatus FROM [Hosts]"));
    }

    [Fact]
    public void FolderPropagatingPermissionsMakesNestedListsInherit()
    {
        service.Execute("INSERT INTO [PasswordLists] (PasswordListID, PasswordList, IsFolder, PropagatePermissions) VALUES (1, 'IT', 1, 1)");
        service.Execute("INSERT INTO [PasswordLists] (PasswordListID, PasswordList, IsFolder, ParentID) VALUES (2, 'Web', 1, 1), (3, 'Servers', 0, 2)");
        service.FolderPermissionsTimer_Elapsed(null, null);
        Assert.Equal(2L, service.Scalar("SELECT COUNT(*) FROM [PasswordLists] WHERE PropagatePermissions = 1 AND ParentID <> 0"));
    }

    [Fact]
    public void AccountHeartbeatRunsTheValidationScript()
    {
        service.Execute("INSERT INTO [PasswordValidationScripts] (ValidationScriptID, ScriptName, Script) VALUES (1, 'Check', 'Write-Output \"True\"')");
        service.Execute("INSERT INTO [Passwords] (PasswordListID, Title, Password, ValidationScriptID, HeartbeatEnabled) VALUES (1, 'Web', ?, 1, 1)", service.Encrypt("Pass1"));
        service.AccountHeartbeatTimer_Elapsed(null, null);
        Assert.Equal("In Sync", service.Scalar("SELECT HeartbeatStatus FROM [Passwords]"));
    }

    [Fact]
    public void DueDiscoveryJobRunsAndMailsItsResults()
    {
        service.Execute("INSERT INTO [DiscoveryJobs] (JobName, Script, NextRunDate) VALUES ('Servers', 'Write-Output \"Found web1\"', '2000-01-01 00:00:00')");
        service.DiscoveryTimer_Elapsed(null, null);
        Assert.Equal("Found web1\r\n", service.Scalar("SELECT LastResult FROM [DiscoveryJobs]"));
        Assert.Contains("Subject: Discovery Job Results: Servers", smtp.Messages.Single());
    }
}
