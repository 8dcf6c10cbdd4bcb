Imports System.DirectoryServices

Namespace Passwordstate

    Public Class ActiveDirectory

        ''' <summary>The configured AD domains, the default domain first.</summary>
        Public Shared Function QueryADDomainsSortedDefaultDomain() As DataTable
            Return Database.Query("SELECT * FROM [ADDomains] ORDER BY DefaultDomain DESC, ADDomainNetBIOS")
        End Function

        ''' <summary>
        ''' Reads the signed-in user's details from the directory (the domain's LDAP query string, the user's sAMAccountName) into
        ''' Session: givenName, sn and mail as FirstName, Surname and EmailAddress. False when the directory cannot be queried.
        ''' </summary>
        Public Shared Function QueryADUserDetails(ADDomainLDAP As String, UserName As String) As Boolean
            Try
                Dim Result As SearchResult = Setup.QueryADUser(ADDomainLDAP, UserName)
                If Result Is Nothing Then Return True
                For Each Key As String() In {({"givenName", "FirstName"}), ({"sn", "Surname"}), ({"mail", "EmailAddress"})}
                    If Result.Properties(Key(0)).Count > 0 Then HttpContext.Current.Session(Key(1)) = Result.Properties(Key(0))(0).ToString()
                Next
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

    End Class

End Namespace
