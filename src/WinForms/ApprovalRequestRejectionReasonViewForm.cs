/*
 * Read-only dialog that displays a rejection reason in a multiline editor. The public uTxtReason
 * lets the opener set the text before showing it, and Close shuts the dialog without setting a
 * DialogResult.
 */
using System;
using System.Windows.Forms;
using Infragistics.Win.Misc;
using Infragistics.Win.UltraWinEditors;

namespace CMS
{
    /// <summary>
    /// Shows the reason given when a distributorship request was rejected.
    /// </summary>
    public class ApprovalRequestRejectionReasonViewForm : Form
    {
        public UltraTextEditor uTxtReason;
        private UltraLabel ultraLabel1;
        private UltraButton uBtnClose;

        public ApprovalRequestRejectionReasonViewForm()
        {
            InitializeComponent();
        }

        private void uBtnClose_Click(object sender, EventArgs e)
        {
            this.Close();
        }

        private void InitializeComponent()
        {
            this.ultraLabel1 = new UltraLabel();
            this.uTxtReason = new UltraTextEditor();
            this.uBtnClose = new UltraButton();
            this.SuspendLayout();
            // 
            // ultraLabel1
            // 
            this.ultraLabel1.Location = new System.Drawing.Point(12, 12);
            this.ultraLabel1.Name = "ultraLabel1";
            this.ultraLabel1.Size = new System.Drawing.Size(200, 16);
            this.ultraLabel1.Text = "Rejection Reason";
            // 
            // uTxtReason
            // 
            this.uTxtReason.Location = new System.Drawing.Point(12, 34);
            this.uTxtReason.Multiline = true;
            this.uTxtReason.Name = "uTxtReason";
            this.uTxtReason.ReadOnly = true;
            this.uTxtReason.Size = new System.Drawing.Size(360, 100);
            this.uTxtReason.TabIndex = 0;
            // 
            // uBtnClose
            // 
            this.uBtnClose.Location = new System.Drawing.Point(297, 144);
            this.uBtnClose.Name = "uBtnClose";
            this.uBtnClose.Size = new System.Drawing.Size(75, 28);
            this.uBtnClose.TabIndex = 1;
            this.uBtnClose.Text = "Close";
            this.uBtnClose.Click += new System.EventHandler(this.uBtnClose_Click);
            // 
            // ApprovalRequestRejectionReasonViewForm
            // 
            this.ClientSize = new System.Drawing.Size(384, 184);
            this.Controls.Add(this.ultraLabel1);
            this.Controls.Add(this.uTxtReason);
            this.Controls.Add(this.uBtnClose);
            this.FormBorderStyle = FormBorderStyle.FixedDialog;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "ApprovalRequestRejectionReasonViewForm";
            this.StartPosition = FormStartPosition.CenterParent;
            this.Text = "Rejection Reason";
            this.ResumeLayout(false);
        }
    }
}
