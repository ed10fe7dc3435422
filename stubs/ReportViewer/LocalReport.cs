// Stand-in for Microsoft.Reporting.WinForms.LocalReport: checks the embedded report definition against the data
// sources, raises SubreportProcessing, and lays out the rows of each data source as plain tables (no report renderer).
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Xml.Linq;

namespace Microsoft.Reporting.WinForms
{
    public class LocalReport
    {
        private readonly List<ReportParameter> _parameters = new List<ReportParameter>();
        private Assembly _owner;
        private string _embedded;

        public LocalReport()
        {
            DataSources = new ReportDataSourceCollection();
        }

        public string ReportEmbeddedResource
        {
            get { return _embedded; }
            set { _embedded = value; _owner = Assembly.GetCallingAssembly(); }
        }

        public ReportDataSourceCollection DataSources { get; private set; }

        /// <summary>
        /// Both flags are only stored and change nothing in this stub. The real LocalReport blocks
        /// external images and hyperlinks unless they are set.
        /// </summary>
        public bool EnableExternalImages { get; set; }

        public bool EnableHyperlinks { get; set; }

        public event SubreportProcessingEventHandler SubreportProcessing;

        internal event EventHandler Refreshed;

        /// <summary>
        /// Parameters are stored without any check against the report definition, so a name the
        /// report does not define is accepted here. The real LocalReport throws for such a
        /// parameter.
        /// </summary>
        public void SetParameters(IEnumerable<ReportParameter> parameters)
        {
            foreach (var p in parameters)
            {
                _parameters.RemoveAll(x => string.Equals(x.Name, p.Name, StringComparison.OrdinalIgnoreCase));
                _parameters.Add(p);
            }
        }

        public void SetParameters(ReportParameter parameter)
        {
            SetParameters(new[] { parameter });
        }

        // Makes a viewer showing this report lay it out again from the current data.
        public void Refresh()
        {
            var handler = Refreshed;
            if (handler != null) handler(this, EventArgs.Empty);
        }

        /// <summary>
        /// Only PDF is accepted, and deviceInfo is ignored. The bytes are a plain PDF of text
        /// lines: the header, then each section's title, column names and " | "-joined rows, not
        /// the report's own layout. The real LocalReport renders the definition itself, also to
        /// Excel, Word and image formats, and reads page settings from deviceInfo.
        /// </summary>
        public byte[] Render(string format, string deviceInfo, out string mimeType, out string encoding,
            out string fileNameExtension, out string[] streams, out Warning[] warnings)
        {
            if (!string.Equals(format, "PDF", StringComparison.OrdinalIgnoreCase))
                throw new NotSupportedException("Rendering format '" + format + "' is not supported by this stand-in.");
            var warningList = new List<Warning>();
            var layout = Process(warningList);
            var lines = new List<string>();
            foreach (var line in layout.Header) lines.Add(line);
            foreach (var section in layout.Sections)
            {
                lines.Add("");
                lines.Add(section.Title);
                lines.Add(string.Join(" | ", section.Columns));
                foreach (var row in section.Rows) lines.Add(string.Join(" | ", row));
            }
            mimeType = "application/pdf";
            encoding = null;
            fileNameExtension = "pdf";
            streams = new string[0];
            warnings = warningList.ToArray();
            return PlainPdf.Write(lines);
        }

        internal sealed class Section
        {
            public string Title;
            public string[] Columns;
            public List<string[]> Rows = new List<string[]>();
        }

        internal sealed class Layout
        {
            public List<string> Header = new List<string>();
            public List<Section> Sections = new List<Section>();
        }

