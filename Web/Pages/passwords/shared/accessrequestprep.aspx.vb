Imports System.Web
Imports System.Web.Security
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.WebControls.WebControl
Imports System.Web.UI.HtmlControls
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Configuration
Imports System.Security.Cryptography
Imports System.Web.Profile
Imports System.Web.SessionState
Imports System.Web.HttpServerUtility
Imports Passwordstate


Partial Public Class passwords_shared_accessrequestprep
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState


    ''' <summary>
    ''' Runs only on the first request, not on post-backs: it looks up the access request named by
    ''' the AccessRequestID query value, copies its columns into session state and redirects to
    ''' addpermissions.aspx, or to accessrequestcompleted.aspx when no row matches.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Page.IsPostBack = False Then

            ' The session check gets the page's own path and runs before any database work or
            ' session writes.
            Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            ' litHead sits inside the page head, so the returned styling is rendered there, after
            ' a leading newline.
            litHead.Text = Environment.NewLine & Common.ReturnCSSStyling()

            Dim sqlStatement As String = ""
            Dim connection As OleDbConnection = Nothing
            Dim command As OleDbCommand = Nothing
            Dim reader As OleDbDataReader = Nothing
            Dim ReturnUrl As String = ""


            Try

                ' The configured connection string is prefixed with the SQLOLEDB provider so OleDb
                ' classes can use it.
                connection = New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                connection.Open()


                sqlStatement = "SELECT * FROM [AccessRequests] WHERE AccessRequestID = ?"
                command = New OleDbCommand(sqlStatement, connection)
                ' OleDb binds parameters by position, not by name, so this single value fills the
                ' single ? placeholder whatever name it is given.
                command.Parameters.AddWithValue("@AccessRequestID", Request.QueryString("AccessRequestID"))
                reader = command.ExecuteReader()

                If reader.HasRows Then

                    While reader.Read()

                        ' All values are stored as strings and travel to the next page through
                        ' session state, not in the redirect URL.
                        Session("PasswordListID") = reader("PasswordListID").ToString()
                        Session("PasswordID") = reader("PasswordID").ToString()
                        Session("PasswordList") = reader("PasswordList").ToString()
                        Session("Title") = reader("Title").ToString()
                        Session("Permissions") = reader("Permissions").ToString()
                        Session("Requesting_UserID") = reader("UserID").ToString()
                        Session("Requesting_UserName") = reader("UserName").ToString()
                        Session("Requesting_Reason") = reader("Reason").ToString()

                        Dim NavFrom As String = ""

                        ' Example: a PasswordID of "0" yields NavFrom=PasswordLists; any other
                        ' value, such as "17", leaves NavFrom empty and the URL ends in
                        ' "&NavFrom=".
                        If Session("PasswordID") = "0" Then
                            NavFrom = "PasswordLists"
                        End If

                        ' Passing False does not end the response, so the loop and the Dispose
                        ' calls still run; if several rows matched, the session holds the last
                        ' row's values.
                        Response.Redirect("addpermissions.aspx?AccessRequest=True&AccessRequestID=" & Request.QueryString("AccessRequestID") & "&NavFromEmail=" & Request.QueryString("NavFromEmail") & "&NavFrom=" & NavFrom, False)

                    End While

                Else

                    Response.Redirect("accessrequestcompleted.aspx", False)

                End If

                ' The Finally block disposes these objects again, which covers the path where an
                ' exception skips these lines.
                reader.Dispose()
                command.Dispose()
                connection.Dispose()

            Catch ex As Exception
                If ex.Message = "RedirectException" Then
                    HttpContext.Current.Response.Redirect(ReturnUrl, True)
                Else
                    ' Other errors are stored in session and the debug log, and the page then
                    ' renders without redirecting.
                    HttpContext.Current.Session("ErrorCode") = ex.Message.ToString()
                    HttpContext.Current.Session("stacktrace") = ex.StackTrace.ToString()
                    Common.AddDebugInfoData("General Error", "Error Code = " & ex.Message.ToString() & ", StackTrace = " & ex.StackTrace.ToString(), "Error")
                End If
            Finally
                If Not reader Is Nothing Then reader.Dispose()
                If Not command Is Nothing Then command.Dispose()
                If Not connection Is Nothing Then connection.Dispose()
            End Try

        End If

    End Sub

End Class
