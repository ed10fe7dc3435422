// Stand-in for Telerik Reporting and its WPF report viewer: a viewer that holds a report source and its parameters, and a report that holds its parameters and data (no report renderer).
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.Linq;
using System.Windows.Controls;

namespace Telerik.Reporting
{
    public class Parameter
    {
        public Parameter(string name, object value) { Name = name; Value = value; }
        public string Name { get; set; }
        public object Value { get; set; }
    }

    public class ReportSource
    {
        public IList<Parameter> Parameters { get; } = new List<Parameter>();
    }

    /// <summary>A report source naming a report class by its assembly-qualified type name.</summary>
    public class TypeReportSource : ReportSource
    {
        public string TypeName { get; set; }
    }

    /// <summary>A report class: its parameters, whose values are given by name, and its data.</summary>
    public class Report
    {
        public ReportParameterCollection ReportParameters { get; } = new ReportParameterCollection();
        public object DataSource { get; set; }
    }

    public class ReportParameter
    {
        public string Name { get; set; }
        public object Value { get; set; }
    }

    public class ReportParameterCollection : Collection<ReportParameter>
    {
        public ReportParameter this[string name] => this.First(p => p.Name == name);
    }
}

namespace Telerik.ReportViewer.Wpf
{
    public class ReportViewer : ContentControl
    {
        public Telerik.Reporting.ReportSource ReportSource { get; set; }
    }
}
