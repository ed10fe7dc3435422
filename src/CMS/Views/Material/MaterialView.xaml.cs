/*
 * Code-behind for a material screen that filters a material list and edits the selected material
 * in a data form. Two grids record material entering and leaving against a chosen report, and
 * stock quantities are checked on the way out. Every save, delete, reload and new entity goes
 * through the CMSDB context on the view model, which the code reaches through DataContext. Change
 * tracking is driven by hand: each data-form edit ends with automatic change detection switched
 * off, so a commit must call DetectChanges first.
 */
using System;
using System.Linq;
using System.ComponentModel;
using System.Windows;
using System.Windows.Controls;

using Telerik.Windows.Controls;
using CMS.Core.Control;

namespace CMS.Views.Material
{
    /// <summary>
    /// Interaction logic for MaterialView.xaml
    /// </summary>
    public partial class MaterialView : UserControl
    {
        public MaterialView()
        {
            InitializeComponent();
        }

        private void MaterialSearcBox_TextChanged(object sender, TextChangedEventArgs e)
        {
            try
            {
                // The filter is replaced on every keystroke and matches case-insensitively. Typing
                // "bolt" keeps an item whose SearchSource contains "M12 BOLT" and hides null
                // items. An empty box matches every non-null item.
                MaterialListBox.Items.Filter = (x) =>
                {
                    if (x != null)
                    {
                        return (x as CMS.Core.MTO).SearchSource.ToLower().Contains((sender as TextBox).Text.ToLower());
                    }
                    return false;
                };
            }
            catch (Exception ex)
            {
                // Any exception raised while the filter is set is shown to the user and not
                // rethrown.
                RadWindow.Alert(ex.Message);
            }
        }

        private void MaterialInGrid_AddingNewDataItem(object sender, Telerik.Windows.Controls.GridView.GridViewAddingNewEventArgs e)
        {
            if (MaterialListBox.SelectedItem != null && MatInReportBox.SelectedItem != null)
            {
                // The new row is created through the context's MaterialEntrances set and linked to
                // the chosen report and the selected material before the grid takes it.
                CMS.Core.MaterialEntrance newItem = (this.DataContext as ViewModel).CMSDB.MaterialEntrances.Create();
                newItem.Report = MatInReportBox.SelectedItem as CMS.Core.Report;
                newItem.MTO = MaterialListBox.SelectedItem as CMS.Core.MTO;
                e.NewObject = newItem;
            }
            else
            {
                // If no material or no report is selected, the grid's insert is cancelled, so no
                // unlinked row appears.
                RadWindow.Alert("Select report and matrial");
                e.Cancel = true;
            }
        }

        private void MaterialOutGrid_AddingNewDataItem(object sender, Telerik.Windows.Controls.GridView.GridViewAddingNewEventArgs e)
        {
            if (MaterialListBox.SelectedItem != null && MatOutReportBox.SelectedItem != null)
            {
                // This mirrors the entrance case but uses MaterialOutputs and the outgoing report
                // box.
                CMS.Core.MaterialOutput newItem = (this.DataContext as ViewModel).CMSDB.MaterialOutputs.Create();
                newItem.Report = MatOutReportBox.SelectedItem as CMS.Core.Report;
                newItem.MTO = MaterialListBox.SelectedItem as CMS.Core.MTO;
                e.NewObject = newItem;
            }
            else
            {
                RadWindow.Alert("Select report and matrial");
                e.Cancel = true;
            }
        }

        private void DetailForm_DeletingItem(object sender, CancelEventArgs e)
        {
          if (!e.Cancel)
          {
            // If the user declines the confirmation, the deletion stops before the context is
            // touched.
            if (!ProviderDialog.DeleteConfirm())
            {
              e.Cancel = true;
            }
            else
            {
              try
              {
                e.Cancel = !(this.DataContext as ViewModel).CMSDB.Delete(this.DetailForm.CurrentItem);
              }
              catch (Exception ex) { ProviderDialog.NotAllowAlert("Delete", ex.Message); }
              // The form's own removal is always cancelled here, and the list is then refreshed to
              // show what the context now holds.
              e.Cancel = true;
              MaterialListBox.Items.Refresh();
            }
          }
    
        }

