/*
 * Shows base documents and their documents in a grid and opens dialogs to view and edit them, with
 * all database work going through the ViewModel's CMSDB that is held as the control's DataContext.
 * Two edit panels are built once and refilled from shared resource templates whenever the
 * DataContext changes. The detail-window methods reload an entity, bind it into one of those
 * panels, raise change notifications for its model members, and show a confirm dialog whose result
 * either saves or reloads. The form methods show a RadDataForm in a modal RadWindow and return the
 * edit action, which the add-new handler uses to accept or cancel a new row.
 */
using CMS.Core;
using CMS.Core.Control;
using System;
using System.ComponentModel;
using System.Data.Entity.Core.Metadata.Edm;
using System.Data.Entity.Core.Objects;
using System.Data.Entity.Infrastructure;
using System.Linq;
using System.Windows;
using System.Windows.Controls;
using Telerik.Windows.Controls;
using Telerik.Windows.Controls.Data.DataForm;
using Telerik.Windows.Controls.GridView;
using Telerik.Windows.Controls.Navigation;

namespace CMS.Views.Engineering
{
    /// <summary>
    /// Interaction logic for DocManagerView.xaml
    /// </summary>
    public partial class DocManagerView : UserControl
    {
        public DocManagerView()
        {
            InitializeComponent();
            // The grid's reload button refreshes both entity sets, so the base document rows and
            // their child documents come from the same refresh.
            BaseDocumentGrid.ReloadDataButton.Click += ReloadDataButton_Click;
            this.DataContextChanged += DocManagerView_DataContextChanged;
        }

        /// <summary>
        /// These panels live as long as the control and are reused as dialog content; the detail
        /// windows read the template held as Children[0].
        /// </summary>
        StackPanel BaseDocEditPanel = new StackPanel();
        StackPanel DocEditPanel = new StackPanel();

        /// <summary>
        /// Each panel is cleared before the resource template is added, so it holds exactly one
        /// child, which the detail windows cast to StackPanel and Grid respectively.
        /// </summary>
        private void DocManagerView_DataContextChanged(object sender, DependencyPropertyChangedEventArgs e)
        {
            
            var stackP2_1 = Application.Current.Resources["BaseDocPanKey"] as StackPanel;
            BaseDocEditPanel.Children.Clear();
            BaseDocEditPanel.Children.Add(stackP2_1);
            BaseDocEditPanel.DataContext = e.NewValue;

            var stackP3 = Application.Current.Resources["DocDetailGKey"] as Grid;
            DocEditPanel.Children.Clear();
            DocEditPanel.Children.Add(stackP3);
            DocEditPanel.DataContext = e.NewValue;

        }

        /// <summary>
        /// If DataContext is not a ViewModel, the `as` cast yields null and the member access
        /// throws NullReferenceException.
        /// </summary>
        private void ReloadDataButton_Click(object sender, RoutedEventArgs e)
        {
            (this.DataContext as ViewModel).CMSDB.FastRefresh((this.DataContext as ViewModel).CMSDB.BaseDocuments);
            (this.DataContext as ViewModel).CMSDB.FastRefresh((this.DataContext as ViewModel).CMSDB.Documents);
        }

        public void FilterBaseDocumnetByTrans(Report TransReport)
        {
            // A base document stays visible when at least one of its documents has at least one
            // transmittal equal to TransReport; for example, documents A (transmittal R1) and B
            // (none) keep the row for R1 and hide it for R2.
            BaseDocumentGrid.Items.Filter = o => (o as BaseDocument).Documents.Where(m => m.DocTransmitals.Where(n => n.Equals(TransReport)).Any()).Any();
        }


