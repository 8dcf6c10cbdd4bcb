Namespace Passwordstate

    Public Class UserAccountPolicy

        ''' <summary>The setting columns of [UserAccountPolicies], each named as the Session key it sets ('' = Ignore).</summary>
        Public Shared ReadOnly Settings As String() = {"PasswordVisibility", "AutoGeneratePasswords", "EnableSearchStickiness", "ShowActionsToolbar",
            "ClickToOpenNavMenu", "UserCultureInfo", "AuthenticateUsingOption", "UserNavigationMenuType", "BaseColor", "BackgroundColor", "P_ShowHeader",
            "P_ShowFilters", "RA_ShowHeader", "RA_Visible", "PagerStyle", "Charts_Visible", "SortPasswordListGrids", "DockSettings", "Statistics_Visible",
            "StatisticsGraphType", "StatisticsGraphStacked", "StatisticsGraphTheme", "SortHomeFolderGrids", "MobileHomePage", "MobileMaxRecords",
            "DefaultPasswordListTemplate", "DefaultPasswordListTemplatePermissions", "LinkToTemplate", "DefaultPrivatePasswordListTemplate", "LinkPrivateToTemplate"}

        Public Shared Function QueryUserAccountPolicy(UserAccountPolicyID As Object) As DataTable
            Return Database.Query("SELECT * FROM [UserAccountPolicies] WHERE UserAccountPolicyID = ?", UserAccountPolicyID)
        End Function

        ''' <summary>Stores a policy's name, description and setting values (by setting name; '' = Ignore), audited.</summary>
        Public Shared Sub UpdateUserAccountPolicy(UserAccountPolicyID As Object, PolicyName As String, PolicyDescription As String, Values As IDictionary(Of String, String))
            Dim Parameters As New List(Of Object) From {PolicyName, PolicyDescription}
            Parameters.AddRange(Settings.Select(Function(Name) CObj(If(Values.ContainsKey(Name), Values(Name), ""))))
            Parameters.Add(UserAccountPolicyID)
            Database.Execute("UPDATE [UserAccountPolicies] SET PolicyName = ?, PolicyDescription = ?, " & String.Join(", ", Settings.Select(Function(Name) Name & " = ?")) &
                             " WHERE UserAccountPolicyID = ?", Parameters.ToArray())
            Audit.AddAuditing("User Account Policy Updated", "User Account Policy '" & PolicyName & "' updated.", 0, 0)
        End Sub

        ''' <summary>The settings (name → value) that the policies applying to a user (directly or through a security group) set; a later policy wins.</summary>
        Public Shared Function QueryUserPolicySettings(UserID As Object) As Dictionary(Of String, String)
            Dim Result As New Dictionary(Of String, String)
            For Each Policy As DataRow In Database.Query("SELECT * FROM [UserAccountPolicies] WHERE UserAccountPolicyID IN (SELECT UserAccountPolicyID FROM [UserAccountPolicyMembers] " &
                    "WHERE (UserSGType = 'User' AND UserSGID = ?) OR (UserSGType = 'SecurityGroup' AND UserSGID IN (SELECT CAST(SecurityGroupID AS TEXT) FROM [SecurityGroupsMembership] WHERE UserID = ?))) " &
                    "ORDER BY UserAccountPolicyID", "" & UserID, "" & UserID).Rows
                For Each Name As String In Settings
                    If "" & Policy(Name) <> "" Then Result(Name) = Policy(Name)
                Next
            Next
            Return Result
        End Function

        ''' <summary>The password list templates that the template settings can name (PasswordListTemplateID, PasswordList).</summary>
        Public Shared Function QueryPasswordListTemplates() As DataTable
            Return Database.Query("SELECT PasswordListTemplateID, PasswordList FROM [PasswordListTemplates] ORDER BY PasswordList")
        End Function

        ''' <summary>
        ''' Called when the session has loaded the user's row: the user's own colour theme replaces the system one, then the
        ''' policies' non-Ignore values replace the user's settings (kept in the type the session holds them in).
        ''' </summary>
        Public Shared Sub ApplyUserAccountPolicies(UserID As Object)
            Dim Session As SessionState.HttpSessionState = HttpContext.Current.Session
            If "" & Session("UserBaseColor") <> "" Then Session("BaseColor") = Session("UserBaseColor")
            If "" & Session("UserBackgroundColor") <> "" Then Session("BackgroundColor") = Session("UserBackgroundColor")
            For Each Setting In QueryUserPolicySettings(UserID)
                Dim Current As Object = Session(Setting.Key)
                Session(Setting.Key) = If(TypeOf Current Is Boolean, CBool(Setting.Value), If(TypeOf Current Is Long, CLng(Setting.Value), CObj(Setting.Value)))
            Next
        End Sub

    End Class

End Namespace
