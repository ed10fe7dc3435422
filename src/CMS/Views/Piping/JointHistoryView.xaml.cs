/*
 * Drives a WPF view for browsing and editing piping joint history records, together with their
 * NDT/PWHT rows and welding repairs, on top of an Entity Framework context reached through the
 * ViewModel in DataContext. When DataContext changes, the view fills two shared panels (joint
 * detail and repair detail) with templates from application resources. Later dialogs reuse these
 * panels, so that change must happen before any detail window opens. Detail dialogs reload the
 * entity first, then save on confirm or reload again on cancel. Joints can be added through the
 * grid, which prefills the next number and item code, or through a raw parameterized SQL insert.
 * Combo handlers keep the grid filters and report list in step with the user's choices.
 */
#pragma warning disable 1591

namespace CMS.Views.Piping {
    using System;
    using System.Collections;
    using System.Collections.Generic;
    using System.ComponentModel;
    using System.Data;
    using System.Data.Entity;
    using System.Data.Entity.Core.Metadata.Edm;
    using System.Data.Entity.Core.Objects;
    using System.Data.Entity.Infrastructure;
    using System.Data.SqlClient;
    using SqlParameter = System.Data.SQLite.SQLiteParameter;
    using System.IO;
    using System.Linq;
    using System.Reflection;
    using System.Windows;
    using System.Windows.Controls;
    using System.Windows.Controls.Primitives;
    using System.Windows.Documents;
    using System.Windows.Interop;
    using System.Windows.Markup;
    using System.Windows.Media.Effects;
    using Telerik.Windows.Controls;
    using Telerik.Windows.Controls.Data;
    using Telerik.Windows.Controls.GridView;
    using Telerik.Windows.Controls.Navigation;
    using Telerik.Windows.Data;
    using System.ComponentModel.DataAnnotations;
    using CMS.Core;
    using CMS.Core.Extensions;
    using CMS.Core.Control;
    using DataForm = Telerik.Windows.Controls.Data.DataForm;

    
    /// <summary>
    /// JointHistoryView
    /// </summary>
    public partial class JointHistoryView : System.Windows.Controls.UserControl {
        
        #region Constructors
        
        /// <summary>
        /// Default constructor.
        /// </summary>
        public JointHistoryView() {
            // Wires the grid's reload and clear-filter buttons in code because they are parts of
            // the JointGrid control and are not set in markup.
            this.InitializeComponent();
            JointGrid.ReloadDataButton.Click += ReloadDataButton_Click;
            JointGrid.Loaded += JointGrid_Loaded;
            // Removing the command makes the clear-filter button do nothing when clicked.
            JointGrid.ClearFilterButton.Command = null;
            this.DataContextChanged += JointHistoryView_DataContextChanged;
        }

        #endregion

        /// <summary>
        /// Re-reads joint histories, NDT/PWHT rows and welding repairs from the database, so the
        /// grid and its nested detail grids show current data.
        /// </summary>
        private void ReloadDataButton_Click(object sender, RoutedEventArgs e) {
            (DataContext as ViewModel).CMSDB.FastRefresh((DataContext as ViewModel).CMSDB.JointHistories);
            (DataContext as ViewModel).CMSDB.FastRefresh((DataContext as ViewModel).CMSDB.NDTPWHTs);
            (DataContext as ViewModel).CMSDB.FastRefresh((DataContext as ViewModel).CMSDB.WeldingRepairs);
        }

        /// <summary>
        /// Reused as the content of every joint detail dialog; its single WrapPanel child is put in
        /// place by JointHistoryView_DataContextChanged.
        /// </summary>
        StackPanel JointDetailPanel = new StackPanel();