        public void CreateBaseDocDetailWindow(BaseDocument bd)
        {
            // The conceptual-model entity set whose element type is named like BaseDocument
            // supplies the member names notified below; if none matches, entitySetObject is null
            // and the loop throws.
            var objContext = ((IObjectContextAdapter)(this.DataContext as ViewModel).CMSDB).ObjectContext;
            var entityContainer = objContext.MetadataWorkspace.GetEntityContainer(objContext.DefaultContainerName, DataSpace.CSpace);
            var entitySetObject = entityContainer.BaseEntitySets.FirstOrDefault(es => es.ElementType.Name == typeof(BaseDocument).Name);
            (this.DataContext as ViewModel).CMSDB.Entry(bd).Reload();
            ((BaseDocEditPanel.Children[0] as StackPanel)).DataContext = bd;
            // After Reload has replaced the entity's values, PropertyChanged is raised for each
            // model member so bindings in the reused panel read the reloaded values.
            foreach (var item in entitySetObject.ElementType.Members)
            {
                bd.OnPropertyChanged(item.Name);
            }

            // OK detects changes and saves through Update, showing any exception as an alert; any
            // other result reloads the entity, which discards edits made in the panel.
            EventHandler<WindowClosedEventArgs> ClosedEvent = (s, e) =>
            {
                if (e.DialogResult == true)
                {
                    try
                    {
                        (this.DataContext as ViewModel).CMSDB.ChangeTracker.DetectChanges();
                        (this.DataContext as ViewModel).CMSDB.Update(bd);
                    }
                    catch (Exception err)
                    {
                        ProviderDialog.NotAllowAlert("Update", err.Message);
                    }
                }
                else
                {
                    (this.DataContext as ViewModel).CMSDB.Entry(bd).Reload();
                }
            };



            // Lifting RadConfirm's maximum width keeps the edit panel from being narrowed by the
            // dialog's default width limit.
            Style ss = new Style(typeof(RadConfirm));
            ss.Setters.Add(new Setter(FrameworkElement.MaxWidthProperty, Double.PositiveInfinity));

            DialogParameters dialogParameters = new DialogParameters
            {
                Content = BaseDocEditPanel,
                Closed = ClosedEvent,
                ContentStyle = ss,
            };

            // The confirm dialog is not awaited here; saving or reloading happens later in
            // ClosedEvent.
            RadWindow.Confirm(dialogParameters);
        }

        /// <summary>
        /// Returns the EditAction recorded at the last EditEnding, or Cancel if the window closes
        /// without one. Only Edit mode saves a commit here; in ReadOnly mode, as the add-new
        /// handler uses it, the caller decides what happens to the entity.
        /// </summary>
        public EditAction CreateFormBaseDoc(BaseDocument basedoc, RadDataFormMode mode)
        {

            RadDataForm radForm = new RadDataForm() { CurrentItem = basedoc };

            radForm.DataContext = this.DataContext;

            var formTemplate = Application.Current.Resources["BaseDocFormDTKey"] as DataTemplate;

            radForm.ReadOnlyTemplate = formTemplate;
            radForm.AutoGenerateFields = false;
            // Editing follows the grid: when the grid is read-only, every attempt to begin editing
            // is cancelled, so the form only displays.
            if (BaseDocumentGrid.IsReadOnly == false)
            {
                radForm.EditTemplate = formTemplate;
                radForm.BeginEdit();
            }
            else
            {
                radForm.BeginningEdit += (s, e) => e.Cancel = true;
            }

            // The lambdas below capture this local; it starts as Cancel so closing the window from
            // its title bar counts as a cancel.
            EditAction action = EditAction.Cancel;

            RadWindow window = new RadWindow();
            // A newly created entity may have no DocNo yet, hence the fallback header.
            window.Header = basedoc.DocNo ?? "New Document";
            window.MinHeight = 800;
            window.MinWidth = 500;

            // The edit action is recorded first; in Edit mode a commit is saved through the grid,
            // and a failure is shown as an alert instead of propagating.
            radForm.EditEnding += (s, e) =>
            {
                action = e.EditAction;
                if (mode == RadDataFormMode.Edit)
                {
                    if (action == EditAction.Commit)
                    {
                        try
                        {
                            BaseDocumentGrid.Update(basedoc);
                        }
                        catch (Exception err)
                        {
                            ProviderDialog.NotAllowAlert("Insert", err.Message);
                        }
                    }
                }
            };

            // Ending the edit, by commit or cancel, also closes the window.
            radForm.EditEnded += (s, e) =>
            {
                window.Close();
            };

            // In Edit mode, anything other than a commit reloads all data and rebinds the grid,
            // dropping values the form changed on the tracked entity.
            window.Closed += (s, e) =>
            {
                if (mode == RadDataFormMode.Edit)
                {
                    if (action != EditAction.Commit)
                    {
                        (this.DataContext as ViewModel).CMSDB.RefreshData();
                        BaseDocumentGrid.Rebind();
                    }
                }
            };
            window.Content = radForm;
            RadWindowInteropHelper.SetShowInTaskbar(window, true);
            // ShowDialog blocks until the window closes, so action already holds the value set by
            // EditEnding when it is returned.
            window.ShowDialog();
            return action;

        }

