// Stand-in for Infragistics.Win.UltraWinTabControl and .UltraWinTabs: a tab control whose pages are panels and whose tabs switch them.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinTabs
{
    /// <summary>
    /// Tab pages are panels stacked in one body panel. A header row of button-style radio buttons
    /// is rebuilt whenever the tabs change, and a click on one sets SelectedTab. ShowSelected then
    /// shows only that tab's page and ticks its header. Page panels that the designer adds to the
    /// control are moved into the body when they arrive.
    /// </summary>
    public enum TabOrientation { Default, TopLeft, TopRight, BottomLeft, BottomRight, LeftTop, LeftBottom, RightTop, RightBottom }

    public enum TextOrientation { Default, Horizontal, Vertical, VerticalLeftToRight, VerticalRightToLeft }
}

namespace Infragistics.Win.UltraWinTabControl
{
    using Infragistics.Win.UltraWinTabs;

    public enum UltraTabControlStyle { Default, Flat, Office2003, Office2007, PropertyPage, PropertyPage2003, VisualStudio, VisualStudio2005, Wizard, Excel, OneNote }

    /// <summary>The panel that shows one tab's controls.</summary>
    public class UltraTabPageControl : Panel
    {
        public UltraTabPageControl()
        {
            Dock = DockStyle.Fill;
        }

        internal UltraTab Tab { get; set; }
    }

    /// <summary>The panel of controls shown on every tab.</summary>
    public class UltraTabSharedControlsPage : Panel
    {
        public UltraTabSharedControlsPage()
        {
            Dock = DockStyle.Fill;
        }
    }

    /// <summary>One tab: its caption and the page it shows.</summary>
    public class UltraTab
    {
        private string _text;
        private UltraTabPageControl _tabPage;
        private bool _visible = true;

        public string Text
        {
            get { return _text; }
            set { _text = value; TabControl?.RefreshHeaders(); }
        }

        public UltraTabPageControl TabPage
        {
            get { return _tabPage; }
            set { _tabPage = value; if (value != null) value.Tab = this; TabControl?.ShowSelected(); }
        }

        /// <summary>
        /// This stub stores the appearance but never applies it to the header, unlike the library.
        /// </summary>
        public Appearance Appearance { get; set; }

        /// <summary>A hidden tab keeps its place (and Index) but shows no header.</summary>
        public bool Visible
        {
            get { return _visible; }
            set { _visible = value; TabControl?.RefreshHeaders(); }
        }

        public int Index { get { return TabControl == null ? -1 : TabControl.Tabs.IndexOf(this); } }

        internal UltraTabControl TabControl { get; set; }
    }

    public class UltraTabsCollection : IEnumerable<UltraTab>
    {
        private readonly UltraTabControl _owner;
        private readonly List<UltraTab> _tabs = new List<UltraTab>();

        internal UltraTabsCollection(UltraTabControl owner) { _owner = owner; }

        public int Count { get { return _tabs.Count; } }

        public UltraTab this[int index] { get { return _tabs[index]; } }

        internal int IndexOf(UltraTab tab) { return _tabs.IndexOf(tab); }

        public void AddRange(UltraTab[] tabs)
        {
            foreach (var tab in tabs)
            {
                tab.TabControl = _owner;
                _tabs.Add(tab);
            }
            _owner.TabsChanged();
        }

        public IEnumerator<UltraTab> GetEnumerator() { return _tabs.GetEnumerator(); }

        IEnumerator IEnumerable.GetEnumerator() { return GetEnumerator(); }
    }

    public class SelectedTabChangedEventArgs : EventArgs { }

    public delegate void SelectedTabChangedEventHandler(object sender, SelectedTabChangedEventArgs e);

    /// <summary>
    /// Tabs with one page each. Clicking a tab's header (or setting SelectedTab) shows its page and
    /// raises SelectedTabChanged; the Wizard style shows no headers, so the code moves between pages.
    /// </summary>
    public class UltraTabControl : Control, ISupportInitialize
    {
        private readonly FlowLayoutPanel _headers = new FlowLayoutPanel();
        private readonly Panel _body = new Panel();
        private UltraTab _selected;
        private UltraTabControlStyle _style;
        private TabOrientation _orientation;
        private UltraTabSharedControlsPage _shared;

        public UltraTabControl()
        {
            Tabs = new UltraTabsCollection(this);
            _headers.WrapContents = false;
            _headers.AutoSize = true;
            _headers.Padding = new Padding(2);
            _body.Dock = DockStyle.Fill;
            Controls.Add(_body);
            Controls.Add(_headers);
            LayoutHeaders();
            Size = new Size(200, 150);
        }

