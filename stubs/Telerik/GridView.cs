// Stand-in for Telerik UI for WPF: RadGridView, its columns, rows and event arguments, as a plain WPF list.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.IO;
using System.Linq;
using System.Windows;
using System.Windows.Controls;
using System.Windows.Data;
using Telerik.Windows.Controls.GridView;
using Telerik.Windows.Data;

namespace Telerik.Windows.Controls
{
    public enum GridViewValidationMode { Default, InEditMode, InViewMode, None }

    public enum GridViewRowEditAction { Cancel, Commit }

    public enum GridViewEditOperationType { None, Edit, Insert }

    public struct GridViewLength
    {
        public GridViewLength(double value) { DisplayValue = value; }
        public double DisplayValue { get; }
    }

    public class GridViewColumn : DependencyObject
    {
        public string UniqueName { get; set; }
        public object Header { get; set; }
        public GridViewLength Width { get; set; }
        public bool IsVisible { get; set; } = true;
        public int DisplayIndex { get; set; }
        public DataTemplate CellTemplate { get; set; }
        public string FilterMemberPath { get; set; }
        public string SortMemberPath { get; set; }
    }

    public class GridViewDataColumn : GridViewColumn
    {
        public BindingBase DataMemberBinding { get; set; }
    }

    public class GridViewColumnCollection : ObservableCollection<GridViewColumn>
    {
        public GridViewColumn this[string uniqueName] => this.FirstOrDefault(c => c.UniqueName == uniqueName);
    }

    /// <summary>A list of rows (plain ListBox) with the grid's members.</summary>
    public class RadGridView : ListBox, INotifyPropertyChanged
    {
        public RadGridView()
        {
            FilterDescriptors.CollectionChanged += (s, e) => ApplyFilters();
        }

        public GridViewColumnCollection Columns { get; } = new GridViewColumnCollection();
        public ObservableCollection<ControlPanelItem> ControlPanelItems { get; set; } = new ObservableCollection<ControlPanelItem>();
        public ObservableCollection<IFilterDescriptor> FilterDescriptors { get; } = new ObservableCollection<IFilterDescriptor>();
        public bool IsFilteringAllowed { get; set; } = true;
        public bool FilteringDropDownStaysOpen { get; set; }
        public FilteringMode FilteringMode { get; set; }
        public GridViewValidationMode ValidatesOnDataErrors { get; set; }
        public bool AutoGenerateColumns { get; set; } = true;
        public bool IsReadOnly { get; set; }
        public DataTemplate RowDetailsTemplate { get; set; }
        public GridViewRowDetailsVisibilityMode RowDetailsVisibilityMode { get; set; }
        public object RowDetailsProvider => this;
        /// <summary>
        /// Here this is always the same fixed row and is never null, whereas Telerik gives null
        /// while no row is being edited.
        /// </summary>
        public GridViewRow RowInEditMode { get; } = new GridViewRow();

        public event EventHandler<GridViewCellValidatingEventArgs> CellValidating;
        public event EventHandler<GridViewRowValidatingEventArgs> RowValidating;
        public event EventHandler<GridViewRowEditEndedEventArgs> RowEditEnded;
        public event EventHandler<GridViewDeletingEventArgs> Deleting;
        public event EventHandler<GridViewAddingNewEventArgs> AddingNewDataItem;
        public event EventHandler<GridViewBeginningEditRoutedEventArgs> BeginningEdit;
        public event EventHandler<EventArgs> ColumnDisplayIndexChanged;
        public event EventHandler<EventArgs> ColumnWidthChanged;
        public event EventHandler<EventArgs> ColumnReordered;
        public event PropertyChangedEventHandler PropertyChanged;

        protected void OnPropertyChanged(string propertyName) => PropertyChanged?.Invoke(this, new PropertyChangedEventArgs(propertyName));

        /// <summary>
        /// Columns, widths, row details and filtering options are only stored in this stub, which
        /// shows its rows as plain ListBox items, whereas Telerik lays the grid out by its columns.
        /// </summary>
        public void Rebind() => Items.Refresh();

        // Keeps the rows that every descriptor accepts.
        private void ApplyFilters()
        {
            if (FilterDescriptors.Count == 0)
                Items.Filter = null;
            else
                Items.Filter = item => FilterDescriptors.All(f => f.SatisfiesFilter(item));
        }

        public void ExportToXlsx(Stream stream, GridViewDocumentExportOptions options)
        {
            // This stub always throws, whereas Telerik writes the grid to the stream as an xlsx
            // workbook.
            throw new NotSupportedException("Stand-in grid: no xlsx export.");
        }
    }
}

namespace Telerik.Windows.Controls.GridView
{
    public enum FilteringMode { Popup, FilterRow }

    public enum GridViewRowDetailsVisibilityMode { Collapsed, Visible, VisibleWhenSelected }

    public class GridViewDocumentExportOptions
    {
        public bool ShowColumnFooters { get; set; }
        public bool ShowColumnHeaders { get; set; }
        public bool ShowGroupFooters { get; set; }
    }

    public class GridViewRowItem : ContentControl
    {
        public object Item { get; set; }
    }

    public class GridViewRow : GridViewRowItem
    {
        public void CancelEdit() { }
    }

    public class GridViewNewRow : GridViewRowItem { }

    public class GridViewCell : ContentControl
    {
        public GridViewColumn Column { get; set; }
        public GridViewRow ParentRow { get; set; }
    }

    public class GridViewAddingNewEventArgs : CancelEventArgs
    {
        public object NewObject { get; set; }
    }

    public class GridViewBeginningEditRoutedEventArgs : RoutedEventArgs
    {
        public GridViewRowItem Row { get; set; }
    }

    public class GridViewRowDetailsEventArgs : EventArgs
    {
        public FrameworkElement DetailsElement { get; set; }
    }

    public class GridViewSearchingEventArgs : CancelEventArgs { }

    public class GridViewDeletingEventArgs : CancelEventArgs
    {
        public IEnumerable<object> Items { get; set; }
    }

    public class GridViewRowValidatingEventArgs : EventArgs
    {
        public GridViewRowItem Row { get; set; }
        public bool IsValid { get; set; } = true;
        public GridViewEditOperationType EditOperationType { get; set; }
    }
}

namespace Telerik.Windows.Controls
{
    public class GridViewCellValidatingEventArgs : EventArgs
    {
        public GridViewCell Cell { get; set; }
        public GridViewRowItem Row { get; set; }
        public object OldValue { get; set; }
        public object NewValue { get; set; }
        public bool IsValid { get; set; } = true;
        public string ErrorMessage { get; set; }
    }

    public class GridViewRowEditEndedEventArgs : EventArgs
    {
        public GridViewRowItem Row { get; set; }
        public GridViewRowEditAction EditAction { get; set; }
        public GridViewEditOperationType EditOperationType { get; set; }
    }

    /// <summary>Shows the row details of the grid it is given.</summary>
    public class DetailsPresenter : ContentControl
    {
        public static readonly DependencyProperty DetailsProviderProperty =
            DependencyProperty.Register("DetailsProvider", typeof(object), typeof(DetailsPresenter), new PropertyMetadata(null));

        public object DetailsProvider
        {
            get { return GetValue(DetailsProviderProperty); }
            set { SetValue(DetailsProviderProperty, value); }
        }
    }
}
