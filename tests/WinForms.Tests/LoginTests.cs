/*
 * Logs in through the program's own login dialog and checks what the main window shows afterwards:
 * the user label, the selected inventory and which ribbon buttons are enabled. Each test hands its
 * steps to ProgramRunner.Run, copies what it sees into locals, and asserts on them once the
 * program has been closed.
 */
using System.Linq;
using CMS;
using Infragistics.Win.UltraWinToolbars;
using Xunit;

namespace WinForms.Tests
{
    public class LoginTests
    {
        /// <summary>
        /// The toolbar text box holds the logged-in user. Its Text is the display name and its Tag
        /// is the user id.
        /// </summary>
        private static TextBoxTool LoggedInUser(MDIForm mdi)
        {
            return (TextBoxTool)mdi.mainToolBarManager.Tools["lblLoggedInUser"];
        }

        private static ButtonTool Menu(MDIForm mdi, string caption)
        {
            // Tools are matched by resolved caption. First throws if no ButtonTool has this
            // caption, which fails the run.
            return mdi.mainToolBarManager.Tools.OfType<ButtonTool>().First(t => t.CaptionResolved == caption);
        }

        [Fact]
        public void GoodPasswordClosesLoginFillsUserAndInventory()
        {
            string user = null, inventory = null;
            object userId = null;
            bool approveEnabled = false;
            ProgramRunner.Run(
                () => ProgramRunner.SubmitLogin("admin", "admin123"),
                () =>
                {
                    var mdi = ProgramRunner.Mdi;
                    // The step returns false until the login dialog is gone and the main window is
                    // visible.
                    if (ProgramRunner.Login != null || mdi == null || !mdi.Visible) return false;
                    user = LoggedInUser(mdi).Text;
                    userId = LoggedInUser(mdi).Tag;
                    var combo = (ComboBoxTool)mdi.mainToolBarManager.Tools["CmbInventory"];
                    inventory = combo.SelectedItem?.DisplayText;
                    approveEnabled = Menu(mdi, "Approve Distributor Request").SharedProps.Enabled;
                    return true;
                });
            Assert.Equal("Administrator", user);
            // Tag is compared with 1L, so the id must be stored as a boxed long.
            Assert.Equal(1L, userId);
            Assert.Equal("Kolkata Depot", inventory);
            Assert.True(approveEnabled);
        }

        [Fact]
        public void WrongPasswordIsRefusedAndLoginStays()
        {
            string caption = null;
            bool loginStays = false;
            // Starts as a non-null marker, so Assert.Null passes only if the step really read a
            // null Tag.
            object userId = "unset";
            ProgramRunner.Run(
                () => ProgramRunner.SubmitLogin("admin", "wrong"),
                () =>
                {
                    var box = ProgramRunner.MessageBox;
                    // SubmitLogin clicks Submit only after its own tick returns, so the error box
                    // may show up one or more ticks later.
                    if (box == null) return false;
                    caption = box.Text;
                    box.Close();
                    return true;
                },
                () =>
                {
                    // Waits until the box has gone before checking that the login dialog is still
                    // visible.
                    if (ProgramRunner.MessageBox != null) return false;
                    loginStays = ProgramRunner.Login != null;
                    // Mdi falls back to the login dialog's owner while the main window is not yet
                    // among the open forms.
                    userId = LoggedInUser(ProgramRunner.Mdi).Tag;
                    return true;
                });
            Assert.Equal("Error", caption);
            Assert.True(loginStays);
            Assert.Null(userId);
        }

        [Fact]
        public void RibbonToolsFollowTheUsersPrivileges()
        {
            // Each flag starts as the opposite of its expected result, so an assert fails if the
            // step never ran.
            bool request = false, history = false, approval = true, addBrand = true;
            ProgramRunner.Run(
                () => ProgramRunner.SubmitLogin("clerk", "clerk123"),
                () =>
                {
                    var mdi = ProgramRunner.Mdi;
                    if (ProgramRunner.Login != null || mdi == null || !mdi.Visible) return false;
                    // ProgramRunner.EnsureDatabase seeds the clerk with view rights to Credit
                    // Limit Request and Creditlimit History, and with a row that denies viewing
                    // Credit Limit Approval.
                    request = Menu(mdi, "Credit Limit Request").SharedProps.Enabled;
                    history = Menu(mdi, "Creditlimit History").SharedProps.Enabled;
                    approval = Menu(mdi, "Credit Limit Approval").SharedProps.Enabled;
                    addBrand = Menu(mdi, "Add Brand Distributor").SharedProps.Enabled;
                    return true;
                });
            Assert.True(request);
            Assert.True(history);
            Assert.False(approval);
            // Add Brand Distributor has no privilege row for the clerk at all, and it is still
            // expected to be disabled.
            Assert.False(addBrand);
        }
    }
}
