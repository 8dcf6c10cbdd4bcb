// Stand-in for Windows PowerShell's hosting API (System.Management.Automation and .Runspaces): no PowerShell runs
// under Mono here. Invoke does not run PowerShell; it scans the script's lines and acts on those that start with
//   Write-Output / echo / return <value>  -> a PSObject holding the text in the results ("return" also ends the script)
//   Write-Error <value>                   -> an ErrorRecord in Streams.Error (HadErrors); the script goes on
//   throw <value>                         -> an ErrorRecord in Streams.Error (HadErrors); the script ends
//                                            (real PowerShell also makes Invoke throw a RuntimeException here)
// and skips all other lines (no branches, loops or cmdlets). <value> is a "double-quoted" string or bare text, in
// which $Name and $($Name) give the value passed by AddParameter("Name", ...) ($true/$false give True/False, other
// names nothing), or a 'single-quoted' literal.
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.Management.Automation.Runspaces;
using System.Text.RegularExpressions;

namespace System.Management.Automation
{
    public sealed class PowerShell : IDisposable
    {
        string script = "";
        readonly Dictionary<string, object> parameters = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);

        PowerShell() { }

        public static PowerShell Create() { return new PowerShell(); }

        public Runspace Runspace { get; set; }
        public PSDataStreams Streams { get; } = new PSDataStreams();
        public bool HadErrors { get; private set; }

        public PowerShell AddScript(string script) { this.script += script + "\n"; return this; }

        public PowerShell AddParameter(string parameterName, object value) { parameters[parameterName] = value; return this; }

        public Collection<PSObject> Invoke()
        {
            var output = new Collection<PSObject>();
            foreach (string line in script.Split('\n'))
            {
                Match m = Regex.Match(line.Trim().TrimEnd(';'), @"^(Write-Output|echo|return|Write-Error|throw)\b\s*(.*)$", RegexOptions.IgnoreCase);
                if (!m.Success) continue;
                string verb = m.Groups[1].Value.ToLowerInvariant(), v = m.Groups[2].Value.Trim();
                string text = v.StartsWith("'") ? v.Trim('\'') : Regex.Replace(v.Trim('"'), @"\$\(\$(\w+)\)|\$(\w+)",
                    x =>
                    {
                        string n = x.Groups[1].Value + x.Groups[2].Value;
                        object o;
                        if (parameters.TryGetValue(n, out o)) return Convert.ToString(o);
                        return n.Equals("true", StringComparison.OrdinalIgnoreCase) ? "True" : n.Equals("false", StringComparison.OrdinalIgnoreCase) ? "False" : "";
                    });
                if (verb == "throw" || verb == "write-error")
                {
                    Streams.Error.Add(new ErrorRecord(new Exception(text)));
                    HadErrors = true;
                }
                else if (v != "") output.Add(new PSObject(text));
                if (verb == "throw" || verb == "return") break;
            }
            return output;
        }

        public void Dispose() { }
    }

    public sealed class PSDataStreams
    {
        public PSDataCollection<ErrorRecord> Error { get; } = new PSDataCollection<ErrorRecord>();
    }

    public class PSDataCollection<T> : Collection<T> { }

    public class PSObject
    {
        public PSObject(object obj) { BaseObject = obj; }
        public object BaseObject { get; }
        public override string ToString() { return Convert.ToString(BaseObject); }
    }

    public class ErrorRecord
    {
        internal ErrorRecord(Exception exception) { Exception = exception; }
        public Exception Exception { get; }
        public override string ToString() { return Exception.Message; }
    }
}

namespace System.Management.Automation.Runspaces
{
    public class Runspace : IDisposable
    {
        internal Runspace() { }
        public void Open() { }
        public void Close() { }
        public void Dispose() { }
    }

    public static class RunspaceFactory
    {
        public static Runspace CreateRunspace() { return new Runspace(); }
    }
}
