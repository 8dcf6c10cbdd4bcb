Namespace Passwordstate

    Partial Public Class ActiveDirectory

        ''' <summary>The configured AD domains ([ADDomains]); one domain when ADDomainID is given, all when it is "".</summary>
        Public Shared Function QueryADDomains(ADDomainID As String) As DataTable
            If ADDomainID = "" Then Return Database.Query("SELECT * FROM [ADDomains] ORDER BY ADDomainNetBIOS")
            Return Database.Query("SELECT * FROM [ADDomains] WHERE ADDomainID = ?", ADDomainID)
        End Function

        ''' <summary>Makes the domain the default one (no other stays default), or, when it is the default already, no longer the default.</summary>
        Public Shared Sub ToggleDefaultDomain(ADDomainID As String)
            Database.Execute("UPDATE [ADDomains] SET DefaultDomain = CASE WHEN ADDomainID = ? THEN NOT DefaultDomain ELSE 0 END", ADDomainID)
        End Sub

        ''' <summary>True when any password record is associated with the domain.</summary>
        Public Shared Function DomainInUse(ADDomainID As String) As Boolean
            Return Database.Scalar("SELECT COUNT(*) FROM [Passwords] WHERE ADDomainID = ?", ADDomainID) > 0
        End Function

        Public Shared Sub DeleteADDomain(ADDomainID As String)
            Database.Execute("DELETE FROM [ADDomains] WHERE ADDomainID = ?", ADDomainID)
        End Sub

    End Class

End Namespace