        /// <summary>
        /// Works like CreateBaseDocDetailWindow for a Document, and additionally connects the
        /// document to the file service when the user's FTP permission allows it.
        /// </summary>
        public void CreateDocDetailWindow(Document doc)
        {
            var objContext = ((IObjectContextAdapter)(this.DataContext as ViewModel).CMSDB).ObjectContext;
            var entityContainer = objContext.MetadataWorkspace.GetEntityContainer(objContext.DefaultContainerName, DataSpace.CSpace);
            var entitySetObject = entityContainer.BaseEntitySets.FirstOrDefault(es => es.ElementType.Name == typeof(Document).Name);
            (this.DataContext as ViewModel).CMSDB.Entry(doc).Reload();
            (DocEditPanel.Children[0] as Grid).DataContext = doc;

            foreach (var item in entitySetObject.ElementType.Members)
            {
                doc.OnPropertyChanged(item.Name);
            }
            var ctx = this.DataContext as ViewModel;
            // With FTPPermission 2 or 4, the code is the contractor abbreviation when the user's
            // contractor matches the base document's contractor; otherwise the first true of
            // FEDesigner, FEDicipline and Company gives "D", "F" or "C", and none gives an empty
            // string. Example: another contractor with FEDesigner false and FEDicipline true
            // yields "F".
            if (ctx.Access.FTPPermission == 2 | ctx.Access.FTPPermission == 4)
            {
                string str = string.Empty;
                if (ctx.Access.Contractor == doc.BaseDocument.Contractor)
                {
                    str = doc.BaseDocument.Contractor.Abbreviation;
                }
                else
                {
                    if (ctx.Access.FEDesigner)
                    {
                        str = "D";
                    }
                    else if (ctx.Access.FEDicipline)
                    {
                        str = "F";
                    }
                    else if (ctx.Access.Company)
                    {
                        str = "C";
                    }
                }



                // The connection uses the local document path setting, the database, the
                // ViewModel's cancellation token and the code chosen above.
                doc.UpdateFileSeviceConnection(Properties.Settings.Default.LocaDocPath, ctx.CMSDB, ctx.CancelationTSource.Token, str);
            }


            EventHandler<WindowClosedEventArgs> ClosedEvent = (s, e) =>
            {
                if (e.DialogResult == true)
                {
                    try
                    {
                        (this.DataContext as ViewModel).CMSDB.ChangeTracker.DetectChanges();
                        (this.DataContext as ViewModel).CMSDB.Update(doc);
                    }
                    catch (Exception err)
                    {
                        ProviderDialog.NotAllowAlert("Update", err.Message);
                    }
                }
                else
                {
                    (this.DataContext as ViewModel).CMSDB.Entry(doc).Reload();
                }
            };

            Style ss = new Style(typeof(RadConfirm));
            ss.Setters.Add(new Setter(FrameworkElement.MaxWidthProperty, Double.PositiveInfinity));


            DialogParameters dialogParameters = new DialogParameters
            {
                Content = DocEditPanel,
                Closed = ClosedEvent,
                ContentStyle = ss,
            };

            RadWindow.Confirm(dialogParameters);
        }

