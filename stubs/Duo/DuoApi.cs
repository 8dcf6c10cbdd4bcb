// Stand-in for the Duo Security Auth API client class Duo.DuoApi (normally compiled into an application from source),
// which calls Duo's web service; no Duo service is reached here. JSONApiCall answers the Auth API calls itself and
// returns the "response" object as the client does (a Dictionary<string, object>, lists as ArrayList), from an
// enrolment file named by appSettings "DuoDataFile", else the environment variable DUO_DATA_FILE (a relative path is
// taken from the application's base folder; format in duo-users.xml):
//   /auth/v2/preauth      enrolled user: result "auth" with "devices" (each "device", "name", "type"); other user: "enroll".
//   /auth/v2/auth         push to device "auto" or one of the user's device ids: approved ("allow") for an enrolled user,
//                         "deny" when the user is marked deny="true", the device is not theirs or the user is not enrolled.
//                         With async=1 it returns a "txid" kept (in memory) for:
//   /auth/v2/auth_status  the transaction's "result", "status", "status_msg".
using System;
using System.Collections;
using System.Collections.Generic;
using System.Configuration;
using System.IO;
using System.Linq;
using System.Xml.Linq;

namespace Duo
{
    public class DuoApi
    {
        static readonly Dictionary<string, string> Pending = new Dictionary<string, string>();

        public DuoApi(string ikey, string skey, string host) { }

        public T JSONApiCall<T>(string method, string path, Dictionary<string, string> parameters) where T : class
        {
            string user, device, async, txid, result;
            parameters.TryGetValue("username", out user);
            parameters.TryGetValue("device", out device);
            parameters.TryGetValue("async", out async);
            parameters.TryGetValue("txid", out txid);
            var r = new Dictionary<string, object>();
            switch (path)
            {
                case "/auth/v2/preauth":
                    XElement u = User(user);
                    r["result"] = u == null ? "enroll" : "auth";
                    r["status_msg"] = u == null ? "Enroll an authentication device to proceed" : "Account is active";
                    if (u != null)
                        r["devices"] = new ArrayList(u.Elements("device").Select(d => new Dictionary<string, object> { { "device", (string)d.Attribute("id") }, { "name", (string)d.Attribute("name") }, { "type", "phone" } }).ToArray());
                    break;
                case "/auth/v2/auth":
                    u = User(user);
                    result = u != null && (string)u.Attribute("deny") != "true" && (device == "auto" || u.Elements("device").Any(d => (string)d.Attribute("id") == device)) ? "allow" : "deny";
                    if (async == "1")
                    {
                        txid = Guid.NewGuid().ToString();
                        lock (Pending) Pending[txid] = result;
                        r["txid"] = txid;
                    }
                    else Result(r, result);
                    break;
                case "/auth/v2/auth_status":
                    lock (Pending)
                        if (txid == null || !Pending.TryGetValue(txid, out result)) throw new Exception("Duo API error 40002: Invalid request parameters (txid)");
                    Result(r, result);
                    break;
                default:
                    throw new Exception("Duo API error 40401: Resource not found (" + method + " " + path + ")");
            }
            return (T)(object)r;
        }

        static void Result(Dictionary<string, object> r, string result)
        {
            r["result"] = result;
            r["status"] = result;
            r["status_msg"] = result == "allow" ? "Success. Logging you in..." : "Login request denied.";
        }

        static XElement User(string name)
        {
            string p = ConfigurationManager.AppSettings["DuoDataFile"];
            if (string.IsNullOrEmpty(p)) p = Environment.GetEnvironmentVariable("DUO_DATA_FILE");
            if (string.IsNullOrEmpty(p)) throw new Exception("Duo enrolment data file not set (DuoDataFile / DUO_DATA_FILE)");
            return XDocument.Load(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, p)).Root.Elements("user")
                .FirstOrDefault(u => string.Equals((string)u.Attribute("username"), name, StringComparison.OrdinalIgnoreCase));
        }
    }
}
