// Stand-in for Active Directory as reached through System.DirectoryServices (no domain exists here, and Mono's
// System.DirectoryServices cannot bind-check or commit). It provides the System.DirectoryServices members the
// application calls, over a small directory held in an XML file named by appSettings "DirectoryDataFile", else the
// environment variable DIRECTORY_DATA_FILE (a relative path is taken from the application's base folder; see
// directory.xml for the format). A bind with "DOMAIN\name", "name" or "name@domain" checks that user's password,
// then that the account is neither disabled nor locked out; an entry made without a user name binds anonymously.
// The server/domain part of an LDAP path is ignored. Search filters: (attr=value) with * wildcards and \XX escapes,
// (attr=*), &, | and !. CommitChanges writes the changed attributes back to the file.
using System.Collections;
using System.Collections.Generic;
using System.Collections.Specialized;
using System.Configuration;
using System.IO;
using System.Linq;
using System.Runtime.InteropServices;
using System.Text.RegularExpressions;
using System.Xml.Linq;

namespace System.DirectoryServices
{
    [Flags]
    public enum AuthenticationTypes { None = 0, Secure = 1, Encryption = 2, SecureSocketsLayer = 2, ReadonlyServer = 4, Anonymous = 16, FastBind = 32, Signing = 64, Sealing = 128, Delegation = 256, ServerBind = 512 }

    public enum SearchScope { Base = 0, OneLevel = 1, Subtree = 2 }

    public class DirectoryServicesCOMException : COMException
    {
        internal DirectoryServicesCOMException(string message, uint hresult) : base(message, unchecked((int)hresult)) { }
    }

    // One directory object: attribute name (any case) -> values.
    internal class Attrs : Dictionary<string, List<object>>
    {
        internal Attrs() : base(StringComparer.OrdinalIgnoreCase) { }
        internal List<object> Get(string name) { List<object> v; return TryGetValue(name, out v) ? v : new List<object>(); }
        internal object First(string name) { return Get(name).FirstOrDefault(); }
        internal string Dn { get { return (string)First("distinguishedName") ?? ""; } }
    }

    internal static class Store
    {
        static readonly object Gate = new object();
        static readonly StringComparison Ic = StringComparison.OrdinalIgnoreCase;

        static string FilePath()
        {
            string p = ConfigurationManager.AppSettings["DirectoryDataFile"];
            if (string.IsNullOrEmpty(p)) p = Environment.GetEnvironmentVariable("DIRECTORY_DATA_FILE");
            if (string.IsNullOrEmpty(p) || !File.Exists(p = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, p)))
                throw new DirectoryServicesCOMException("The server is not operational.\r\n", 0x8007203A);
            return p;
        }

        static void Add(Attrs a, string name, string value)
        {
            object v = value;
            if (name.Equals("userAccountControl", Ic)) v = int.Parse(value);
            else if (name.Equals("lockoutTime", Ic) || name.Equals("pwdLastSet", Ic)) v = long.Parse(value);
            if (!a.ContainsKey(name)) a[name] = new List<object>();
            a[name].Add(v);
        }

        // Every object of the file; memberOf is worked out from the groups' member values.
        internal static List<Attrs> Read()
        {
            XDocument doc;
            lock (Gate) doc = XDocument.Load(FilePath());
            var all = new List<Attrs>();
            foreach (XElement e in doc.Root.Elements())
            {
                var a = new Attrs();
                foreach (XAttribute x in e.Attributes()) Add(a, x.Name.LocalName, x.Value);
                foreach (XElement x in e.Elements()) Add(a, x.Name.LocalName, x.Value);
                all.Add(a);
            }
            foreach (Attrs g in all)
                foreach (object m in g.Get("member"))
                    foreach (Attrs u in all.Where(u => u.Dn.Equals((string)m, Ic))) Add(u, "memberOf", g.Dn);
            return all;
        }

        internal static List<Attrs> Bind(string user, string password)
        {
            List<Attrs> all = Read();
            if (string.IsNullOrEmpty(user)) return all;
            string name = user.Substring(user.IndexOf('\\') + 1).Split('@')[0];
            Attrs u = all.FirstOrDefault(a => a.Get("sAMAccountName").Any(v => name.Equals((string)v, Ic)));
            if (u == null || (string)u.First("password") != (password ?? ""))
                throw new DirectoryServicesCOMException("The user name or password is incorrect.\r\n", 0x8007052E);
            if ((Convert.ToInt32(u.First("userAccountControl") ?? 0) & 2) != 0)
                throw new DirectoryServicesCOMException("This user can't sign in because this account is currently disabled.\r\n", 0x80070533);
            if (Convert.ToInt64(u.First("lockoutTime") ?? 0L) != 0)
                throw new DirectoryServicesCOMException("The referenced account is currently locked out and may not be logged on to.\r\n", 0x80070775);
            return all;
        }