        /// <summary>
        /// Expression-bodied, so each read of the property builds a new command. The command
        /// parameter is the joint to report on.
        /// </summary>
        public DelegateCommand JointReportCommand => new DelegateCommand((joint) => 
        {
            try
            {
                // The report call runs only when a report is selected; the nested grids are
                // rebound either way, so they show what the report call changed.
                if (ReportCombo.SelectedItem != null)
                    (DataContext as ViewModel).CMSDB.ReportJointHistory(joint as JointHistory, ReportCombo.SelectedItem as Report);
                IList<DataGridView> gridviewlist = JointDetailPresenter.ChildrenOfType<DataGridView>().ToList();
                foreach (var grid in gridviewlist)
                {
                    grid.Rebind();
                }
            }
            catch (Exception e)
            {
                // Any failure, from the report call or the rebind, is shown to the user instead of
                // propagating.
                RadWindow.Alert(e.Message);
            }
            
        });

        /// <summary>
        /// Shows the joint in a confirm dialog built on the shared JointDetailPanel. The joint is
        /// reloaded from the database first, so any unsaved edits on it are dropped before the user
        /// sees it.
        /// </summary>
        public void CreateJointDetailWindow(JointHistory joint)
        {
            // گرفتن دیتابیس
            ObjectContext ocontext = ((IObjectContextAdapter)(DataContext as ViewModel).CMSDB).ObjectContext;
            // The conceptual (CSpace) model is queried so the loop below can list every mapped
            // member of the JointHistory entity by name.
            var container = ocontext.MetadataWorkspace.GetEntityContainer(ocontext.DefaultContainerName, DataSpace.CSpace);

            // The entity set is matched on the CLR type name, so the entity in the model must
            // carry the same name as the JointHistory class.
            EntitySetBase entitySet = container.BaseEntitySets.FirstOrDefault(es => es.ElementType.Name == typeof(JointHistory).Name);

            // دریافت نال یا دیتابیس

            (DataContext as ViewModel).CMSDB.Entry(joint).Reload();
            (JointDetailPanel.Children[0] as WrapPanel).DataContext = joint;

            // گرفتن تمام پروپرتی
            foreach (EdmMember member in entitySet.ElementType.Members)
            {
                // Raising change notification for each mapped member makes every binding in the
                // reused panel re-read the reloaded values.
                joint.OnPropertyChanged(member.Name);
            }

            // هندلینگ بستن فرم
            EventHandler<WindowClosedEventArgs> closedhandler = (s, e) =>
            {
                // DialogResult true means the user confirmed. DetectChanges runs before Update so
                // that edits made through bindings are picked up by the change tracker. Any other
                // result reloads the joint, which throws away the edits.
                if (e.DialogResult == true)
                {
                    try
                    {
                      
                        (DataContext as ViewModel).CMSDB.ChangeTracker.DetectChanges();
                        (DataContext as ViewModel).CMSDB.Update(joint);
                    }
                    catch (Exception ex)
                    {
                        // A failed save is reported, and the joint keeps its edited values in
                        // memory.
                        ProviderDialog.NotAllowAlert("Update",ex.Message);
                    }
                    
                }
                else
                {
                    (DataContext as ViewModel).CMSDB.Entry(joint).Reload();
                }

            };

            // Lifts the confirm dialog's maximum width to infinity, so the wide detail panel is
            // not clipped.
            Style windowstyle = new Style(typeof(RadConfirm));
            windowstyle.Setters.Add(new Setter(MaxWidthProperty, Double.PositiveInfinity));

            DialogParameters prameter = new DialogParameters()
            {
                Content = JointDetailPanel,
                Closed = closedhandler, 
                ContentStyle = windowstyle
            };


            RadWindow.Confirm(prameter);
        }

