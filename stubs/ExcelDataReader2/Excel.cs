// Stand-in for ExcelDataReader 2.x's Excel namespace (only 3.6.0 is served): the members web app D calls, reading through ExcelDataReader 3.6.0.
using System.Data;
using System.IO;

namespace Excel
{
    public interface IExcelDataReader
    {
        bool IsFirstRowAsColumnNames { get; set; }
        DataSet AsDataSet();
    }

    public static class ExcelReaderFactory
    {
        public static IExcelDataReader CreateBinaryReader(Stream fileStream)
        {
            return new Reader(ExcelDataReader.ExcelReaderFactory.CreateBinaryReader(fileStream));
        }

        public static IExcelDataReader CreateOpenXmlReader(Stream fileStream)
        {
            return new Reader(ExcelDataReader.ExcelReaderFactory.CreateOpenXmlReader(fileStream));
        }

        // One table per sheet, named as the sheet; the first row gives the column names when asked.
        private class Reader : IExcelDataReader
        {
            private readonly ExcelDataReader.IExcelDataReader reader;

            public Reader(ExcelDataReader.IExcelDataReader reader)
            {
                this.reader = reader;
            }

            public bool IsFirstRowAsColumnNames { get; set; }

            public DataSet AsDataSet()
            {
                var set = new DataSet();
                reader.Reset();
                do
                {
                    var table = new DataTable(reader.Name);
                    bool first = true;
                    while (reader.Read())
                    {
                        while (table.Columns.Count < reader.FieldCount)
                            table.Columns.Add(first && IsFirstRowAsColumnNames ? NameOf(reader.GetValue(table.Columns.Count), table.Columns.Count) : "Column" + table.Columns.Count, typeof(object));
                        if (first && IsFirstRowAsColumnNames)
                        {
                            first = false;
                            continue;
                        }
                        first = false;
                        var row = table.NewRow();
                        for (int i = 0; i < reader.FieldCount; i++) row[i] = reader.GetValue(i) ?? System.DBNull.Value;
                        table.Rows.Add(row);
                    }
                    set.Tables.Add(table);
                }
                while (reader.NextResult());
                // Unlike ExcelDataReader 2.x, whose reader stays open after AsDataSet, this stub
                // disposes the wrapped 3.6.0 reader here, so the reader is finished once the set
                // is built.
                reader.Dispose();
                return set;
            }

            private static string NameOf(object value, int index)
            {
                return value == null || value.ToString() == "" ? "Column" + index : value.ToString();
            }
        }
    }
}