        internal static void Write(string dn, Dictionary<string, PropertyValueCollection> changes)
        {
            lock (Gate)
            {
                string f = FilePath();
                XDocument doc = XDocument.Load(f);
                XElement e = doc.Root.Elements().First(x => dn.Equals((string)x.Attribute("distinguishedName") ?? (string)x.Element("distinguishedName"), Ic));
                foreach (var c in changes)
                {
                    string n = e.Attributes().Select(x => x.Name.LocalName).Concat(e.Elements().Select(x => x.Name.LocalName)).FirstOrDefault(x => x.Equals(c.Key, Ic)) ?? c.Key;
                    e.Attributes(n).Remove();
                    e.Elements(n).Remove();
                    if (c.Value.Count == 1) e.SetAttributeValue(n, c.Value[0]);
                    else foreach (object v in c.Value) e.Add(new XElement(n, v));
                }
                doc.Save(f);
            }
        }
    }

    public class DirectoryEntry : IDisposable
    {
        Attrs attrs;
        PropertyCollection properties;
        internal readonly Dictionary<string, PropertyValueCollection> Changed = new Dictionary<string, PropertyValueCollection>(StringComparer.OrdinalIgnoreCase);

        public DirectoryEntry(string path) : this(path, null, null, AuthenticationTypes.Secure) { }
        public DirectoryEntry(string path, string username, string password) : this(path, username, password, AuthenticationTypes.Secure) { }
        public DirectoryEntry(string path, string username, string password, AuthenticationTypes authenticationType)
        {
            Path = path; Username = username; Password = password; AuthenticationType = authenticationType;
        }

        public string Path { get; set; }
        public string Username { get; set; }
        public string Password { get; set; }
        public AuthenticationTypes AuthenticationType { get; set; }

        // "LDAP://server/DN", "LDAP://DN" or "LDAP://server".
        internal string Server { get { string p = Regex.Replace(Path ?? "", "^LDAP://", "", RegexOptions.IgnoreCase); int s = p.IndexOf('/'); return s >= 0 ? p.Substring(0, s) : p.Contains("=") ? "" : p; } }
        internal string Dn { get { string p = Regex.Replace(Path ?? "", "^LDAP://", "", RegexOptions.IgnoreCase); int s = p.IndexOf('/'); return s >= 0 ? p.Substring(s + 1) : p.Contains("=") ? p : ""; } }

        void Load()
        {
            if (attrs != null) return;
            attrs = Store.Bind(Username, Password).FirstOrDefault(a => Dn != "" && a.Dn.Equals(Dn, StringComparison.OrdinalIgnoreCase)) ?? new Attrs();
            attrs.Remove("password");
            properties = new PropertyCollection(this, attrs);
        }

        // Reading it binds with the entry's credentials (throws DirectoryServicesCOMException when the bind fails).
        public object NativeObject { get { Load(); return this; } }

        public PropertyCollection Properties { get { Load(); return properties; } }

        public void InvokeSet(string propertyName, params object[] args)
        {
            Properties[propertyName].Value = args.Length == 1 ? args[0] : args;
        }

        public void CommitChanges()
        {
            Load();
            if (Changed.Count > 0) Store.Write(attrs.Dn, Changed);
            foreach (var c in Changed) attrs[c.Key] = c.Value.Cast<object>().ToList();
            Changed.Clear();
        }

        public void Close() { }
        public void Dispose() { }
    }

    public class PropertyCollection
    {
        readonly DirectoryEntry entry;
        readonly Attrs attrs;
        internal PropertyCollection(DirectoryEntry entry, Attrs attrs) { this.entry = entry; this.attrs = attrs; }

        public PropertyValueCollection this[string propertyName]
        {
            get { return new PropertyValueCollection(entry, propertyName, attrs.Get(propertyName)); }
        }
    }

    public class PropertyValueCollection : CollectionBase
    {
        readonly DirectoryEntry entry;
        readonly string name;
        internal PropertyValueCollection(DirectoryEntry entry, string name, List<object> values)
        {
            this.entry = entry; this.name = name;
            InnerList.AddRange(entry.Changed.ContainsKey(name) ? entry.Changed[name].InnerList : values);
        }

        public object this[int index] { get { return InnerList[index]; } }

        // null when empty, the value when single, an object[] when several (as the framework's).
        public object Value
        {
            get { return Count == 0 ? null : Count == 1 ? InnerList[0] : InnerList.ToArray(); }
            set
            {
                InnerList.Clear();
                if (value is object[]) InnerList.AddRange((object[])value); else if (value != null) InnerList.Add(value);
                entry.Changed[name] = this;
            }
        }

        public int Add(object value) { int i = InnerList.Add(value); entry.Changed[name] = this; return i; }
    }

    public class DirectorySearcher : IDisposable
    {
        public DirectorySearcher(DirectoryEntry searchRoot) { SearchRoot = searchRoot; }

        public DirectoryEntry SearchRoot { get; set; }
        public string Filter { get; set; } = "(objectClass=*)";
        public StringCollection PropertiesToLoad { get; } = new StringCollection();
        public SearchScope SearchScope { get; set; } = SearchScope.Subtree;

        public SearchResult FindOne()
        {
            SearchResultCollection r = FindAll();
            return r.Count > 0 ? r[0] : null;
        }

        // Searches under the root entry's DN when it names an object of the file, else the whole directory.
        public SearchResultCollection FindAll()
        {
            var ic = StringComparison.OrdinalIgnoreCase;
            List<Attrs> all = Store.Bind(SearchRoot.Username, SearchRoot.Password);
            string dn = SearchRoot.Dn, server = SearchRoot.Server;
            bool named = dn != "" && all.Any(a => a.Dn.Equals(dn, ic));
            string f = Filter.Trim();
            int i = 0;
            Func<Attrs, bool> match = Parse(f.StartsWith("(") ? f : "(" + f + ")", ref i);
            var results = new SearchResultCollection();
            foreach (Attrs a in all)
            {
                string d = a.Dn;
                bool self = d.Equals(dn, ic), under = d.EndsWith("," + dn, ic);
                bool child = under && !Regex.IsMatch(d.Substring(0, d.Length - dn.Length - 1), @"(?<!\\),");
                if (named && !(SearchScope == SearchScope.Base ? self : SearchScope == SearchScope.OneLevel ? child : self || under) || !match(a)) continue;
                string path = "LDAP://" + (server != "" ? server + "/" : "") + d;
                var props = new ResultPropertyCollection();
                foreach (var p in a)
                    if (!p.Key.Equals("password", ic) && (PropertiesToLoad.Count == 0 || PropertiesToLoad.Cast<string>().Any(n => n.Equals(p.Key, ic))))
                        props.Values[p.Key.ToLowerInvariant()] = new ResultPropertyValueCollection(p.Value);
                props.Values["adspath"] = new ResultPropertyValueCollection(new List<object> { path });
                results.Add(new SearchResult(path, props, SearchRoot));
            }
            return results;
        }

        static Func<Attrs, bool> Parse(string f, ref int i)
        {
            i++;
            char op = f[i];
            if (op == '&' || op == '|' || op == '!')
            {
                i++;
                var subs = new List<Func<Attrs, bool>>();
                while (f[i] == '(') subs.Add(Parse(f, ref i));
                i++;
                if (op == '!') return a => !subs[0](a);
                if (op == '&') return a => subs.All(s => s(a));
                return a => subs.Any(s => s(a));
            }
            int end = f.IndexOf(')', i), eq = f.IndexOf('=', i);
            string name = f.Substring(i, eq - i), value = f.Substring(eq + 1, end - eq - 1);
            i = end + 1;
            if (value == "*") return a => a.Get(name).Count > 0;
            var rx = new Regex("^" + string.Join(".*", value.Split('*').Select(p => Regex.Escape(Regex.Replace(p, @"\\([0-9a-fA-F]{2})",
                m => ((char)Convert.ToInt32(m.Groups[1].Value, 16)).ToString())))) + "$", RegexOptions.IgnoreCase | RegexOptions.Singleline);
            // objectCategory holds a DN; (objectCategory=person) matches its CN, as the directory does.
            bool category = name.Equals("objectCategory", StringComparison.OrdinalIgnoreCase);
            return a => a.Get(name).Any(v => rx.IsMatch(Convert.ToString(v)) || category && rx.IsMatch(Regex.Replace((string)v, "^CN=([^,]*),.*$", "$1", RegexOptions.IgnoreCase)));
        }

        public void Dispose() { }
    }

    public class SearchResult
    {
        readonly DirectoryEntry root;
        internal SearchResult(string path, ResultPropertyCollection properties, DirectoryEntry root) { Path = path; Properties = properties; this.root = root; }

        public string Path { get; }
        public ResultPropertyCollection Properties { get; }

        public DirectoryEntry GetDirectoryEntry()
        {
            return new DirectoryEntry(Path, root.Username, root.Password, root.AuthenticationType);
        }
    }

    public class SearchResultCollection : ReadOnlyCollectionBase, IDisposable
    {
        internal void Add(SearchResult r) { InnerList.Add(r); }
        public SearchResult this[int index] { get { return (SearchResult)InnerList[index]; } }
        public void Dispose() { }
    }

    public class ResultPropertyCollection
    {
        internal readonly Dictionary<string, ResultPropertyValueCollection> Values = new Dictionary<string, ResultPropertyValueCollection>(StringComparer.OrdinalIgnoreCase);

        // An attribute the object lacks gives an empty collection.
        public ResultPropertyValueCollection this[string name]
        {
            get { ResultPropertyValueCollection v; return Values.TryGetValue(name, out v) ? v : new ResultPropertyValueCollection(new List<object>()); }
        }
    }

    public class ResultPropertyValueCollection : ReadOnlyCollectionBase
    {
        internal ResultPropertyValueCollection(List<object> values) { InnerList.AddRange(values); }
        public object this[int index] { get { return InnerList[index]; } }
    }
}