        /// <summary>
        /// Opens a modal RadDataForm window for the joint and returns how editing ended. The result
        /// stays None if the window closes before an edit ends.
        /// </summary>
        public DataForm.EditAction CreateFormJoint(JointHistory joint, DataForm.RadDataFormMode mode)
        {
            //ایجاد فرم
            RadDataForm jointDetailForm = new RadDataForm();
            jointDetailForm.CurrentItem = joint;
            jointDetailForm.DataContext = DataContext;
            // The same resource template is used for read-only display and, below, for editing.
            jointDetailForm.ReadOnlyTemplate = Application.Current.Resources["JointDetailDTKey"] as DataTemplate;
            jointDetailForm.AutoGenerateFields = false;
            // When the grid is editable, the form enters edit mode at once. When the grid is
            // read-only, every attempt to begin editing is cancelled, so the form stays view-only.
            if (JointGrid.IsReadOnly == false)
            {
                jointDetailForm.EditTemplate = Application.Current.Resources["JointDetailDTKey"] as DataTemplate;

                jointDetailForm.BeginEdit();
            }
            else
            {
                jointDetailForm.BeginningEdit += (s, e) => e.Cancel = true;
            }

            DataForm.EditAction editaction = DataForm.EditAction.None;
            // The window title shows the joint number.
            RadWindow window = new RadWindow() { Header = joint.JointNo.ToString() ?? "New Joint", MinHeight = 800, MinWidth = 500 };

            jointDetailForm.EditEnding += (s, e) =>
            {
                // The action is captured in a local so that the Closed handler and the return
                // value can see it after ShowDialog returns.
                editaction = e.EditAction;

                // Saving happens only in Edit mode on Commit. In other modes the form's result is
                // handed back to the caller through the return value.
                if (mode == DataForm.RadDataFormMode.Edit)
                {
                    if (editaction == DataForm.EditAction.Commit)
                    {
                        try
                        {                            
                            // Commit saves through the grid; a failure is shown as an alert and
                            // the window still closes.
                            JointGrid.Update(joint);
                        }
                        catch(Exception ex)
                        {
                            ProviderDialog.NotAllowAlert("Insert", ex.Message);
                        }
                    }
                }
            };

            jointDetailForm.EditEnded += (s, e) =>
            {
                // Ending the edit, whether committed or cancelled, closes the window, which ends
                // ShowDialog.
                window.Close();
            };

            window.Closed += (s, e) =>
            {
                // In Edit mode, anything but a commit reloads the data and rebinds the grid, so
                // edits left in the tracked entity are discarded from the view.
                if (mode == DataForm.RadDataFormMode.Edit)
                {
                    if (editaction != DataForm.EditAction.Commit)
                    {
                        (DataContext as ViewModel).CMSDB.RefreshData();
                        JointGrid.Rebind();
                    }
                }
            };
            window.Content = jointDetailForm;
            RadWindowInteropHelper.SetShowInTaskbar(window, true);
            // ShowDialog blocks until the window closes, so editaction has its final value by the
            // time it is returned.
            window.ShowDialog();
            return editaction;
        }

        /// <summary>
        /// Puts a resource WrapPanel into each shared panel and gives both panels the new
        /// ViewModel. CreateJointDetailWindow, CreateRepairWindow and CreateFormRepair all read
        /// Children[0] from these panels.
        /// </summary>
        private void JointHistoryView_DataContextChanged(object sender, DependencyPropertyChangedEventArgs e)
        {
          
            // The same resource instance is placed in the panel each time DataContext changes, and
            // the panel is cleared first.
            WrapPanel repairpanel = Application.Current.Resources["RepairDetailPanKey"] as WrapPanel;
            RepairPanel.Children.Clear();
            RepairPanel.Children.Add(repairpanel);
            RepairPanel.DataContext = e.NewValue;

            WrapPanel jointpanel = Application.Current.Resources["JointDetailPanKey"] as WrapPanel;
            JointDetailPanel.Children.Clear();
            JointDetailPanel.Children.Add(jointpanel);
            JointDetailPanel.DataContext = e.NewValue;

            // Only when the ViewModel has AutoFitting on does this branch run: it filters item
            // codes and redirects sorting and filtering on the custom columns.
            if(e.NewValue != null && (e.NewValue as ViewModel).AutoFitting)
            {
                // Keeps only BOM items on the selected isometric and sheet. For example, with line
                // X and sheet 2 chosen, items of line X on sheet 1 are hidden.
                Predicate<object> Itemcodepred = (m) =>
                {
                    return (m as BOM).IsoMetric == LineCombo.SelectedItem as IsoMetric && (m as BOM).Sheet == SheetBox.Value;
                };
                // The filter is reassigned on every line or sheet change, which makes the combo
                // re-run the predicate against the new selection.
                LineCombo.SelectionChanged += (s, args) =>
                {
                    ItemCode1Combo.Items.Filter = Itemcodepred;
                };
                SheetBox.ValueChanged += (s, args) =>
                {
                    ItemCode1Combo.Items.Filter = Itemcodepred;
                };

                // The custom columns show ItemCode2 values, so sort and filter are pointed at the
                // matching ItemCode2 properties to make the headers work.
                JointGrid.Columns["CustomThk"].FilterMemberPath = "ItemCode2.Thk1";
                JointGrid.Columns["CustomThk"].SortMemberPath = "ItemCode2.Thk1";
                JointGrid.Columns["CustomSch"].FilterMemberPath = "ItemCode2.Sch1";
                JointGrid.Columns["CustomSch"].SortMemberPath = "ItemCode2.Sch1";

                JointGrid.Columns["CustomSize"].FilterMemberPath = "ItemCode2.Size1";
                JointGrid.Columns["CustomSize"].SortMemberPath = "ItemCode2.Size1";

                JointGrid.Columns["CustomJointType"].FilterMemberPath = "ItemCode2.JointType1.Name";
                JointGrid.Columns["CustomJointType"].SortMemberPath = "ItemCode2.JointType1.Name";
            }
        }

