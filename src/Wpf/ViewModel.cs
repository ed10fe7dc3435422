using CMS.Core;
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data.Entity;
using System.Linq;
using System.Runtime.CompilerServices;
using System.Threading;
using System.Windows;
using System.Windows.Controls;
using Telerik.ReportViewer.Wpf;
using Telerik.Windows.Controls;

namespace CMS
{
    /// <summary>
    /// DataContext of the main window: the database context, the user's access and tools, and the
    /// view open now. Every view reaches it through Application.Current.MainWindow.DataContext.
    /// </summary>
    public class ViewModel : INotifyPropertyChanged
    {
        public ViewModel(string userName)
        {
            CMSDB = new CMSDBEntities();
            // A user may stand in several groups; each row names one group.
            IList<UserAccess> accesses = CMSDB.UserAccesses.Where(m => m.UserName == userName).ToList();
            Access = accesses.FirstOrDefault();
            UserTools = accesses.SelectMany(a => a.Group.ToolsGroups)
                .Select(tg => tg.ClientTool)
                .Distinct()
                .OrderBy(t => t.ToolID)
                .Select(t => new GetUserTools_Result
                {
                    ToolName = t.ToolName,
                    CommandName = t.CommandName,
                    CommandParameter = t.CommandParameter,
                    Icon = t.Icon,
                    Shortcut = t.Shortcut
                })
                .ToList();
            // The views bind to the sets' Local collections.
            CMSDB.BaseDocuments.Load();
            CMSDB.Documents.Load();
            CMSDB.Reports.Load();
            CMSDB.ReportTypes.Load();
            CMSDB.Contractors.Load();
            CMSDB.Results.Load();
            CMSDB.IsoMetrics.Load();
            CMSDB.MTOes.Load();
            CMSDB.Supports.Load();
            CMSDB.JointHistories.Load();
            CMSDB.Welders.Load();
            CMSDB.TestPackages.Load();
        }

        public CMSDBEntities CMSDB { get; private set; }

        /// <summary>
        /// The user's access row (first group); null when the user has none.
        /// </summary>
        public UserAccess Access { get; private set; }

        public IList<GetUserTools_Result> UserTools { get; private set; }

        public CancellationTokenSource CancelationTSource { get; set; } = new CancellationTokenSource();

        /// <summary>
        /// Joints take their item codes from the isometric's BOM.
        /// </summary>
        public bool AutoFitting { get; set; }

        public event Action<Report> ReportAdded;

        private object currentView;
        public object CurrentView
        {
            get { return currentView; }
            set { currentView = value; OnPropertyChanged(); }
        }

        /// <summary>
        /// Runs a tool: its CommandName names a command of this class, given its CommandParameter.
        /// </summary>
        public void RunTool(GetUserTools_Result tool)
        {
            var command = GetType().GetProperty(tool.CommandName)?.GetValue(this) as System.Windows.Input.ICommand;
            if (command == null)
                throw new InvalidOperationException("No command " + tool.CommandName);
            command.Execute(tool.CommandParameter);
        }

        /// <summary>
        /// Opens a view by its class name (e.g. "CMS.Views.Piping.JointHistoryView"); the view
        /// shares this DataContext.
        /// </summary>
        public DelegateCommand OpenViewCommand => new DelegateCommand(view =>
        {
            CurrentView = Activator.CreateInstance(Type.GetType((string)view, true));
        });

        /// <summary>
        /// The project of the user's group.
        /// </summary>
        public Project ProjectField => Access?.Group.Project;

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

        public event PropertyChangedEventHandler PropertyChanged;
        private void OnPropertyChanged([CallerMemberName] string name = "")
        {
            PropertyChanged?.Invoke(this, new PropertyChangedEventArgs(name));
        }
    }
}
