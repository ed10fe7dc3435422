using System.Windows.Forms;
using Microsoft.Reporting.WinForms;

namespace CMS
{
    /// <summary>
    /// Report preview window: the callers set the report, its data sources and parameters on
    /// rdlcReportViewer, refresh it and show the form.
    /// </summary>
    public class ViewerForm : Form
    {
        public ReportViewer rdlcReportViewer;

        public ViewerForm()
        {
            InitializeComponent();
        }

        private void InitializeComponent()
        {
            this.rdlcReportViewer = new ReportViewer();
            this.SuspendLayout();
            // 
            // rdlcReportViewer
            // 
            this.rdlcReportViewer.Dock = DockStyle.Fill;
            this.rdlcReportViewer.Name = "rdlcReportViewer";
            // 
            // ViewerForm
            // 
            this.ClientSize = new System.Drawing.Size(900, 600);
            this.Controls.Add(this.rdlcReportViewer);
            this.Name = "ViewerForm";
            this.StartPosition = FormStartPosition.CenterParent;
            this.WindowState = FormWindowState.Maximized;
            this.ResumeLayout(false);
        }
    }
}
