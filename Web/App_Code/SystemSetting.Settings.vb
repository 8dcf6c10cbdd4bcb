Namespace Passwordstate

    Partial Public Class SystemSetting

        ''' <summary>Stores system settings: each key is a [SystemSettings] column (named by the calling code), each value its new value.</summary>
        Public Shared Sub UpdateSystemSettings(Settings As Dictionary(Of String, Object))
            Database.Execute("UPDATE [SystemSettings] SET " & String.Join(", ", Settings.Keys.Select(Function(k) k & " = ?")), Settings.Values.ToArray())
        End Sub

    End Class

End Namespace