        /// <summary>
        /// Shared content container for repair dialogs; its WrapPanel child is placed by
        /// JointHistoryView_DataContextChanged.
        /// </summary>
        StackPanel RepairPanel = new StackPanel();
        /// <summary>
        /// Same reload, notify, confirm and save-or-reload sequence as CreateJointDetailWindow,
        /// applied to a welding repair on the RepairPanel.
        /// </summary>
        public void CreateRepairWindow(WeldingRepair rep)
        {
            // گرفتن دیتابیس
            System.Data.Entity.Core.Objects.ObjectContext ocontext = ((IObjectContextAdapter)(DataContext as ViewModel).CMSDB).ObjectContext;
            var container = ocontext.MetadataWorkspace.GetEntityContainer(ocontext.DefaultContainerName, DataSpace.CSpace);

            EntitySetBase entitySet = container.BaseEntitySets.FirstOrDefault(es => es.ElementType.Name == typeof(WeldingRepair).Name);
            
            // دریافت نال یا دیتابیس

            (DataContext as ViewModel).CMSDB.Entry(rep).Reload();
            (RepairPanel.Children[0] as WrapPanel).DataContext = rep;

            // گرفتن تمام پروپرتی
            foreach (EdmMember member in entitySet.ElementType.Members)
            {
                // Raising change notification for every mapped member refreshes each binding after
                // the reload.
                rep.OnPropertyChanged(member.Name);
            }

            // هندلینگ بستن فرم
            EventHandler<WindowClosedEventArgs> closedhandler = (s, e) =>
            {
                // Confirm saves after DetectChanges. Cancel reloads the repair from the database
                // to undo edits made in the panel.
                if (e.DialogResult == true)
                {
                    try
                    {
                      
                        (DataContext as ViewModel).CMSDB.ChangeTracker.DetectChanges();
                        (DataContext as ViewModel).CMSDB.Update(rep);
                    }
                    catch (Exception ex)
                    {
                        ProviderDialog.NotAllowAlert("Update",ex.Message);
                    }
                    
                }
                else
                {
                    (DataContext as ViewModel).CMSDB.Entry(rep).Reload();
                }

            };

            Style windowstyle = new Style(typeof(RadConfirm));
            // Infinite maximum width keeps the repair panel from being clipped.
            windowstyle.Setters.Add(new Setter(MaxWidthProperty, Double.PositiveInfinity));

            DialogParameters prameter = new DialogParameters()
            {
                Content = RepairPanel,
                Closed = closedhandler,
                ContentStyle = windowstyle
            };

            // نشان دادن وجار فرم
            RadWindow.Confirm(prameter);
        }

