// Host: does the web server's part for the site under Mono (Debian's xsp does not start on Mono 6.8).
// Start: mono site/bin/Host.exe SITE_DIR PORT [DOMAIN\user]
// It hosts ASP.NET (ApplicationHost) and serves http://127.0.0.1:PORT/ with an HttpListener running inside
// the ASP.NET app domain, handing each request to HttpRuntime.ProcessRequest through a SimpleWorkerRequest.
// Windows sign-in stand-in: the optional DOMAIN\user argument stands in for IIS Windows Authentication, as a
// workstation's logged-on user: it is reported to the pages as LOGON_USER, AUTH_USER, REMOTE_USER (AUTH_TYPE Negotiate).
using System;
using System.Collections.Generic;
using System.IO;
using System.Net;
using System.Runtime.InteropServices;
using System.Text.RegularExpressions;
using System.Threading;
using System.Web;
using System.Web.Hosting;

public static class Program
{
    static void Main(string[] args)
    {
        string dir = Path.GetFullPath(args[0]).TrimEnd('/');
        int port = int.Parse(args[1]);
        string user = args.Length > 2 ? args[2] : "";
        bool first = true;
        while (true)
        {
            // the app domain restarts when web.config or bin/ changes: start a new one then
            // Mono does not always restart the app when the site saves its own web.config: the host watches it too
            string config = Path.Combine(dir, "web.config");
            DateTime stamp = File.GetLastWriteTimeUtc(config);
            var l = (Listener)ApplicationHost.CreateApplicationHost(typeof(Listener), "/", dir);
            l.Start(port, user, dir);
            if (first) Console.WriteLine("Listening on http://127.0.0.1:" + port + "/");
            first = false;
            try
            {
                while (true)
                {
                    Thread.Sleep(500); l.Ping();
                    if (File.GetLastWriteTimeUtc(config) != stamp) l.Unload();
                }
            }
            catch (AppDomainUnloadedException) { }
            catch (System.Runtime.Remoting.RemotingException) { }
        }
    }
}

public class Listener : MarshalByRefObject
{
    HttpListener http;
    internal string User, Dir;

    public override object InitializeLifetimeService() { return null; }

    internal int busy;

    public void Ping() { }

    /// <summary>Lets the requests in flight finish, stops taking requests, then unloads this app domain.</summary>
    public void Unload()
    {
        WaitForRequests();
        http.Close();
        HttpRuntime.UnloadAppDomain();
        while (true) Thread.Sleep(500);
    }

    // The requests in flight (one may be the page that saved web.config) finish before the domain goes.
    void WaitForRequests()
    {
        for (int i = 0; i < 600 && Volatile.Read(ref busy) > 0; i++) Thread.Sleep(50);
    }

    public void Start(int port, string user, string dir)
    {
        User = user; Dir = dir;
        http = new HttpListener();
        http.Prefixes.Add("http://127.0.0.1:" + port + "/");
        for (int i = 0; ; i++)
        {
            try { http.Start(); break; }
            catch (HttpListenerException) { if (i > 50) throw; Thread.Sleep(200); } // port still held by the old domain
        }
        // Mono also unloads the domain itself when the site saves web.config
        AppDomain.CurrentDomain.DomainUnload += (s, e) => { WaitForRequests(); http.Close(); };
        new Thread(() =>
        {
            while (http.IsListening)
            {
                HttpListenerContext c;
                try { c = http.GetContext(); } catch { break; }
                Interlocked.Increment(ref busy);
                ThreadPool.QueueUserWorkItem(_ => Serve(c));
            }
        }) { IsBackground = true }.Start();
    }

    void Serve(HttpListenerContext c)
    {
        var wr = new WorkerRequest(this, c);
        try { HttpRuntime.ProcessRequest(wr); }
        catch (Exception e)
        {
            Console.WriteLine(e);
            try { c.Response.StatusCode = 500; } catch { }
            wr.EndOfRequest();
        }
    }
}

class WorkerRequest : SimpleWorkerRequest
{
    readonly Listener host;
    readonly HttpListenerContext ctx;
    readonly HttpListenerResponse resp;
    readonly string path, filePath, pathInfo, query, rawUrl;
    readonly byte[] body;
    readonly string[] known = new string[RequestHeaderMaximum];
    readonly List<string[]> unknown = new List<string[]>();
    int status = 200, done;
    EndOfSendNotification endCb; object endData;

    public WorkerRequest(Listener host, HttpListenerContext ctx) : base("", "", null)
    {
        this.host = host; this.ctx = ctx; resp = ctx.Response;
        var req = ctx.Request;
        rawUrl = req.RawUrl;
        int q = rawUrl.IndexOf('?');
        path = HttpUtility.UrlDecode(q < 0 ? rawUrl : rawUrl.Substring(0, q));
        if (path.EndsWith("/")) path += "default.aspx"; // IIS's default document
        query = q < 0 ? "" : rawUrl.Substring(q + 1);
        var m = Regex.Match(path, @"^(.*?\.(aspx|asmx|ashx|axd|svc))(/.*)$", RegexOptions.IgnoreCase);
        filePath = m.Success ? m.Groups[1].Value : path;
        pathInfo = m.Success ? m.Groups[3].Value : "";
        foreach (string name in req.Headers.AllKeys)
        {
            int i = GetKnownRequestHeaderIndex(name);
            if (i >= 0) known[i] = req.Headers[name];
            else unknown.Add(new[] { name, req.Headers[name] });
        }
        using (var ms = new MemoryStream()) { req.InputStream.CopyTo(ms); body = ms.ToArray(); }
    }

