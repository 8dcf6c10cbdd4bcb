' Serves the 404 error page and, when the requested URL carries a permalink key, turns it into a
' permalink resolver. Page_Load applies shared styling and resets a session flag. It then searches
' the raw URL for "pid=", "plid=" or "fid=", in that priority order, and passes the numeric text
' after the key to one of three lookup methods. Each lookup opens its own OLE DB connection and
' checks that the identifier exists. It then stores identifiers in session and registers a startup
' script that calls a client-side RedirectURL function, so the browser navigates only after this
' response renders.
Imports Microsoft.VisualBasic.FileIO.FileSystem

Partial Class error_404
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected Sub Page_Load(sender As Object, e As System.EventArgs) Handles Me.Load

        ' The permalink handling runs only on the first request, not on postbacks.
        If Not Page.IsPostBack Then

            litHead.Text = Environment.NewLine & Common.ReturnCSSStyling()

            ' RawUrl holds the path plus query string, so a permalink such as "/a?pid=42" arrives
            ' here intact.
            Dim URL As String = Request.RawUrl.ToString
            Dim PID As String = ""
            Dim PLID As String = ""
            Dim FID As String = ""
            ' Declared as String but holds InStr's 1-based integer result, where 0 means not
            ' found; the later arithmetic and comparisons rely on VB's implicit conversion.
            Dim myIndex As String

            ' Clears the flag both in session and through the user update call, so it is reset for
            ' this session and in stored user data.
            If Session("ReturnRSLScreen") = True Then
                Session("ReturnRSLScreen") = False
                Passwordstate.User.UpdateReturnRSLScreen(False)
            End If

            ' Check to see if Permalink in URL
            myIndex = InStr(URL, "pid=")

            ' "plid=" is tried only when "pid=" is absent, and "fid=" only when both are absent;
            ' that order decides which permalink wins if several appear.
            If myIndex = 0 Then
                myIndex = InStr(URL, "plid=")
            End If

            If myIndex = 0 Then
                myIndex = InStr(URL, "fid=")
            End If

            ' Any key switches to the permalink panel, even if its value later fails the numeric
            ' check and no redirect script is registered.
            If myIndex <> 0 Then
                PageNotFoundDiv.Visible = False
                PermalinkDiv.Visible = True
            End If

            ' Now check to see if the URL has been changed - removed numbers at start, so that Session Data is no longer passed throgugh.
            myIndex = InStr(URL, "pid=")

            If myIndex <> 0 Then
                ' Worked example: for "/a?pid=42", InStr gives 4, so Substring(3, 9 - 4 + 1)
                ' yields "pid=42" and Substring(4) below yields "42".
                URL = URL.Substring(myIndex - 1, URL.Length - myIndex + 1)
                PID = URL.Substring(4, URL.Length - 4)
                ' Everything after the key is kept, so "pid=42&x=1" gives "42&x=1", which fails
                ' IsNumeric and produces no redirect.
                If IsNumeric(PID) Then
                    RedirectPermalink(PID)
                End If
            Else
                myIndex = InStr(URL, "plid=")
                If myIndex <> 0 Then
                    URL = URL.Substring(myIndex - 1, URL.Length - myIndex + 1)
                    ' The offset 5 is the length of "plid=", just as 4 is the length of "pid=" and
                    ' "fid=".
                    PLID = URL.Substring(5, URL.Length - 5)
                    If IsNumeric(PLID) Then
                        RedirectPasswordListPermalink(PLID)
                    End If
                Else
                    myIndex = InStr(URL, "fid=")
                    If myIndex <> 0 Then
                        URL = URL.Substring(myIndex - 1, URL.Length - myIndex + 1)
                        FID = URL.Substring(4, URL.Length - 4)
                        If IsNumeric(FID) Then
                            RedirectFolderPermalink(FID)
                        End If
                    End If
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Resolves a password permalink by confirming the password is not deleted, then sets session
    ''' to that password and its owning list.
    ''' </summary>
    Sub RedirectPermalink(ByVal PID As String)
        Dim strSQL As String = ""
        Dim ReturnURL As String = ""
        Dim RedirectURL As String = ""
        Dim conn As OleDb.OleDbConnection = Nothing
        Dim myReader As OleDb.OleDbDataReader = Nothing
        Dim myCommand As OleDb.OleDbCommand = Nothing

        Try
            conn = New OleDb.OleDbConnection("Provider=SQLOLEDB;" & System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

            conn.Open()

            ' The join supplies the owning list's ID; the Title and list name columns are selected
            ' but not read.
            strSQL = "SELECT Passwords.Title, PasswordLists.PasswordListID, PasswordLists.PasswordList "
            strSQL = strSQL & "FROM [PasswordLists]  "
            strSQL = strSQL & "INNER JOIN [Passwords] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
            strSQL = strSQL & "WHERE (Passwords.PasswordID = ?) AND (Passwords.Deleted = 0)"

            myCommand = New OleDb.OleDbCommand(strSQL, conn)
            ' OLE DB binds "?" placeholders by position, so the parameter name is ignored and only
            ' the order matters.
            myCommand.Parameters.AddWithValue("@PasswordID", PID)

            myReader = myCommand.ExecuteReader()

            ' If several rows came back, the last row's list ID would be the one left in session.
            If myReader.HasRows = True Then
                While myReader.Read()
                    Session("PasswordListID") = myReader("PasswordListID")
                    Session("PasswordID") = PID
                    RedirectURL = "/default.aspx?viewpassword=true&GridVisible=false"
                End While
            Else
                RedirectURL = "/error/permalinknotfound.aspx"
            End If

            ' Disposed here on success and again in Finally, which relies on Dispose tolerating
            ' repeated calls.
            myReader.Dispose()
            myCommand.Dispose()
            conn.Dispose()


            ' The URL is always one of two fixed literals, placed inside single quotes in the
            ' JavaScript call.
            Dim strScript As String = "RedirectURL('" & RedirectURL & "');"

            ' All three methods register under the same "JavaScript" key, but Page_Load calls at
            ' most one of them per request.
            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "JavaScript", strScript.ToString(), True)

        Catch ex As Exception
            ' Only an exception whose message is exactly "RedirectException" causes a server
            ' redirect that ends the response. Any other exception is recorded in session and the
            ' debug log with no script registered, so the permalink panel stays on screen.
            If ex.Message = "RedirectException" Then
                HttpContext.Current.Response.Redirect(ReturnURL, True)
            Else
                HttpContext.Current.Session("ErrorCode") = ex.Message.ToString
                HttpContext.Current.Session("stacktrace") = ex.StackTrace.ToString
                Common.AddDebugInfoData("General Error", "Error Code = " & ex.Message.ToString & ", StackTrace = " & ex.StackTrace.ToString, "Error")
            End If
        Finally
            If myReader IsNot Nothing Then myReader.Dispose()
            If myCommand IsNot Nothing Then myCommand.Dispose()
            If conn IsNot Nothing Then conn.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Resolves a password list permalink by checking that the list ID exists; unlike the password
    ''' lookup, there is no deleted-row filter.
    ''' </summary>
    Sub RedirectPasswordListPermalink(ByVal PLID As String)

        Dim strSQL As String = ""
        Dim ReturnURL As String = ""
        Dim RedirectURL As String = ""
        Dim conn As OleDb.OleDbConnection = Nothing
        Dim myReader As OleDb.OleDbDataReader = Nothing
        Dim myCommand As OleDb.OleDbCommand = Nothing

        Try
            conn = New OleDb.OleDbConnection("Provider=SQLOLEDB;" & System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

            conn.Open()

            strSQL = "SELECT PasswordListID "
            strSQL = strSQL & "FROM [PasswordLists] "
            strSQL = strSQL & "WHERE (PasswordListID = ?)"

            myCommand = New OleDb.OleDbCommand(strSQL, conn)
            myCommand.Parameters.AddWithValue("@PasswordListID", PLID)

            myReader = myCommand.ExecuteReader()

            If myReader.HasRows = True Then
                While myReader.Read()
                    ' Stores the caller's string as given, whereas RedirectPermalink stores the
                    ' database value for the list ID.
                    Session("PasswordListID") = PLID
                    RedirectURL = "/default.aspx?viewpasswordlist=true"
                End While
            Else
                RedirectURL = "/error/permalinknotfound.aspx"
            End If

            myReader.Dispose()
            myCommand.Dispose()
            conn.Dispose()

            Dim strScript As String = "RedirectURL('" & RedirectURL & "');"

            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "JavaScript", strScript.ToString(), True)

        Catch ex As Exception
            If ex.Message = "RedirectException" Then
                HttpContext.Current.Response.Redirect(ReturnURL, True)
            Else
                HttpContext.Current.Session("ErrorCode") = ex.Message.ToString
                HttpContext.Current.Session("stacktrace") = ex.StackTrace.ToString
                Common.AddDebugInfoData("General Error", "Error Code = " & ex.Message.ToString & ", StackTrace = " & ex.StackTrace.ToString, "Error")
            End If

        Finally
            If myReader IsNot Nothing Then myReader.Dispose()
            If myCommand IsNot Nothing Then myCommand.Dispose()
            If conn IsNot Nothing Then conn.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Resolves a folder permalink by checking the identifier against the PasswordLists table. It
    ''' stores the ID under the same session key as a list and differs from
    ''' RedirectPasswordListPermalink only in the viewfolder query flag.
    ''' </summary>
    Sub RedirectFolderPermalink(ByVal FID As String)

        Dim strSQL As String = ""
        Dim ReturnURL As String = ""
        Dim RedirectURL As String = ""
        Dim conn As OleDb.OleDbConnection = Nothing
        Dim myReader As OleDb.OleDbDataReader = Nothing
        Dim myCommand As OleDb.OleDbCommand = Nothing

        Try
            conn = New OleDb.OleDbConnection("Provider=SQLOLEDB;" & System.Configuration.ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

            conn.Open()

            strSQL = "SELECT PasswordListID "
            strSQL = strSQL & "FROM [PasswordLists] "
            strSQL = strSQL & "WHERE (PasswordListID = ?)"

            myCommand = New OleDb.OleDbCommand(strSQL, conn)
            myCommand.Parameters.AddWithValue("@PasswordListID", FID)

            myReader = myCommand.ExecuteReader()

            ' A missing row sends the browser to the not-found page instead of the default page.
            If myReader.HasRows = True Then
                While myReader.Read()
                    Session("PasswordListID") = FID
                    RedirectURL = "/default.aspx?viewfolder=true"
                End While
            Else
                RedirectURL = "/error/permalinknotfound.aspx"
            End If

            myReader.Dispose()
            myCommand.Dispose()
            conn.Dispose()

            Dim strScript As String = "RedirectURL('" & RedirectURL & "');"

            ScriptManager.RegisterStartupScript(Me, Me.GetType(), "JavaScript", strScript.ToString(), True)

        Catch ex As Exception
            ' Handled the same way as in the other two lookups.
            If ex.Message = "RedirectException" Then
                HttpContext.Current.Response.Redirect(ReturnURL, True)
            Else
                HttpContext.Current.Session("ErrorCode") = ex.Message.ToString
                HttpContext.Current.Session("stacktrace") = ex.StackTrace.ToString
                Common.AddDebugInfoData("General Error", "Error Code = " & ex.Message.ToString & ", StackTrace = " & ex.StackTrace.ToString, "Error")
            End If

        Finally
            If myReader IsNot Nothing Then myReader.Dispose()
            If myCommand IsNot Nothing Then myCommand.Dispose()
            If conn IsNot Nothing Then conn.Dispose()
        End Try

    End Sub

End Class
