/*
 * Base window for the application's forms: it registers a styled message box, turns the form's Tag
 * text into a work mode, and enables or clears controls to match that mode. It also sizes each
 * form to a share of the primary screen and reads the remote user's ID and role from an
 * Authorization header. Derived forms call DetermineFormMode and then ApplyFormMode to set their
 * state. EnablePrivateMenu uses the role lookup to switch the parent window's menus.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using Infragistics.Win;
using Infragistics.Win.UltraWinGrid;
using SELRADEX.Services;
using SELRADEX.ServerData;
using SELRADEX.Utils;
using System.Collections.Generic;

namespace CMS
{
    public partial class BaseForm : Form
    {

        public UserAudit CurrentUserAudit { get; set; }
        public int RemoteUserId { get; set; }
        public string RemoteLoginId { get; set; }

        int LineCounter = 0;
        int New = 0;
        int Edited = 0;
        int Delete = 0;

        public BaseForm()
        {
            // The message box is configured before InitializeComponent runs. Because the method is
            // virtual, an override in a derived form runs before that form's own constructor body.
            ConfigureUltraMessageBox();
            InitializeComponent();
        }

        /*Set UltraMessageBox Images and Buttons Caption Language*/
        protected virtual void ConfigureUltraMessageBox()
        {
            UltraMessageBox objMsgBox = new UltraMessageBox();
            objMsgBox.Image = global::CMS.Properties.Resources.Messagebox;
            objMsgBox.ErrorImage = global::CMS.Properties.Resources.ErrorMessagebox;
            objMsgBox.ConfirmationImage = global::CMS.Properties.Resources.ConfirmationMsgbox;
            objMsgBox.WarningImage = global::CMS.Properties.Resources.WarningMessagebox;
            objMsgBox.ButtonsCaption.Yes = "Yes";
            objMsgBox.ButtonsCaption.No = "No";
            objMsgBox.ButtonsCaption.OK = "OK";
            // Registers the message box for this form, with English button captions and custom
            // images.
            UltraMessageBoxManager.SetUltraMessageBox(objMsgBox, this);
        }

        /// <summary>
        /// Maximizes the MDI parent when a child closes. The sender must be a Form that has an
        /// MdiParent.
        /// </summary>
        void BaseMDIChild_FormClosed(object sender, FormClosedEventArgs e)
        {
            ((Form)(sender)).MdiParent.WindowState = FormWindowState.Maximized;
        }

        protected void ClearForm()
        {

            // Only the form's direct child controls are cleared; controls nested inside panels
            // keep their text.
            foreach (Control control in this.Controls)
                control.Text = String.Empty;

        }

        protected FormWorkMode DetermineFormMode()
        {
            FormWorkMode mode = FormWorkMode.View;

            // A null Tag gives View. Matching ignores case, so "Update" and "UPDATE" both give
            // Edit, and any other text, even an empty string, gives New.
            if (GetFormTag() != null)
            {
                switch (GetFormTag().ToLower())
                {
                    case "view":
                        {
                            mode = FormWorkMode.View;
                            break;
                        }
                    case "update":
                        {
                            mode = FormWorkMode.Edit;
                            break;
                        }
                    default:
                        {
                            mode = FormWorkMode.New;
                            break;
                        }
                }
            }

            return mode;
        }

        protected void ApplyFormMode(FormWorkMode mode)
        {

            // Like ClearForm, this acts only on top-level controls.
            switch (mode)
            {
                case FormWorkMode.View:
                    {

                        foreach (Control control in this.Controls)
                            control.Enabled = false;

                        break;
                    }
                case FormWorkMode.New:
                    {

                        ClearForm();

                        foreach (Control control in this.Controls)
                            control.Enabled = true;

                        break;
                    }
                case FormWorkMode.Edit:
                    {

                        foreach (Control control in this.Controls)
                        {
                            // In Edit mode, UltraPanel controls keep whatever enabled state they
                            // already had.
                            if (!(control is UltraPanel))
                                control.Enabled = true;
                        }

                        break;
                    }
            }
        }

        protected string GetFormTag()
        {
            if (this.Tag != null)
                return this.Tag.ToString();
            else
                return null;
        }

        protected override void OnLoad(EventArgs e)
        {
            base.OnLoad(e);
            // The form opens at half the width and 40% of the height of the primary screen's
            // working area; for example, 1920 by 1040 gives 960 by 416.
            this.Size = new Size(Convert.ToInt32(Screen.PrimaryScreen.WorkingArea.Width * 0.5), Convert.ToInt32(Screen.PrimaryScreen.WorkingArea.Height * 0.4));
        }

        protected void EnablePrivateMenu() {

         
            // Switches menus only for the distributor role. ParentForm must be an MDIForm, or the
            // cast throws.
            if (GetRemoteUserRole() == Constants.DISTRIBUTOR_ROLE.ID.ToString()) {
                ((MDIForm)this.ParentForm).MainMenu.Enabled = false;
                ((MDIForm)this.ParentForm).MenuStrip.Enabled = true;

            }
        }

        #region GET REMOTE USER

        private const string CLIENT_REQUEST_USER_KEY = "Authorization";

        protected int GetRemoteUserId() {
            var authString = BaseForm.RetrieveHeaderData(CLIENT_REQUEST_USER_KEY);
            // Drops the first six characters of the header. A header shorter than six characters
            // makes Remove throw ArgumentOutOfRangeException.
            string credentialString = authString.Remove(0, 6);
            var credential = CredentialService.RetrieveUserIdPassword(credentialString);
           // Element 0 of the credential array is the user ID. Convert.ToInt32 throws
           // FormatException if it is not numeric.
           return Convert.ToInt32(credential[0]);
        }

        protected string GetRemoteUserRole() {

            var authString = BaseForm.RetrieveHeaderData(CLIENT_REQUEST_USER_KEY);
            string credentialString = authString.Remove(0, 6);
            var credential = CredentialService.RetrieveUserIdPassword(credentialString);

            // Element 2 of the same credential array holds the role that EnablePrivateMenu
            // compares against.
            return credential[2];
        }
        #endregion
    }
}
