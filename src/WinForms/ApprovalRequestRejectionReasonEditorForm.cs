/*
 * Modal dialog that collects a rejection reason. Submit returns DialogResult.OK only when the
 * multiline editor holds non-whitespace text; otherwise it warns and refocuses the editor. Close
 * returns Cancel. uTxtReason is public, so the code that shows the dialog can read the entered
 * text after it closes.
 */
using System;
using System.Windows.Forms;
using Infragistics.Win.Misc;
using Infragistics.Win.UltraWinEditors;

namespace CMS
{
    /// <summary>
    /// Asks the approver for the reason of a rejection; OK only with a reason entered.
    /// </summary>
    public class ApprovalRequestRejectionReasonEditorForm : Form
    {
        public UltraTextEditor uTxtReason;
        private UltraLabel ultraLabel1;
        private UltraButton uBtnSubmit;
        private UltraButton uBtnClose;

        public ApprovalRequestRejectionReasonEditorForm()
        {
            InitializeComponent();
        }

        private void uBtnSubmit_Click(object sender, EventArgs e)
        {
            // Whitespace-only text counts as empty, so a reason made only of spaces or line breaks
            // is refused and the dialog stays open.
            if (string.IsNullOrWhiteSpace(uTxtReason.Text))
            {
                MessageBox.Show(this, "Please enter reason.", this.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning);
                uTxtReason.Focus();
                return;
            }
            this.DialogResult = DialogResult.OK;
            this.Close();
        }

        private void uBtnClose_Click(object sender, EventArgs e)
        {
            this.DialogResult = DialogResult.Cancel;
            this.Close();
        }

        private void InitializeComponent()
        {
            this.ultraLabel1 = new UltraLabel();
            this.uTxtReason = new UltraTextEditor();
            this.uBtnSubmit = new UltraButton();
            this.uBtnClose = new UltraButton();
            this.SuspendLayout();
            // 
            // ultraLabel1
            // 
            this.ultraLabel1.Location = new System.Drawing.Point(12, 12);
            this.ultraLabel1.Name = "ultraLabel1";
            this.ultraLabel1.Size = new System.Drawing.Size(200, 16);
            this.ultraLabel1.Text = "Reason";
            // 
            // uTxtReason
            // 
            this.uTxtReason.Location = new System.Drawing.Point(12, 34);
            this.uTxtReason.Multiline = true;
            this.uTxtReason.Name = "uTxtReason";
            this.uTxtReason.Size = new System.Drawing.Size(360, 100);
            this.uTxtReason.TabIndex = 0;
            // 
            // uBtnSubmit
            // 
            this.uBtnSubmit.Location = new System.Drawing.Point(216, 144);
            this.uBtnSubmit.Name = "uBtnSubmit";
            this.uBtnSubmit.Size = new System.Drawing.Size(75, 28);
            this.uBtnSubmit.TabIndex = 1;
            this.uBtnSubmit.Text = "Submit";
            this.uBtnSubmit.Click += new System.EventHandler(this.uBtnSubmit_Click);
            // 
            // uBtnClose
            // 
            this.uBtnClose.Location = new System.Drawing.Point(297, 144);
            this.uBtnClose.Name = "uBtnClose";
            this.uBtnClose.Size = new System.Drawing.Size(75, 28);
            this.uBtnClose.TabIndex = 2;
            this.uBtnClose.Text = "Close";
            this.uBtnClose.Click += new System.EventHandler(this.uBtnClose_Click);
            // 
            // ApprovalRequestRejectionReasonEditorForm
            // 
            this.ClientSize = new System.Drawing.Size(384, 184);
            this.Controls.Add(this.ultraLabel1);
            this.Controls.Add(this.uTxtReason);
            this.Controls.Add(this.uBtnSubmit);
            this.Controls.Add(this.uBtnClose);
            this.FormBorderStyle = FormBorderStyle.FixedDialog;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "ApprovalRequestRejectionReasonEditorForm";
            this.StartPosition = FormStartPosition.CenterParent;
            this.Text = "Rejection Reason";
            this.ResumeLayout(false);
        }
    }
}
