// Stand-in for Infragistics.Win.UltraWinEditors: text, combo, check, option-set and picture editors built on Windows Forms controls.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using Infragistics.Win.Misc;

namespace Infragistics.Win.UltraWinEditors
{
    internal static class Values
    {
        /// <summary>Compares a data value with a value given by the code (an int may meet a long or a string).</summary>
        public static bool Same(object a, object b)
        {
            if (a == null || b == null) return a == null && b == null;
            if (a.Equals(b)) return true;
            if (IsNumber(a) && IsNumber(b)) return Convert.ToDecimal(a) == Convert.ToDecimal(b);
            return string.Equals(Convert.ToString(a), Convert.ToString(b), StringComparison.Ordinal);
        }

        private static bool IsNumber(object o)
        {
            return o is byte || o is short || o is int || o is long || o is decimal || o is double || o is float || o is sbyte || o is ushort || o is uint || o is ulong;
        }

        /// <summary>Turns a bound list into value list items through its value and display members.</summary>
        public static List<ValueListItem> ItemsOf(object dataSource, string valueMember, string displayMember)
        {
            var result = new List<ValueListItem>();
            if (dataSource == null) return result;
            var list = DataSources.GetList(dataSource);
            if (list == null) return result;
            var props = DataSources.GetProperties(list);
            var valueProp = string.IsNullOrEmpty(valueMember) ? null : props.Find(valueMember, true);
            var displayProp = string.IsNullOrEmpty(displayMember) ? null : props.Find(displayMember, true);
            foreach (var item in list)
            {
                var value = valueProp != null ? valueProp.GetValue(item) : item;
                var text = displayProp != null ? displayProp.GetValue(item) : value;
                result.Add(new ValueListItem(value, Convert.ToString(text)) { ListObject = item });
            }
            return result;
        }
    }

    public enum SpinButtonItem { Increment, Decrement, First, Last, NextPage, PreviousPage }

    public class SpinButtonClickEventArgs : EventArgs
    {
        public SpinButtonClickEventArgs(SpinButtonItem buttonType) { ButtonType = buttonType; }
        public SpinButtonItem ButtonType { get; }
    }

    /// <summary>A button shown at the right of a text editor; clicking it raises the editor's EditorButtonClick.</summary>
    public class EditorButton
    {
        public EditorButton(string key) { Key = key; }

        public string Key { get; set; }

        public Appearance Appearance { get; set; }
    }

    public class EditorButtonEventArgs : EventArgs
    {
        public EditorButtonEventArgs(EditorButton button)
        {
            Button = button;
        }

        public EditorButton Button { get; }
    }

    public delegate void EditorButtonEventHandler(object sender, EditorButtonEventArgs e);

    public class EditorButtonsCollection : List<EditorButton>
    {
        internal event EventHandler Changed;

        /// <summary>
        /// Only this Add raises Changed, so buttons that are removed, inserted or cleared, or added
        /// through a List&lt;EditorButton&gt; reference, leave the shown buttons unchanged until
        /// the next call to this Add; the Infragistics collection updates the editor on any change.
        /// </summary>
        public new void Add(EditorButton button) { base.Add(button); Changed?.Invoke(this, EventArgs.Empty); }
    }

    /// <summary>
    /// A text box with optional buttons at its right. Value is its text; ValueChanged and
    /// TextChanged follow each edit; KeyPress comes from the inner box, so a handler can refuse a key.
    /// </summary>
    [DefaultEvent("ValueChanged")]
    public class UltraTextEditor : UserControl, ISupportInitialize
    {
        public void BeginInit() { }

        public void EndInit() { }

        private readonly TextBox _box = new TextBox();
        private readonly FlowLayoutPanel _buttonPanel = new FlowLayoutPanel();
        private readonly AppearanceHolder _appearance;
        private string _nullText;

