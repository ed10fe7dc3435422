// Stand-in for Infragistics.Win.UltraWinGrid: a data grid built on DataGridView that binds lists, DataTables and BindingSources and raises the row and cell events.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinGrid
{
    public enum ViewStyleBand { Default, Vertical, Horizontal, OutlookGroupBy }

    public enum CellClickAction { Default, Edit, EditAndSelectText, RowSelect, CellSelect, ActivateOnly }

    public enum AllowAddNew { Default, Yes, No, TemplateOnBottom, TemplateOnTop, FixedAddRowOnTop, FixedAddRowOnBottom }

    public enum AutoFitStyle { None, ResizeAllColumns, ExtendLastColumn }

    public enum ScrollBounds { ScrollToLastItem, ScrollToFill }

    public enum ScrollStyle { Deferred, Immediate }

    public enum HeaderClickAction { Default, Select, SortSingle, SortMulti, ExternalSortSingle, ExternalSortMulti }

    public enum SortIndicator { Default, None, Ascending, Descending, Disabled }

    public enum RowLayoutStyle { None, ColumnLayout, GroupLayout }

    public enum LabelPosition { Default, None, Top, Bottom, Left, Right, LabelOnly }

    public enum ButtonDisplayStyle { OnMouseEnter, Always, OnCellActivate, OnRowActivate }

    public enum ColumnStyle { Default, Edit, EditButton, CheckBox, TriStateCheckBox, DropDown, DropDownList, DropDownValidate, Button, DropDownCalendar, Date, DateTime, Integer, Double, Currency, Image }

    /// <summary>Position and span of a column in a row layout (kept; the grid shows plain columns).</summary>
    public class RowLayoutColumnInfo
    {
        public LabelPosition LabelPosition { get; set; }
        public int OriginX { get; set; }
        public int OriginY { get; set; }
        public int ParentGroupIndex { get; set; }
        public string ParentGroupKey { get; set; }
        public Size PreferredCellSize { get; set; }
        public Size PreferredLabelSize { get; set; }
        public int SpanX { get; set; }
        public int SpanY { get; set; }
    }

    /// <summary>Position and span of a group in a row layout (kept).</summary>
    public class RowLayoutGroupInfo
    {
        public int LabelSpan { get; set; }
        public int OriginX { get; set; }
        public int OriginY { get; set; }
        public Size PreferredLabelSize { get; set; }
        public int SpanX { get; set; }
        public int SpanY { get; set; }
    }

    public class HeaderBase
    {
        public string Caption { get; set; }
        public Appearance Appearance { get; set; }
    }

    public class ColumnHeader : HeaderBase
    {
        public int VisiblePosition { get; set; }
    }

    public class GroupHeader : HeaderBase { }

    /// <summary>
    /// A grid column. Columns the designer lays out give the look (caption, position, hidden,
    /// width, format, style); at binding each is joined to the data field of the same key, and
    /// one made as unbound (key, 0) keeps its own values per row.
    /// </summary>
    public class UltraGridColumn
    {
        public UltraGridColumn(string key) : this(key, -1) { }

        public UltraGridColumn(string key, int position)
        {
            Key = key;
            IsUnbound = position >= 0;
            Header.VisiblePosition = -1;
        }

        /// <summary>
        /// The value list and sort indicator position are dropped. The sort indicator is stored,
        /// but no shown code reads it, so rows keep the order of the data source and cells get no
        /// drop-down list. In Infragistics the sort indicator sorts the band's rows and the value
        /// list fills the cell's drop-down.
        /// </summary>
        public UltraGridColumn(string key, int position, object valueList, int sortIndicatorPosition, SortIndicator sortIndicator, bool hidden)
            : this(key, position)
        {
            SortIndicator = sortIndicator;
            Hidden = hidden;
        }

        public string Key { get; set; }
        public bool Hidden { get; set; }
        public int Width { get; set; }
        public string Format { get; set; }
        public Type DataType { get; set; }
        public ColumnStyle Style { get; set; }
        public ButtonDisplayStyle ButtonDisplayStyle { get; set; }
        public DefaultableBoolean AllowRowFiltering { get; set; }
        internal SortIndicator SortIndicator { get; set; }
        public ColumnHeader Header { get; } = new ColumnHeader();
        public RowLayoutColumnInfo RowLayoutColumnInfo { get; } = new RowLayoutColumnInfo();
        public Appearance CellAppearance { get; set; }

        private Appearance _cellButtonAppearance;
        public Appearance CellButtonAppearance
        {
            get { return _cellButtonAppearance ?? (_cellButtonAppearance = new Appearance()); }
            set { _cellButtonAppearance = value; }
        }

        internal bool IsUnbound { get; }
        internal PropertyDescriptor Property { get; set; }
        internal DataGridViewColumn GridColumn { get; set; }
        internal int Order { get; set; }

        internal bool IsCheckBox
        {
            get
            {
                if (Style == ColumnStyle.CheckBox || Style == ColumnStyle.TriStateCheckBox) return true;
                if (Style != ColumnStyle.Default) return false;
                return ValueType == typeof(bool);
            }
        }

        /// <summary>The type of the values: the data field's type, else the DataType set.</summary>
        internal Type ValueType
        {
            get
            {
                var type = Property != null ? Property.PropertyType : DataType;
                return type == null ? null : Nullable.GetUnderlyingType(type) ?? type;
            }
        }

        /// <summary>Brings a value given for this column to the column's type.</summary>
        internal object Convert(object value)
        {
            var type = ValueType;
            if (value == null || value == DBNull.Value || type == null) return value;
            if (type.IsInstanceOfType(value)) return value;
            if (type == typeof(bool) && value is CheckState) return (CheckState)value == CheckState.Checked;
            if (value is string && string.IsNullOrEmpty((string)value) && type != typeof(string)) return null;
            if (type.IsEnum) return Enum.ToObject(type, value);
            try
            {
                return System.Convert.ChangeType(value, type, System.Globalization.CultureInfo.CurrentCulture);
            }
            catch (Exception)
            {
                return value;
            }
        }
    }

    public class UltraGridGroup
    {
        public UltraGridGroup(string key, int id) { Key = key; }

        public string Key { get; set; }
        public GroupHeader Header { get; } = new GroupHeader();
        public Appearance CellAppearance { get; set; }
        public RowLayoutGroupInfo RowLayoutGroupInfo { get; } = new RowLayoutGroupInfo();
    }

    public class ColumnsCollection : IEnumerable<UltraGridColumn>
    {
        private readonly List<UltraGridColumn> _columns = new List<UltraGridColumn>();

        public void AddRange(object[] columns)
        {
            foreach (var c in columns.OfType<UltraGridColumn>()) Add(c);
        }

        internal void Add(UltraGridColumn column)
        {
            _columns.Add(column);
        }

        internal UltraGridColumn Find(string key)
        {
            return KeyedItems.Find(_columns, c => c.Key, key);
        }

        internal void Clear() { _columns.Clear(); }

        public IEnumerator<UltraGridColumn> GetEnumerator() { return _columns.GetEnumerator(); }

        IEnumerator IEnumerable.GetEnumerator() { return GetEnumerator(); }
    }

    public class GroupsCollection : List<UltraGridGroup> { }

    /// <summary>A band: the column layout of one level of rows.</summary>
    public class UltraGridBand
    {
        /// <summary>
        /// The parent index is ignored here, and the grid reads only the first band in
        /// BandsSerializer. Child bands from the designer therefore show no rows. In Infragistics
        /// the index names the band's parent, and child bands show nested rows beneath it.
        /// </summary>
        public UltraGridBand(string key, int parentIndex) { Key = key; }

        public string Key { get; set; }
        public ColumnsCollection Columns { get; } = new ColumnsCollection();
        public GroupsCollection Groups { get; } = new GroupsCollection();
        public RowLayoutStyle RowLayoutStyle { get; set; }
    }

    public class BandsCollection : List<UltraGridBand> { }

    public class GroupByBox
    {
        public Appearance Appearance { get; set; }
        public Appearance BandLabelAppearance { get; set; }
        public Appearance PromptAppearance { get; set; }
        public UIElementBorderStyle BorderStyle { get; set; }
        public bool Hidden { get; set; }
    }

    /// <summary>Grid-wide defaults; the grid reads them when it lays out its rows.</summary>
    public class UltraGridOverride
    {
        public Appearance ActiveCellAppearance { get; set; }
        public Appearance ActiveRowAppearance { get; set; }
        public Appearance CardAreaAppearance { get; set; }
        public Appearance CellAppearance { get; set; }
        public Appearance GroupByRowAppearance { get; set; }
        public Appearance HeaderAppearance { get; set; }
        public Appearance RowAppearance { get; set; }
        public Appearance TemplateAddRowAppearance { get; set; }
        public AllowAddNew AllowAddNew { get; set; }
        public DefaultableBoolean AllowDelete { get; set; }
        public DefaultableBoolean AllowUpdate { get; set; }
        public UIElementBorderStyle BorderStyleCell { get; set; }
        public UIElementBorderStyle BorderStyleRow { get; set; }
        public CellClickAction CellClickAction { get; set; }
        public int CellPadding { get; set; }
        public HeaderClickAction HeaderClickAction { get; set; }
        public HeaderStyle HeaderStyle { get; set; }
        public DefaultableBoolean RowSelectors { get; set; }
    }

    public class UltraGridLayout
    {
        public Appearance Appearance { get; set; }
        public AutoFitStyle AutoFitStyle { get; set; }
        public BandsCollection BandsSerializer { get; } = new BandsCollection();
        public UIElementBorderStyle BorderStyle { get; set; }
        public DefaultableBoolean CaptionVisible { get; set; }
        public GroupByBox GroupByBox { get; } = new GroupByBox();
        public int MaxColScrollRegions { get; set; }
        public int MaxRowScrollRegions { get; set; }
        public UltraGridOverride Override { get; } = new UltraGridOverride();
        public ScrollBounds ScrollBounds { get; set; }
        public ScrollStyle ScrollStyle { get; set; }
        public ViewStyleBand ViewStyleBand { get; set; }
    }

    /// <summary>One cell: the value of a column in a row.</summary>
    public class UltraGridCell
    {
        private Appearance _appearance;
        private object _unboundValue;

        internal UltraGridCell(UltraGridRow row, UltraGridColumn column)
        {
            Row = row;
            Column = column;
            if (column.Property == null && column.ValueType != null && column.ValueType.IsValueType)
                _unboundValue = Activator.CreateInstance(column.ValueType);
        }

        public UltraGridRow Row { get; }

        public UltraGridColumn Column { get; }

        public ColumnStyle StyleResolved
        {
            get
            {
                if (Column.Style != ColumnStyle.Default) return Column.Style;
                return Column.IsCheckBox ? ColumnStyle.CheckBox : ColumnStyle.Edit;
            }
        }

        public object Value
        {
            get
            {
                if (Column.Property != null && Row.ListObject != null) return Column.Property.GetValue(Row.ListObject);
                return _unboundValue;
            }
            set { SetValue(value, false); }
        }

        /// <summary>Sets the value (brought to the column's type) in the row's data object or the unbound store, and shows it.</summary>
        public void SetValue(object value, bool storeInUndo)
        {
            var converted = Column.Convert(value);
            if (Column.Property != null && Row.ListObject != null)
            {
                if (!Column.Property.IsReadOnly) Row.Grid.WriteToSource(() => Column.Property.SetValue(Row.ListObject, converted));
            }
            else
            {
                _unboundValue = converted;
            }
            Row.Grid.ShowCell(this);
        }

        public Appearance Appearance
        {
            get
            {
                if (_appearance == null)
                {
                    _appearance = new Appearance();
                    _appearance.Changed += (s, e) => Row.Grid.ShowCell(this);
                }
                return _appearance;
            }
        }

        internal bool HasAppearance { get { return _appearance != null; } }
    }

    public class CellsCollection : IEnumerable<UltraGridCell>
    {
        private readonly List<UltraGridCell> _cells = new List<UltraGridCell>();

        internal void Add(UltraGridCell cell) { _cells.Add(cell); }

        public UltraGridCell this[string key]
        {
            get
            {
                var cell = Find(key);
                if (cell == null) throw new ArgumentException("Key not found: " + key, "key");
                return cell;
            }
        }

        internal UltraGridCell this[UltraGridColumn column] { get { return _cells.First(c => c.Column == column); } }

        public bool Exists(string key) { return Find(key) != null; }

        private UltraGridCell Find(string key)
        {
            return KeyedItems.Find(_cells, c => c.Column.Key, key);
        }

        public IEnumerator<UltraGridCell> GetEnumerator() { return _cells.GetEnumerator(); }

        IEnumerator IEnumerable.GetEnumerator() { return GetEnumerator(); }
    }

    /// <summary>One row: the data object it shows, its cells and its look.</summary>
    public class UltraGridRow
    {
        private bool _hidden;
        private Appearance _cellAppearance;

        internal UltraGridRow(UltraGrid grid, object listObject, int index)
        {
            Grid = grid;
            ListObject = listObject;
            Index = index;
        }

        internal UltraGrid Grid { get; }

        internal DataGridViewRow GridRow { get; set; }

        public object ListObject { get; }

        public int Index { get; }

        public CellsCollection Cells { get; } = new CellsCollection();

        public bool Hidden
        {
            get { return _hidden; }
            set { _hidden = value; Grid.ShowRowVisibility(this); }
        }

        public bool Selected
        {
            get { return Grid.Selected.Rows.Contains(this); }
            set { Grid.SelectRow(this, value); }
        }

        public Appearance CellAppearance
        {
            get
            {
                if (_cellAppearance == null)
                {
                    _cellAppearance = new Appearance();
                    _cellAppearance.Changed += (s, e) => Grid.ShowRowLook(this);
                }
                return _cellAppearance;
            }
        }

        internal Appearance Look { get { return _cellAppearance; } }
    }

    public class RowsCollection : IEnumerable<UltraGridRow>
    {
        private readonly List<UltraGridRow> _rows;

        internal RowsCollection(List<UltraGridRow> rows) { _rows = rows; }

        public int Count { get { return _rows.Count; } }

        public IEnumerator<UltraGridRow> GetEnumerator() { return _rows.GetEnumerator(); }

        IEnumerator IEnumerable.GetEnumerator() { return GetEnumerator(); }
    }

    public class SelectedRowsCollection : IEnumerable<UltraGridRow>
    {
        private readonly Func<List<UltraGridRow>> _rows;

        internal SelectedRowsCollection(Func<List<UltraGridRow>> rows) { _rows = rows; }

        public int Count { get { return _rows().Count; } }

        public UltraGridRow this[int index] { get { return _rows()[index]; } }

        public bool Contains(UltraGridRow row) { return _rows().Contains(row); }

        public IEnumerator<UltraGridRow> GetEnumerator() { return _rows().GetEnumerator(); }

        IEnumerator IEnumerable.GetEnumerator() { return GetEnumerator(); }
    }

    public class Selected
    {
        internal Selected(SelectedRowsCollection rows) { Rows = rows; }

        public SelectedRowsCollection Rows { get; }
    }

    public class InitializeRowEventArgs : EventArgs
    {
        public InitializeRowEventArgs(UltraGridRow row)
        {
            Row = row;
        }

        public UltraGridRow Row { get; }
    }

    public delegate void InitializeRowEventHandler(object sender, InitializeRowEventArgs e);

    public class CellEventArgs : EventArgs
    {
        public CellEventArgs(UltraGridCell cell) { Cell = cell; }

        public UltraGridCell Cell { get; }
    }

    public delegate void CellEventHandler(object sender, CellEventArgs e);

    public class ClickCellEventArgs : EventArgs
    {
        public ClickCellEventArgs(UltraGridCell cell) { Cell = cell; }

        public UltraGridCell Cell { get; }
    }

    public delegate void ClickCellEventHandler(object sender, ClickCellEventArgs e);

    /// <summary>
    /// A grid over a DataGridView. DataSource (a list of objects, a DataTable/DataView or a
    /// BindingSource) gives one row per item; the first band the designer laid out gives the
    /// columns' look, and unbound columns keep their own values. Rows hide, select and activate;
    /// InitializeRow is raised for each row as it is made (and after the user edits it), ClickCell
    /// for a click on a cell and ClickCellButton for a click on a button cell.
    /// </summary>
    public class UltraGrid : Control, ISupportInitialize
    {
        private readonly DataGridView _view = new DataGridView();
        private readonly Label _caption = new Label();
        private readonly List<UltraGridRow> _rows = new List<UltraGridRow>();
        private readonly ColumnsCollection _columns = new ColumnsCollection();
        private object _dataSource;
        private IBindingList _watched;
        private bool _initializing;
        private bool _syncing;
        private bool _writing;
        private bool _selectionArmed;

        public UltraGrid()
        {
            Rows = new RowsCollection(_rows);
            Selected = new Selected(new SelectedRowsCollection(SelectedRows));
            _view.Dock = DockStyle.Fill;
            // Adding and deleting rows stay switched off whatever the Override's AllowAddNew and
            // AllowDelete say, because ApplyLayout reads neither of them. In Infragistics these
            // settings let the user add a row from a template row and delete selected rows.
            _view.AllowUserToAddRows = false;
            _view.AllowUserToDeleteRows = false;
            _view.AllowUserToResizeRows = false;
            _view.SelectionMode = DataGridViewSelectionMode.FullRowSelect;
            _view.BackgroundColor = SystemColors.Window;
            _view.AutoGenerateColumns = false;
            _view.MultiSelect = true;
            _caption.Dock = DockStyle.Top;
            _caption.TextAlign = ContentAlignment.MiddleCenter;
            _caption.Height = 20;
            _caption.Visible = false;
            Controls.Add(_view);
            Controls.Add(_caption);
            Size = new Size(200, 150);

            _view.CellClick += View_CellClick;
            _view.CellContentClick += View_CellContentClick;
            _view.CellValueChanged += View_CellValueChanged;
            _view.CurrentCellDirtyStateChanged += (s, e) =>
            {
                if (_view.IsCurrentCellDirty && _view.CurrentCell is DataGridViewCheckBoxCell) _view.CommitEdit(DataGridViewDataErrorContexts.Commit);
            };
            _view.CellPainting += View_CellPainting;
            _view.DataError += (s, e) => { e.ThrowException = false; };
            _view.CellMouseDown += (s, e) => _selectionArmed = true;
            _view.KeyDown += (s, e) => _selectionArmed = true;
            _view.KeyPress += (s, e) => OnKeyPress(e);
            _view.DoubleClick += (s, e) => OnDoubleClick(e);
        }

        public event InitializeRowEventHandler InitializeRow;

        public event ClickCellEventHandler ClickCell;

        public event CellEventHandler ClickCellButton;

        public UltraGridLayout DisplayLayout { get; } = new UltraGridLayout();

        public RowsCollection Rows { get; }

        public Selected Selected { get; }

        public override string Text
        {
            get { return base.Text; }
            set { base.Text = value; _caption.Text = value; ShowCaption(); }
        }

        public object DataSource
        {
            get { return _dataSource; }
            set
            {
                _dataSource = value;
                Watch(value);
                if (!_initializing) Rebuild();
            }
        }

        /// <summary>Reads the data source again and makes all rows anew.</summary>
        public void DataBind()
        {
            Rebuild();
        }

        public void BeginInit() { _initializing = true; }

        public void EndInit()
        {
            _initializing = false;
            Rebuild();
        }

        private void Watch(object source)
        {
            if (_watched != null) _watched.ListChanged -= Source_ListChanged;
            _watched = DataSources.GetList(source) as IBindingList;
            if (_watched != null) _watched.ListChanged += Source_ListChanged;
        }

        private void Source_ListChanged(object sender, ListChangedEventArgs e)
        {
            if (_writing || _initializing) return;
            if (e.ListChangedType == ListChangedType.ItemChanged && e.NewIndex >= 0 && e.NewIndex < _rows.Count)
            {
                var row = _rows[e.NewIndex];
                foreach (var cell in row.Cells) ShowCell(cell);
                return;
            }
            Rebuild();
        }

        internal void WriteToSource(Action write)
        {
            _writing = true;
            try { write(); }
            finally { _writing = false; }
        }

        private UltraGridBand LayoutBand { get { return DisplayLayout.BandsSerializer.FirstOrDefault(); } }

        /// <summary>Joins the laid-out columns to the data fields and makes the rows and their view.</summary>
        private void Rebuild()
        {
            _syncing = true;
            try
            {
                _rows.Clear();
                _columns.Clear();
                _view.Rows.Clear();
                _view.Columns.Clear();
                _selectionArmed = false;

                IEnumerable list = null;
                PropertyDescriptorCollection props = null;
                if (_dataSource != null)
                {
                    list = DataSources.GetList(_dataSource);
                    if (list != null) props = DataSources.GetProperties(list);
                }

                var band = LayoutBand;
                int order = 0;
                if (band != null)
                {
                    foreach (var column in band.Columns)
                    {
                        column.Property = null;
                        if (!column.IsUnbound)
                        {
                            var prop = props == null ? null : props.Find(column.Key, false) ?? props.Find(column.Key, true);
                            if (props != null && prop == null) continue;
                            column.Property = prop;
                        }
                        column.Order = column.Header.VisiblePosition >= 0 ? column.Header.VisiblePosition : 1000 + order;
                        order++;
                        _columns.Add(column);
                    }
                }
                if (props != null)
                {
                    foreach (PropertyDescriptor prop in props)
                    {
                        if (_columns.Find(prop.Name) != null) continue;
                        // Properties whose type is a list, other than byte arrays, are skipped, so
                        // nested collections are not shown at all. Infragistics shows such
                        // properties as child bands with expandable child rows.
                        if (typeof(IList).IsAssignableFrom(prop.PropertyType) && prop.PropertyType != typeof(byte[])) continue;
                        var column = new UltraGridColumn(prop.Name) { Property = prop };
                        column.Order = 1000 + order++;
                        _columns.Add(column);
                    }
                }

                foreach (var column in _columns.OrderBy(c => c.Order)) _view.Columns.Add(MakeGridColumn(column));
                ApplyLayout();

                if (list != null)
                {
                    int index = 0;
                    foreach (var item in list)
                    {
                        var row = new UltraGridRow(this, item, index++);
                        foreach (var column in _columns) row.Cells.Add(new UltraGridCell(row, column));
                        _rows.Add(row);
                    }
                }

                foreach (var row in _rows)
                {
                    var gridRow = new DataGridViewRow();
                    gridRow.CreateCells(_view);
                    gridRow.Tag = row;
                    row.GridRow = gridRow;
                    _view.Rows.Add(gridRow);
                    row.GridRow = _view.Rows[_view.Rows.Count - 1];
                    foreach (var cell in row.Cells) ShowCell(cell);
                }
                _view.ClearSelection();
            }
            finally { _syncing = false; }

            foreach (var row in _rows.ToList()) OnInitializeRow(new InitializeRowEventArgs(row));
            _view.ClearSelection();
        }

        private DataGridViewColumn MakeGridColumn(UltraGridColumn column)
        {
            DataGridViewColumn gridColumn;
            if (column.Style == ColumnStyle.Button) gridColumn = new DataGridViewButtonColumn();
            else if (column.IsCheckBox) gridColumn = new DataGridViewCheckBoxColumn { ThreeState = column.Style == ColumnStyle.TriStateCheckBox };
            else gridColumn = new DataGridViewTextBoxColumn();
            gridColumn.Name = column.Key;
            gridColumn.HeaderText = column.Header.Caption ?? column.Key;
            gridColumn.Visible = !column.Hidden;
            gridColumn.Tag = column;
            if (column.ValueType != null && !(gridColumn is DataGridViewCheckBoxColumn) && !(gridColumn is DataGridViewButtonColumn)) gridColumn.ValueType = column.ValueType;
            if (column.Width > 0) { gridColumn.Width = column.Width; gridColumn.FillWeight = column.Width; }
            if (!string.IsNullOrEmpty(column.Format)) gridColumn.DefaultCellStyle.Format = column.Format;
            if (column.CellAppearance != null) column.CellAppearance.ApplyTo(gridColumn.DefaultCellStyle);
            if (column.Header.Appearance != null) column.Header.Appearance.ApplyTo(gridColumn.HeaderCell.Style);
            if (column.Property != null && column.Property.IsReadOnly) gridColumn.ReadOnly = true;
            var sortable = DisplayLayout.Override.HeaderClickAction == HeaderClickAction.SortMulti || DisplayLayout.Override.HeaderClickAction == HeaderClickAction.SortSingle;
            gridColumn.SortMode = sortable && !(gridColumn is DataGridViewButtonColumn) ? DataGridViewColumnSortMode.Automatic : DataGridViewColumnSortMode.NotSortable;
            column.GridColumn = gridColumn;
            return gridColumn;
        }

        private void ApplyLayout()
        {
            var layout = DisplayLayout;
            var o = layout.Override;
            _view.RowHeadersVisible = o.RowSelectors != DefaultableBoolean.False;
            _view.ReadOnly = o.AllowUpdate == DefaultableBoolean.False || o.CellClickAction == CellClickAction.RowSelect;
            _view.AutoSizeColumnsMode = layout.AutoFitStyle == AutoFitStyle.ResizeAllColumns ? DataGridViewAutoSizeColumnsMode.Fill : DataGridViewAutoSizeColumnsMode.None;
            if (layout.Appearance != null && layout.Appearance.BackColor.A == 255) _view.BackgroundColor = layout.Appearance.BackColor;
            if (o.CellAppearance != null) o.CellAppearance.ApplyTo(_view.DefaultCellStyle);
            if (o.RowAppearance != null) o.RowAppearance.ApplyTo(_view.RowsDefaultCellStyle);
            if (o.HeaderAppearance != null)
            {
                _view.EnableHeadersVisualStyles = false;
                o.HeaderAppearance.ApplyTo(_view.ColumnHeadersDefaultCellStyle);
            }
            if (o.ActiveRowAppearance != null)
            {
                if (o.ActiveRowAppearance.BackColor.A == 255) _view.DefaultCellStyle.SelectionBackColor = o.ActiveRowAppearance.BackColor;
                if (!o.ActiveRowAppearance.ForeColor.IsEmpty) _view.DefaultCellStyle.SelectionForeColor = o.ActiveRowAppearance.ForeColor;
            }
            ShowCaption();
        }

        private void ShowCaption()
        {
            _caption.Visible = !string.IsNullOrEmpty(Text) && DisplayLayout.CaptionVisible != DefaultableBoolean.False;
        }

        /// <summary>Shows a cell's current value and look in the view.</summary>
        internal void ShowCell(UltraGridCell cell)
        {
            var gridRow = cell.Row.GridRow;
            var gridColumn = cell.Column.GridColumn;
            if (gridRow == null || gridColumn == null || gridRow.DataGridView == null) return;
            var gridCell = gridRow.Cells[gridColumn.Index];
            var value = cell.Value;
            var wasSyncing = _syncing;
            _syncing = true;
            try
            {
                if (gridCell is DataGridViewCheckBoxCell)
                    gridCell.Value = value is bool ? value : value is CheckState ? (object)((CheckState)value == CheckState.Checked) : false;
                else
                    gridCell.Value = value ?? (object)DBNull.Value;
                if (cell.HasAppearance)
                {
                    cell.Appearance.ApplyTo(gridCell.Style);
                    var image = cell.Appearance.ImageResolved;
                    if (image != null) gridCell.Style.Padding = new Padding(image.Width + 4, 0, 0, 0);
                }
            }
            finally { _syncing = wasSyncing; }
        }

        internal void ShowRowLook(UltraGridRow row)
        {
            if (row.GridRow == null || row.Look == null) return;
            row.Look.ApplyTo(row.GridRow.DefaultCellStyle);
        }

        internal void ShowRowVisibility(UltraGridRow row)
        {
            var gridRow = row.GridRow;
            if (gridRow == null || gridRow.DataGridView == null) return;
            if (row.Hidden && _view.CurrentRow == gridRow)
            {
                try { _view.CurrentCell = null; } catch (InvalidOperationException) { }
            }
            if (row.Hidden) gridRow.Selected = false;
            gridRow.Visible = !row.Hidden;
        }

        internal void SelectRow(UltraGridRow row, bool selected)
        {
            if (row.GridRow == null) return;
            // The first selection made by the code drops whatever the view chose on its own.
            if (!_selectionArmed) _view.ClearSelection();
            _selectionArmed = true;
            row.GridRow.Selected = selected;
        }

        private List<UltraGridRow> SelectedRows()
        {
            if (!_selectionArmed) return new List<UltraGridRow>();
            return _view.SelectedRows.Cast<DataGridViewRow>()
                .Select(r => r.Tag as UltraGridRow)
                .Where(r => r != null && !r.Hidden)
                .OrderBy(r => r.GridRow.Index)
                .ToList();
        }

        private UltraGridCell CellAt(int rowIndex, int columnIndex)
        {
            if (rowIndex < 0 || columnIndex < 0) return null;
            var row = _view.Rows[rowIndex].Tag as UltraGridRow;
            var column = _view.Columns[columnIndex].Tag as UltraGridColumn;
            if (row == null || column == null) return null;
            return row.Cells[column];
        }

        private void View_CellClick(object sender, DataGridViewCellEventArgs e)
        {
            var cell = CellAt(e.RowIndex, e.ColumnIndex);
            if (cell != null) OnClickCell(new ClickCellEventArgs(cell));
        }

        private void View_CellContentClick(object sender, DataGridViewCellEventArgs e)
        {
            var cell = CellAt(e.RowIndex, e.ColumnIndex);
            if (cell != null && cell.Column.Style == ColumnStyle.Button) OnClickCellButton(new CellEventArgs(cell));
        }

        private void View_CellValueChanged(object sender, DataGridViewCellEventArgs e)
        {
            if (_syncing) return;
            var cell = CellAt(e.RowIndex, e.ColumnIndex);
            if (cell == null) return;
            var value = _view.Rows[e.RowIndex].Cells[e.ColumnIndex].Value;
            cell.SetValue(value == DBNull.Value ? null : value, true);
            OnInitializeRow(new InitializeRowEventArgs(cell.Row));
        }

        private void View_CellPainting(object sender, DataGridViewCellPaintingEventArgs e)
        {
            var cell = CellAt(e.RowIndex, e.ColumnIndex);
            if (cell == null) return;
            Image image = null;
            if (cell.HasAppearance) image = cell.Appearance.ImageResolved;
            if (image == null && cell.Column.Style == ColumnStyle.Button) image = cell.Column.CellButtonAppearance.ImageResolved;
            if (image == null) return;
            e.Paint(e.ClipBounds, DataGridViewPaintParts.All);
            var bounds = e.CellBounds;
            int size = Math.Min(image.Height, bounds.Height - 4);
            int width = image.Height > 0 ? image.Width * size / image.Height : size;
            var x = cell.Column.Style == ColumnStyle.Button && string.IsNullOrEmpty(Convert.ToString(cell.Value))
                ? bounds.X + (bounds.Width - width) / 2
                : bounds.X + 3;
            e.Graphics.DrawImage(image, new Rectangle(x, bounds.Y + (bounds.Height - size) / 2, width, size));
            e.Handled = true;
        }

        protected virtual void OnInitializeRow(InitializeRowEventArgs e) { InitializeRow?.Invoke(this, e); }

        protected virtual void OnClickCell(ClickCellEventArgs e) { ClickCell?.Invoke(this, e); }

        protected virtual void OnClickCellButton(CellEventArgs e) { ClickCellButton?.Invoke(this, e); }
    }
}
