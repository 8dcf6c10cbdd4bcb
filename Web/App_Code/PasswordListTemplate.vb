Namespace Passwordstate

    ''' <summary>
    ''' Password List Templates ([PasswordListTemplates]): the settings a new password list can start from (002 add, 028 edit).
    ''' The Customize Fields settings are columns of the same row (&lt;Field&gt;_Visible, &lt;Field&gt;_Required, GenericFieldN_Label,
    ''' GenericFieldNFieldType ..., named as in [PasswordLists]).
    ''' </summary>
    Public Class PasswordListTemplate

        ''' <summary>
        ''' Adds a template with its details and audits it; returns its PasswordListTemplateID.
        ''' The eighth argument is not stored. The separate password is stored encrypted.
        ''' </summary>
        Public Shared Function AddPasswordListTemplate(PasswordList As String, Description As String, ImageFileName As String, Guide As String,
                AllowExport As Boolean, TimeBasedAccessRequired As Boolean, HandshakeApprovalRequired As Boolean, Unused As Boolean,
                PasswordStrengthPolicyID As Integer, PasswordGeneratorID As String, CodePage As String, PreventPasswordReuse As Integer,
                AuthenticationType As Integer, AuthenticationPerSession As Boolean, Password As String, PreventExpiryDateModification As Boolean,
                SetExpiryDate As Integer, ResetExpiryDate As Integer, PreventDragDrop As Boolean, PreventBadPasswordUse As Boolean,
                ProvideAccessReason As Boolean, ShowActiveDirectoryActions As Boolean, EnablePasswordResetSchedule As Boolean,
                PasswordResetTime As String, AddDaysToExpiryDate As Integer, PasswordResetEnabled As Boolean, ForcePasswordGenerator As Boolean,
                HidePasswords As Boolean, ShowGuide As Boolean) As Integer
            Dim PasswordListTemplateID As Integer = CInt(Database.Scalar("INSERT INTO [PasswordListTemplates] (PasswordList, Description, ImageFileName, Guide, " &
                "AllowExport, TimeBasedAccessRequired, HandshakeApprovalRequired, PasswordStrengthPolicyID, PasswordGeneratorID, CodePage, PreventPasswordReuse, " &
                "AuthenticationType, AuthenticationPerSession, Password, PreventExpiryDateModification, SetExpiryDate, ResetExpiryDate, PreventDragDrop, " &
                "PreventBadPasswordUse, ProvideAccessReason, ShowActiveDirectoryActions, EnablePasswordResetSchedule, PasswordResetTime, AddDaysToExpiryDate, " &
                "PasswordResetEnabled, ForcePasswordGenerator, HidePasswords, ShowGuide) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?); " &
                "SELECT last_insert_rowid()",
                PasswordList, Description, ImageFileName, Guide, AllowExport, TimeBasedAccessRequired, HandshakeApprovalRequired, PasswordStrengthPolicyID,
                PasswordGeneratorID, CodePage, PreventPasswordReuse, AuthenticationType, AuthenticationPerSession, Crypto.Encrypt(Password),
                PreventExpiryDateModification, SetExpiryDate, ResetExpiryDate, PreventDragDrop, PreventBadPasswordUse, ProvideAccessReason,
                ShowActiveDirectoryActions, EnablePasswordResetSchedule, PasswordResetTime, AddDaysToExpiryDate, PasswordResetEnabled,
                ForcePasswordGenerator, HidePasswords, ShowGuide))
            Audit.AddAuditing("Password List Template Added", "Added the Password List Template '" & PasswordList & "'.", 0, 0)
            Return PasswordListTemplateID
        End Function

        ''' <summary>A template's row (all its settings, the separate password decrypted).</summary>
        Public Shared Function QueryPasswordListTemplate(PasswordListTemplateID As Object) As DataTable
            Dim Template As DataTable = Database.Query("SELECT * FROM [PasswordListTemplates] WHERE PasswordListTemplateID = ?", Val("" & PasswordListTemplateID))
            For Each Row As DataRow In Template.Rows
                Row("Password") = Crypto.Decrypt(Row("Password"))
            Next
            Return Template
        End Function

        ''' <summary>Stores settings of a template: column name → value (the names come from the pages' code, the values are parameters).</summary>
        Public Shared Sub UpdatePasswordListTemplate(PasswordListTemplateID As Integer, Settings As IDictionary(Of String, Object))
            Dim Values As New List(Of Object)(Settings.Values)
            Values.Add(PasswordListTemplateID)
            Database.Execute("UPDATE [PasswordListTemplates] SET " & String.Join(", ", Settings.Keys.Select(Function(Column) Column & " = ?")) &
                             " WHERE PasswordListTemplateID = ?", Values.ToArray())
        End Sub

    End Class

End Namespace