        public event SelectedTabChangedEventHandler SelectedTabChanged;

        protected virtual void OnSelectedTabChanged(SelectedTabChangedEventArgs e) { SelectedTabChanged?.Invoke(this, e); }

        public UltraTabsCollection Tabs { get; }

        public UltraTabSharedControlsPage SharedControlsPage
        {
            get { return _shared; }
            set { _shared = value; ShowSelected(); }
        }

        public UltraTabControlStyle Style
        {
            get { return _style; }
            set { _style = value; LayoutHeaders(); }
        }

        public TabOrientation TabOrientation
        {
            get { return _orientation; }
            set { _orientation = value; LayoutHeaders(); }
        }

        /// <summary>
        /// Stored only: in this stub header captions stay horizontal whatever is set, unlike the
        /// library.
        /// </summary>
        public TextOrientation TextOrientation { get; set; }

        public UltraTab SelectedTab
        {
            get { return _selected; }
            set
            {
                if (value == _selected || (value != null && value.TabControl != this)) return;
                _selected = value;
                ShowSelected();
                OnSelectedTabChanged(new SelectedTabChangedEventArgs());
            }
        }

        public void BeginInit() { }

        public void EndInit() { ShowSelected(); }

        /// <summary>Page panels the designer adds go into the body; only the selected one shows.</summary>
        protected override void OnControlAdded(ControlEventArgs e)
        {
            base.OnControlAdded(e);
            if (e.Control is UltraTabPageControl || e.Control is UltraTabSharedControlsPage)
            {
                Controls.Remove(e.Control);
                _body.Controls.Add(e.Control);
                ShowSelected();
            }
        }

        internal void TabsChanged()
        {
            if (_selected == null && Tabs.Count > 0) SelectedTab = Tabs[0];
            RefreshHeaders();
            ShowSelected();
        }

        internal void ShowSelected()
        {
            foreach (Control c in _body.Controls)
            {
                var page = c as UltraTabPageControl;
                if (page != null) page.Visible = _selected != null && _selected.TabPage == page;
            }
            var selectedPage = _selected == null ? null : _selected.TabPage;
            if (selectedPage != null) selectedPage.BringToFront();
            if (_shared != null)
            {
                _shared.Visible = _shared.Controls.Count > 0;
                if (_shared.Visible)
                {
                    _shared.BringToFront();
                    if (selectedPage != null) selectedPage.BringToFront();
                }
            }
            RefreshHeaderStates();
        }

        private void LayoutHeaders()
        {
            bool vertical = _orientation == TabOrientation.LeftTop || _orientation == TabOrientation.LeftBottom || _orientation == TabOrientation.RightTop || _orientation == TabOrientation.RightBottom;
            _headers.FlowDirection = vertical ? FlowDirection.TopDown : FlowDirection.LeftToRight;
            _headers.Dock = _orientation == TabOrientation.LeftTop || _orientation == TabOrientation.LeftBottom ? DockStyle.Left
                : _orientation == TabOrientation.RightTop || _orientation == TabOrientation.RightBottom ? DockStyle.Right
                : _orientation == TabOrientation.BottomLeft || _orientation == TabOrientation.BottomRight ? DockStyle.Bottom
                : DockStyle.Top;
            // Of all the styles, only Wizard changes anything in this stub, by hiding the headers.
            // The library draws each style differently.
            _headers.Visible = _style != UltraTabControlStyle.Wizard;
            RefreshHeaders();
        }

        internal void RefreshHeaders()
        {
            _headers.SuspendLayout();
            foreach (Control c in _headers.Controls.Cast<Control>().ToList()) { _headers.Controls.Remove(c); c.Dispose(); }
            bool vertical = _headers.FlowDirection == FlowDirection.TopDown;
            foreach (var tab in Tabs)
            {
                if (!tab.Visible) continue;
                var header = new RadioButton
                {
                    Appearance = System.Windows.Forms.Appearance.Button,
                    AutoSize = !vertical,
                    Text = tab.Text,
                    Tag = tab,
                    Margin = new Padding(0, 0, 1, 1),
                    TextAlign = ContentAlignment.MiddleCenter,
                    AutoCheck = false,
                    Checked = tab == _selected
                };
                if (vertical) header.Size = new Size(120, 28);
                header.Click += (s, e) =>
                {
                    SelectedTab = (UltraTab)((Control)s).Tag;
                };
                _headers.Controls.Add(header);
            }
            _headers.ResumeLayout();
        }

        private void RefreshHeaderStates()
        {
            foreach (Control c in _headers.Controls)
            {
                var rb = c as RadioButton;
                if (rb != null) rb.Checked = rb.Tag == _selected;
            }
        }
    }
}
