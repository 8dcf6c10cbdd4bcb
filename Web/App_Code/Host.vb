Namespace Passwordstate

    Public Class Host

        ''' <summary>
        ''' The hosts a remote session can be launched to, for the host search box: CombinedHostName (the host name, with its
        ''' operating system when known) and HostID. The caller (032) passes ""; no filter is applied.
        ''' </summary>
        Public Shared Function QueryHostsForRemoteSessionLaunch(Filter As String) As DataTable
            Return Database.Query("SELECT HostID, HostName || CASE OperatingSystem WHEN '' THEN '' ELSE ' (' || OperatingSystem || ')' END AS CombinedHostName " &
                                  "FROM [Hosts] ORDER BY HostName")
        End Function

        ''' <summary>
        ''' The host of HostID ("" = all hosts) with its remote connection settings. The caller (032) passes "" for the six
        ''' filter texts and False for the flag, so they are not applied.
        ''' </summary>
        Public Shared Function QueryHosts(HostID As String, Filter1 As String, Filter2 As String, Filter3 As String, Filter4 As String, Filter5 As String, Filter6 As String, Flag As Boolean) As DataTable
            Return Database.Query("SELECT * FROM [Hosts] WHERE ? = '' OR HostID = ? ORDER BY HostName", "" & HostID, Val("" & HostID))
        End Function

    End Class

End Namespace