        public UltraTextEditor()
        {
            _box.Dock = DockStyle.Fill;
            _box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            _buttonPanel.Dock = DockStyle.Right;
            _buttonPanel.AutoSize = true;
            _buttonPanel.WrapContents = false;
            _buttonPanel.Margin = Padding.Empty;
            _buttonPanel.Padding = Padding.Empty;
            _buttonPanel.Visible = false;
            Controls.Add(_box);
            Controls.Add(_buttonPanel);
            Size = new Size(100, 21);
            _box.TextChanged += (s, e) => { OnTextChanged(e); OnValueChanged(e); };
            _box.KeyPress += (s, e) => OnKeyPress(e);
            _box.KeyDown += (s, e) => OnKeyDown(e);
            _box.KeyUp += (s, e) => OnKeyUp(e);
            _box.Leave += (s, e) => OnLeave(e);
            _box.Enter += (s, e) => OnEnter(e);
            _box.Validating += (s, e) => OnValidating(e);
            ButtonsRight.Changed += (s, e) => BuildButtons();
            _appearance = new AppearanceHolder(ApplyAppearance);
        }

        public event EventHandler ValueChanged;

        public event EditorButtonEventHandler EditorButtonClick;

        protected virtual void OnValueChanged(EventArgs e) { ValueChanged?.Invoke(this, e); }

        [Browsable(true), EditorBrowsable(EditorBrowsableState.Always), DesignerSerializationVisibility(DesignerSerializationVisibility.Visible)]
        public override string Text
        {
            get { return _box.Text; }
            set { _box.Text = value ?? string.Empty; }
        }

        /// <summary>An empty editor has no value.</summary>
        public object Value
        {
            get { return _box.Text.Length == 0 ? null : _box.Text; }
            set { _box.Text = value == null || value == DBNull.Value ? string.Empty : value.ToString(); }
        }

        public EditorButtonsCollection ButtonsRight { get; } = new EditorButtonsCollection();

        public Appearance Appearance { get { return _appearance.Value; } set { _appearance.Value = value; } }

        public bool Multiline
        {
            get { return _box.Multiline; }
            set { _box.Multiline = value; if (value) _box.ScrollBars = ScrollBars.Vertical; }
        }

        public bool ReadOnly { get { return _box.ReadOnly; } set { _box.ReadOnly = value; } }

        public char PasswordChar { get { return _box.PasswordChar; } set { _box.PasswordChar = value; } }

        public int MaxLength { get { return _box.MaxLength; } set { _box.MaxLength = value; } }

        /// <summary>Text shown (greyed) while the editor is empty; it is never part of Text or Value.</summary>
        public string NullText
        {
            // The text is stored and the box is repainted, but nothing in this stub draws it, so
            // an empty editor shows blank; Infragistics paints NullText while the editor has no
            // value.
            get { return _nullText; }
            set { _nullText = value; _box.Invalidate(); }
        }

        public new void Focus()
        {
            _box.Focus();
        }

        protected override void OnGotFocus(EventArgs e)
        {
            base.OnGotFocus(e);
            _box.Focus();
        }

        private void BuildButtons()
        {
            _buttonPanel.Controls.Clear();
            foreach (var editorButton in ButtonsRight)
            {
                var button = new Button { Width = 24, Height = Math.Max(18, Height - 2), Margin = Padding.Empty, Tag = editorButton, FlatStyle = FlatStyle.Flat };
                // With no image, the button shows the first letter of its Key, or "..." when the
                // key is empty; an Infragistics editor button shows its own Text, which this
                // stub's EditorButton does not have.
                var image = editorButton.Appearance == null ? null : editorButton.Appearance.ImageResolved;
                if (image != null) button.Image = image;
                else button.Text = string.IsNullOrEmpty(editorButton.Key) ? "..." : editorButton.Key.Substring(0, 1);
                button.Click += (s, e) =>
                {
                    if (!Enabled) return;
                    EditorButtonClick?.Invoke(this, new EditorButtonEventArgs((EditorButton)((Control)s).Tag));
                };
                _buttonPanel.Controls.Add(button);
            }
            _buttonPanel.Visible = ButtonsRight.Count > 0;
        }

