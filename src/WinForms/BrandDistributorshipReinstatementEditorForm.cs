/*
 * Loads one distributorship by the inherited Id into four read-only boxes and sends it back for
 * approval as a reinstatement. Sending needs both an Id and a verifier chosen in
 * DistributorVerifierForm. The verifier, EmployeeId and the current time go to
 * DistributorService.SaveOrUpdateAsReinstatement, and a null result counts as failure. On success
 * the opener rebinds its grid before this form closes.
 */
using System;
using System.Windows.Forms;
using Infragistics.Win.Misc;
using Infragistics.Win.UltraWinEditors;
using SELRADEX.Services;
using SELRADEX.Utils;

namespace CMS
{
    /// <summary>
    /// Reinstatement of an approved brand customer of one company with both group companies
    /// (CompanyId 1): the distributorship goes back for approval marked as a reinstatement, where
    /// BrandDistributorshipApprovalRequestEditorForm approves it without a new credit limit.
    /// </summary>
    public class BrandDistributorshipReinstatementEditorForm : BaseForm
    {
        public BrandDistributorshipReinstatementEditorForm()
        {
            InitializeComponent();
        }

        private void BrandDistributorshipReinstatementEditorForm_Load(object sender, EventArgs e)
        {
            // Without an Id the boxes stay empty, and the send handler also returns early, so the
            // form does nothing.
            if (Id.HasValue)
            {
                var lDistributorship = DistributorService.GetById(Id.Value);
                uTxtOrganizationName.Text = lDistributorship.OrganizationName;
                uTxtPANNo.Text = lDistributorship.PANNo;
                // Enumerator<Instance>.Name turns the numeric CompanyId into display text.
                uTxtCompany.Text = Enumerator<Instance>.Name(lDistributorship.CompanyId);
                // The null-conditional access leaves the box empty when there is no contact-info
                // record.
                uTxtRepresentativeName.Text = lDistributorship.cms_distributor_contactinfo?.RepresentativeName;
            }
        }

        private void uBtnSendForApproval_Click(object sender, EventArgs e)
        {
            if (!Id.HasValue) return;

            DistributorVerifierForm frm = new DistributorVerifierForm();
            // Cancelling the verifier dialog aborts before anything is saved.
            if (frm.ShowDialog(this) != DialogResult.OK) return;

            // The unboxing cast throws if uCmbVrifier holds no value, so a verifier must be
            // selected before OK.
            var lDistributorship = DistributorService.SaveOrUpdateAsReinstatement(Id.Value, (long)frm.uCmbVrifier.Value, EmployeeId, DateTime.Now);

            if (lDistributorship != null)
            {
                ShowInformation("Information saved successfully.");
                // The hard cast requires the opener to be ApprovedCustomerViewForm; any other
                // opener type throws after the save has already happened.
                if (Opener != null) ((ApprovedCustomerViewForm)Opener).BindGridView();
                Close();
            }
            else
            {
                ShowError("Information does not save due to error.");
            }
        }