        /// <summary>
        /// Same flow as CreateFormBaseDoc for a Document, including the same file service
        /// connection as CreateDocDetailWindow; edit permission still follows
        /// BaseDocumentGrid.IsReadOnly, and commits are saved through BaseDocumentGrid.Update.
        /// </summary>
        public EditAction CreateFormDoc(Document doc, RadDataFormMode mode)
        {

            RadDataForm radForm = new RadDataForm() { CurrentItem = doc };

            radForm.DataContext = this.DataContext;


            var ctx = this.DataContext as ViewModel;



            if (ctx.Access.FTPPermission == 2 | ctx.Access.FTPPermission == 4)
            {
                string str = string.Empty;
                if (ctx.Access.Contractor == doc.BaseDocument.Contractor)
                {
                    str = doc.BaseDocument.Contractor.Abbreviation;
                }
                else
                {
                    if (ctx.Access.FEDesigner)
                    {
                        str = "D";
                    }
                    else if (ctx.Access.FEDicipline)
                    {
                        str = "F";
                    }
                    else if (ctx.Access.Company)
                    {
                        str = "C";
                    }
                }



                doc.UpdateFileSeviceConnection(Properties.Settings.Default.LocaDocPath, ctx.CMSDB, ctx.CancelationTSource.Token, str);


            }



            var formTemplate = Application.Current.Resources["DocFormDTKey"] as DataTemplate;


            if (BaseDocumentGrid.IsReadOnly == false)
            {
                radForm.EditTemplate = formTemplate;
                radForm.BeginEdit();
            }
            else
            {
                radForm.BeginningEdit += (s, e) => e.Cancel = true;
            }
            // Both templates are set before the second BeginEdit; when the grid is read-only, the
            // BeginningEdit handler above cancels it.
            radForm.ReadOnlyTemplate = formTemplate;
            radForm.AutoGenerateFields = false;
            radForm.BeginEdit();
            EditAction action = EditAction.Cancel;

            RadWindow window = new RadWindow();
            window.Header = doc.ToString();
            window.MinHeight = 800;
            window.MinWidth = 500;


            radForm.EditEnding += (s, e) =>
            {
                action = e.EditAction;
                if (mode == RadDataFormMode.Edit)
                {
                    if (action == EditAction.Commit)
                    {
                        try
                        {
                            BaseDocumentGrid.Update(doc);
                        }
                        catch (Exception err)
                        {
                            ProviderDialog.NotAllowAlert("Insert", err.Message);
                        }
                    }
                }
            };

            radForm.EditEnded += (s, e) =>
            {
                window.Close();
            };

            window.Closed += (s, e) =>
            {
                if (mode == RadDataFormMode.Edit)
                {
                    if (action != EditAction.Commit)
                    {
                        (this.DataContext as ViewModel).CMSDB.RefreshData();
                        BaseDocumentGrid.Rebind();
                    }
                }
            };


            window.Content = radForm;
            RadWindowInteropHelper.SetShowInTaskbar(window, true);
            window.ShowDialog();
            return action;

        }

        /// <summary>
        /// The entity is made with the set's Create, and the form runs in ReadOnly mode so it saves
        /// nothing itself; a cancel aborts the grid's insert, any other action hands the entity to
        /// the grid as the new row.
        /// </summary>
        private void BaseDocumentGrid_AddingNewDataItem(object sender, GridViewAddingNewEventArgs e)
        {
            var viewModel = this.DataContext as ViewModel;
            var bd = viewModel.CMSDB.BaseDocuments.Create();

            if (CreateFormBaseDoc(bd, RadDataFormMode.ReadOnly) == EditAction.Cancel)
            {
                e.Cancel = true;
            }
            else
            {
                e.NewObject = bd;
            }
        }

        private void ShowDocDetailButton_Click(object sender, RoutedEventArgs e)
        {
            // The button sits in a row template, so its DataContext is the row's Document.
            var doc = ((sender as RadButton).DataContext as Document);
            CreateDocDetailWindow(doc);
        }

        private void ShowBaseDocDetailButton_Click(object sender, RoutedEventArgs e)
        {
            // Here the row item is a BaseDocument.
            var basedoc = ((sender as RadButton).DataContext as BaseDocument);
            CreateBaseDocDetailWindow(basedoc);
        }

        private void BaseDocumentGrid_Loaded(object sender, RoutedEventArgs e)
        {
            // The grid takes 63.5% of the split's height when the split is taller than 300,
            // otherwise a fixed 400; for example, 1000 gives 635 and 250 gives 400.
            if (split.ActualHeight > 300 )
            {
                (sender as RadGridView).Height = split.ActualHeight * 0.635;

            }
            else
            {
                (sender as RadGridView).Height = 400;
            }
        }

        private void split_SizeChanged(object sender, SizeChangedEventArgs e)
        {
            // Resizing keeps the 63.5% ratio without the 300 threshold used at load, so a 200-high
            // split gives 127.
            BaseDocumentGrid.Height = split.ActualHeight * 0.635;
        }
    }
}
