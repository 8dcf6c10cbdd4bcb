Namespace Passwordstate

    Public Class SystemSetting

        ''' <summary>Loads the system settings (the one row of [SystemSettings]) into Session, one key a column.</summary>
        Public Shared Sub QuerySystemSettings()
            Dim Settings As DataTable = Database.Query("SELECT * FROM [SystemSettings]")
            For Each Column As DataColumn In Settings.Columns
                HttpContext.Current.Session(Column.ColumnName) = Settings.Rows(0)(Column)
            Next
        End Sub

    End Class

End Namespace
