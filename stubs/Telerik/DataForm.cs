// Stand-in for Telerik UI for WPF: RadDataForm and its event arguments, as a plain content control.
using System;
using System.ComponentModel;
using System.Windows;
using System.Windows.Controls;
using Telerik.Windows.Controls.Data.DataForm;

namespace Telerik.Windows.Controls
{
    /// <summary>Shows CurrentItem through the read-only or edit template.</summary>
    public class RadDataForm : ContentControl
    {
        public static readonly DependencyProperty CurrentItemProperty =
            DependencyProperty.Register("CurrentItem", typeof(object), typeof(RadDataForm),
                new PropertyMetadata(null, (d, e) => ((RadDataForm)d).Content = e.NewValue));

        public object CurrentItem
        {
            get { return GetValue(CurrentItemProperty); }
            set { SetValue(CurrentItemProperty, value); }
        }

        public DataTemplate ReadOnlyTemplate { get; set; }
        public DataTemplate EditTemplate { get; set; }
        public bool AutoGenerateFields { get; set; } = true;
        public RadDataFormMode Mode { get; private set; } = RadDataFormMode.ReadOnly;

        public event EventHandler<CancelEventArgs> BeginningEdit;
        public event EventHandler<EditEndingEventArgs> EditEnding;
        public event EventHandler<EditEndedEventArgs> EditEnded;
        public event EventHandler<CancelEventArgs> DeletingItem;
        public event EventHandler<Data.DataForm.AddingNewItemEventArgs> AddingNewItem;

        public void BeginEdit()
        {
            var args = new CancelEventArgs();
            BeginningEdit?.Invoke(this, args);
            if (args.Cancel)
                return;
            Mode = RadDataFormMode.Edit;
            ContentTemplate = EditTemplate;
        }

        public void CommitEdit() => EndEdit(EditAction.Commit);

        public void CancelEdit() => EndEdit(EditAction.Cancel);

        private void EndEdit(EditAction action)
        {
            var args = new EditEndingEventArgs { EditAction = action };
            EditEnding?.Invoke(this, args);
            if (args.Cancel)
                return;
            Mode = RadDataFormMode.ReadOnly;
            ContentTemplate = ReadOnlyTemplate;
            EditEnded?.Invoke(this, new EditEndedEventArgs { EditAction = action });
        }
    }
}

namespace Telerik.Windows.Controls.Data.DataForm
{
    public enum EditAction { None, Commit, Cancel }

    public enum RadDataFormMode { ReadOnly, Edit, AddNew }

    public class EditEndingEventArgs : CancelEventArgs
    {
        public EditAction EditAction { get; set; }
    }

    public class EditEndedEventArgs : EventArgs
    {
        public EditAction EditAction { get; set; }
    }

    public class AddingNewItemEventArgs : CancelEventArgs { }
}
