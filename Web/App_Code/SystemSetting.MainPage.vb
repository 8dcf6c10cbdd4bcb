Namespace Passwordstate

    Partial Public Class SystemSetting

        ''' <summary>Reads whether maintenance mode is on: Application("MaintenanceModeUserID") is the user who turned it on, "" when off.</summary>
        Public Shared Sub CheckMaintenanceModeStatus(FromMainPage As Boolean)
            HttpContext.Current.Application("MaintenanceModeUserID") = Database.Scalar("SELECT MaintenanceModeUserID FROM [SystemSettings]")
        End Sub

        ''' <summary>Turns maintenance mode off.</summary>
        Public Shared Sub DisableMaintenanceMode()
            Database.Execute("UPDATE [SystemSettings] SET MaintenanceModeUserID = ''")
            HttpContext.Current.Application("MaintenanceModeUserID") = ""
        End Sub

    End Class

End Namespace
