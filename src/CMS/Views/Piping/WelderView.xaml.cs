/*
 * Manages welder qualification data. It adds WQT reports, stores and deletes each welder's photo
 * as a .jpg named by WelderCode in an Image folder under the local document path, opens a report
 * for a welder, and numbers new WQT rows. The report combo is shared state: the add-report button
 * sets it, and new WQT rows take it as their report.
 */
using CMS.Core;
using CMS.Properties;
using System;
using System.Data;
using System.IO;
using System.Linq;
using System.Windows;
using System.Windows.Controls;
using Telerik.ReportViewer.Wpf;
using Telerik.Windows.Controls;
using Telerik.Windows.Controls.GridView;
using Telerik.Windows.Controls.Navigation;
using Telerik.Windows.Data;
using ViewModel = CMS.Core.Piping.WelderViewModel;

namespace CMS.Views.Piping
{
    public partial class WelderView : System.Windows.Controls.UserControl
    {
        public WelderView()
        {
            InitializeComponent();
        }

        private void AddReportBtn_Click(object sender, RoutedEventArgs e)
        {
            // First throws if no report type named "WQT" is loaded in the context yet, and nothing
            // here catches it.
            ReportType wqt = (this.DataContext as ViewModel).CMSDB.ReportTypes.Local.Where(m => m.Name == "WQT").First();
            Report newReport = ((this.DataContext as ViewModel)).AddNewReportDialog(wqt, null);
            if (newReport != null)
                this.ReportCombo.SelectedItem = newReport;
        }

        private void DeleteImageButton_Click(object sender, RoutedEventArgs e)
        {
            // Both image handlers do nothing when the Image folder is missing. The file name comes
            // from WelderCode, so code 12 gives "12.jpg".
            DirectoryInfo imageDirectory = new DirectoryInfo(Settings.Default.LocaDocPath + "\\Image");
            if (imageDirectory.Exists)
            {
                Welder welder = (sender as RadButton).DataContext as Welder;
                string imageName = welder.WelderCode.ToString() + ".jpg";

                if (imageDirectory.GetFiles(imageName).Count() != 0)
                {
                    // Confirm returns at once, and the delete runs in the callback only when the
                    // user answers yes. The file is looked up again at that point.
                    RadWindow.Confirm("Are you sure?", (object s, WindowClosedEventArgs args) =>
                    {
                        if (args.DialogResult == true)
                            File.Delete(imageDirectory.GetFiles(imageName).First().FullName);
                    });
                }
            }
        }

        private void InsertImageButton_Click(object sender, RoutedEventArgs e)
        {
            DirectoryInfo imageDirectory = new DirectoryInfo(Settings.Default.LocaDocPath + "\\Image");
            if (imageDirectory.Exists)
            {
                Welder welder = (sender as RadButton).DataContext as Welder;
                RadOpenFileDialog openFileDialog = new RadOpenFileDialog() { Header = welder.Name, FilterIndex = 1, Multiselect = false };

                if (openFileDialog.ShowDialog() == true)
                {
                    // The check is case-sensitive, so a file ending in ".JPG" is rejected.
                    if (!openFileDialog.FileName.EndsWith(".jpg"))
                    {
                        RadWindow.Alert("select .jpg format");
                        return;
                    }

                    string imageName = welder.WelderCode.ToString() + ".jpg";
                    string targetPath = imageDirectory.FullName + "\\" + imageName;

                    // An existing photo is replaced only after confirmation, and a missing one is
                    // copied directly. Both copies pass overwrite true.
                    if (imageDirectory.GetFiles(imageName).Count() != 0)
                    {
                        RadWindow.Confirm("This File Excist Do you Replace it", (object s, WindowClosedEventArgs args) =>
                        {
                            if (args.DialogResult == true)
                                File.Copy(openFileDialog.FileName, targetPath, true);
                        });
                    }
                    else
                        File.Copy(openFileDialog.FileName, targetPath, true);
                }
            }
        }

        private void OpenCertificateButton_Click(object sender, RoutedEventArgs e)
        {
            ReportViewer reportViewer = null;
            Welder welder = (sender as RadButton).DataContext as Welder;

            // The type name includes the project abbreviation. For example, "AB" gives
            // "CMS.Reports.ABFitupReport, CMS", which names a type in the CMS assembly.
            string reportAddress = "CMS.Reports." + (this.DataContext as ViewModel).ProjectField.Abbreviation + "FitupReport, CMS";

            reportViewer = ViewModel.OpenReport(reportAddress);

            // A null viewer means no window is shown.
            if (reportViewer != null)
            {
                // The welder's ID is passed to the report as "ReportParameter".
                reportViewer.ReportSource.Parameters.Add(new Telerik.Reporting.Parameter("ReportParameter", welder.WelderID));
                RadWindow radWindow = new RadWindow() { Content = reportViewer, Height = 1000 };
                radWindow.BringToFront();
                RadWindowInteropHelper.SetShowInTaskbar(radWindow, true);
                radWindow.ShowDialog();
            }
        }

        /// <summary>
        /// Only an edit on the new row sets Number to one above the highest loaded WQT
        /// number, e.g. 3 and 7 give 8. With none loaded it starts at 1.
        /// </summary>
        private void WQTGrid_BeginningEdit(object sender, GridViewBeginningEditRoutedEventArgs e)
        {
            // The exact type comparison limits this to the insertion row, so edits to existing
            // rows change nothing.
            if (e.Row.GetType() == typeof(GridViewNewRow))
            {
                // With no report selected, the new row's Report stays as the grid created it.
                if (this.ReportCombo.SelectedItem != null)
                    (e.Row.DataContext as WQT).Report = this.ReportCombo.SelectedItem as Report;

                (e.Row.DataContext as WQT).Number = (this.DataContext as ViewModel).CMSDB.WQTs.Local.Select(m => m.Number).DefaultIfEmpty(0).Max() + 1;
            }
        }
    }
}