        /// <summary>
        /// Built once per view from application resources when the view is created, and reused by
        /// every CreateFormRepair call.
        /// </summary>
        RadDataForm Repairform = new RadDataForm() { ReadOnlyTemplate = Application.Current.Resources["RepairDetailReadDTkey"] as DataTemplate, AutoGenerateFields = false, EditTemplate = Application.Current.Resources["RepairDetailRadWindowDTkey"] as DataTemplate};
        /// <summary>
        /// The window is also a field, so every repair edit shows the same window instance.
        /// </summary>
        RadWindow RepairWindow = new RadWindow() { MinHeight = 800, MinWidth = 500, ContentTemplate = Application.Current.Resources["RepairDetailRadWindowDTkey"] as DataTemplate };
        /// <summary>
        /// Opens the shared repair form modally and returns how editing ended. On commit in Edit
        /// mode, changed navigation properties are copied into their foreign keys before saving.
        /// </summary>
        public DataForm.EditAction CreateFormRepair(WeldingRepair rep, DataForm.RadDataFormMode mode)
        {
            Repairform.CurrentItem = rep;
            // Snapshot taken before editing; the loop below compares it with the edited repair to
            // find navigation properties that changed.
            WeldingRepair firstrp = rep.Clone() as WeldingRepair;
            (RepairPanel.Children[0] as WrapPanel).DataContext = rep;

            DataForm.EditAction editaction = DataForm.EditAction.None;
            // The header is reached through the repair's NDT/PWHT row and its joint, so both must
            // be loaded.
            RepairWindow.Header = (rep.NDTPWHT.JointHistory.JointNo.ToString() ?? "Repair");
            Repairform.EditEnding += (s, e) =>
            {
                editaction = e.EditAction;
                if (mode == DataForm.RadDataFormMode.Edit)
                {
                    if (editaction == DataForm.EditAction.Commit)
                    {
                        
                        foreach (var item in typeof(WeldingRepair).GetProperties())
                        {
                            // A property whose type is not in simpleTypes is treated as a
                            // navigation property.
                            var isNavigation = !CMSDBEntities.simpleTypes.Contains(item.PropertyType);
                            // Only navigation properties whose value differs from the snapshot get
                            // their foreign key rewritten.
                            if (isNavigation & item.GetValue(rep) != item.GetValue(firstrp))
                            {
                                string primKeyName = JointGrid.InstantRowSaver.GetPrimKeyForNavProp("WeldingRepair", item.Name);
                                string foreignKeyName = JointGrid.InstantRowSaver.GetforeignKeyForNavProp("WeldingRepair", item.Name);
                                if (item.GetValue(rep) != null)
                                {
                                    // Copies the primary key of the newly chosen related entity
                                    // into the repair's foreign key member. For example, if the
                                    // new target's key is 7, the foreign key becomes 7.
                                    JointGrid.InstantRowSaver.Entry(rep).Member(foreignKeyName).CurrentValue = item.GetValue(rep).GetType().GetProperty(primKeyName).GetValue(item.GetValue(rep));

                                }
                                else
                                {
                                    // Clearing the navigation clears the foreign key too.
                                    JointGrid.InstantRowSaver.Entry(rep).Member(foreignKeyName).CurrentValue = null;

                                }
                            }

                        }

                        
                        try
                        {
                           
                            // Marking the entry Modified makes the save write every column, not
                            // just the ones the tracker noticed.
                            JointGrid.InstantRowSaver.Entry(rep).State = EntityState.Modified;
                            (DataContext as ViewModel).CMSDB.Update(rep);
                        }
                        catch(Exception ex)
                        {
                            // Save failures are shown, and the repair keeps its edited values.
                            ProviderDialog.NotAllowAlert("Update", ex.Message);
                        }
                    }
                }

            };

            RepairWindow.Closed += (s, e) =>
            {
                // In Edit mode, anything short of a commit reloads the data, discarding edits
                // still held in memory.
                if (mode == DataForm.RadDataFormMode.Edit)
                {
                    if (editaction != DataForm.EditAction.Commit)
                    {
                        (DataContext as ViewModel).CMSDB.RefreshData();
                    }
                }
            };

            RepairWindow.Content = Repairform;
            RadWindowInteropHelper.SetShowInTaskbar(RepairWindow, true);
            RepairWindow.ShowDialog();
            return editaction;
        }