    public override string GetHttpVerbName() { return ctx.Request.HttpMethod; }
    public override string GetHttpVersion() { return "HTTP/" + ctx.Request.ProtocolVersion; }
    public override string GetRawUrl() { return rawUrl; }
    public override string GetUriPath() { return path; }
    public override string GetFilePath() { return filePath; }
    public override string GetPathInfo() { return pathInfo; }
    public override string GetQueryString() { return query; }
    public override byte[] GetQueryStringRawBytes() { return System.Text.Encoding.UTF8.GetBytes(query); }
    public override string GetFilePathTranslated() { return MapPath(filePath); }
    public override string GetAppPath() { return "/"; }
    public override string GetAppPathTranslated() { return host.Dir + "/"; }
    public override string MapPath(string virtualPath)
    {
        string p = (virtualPath ?? "").TrimStart('~').TrimStart('/');
        return p == "" ? host.Dir : Path.Combine(host.Dir, p);
    }
    public override string GetKnownRequestHeader(int index) { return known[index]; }
    public override string GetUnknownRequestHeader(string name)
    {
        foreach (var h in unknown) if (string.Equals(h[0], name, StringComparison.OrdinalIgnoreCase)) return h[1];
        return null;
    }
    public override string[][] GetUnknownRequestHeaders() { return unknown.ToArray(); }
    public override byte[] GetPreloadedEntityBody() { return body; }
    public override bool IsEntireEntityBodyIsPreloaded() { return true; }
    public override int ReadEntityBody(byte[] buffer, int size) { return 0; }
    public override string GetRemoteAddress() { return ctx.Request.RemoteEndPoint.Address.ToString(); }
    public override int GetRemotePort() { return ctx.Request.RemoteEndPoint.Port; }
    public override string GetLocalAddress() { return ctx.Request.LocalEndPoint.Address.ToString(); }
    public override int GetLocalPort() { return ctx.Request.LocalEndPoint.Port; }
    public override string GetServerName() { return ctx.Request.Url.Host; }
    public override bool IsSecure() { return false; }
    public override string GetServerVariable(string name)
    {
        if (host.User != "")
            switch (name)
            {
                case "LOGON_USER": case "AUTH_USER": case "REMOTE_USER": return host.User;
                case "AUTH_TYPE": return "Negotiate";
            }
        return base.GetServerVariable(name);
    }

    public override void SendStatus(int statusCode, string statusDescription)
    {
        status = statusCode; resp.StatusCode = statusCode; resp.StatusDescription = statusDescription;
    }
    public override void SendKnownResponseHeader(int index, string value)
    {
        SendUnknownResponseHeader(GetKnownResponseHeaderName(index), value);
    }
    public override void SendUnknownResponseHeader(string name, string value)
    {
        switch (name.ToLowerInvariant())
        {
            case "content-type": resp.ContentType = value; break;
            case "content-length": resp.ContentLength64 = long.Parse(value); break;
            case "location": resp.RedirectLocation = value; break;
            case "transfer-encoding": case "connection": case "keep-alive": break;
            default: resp.Headers.Add(name, value); break;
        }
    }
    public override void SendCalculatedContentLength(int contentLength) { resp.ContentLength64 = contentLength; }
    public override void SendCalculatedContentLength(long contentLength) { resp.ContentLength64 = contentLength; }
    public override bool HeadersSent() { return false; }
    public override bool IsClientConnected() { return done == 0; }
    public override void SendResponseFromMemory(byte[] data, int length) { if (length > 0) resp.OutputStream.Write(data, 0, length); }
    public override void SendResponseFromMemory(IntPtr data, int length)
    {
        var b = new byte[length]; Marshal.Copy(data, b, 0, length); SendResponseFromMemory(b, length);
    }
    public override void SendResponseFromFile(string filename, long offset, long length)
    {
        using (var f = File.OpenRead(filename))
        {
            if (length < 0) length = f.Length - offset;
            f.Seek(offset, SeekOrigin.Begin);
            var b = new byte[65536];
            for (int n; length > 0 && (n = f.Read(b, 0, (int)Math.Min(b.Length, length))) > 0; length -= n)
                resp.OutputStream.Write(b, 0, n);
        }
    }
    public override void SendResponseFromFile(IntPtr handle, long offset, long length) { throw new NotSupportedException(); }
    public override void FlushResponse(bool finalFlush) { resp.OutputStream.Flush(); }
    public override void CloseConnection() { }
    public override void SetEndOfSendNotification(EndOfSendNotification callback, object extraData) { endCb = callback; endData = extraData; }
    public override void EndOfRequest()
    {
        if (Interlocked.Exchange(ref done, 1) != 0) return;
        Interlocked.Decrement(ref host.busy);
        Console.WriteLine(ctx.Request.HttpMethod + " " + rawUrl + " " + status);
        try { resp.Close(); } catch { }
        if (endCb != null) endCb(this, endData);
    }
}
