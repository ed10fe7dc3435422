// Stand-in for Infragistics.Win.UltraWinListView: a list of checkable items built on a Windows Forms ListView.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using Infragistics.Win.Misc;

namespace Infragistics.Win.UltraWinListView
{
    /// <summary>
    /// Keeps a list of items in step with a Windows Forms ListView. Each change to Items rebuilds
    /// the view's rows. A check change from code or from the user flows through the owner to the
    /// other side. The _syncing flag stops that echo, so ItemCheckStateChanged is raised once per
    /// change.
    /// </summary>
    public enum UltraListViewStyle { Details, List, Icons, Tiles, Thumbnails }

    public enum CheckBoxStyle { None, CheckBox, TriStateCheckBox, RadioButton }

    public class UltraListViewSubItem { }

    /// <summary>One item: a key, the value it shows, its check state and a Tag.</summary>
    public class UltraListViewItem
    {
        private CheckState _checkState;

        public UltraListViewItem() { }

        /// <summary>
        /// This stub drops the sub-items and appearance given here, unlike the library, which keeps
        /// them on the item.
        /// </summary>
        public UltraListViewItem(object value, UltraListViewSubItem[] subItems, Appearance appearance)
        {
            Value = value;
        }

        internal UltraListView Owner { get; set; }

        internal ListViewItem ViewItem { get; set; }

        public string Key { get; set; }

        public object Value { get; set; }

        public string Text { get { return Value == null ? string.Empty : Value.ToString(); } }

        public object Tag { get; set; }

        public CheckState CheckState
        {
            get { return _checkState; }
            set
            {
                if (_checkState == value) return;
                _checkState = value;
                Owner?.ItemCheckStateSet(this);
            }
        }

        public override string ToString() { return Text; }
    }

    public class UltraListViewItemsCollection : IEnumerable<UltraListViewItem>
    {
        private readonly UltraListView _owner;
        private readonly List<UltraListViewItem> _items = new List<UltraListViewItem>();

        internal UltraListViewItemsCollection(UltraListView owner) { _owner = owner; }

        public UltraListViewItem Add(string key, object value)
        {
            var item = new UltraListViewItem { Key = key, Value = value };
            _items.Add(item);
            _owner.ItemsChanged();
            return item;
        }

        public void AddRange(UltraListViewItem[] items)
        {
            _items.AddRange(items);
            _owner.ItemsChanged();
        }

        public void Clear()
        {
            _items.Clear();
            _owner.ItemsChanged();
        }

        public IEnumerator<UltraListViewItem> GetEnumerator() { return _items.GetEnumerator(); }

        IEnumerator IEnumerable.GetEnumerator() { return GetEnumerator(); }
    }

    public class CheckedItemsCollection : IEnumerable<UltraListViewItem>
    {
        private readonly UltraListView _owner;

        internal CheckedItemsCollection(UltraListView owner) { _owner = owner; }

        private IEnumerable<UltraListViewItem> Items { get { return _owner.Items.Where(i => i.CheckState == CheckState.Checked); } }

        public IEnumerator<UltraListViewItem> GetEnumerator() { return Items.ToList().GetEnumerator(); }

        IEnumerator IEnumerable.GetEnumerator() { return GetEnumerator(); }
    }

    public class ViewSettingsList
    {
        internal event EventHandler Changed;
        private CheckBoxStyle _checkBoxStyle;

        public CheckBoxStyle CheckBoxStyle { get { return _checkBoxStyle; } set { _checkBoxStyle = value; Changed?.Invoke(this, EventArgs.Empty); } }

        public Size ImageSize { get; set; }

        public bool MultiColumn { get; set; }
    }

    public class ItemCheckStateChangedEventArgs : EventArgs
    {
        public ItemCheckStateChangedEventArgs(UltraListViewItem item) { Item = item; }

        public UltraListViewItem Item { get; }
    }

