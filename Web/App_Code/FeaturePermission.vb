Namespace Passwordstate

    Partial Public Class FeaturePermission

        ''' <summary>The features whose use [FeaturePermissions] can restrict (the main page's menu entries).</summary>
        Private Shared ReadOnly Features As String() = {"Add Folder", "Add Private Password List", "Add Shared Password List", "Administer Bulk Permissions",
            "Expiring Passwords Calendar", "Password List Templates", "Request Access to Password Lists", "Request Access to Passwords",
            "Toggle All Password Lists Visibility", "Tools Menu", "Password Generator", "Remote Session Launcher", "Self Destruct Message", "Resets Menu",
            "Hosts", "Hosts and Account Discovery", "Scripts - Password Reset", "Scripts - Password Validation", "Scripts - Account Discovery",
            "Queued Password Resets", "Reports Menu", "Auditing", "Auditing Graphs", "Scheduled Reports", "Preferences Menu", "Preferences",
            "Email Notifications", "Remote Session Credentials", "Help Menu", "User Manual", "Guided Tour", "Mobile Client Manual",
            "Security Administrators Manual", "Web API Documentation", "Online Help", "Remote Session Launcher Help", "Whats New", "Browser Extension Manual"}

        ''' <summary>The features (column Feature) the signed-in user may use: each as FeaturePermission.QueryFeaturesAccess finds it.</summary>
        Public Shared Function QueryAllFeaturesAccess() As DataTable
            Dim Result As New DataTable()
            Result.Columns.Add("Feature")
            For Each Feature As String In Features
                If QueryFeaturesAccess(Feature, HttpContext.Current.Session("UserID")) Then Result.Rows.Add(Feature)
            Next
            Return Result
        End Function

    End Class

End Namespace