        // Reads the report definition, checks that each of its data sets has a data source, raises
        // SubreportProcessing for each subreport, and lays out every data source's rows.
        internal Layout Process(List<Warning> warnings)
        {
            var definition = LoadDefinition();
            var layout = new Layout();
            layout.Header.Add(Path.GetFileNameWithoutExtension(_embedded));
            foreach (var p in _parameters) layout.Header.Add(p.Name + ": " + p.Text);

            var dataSets = Elements(definition, "DataSet").ToList();
            foreach (var dataSet in dataSets)
            {
                var name = (string)dataSet.Attribute("Name");
                if (DataSources[name] == null)
                    throw new InvalidOperationException("A data source instance has not been supplied for the data source '" + name + "'.");
            }
            foreach (var ds in DataSources)
            {
                var dataSet = dataSets.FirstOrDefault(d => string.Equals((string)d.Attribute("Name"), ds.Name, StringComparison.OrdinalIgnoreCase));
                if (dataSet == null)
                    warnings.Add(new Warning("rsUnusedDataSource", "The report does not use the data source '" + ds.Name + "'."));
                var fields = dataSet == null ? null : Elements(dataSet, "Field")
                    .Select(f => Child(f, "DataField") ?? (string)f.Attribute("Name")).ToList();
                layout.Sections.Add(Lay(ds.Name, ds, fields));
            }

            foreach (var subreport in Elements(definition, "Subreport"))
            {
                var reportName = Child(subreport, "ReportName");
                var scope = subreport.Ancestors().Select(a => Child(a, "DataSetName")).FirstOrDefault(n => n != null)
                    ?? dataSets.Select(d => (string)d.Attribute("Name")).FirstOrDefault();
                var scopeSource = scope == null ? null : DataSources[scope];
                var rows = scopeSource == null ? new List<object> { null } : scopeSource.Rows().Cast<object>().ToList();
                foreach (var row in rows)
                {
                    var parameters = new ReportParameterCollection();
                    foreach (var p in Elements(subreport, "Parameter"))
                        parameters.Add(new ReportParameter((string)p.Attribute("Name"), Evaluate(Child(p, "Value"), row, scopeSource)));
                    var e = new SubreportProcessingEventArgs(reportName, parameters);
                    var handler = SubreportProcessing;
                    if (handler != null) handler(this, e);
                    foreach (var ds in e.DataSources) layout.Sections.Add(Lay(reportName + " / " + ds.Name, ds, null));
                }
            }
            return layout;
        }

        private XElement LoadDefinition()
        {
            if (string.IsNullOrEmpty(_embedded))
                throw new InvalidOperationException("The report definition for the report has not been specified.");
            var assemblies = new List<Assembly>();
            if (_owner != null) assemblies.Add(_owner);
            if (Assembly.GetEntryAssembly() != null) assemblies.Add(Assembly.GetEntryAssembly());
            assemblies.AddRange(AppDomain.CurrentDomain.GetAssemblies());
            foreach (var assembly in assemblies)
            {
                if (assembly.IsDynamic) continue;
                using (var stream = assembly.GetManifestResourceStream(_embedded))
                    if (stream != null) return XDocument.Load(stream).Root;
            }
            throw new InvalidOperationException("The report definition '" + _embedded + "' is not an embedded resource.");
        }

        // "=Parameters!X.Value", "=Fields!X.Value" (from the row in scope), or a literal value.
        private string Evaluate(string expression, object row, ReportDataSource scope)
        {
            if (expression == null) return null;
            var e = expression.Trim();
            if (e.StartsWith("=Parameters!", StringComparison.OrdinalIgnoreCase))
            {
                var name = Member(e.Substring(12));
                var p = _parameters.FirstOrDefault(x => string.Equals(x.Name, name, StringComparison.OrdinalIgnoreCase));
                return p == null || p.Values.Count == 0 ? null : p.Values[0];
            }
            if (e.StartsWith("=Fields!", StringComparison.OrdinalIgnoreCase))
            {
                if (row == null || scope == null) return null;
                var column = scope.Columns().Find(Member(e.Substring(8)), true);
                return column == null ? null : Format(column.GetValue(row));
            }
            // Other expressions are not evaluated: a leading "=" is dropped and surrounding quotes
            // are trimmed, so "=\"abc\"" gives abc and "=1+2" gives 1+2. The real LocalReport
            // evaluates such expressions in full.
            return e.StartsWith("=") ? e.Substring(1).Trim('"') : e;
        }

        private static string Member(string s)
        {
            var dot = s.IndexOf('.');
            return dot < 0 ? s : s.Substring(0, dot);
        }

        private static Section Lay(string title, ReportDataSource ds, IList<string> fields)
        {
            var all = ds.Columns();
            var columns = new List<PropertyDescriptor>();
            if (fields != null)
            {
                foreach (var f in fields)
                {
                    var c = all.Find(f, true);
                    if (c != null) columns.Add(c);
                }
            }
            if (columns.Count == 0) columns.AddRange(all.Cast<PropertyDescriptor>());
            var section = new Section { Title = title, Columns = columns.Select(c => c.DisplayName).ToArray() };
            foreach (var row in ds.Rows())
                section.Rows.Add(columns.Select(c => Format(c.GetValue(row))).ToArray());
            return section;
        }

        private static string Format(object value)
        {
            return value == null || value is DBNull ? "" : Convert.ToString(value);
        }

        private static IEnumerable<XElement> Elements(XElement root, string localName)
        {
            return root.Descendants().Where(x => x.Name.LocalName == localName);
        }

        private static string Child(XElement element, string localName)
        {
            var child = element.Elements().FirstOrDefault(x => x.Name.LocalName == localName);
            return child == null ? null : child.Value;
        }
    }
}
