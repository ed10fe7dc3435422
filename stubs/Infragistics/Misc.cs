// Stand-in for Infragistics.Win.Misc: label, button, group box and panel built on their Windows Forms counterparts.
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Infragistics.Win.Misc
{
    /// <summary>
    /// Builds a label, button, group box and panel on their Windows Forms bases. An
    /// AppearanceHolder calls back on each change to push colours, font, image and alignment into
    /// the control. Borders folds the library's border styles into the three Windows Forms ones.
    /// </summary>
    internal static class Borders
    {
        public static BorderStyle ToWinForms(UIElementBorderStyle style)
        {
            switch (style)
            {
                case UIElementBorderStyle.Default:
                case UIElementBorderStyle.None:
                    return BorderStyle.None;
                case UIElementBorderStyle.Inset:
                case UIElementBorderStyle.InsetSoft:
                case UIElementBorderStyle.Raised:
                case UIElementBorderStyle.RaisedSoft:
                case UIElementBorderStyle.Etched:
                    return BorderStyle.Fixed3D;
                default:
                    return BorderStyle.FixedSingle;
            }
        }
    }

    /// <summary>A label whose appearance gives its colours, font, image and text alignment.</summary>
    public class UltraLabel : Label
    {
        private readonly AppearanceHolder _appearance;
        private UIElementBorderStyle _inner, _outer;

        public UltraLabel()
        {
            _appearance = new AppearanceHolder(ApplyAppearance);
        }

        public Appearance Appearance { get { return _appearance.Value; } set { _appearance.Value = value; } }

        public UIElementBorderStyle BorderStyleInner
        {
            get { return _inner; }
            // The inner and outer borders fold into one Windows Forms border, and the inner one
            // wins unless it is Default. The library can draw both.
            set { _inner = value; BorderStyle = Borders.ToWinForms(_inner != UIElementBorderStyle.Default ? _inner : _outer); }
        }

        public UIElementBorderStyle BorderStyleOuter
        {
            get { return _outer; }
            set { _outer = value; BorderStyle = Borders.ToWinForms(_inner != UIElementBorderStyle.Default ? _inner : _outer); }
        }

        private void ApplyAppearance()
        {
            if (!_appearance.HasValue) return;
            var a = _appearance.Value;
            a.ApplyTo(this);
            if (a.ImageResolved != null) Image = a.ImageResolved;
            if (a.TextAlign.HasValue) TextAlign = a.TextAlign.Value;
            if (a.ImageAlign.HasValue) ImageAlign = a.ImageAlign.Value;
        }
    }

    /// <summary>A push button whose appearance gives its colours, font and image.</summary>
    public class UltraButton : Button
    {
        private readonly AppearanceHolder _appearance;
        private DefaultableBoolean _useFlatMode;

        public UltraButton()
        {
            _appearance = new AppearanceHolder(ApplyAppearance);
        }

        public Appearance Appearance { get { return _appearance.Value; } set { _appearance.Value = value; } }

        public DefaultableBoolean UseFlatMode
        {
            get { return _useFlatMode; }
            set { _useFlatMode = value; FlatStyle = value == DefaultableBoolean.True ? FlatStyle.Flat : FlatStyle.Standard; }
        }

        private void ApplyAppearance()
        {
            if (!_appearance.HasValue) return;
            var a = _appearance.Value;
            a.ApplyTo(this);
            if (a.ImageResolved != null)
            {
                Image = a.ImageResolved;
                if (!string.IsNullOrEmpty(Text)) TextImageRelation = TextImageRelation.ImageBeforeText;
            }
            if (a.TextAlign.HasValue) TextAlign = a.TextAlign.Value;
            if (a.ImageAlign.HasValue) ImageAlign = a.ImageAlign.Value;
        }
    }

    /// <summary>A group box.</summary>
    public class UltraGroupBox : GroupBox, System.ComponentModel.ISupportInitialize
    {
        public void BeginInit() { }

        public void EndInit() { }
    }

    /// <summary>The inner area of an UltraPanel that holds its child controls.</summary>
    public class UltraPanelClientArea : Panel
    {
        public UltraPanelClientArea()
        {
            Dock = DockStyle.Fill;
        }
    }

    /// <summary>A panel whose children live in its ClientArea.</summary>
    public class UltraPanel : Panel
    {
        private UIElementBorderStyle _borderStyle;

        public UltraPanel()
        {
            ClientArea = new UltraPanelClientArea();
            Controls.Add(ClientArea);
        }

        public UltraPanelClientArea ClientArea { get; }

        public new UIElementBorderStyle BorderStyle
        {
            get { return _borderStyle; }
            set { _borderStyle = value; base.BorderStyle = Borders.ToWinForms(value); }
        }
    }
}
