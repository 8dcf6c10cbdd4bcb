Namespace Passwordstate

    Public Class SecurityAdmin

        ''' <summary>The Security Administrator record (a user or a security group, with its 15 Role_* flags) of the given ID.</summary>
        Public Shared Function QuerySecurityAdmins(SecurityAdminID As Object, Filter As String) As DataTable
            Return Database.Query("SELECT * FROM [SecurityAdministrators] WHERE SecurityAdminID = ?", SecurityAdminID)
        End Function

        ''' <summary>Stores a Security Administrator record's user/security group and its 15 roles (in the Role_* column order), audited.</summary>
        Public Shared Sub UpdateSecurityAdministratorRole(SecurityAdminID As Object, UserSGType As Object, UserSGID As Object, UserOrSecurityGroupName As Object,
                Role_ADDomains As Boolean, Role_Auditing As Boolean, Role_BadPasswords As Boolean, Role_EmailTemplates As Boolean, Role_EmergencyAccess As Boolean,
                Role_ExportPasswords As Boolean, Role_Licensing As Boolean, Role_PasswordGenerator As Boolean, Role_PasswordLists As Boolean,
                Role_PasswordStrengthPolicy As Boolean, Role_Reporting As Boolean, Role_SecurityAdministrators As Boolean, Role_SecurityGroups As Boolean,
                Role_SystemSettings As Boolean, Role_UserAccounts As Boolean)
            Database.Execute("UPDATE [SecurityAdministrators] SET UserSGType = ?, UserSGID = ?, UserSecurityGroup = ?, Role_ADDomains = ?, Role_Auditing = ?, Role_BadPasswords = ?, " &
                             "Role_EmailTemplates = ?, Role_EmergencyAccess = ?, Role_ExportPasswords = ?, Role_Licensing = ?, Role_PasswordGenerator = ?, Role_PasswordLists = ?, " &
                             "Role_PasswordStrengthPolicy = ?, Role_Reporting = ?, Role_SecurityAdministrators = ?, Role_SecurityGroups = ?, Role_SystemSettings = ?, Role_UserAccounts = ? " &
                             "WHERE SecurityAdminID = ?", "" & UserSGType, "" & UserSGID, "" & UserOrSecurityGroupName, Role_ADDomains, Role_Auditing, Role_BadPasswords,
                             Role_EmailTemplates, Role_EmergencyAccess, Role_ExportPasswords, Role_Licensing, Role_PasswordGenerator, Role_PasswordLists,
                             Role_PasswordStrengthPolicy, Role_Reporting, Role_SecurityAdministrators, Role_SecurityGroups, Role_SystemSettings, Role_UserAccounts, SecurityAdminID)
            Audit.AddAuditing("Security Administrator Roles Updated", "Security Administrator roles of '" & UserOrSecurityGroupName & "' updated.", 0, 0)
        End Sub

    End Class

End Namespace