        private void ApplyAppearance()
        {
            if (!_appearance.HasValue) return;
            var a = _appearance.Value;
            a.ApplyTo(_box);
            if (a.TextHAlign == HAlign.Center) _box.TextAlign = HorizontalAlignment.Center;
            else if (a.TextHAlign == HAlign.Right) _box.TextAlign = HorizontalAlignment.Right;
            else if (a.TextHAlign == HAlign.Left) _box.TextAlign = HorizontalAlignment.Left;
        }

        protected override void OnEnabledChanged(EventArgs e)
        {
            base.OnEnabledChanged(e);
            _box.Enabled = Enabled;
        }

        protected override void OnFontChanged(EventArgs e)
        {
            base.OnFontChanged(e);
            _box.Font = Font;
        }
    }

    /// <summary>
    /// A drop-down list of value list items. Items come from the Items collection or from a bound
    /// DataSource through ValueMember/DisplayMember (on DataBind or when the source is set); Value is
    /// the selected item's data value (or, with DropDown style, the typed text when nothing matches).
    /// </summary>
    [DefaultEvent("ValueChanged")]
    public class UltraComboEditor : ComboBox, ISupportInitialize
    {
        public void BeginInit() { }

        public void EndInit() { }

        private readonly ValueListItemsCollection _items = new ValueListItemsCollection();
        private object _dataSource;
        private string _valueMember, _displayMember;
        private DropDownStyle _dropDownStyle;
        private bool _readOnly;
        private bool _filling;

        public UltraComboEditor()
        {
            base.DropDownStyle = ComboBoxStyle.DropDown;
            _items.Changed += (s, e) => FillBase();
        }

        public event EventHandler ValueChanged;

        protected virtual void OnValueChanged(EventArgs e) { ValueChanged?.Invoke(this, e); }

        public new ValueListItemsCollection Items { get { return _items; } }

        public new object DataSource
        {
            get { return _dataSource; }
            set { _dataSource = value; Rebind(); }
        }

        public new string ValueMember
        {
            get { return _valueMember; }
            set { _valueMember = value; Rebind(); }
        }

        public new string DisplayMember
        {
            get { return _displayMember; }
            set { _displayMember = value; Rebind(); }
        }

        /// <summary>Fills the items from the data source again (after the list behind it changed).</summary>
        public void DataBind()
        {
            Rebind();
        }

        private void Rebind()
        {
            if (_dataSource == null) return;
            var items = Values.ItemsOf(_dataSource, _valueMember, _displayMember);
            _items.Clear();
            _items.AddRange(items);
        }

        private void FillBase()
        {
            _filling = true;
            try
            {
                base.Items.Clear();
                foreach (var item in _items) base.Items.Add(item);
                base.SelectedIndex = -1;
                if (_dropDownStyle != DropDownStyle.DropDownList) base.Text = string.Empty;
            }
            finally { _filling = false; }
        }

        public new DropDownStyle DropDownStyle
        {
            get { return _dropDownStyle; }
            set
            {
                _dropDownStyle = value;
                base.DropDownStyle = value == DropDownStyle.DropDownList ? ComboBoxStyle.DropDownList : ComboBoxStyle.DropDown;
            }
        }

        /// <summary>A read-only combo shows its value but the user can't change it.</summary>
        public bool ReadOnly
        {
            get { return _readOnly; }
            // Read-only here disables the inner ComboBox, so it greys out and cannot take focus;
            // an Infragistics read-only editor stays enabled and only refuses changes.
            set { _readOnly = value; base.Enabled = !value && _enabled; }
        }

        private bool _enabled = true;
        public new bool Enabled
        {
            get { return _enabled; }
            set { _enabled = value; base.Enabled = value && !_readOnly; }
        }

        /// <summary>The position of the selected item; a position outside the items selects none.</summary>
        public new int SelectedIndex
        {
            get { return base.SelectedIndex; }
            set { base.SelectedIndex = value >= 0 && value < base.Items.Count ? value : -1; }
        }

