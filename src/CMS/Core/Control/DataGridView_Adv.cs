/*
 * Handles cell validation and the end of row edits for the grid. In EntityCustom mode, each
 * changed cell marks its entity property modified, or sets and marks the foreign key for a
 * navigation column. Null or empty values for non-nullable properties are rejected. On commit of
 * an edit, the row goes through Update and the entity is reloaded. On cancel of a new row, pending
 * tracked entries are detached.
 */
using System;
using System.Linq;
using Telerik.Windows.Controls;
using Telerik.Windows.Controls.GridView;
using System.Windows;
using System.Windows.Controls.Primitives;
using System.Windows.Controls;
using System.Reflection;
using System.Data.Entity.Core.Objects;
using System.Data.Entity.Core.Metadata.Edm;
using Telerik.Windows.Data;
using System.Linq.Expressions;
using System.Data.SqlClient;

namespace CMS.Core.Control
{
    public partial class DataGridView
    {

        /// <summary>
        /// Runs only in EntityCustom mode. Any exception marks the cell invalid and keeps it in
        /// edit mode.
        /// </summary>
        private void OnCellValidating(object sender, GridViewCellValidatingEventArgs e)
        {
            try
            {
                if (this.UpdateMode == CMSDataGridUpdateMode.EntityCustom)
                {
                    if (e.NewValue != e.OldValue)
                    {
                        // The column's UniqueName must name a property of the row object, since
                        // its type decides between a navigation value and a simple value.
                        Type FiledType = e.Cell.ParentRow.DataContext.GetType().GetProperty(e.Cell.Column.UniqueName).PropertyType;
                        bool IsSimpleType = CMSDBEntities.simpleTypes.Contains(FiledType);
                        if (!IsSimpleType)
                        {
                            string refEnName = ObjectContext.GetObjectType(e.Cell.ParentRow.DataContext.GetType()).Name;
                            // For a navigation column, the referenced entity's key, found
                            // case-insensitively, is copied into the row's foreign-key property. A
                            // null value sets the key to null.
                            string RefKeyName = InstantRowSaver.GetPrimKeyForNavProp(refEnName, e.Cell.Column.UniqueName);
                            string CurrentKeyName = InstantRowSaver.GetforeignKeyForNavProp(refEnName, e.Cell.Column.UniqueName);
                            if (e.NewValue != null)
                                this.InstantRowSaver.Entry(e.Cell.ParentRow.DataContext).Member(CurrentKeyName).CurrentValue
                                    = e.NewValue.GetType()
                                        .GetProperty(RefKeyName, (BindingFlags.IgnoreCase | BindingFlags.Instance | BindingFlags.Public))
                                            .GetValue(e.NewValue);
                            else
                            {
                                this.InstantRowSaver.Entry(e.Cell.ParentRow.DataContext).Member(CurrentKeyName).CurrentValue = null;
                            }
                            // Existing rows have the foreign key marked modified so EntityCustom
                            // Update sends it. New rows are skipped.
                            if (e.Row.GetType() != typeof(GridViewNewRow))
                                this.InstantRowSaver.Entry(e.Cell.ParentRow.DataContext).Property(CurrentKeyName).IsModified = true;
                        }
                        else
                        {
                            // This exception has no message, and the catch reports "Cell can not
                            // be null" because NewValue is null.
                            if (e.NewValue == null && !this.InstantRowSaver.PropertyIsNullable(e.Cell.ParentRow.Item, e.Cell.Column.UniqueName))
                            {
                                throw new Exception();
                            }
                            if (((e.NewValue as string) == string.Empty) && !this.InstantRowSaver.PropertyIsNullable(e.Cell.ParentRow.Item, e.Cell.Column.UniqueName))
                            {
                                throw new Exception("Cell can not be empty");
                            }

                            // Marks the edited property so Update in EntityCustom mode, which does
                            // not call DetectChanges, includes it.
                            if (e.Row.GetType() != typeof(GridViewNewRow))
                                InstantRowSaver.Entry(e.Cell.ParentRow.DataContext)
                                                .Property(e.Cell.Column.UniqueName).IsModified = true;
                        }
                    }
                }
            }
            catch (Exception exp)
            {
                e.IsValid = false;
                if (e.NewValue == null)
                {
                    e.ErrorMessage = "Cell can not be null";
                }
                else
                {
                    e.ErrorMessage = exp.Message;
                }
            }
        }

        private void DataGridView_RowEditEnded(object sender, GridViewRowEditEndedEventArgs e)
        {

            try
            {
                switch (e.EditAction)
                {
                    //cancel event.
                    case GridViewRowEditAction.Cancel:
                        // Cancelling a new row detaches every tracked entry that is not Unchanged,
                        // including pending entries of other rows in the shared context.
                        if (e.Row.GetType() == typeof(GridViewNewRow))
                        {
                            foreach (var entity in InstantRowSaver.ChangeTracker.Entries())
                            {
                                if (entity.Entity != null)
                                {
                                    if (entity.State == System.Data.Entity.EntityState.Unchanged)
                                    {
                                        continue;
                                    }
                                    entity.State = System.Data.Entity.EntityState.Detached;
                                }
                            }
                        }
                        break;
                    //commit event.
                    case GridViewRowEditAction.Commit:
                        // Only edits of existing rows are handled at commit.
                        if (e.EditOperationType == GridViewEditOperationType.Edit)
                        {

                            if (!Update(e.Row.Item))
                            {

                            }
                           
                            // Reload reads the stored values back into the entity. It also runs
                            // when Update returned false because the entry was not Modified.
                            this.InstantRowSaver.Entry(e.Row.Item).Reload();
                        }

                        break;
                    default:
                        break;
                }
            }
            catch (Exception exp)
            {
                // Only failed edits are reported. Rebind then restores the rows from the source.
                if (e.EditOperationType == GridViewEditOperationType.Edit)
                {
                    ProviderDialog.NotAllowAlert("Update", exp.Message);
                    this.Rebind();
                }
            }
        }

    }

}
