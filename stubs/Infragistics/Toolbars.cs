// Stand-in for Infragistics.Win.UltraWinToolbars: a ribbon (tabs, groups, buttons, popup menus, text box and combo box tools) drawn with ToolStrips on its form's top dock area.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinToolbars
{
    /// <summary>
    /// Tools live once per key in the manager's Tools. Copies placed on ribbon groups, popup menus
    /// or the quick access toolbar find that root by key and read its caption, enabled state,
    /// images, text, list and value, so a change made through any copy shows on all of them.
    /// EndInit, or a dock area registered after it, calls Draw. Draw clears the top dock area and
    /// builds a TabControl of ToolStrip pages plus a quick access ToolStrip, each item bound to its
    /// tool's shared properties. Button clicks come back as the manager's ToolClick.
    /// </summary>
    public enum DockedPosition { Top, Bottom, Left, Right, Floating }

    public enum RibbonToolSize { Default, ImageOnly, Normal, Large }

    public enum FileMenuStyle { Default, ApplicationMenu, ApplicationMenu2010, None }

    /// <summary>Appearance of a tool at one image size.</summary>
    public class AppearancesHolder
    {
        private readonly AppearanceHolder _appearance;
        internal event EventHandler Changed;

        public AppearancesHolder()
        {
            _appearance = new AppearanceHolder(() => Changed?.Invoke(this, EventArgs.Empty));
        }

        public Appearance Appearance { get { return _appearance.Value; } set { _appearance.Value = value; } }

        internal Image Image { get { return _appearance.HasValue ? _appearance.Value.ImageResolved : null; } }
    }

    /// <summary>Properties shared by every instance of a tool (the tool in the manager's Tools and its copies on the ribbon).</summary>
    public class SharedProps
    {
        private string _caption;
        private bool _enabled = true;
        internal event EventHandler Changed;

        public SharedProps()
        {
            AppearancesSmall.Changed += (s, e) => OnChanged();
            AppearancesLarge.Changed += (s, e) => OnChanged();
        }

        private void OnChanged() { Changed?.Invoke(this, EventArgs.Empty); }

        public string Caption { get { return _caption; } set { _caption = value; OnChanged(); } }

        public bool Enabled { get { return _enabled; } set { _enabled = value; OnChanged(); } }

        public AppearancesHolder AppearancesSmall { get; } = new AppearancesHolder();

        public AppearancesHolder AppearancesLarge { get; } = new AppearancesHolder();
    }

    /// <summary>Properties of one placement of a tool.</summary>
    public class InstanceProps
    {
        public bool IsFirstInGroup { get; set; }

        public RibbonToolSize PreferredSizeOnRibbon { get; set; }
    }

    /// <summary>
    /// A tool, known by its key. The manager's Tools hold one "root" tool per key; ribbon groups,
    /// popup menus and the quick access toolbar hold copies with the same key, which take their
    /// shared properties (caption, enabled, images) and their values from the root tool.
    /// </summary>
    public abstract class ToolBase
    {
        private readonly SharedProps _sharedProps = new SharedProps();

        protected ToolBase(string key)
        {
            Key = key;
        }

        public string Key { get; }

        internal UltraToolbarsManager Manager { get; set; }

        /// <summary>The tool of this key in the manager's Tools (this tool itself if it is that one).</summary>
        internal ToolBase Root
        {
            get
            {
                if (Manager == null) return this;
                var root = Manager.Tools.Find(Key);
                return root ?? this;
            }
        }

        public SharedProps SharedPropsInternal { get { return _sharedProps; } }

        public SharedProps SharedProps { get { return Root._sharedProps; } }

        public InstanceProps InstanceProps { get; } = new InstanceProps();

        /// <summary>The caption shown: the one shared by the tools of this key.</summary>
        public string CaptionResolved
        {
            get { return SharedProps.Caption ?? string.Empty; }
        }

        private object _tag;
        public object Tag
        {
            get { var root = Root; return root == this ? _tag : root.Tag; }
            set { var root = Root; if (root == this) _tag = value; else root.Tag = value; }
        }

        internal event EventHandler ValueChanged;

        internal void OnValueChanged() { Root.ValueChanged?.Invoke(this, EventArgs.Empty); }

        internal void SubscribeValueChanged(EventHandler handler) { Root.ValueChanged += handler; }

        internal abstract ToolStripItem CreateItem();

        /// <summary>Keeps a ToolStrip item showing this tool's caption, image and enabled state.</summary>
        internal void Bind(ToolStripItem item, bool large)
        {
            Action refresh = () =>
            {
                var shared = SharedProps;
                if (!(item is ToolStripControlHost) && !(item.Tag is TextBoxTool)) item.Text = CaptionResolved;
                // A disabled text box tool still shows its text: it only can't be changed.
                if (!(item.Tag is TextBoxTool)) item.Enabled = shared.Enabled;
                var image = large ? shared.AppearancesLarge.Image ?? shared.AppearancesSmall.Image : shared.AppearancesSmall.Image ?? shared.AppearancesLarge.Image;
                if (image != null)
                {
                    item.Image = image;
                    item.ImageScaling = large ? ToolStripItemImageScaling.None : ToolStripItemImageScaling.SizeToFit;
                }
            };
            SharedProps.Changed += (s, e) => { if (!item.IsDisposed) refresh(); };
            refresh();
        }
    }

    public class ButtonTool : ToolBase
    {
        public ButtonTool(string key) : base(key) { }

        internal override ToolStripItem CreateItem()
        {
            // Only Large changes the layout here. ImageOnly still shows the caption, because
            // DisplayStyle is always ImageAndText, unlike the library, where ImageOnly hides it.
            var large = InstanceProps.PreferredSizeOnRibbon == RibbonToolSize.Large;
            var item = new ToolStripButton
            {
                DisplayStyle = ToolStripItemDisplayStyle.ImageAndText,
                TextImageRelation = large ? TextImageRelation.ImageAboveText : TextImageRelation.ImageBeforeText,
                Tag = this
            };
            Bind(item, large);
            item.Click += (s, e) => Manager?.RaiseToolClick(this);
            return item;
        }

        internal ToolStripMenuItem CreateMenuItem()
        {
            var item = new ToolStripMenuItem { Tag = this };
            Bind(item, false);
            item.Click += (s, e) => Manager?.RaiseToolClick(this);
            return item;
        }
    }

    /// <summary>A tool that opens a menu of other tools.</summary>
    public class PopupMenuTool : ToolBase
    {
        public PopupMenuTool(string key) : base(key) { }

        public ToolsCollection Tools { get; } = new ToolsCollection();

        internal override ToolStripItem CreateItem()
        {
            var large = InstanceProps.PreferredSizeOnRibbon == RibbonToolSize.Large;
            var item = new ToolStripDropDownButton { Tag = this, TextImageRelation = large ? TextImageRelation.ImageAboveText : TextImageRelation.ImageBeforeText };
            Bind(item, large);
            var root = (Root as PopupMenuTool) ?? this;
            foreach (var tool in root.Tools)
            {
                tool.Manager = Manager;
                var button = tool as ButtonTool;
                if (button != null) item.DropDownItems.Add(button.CreateMenuItem());
                else item.DropDownItems.Add(tool.CreateItem());
            }
            return item;
        }
    }

    /// <summary>A tool holding a line of text (and a Tag); its copies show the root tool's text.</summary>
    public class TextBoxTool : ToolBase
    {
        private string _text;

        public TextBoxTool(string key) : base(key) { }

        public string Text
        {
            get { var root = Root as TextBoxTool; return root != null && root != this ? root.Text : _text; }
            set
            {
                var root = Root as TextBoxTool;
                if (root != null && root != this) { root.Text = value; return; }
                _text = value;
                OnValueChanged();
            }
        }

        /// <summary>
        /// Unlike the library, whose text box tool is an editable box, this stub draws it as a
        /// label.
        /// </summary>
        internal override ToolStripItem CreateItem()
        {
            // The box shows the tool's text; the program sets it, the user only reads it.
            var item = new ToolStripStatusLabel { Tag = this, AutoSize = false, Width = 160, TextAlign = ContentAlignment.MiddleLeft, BorderSides = ToolStripStatusLabelBorderSides.All, BorderStyle = Border3DStyle.SunkenOuter, BackColor = SystemColors.Window };
            Bind(item, false);
            item.Text = Text;
            SubscribeValueChanged((s, e) => { if (!item.IsDisposed) item.Text = Text; });
            return item;
        }
    }

    /// <summary>A tool with a drop-down list of value list items; Value is the selected item's data value.</summary>
    public class ComboBoxTool : ToolBase
    {
        private ValueList _valueList = new ValueList();
        private int _selectedIndex = -1;

        public ComboBoxTool(string key) : base(key) { }

        private ComboBoxTool RootCombo { get { return (Root as ComboBoxTool) ?? this; } }

        public ValueList ValueList
        {
            get { return RootCombo._valueList; }
            set
            {
                var root = RootCombo;
                root._valueList = value ?? new ValueList();
                root._selectedIndex = -1;
                OnValueChanged();
            }
        }

        public int SelectedIndex
        {
            get { return RootCombo._selectedIndex; }
            set
            {
                var root = RootCombo;
                var count = root._valueList.ValueListItems.Count;
                root._selectedIndex = value >= 0 && value < count ? value : -1;
                OnValueChanged();
            }
        }

        public ValueListItem SelectedItem
        {
            get
            {
                var root = RootCombo;
                return root._selectedIndex >= 0 && root._selectedIndex < root._valueList.ValueListItems.Count ? root._valueList.ValueListItems[root._selectedIndex] : null;
            }
        }

        public object Value
        {
            get { var item = SelectedItem; return item == null ? null : item.DataValue; }
            set
            {
                var items = RootCombo._valueList.ValueListItems;
                SelectedIndex = value == null ? -1 : items.FindIndex(i => Equals(i.DataValue, value));
            }
        }

        internal override ToolStripItem CreateItem()
        {
            var item = new ToolStripComboBox { Tag = this, DropDownStyle = ComboBoxStyle.DropDownList, AutoSize = false, Width = 160 };
            // A hosted control left to the finalizer lays out its strip again off the UI thread; it goes with its form instead.
            GC.SuppressFinalize(item);
            Bind(item, false);
            bool filling = false;
            Action fill = () =>
            {
                filling = true;
                try
                {
                    item.Items.Clear();
                    foreach (var v in ValueList.ValueListItems) item.Items.Add(v);
                    item.SelectedIndex = SelectedIndex < item.Items.Count ? SelectedIndex : -1;
                }
                finally { filling = false; }
            };
            fill();
            SubscribeValueChanged((s, e) => { if (!item.IsDisposed && !filling) fill(); });
            item.SelectedIndexChanged += (s, e) =>
            {
                if (filling) return;
                filling = true;
                try { SelectedIndex = item.SelectedIndex; }
                finally { filling = false; }
            };
            return item;
        }
    }

    public class ToolsCollection : IEnumerable<ToolBase>
    {
        private readonly List<ToolBase> _tools = new List<ToolBase>();

        public void AddRange(ToolBase[] tools) { _tools.AddRange(tools); }

        public ToolBase this[string key]
        {
            get
            {
                var tool = Find(key);
                if (tool == null) throw new KeyNotFoundException("No tool with key " + key);
                return tool;
            }
        }

        /// <summary>The tool of that key; keys are matched exactly first, then regardless of case.</summary>
        internal ToolBase Find(string key)
        {
            return KeyedItems.Find(_tools, t => t.Key, key);
        }

        public IEnumerator<ToolBase> GetEnumerator() { return _tools.GetEnumerator(); }

        IEnumerator IEnumerable.GetEnumerator() { return GetEnumerator(); }
    }

    public class RibbonGroup
    {
        public RibbonGroup(string key) { Caption = key; }

        public string Caption { get; set; }

        public ToolsCollection Tools { get; } = new ToolsCollection();
    }

    public class RibbonGroupCollection : List<RibbonGroup> { }

    public class RibbonTab
    {
        public RibbonTab(string key) { Caption = key; }

        public string Caption { get; set; }

        public RibbonGroupCollection Groups { get; } = new RibbonGroupCollection();
    }

    public class RibbonTabCollection : List<RibbonTab> { }

    public class QuickAccessToolbar
    {
        public ToolsCollection NonInheritedTools { get; } = new ToolsCollection();
    }

    public class Ribbon
    {
        public RibbonTabCollection NonInheritedRibbonTabs { get; } = new RibbonTabCollection();

        public QuickAccessToolbar QuickAccessToolbar { get; } = new QuickAccessToolbar();

        /// <summary>
        /// The file menu caption, its visibility and its style are only stored. This stub draws no
        /// application menu button, unlike the library.
        /// </summary>
        public string FileMenuButtonCaption { get; set; }

        public bool FileMenuButtonCaptionVisible { get; set; }

        public FileMenuStyle FileMenuStyle { get; set; }

        public bool Visible { get; set; }
    }

    public class ToolClickEventArgs : EventArgs
    {
        public ToolClickEventArgs(ToolBase tool) { Tool = tool; }

        public ToolBase Tool { get; }
    }

    public delegate void ToolClickEventHandler(object sender, ToolClickEventArgs e);

    /// <summary>
    /// Holds the tools and the ribbon layout. When its initialisation ends it draws the ribbon on the
    /// top dock area of its form: the quick access toolbar, then one page per ribbon tab with its
    /// groups' tools. A click on a button (on the ribbon or in a popup menu) raises ToolClick with that tool.
    /// </summary>
    public class UltraToolbarsManager : Component, ISupportInitialize
    {
        private readonly List<UltraToolbarsDockArea> _dockAreas = new List<UltraToolbarsDockArea>();
        private bool _initializing;

        public UltraToolbarsManager(IContainer container)
        {
            if (container != null) container.Add(this);
        }

        public event ToolClickEventHandler ToolClick;

        public ToolsCollection Tools { get; } = new ToolsCollection();

        public Ribbon Ribbon { get; } = new Ribbon();

        public Control DockWithinContainer { get; set; }

        public Type DockWithinContainerBaseType { get; set; }

        public int DesignerFlags { get; set; }

        public bool Office2007UICompatibility { get; set; }

        protected virtual void OnToolClick(ToolClickEventArgs e) { ToolClick?.Invoke(this, e); }

        internal void RaiseToolClick(ToolBase tool)
        {
            if (!tool.SharedProps.Enabled) return;
            OnToolClick(new ToolClickEventArgs(tool));
        }

        internal void Register(UltraToolbarsDockArea area)
        {
            if (!_dockAreas.Contains(area)) _dockAreas.Add(area);
            if (!_initializing) Draw();
        }

        public void BeginInit() { _initializing = true; }

        public void EndInit()
        {
            _initializing = false;
            Draw();
        }

        private IEnumerable<ToolBase> AllTools()
        {
            foreach (var t in Tools) yield return t;
            foreach (var t in Ribbon.QuickAccessToolbar.NonInheritedTools) yield return t;
            foreach (var tab in Ribbon.NonInheritedRibbonTabs)
                foreach (var g in tab.Groups)
                    foreach (var t in g.Tools) yield return t;
        }

        /// <summary>Builds the ribbon's controls on the top dock area.</summary>
        private void Draw()
        {
            foreach (var tool in AllTools()) tool.Manager = this;
            var top = _dockAreas.FirstOrDefault(a => a.DockedPosition == DockedPosition.Top);
            if (top == null) return;
            top.SuspendLayout();
            foreach (Control c in top.Controls.Cast<Control>().ToList()) { top.Controls.Remove(c); c.Dispose(); }

            var tabs = new TabControl { Dock = DockStyle.Top, Height = 96 };
            foreach (var ribbonTab in Ribbon.NonInheritedRibbonTabs)
            {
                var page = new TabPage(ribbonTab.Caption) { Tag = ribbonTab };
                // Each ribbon group is drawn as a separator and a bold caption label in one
                // flowing strip, not as the framed group sections the library draws.
                var strip = new ToolStrip { Dock = DockStyle.Fill, GripStyle = ToolStripGripStyle.Hidden, ImageScalingSize = new Size(24, 24), LayoutStyle = ToolStripLayoutStyle.Flow };
                bool firstGroup = true;
                foreach (var group in ribbonTab.Groups)
                {
                    if (!firstGroup) strip.Items.Add(new ToolStripSeparator());
                    firstGroup = false;
                    strip.Items.Add(new ToolStripLabel(group.Caption) { Font = new Font(strip.Font, FontStyle.Bold), ForeColor = SystemColors.GrayText, Tag = group });
                    foreach (var tool in group.Tools)
                    {
                        tool.Manager = this;
                        strip.Items.Add(tool.CreateItem());
                    }
                }
                page.Controls.Add(strip);
                tabs.TabPages.Add(page);
            }

            var quickAccess = new ToolStrip { Dock = DockStyle.Top, GripStyle = ToolStripGripStyle.Hidden };
            foreach (var tool in Ribbon.QuickAccessToolbar.NonInheritedTools)
            {
                tool.Manager = this;
                if (tool.InstanceProps.IsFirstInGroup && quickAccess.Items.Count > 0) quickAccess.Items.Add(new ToolStripSeparator());
                quickAccess.Items.Add(tool.CreateItem());
            }

            // Tabs are drawn whenever there is a ribbon tab, even if Ribbon.Visible is false. The
            // library shows no ribbon while it is hidden.
            if (Ribbon.Visible || Ribbon.NonInheritedRibbonTabs.Count > 0) top.Controls.Add(tabs);
            if (quickAccess.Items.Count > 0) top.Controls.Add(quickAccess);
            top.Height = (quickAccess.Items.Count > 0 ? quickAccess.PreferredSize.Height : 0) + (tabs.Parent != null ? tabs.Height : 0);
            top.ResumeLayout();
        }
    }

    /// <summary>An area along one edge of the form where the manager draws its toolbars.</summary>
    public class UltraToolbarsDockArea : Panel
    {
        private DockedPosition _position;
        private UltraToolbarsManager _manager;

        public DockedPosition DockedPosition
        {
            get { return _position; }
            set
            {
                _position = value;
                Dock = value == DockedPosition.Top ? DockStyle.Top : value == DockedPosition.Bottom ? DockStyle.Bottom : value == DockedPosition.Left ? DockStyle.Left : value == DockedPosition.Right ? DockStyle.Right : DockStyle.None;
            }
        }

        public UltraToolbarsManager ToolbarsManager
        {
            get { return _manager; }
            set { _manager = value; if (value != null) value.Register(this); }
        }

        public int InitialResizeAreaExtent { get; set; }
    }
}
