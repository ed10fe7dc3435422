// Stand-in for Microsoft.Reporting.WinForms.ReportDataSource: a named data source (list, BindingSource, DataTable) for a report.
using System.Collections;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Windows.Forms;

namespace Microsoft.Reporting.WinForms
{
    public class ReportDataSource
    {
        public ReportDataSource() { }

        public ReportDataSource(string name, object value)
        {
            Name = name;
            Value = value;
        }

        public string Name { get; set; }

        public object Value { get; set; }

        // The rows of Value (lists, BindingSources, DataTables, IListSource), each as an object.
        internal IList Rows()
        {
            if (Value == null) return new object[0];
            var list = ListBindingHelper.GetList(Value) as IEnumerable;
            var rows = new List<object>();
            if (list == null) { rows.Add(Value); return rows; }
            foreach (var row in list) rows.Add(row);
            return rows;
        }

        // The columns of Value's rows.
        internal PropertyDescriptorCollection Columns()
        {
            return Value == null ? PropertyDescriptorCollection.Empty : ListBindingHelper.GetListItemProperties(Value);
        }
    }

    public sealed class ReportDataSourceCollection : Collection<ReportDataSource>
    {
        public ReportDataSource this[string name]
        {
            get
            {
                foreach (var ds in this)
                    if (string.Equals(ds.Name, name, System.StringComparison.OrdinalIgnoreCase)) return ds;
                return null;
            }
        }
    }
}
