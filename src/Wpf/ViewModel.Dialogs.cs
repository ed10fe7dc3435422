using CMS.Core;
using System;
using System.Collections.Generic;
using System.Linq;
using System.Windows.Controls;
using Telerik.ReportViewer.Wpf;
using Telerik.Windows.Controls;

namespace CMS
{
    /// <summary>
    /// The ViewModel's dialogs and report viewers (kept apart from its data, which runs without WPF).
    /// </summary>
    public partial class ViewModel
    {
        /// <summary>
        /// A viewer for the report class named by its assembly-qualified name (e.g.
        /// "CMS.Reports.ABFitupReport, CMS"); null when no such class exists.
        /// </summary>
        public static ReportViewer OpenReport(string typeName)
        {
            if (Type.GetType(typeName) == null)
                return null;
            return new ReportViewer() { ReportSource = new Telerik.Reporting.TypeReportSource() { TypeName = typeName } };
        }

        /// <summary>
        /// Asks for a new report of one of the user's group's report types (preset by reportType)
        /// and a contractor (preset by contractor, else the user's), numbers it after the last of
        /// its kind and saves it. Null when cancelled.
        /// </summary>
        public Report AddNewReportDialog(ReportType reportType = null, Contractor contractor = null)
        {
            var typeCombo = new ComboBox
            {
                ItemsSource = Access == null ? new List<ReportType>() : Access.Group.GroupRpTypes.Select(g => g.ReportType).ToList(),
                SelectedItem = reportType
            };
            var contractorCombo = new ComboBox
            {
                ItemsSource = CMSDB.Contractors.ToList(),
                SelectedItem = contractor ?? Access?.Contractor
            };
            var datePicker = new DatePicker { SelectedDate = DateTime.Today };
            var panel = new StackPanel { MinWidth = 250 };
            panel.Children.Add(new TextBlock { Text = "Report Type" });
            panel.Children.Add(typeCombo);
            panel.Children.Add(new TextBlock { Text = "Contractor" });
            panel.Children.Add(contractorCombo);
            panel.Children.Add(new TextBlock { Text = "Date" });
            panel.Children.Add(datePicker);

            Report report = null;
            RadWindow.Confirm(new DialogParameters
            {
                Header = "New Report",
                Content = panel,
                Closed = (s, e) =>
                {
                    if (e.DialogResult != true) return;
                    var type = typeCombo.SelectedItem as ReportType;
                    var con = contractorCombo.SelectedItem as Contractor;
                    if (type == null || con == null || datePicker.SelectedDate == null)
                    {
                        RadWindow.Alert("Select report type, contractor and date");
                        return;
                    }
                    var newReport = new Report
                    {
                        ReportType = type,
                        ReportTypeID = type.ReportTypeID,
                        Contractor = con,
                        ContractorID = con.ContractorID,
                        Number = CMSDB.GetLastReportNumber(con, type) + 1,
                        ReportDate = datePicker.SelectedDate.Value
                    };
                    CMSDB.Reports.Add(newReport);
                    CMSDB.SaveChanges();
                    report = newReport;
                }
            });
            if (report != null)
                ReportAdded?.Invoke(report);
            return report;
        }
    }
}
