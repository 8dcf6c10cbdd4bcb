Namespace Passwordstate

    Partial Public Class SystemSetting

        ''' <summary>Turns maintenance mode off.</summary>
        Public Shared Sub DisableMaintenanceMode()
            Database.Execute("UPDATE [SystemSettings] SET MaintenanceModeUserID = ''")
            HttpContext.Current.Application("MaintenanceModeUserID") = ""
        End Sub

        ''' <summary>The usage tracking snippet (HTML) that the main page adds at Session("TrackingCodePosition").</summary>
        Public Shared Function QueryUsageTrackingCode() As String
            Return Database.Scalar("SELECT UsageTrackingCode FROM [SystemSettings]")
        End Function

    End Class

End Namespace