        /// <summary>
        /// The button sits in a grid row, so its DataContext is that row's joint.
        /// </summary>
        private void ShowJointDetailButton_Click(object sender, RoutedEventArgs e)
        {
            JointHistory joint = (sender as RadButton).DataContext as JointHistory;
            CreateJointDetailWindow(joint);
        }

        /// <summary>
        /// Builds the grid's new row. It takes the contractor from the user's access, the isometric
        /// of the last visible row, and a joint number one higher than the last row's. For example,
        /// if the last row is joint 12, the new row gets 13.
        /// </summary>
        private void JointGrid_AddingNewDataItem(object sender, GridViewAddingNewEventArgs e)
        {
            ViewModel ViewData = DataContext as ViewModel;
            // Create() gives an entity the context knows how to build, before it is added to the
            // grid.
            JointHistory newJoin = ViewData.CMSDB.JointHistories.Create();
            IList<JointHistory> jointlist = new List<JointHistory>();
            if (ViewData.Access != null)
            {
                newJoin.Contractor = ViewData.Access.Contractor;
            }

            // With an empty grid, the new joint gets no isometric, number or item code from a
            // previous row.
            if ((sender as RadGridView).Items.Count > 0)
            {
                newJoin.IsoMetric = ((sender as RadGridView).Items[(sender as RadGridView).Items.Count - 1] as JointHistory).IsoMetric;
                foreach (var item in JointGrid.Items)
                {
                    jointlist.Add(item as JointHistory);
                }
            }
            if (jointlist.Count > 0)
            {
                JointHistory lastjoin = jointlist.Last();
                newJoin.JointNo = lastjoin.JointNo + 1;

                // Continues the chain: the new joint starts from the last joint's second item
                // code, or from its first item code when that joint is flagged ReverseConnection.
                if (lastjoin.ReverseConnection == true)
                {
                    newJoin.ItemCode1 = lastjoin.ItemCode1;
                }
                else
                {
                    newJoin.ItemCode1 = lastjoin.ItemCode2;
                }


            }

            e.NewObject = newJoin;
        }

        /// <summary>
        /// Sorts reports by ReportDate, newest first, so the latest report is at the top of the
        /// combo.
        /// </summary>
        private void ReportCombo_Loaded(object sender, RoutedEventArgs e)
        {
            SortDescription sort = new SortDescription();
            sort.PropertyName = "ReportDate";
            sort.Direction = System.ComponentModel.ListSortDirection.Descending;
            var combo = sender as RadComboBox;
            combo.Items.SortDescriptions.Add(sort);
        }


        /// <summary>
        /// Sizes the grid to 63.5% of the splitter height minus the control strip. For example, 800
        /// × 0.635 = 508, minus a 40-pixel strip, gives 468. Below 300 pixels of splitter height,
        /// the grid gets a fixed height of 400.
        /// </summary>
        private void JointGrid_Loaded(object sender, RoutedEventArgs e)
        {
            if(this.split.ActualHeight > 300)
            {
                (sender as RadGridView).Height = (this.split.ActualHeight * 0.635) - ControlSp.ActualHeight;
            }
            else
            {
                (sender as RadGridView).Height = 400;
            }
            
        }

        /// <summary>
        /// Applies the same height rule each time the splitter is resized, so the grid follows the
        /// window.
        /// </summary>
        private void split_SizeChanged(object sender, SizeChangedEventArgs e)
        {
            if (this.split.ActualHeight > 300)
            {
                JointGrid.Height = (this.split.ActualHeight * 0.635) - ControlSp.ActualHeight;
            }
            else
            {
                JointGrid.Height = 400;
            }
        }


