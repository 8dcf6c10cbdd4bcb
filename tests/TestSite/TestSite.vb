' Test harness: runs a fresh copy of the built site (site/ with bin/Web.dll and bin/Host.exe) under the host
' on a free loopback port, and drives it over HTTP as a browser does (cookies kept, forms posted back with
' their view state). Its database is reached directly through System.Data.SQLite.
' SQL parameters: the args are bound in order to the statement's `?` placeholders.
Imports System.Data.SQLite
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Xml

Public Class Page
    Public Property Status As Integer
    Public Property Location As String
    Public Property Html As String
    Public Property Url As String
    Public Property Headers As WebHeaderCollection
    Public Property Fields As New Dictionary(Of String, String)
End Class

Public Class TestSite
    Implements IDisposable

    Public ReadOnly Property Dir As String
    Public ReadOnly Property Port As Integer
    Public Property Cookies As New CookieContainer()
    Private ReadOnly host As Process
    Private ReadOnly log As New StringBuilder()

    Public Sub New(Optional logonUser As String = "TESTDOMAIN\admin", Optional appSettings As Dictionary(Of String, String) = Nothing)
        Dim src = FindSite()
        Dir = Path.Combine(Path.GetTempPath(), "testsite-" & Guid.NewGuid().ToString("N"))
        CopyDir(src, Dir)
        If appSettings IsNot Nothing Then SetAppSettings(appSettings)
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start() : Port = CType(l.LocalEndpoint, IPEndPoint).Port : l.Stop()
        ' setsid: the host leads its own process group, so Dispose ends it with all it started
        Dim psi As New ProcessStartInfo("setsid", String.Format("mono ""{0}"" ""{1}"" {2} ""{3}""", Path.Combine(Dir, "bin", "Host.exe"), Dir, Port, logonUser)) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        psi.EnvironmentVariables("MONO_IOMAP") = "all"
        host = Process.Start(psi)
        AddHandler host.OutputDataReceived, AddressOf Logged
        AddHandler host.ErrorDataReceived, AddressOf Logged
        host.BeginOutputReadLine() : host.BeginErrorReadLine()
        Dim deadline = DateTime.Now.AddSeconds(60)
        Do
            Try
                Using c As New TcpClient()
                    c.Connect(IPAddress.Loopback, Port)
                    Exit Do
                End Using
            Catch ex As SocketException
            End Try
            If host.HasExited OrElse DateTime.Now > deadline Then
                Dim msg = "The host did not start on port " & Port & ". Its output:" & vbLf & Output
                Dispose()
                Throw New Exception(msg)
            End If
            Threading.Thread.Sleep(200)
        Loop
    End Sub

    Private Sub Logged(sender As Object, e As DataReceivedEventArgs)
        SyncLock log : log.AppendLine(e.Data) : End SyncLock
    End Sub

    ' What the host printed so far (one line per request).
    Public ReadOnly Property Output As String
        Get
            SyncLock log : Return log.ToString() : End SyncLock
        End Get
    End Property

    Private Shared Function FindSite() As String
        Dim d = Path.GetDirectoryName(New Uri(GetType(TestSite).Assembly.CodeBase).LocalPath)
        Do While d IsNot Nothing
            If File.Exists(Path.Combine(d, "site", "bin", "Web.dll")) Then Return Path.Combine(d, "site")
            d = Path.GetDirectoryName(d)
        Loop
        d = Environment.GetEnvironmentVariable("SITE_DIR")
        If String.IsNullOrEmpty(d) Then Throw New Exception("No built site (site/bin/Web.dll) above the test folder, and SITE_DIR is not set.")
        Return Path.GetFullPath(d)
    End Function

    Private Shared Sub CopyDir(src As String, dest As String)
        Directory.CreateDirectory(dest)
        For Each f In Directory.GetFiles(src)
            ' a database left by an earlier run is not copied: the copy starts with a fresh one
            If Path.GetFileName(src) = "App_Data" AndAlso f.EndsWith(".db") Then Continue For
            File.Copy(f, Path.Combine(dest, Path.GetFileName(f)))
        Next
        For Each d In Directory.GetDirectories(src)
            CopyDir(d, Path.Combine(dest, Path.GetFileName(d)))
        Next
    End Sub

    Private Sub SetAppSettings(settings As Dictionary(Of String, String))
        Dim file = Path.Combine(Dir, "web.config")
        Dim doc As New XmlDocument()
        doc.Load(file)
        Dim app = doc.SelectSingleNode("/configuration/appSettings")
        If app Is Nothing Then app = doc.DocumentElement.PrependChild(doc.CreateElement("appSettings"))
        For Each kv In settings
            Dim add = CType(app.SelectSingleNode("add[@key='" & kv.Key & "']"), XmlElement)
            If add Is Nothing Then
                add = doc.CreateElement("add")
                add.SetAttribute("key", kv.Key)
                app.AppendChild(add)
            End If
            add.SetAttribute("value", kv.Value)
        Next
        doc.Save(file)
    End Sub

    ' The SQLite file of the copy: Data Source of PasswordstateConnectionString, |DataDirectory| = <copy>/App_Data.
    Public ReadOnly Property DbPath As String
        Get
            Dim doc As New XmlDocument()
            doc.Load(Path.Combine(Dir, "web.config"))
            Dim cs = doc.SelectSingleNode("/configuration/connectionStrings/add[@name='PasswordstateConnectionString']/@connectionString").Value
            Dim ds = Regex.Match(cs, "Data Source\s*=\s*([^;]+)", RegexOptions.IgnoreCase).Groups(1).Value.Trim()
            ds = ds.Replace("|DataDirectory|", Path.Combine(Dir, "App_Data") & "/").Replace("\", "/")
            Return Path.GetFullPath(Path.Combine(Dir, ds))
        End Get
    End Property

    Private Function Command(conn As SQLiteConnection, sql As String, args() As Object) As SQLiteCommand
        Dim cmd As New SQLiteCommand(sql, conn)
        For Each a In If(args, {})
            cmd.Parameters.Add(New SQLiteParameter() With {.Value = a})
        Next
        Return cmd
    End Function

    Private Function Open() As SQLiteConnection
        Dim conn As New SQLiteConnection("Data Source=" & DbPath)
        conn.Open()
        Return conn
    End Function

    Public Function Query(sql As String, ParamArray args() As Object) As DataTable
        Using conn = Open(), cmd = Command(conn, sql, args), r = cmd.ExecuteReader()
            Dim t As New DataTable()
            t.Load(r)
            Return t
        End Using
    End Function

    Public Function Execute(sql As String, ParamArray args() As Object) As Integer
        Using conn = Open(), cmd = Command(conn, sql, args)
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    Public Function Scalar(sql As String, ParamArray args() As Object) As Object
        Using conn = Open(), cmd = Command(conn, sql, args)
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ' HTTP. A url may be absolute or site-relative ("/default.aspx"). Redirects are not followed.
    Public Function [Get](url As String) As Page
        Return Send(url, Nothing)
    End Function

    Public Function Post(url As String, fields As Dictionary(Of String, String)) As Page
        Return Send(url, String.Join("&", fields.Select(Function(kv) WebUtility.UrlEncode(kv.Key) & "=" & WebUtility.UrlEncode(kv.Value))))
    End Function

    ' Posts the page's form back to its action with its current fields, __EVENTTARGET set, and the given fields over them.
    ' To click a submit button, name it in fields with its value.
    Public Function PostBack(page As Page, Optional eventTarget As String = "", Optional fields As Dictionary(Of String, String) = Nothing) As Page
        Dim f As New Dictionary(Of String, String)(page.Fields)
        f("__EVENTTARGET") = eventTarget
        f("__EVENTARGUMENT") = ""
        If fields IsNot Nothing Then
            For Each kv In fields : f(kv.Key) = kv.Value : Next
        End If
        Dim action = Regex.Match(page.Html, "<form\b[^>]*\baction\s*=\s*[""']([^""']*)[""']", RegexOptions.IgnoreCase).Groups(1).Value
        Return Post(New Uri(New Uri(page.Url), WebUtility.HtmlDecode(action)).ToString(), f)
    End Function

    Private Function Send(url As String, body As String) As Page
        Dim uri As New Uri(New Uri("http://127.0.0.1:" & Port & "/"), url)
        Dim req = CType(WebRequest.Create(uri), HttpWebRequest)
        req.CookieContainer = Cookies
        req.AllowAutoRedirect = False
        req.Timeout = 120000
        req.UserAgent = "Mozilla/5.0 (TestSite)"
        If body IsNot Nothing Then
            req.Method = "POST"
            req.ContentType = "application/x-www-form-urlencoded"
            Dim b = Encoding.UTF8.GetBytes(body)
            Using s = req.GetRequestStream() : s.Write(b, 0, b.Length) : End Using
        End If
        Dim resp As HttpWebResponse
        Try
            resp = CType(req.GetResponse(), HttpWebResponse)
        Catch ex As WebException When ex.Response IsNot Nothing
            resp = CType(ex.Response, HttpWebResponse)
        End Try
        Dim p As New Page With {.Status = CInt(resp.StatusCode), .Location = resp.Headers("Location"), .Url = uri.ToString(), .Headers = resp.Headers}
        Using r As New StreamReader(resp.GetResponseStream(), Encoding.UTF8)
            p.Html = r.ReadToEnd()
        End Using
        resp.Close()
        ParseFields(p)
        Return p
    End Function

    Private Shared Function Attrs(tag As String) As Dictionary(Of String, String)
        Dim a As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For Each m As Match In Regex.Matches(tag, "\s([\w:-]+)(?:\s*=\s*(?:""([^""]*)""|'([^']*)'|([^\s>""']+)))?")
            a(m.Groups(1).Value) = WebUtility.HtmlDecode(m.Groups(2).Value & m.Groups(3).Value & m.Groups(4).Value)
        Next
        Return a
    End Function

    ' The fields a browser would post: inputs (checked checkboxes/radios only, no buttons), selects, textareas.
    Private Shared Sub ParseFields(p As Page)
        Dim opt = RegexOptions.IgnoreCase Or RegexOptions.Singleline
        For Each m As Match In Regex.Matches(p.Html, "<input\b[^>]*>", opt)
            Dim a = Attrs(m.Value)
            Dim type = If(a.ContainsKey("type"), a("type").ToLower(), "text")
            If Not a.ContainsKey("name") OrElse a.ContainsKey("disabled") Then Continue For
            If {"submit", "button", "image", "reset", "file"}.Contains(type) Then Continue For
            If (type = "checkbox" OrElse type = "radio") AndAlso Not a.ContainsKey("checked") Then Continue For
            p.Fields(a("name")) = If(a.ContainsKey("value"), a("value"), If(type = "checkbox" OrElse type = "radio", "on", ""))
        Next
        For Each m As Match In Regex.Matches(p.Html, "<select\b([^>]*)>(.*?)</select>", opt)
            Dim a = Attrs(m.Groups(1).Value)
            If Not a.ContainsKey("name") OrElse a.ContainsKey("disabled") Then Continue For
            Dim value As String = Nothing
            For Each o As Match In Regex.Matches(m.Groups(2).Value, "<option\b([^>]*)>(.*?)(?=</option>|<option\b|$)", opt)
                Dim oa = Attrs(o.Groups(1).Value)
                Dim v = If(oa.ContainsKey("value"), oa("value"), WebUtility.HtmlDecode(o.Groups(2).Value.Trim()))
                If value Is Nothing OrElse oa.ContainsKey("selected") Then value = v
                If oa.ContainsKey("selected") Then Exit For
            Next
            If value IsNot Nothing Then p.Fields(a("name")) = value
        Next
        For Each m As Match In Regex.Matches(p.Html, "<textarea\b([^>]*)>(.*?)</textarea>", opt)
            Dim a = Attrs(m.Groups(1).Value)
            If a.ContainsKey("name") AndAlso Not a.ContainsKey("disabled") Then
                p.Fields(a("name")) = Regex.Replace(WebUtility.HtmlDecode(m.Groups(2).Value), "^\r?\n", "")
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If host IsNot Nothing AndAlso Not host.HasExited Then
            Process.Start("kill", "-KILL -- -" & host.Id).WaitForExit()
            host.WaitForExit(10000)
        End If
        Try
            If Directory.Exists(Dir) Then Directory.Delete(Dir, True)
        Catch ex As IOException
        End Try
    End Sub
End Class
