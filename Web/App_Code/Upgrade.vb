Imports System.Data.SQLite
Imports System.Web.Configuration

Namespace Passwordstate

    Public Class Upgrade

        ''' <summary>The tables holding data encrypted at rest (Crypto.Encrypt): table, key column, then the encrypted columns.</summary>
        Private Shared ReadOnly Property EncryptedTables As String()()
            Get
                Return {({"Passwords", "PasswordID"}).Concat(Password.EncryptedColumns).ToArray(), ({"PasswordListTemplates", "PasswordListTemplateID", "Password"}),
                        ({"ADDomains", "ADDomainID", "ADReadPassword"}), ({"EmergencyAccess", "EmergencyAccessID", "EA_Password"}),
                        ({"SelfDestructMessages", "SelfDestructID", "Message"}), ({"PasswordHistory", "PasswordHistoryID", "Password"})}
            End Get
        End Property

        ''' <summary>The tables to re-encrypt, in order, with their record counts: StatusID, TableName, RecordCount, Status (0 waiting, 1 done, 2 failed).</summary>
        Public Shared Function QueryReEncryptionTables() As DataTable
            Dim Tables As New DataTable
            Tables.Columns.Add("StatusID", GetType(Integer)) : Tables.Columns.Add("TableName") : Tables.Columns.Add("RecordCount") : Tables.Columns.Add("Status", GetType(Int16))
            For Each Table As String() In EncryptedTables
                Tables.Rows.Add(Tables.Rows.Count + 1, Table(0), "" & Database.Scalar("SELECT COUNT(*) FROM [" & Table(0) & "]"), 0)
            Next
            Return Tables
        End Function

        ''' <summary>Two new split secrets, from which the new encryption key is joined.</summary>
        Public Shared Function NewSplitSecrets() As String()
            Return {Setup.NewSecret(), Setup.NewSecret()}
        End Function

        ''' <summary>
        ''' Re-encrypts every record of a table: each encrypted column decrypted with the site's key and encrypted with the key of
        ''' the new split secrets, all in one transaction (a failure leaves the table as it was).
        ''' </summary>
        Public Shared Sub ReEncryptTable(TableName As String, NewSecrets As String())
            Dim Table As String() = EncryptedTables.First(Function(t) t(0) = TableName), Columns As String() = Table.Skip(2).ToArray()
            Dim NewKey As Byte() = Setup.JoinSecrets(NewSecrets)
            Dim Rows As DataTable = Database.Query("SELECT " & Table(1) & ", " & String.Join(", ", Columns) & " FROM [" & Table(0) & "]")
            Using Conn As SQLiteConnection = Database.OpenConnection(), Trans As SQLiteTransaction = Conn.BeginTransaction()
                For Each Row As DataRow In Rows.Rows
                    Using Cmd As New SQLiteCommand("UPDATE [" & Table(0) & "] SET " & String.Join(", ", Columns.Select(Function(c) c & " = ?")) & " WHERE " & Table(1) & " = ?", Conn, Trans)
                        For Each Column As String In Columns
                            Cmd.Parameters.Add(New SQLiteParameter() With {.Value = Crypto.Encrypt(Crypto.Decrypt("" & Row(Column)), NewKey)})
                        Next
                        Cmd.Parameters.Add(New SQLiteParameter() With {.Value = Row(Table(1))})
                        Cmd.ExecuteNonQuery()
                    End Using
                Next
                Trans.Commit()
            End Using
        End Sub

        ''' <summary>
        ''' Ends the re-encryption: the new split secrets become the site's (web.config Secret1/Secret2), so the data is read with
        ''' the key joined from them from now on, and the upgrade step is recorded as done.
        ''' </summary>
        Public Shared Sub CompleteReEncryption(NewSecrets As String())
            Database.Execute("INSERT OR REPLACE INTO [UpgradeSteps] (UpgradeStep, CompletedAt) VALUES (?, ?)", "Re-Encrypt Data 7580", Now.ToString("yyyy-MM-dd HH:mm:ss"))
            Dim Config As Configuration = WebConfigurationManager.OpenWebConfiguration("~")
            Config.AppSettings.Settings.Remove("Secret1") : Config.AppSettings.Settings.Add("Secret1", NewSecrets(0))
            Config.AppSettings.Settings.Remove("Secret2") : Config.AppSettings.Settings.Add("Secret2", NewSecrets(1))
            Config.Save(ConfigurationSaveMode.Modified)
            HttpRuntime.Cache("EncryptionKey") = Setup.JoinSecrets(NewSecrets)
        End Sub

    End Class

End Namespace
