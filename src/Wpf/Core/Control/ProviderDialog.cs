using Telerik.Windows.Controls;

namespace CMS.Core.Control
{
    /// <summary>
    /// The dialogs shared by the grids and views.
    /// </summary>
    public static class ProviderDialog
    {
        /// <summary>
        /// Asks before a delete; true only on an explicit yes.
        /// </summary>
        public static bool DeleteConfirm()
        {
            bool result = false;
            RadWindow.Confirm("Are you sure you want to delete?", (s, e) => result = e.DialogResult == true);
            return result;
        }

        /// <summary>
        /// Tells that an action (e.g. "Update") was not done, and why.
        /// </summary>
        public static void NotAllowAlert(string action, string message)
        {
            RadWindow.Alert(new DialogParameters { Header = action + " not allowed", Content = message });
        }
    }
}
