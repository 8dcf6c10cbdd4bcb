Namespace Passwordstate

    Public Class EmergencyAccess

        ''' <summary>The Emergency Access password (column EA_Password, decrypted; "" when none is set).</summary>
        Public Shared Function QueryEmergencyAccessPassword() As DataTable
            Dim Result As DataTable = Database.Query("SELECT EA_Password FROM [EmergencyAccess]")
            For Each Row As DataRow In Result.Rows
                Row("EA_Password") = Crypto.Decrypt(Row("EA_Password"))
            Next
            Return Result
        End Function

    End Class

End Namespace