        private System.ComponentModel.IContainer components = null;

        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        private void InitializeComponent()
        {
            Infragistics.Win.Appearance appearance1 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance2 = new Infragistics.Win.Appearance();
            this.uPanelBody = new UltraPanel();
            this.ultraLabel1 = new UltraLabel();
            this.ultraLabel2 = new UltraLabel();
            this.ultraLabel3 = new UltraLabel();
            this.ultraLabel4 = new UltraLabel();
            this.uTxtOrganizationName = new UltraTextEditor();
            this.uTxtPANNo = new UltraTextEditor();
            this.uTxtCompany = new UltraTextEditor();
            this.uTxtRepresentativeName = new UltraTextEditor();
            this.uPanelBottom = new UltraPanel();
            this.uBtnSendForApproval = new UltraButton();
            this.uBtnClose = new UltraButton();
            this.uPanelBody.ClientArea.SuspendLayout();
            this.uPanelBody.SuspendLayout();
            this.uPanelBottom.ClientArea.SuspendLayout();
            this.uPanelBottom.SuspendLayout();
            this.SuspendLayout();
            // 
            // uPanelBody
            // 
            this.uPanelBody.ClientArea.Controls.Add(this.ultraLabel1);
            this.uPanelBody.ClientArea.Controls.Add(this.uTxtOrganizationName);
            this.uPanelBody.ClientArea.Controls.Add(this.ultraLabel2);
            this.uPanelBody.ClientArea.Controls.Add(this.uTxtPANNo);
            this.uPanelBody.ClientArea.Controls.Add(this.ultraLabel3);
            this.uPanelBody.ClientArea.Controls.Add(this.uTxtCompany);
            this.uPanelBody.ClientArea.Controls.Add(this.ultraLabel4);
            this.uPanelBody.ClientArea.Controls.Add(this.uTxtRepresentativeName);
            this.uPanelBody.Dock = DockStyle.Fill;
            this.uPanelBody.Name = "uPanelBody";
            // 
            // ultraLabel1
            // 
            this.ultraLabel1.Location = new System.Drawing.Point(12, 15);
            this.ultraLabel1.Size = new System.Drawing.Size(140, 16);
            this.ultraLabel1.Text = "Organization Name";
            // 
            // uTxtOrganizationName
            // 
            this.uTxtOrganizationName.Location = new System.Drawing.Point(160, 12);
            this.uTxtOrganizationName.Name = "uTxtOrganizationName";
            this.uTxtOrganizationName.ReadOnly = true;
            this.uTxtOrganizationName.Size = new System.Drawing.Size(300, 22);
            // 
            // ultraLabel2
            // 
            this.ultraLabel2.Location = new System.Drawing.Point(12, 45);
            this.ultraLabel2.Size = new System.Drawing.Size(140, 16);
            this.ultraLabel2.Text = "PAN No.";
            // 
            // uTxtPANNo
            // 
            this.uTxtPANNo.Location = new System.Drawing.Point(160, 42);
            this.uTxtPANNo.Name = "uTxtPANNo";
            this.uTxtPANNo.ReadOnly = true;
            this.uTxtPANNo.Size = new System.Drawing.Size(300, 22);
            // 
            // ultraLabel3
            // 
            this.ultraLabel3.Location = new System.Drawing.Point(12, 75);
            this.ultraLabel3.Size = new System.Drawing.Size(140, 16);
            this.ultraLabel3.Text = "Company";
            // 
            // uTxtCompany
            // 
            this.uTxtCompany.Location = new System.Drawing.Point(160, 72);
            this.uTxtCompany.Name = "uTxtCompany";
            this.uTxtCompany.ReadOnly = true;
            this.uTxtCompany.Size = new System.Drawing.Size(300, 22);
            // 
            // ultraLabel4
            // 
            this.ultraLabel4.Location = new System.Drawing.Point(12, 105);
            this.ultraLabel4.Size = new System.Drawing.Size(140, 16);
            this.ultraLabel4.Text = "Representative";
            // 
            // uTxtRepresentativeName
            // 
            this.uTxtRepresentativeName.Location = new System.Drawing.Point(160, 102);
            this.uTxtRepresentativeName.Name = "uTxtRepresentativeName";
            this.uTxtRepresentativeName.ReadOnly = true;
            this.uTxtRepresentativeName.Size = new System.Drawing.Size(300, 22);
            // 
            // uPanelBottom
            // 
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnSendForApproval);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnClose);
            this.uPanelBottom.Dock = DockStyle.Bottom;
            this.uPanelBottom.Name = "uPanelBottom";
            this.uPanelBottom.Size = new System.Drawing.Size(480, 30);
            // 
            // uBtnSendForApproval
            // 
            appearance1.Image = global::CMS.Properties.Resources.send_for_approval;
            this.uBtnSendForApproval.Appearance = appearance1;
            this.uBtnSendForApproval.Dock = DockStyle.Left;
            this.uBtnSendForApproval.Name = "uBtnSendForApproval";
            this.uBtnSendForApproval.Size = new System.Drawing.Size(150, 30);
            this.uBtnSendForApproval.Text = "Send For Approval";
            this.uBtnSendForApproval.Click += new System.EventHandler(this.uBtnSendForApproval_Click);
            // 
            // uBtnClose
            // 
            appearance2.Image = global::CMS.Properties.Resources.close;
            this.uBtnClose.Appearance = appearance2;
            this.uBtnClose.Dock = DockStyle.Right;
            this.uBtnClose.Name = "uBtnClose";
            this.uBtnClose.Size = new System.Drawing.Size(75, 30);
            this.uBtnClose.Text = "Close";
            // 
            // BrandDistributorshipReinstatementEditorForm
            // 
            this.ClientSize = new System.Drawing.Size(480, 180);
            this.Controls.Add(this.uPanelBody);
            this.Controls.Add(this.uPanelBottom);
            this.Name = "BrandDistributorshipReinstatementEditorForm";
            this.Text = "Distributor Reinstatement";
            this.Load += new System.EventHandler(this.BrandDistributorshipReinstatementEditorForm_Load);
            this.Controls.SetChildIndex(this.uPanelBottom, 0);
            this.Controls.SetChildIndex(this.uPanelBody, 0);
            this.uPanelBody.ClientArea.ResumeLayout(false);
            this.uPanelBody.ResumeLayout(false);
            this.uPanelBottom.ClientArea.ResumeLayout(false);
            this.uPanelBottom.ResumeLayout(false);
            this.ResumeLayout(false);
        }

        private UltraPanel uPanelBody;
        private UltraLabel ultraLabel1;
        private UltraLabel ultraLabel2;
        private UltraLabel ultraLabel3;
        private UltraLabel ultraLabel4;
        private UltraTextEditor uTxtOrganizationName;
        private UltraTextEditor uTxtPANNo;
        private UltraTextEditor uTxtCompany;
        private UltraTextEditor uTxtRepresentativeName;
        private UltraPanel uPanelBottom;
        private UltraButton uBtnSendForApproval;
        private UltraButton uBtnClose;
    }
}
