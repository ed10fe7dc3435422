using CMS.Core;
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data.Entity;
using System.Linq;
using System.Runtime.CompilerServices;
using System.Threading;
using Telerik.Windows.Controls;

namespace CMS
{
    /// <summary>
    /// DataContext of the main window: the database context, the user's access and tools, and the
    /// view open now. Every view reaches it through Application.Current.MainWindow.DataContext.
    /// </summary>
    public partial class ViewModel : INotifyPropertyChanged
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

        public event PropertyChangedEventHandler PropertyChanged;
        private void OnPropertyChanged([CallerMemberName] string name = "")
        {
            PropertyChanged?.Invoke(this, new PropertyChangedEventArgs(name));
        }
    }
}