        public new ValueListItem SelectedItem
        {
            get { return base.SelectedIndex >= 0 && base.SelectedIndex < _items.Count ? _items[base.SelectedIndex] : null; }
            set { SelectedIndex = value == null ? -1 : _items.IndexOf(value); }
        }

        public object Value
        {
            get
            {
                var item = SelectedItem;
                if (item != null) return item.DataValue;
                if (_dropDownStyle != DropDownStyle.DropDownList && !string.IsNullOrEmpty(base.Text)) return base.Text;
                return null;
            }
            set
            {
                if (value == null || value == DBNull.Value)
                {
                    SelectedIndex = -1;
                    if (_dropDownStyle != DropDownStyle.DropDownList) base.Text = string.Empty;
                    return;
                }
                var index = _items.FindIndex(i => Values.Same(i.DataValue, value));
                if (index < 0 && value is string) index = _items.FindIndex(i => string.Equals(i.DisplayText, (string)value, StringComparison.OrdinalIgnoreCase));
                if (index >= 0) SelectedIndex = index;
                else
                {
                    SelectedIndex = -1;
                    if (_dropDownStyle != DropDownStyle.DropDownList) base.Text = value.ToString();
                }
            }
        }

        protected override void OnSelectedIndexChanged(EventArgs e)
        {
            base.OnSelectedIndexChanged(e);
            if (!_filling) OnValueChanged(e);
        }

        protected override void OnTextChanged(EventArgs e)
        {
            base.OnTextChanged(e);
            if (!_filling && base.SelectedIndex < 0 && _dropDownStyle != DropDownStyle.DropDownList) OnValueChanged(e);
        }
    }

    /// <summary>A check box.</summary>
    public class UltraCheckEditor : CheckBox, ISupportInitialize
    {
        public void BeginInit() { }

        public void EndInit() { }

        private readonly AppearanceHolder _appearance;

        public UltraCheckEditor()
        {
            _appearance = new AppearanceHolder(ApplyAppearance);
        }

        public new Appearance Appearance { get { return _appearance.Value; } set { _appearance.Value = value; } }

        private void ApplyAppearance()
        {
            if (!_appearance.HasValue) return;
            var a = _appearance.Value;
            a.ApplyTo(this);
            if (a.TextAlign.HasValue) TextAlign = a.TextAlign.Value;
        }
    }

    /// <summary>
    /// A set of radio buttons, one per value list item, laid out left to right. Value is the data
    /// value of the checked item; setting it checks the matching item (or none).
    /// </summary>
    [DefaultEvent("ValueChanged")]
    public class UltraOptionSet : FlowLayoutPanel, ISupportInitialize
    {
        public void BeginInit() { }

        public void EndInit() { }

        private readonly ValueListItemsCollection _items = new ValueListItemsCollection();
        private readonly List<RadioButton> _radios = new List<RadioButton>();
        private int _checkedIndex = -1;
        private int _pendingIndex = -1;
        private string _pendingText;
        private int _spacingH, _spacingV;
        private UIElementBorderStyle _borderStyle;

        public UltraOptionSet()
        {
            WrapContents = true;
            _items.Changed += (s, e) => Build();
        }

        public event EventHandler ValueChanged;

        protected virtual void OnValueChanged(EventArgs e) { ValueChanged?.Invoke(this, e); }

        public ValueListItemsCollection Items { get { return _items; } }

        /// <summary>
        /// GlyphInfo is only stored and changes nothing drawn here; in Infragistics it chooses the
        /// look of the option glyphs.
        /// </summary>
        public GlyphInfoBase GlyphInfo { get; set; }

        public int ItemSpacingHorizontal { get { return _spacingH; } set { _spacingH = value; Build(); } }

        public int ItemSpacingVertical { get { return _spacingV; } set { _spacingV = value; Build(); } }

        public new UIElementBorderStyle BorderStyle
        {
            get { return _borderStyle; }
            set { _borderStyle = value; base.BorderStyle = Borders.ToWinForms(value); }
        }

