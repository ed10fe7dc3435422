// Stand-in for Infragistics.Win.UltraWinForm, .UltraWinMaskedEdit, .UltraWinSchedule, .UltraActivityIndicator and .AppStyling: the form manager, masked and date editors, the busy indicator and the style loader.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Globalization;
using System.IO;
using System.Windows.Forms;
using Infragistics.Win.Misc;

namespace Infragistics.Win.UltraWinForm
{
    public enum DockedPosition { Top, Bottom, Left, Right }

    /// <summary>Gives its form a styled frame; here the form keeps its own Windows frame.</summary>
    public class UltraFormManager : Component, ISupportInitialize
    {
        public UltraFormManager(IContainer container)
        {
            if (container != null) container.Add(this);
        }

        public Form Form { get; set; }

        public void BeginInit() { }

        public void EndInit() { }
    }

    /// <summary>An edge of the managed form's frame; it takes no room since the form keeps its own frame.</summary>
    public class UltraFormDockArea : Control
    {
        private DockedPosition _position;

        public UltraFormDockArea()
        {
            TabStop = false;
        }

        public DockedPosition DockedPosition
        {
            get { return _position; }
            set
            {
                _position = value;
                Dock = value == DockedPosition.Top ? DockStyle.Top : value == DockedPosition.Bottom ? DockStyle.Bottom : value == DockedPosition.Left ? DockStyle.Left : DockStyle.Right;
                Visible = false;
            }
        }

        public UltraFormManager FormManager { get; set; }

        public int InitialResizeAreaExtent { get; set; }
    }
}

namespace Infragistics.Win.UltraWinMaskedEdit
{
    public enum EditAsType { UseSpecifiedMask, Date, DateTime, Time, Integer, Double, Currency, String }

    /// <summary>
    /// A masked text box. InputMask "##/##/####" takes digits in the blanks; Text holds the
    /// literals and "_" for each empty blank, so an empty date reads "__/__/____".
    /// </summary>
    public class UltraMaskedEdit : MaskedTextBox
    {
        private string _inputMask;
        private UIElementBorderStyle _borderStyle;

        public UltraMaskedEdit()
        {
            PromptChar = '_';
            TextMaskFormat = MaskFormat.IncludePromptAndLiterals;
            CutCopyMaskFormat = MaskFormat.IncludeLiterals;
        }

        public string InputMask
        {
            get { return _inputMask; }
            set
            {
                _inputMask = value;
                Mask = (value ?? string.Empty).Replace('#', '0').Replace('0', '0');
            }
        }

        public EditAsType EditAs { get; set; }

        /// <summary>The literals and typed characters, with "_" in each empty blank.</summary>
        public override string Text
        {
            get
            {
                var provider = string.IsNullOrEmpty(Mask) ? null : MaskedTextProvider;
                return provider == null ? base.Text : provider.ToString(true, true);
            }
            set { base.Text = value; }
        }

        public new UIElementBorderStyle BorderStyle
        {
            get { return _borderStyle; }
            set { _borderStyle = value; base.BorderStyle = Borders.ToWinForms(value == UIElementBorderStyle.None ? UIElementBorderStyle.Solid : value); }
        }
    }
}

namespace Infragistics.Win.UltraWinSchedule
{
    namespace CalendarCombo
    {
        /// <summary>A button under the drop-down calendar (e.g. Today).</summary>
        public class DateButton { }
    }

    /// <summary>
    /// A date picker; its Text is the chosen date in Format.
    /// </summary>
    public class UltraCalendarCombo : DateTimePicker, ISupportInitialize
    {
        public void BeginInit() { }

        public void EndInit() { }

        private string _format;

        public UltraCalendarCombo()
        {
            base.Format = DateTimePickerFormat.Short;
        }

        public System.Collections.Generic.List<CalendarCombo.DateButton> DateButtons { get; } = new System.Collections.Generic.List<CalendarCombo.DateButton>();

        public new string Format
        {
            get { return _format; }
            set
            {
                _format = value;
                if (string.IsNullOrEmpty(value)) base.Format = DateTimePickerFormat.Short;
                else
                {
                    base.Format = DateTimePickerFormat.Custom;
                    CustomFormat = value;
                }
            }
        }

        public int NonAutoSizeHeight { get; set; }

        /// <summary>The chosen date written in Format; setting it takes a date written that way (or in the culture's way).</summary>
        public override string Text
        {
            get { return Value.ToString(string.IsNullOrEmpty(_format) ? "d" : _format, string.IsNullOrEmpty(_format) ? CultureInfo.CurrentCulture : CultureInfo.InvariantCulture); }
            set
            {
                DateTime date;
                if (!string.IsNullOrEmpty(_format) && DateTime.TryParseExact(value, _format, CultureInfo.InvariantCulture, DateTimeStyles.None, out date)) Value = date;
                else if (DateTime.TryParse(value, CultureInfo.CurrentCulture, DateTimeStyles.None, out date)) Value = date;
            }
        }
    }
}

namespace Infragistics.Win.UltraActivityIndicator
{
    /// <summary>A busy indicator: a moving marquee bar while started.</summary>
    public class UltraActivityIndicator : ProgressBar
    {
        private int _speed = 100;

        public UltraActivityIndicator()
        {
            Style = ProgressBarStyle.Marquee;
            MarqueeAnimationSpeed = 0;
        }

        public bool AnimationEnabled { get; set; }

        /// <summary>Milliseconds between animation steps.</summary>
        public int AnimationSpeed
        {
            get { return _speed; }
            set { _speed = value; if (MarqueeAnimationSpeed != 0) MarqueeAnimationSpeed = value; }
        }

        public void Start()
        {
            AnimationEnabled = true;
            MarqueeAnimationSpeed = _speed > 0 ? _speed : 100;
        }

        public void Stop()
        {
            AnimationEnabled = false;
            MarqueeAnimationSpeed = 0;
        }
    }
}

namespace Infragistics.Win.AppStyling
{
    /// <summary>Loads an application style library. The stand-in keeps the platform's look; it reads the library given and reports whether there was one.</summary>
    public static class StyleManager
    {
        public static bool Load(Stream stream)
        {
            if (stream == null) return false;
            using (var copy = new MemoryStream()) stream.CopyTo(copy);
            return true;
        }
    }
}
