/*
 * A Telerik RadGridView subclass that adds a control-panel toolbar and writes row edits and
 * deletes straight to an Entity Framework context taken from the main window's view model. The
 * toolbar holds reload, clear-filter, save-settings, export, row-count, expression-filter,
 * filter-mode and column-list items. Column width, visibility and display index are written as XML
 * under the child of GridSettingElement named by SettingID. They are read back once, on the first
 * Loaded event. Edited rows reach the database through Update, which uses the context's own Update
 * or runs the raw SQL held in UpdateQurey and UpdateParameters. In CMSAuto mode AutoSetUpdateQuery
 * builds that SQL from the cells on EditCellStack. Deletes are confirmed by the user, run through
 * Delete, and the grid is then rebound.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.Data.Entity.Core.Objects;
using System.Data.SqlClient;
using System.IO;
using System.Linq;
using System.Xml.Linq;
using System.Reflection;
using System.Windows;
using System.Windows.Controls.Primitives;
using System.Windows.Data;
using Telerik.Windows.Controls;
using Telerik.Windows.Controls.GridView;
using Telerik.Windows.Data;

namespace CMS.Core.Control
{
    public partial class DataGridView : RadGridView, IAdjustable, System.Xml.Serialization.IXmlSerializable
    {
        private System.Windows.Controls.Primitives.Popup dataLoadingPopup;

        public string DataBaseTableName
        {
            get { return (string)GetValue(DataBaseTableNameProprtty); }
            set { SetValue(DataBaseTableNameProprtty, value); }
        }

        /// <summary>
        /// Context used for every save, update and delete. The constructor fills it from the main
        /// window's ViewModel.CMSDB, so the window's DataContext must already be that ViewModel or
        /// the constructor throws.
        /// </summary>
        public CMSDBEntities InstantRowSaver
        {
            get { return (CMSDBEntities)GetValue(InstantRowSaverProperty); }
            set { SetValue(InstantRowSaverProperty, value); }
        }

        /// <summary>
        /// Name of the child element of GridSettingElement that holds this grid's column layout.
        /// When it is null or empty, settings are neither loaded nor saved. Changes raise
        /// PropertyChanged through SettingIDChanged.
        /// </summary>
        public string SettingID
        {
            get { return (string)GetValue(SettingIDProperty); }
            set { SetValue(SettingIDProperty, value); }
        }
        /// <summary>
        /// When false, the Loaded handler sets ControlPanelItems to null, which hides the toolbar.
        /// </summary>
        public bool IsToolsBoxEnabled
        {
            get { return (bool)GetValue(IsToolsBoxEnabledProperty); }
            set { SetValue(IsToolsBoxEnabledProperty, value);
                this.OnPropertyChanged(IsToolsBoxEnabledProperty.Name);
            }
        }

        /// <summary>
        /// Chooses the save path in Update, Delete and OnCellValidating. It defaults to
        /// EntityCustom.
        /// </summary>
        public CMSDataGridUpdateMode UpdateMode
        {
            get { return (CMSDataGridUpdateMode)GetValue(UpdateModeProperty); }
            set { SetValue(UpdateModeProperty, value); 
                this.OnPropertyChanged(UpdateModeProperty.Name); 
            }
        }

        /// <summary>
        /// Parameters for UpdateQurey. In CMSAuto mode AutoSetUpdateQuery clears and refills them
        /// on each update. In the other SQL modes they are used as the caller left them.
        /// </summary>
        public IList<SqlParameter> UpdateParameters { get; set; } = new List<SqlParameter>();

        /// <summary>
        /// Edited cells waiting to become one CMSAuto UPDATE. AutoSetUpdateQuery pops it until it
        /// is empty, so the most recently pushed edit of a column is the one used.
        /// </summary>
        public Stack<CellEdited> EditCellStack = new Stack<CellEdited>();


        public DelegateCommand ReloadCommand
        {
            get { return (DelegateCommand)GetValue(ReloadCommandProperty); }
            set { SetValue(ReloadCommandProperty, value); }
        }

        /// <summary>
        /// The sender is cast with "as", so this callback is only meant for instances of this grid.
        /// </summary>
        public static void SettingIDChanged(DependencyObject sender, DependencyPropertyChangedEventArgs eventarg)
        {
            (sender as DataGridView).OnPropertyChanged(eventarg.Property.Name);
        }

        /// <summary>
        /// XML root whose children hold layouts keyed by SettingID. When it is null, nothing is
        /// loaded or saved.
        /// </summary>
        public XElement GridSettingElement
        {
            get { return (XElement)GetValue(GridSettingElementProperty); }
            set { SetValue(GridSettingElementProperty, value); }
        }

        public RadButton ReloadDataButton = new RadButton() { Content = new RadGlyph() { Glyph = ((char)57602).ToString() }, IsEnabled = true };

        public RadButton SaveSettingButton = new RadButton() { Content = new RadGlyph() { Glyph = ((char)57609).ToString() }, IsEnabled = false };
        public RadButton ClearFilterButton = new RadButton() { Content = new RadGlyph() { Glyph = ((char)57642).ToString() }, IsEnabled = false };


        public RadButton ExportDataButton = new RadButton() { Content = new RadGlyph() { Glyph = ((char)59658).ToString() } };

        public RadButton EditExpressionButton = new RadButton() { Content = new RadGlyph() { Glyph = ((char)57646).ToString() } };
        /// <summary>
        /// Three-state toggle. Checked sets Popup filtering and unchecked sets FilterRow. The
        /// indeterminate state raises neither handler, so FilteringMode stays as it was.
        /// </summary>
        public RadToggleSwitchButton ChangeFiterModeButton = new RadToggleSwitchButton()
        {
            IsThreeState = true,
            CheckedContent = "Pupup",
            UncheckedContent = "FilterRow",
            IsChecked = true,
            Content = "FilterEditor"
        };

        private Telerik.Windows.Controls.Label RowCountLable = new Label() { MinWidth = 50 };
        private RadListBox ColumnList = new RadListBox();

        /// <summary>
        /// A single editor reused on every click. Its Item is replaced with a fresh instance of the
        /// row type each time the dialog opens.
        /// </summary>
        public RadExpressionEditor expressionEditor = new RadExpressionEditor();

        public static readonly DependencyProperty SettingIDProperty =
            DependencyProperty.Register("SettingID", typeof(string), typeof(DataGridView),
                new PropertyMetadata(new PropertyChangedCallback(SettingIDChanged)));

        public static readonly DependencyProperty IsToolsBoxEnabledProperty =
            DependencyProperty.Register("IsToolsBoxEnabled", typeof(bool), typeof(DataGridView),
                new PropertyMetadata(true));

        /// <summary>
        /// Defaults to an empty string rather than null.
        /// </summary>
        public static readonly DependencyProperty DataBaseTableNameProprtty =
            DependencyProperty.Register("DataBaseTableName", typeof(string), typeof(DataGridView),
                new PropertyMetadata(string.Empty));

        public static readonly DependencyProperty InstantRowSaverProperty =
         DependencyProperty.Register("InstantRowSaver", typeof(CMSDBEntities), typeof(DataGridView),
             new PropertyMetadata(null));

        public static readonly DependencyProperty GridSettingElementProperty =
         DependencyProperty.Register("GridSettingElement", typeof(XElement), typeof(DataGridView),
             new PropertyMetadata(null));

        public static readonly DependencyProperty ReloadCommandProperty =
            DependencyProperty.Register("ReloadCommand", typeof(DelegateCommand), typeof(DataGridView),
                new PropertyMetadata(null));

        public static readonly DependencyProperty UpdateModeProperty =
            DependencyProperty.Register("UpdateMode", typeof(CMSDataGridUpdateMode), typeof(DataGridView),
                new PropertyMetadata(CMSDataGridUpdateMode.EntityCustom));


        public DataGridView()
        {
            this.ValidatesOnDataErrors = GridViewValidationMode.InEditMode;
            this.ReloadDataButton.Command = new DelegateCommand(Reload);
            this.SaveSettingButton.CommandParameter = this;
            this.SaveSettingButton.Click += SaveSettingButton_Click;
            this.ClearFilterButton.Click += ClearFliterButton_Click;

            // IsChecked is set before the Checked and Unchecked handlers are attached, so this
            // reset does not change FilteringMode.
            this.ChangeFiterModeButton.IsChecked = false;
            this.ChangeFiterModeButton.Checked += Checked_Event;
            this.ChangeFiterModeButton.Unchecked += UnChecked_Event;

            this.ExportDataButton.Command = new DelegateCommand(ExportToExcel);
            this.ClearFilterButton.SetBinding(RadButton.IsEnabledProperty, new Binding("IsFilteringAllowed") { Source = this });
            // The label shows Items.Count and follows it as rows are added, removed or filtered.
            this.RowCountLable.SetBinding(System.Windows.Controls.ContentControl.ContentProperty, new Binding("Count") { Source = this.Items });

            this.ClearFilterButton.IsEnabled = false;
            // The column-list item is built now but added only in the Loaded handler, once the
            // Columns collection is filled.
            ControlPanelItem CPI = new ControlPanelItem
            {
                ButtonContent = new RadGlyph() { Glyph = ((char)57389).ToString() },
                Content = this.ColumnList,
                ButtonTooltip = "Column List",
            };

            this.ControlPanelItems.Add(new ControlPanelItem
            {
                ButtonContent = this.ReloadDataButton
            });

            this.ControlPanelItems.Add(new ControlPanelItem
            {
                ButtonContent = this.ClearFilterButton
            });

            this.ControlPanelItems.Add(new ControlPanelItem
            {
                ButtonContent = this.SaveSettingButton
            });

            this.ControlPanelItems.Add(new ControlPanelItem
            {
                ButtonContent = this.ExportDataButton
            });

            this.ControlPanelItems.Add(new ControlPanelItem
            {
                ButtonContent = this.RowCountLable
            });

            // IsFilteringAllowed is read once here. The expression and filter-mode buttons are
            // added only if filtering is allowed when the grid is constructed.
            if (this.IsFilteringAllowed)
            {
                this.ControlPanelItems.Add(new ControlPanelItem
                {
                    ButtonContent = this.EditExpressionButton
                });

                this.ControlPanelItems.Add(new ControlPanelItem
                {
                    ButtonContent = this.ChangeFiterModeButton
                });
            }
            EditExpressionButton.Click += EditExpressionButton_Click;

            // Captured by the Loaded lambda so LoadFromConfig runs only on the first Loaded event.
            // The rest of the handler runs on every Loaded event.
            bool PrimeryOptionLoaded = false;

            this.Loaded += (object sender, RoutedEventArgs args) =>
            {

                this.FilteringDropDownStaysOpen = false;

                // Checking for CPI keeps the column list from being filled twice when Loaded fires
                // again. Each column gets one check box.
                if (this.ControlPanelItems != null && !this.ControlPanelItems.Contains(CPI))//Add Column Edit.
                {
                    foreach (GridViewColumn col in this.Columns)
                    {
                        RadListBoxItem radListBoxItem = new RadListBoxItem();

                        System.Windows.Controls.CheckBox colCheck = new System.Windows.Controls.CheckBox() { Content = col.UniqueName };

                        // Each check-box click saves the layout right away. SaveGridSetting shows
                        // any error in an alert instead of throwing.
                        colCheck.Click += (object e, RoutedEventArgs s) =>
                        {
                            if (this.SettingID != null)
                            {
                                this.SaveGridSetting(null);
                            }
                        };

                        // The TwoWay binding lets the check box both show a column's visibility
                        // and change it.
                        colCheck.SetBinding(ToggleButton.IsCheckedProperty,
                            new Binding("IsVisible") { Source = col, Mode = BindingMode.TwoWay });

                        radListBoxItem.Content = colCheck;

                        ColumnList.Items.Add(radListBoxItem);
                    }
                    this.ControlPanelItems.Add(CPI);
                }

                // Clears the padding of every RadDropDownButton found in the grid's visual tree.
                foreach (RadDropDownButton item in this.ChildrenOfType<RadDropDownButton>())
                {
                    item.Padding = new Thickness(0, 0, 0, 0);
                }
                // Setting ControlPanelItems to null removes the whole tool bar. The column-list
                // check above then skips the null collection on a later Loaded event.
                if (!IsToolsBoxEnabled)
                    this.ControlPanelItems = null;

                // LoadFromConfig runs after the column list is built and only once. A second
                // Loaded event returns here.
                if (PrimeryOptionLoaded) return;
                this.LoadFromConfig();
                PrimeryOptionLoaded = true;
            };

            this.CellValidating += OnCellValidating;
            this.ColumnDisplayIndexChanged += ColumnDisplayChanged;
            this.ColumnWidthChanged += ColumnDisplayChanged;
            this.ColumnReordered += ColumnDisplayChanged;
            // Keeps ClearFilterButton enabled only while at least one filter is present.
            this.FilterDescriptors.CollectionChanged += FilterDescriptors_CollectionChanged;
            this.RowValidating += DataGridView_RowValidating;
            this.Deleting += DataGridView_Deleting;
            this.InstantRowSaver = (Application.Current.MainWindow.DataContext as ViewModel).CMSDB;
            this.RowEditEnded += DataGridView_RowEditEnded;
        }

        /// <summary>
        /// Acts only for a row of exact type GridViewNewRow that is valid, has a context and whose
        /// operation is not Insert. It detects changes and calls SaveChanges, which saves every
        /// pending change in the shared context, not just this row. A null item, or any exception,
        /// sets IsValid to false and the row stays in edit mode. Exception messages are shown in an
        /// alert.
        /// </summary>
        private void DataGridView_RowValidating(object sender, GridViewRowValidatingEventArgs e)
        {

            if (e.Row.GetType() == typeof(GridViewNewRow))
                if (InstantRowSaver != null && e.IsValid == true && e.EditOperationType != GridViewEditOperationType.Insert)
                {
                    try
                    {
                        if (e.Row.Item != null)
                        {
                            this.InstantRowSaver.ChangeTracker.DetectChanges();
                            if (this.InstantRowSaver.SaveChanges() == 0)
                            {
                            }
                        }
                        else
                            e.IsValid = false;
                    }
                    catch (Exception exp)
                    {
                        RadWindow.Alert(exp.Message);
                        e.IsValid = false;
                    }
                }

        }

        /// <summary>
        /// Asks for confirmation first and cancels the delete if the user declines. With a context
        /// present, only the first of e.Items is deleted. Errors are shown through NotAllowAlert.
        /// </summary>
        private void DataGridView_Deleting(object sender, GridViewDeletingEventArgs e)
        {
            if (!ProviderDialog.DeleteConfirm())
            {
                e.Cancel = true;
                return;
            }

            if (InstantRowSaver != null)
            {
                try
                {
                    if (Delete(e.Items.FirstOrDefault()))
                    {
                    }
                }
                catch (Exception exp)
                {
                    ProviderDialog.NotAllowAlert("Delete", exp.Message);
                }
                // The grid's own removal is always cancelled, even after a successful delete.
                // Rebind then reloads the rows from the source. Without a context, the grid's
                // default delete goes ahead.
                e.Cancel = true;
                Rebind();
            }
        }


        private void FilterDescriptors_CollectionChanged(object sender, System.Collections.Specialized.NotifyCollectionChangedEventArgs e)
        {
            if (FilterDescriptors.Count == 0)
            {
                ClearFilterButton.IsEnabled = false;
            }
            else
            {
                ClearFilterButton.IsEnabled = true;
            }
        }

        /// <summary>
        /// Handles column reorder, resize and display-index changes. It saves the layout only while
        /// the grid is visible and both SettingID and GridSettingElement are set. Changes made
        /// while the grid is hidden are not written.
        /// </summary>
        private void ColumnDisplayChanged(object sender, System.EventArgs e)
        {
            if (SettingID != null & GridSettingElement != null)
            {
                if (this.IsVisible)
                {
                    SaveGridSetting(null);
                }
            }
        }

        #region Xml_Write_Read_Scheam
        public System.Xml.Schema.XmlSchema GetSchema()
        {
            return null;
        }

        /// <summary>
        /// Reads the child of GridSettingElement named by SettingID into the columns through
        /// ReadXml. It does nothing when SettingID is empty or GridSettingElement is null.
        /// </summary>
        public void LoadFromConfig()
        {
            if ((SettingID == null) || SettingID == string.Empty)
            {

            }
            else
            {
                if (GridSettingElement != null)
                {
                    if (GridSettingElement.Elements().Contains(new XElement(SettingID), new xmlComparer()))
                    {

                      
                        XElement element = GridSettingElement.Element(SettingID);
                        // ReadXml can throw on malformed or unexpected settings. Here the
                        // exception is shown in an alert.
                        try
                        {
                            // CreateReader starts before the element, and ReadXml's first Read
                            // moves onto it.
                            this.ReadXml(element.CreateReader());
                        }
                        catch (Exception exp)
                        {
                            RadWindow.Alert(exp.Message);
                        }


                    }
                }
            }


        }


        private DelegateCommand SaveGridSettingCommand => new DelegateCommand(SaveGridSetting);


        /// <summary>
        /// Shows any exception from SetToConfig in an alert instead of throwing. The argument is
        /// ignored, which lets the method serve as a command handler.
        /// </summary>
        public void SaveGridSetting(object o)
        {
            try
            {
                this.SetToConfig();
            }
            catch (Exception e)
            {
                DialogParameters dialogParameters = new DialogParameters
                {
                    Content = e.Message,
                    Header = "Alert"
                };
                RadWindow.Alert(dialogParameters);
            }
        }


        /// <summary>
        /// Reuses the child element named by SettingID or appends a new one, then rewrites it with
        /// WriteXml. RemoveAll drops old attributes and column entries first, so a removed column
        /// leaves nothing behind. Only the in-memory XElement is changed.
        /// </summary>
        public void SetToConfig()
        {
            if ((SettingID == null) || SettingID == string.Empty)
            {
            }
            else
            {
                if (GridSettingElement != null)
                {
                    XElement element;
                    if (GridSettingElement.Elements().Contains(new XElement(SettingID), new xmlComparer()))
                    {

                        element = GridSettingElement.Element(SettingID);
                        element.RemoveAll();
                    }
                    else
                    {
                        element = new XElement(SettingID);
                        GridSettingElement.Add(element);
                    }

                   

                    // WriteXml closes this writer at its end, which completes the element's
                    // content.
                    this.WriteXml(element.CreateWriter());
                }
            }
        }

        //be carefull this function throw Exception, and must be called in try catch bloc
        public void ReadXml(System.Xml.XmlReader reader)
        {
            // Moves onto the SettingID element, then consumes its start tag and the Columns start
            // tag. The loop runs Columns.Count times and applies element i's attributes to
            // Columns[i] by position. The element name only has to match some column, so the saved
            // order must follow the Columns order, as WriteXml writes it. For example, Name
            // Width="120" IsVisible="true" DisplayIndex="0" sets Columns[0] to a width of 120,
            // visible, at display index 0.
            reader.Read();
            reader.ReadStartElement(SettingID);
            reader.ReadStartElement("Columns");
            for (int i = 0; i < Columns.Count; i++)
            {
                if (Columns[reader.Name] != null && reader.NodeType == System.Xml.XmlNodeType.Element)
                {
                    // A missing or read-only property ends reading for this element, and its later
                    // attributes are not applied.
                    while (reader.MoveToNextAttribute())
                    {
                        PropertyInfo propertyInfo = this.Columns[i].GetType().GetProperty(reader.Name, BindingFlags.Public | BindingFlags.Instance);

                        if (null == propertyInfo || !propertyInfo.CanWrite)
                        {
                            break;
                        }
                        // Width needs a GridViewLength, which ReadContentAs cannot produce, so the
                        // number is read as a double and wrapped. Other attributes are converted
                        // to the property's type, such as bool or int.
                        if (propertyInfo.Name == "Width")
                        {
                            GridViewLength value = new GridViewLength(reader.ReadContentAsDouble());
                            propertyInfo.SetValue(this.Columns[i], value , null);
                        }
                        else
                            propertyInfo.SetValue(this.Columns[i], reader.ReadContentAs(propertyInfo.PropertyType, null), null);

                  
                    }
                }
                // Moves past the current column element to the next one. A skipped element still
                // uses up one pass of the loop.
                reader.Read();
            }
        }

        /// <summary>
        /// Writes one element per column, named by UniqueName, so each UniqueName must be a valid
        /// XML name. Width is the displayed width in invariant culture, so a star or auto width is
        /// stored as its current pixel value. IsVisible is lower-cased so ReadContentAs can parse
        /// it as an XML boolean. The writer is closed at the end.
        /// </summary>
        public void WriteXml(System.Xml.XmlWriter writer)
        {
            writer.WriteStartElement("Columns");
            foreach (GridViewColumn column in Columns)
            {
                writer.WriteStartElement(column.UniqueName);
                writer.WriteAttributeString("Width", column.Width.DisplayValue.ToString(System.Globalization.CultureInfo.InvariantCulture));
                writer.WriteAttributeString("IsVisible", column.IsVisible.ToString().ToLower());
                writer.WriteAttributeString("DisplayIndex", column.DisplayIndex.ToString());
                writer.WriteEndElement();
            }

            writer.WriteEndElement();
            writer.Close();
        }
        #endregion
        private void Reload(object o)
        {
            this.Rebind();
        }
        /// <summary>
        /// The button disables itself after saving.
        /// </summary>
        private void SaveSettingButton_Click(object s, RoutedEventArgs e)
        {
            SaveGridSetting(null);
            this.SaveSettingButton.IsEnabled = false;
        }
        /// <summary>
        /// Clearing the filters raises CollectionChanged, whose handler then disables this button.
        /// </summary>
        private void ClearFliterButton_Click(object s, RoutedEventArgs e)
        {
            this.FilterDescriptors.Clear();
        }

        private void Checked_Event(object s, RoutedEventArgs e)
        {
            this.FilteringMode = FilteringMode.Popup;
        }

        private void UnChecked_Event(object s, RoutedEventArgs e)
        {
            this.FilteringMode = FilteringMode.FilterRow;
        }

        private void ExportToExcel(object s) => ExportToExcel();

        /// <summary>
        /// Asks for a target file, then exports the grid with its column headers, column footers
        /// and group footers. With extension xlsx, the format string gives the filter "Excel files
        /// (.xlsx)|.xlsx|All files (.)|.". The stream is disposed after the export, and nothing
        /// happens if the dialog is cancelled.
        /// </summary>
        private void ExportToExcel()
        {
            string extension = "xlsx";
            Microsoft.Win32.SaveFileDialog dialog = new Microsoft.Win32.SaveFileDialog()
            {
                DefaultExt = extension,
                Filter = string.Format("{1} files (.{0})|.{0}|All files (.)|.", extension, "Excel"),
                FilterIndex = 1
            };
            if (dialog.ShowDialog() == true)
            {
                using (Stream stream = dialog.OpenFile())
                {
                    this.ExportToXlsx(stream, new GridViewDocumentExportOptions()
                    {
                        ShowColumnFooters = true,
                        ShowColumnHeaders = true,
                        ShowGroupFooters = true
                    });
                }
            }
        }


        /// <summary>
        /// EntityCustom mode deletes with a raw SQL statement. The table name is the entity's [Table] or
        /// CLR type name, with proxy types unwrapped by GetObjectType, and the key value is passed as a
        /// parameter. Other modes use the context's own Delete. A result of false or zero affected
        /// rows is raised as an exception.
        /// </summary>
        public bool Delete(object Item)
        {
            bool returnVal = false;
            try
            {
                if (this.UpdateMode == CMSDataGridUpdateMode.EntityCustom)
                {
                    string Primary = InstantRowSaver.GetPrimkeyOfentity(Item);
                    Type enType = ObjectContext.GetObjectType(Item.GetType());
                    string enName = CMSDBEntities.GetTableName(enType) ?? enType.Name;
                    if (enName != null && Primary != null)
                    {
                        // For example, table Orders with key ID gives "Delete from Orders Where
                        // ID=@ID".
                        string Command = $"Delete from {enName}" + " Where " + Primary + "=@" + Primary;
                        // The key value is read by reflection from the property named like the
                        // key. A null key is sent as DBNull.
                        object keyValue = Item.GetType().GetProperty(Primary).GetValue(Item);

                        // ExecuteSqlCommand returns the number of affected rows, and zero counts
                        // as a failed delete.
                        int DeleteResult = this.InstantRowSaver.Database.ExecuteSqlCommand(Command, new System.Data.SQLite.SQLiteParameter("@" + Primary, keyValue ?? DBNull.Value));
                        if (!(returnVal = (DeleteResult != 0)))
                        {
                            throw new Exception("Delete not Done");
                        }

                        this.InstantRowSaver.Entry(Item).Reload();
                    }
                }
                else
                {
                    this.InstantRowSaver.ChangeTracker.DetectChanges();
                    if (!(returnVal = this.InstantRowSaver.Delete(Item)))
                    {
                        throw new Exception("Delete not Done");
                    }

                }
            }
            catch (Exception E)
            {
                // Errors go back to the caller. DataGridView_Deleting catches them and shows an
                // alert.
                throw E;
            }
            // Reached only on success, so the grid is rebound after a delete.
            this.Rebind();
            return returnVal;
        }

        /// <summary>
        /// SQL run by Update in modes other than EntityAuto and EntityCustom. CMSAuto rebuilds it
        /// through AutoSetUpdateQuery, while the other SQL modes use it as it was set.
        /// </summary>
        public string UpdateQurey { get; set ; }

    

        /// <summary>
        /// Acts only when the entity's entry is Modified. Otherwise it returns false and throws
        /// nothing. In the two entity modes a failed update cancels the row edit. In every mode a
        /// failure throws "Update not Done" to the caller, which is RowEditEnded.
        /// </summary>
        public bool Update(object Item)
        {
            bool success = false;
            if (InstantRowSaver.Entry(Item).State == System.Data.Entity.EntityState.Modified)
            {
                try
                {
                    if (this.UpdateMode == CMSDataGridUpdateMode.EntityAuto)
                    {

                        // Only EntityAuto scans for changes. EntityCustom relies on
                        // OnCellValidating having marked the edited properties as modified.
                        this.InstantRowSaver.ChangeTracker.DetectChanges();

                        success = this.InstantRowSaver.Update(Item);

                        if (!success)
                        {
                            this.RowInEditMode.CancelEdit();
                        }

                    }
                    else if (this.UpdateMode == CMSDataGridUpdateMode.EntityCustom)
                    {

                        success = this.InstantRowSaver.Update(Item);
                        if (!success)
                        {
                            this.RowInEditMode.CancelEdit();
                        }
                    }
                    else
                    {
                       

                        if (this.UpdateMode == CMSDataGridUpdateMode.CMSAuto)
                            AutoSetUpdateQuery(Item);

                        // A non-zero count of affected rows counts as success.
                        success = this.InstantRowSaver.Database.ExecuteSqlCommand(UpdateQurey, UpdateParameters.ToArray()) != 0;
                    }

                    if (!success)
                    {
                        throw new Exception("Update not Done");
                    }
                }
                catch(Exception E)
                {
                    throw E;
                }
            }
            return success;
        }
        
        public void AutoSetUpdateQuery(object itemarg)
        {

            var keyProperty = CMSDBEntities.GetObjectKeyPropery(itemarg.GetType());
            var TableName = CMSDBEntities.GetTableName(itemarg.GetType());
            if (this.UpdateMode == CMSDataGridUpdateMode.CMSAuto && TableName != null && keyProperty !=null)
            {
                UpdateQurey = "Update " + TableName + " Set ";
                UpdateParameters.Clear();
        
                while (EditCellStack.Count > 0)
                {
                    bool repet = false;
                    CellEdited cell = EditCellStack.Pop();

                    // A column that already has a parameter is skipped, so only the first-popped,
                    // most recent edit of each column is used.
                    foreach (var item in UpdateParameters)
                    {
                        if (cell.CollumnName == null || item.ParameterName == '@' + cell.CollumnName)
                        {
                            repet = true;
                            break;
                        }
                    }
                    if (repet) continue;

                    object forType = (cell.NewData ?? cell.OldData);
                    // A cell whose old and new values are both null is skipped. The loop goes on
                    // with the edits still on the stack.
                    if (forType == null)
                        continue;
                    // A simple-typed value binds directly, and a null new value is sent as DBNull.
                    if (CMSDBEntities.simpleTypes.Contains(forType.GetType()))
                    {

                        string paramName = '@' + cell.CollumnName;

                        this.UpdateParameters.Add(new SqlParameter(paramName, cell.NewData ?? DBNull.Value));
                        this.UpdateQurey += cell.CollumnName + "=" + paramName + ",";
                    }
                    else
                    {
                        // The value is an entity. The code finds a foreign-key association whose
                        // from-role name starts the value's type name and whose to-role name
                        // starts the row type name. For example, an Order row set to a Customer
                        // yields CustomerID=@Customer, with the customer's key as the value. If
                        // several associations match, the one whose FK name contains the column
                        // name wins. If none match, First throws to Update's caller.
                        var workspace = ((System.Data.Entity.Infrastructure.IObjectContextAdapter)InstantRowSaver).ObjectContext.MetadataWorkspace;
                        var assosItem = workspace.GetItems<System.Data.Entity.Core.Metadata.Edm.AssociationType>(System.Data.Entity.Core.Metadata.Edm.DataSpace.CSpace).Where(m => m.IsForeignKey).ToList();

                        var associations = assosItem.Where(x => forType.GetType().Name.StartsWith(x.ReferentialConstraints[0].FromRole.Name) && itemarg.GetType().Name.StartsWith(x.ReferentialConstraints[0].ToRole.Name));


                        string propName = associations.First().ReferentialConstraints.First().FromProperties.First().Name;
                        string fieldName = associations.First().ReferentialConstraints.First().ToProperties.First().Name;
                        if (associations.Count() > 1)
                        {
                            foreach (var ascItem in associations)
                            {
                                if (ascItem.ReferentialConstraints.First().ToProperties.First().Name.Contains(cell.CollumnName))
                                {
                                    fieldName = ascItem.ReferentialConstraints.First().ToProperties.First().Name;
                                    break;
                                }
                            }
                        }

                        object paramValueArg = cell.NewData != null ? forType.GetType().GetProperty(propName).GetValue(cell.NewData) : DBNull.Value;


                        // The parameter is typed Int, so the referenced key must convert to an
                        // integer.
                        this.UpdateParameters.Add(new SqlParameter("@" + cell.CollumnName, SqlDbType.Int) { Value = paramValueArg });
                        this.UpdateQurey += fieldName + "=@" + cell.CollumnName + ",";
                    }
                }
                // Removes the comma left after the last SET clause.
                if (this.UpdateQurey.EndsWith(","))
                {
                    this.UpdateQurey = this.UpdateQurey.Substring(0, this.UpdateQurey.Length - 1);
                }

                // The "_Key" suffix keeps the key parameter from clashing with a SET parameter for
                // the same column.
                string keyParamName = "@" + keyProperty.Name + "_Key";
                this.UpdateParameters.Add(new SqlParameter(keyParamName, itemarg.GetType().GetProperty(keyProperty.Name).GetValue(itemarg) ?? DBNull.Value));
                this.UpdateQurey += " Where " + keyProperty.Name + "=" + keyParamName;
            }
        }


        #region EditExpressionEditor
        /// <summary>
        /// Needs at least one row to learn the entity type, with proxy types unwrapped. An instance
        /// of that type, made by its parameterless constructor, is given to the editor as its Item.
        /// The dialog is 600 wide and at most 600 high. On OK, an expression of type
        /// Expression&lt;Func&lt;T,bool&gt;&gt; is wrapped in a FilterDescriptor&lt;T&gt; and
        /// added, unless an equal descriptor is already present.
        /// </summary>
        private void EditExpressionButton_Click(object s, RoutedEventArgs e)
        {
            if (Items.Count > 0)
            {

                Type objtype = ObjectContext.GetObjectType(Items[0].GetType());
                expressionEditor.Item = (System.Activator.CreateInstance(objtype));


                Style confirmStyle = new Style(typeof(RadConfirm));


                confirmStyle.Setters.Add(new Setter(FrameworkElement.WidthProperty, (double)600));
                confirmStyle.Setters.Add(new Setter(FrameworkElement.MaxHeightProperty, (double)600));

                Telerik.Windows.Controls.DialogParameters dialogParameters = new Telerik.Windows.Controls.DialogParameters()
                {


                    Content = expressionEditor,
                    ContentStyle = confirmStyle,
                    Closed = delegate (object sender, Telerik.Windows.Controls.WindowClosedEventArgs closedArgs)
                    {
                        if (closedArgs.DialogResult == true)
                        {
                            // Builds Expression<Func<T,bool>> for the row type T, so the editor's
                            // result can be matched by its full type name.
                            Type newType = typeof(Func<,>);
                            Type result = newType.MakeGenericType(objtype, typeof(bool));

                            Type newType1 = typeof(System.Linq.Expressions.Expression<>);
                            Type result1 = newType1.MakeGenericType(result);

                            if (expressionEditor.Expression != null && expressionEditor.Expression.GetType().FullName == result1.FullName)
                            {
                                // FilterDescriptor<T> is made by reflection because T is known
                                // only at run time.
                                Type FilterDescType = typeof(FilterDescriptor<>);

                                var typedFilterDescriptor = FilterDescType.MakeGenericType(objtype);

                                var instance = Activator.CreateInstance(typedFilterDescriptor);

                                PropertyInfo propertyInfo = typedFilterDescriptor.GetProperty("FilteringExpression");
                                propertyInfo.SetValue(instance, expressionEditor.Expression);
                                if (!this.FilterDescriptors.Contains(instance as IFilterDescriptor))
                                {
                                    FilterDescriptors.Add(instance as IFilterDescriptor);
                                }
                            }
                        }
                    },


                    Header = "Espression"
                };

                RadWindow.Confirm(dialogParameters);
            }
        }
        #endregion
    }
}
