/*
 * Load fills the combo from EmployeeService with a placeholder in front. Submit closes with OK
 * only once a real employee is picked, and Close cancels.
 */
using System;
using System.Collections.Generic;
using System.Windows.Forms;
using Infragistics.Win.Misc;
using Infragistics.Win.UltraWinEditors;
using SELRADEX.ServerData;
using SELRADEX.Services;

namespace CMS
{
    /// <summary>
    /// Asks who is to verify a distributorship sent for approval: the employees holding the
    /// "Approve Distributor Request" menu; OK only with one chosen.
    /// </summary>
    public class DistributorVerifierForm : Form
    {
        /// <summary>
        /// Public, so the chosen employee's ID (the ValueMember) can be read from outside the form
        /// after it closes.
        /// </summary>
        public UltraComboEditor uCmbVrifier;
        private UltraLabel ultraLabel1;
        private UltraButton uBtnSubmit;
        private UltraButton uBtnClose;

        public DistributorVerifierForm()
        {
            InitializeComponent();
        }

        private void DistributorVerifierForm_Load(object sender, EventArgs e)
        {
            List<selradex_employee_master> verifiers = EmployeeService.GetAllByMenuActive("CMS", "Approve Distributor Request");
            // The placeholder has ID 0 and sits at index 0.
            verifiers.Insert(0, new selradex_employee_master { Name = "--Please Select--", ID = 0 });
            uCmbVrifier.ValueMember = "ID";
            uCmbVrifier.DisplayMember = "Name";
            uCmbVrifier.DataSource = verifiers;
            uCmbVrifier.DataBind();
            // The form opens on the placeholder, so Submit refuses until the user picks someone.
            uCmbVrifier.SelectedIndex = 0;
        }

        private void uBtnSubmit_Click(object sender, EventArgs e)
        {
            // "<= 0" covers both the placeholder (index 0) and no selection at all (index -1).
            if (uCmbVrifier.SelectedIndex <= 0)
            {
                MessageBox.Show(this, "Please select verifier.", this.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning);
                uCmbVrifier.Focus();
                return;
            }
            // Setting DialogResult is what makes ShowDialog return OK to the caller.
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
            this.uCmbVrifier = new UltraComboEditor();
            this.uBtnSubmit = new UltraButton();
            this.uBtnClose = new UltraButton();
            this.SuspendLayout();
            // 
            // ultraLabel1
            // 
            this.ultraLabel1.Location = new System.Drawing.Point(12, 12);
            this.ultraLabel1.Name = "ultraLabel1";
            this.ultraLabel1.Size = new System.Drawing.Size(200, 16);
            this.ultraLabel1.Text = "Verifier";
            // 
            // uCmbVrifier
            // 
            this.uCmbVrifier.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList;
            this.uCmbVrifier.Location = new System.Drawing.Point(12, 34);
            this.uCmbVrifier.Name = "uCmbVrifier";
            this.uCmbVrifier.Size = new System.Drawing.Size(280, 22);
            this.uCmbVrifier.TabIndex = 0;
            // 
            // uBtnSubmit
            // 
            this.uBtnSubmit.Location = new System.Drawing.Point(136, 70);
            this.uBtnSubmit.Name = "uBtnSubmit";
            this.uBtnSubmit.Size = new System.Drawing.Size(75, 28);
            this.uBtnSubmit.TabIndex = 1;
            this.uBtnSubmit.Text = "Submit";
            this.uBtnSubmit.Click += new System.EventHandler(this.uBtnSubmit_Click);
            // 
            // uBtnClose
            // 
            this.uBtnClose.Location = new System.Drawing.Point(217, 70);
            this.uBtnClose.Name = "uBtnClose";
            this.uBtnClose.Size = new System.Drawing.Size(75, 28);
            this.uBtnClose.TabIndex = 2;
            this.uBtnClose.Text = "Close";
            this.uBtnClose.Click += new System.EventHandler(this.uBtnClose_Click);
            // 
            // DistributorVerifierForm
            // 
            this.ClientSize = new System.Drawing.Size(304, 110);
            this.Controls.Add(this.ultraLabel1);
            this.Controls.Add(this.uCmbVrifier);
            this.Controls.Add(this.uBtnSubmit);
            this.Controls.Add(this.uBtnClose);
            this.FormBorderStyle = FormBorderStyle.FixedDialog;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "DistributorVerifierForm";
            this.StartPosition = FormStartPosition.CenterParent;
            this.Text = "Send For Approval";
            this.Load += new System.EventHandler(this.DistributorVerifierForm_Load);
            this.ResumeLayout(false);
        }
    }
}