        private void MaterialOutGrid_CellValidating(object sender, Telerik.Windows.Controls.GridViewCellValidatingEventArgs e)
        {
            // Only non-null edits to the Qty column are checked. With ItemInventory 10 and a new
            // quantity of 12, 10 - 12 = -2, so the cell is rejected.
            if (e.Cell.Column.UniqueName == "Qty" && e.NewValue != null)
                if (((e.Row.Item as CMS.Core.MaterialOutput).MTO.ItemInventory) - Convert.ToInt32(e.NewValue) < 0)
                {
                    e.IsValid = false;
                    e.ErrorMessage = "Balance Error";
                }
        }

        /// <summary>
        /// Raising ItemInventory on the material shown in the form makes bindings re-read its stock
        /// after an outgoing row changes.
        /// </summary>
        private void MaterialOutGrid_RowEditEnded(object sender, Telerik.Windows.Controls.GridViewRowEditEndedEventArgs e)
        {
            (DetailForm.CurrentItem as CMS.Core.MTO).OnPropertyChanged(new PropertyChangedEventArgs("ItemInventory"));
        }


        private void MaterialInGrid_RowEditEnded(object sender, Telerik.Windows.Controls.GridViewRowEditEndedEventArgs e)
        {
            (DetailForm.CurrentItem as CMS.Core.MTO).OnPropertyChanged(new PropertyChangedEventArgs("ItemInventory"));
        }



        private void DetailForm_EditEnding(object sender, Telerik.Windows.Controls.Data.DataForm.EditEndingEventArgs e)
        {
            try
            {
                // Changes are detected explicitly because the end of this handler turns automatic
                // detection off.
                if (e.EditAction == Telerik.Windows.Controls.Data.DataForm.EditAction.Commit)
                {
                   (this.DataContext as ViewModel).CMSDB.ChangeTracker.DetectChanges();
                    if ((sender as RadDataForm).Mode == Telerik.Windows.Controls.Data.DataForm.RadDataFormMode.AddNew)
                    {
                        // A new item counts as failed when SaveChanges writes zero rows, and then
                        // the commit is cancelled and the message is shown.
                        if ((e.Cancel = (this.DataContext as ViewModel).CMSDB.SaveChanges() == 0))
                            throw new Exception("Insert Not Done");
                    }
                    else if ((sender as RadDataForm).Mode == Telerik.Windows.Controls.Data.DataForm.RadDataFormMode.Edit)
                    {
                        if (!(this.DataContext as ViewModel).CMSDB.Update(this.DetailForm.CurrentItem))
                            throw new Exception("Update Not Done");
                    }
                }
                else
                {
                    // A cancelled edit turns detection back on and reloads the entity, so its
                    // values come back from the database.
                    if ((sender as RadDataForm).Mode == Telerik.Windows.Controls.Data.DataForm.RadDataFormMode.Edit)
                    {
                        (this.DataContext as ViewModel).CMSDB.Configuration.AutoDetectChangesEnabled = true;
                        (this.DataContext as ViewModel).CMSDB.Entry((sender as RadDataForm).CurrentItem).Reload();
                    }
                }
            }
            catch (Exception ex)
            {
                e.Cancel = true;
                RadWindow.Alert(ex.Message);
            }

            (this.DataContext as ViewModel).CMSDB.Configuration.AutoDetectChangesEnabled = false;
        }

        private void DetailForm_AddingNewItem(object sender, Telerik.Windows.Controls.Data.DataForm.AddingNewItemEventArgs e)
        {
            // Clearing the text fires the search handler, and the filter is nulled afterwards so
            // the list ends up unfiltered.
            MaterialSearcBox.Text = string.Empty;
            MaterialListBox.Items.Filter = null;
        }


        private void AddMatInReportBtn_Click(object sender, RoutedEventArgs e)
        {
            // The dialog returns null when no report is created, and then the current selection
            // stays as it is.
            CMS.Core.Report newReport = (this.DataContext as ViewModel).AddNewReportDialog(null, null);

            if (newReport != null)
                MatInReportBox.SelectedItem = newReport;
        }

        private void AddMatOutReportBtn_Click(object sender, RoutedEventArgs e)
        {
            CMS.Core.Report newReport = (this.DataContext as ViewModel).AddNewReportDialog(null, null);

            if (newReport != null)
                MatOutReportBox.SelectedItem = newReport;
        }
    }
}
