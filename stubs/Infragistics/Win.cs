// Stand-in for Infragistics.Win: appearances, value lists and the shared enums the WinForms program uses.
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Windows.Forms;

namespace Infragistics.Win
{
    public enum DefaultableBoolean { Default, True, False }

    public enum UIElementBorderStyle { Default, None, Solid, Dotted, Dashed, Inset, InsetSoft, Raised, RaisedSoft, Rounded1, Rounded4, Etched, TwoColor, WindowsVista }

    public enum GradientStyle { Default, None, Vertical, Horizontal, ForwardDiagonal, BackwardDiagonal, Elliptical, Rectangular, Circular, VerticalBump, HorizontalBump, GlassTop37, GlassTop50 }

    public enum GradientAlignment { Default, Element, Form, Client, Container }

    public enum DropDownStyle { Default, DropDown, DropDownList }

    public enum HAlign { Default, Left, Center, Right }

    public enum VAlign { Default, Top, Middle, Bottom }

    public enum TextTrimming { Default, None, Character, Word, EllipsisCharacter, EllipsisWord, EllipsisPath }

    public enum HeaderStyle { Default, Standard, XPThemed, WindowsXPCommand, WindowsVista }

    /// <summary>The glyph set an option set draws its radio buttons with (kept, drawing is the platform's).</summary>
    public class GlyphInfoBase { }

    public static class UIElementDrawParams
    {
        public static readonly GlyphInfoBase Office2010RadioButtonGlyphInfo = new GlyphInfoBase();
    }

    /// <summary>Font settings of an appearance; applied to the control's font where set.</summary>
    public class FontData
    {
        internal event EventHandler Changed;
        private string _name;
        private float _size;
        public string Name { get { return _name; } set { _name = value; Changed?.Invoke(this, EventArgs.Empty); } }
        public float SizeInPoints { get { return _size; } set { _size = value; Changed?.Invoke(this, EventArgs.Empty); } }

        internal Font Resolve(Font baseFont)
        {
            if (string.IsNullOrEmpty(_name) && _size <= 0) return null;
            return new Font(string.IsNullOrEmpty(_name) ? baseFont.FontFamily.Name : _name, _size > 0 ? _size : baseFont.SizeInPoints, baseFont.Style);
        }
    }

    /// <summary>
    /// A set of look properties. Controls apply the ones that have a Windows Forms counterpart
    /// (colours, font, image, text alignment) whenever the appearance or its owner changes.
    /// </summary>
    public class Appearance
    {
        internal event EventHandler Changed;
        private Color _backColor = Color.Empty, _backColor2 = Color.Empty, _foreColor = Color.Empty, _borderColor = Color.Empty;
        private object _image;
        private HAlign _textHAlign, _imageHAlign;
        private VAlign _textVAlign, _imageVAlign;
        private FontData _fontData;

        public Appearance() { }

        private void OnChanged() { Changed?.Invoke(this, EventArgs.Empty); }

        public Color BackColor { get { return _backColor; } set { _backColor = value; OnChanged(); } }
        public Color BackColor2 { get { return _backColor2; } set { _backColor2 = value; OnChanged(); } }
        /// <summary>
        /// Gradient style and alignment are only stored here. Unlike Infragistics, which paints the
        /// back colour as a gradient towards BackColor2, this stub raises no Changed for them, and
        /// ApplyTo uses neither of them nor BackColor2.
        /// </summary>
        public GradientStyle BackGradientStyle { get; set; }
        public GradientAlignment BackGradientAlignment { get; set; }
        /// <summary>
        /// BorderColor raises Changed, but neither ApplyTo overload uses it, so no border takes
        /// this colour here. Infragistics draws the element's border in it.
        /// </summary>
        public Color BorderColor { get { return _borderColor; } set { _borderColor = value; OnChanged(); } }
        public Color ForeColor { get { return _foreColor; } set { _foreColor = value; OnChanged(); } }
        public object Image { get { return _image; } set { _image = value; OnChanged(); } }
        public HAlign ImageHAlign { get { return _imageHAlign; } set { _imageHAlign = value; OnChanged(); } }
        public VAlign ImageVAlign { get { return _imageVAlign; } set { _imageVAlign = value; OnChanged(); } }
        internal HAlign TextHAlign { get { return _textHAlign; } set { _textHAlign = value; OnChanged(); } }
        internal VAlign TextVAlign { get { return _textVAlign; } set { _textVAlign = value; OnChanged(); } }
        /// <summary>
        /// TextTrimming is only stored and raises no Changed, and ApplyTo ignores it. Infragistics
        /// trims text that does not fit in the way this value names.
        /// </summary>
        public TextTrimming TextTrimming { get; set; }

        public string TextHAlignAsString
        {
            get { return _textHAlign.ToString(); }
            set { TextHAlign = (HAlign)Enum.Parse(typeof(HAlign), value, true); }
        }

        public string TextVAlignAsString
        {
            get { return _textVAlign.ToString(); }
            set { TextVAlign = (VAlign)Enum.Parse(typeof(VAlign), value, true); }
        }

        public FontData FontData
        {
            get
            {
                if (_fontData == null)
                {
                    _fontData = new FontData();
                    _fontData.Changed += (s, e) => OnChanged();
                }
                return _fontData;
            }
        }

        internal Image ImageResolved { get { return _image as Image; } }

        internal ContentAlignment? TextAlign { get { return ToAlignment(_textHAlign, _textVAlign); } }

        internal ContentAlignment? ImageAlign { get { return ToAlignment(_imageHAlign, _imageVAlign); } }

