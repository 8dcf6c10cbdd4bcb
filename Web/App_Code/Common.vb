Namespace Passwordstate

    Public Class Common

        ''' <summary>The head markup for the site's theme: the base colour that the user (or the system) has chosen.</summary>
        Public Shared Function ReturnCSSStyling() As String
            Dim BaseColor As String = ""
            If HttpContext.Current.Session IsNot Nothing Then BaseColor = "" & HttpContext.Current.Session("BaseColor")
            If BaseColor = "" Then BaseColor = "#2A6EBB"
            Return "<style type=""text/css"">a, .stLink2 { color: " & BaseColor & "; } .mainPanel { font-family: Arial, sans-serif; font-size: 9pt; }</style>"
        End Function

        ''' <summary>
        ''' Sends a session that is not signed in (a new session after the old one expired, or a user the start did not
        ''' authenticate) to the start of the site again. The start page and the login pages handle such sessions themselves.
        ''' </summary>
        Public Shared Sub QuerySessionStatus(PagePath As String)
            If HttpContext.Current.Session("Authenticated") <> "True" AndAlso PagePath.ToLower() <> "/default.aspx" AndAlso Not PagePath.ToLower().StartsWith("/logins/") Then
                HttpContext.Current.Response.Redirect("/", True)
            End If
        End Sub

        ''' <summary>Writes a debug/error record to the database.</summary>
        Public Shared Sub AddDebugInfoData(DebugType As String, DebugInfo As String, Severity As String)
            Dim UserID As String = ""
            If HttpContext.Current IsNot Nothing AndAlso HttpContext.Current.Session IsNot Nothing Then UserID = "" & HttpContext.Current.Session("UserID")
            Database.Execute("INSERT INTO [DebugInfo] (DebugType, DebugInfo, Severity, UserID, DateTime) VALUES (?, ?, ?, ?, ?)", DebugType, DebugInfo, Severity, UserID, Now())
        End Sub

        ''' <summary>The client's IP address.</summary>
        Public Shared Function GetIPAddress() As String
            Return HttpContext.Current.Request.UserHostAddress
        End Function

    End Class

End Namespace