        /// <summary>
        /// Inserts a joint directly with parameterized SQL built from the form controls. It then
        /// reloads joint histories, selects the new row, and swaps the two item codes so the next
        /// joint starts from this joint's second item.
        /// </summary>
        private void AddJointBtn_Click(object sender, RoutedEventArgs e)
        {
            try
            {
                // Line, joint number, suffix text, both item codes and contractor are required;
                // sheet and support are not checked here.
                if (LineCombo.SelectedItem != null && JointBox.Value != null && JointSufixBox.Text != null && ItemCode1Combo.SelectedItem != null && ItemCode2Combo.SelectedItem != null && ConCombo.SelectedItem != null)
                {
                    // SqlParameter is aliased to SQLiteParameter in this file, so these are SQLite
                    // parameters.
                    IList<SqlParameter> list = new List<SqlParameter>();
                    list.Add(new SqlParameter("@IsoId", (LineCombo.SelectedItem as IsoMetric).IsoMetricID));
                    list.Add(new SqlParameter("@Joint", JointBox.Value));
                    // An empty suffix is stored as NULL; any other text is stored as entered.
                    list.Add(new SqlParameter("@JointSuffix", (JointSufixBox.Text != "" ? (object)JointSufixBox.Text : DBNull.Value)));
                    list.Add(new SqlParameter("@Sheet", SheetBox.Value));
                    list.Add(new SqlParameter("@ItemCode1Id", (ItemCode1Combo.SelectedItem as MTO).MTOID));
                    list.Add(new SqlParameter("@ItemCode2id", (ItemCode2Combo.SelectedItem as MTO).MTOID));
                    list.Add(new SqlParameter("@AutoFit", AutoFitCheck.IsChecked));
                    // When no Support is selected, the support column is set to NULL.
                    list.Add(new SqlParameter("@Supid", SupTypeCombo.SelectedItem is Support ? (object)(SupTypeCombo.SelectedItem as Support).SupportID : DBNull.Value));
                    list.Add(new SqlParameter("@ConID", (ConCombo.SelectedItem as Contractor).ContractorID));
                    (DataContext as ViewModel).CMSDB.Database.ExecuteSqlCommand("insert into JointHistory(IsoMetricID,JointNo,JointSuffix,Sheet,ItemCode1ID,ItemCode2ID,AutoFitMTO,SupportID,ContractorID) " +
                        "values(@IsoId,@Joint,@JointSuffix,@Sheet,@ItemCode1Id,@ItemCode2id,@AutoFit,@Supid,@ConID)", list.ToArray());
                    (DataContext as ViewModel).CMSDB.JointHistories.Load();
                    
                    // Finds the inserted row in the local cache by isometric, number, suffix and
                    // support, using the same empty-to-null suffix rule as the insert. First()
                    // throws if nothing matches, and the catch below shows that error.
                    JointHistory thisjoint = (DataContext as ViewModel).CMSDB.JointHistories.Local.Where((m) => {
                        return m.IsoMetric == LineCombo.SelectedItem as IsoMetric && m.JointNo == JointBox.Value && m.JointSuffix == (JointSufixBox.Text != "" ? JointSufixBox.Text : null) && m.Support == (SupTypeCombo.SelectedItem is Support ? SupTypeCombo.SelectedItem as Support : null);
                        }).First();
                    JointGrid.Rebind();

                    JointGrid.SelectedItem = thisjoint;

                    // Swapping the item codes prepares the next joint in the chain, whose first
                    // item is this joint's second.
                    var bf = ItemCode1Combo.SelectedItem;
                    ItemCode1Combo.SelectedItem = ItemCode2Combo.SelectedItem;
                    ItemCode2Combo.SelectedItem = bf;                    
                }
                else
                {
                    // Missing input is reported through the same alert path as insert failures.
                    throw new Exception("Items not selected");
                }

            }
            catch(Exception ex)
            {
                RadWindow.Alert(ex.Message);
            }

        }

        /// <summary>
        /// Saves a committed repair form. When Update returns false, the form goes back into edit
        /// mode so the user can correct the entry.
        /// </summary>
        private void RepairtDetailForm_EditEnded(object sender, DataForm.EditEndedEventArgs e)
        {
            if(e.EditAction == DataForm.EditAction.Commit)
            {
                
                try
                {
                    if(!(DataContext as ViewModel).CMSDB.Update((sender as RadDataForm).CurrentItem))
                    {
                        (sender as RadDataForm).BeginEdit();
                    }
                }
                catch(Exception ex)
                {
                    ProviderDialog.NotAllowAlert("Update", ex.Message);
                }
            }
        }