        public int CheckedIndex
        {
            get { return _checkedIndex; }
            set
            {
                // An index given before the items are there (as the designer does) is kept for them.
                if (_items.Count == 0 && value >= 0) { _pendingIndex = value; return; }
                if (value < -1 || value >= _items.Count) value = -1;
                if (_checkedIndex == value) return;
                _checkedIndex = value;
                for (int i = 0; i < _radios.Count; i++) _radios[i].Checked = i == value;
                OnValueChanged(EventArgs.Empty);
            }
        }

        private ValueListItem CheckedItem
        {
            get { return _checkedIndex >= 0 && _checkedIndex < _items.Count ? _items[_checkedIndex] : null; }
        }

        public object Value
        {
            get { var item = CheckedItem; return item == null ? null : item.DataValue; }
            set { CheckedIndex = value == null || value == DBNull.Value ? -1 : _items.FindIndex(i => Values.Same(i.DataValue, value)); }
        }

        /// <summary>The text of the checked item; setting it checks the item showing that text.</summary>
        public override string Text
        {
            get { var item = CheckedItem; return item == null ? string.Empty : item.DisplayText; }
            set
            {
                if (_items.Count == 0) { _pendingText = value; return; }
                CheckedIndex = value == null ? -1 : _items.FindIndex(i => i.DisplayText == value);
            }
        }

        private void Build()
        {
            SuspendLayout();
            foreach (var r in _radios) { Controls.Remove(r); r.Dispose(); }
            _radios.Clear();
            for (int i = 0; i < _items.Count; i++)
            {
                var item = _items[i];
                var radio = new RadioButton
                {
                    Text = item.DisplayText,
                    AutoSize = true,
                    Margin = new Padding(0, 0, _spacingH, _spacingV),
                    Checked = i == _checkedIndex,
                    Tag = i,
                    Enabled = Enabled
                };
                if (item.Appearance != null) item.Appearance.ApplyTo(radio);
                radio.CheckedChanged += (s, e) =>
                {
                    var rb = (RadioButton)s;
                    if (rb.Checked && _checkedIndex != (int)rb.Tag)
                    {
                        _checkedIndex = (int)rb.Tag;
                        OnValueChanged(EventArgs.Empty);
                    }
                };
                _radios.Add(radio);
                Controls.Add(radio);
            }
            if (_checkedIndex >= _items.Count) _checkedIndex = -1;
            if (_items.Count > 0 && (_pendingIndex >= 0 || _pendingText != null))
            {
                var index = _pendingText != null ? _items.FindIndex(i => i.DisplayText == _pendingText) : _pendingIndex;
                _pendingIndex = -1;
                _pendingText = null;
                if (index >= 0 && index < _items.Count)
                {
                    _checkedIndex = index;
                    _radios[index].Checked = true;
                }
            }
            FitRows();
            ResumeLayout();
        }

        /// <summary>Items wrap to further rows only where the set is tall enough for more than one.</summary>
        private void FitRows()
        {
            var rowHeight = _radios.Count == 0 ? 20 : _radios.Max(r => r.PreferredSize.Height) + _spacingV;
            WrapContents = Height >= 2 * rowHeight - _spacingV;
        }

        protected override void OnSizeChanged(EventArgs e)
        {
            base.OnSizeChanged(e);
            FitRows();
        }
    }

    /// <summary>A picture box.</summary>
    public class UltraPictureBox : PictureBox
    {
        private UIElementBorderStyle _borderStyle;

        public UltraPictureBox()
        {
            SizeMode = PictureBoxSizeMode.Zoom;
        }

        public new UIElementBorderStyle BorderStyle
        {
            get { return _borderStyle; }
            set { _borderStyle = value; base.BorderStyle = Borders.ToWinForms(value); }
        }

        /// <summary>
        /// The colour is only stored and never drawn in this stub; in Infragistics it colours the
        /// shadow of shadowed border styles.
        /// </summary>
        public Color BorderShadowColor { get; set; }
    }
}