        private static ContentAlignment? ToAlignment(HAlign h, VAlign v)
        {
            if (h == HAlign.Default && v == VAlign.Default) return null;
            int col = h == HAlign.Center ? 1 : h == HAlign.Right ? 2 : 0;
            int row = v == VAlign.Top ? 0 : v == VAlign.Bottom ? 2 : 1;
            return (ContentAlignment)(1 << (row * 4 + col));
        }

        /// <summary>Copies the set properties onto a Windows Forms control.</summary>
        internal void ApplyTo(Control control)
        {
            if (!_backColor.IsEmpty)
            {
                // Some controls (text boxes, lists) can't be see-through; they keep their own colour.
                try { control.BackColor = _backColor; }
                catch (ArgumentException) { }
            }
            if (!_foreColor.IsEmpty) control.ForeColor = _foreColor;
            if (_fontData != null)
            {
                var font = _fontData.Resolve(control.Font);
                if (font != null) control.Font = font;
            }
        }

        /// <summary>Copies the set properties onto a grid cell style.</summary>
        internal void ApplyTo(DataGridViewCellStyle style)
        {
            if (!_backColor.IsEmpty && _backColor.A == 255) style.BackColor = _backColor;
            if (!_foreColor.IsEmpty) style.ForeColor = _foreColor;
            var align = TextAlign;
            if (align.HasValue) style.Alignment = ToGridAlignment(align.Value);
        }

        internal static DataGridViewContentAlignment ToGridAlignment(ContentAlignment a)
        {
            return (DataGridViewContentAlignment)(int)a;
        }
    }

    /// <summary>Keeps an appearance and re-applies it to its owner whenever it or its properties change.</summary>
    internal sealed class AppearanceHolder
    {
        private readonly Action _apply;
        private Appearance _appearance;

        public AppearanceHolder(Action apply) { _apply = apply; }

        public Appearance Value
        {
            get
            {
                if (_appearance == null) Value = new Appearance();
                return _appearance;
            }
            set
            {
                if (_appearance != null) _appearance.Changed -= OnChanged;
                _appearance = value;
                if (_appearance != null) _appearance.Changed += OnChanged;
                _apply();
            }
        }

        public bool HasValue { get { return _appearance != null; } }

        private void OnChanged(object sender, EventArgs e) { _apply(); }
    }

    /// <summary>One entry of a value list: a data value and the text shown for it.</summary>
    public class ValueListItem
    {
        public ValueListItem() { }

        public ValueListItem(object dataValue, string displayText)
        {
            DataValue = dataValue;
            DisplayText = displayText;
        }

        public object DataValue { get; set; }

        private string _displayText;
        public string DisplayText
        {
            get { return _displayText ?? (DataValue == null ? string.Empty : DataValue.ToString()); }
            set { _displayText = value; }
        }

        public CheckState CheckState { get; set; }

        public Appearance Appearance { get; set; }

        /// <summary>The object of the bound data source this item stands for, if any.</summary>
        public object ListObject { get; internal set; }

        public override string ToString() { return DisplayText; }
    }

    public class ValueListItemsCollection : List<ValueListItem>
    {
        internal event EventHandler Changed;

        public new void Add(ValueListItem item) { base.Add(item); Changed?.Invoke(this, EventArgs.Empty); }

        public new void AddRange(IEnumerable<ValueListItem> items) { base.AddRange(items); Changed?.Invoke(this, EventArgs.Empty); }

        public new void Clear() { base.Clear(); Changed?.Invoke(this, EventArgs.Empty); }
    }

    /// <summary>A list of value/text items shared by combos and tools.</summary>
    public class ValueList
    {
        public ValueList() { }

        public ValueList(int contextId) { }

        public ValueListItemsCollection ValueListItems { get; } = new ValueListItemsCollection();
    }
}

namespace Infragistics.Win
{
    using System.Collections;
    using System.ComponentModel;
    using System.Linq;

    /// <summary>Finds the item of a key: matched exactly first, then regardless of case.</summary>
    internal static class KeyedItems
    {
        public static T Find<T>(IEnumerable<T> items, Func<T, string> keyOf, string key) where T : class
        {
            return items.FirstOrDefault(i => keyOf(i) == key) ?? items.FirstOrDefault(i => string.Equals(keyOf(i), key, StringComparison.OrdinalIgnoreCase));
        }
    }

    /// <summary>Reads bound data sources: the items of a list, DataTable/DataView or BindingSource and the fields of its items.</summary>
    internal static class DataSources
    {
        public static IEnumerable GetList(object source)
        {
            if (source == null) return null;
            var listSource = source as IListSource;
            if (listSource != null) return listSource.GetList();
            return source as IEnumerable;
        }

        public static PropertyDescriptorCollection GetProperties(IEnumerable list)
        {
            var typed = list as ITypedList;
            if (typed != null) return typed.GetItemProperties(null);
            var elementType = list.GetType().GetInterfaces()
                .Where(i => i.IsGenericType && i.GetGenericTypeDefinition() == typeof(IEnumerable<>))
                .Select(i => i.GetGenericArguments()[0])
                .FirstOrDefault(t => t != typeof(object));
            if (elementType == null && list.GetType().IsArray) elementType = list.GetType().GetElementType();
            if (elementType != null && elementType != typeof(object)) return TypeDescriptor.GetProperties(elementType);
            foreach (var item in list) return item == null ? new PropertyDescriptorCollection(null) : TypeDescriptor.GetProperties(item);
            return new PropertyDescriptorCollection(null);
        }
    }
}
