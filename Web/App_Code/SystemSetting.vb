Namespace Passwordstate

    Public Class SystemSetting

        ''' <summary>Loads the system settings (the one row of [SystemSettings]) into Session, one key a column.</summary>
        Public Shared Sub QuerySystemSettings()
            Dim Settings As DataTable = Database.Query("SELECT * FROM [SystemSettings]")
            For Each Column As DataColumn In Settings.Columns
                HttpContext.Current.Session(Column.ColumnName) = Settings.Rows(0)(Column)
            Next
        End Sub

        ''' <summary>The Duo settings: DuoIntegrationKey, DuoSecretKey, DuoAPIHostName.</summary>
        Public Shared Function QueryDuoSettings() As DataTable
            Return Database.Query("SELECT DuoIntegrationKey, DuoSecretKey, DuoAPIHostName FROM [SystemSettings]")
        End Function

        ''' <summary>
        ''' Refreshes Application("MaintenanceModeUserID"): the user who put the site into maintenance mode, "" when it is not in
        ''' maintenance mode. MainPage: the caller's flag (True from the main page), not needed for the refresh.
        ''' </summary>
        Public Shared Sub CheckMaintenanceModeStatus(MainPage As Boolean)
            HttpContext.Current.Application("MaintenanceModeUserID") = "" & Database.Scalar("SELECT MaintenanceModeUserID FROM [SystemSettings]")
        End Sub

    End Class

End Namespace