        private void DeleteRepairButton_Click(object sender, RoutedEventArgs e)
        {
            // The button's DataContext is an NDT/PWHT row, and only rows that have a repair are
            // acted on.
            NDTPWHT ndt = (sender as Button).DataContext as NDTPWHT;
            if (ndt != null && ndt.WeldingRepair != null)
            {
                if(ProviderDialog.DeleteConfirm())
                {
                    try
                    {
                        (DataContext as ViewModel).CMSDB.Delete(ndt.WeldingRepair);
                        // Raising WeldingRepair on the row makes its bound repair details refresh
                        // after the delete.
                        ndt.OnPropertyChanged("WeldingRepair");
                    }
                    catch(Exception ex)
                    {
                        ProviderDialog.NotAllowAlert("Delete", ex.Message);
                    }
                }
                
               
            }
        }

        /// <summary>
        /// Each new ViewModel gets a handler that clears the report selection whenever a report is
        /// added.
        /// </summary>
        private void ReportCombo_DataContextChanged(object sender, DependencyPropertyChangedEventArgs e)
        {
            ViewModel vm = e.NewValue as ViewModel;
            if(vm != null)
            {
                vm.ReportAdded += ((Report rep) => 
                {
                    ReportCombo.SelectedItem = null;
                });
            }
        }

        /// <summary>
        /// Binds the row-details panel to the row's WeldingRepair, so the details show the repair
        /// rather than the NDT/PWHT row itself.
        /// </summary>
        private void NDTGrid_LoadingRowDetails(object sender, GridViewRowDetailsEventArgs e)
        {
            var panel = e.DetailsElement as WrapPanel;
            if(panel != null)
            {
                panel.SetBinding(DataContextProperty,"WeldingRepair");
            }
        }

        private void NDTGrid_RowEditEnded(object sender, GridViewRowEditEndedEventArgs e)
        {
        }

        private void JointGrid_SelectionChanging(object sender, SelectionChangingEventArgs e)
        {
        }

        /// <summary>
        /// All grid filters are cleared first, so choosing a line replaces earlier filters.
        /// Clearing the line selection leaves the grid unfiltered.
        /// </summary>
        private void LineCombo_SelectionChanged(object sender, SelectionChangedEventArgs e)
        {
            JointGrid.FilterDescriptors.Clear();
            if((sender as RadComboBox).SelectedItem != null)
            {
                JointGrid.FilterDescriptors.Add(new FilterDescriptor("IsoMetric.IsoNo", FilterOperator.IsEqualTo, ((sender as RadComboBox).SelectedItem as IsoMetric).IsoNo));
            }
            
        }

        /// <summary>
        /// Opens the repair dialog only when the clicked NDT/PWHT row has a repair.
        /// </summary>
        private void EditRepairButton_Click(object sender, RoutedEventArgs e)
        {
            NDTPWHT ndt = (sender as RadButton).DataContext as NDTPWHT;
            if (ndt != null && ndt.WeldingRepair != null)
            {
                CreateRepairWindow(ndt.WeldingRepair);
            }
        }

        /// <summary>
        /// Clears the line selection whenever a grid search runs.
        /// </summary>
        private void JointGrid_Searching(object sender, GridViewSearchingEventArgs e)
        {
            LineCombo.SelectedItem = null;
        }

        /// <summary>
        /// The new report is selected only when the dialog returns one; a null result leaves the
        /// current selection unchanged.
        /// </summary>
        private void AddReportBtn_Click(object sender, RoutedEventArgs e)
        {
            Report newReport = (this.DataContext as ViewModel).AddNewReportDialog();
            if(newReport != null)
            {
                ReportCombo.SelectedItem = newReport;
            }
        }

        /// <summary>
        /// Swaps the two item-code selections by index, using a temporary variable.
        /// </summary>
        private void ItemCodeexhangeBtn_Click(object sender, RoutedEventArgs e)
        {
            
            int index = ItemCode2Combo.SelectedIndex;
            ItemCode2Combo.SelectedIndex = ItemCode1Combo.SelectedIndex;
            ItemCode1Combo.SelectedIndex = index;
        }
    }
}

#pragma warning restore 1591
