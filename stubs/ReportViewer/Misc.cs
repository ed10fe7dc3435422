// Stand-in for Microsoft.Reporting.WinForms' small types: DisplayMode, Warning, the subreport event.
using System;

namespace Microsoft.Reporting.WinForms
{
    public enum DisplayMode
    {
        Normal,
        PrintLayout
    }

    // A message about a report that rendered anyway.
    public sealed class Warning
    {
        internal Warning(string code, string message) { Code = code; Message = message; }

        public string Code { get; private set; }

        public string Message { get; private set; }
    }

    public delegate void SubreportProcessingEventHandler(object sender, SubreportProcessingEventArgs e);

    // Raised for each subreport the report definition names; the handler adds the subreport's data sources.
    public class SubreportProcessingEventArgs : EventArgs
    {
        internal SubreportProcessingEventArgs(string reportPath, ReportParameterCollection parameters)
        {
            ReportPath = reportPath;
            Parameters = parameters;
            DataSources = new ReportDataSourceCollection();
        }

        public string ReportPath { get; private set; }

        public ReportParameterCollection Parameters { get; private set; }

        public ReportDataSourceCollection DataSources { get; private set; }
    }
}