    public delegate void ItemCheckStateChangedEventHandler(object sender, ItemCheckStateChangedEventArgs e);

    /// <summary>
    /// A list of items with check boxes; CheckedItems are those checked; a check change (by the user
    /// or the code) raises ItemCheckStateChanged.
    /// </summary>
    public class UltraListView : Control, ISupportInitialize
    {
        public void BeginInit() { }

        public void EndInit() { }

        private readonly ListView _view = new ListView();
        private readonly AppearanceHolder _appearance;
        private UIElementBorderStyle _borderStyle;
        private UltraListViewStyle _style;
        private bool _syncing;

        public UltraListView()
        {
            Items = new UltraListViewItemsCollection(this);
            CheckedItems = new CheckedItemsCollection(this);
            _view.Dock = DockStyle.Fill;
            _view.View = System.Windows.Forms.View.List;
            _view.BorderStyle = System.Windows.Forms.BorderStyle.None;
            _view.ItemChecked += View_ItemChecked;
            Controls.Add(_view);
            // Only None versus any other style matters here. RadioButton and TriStateCheckBox
            // still give plain two-state check boxes, unlike the library.
            ViewSettingsList.Changed += (s, e) => _view.CheckBoxes = ViewSettingsList.CheckBoxStyle != CheckBoxStyle.None;
            _appearance = new AppearanceHolder(() => { if (_appearance.HasValue) _appearance.Value.ApplyTo(_view); });
            Size = new Size(120, 80);
        }

        public event ItemCheckStateChangedEventHandler ItemCheckStateChanged;

        protected virtual void OnItemCheckStateChanged(ItemCheckStateChangedEventArgs e) { ItemCheckStateChanged?.Invoke(this, e); }

        public UltraListViewItemsCollection Items { get; }

        public CheckedItemsCollection CheckedItems { get; }

        public ViewSettingsList ViewSettingsList { get; } = new ViewSettingsList();

        public Appearance Appearance { get { return _appearance.Value; } set { _appearance.Value = value; } }

        public UIElementBorderStyle BorderStyle
        {
            get { return _borderStyle; }
            set { _borderStyle = value; _view.BorderStyle = Borders.ToWinForms(value); }
        }

        public UltraListViewStyle View
        {
            get { return _style; }
            set
            {
                _style = value;
                // Thumbnails falls back to the plain list in this stub, unlike the library, which
                // shows thumbnails.
                _view.View = value == UltraListViewStyle.Details ? System.Windows.Forms.View.Details
                    : value == UltraListViewStyle.Icons ? System.Windows.Forms.View.LargeIcon
                    : value == UltraListViewStyle.Tiles ? System.Windows.Forms.View.Tile
                    : System.Windows.Forms.View.List;
            }
        }

        internal void ItemsChanged()
        {
            _syncing = true;
            try
            {
                _view.Items.Clear();
                foreach (var item in Items)
                {
                    item.Owner = this;
                    var viewItem = new ListViewItem(item.Text) { Tag = item, Checked = item.CheckState == CheckState.Checked };
                    item.ViewItem = viewItem;
                    _view.Items.Add(viewItem);
                }
            }
            finally { _syncing = false; }
        }

        internal void ItemCheckStateSet(UltraListViewItem item)
        {
            if (item.ViewItem != null && item.ViewItem.Checked != (item.CheckState == CheckState.Checked))
            {
                _syncing = true;
                try { item.ViewItem.Checked = item.CheckState == CheckState.Checked; }
                finally { _syncing = false; }
            }
            OnItemCheckStateChanged(new ItemCheckStateChangedEventArgs(item));
        }

        private void View_ItemChecked(object sender, ItemCheckedEventArgs e)
        {
            if (_syncing) return;
            var item = e.Item.Tag as UltraListViewItem;
            if (item == null) return;
            item.CheckState = e.Item.Checked ? CheckState.Checked : CheckState.Unchecked;
        }
    }
}
