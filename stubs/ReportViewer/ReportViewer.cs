// Stand-in for Microsoft.Reporting.WinForms.ReportViewer: a control listing the report's parameters and the rows of
// each data source in a grid (no report renderer, no print/export toolbar).
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Windows.Forms;

namespace Microsoft.Reporting.WinForms
{
    public class ReportViewer : UserControl
    {
        private readonly FlowLayoutPanel _body;
        private bool _shown;

        public ReportViewer()
        {
            _body = new FlowLayoutPanel
            {
                Dock = DockStyle.Fill,
                AutoScroll = true,
                FlowDirection = FlowDirection.TopDown,
                WrapContents = false
            };
            Controls.Add(_body);
            LocalReport = new LocalReport();
            LocalReport.Refreshed += (s, e) => { if (_shown) RefreshReport(); };
        }

        public LocalReport LocalReport { get; private set; }

        public DisplayMode DisplayMode { get; private set; }

        public void SetDisplayMode(DisplayMode mode)
        {
            DisplayMode = mode;
            _body.BackColor = mode == DisplayMode.PrintLayout ? Color.White : SystemColors.Control;
        }

        // Lays the report out again from the current data sources.
        public void RefreshReport()
        {
            _shown = true;
            _body.SuspendLayout();
            _body.Controls.Clear();
            try
            {
                var layout = LocalReport.Process(new List<Warning>());
                foreach (var line in layout.Header) _body.Controls.Add(new Label { Text = line, AutoSize = true });
                foreach (var section in layout.Sections)
                {
                    _body.Controls.Add(new Label { Text = section.Title, AutoSize = true, Font = new Font(Font, FontStyle.Bold) });
                    var grid = new DataGridView
                    {
                        Name = section.Title,
                        ReadOnly = true,
                        AllowUserToAddRows = false,
                        AllowUserToDeleteRows = false,
                        RowHeadersVisible = false,
                        AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells,
                        Width = Math.Max(200, ClientSize.Width - 30),
                        Height = 60 + 22 * section.Rows.Count
                    };
                    foreach (var column in section.Columns) grid.Columns.Add(column, column);
                    foreach (var row in section.Rows) grid.Rows.Add(row);
                    _body.Controls.Add(grid);
                }
            }
            catch (Exception ex)
            {
                _body.Controls.Add(new Label { Text = ex.Message, AutoSize = true, ForeColor = Color.DarkRed });
            }
            _body.ResumeLayout();
        }
    }
}
