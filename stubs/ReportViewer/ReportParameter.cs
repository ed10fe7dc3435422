// Stand-in for Microsoft.Reporting.WinForms.ReportParameter: a named report parameter with its values.
using System.Collections.Generic;
using System.Collections.ObjectModel;

namespace Microsoft.Reporting.WinForms
{
    public class ReportParameter
    {
        public ReportParameter() { Values = new List<string>(); }

        public ReportParameter(string name) : this() { Name = name; }

        public ReportParameter(string name, string value) : this(name) { Values.Add(value); }

        public string Name { get; set; }

        public IList<string> Values { get; private set; }

        internal string Text { get { return string.Join(", ", Values); } }
    }

    public sealed class ReportParameterCollection : Collection<ReportParameter>
    {
        public ReportParameter this[string name]
        {
            get
            {
                foreach (var p in this)
                    if (string.Equals(p.Name, name, System.StringComparison.OrdinalIgnoreCase)) return p;
                return null;
            }
        }
    }
}
