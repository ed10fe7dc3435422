/*
 * Shows an approver a distributor's registration details, which they cannot edit, and records an
 * approve or reject decision for it. On load, when Id has a value, the form fetches the
 * distributor record and fills the text boxes on every tab. It also fills a small list of document
 * entries that the "View File" labels look up by their Tag. Approve first checks the approver's
 * credit limit and justification and then saves. Reject gets a reason from a modal dialog before
 * saving. A save that returns a record refreshes the opener's grid and closes this form; otherwise
 * an error is shown and the form stays open.
 */
using System;
using System.Linq;
using SELRADEX.Services;
using System.Data;
using System.Windows.Forms;
using SELRADEX.ServerData;
using Infragistics.Win.UltraWinGrid;
using SELRADEX.Utils;
using Infragistics.Win.UltraWinMaskedEdit;
using System.Collections.Generic;

namespace CMS
{
    public partial class NonBrandDistributorshipApprovalRequestEditorForm : BaseForm
    {
        /// <summary>
        /// One entry per viewable document, matched to a label through its Key. Load fills
        /// RemoteFileName by list position, so the order in which entries are added matters.
        /// </summary>
        private List<CMSFile> lCMSFile = new List<CMSFile>();

        public NonBrandDistributorshipApprovalRequestEditorForm()
        {
            // Builds the controls and wires the Load, Approve, Reject and View File click
            // handlers.
            InitializeComponent();
        }

        private void NonBrandDistributorshipApprovalRequestEditorForm_Load(object sender, EventArgs e)
        {
            // These keys equal the Tag strings set on the three View File labels, which is how
            // ulblViewImage_Click finds the matching entry. They are added before the Id check, so
            // the list also exists when no Id is set; every entry then has no file name and
            // viewing reports that no image is available.
            lCMSFile.Add(new CMSFile { Key = "PAN" });
            lCMSFile.Add(new CMSFile { Key = "GST_CERTIFICATE" });
            lCMSFile.Add(new CMSFile { Key = "NB_CANCEL_CHEQUE" });

            if (Id.HasValue)
            {
                cms_distributor_master distributorMaster = DistributorService.GetById(Id.Value);

                uTxtOrganizationName.Text = distributorMaster.OrganizationName;
                uTxtPANNo.Text = distributorMaster.PANNo;
                uTxtGSTNo.Text = distributorMaster.cms_distributor_businessinfo?.GSTNo;

                selradex_uvw_junior_sales_executive jun;
                // The group incharge, senior and junior boxes are filled only when a junior
                // representative is set and the hierarchy lookup returns a row; otherwise they
                // stay blank.
                if (distributorMaster.JuniorRepresentativeID.HasValue)
                {
                    jun = EmployeeService.GetEmployeeHierarchyByJunior(distributorMaster.JuniorRepresentativeID.Value);
                    if (jun != null)
                    {
                        uTxtGIC.Text = jun.GroupIncharge;
                        uTxtSenior.Text = jun.Senior;
                        uTxtJunior.Text = jun.Junior;
                    }
                }

                // Null-conditional access leaves a box empty when the related sub-record is
                // missing, instead of throwing.
                uTxtRepresentativeName.Text = distributorMaster.cms_distributor_contactinfo?.RepresentativeName;
                uTxtDesignation.Text = distributorMaster.cms_distributor_contactinfo?.RepresentativeType;
                uTxtMobileNo.Text = distributorMaster.cms_distributor_contactinfo?.MobileNo;
                uTxtEmail.Text = distributorMaster.cms_distributor_contactinfo?.Email;

                // Indices 0, 1 and 2 rely on the order of the Add calls above (PAN, GST
                // certificate, cancelled cheque).
                lCMSFile[0].RemoteFileName = distributorMaster.cms_distributor_fileinfo?.PANFile;
                lCMSFile[1].RemoteFileName = distributorMaster.cms_distributor_fileinfo?.GSTCertificateFile;
                lCMSFile[2].RemoteFileName = distributorMaster.cms_distributor_fileinfo?.CancelledChequeFile;

                uTxtPostalAddressStreet.Text = distributorMaster.cms_distributor_addressinfo?.PostalAddressStreet;
                uTxtPostalAddressPO.Text = distributorMaster.cms_distributor_addressinfo?.PostalAddressPO;
                uTxtPostalAddressDistrict.Text = distributorMaster.cms_distributor_addressinfo?.selradex_district_master_postaladdress?.Name;
                uTxtPostalAddressState.Text = distributorMaster.cms_distributor_addressinfo?.selradex_state_master_postaladdress?.Name;
                uTxtPostalAddressPIN.Text = distributorMaster.cms_distributor_addressinfo?.PostalAddressPIN;


                uTxtPlantAddressStreet.Text = distributorMaster.cms_distributor_addressinfo?.PlantAddressStreet;
                uTxtPlantAddressPO.Text = distributorMaster.cms_distributor_addressinfo?.PlantAddressPO;
                uTxtPlantAddressDistrict.Text = distributorMaster.cms_distributor_addressinfo?.selradex_district_master_plantaddress?.Name;
                uTxtPlantAddressState.Text = distributorMaster.cms_distributor_addressinfo?.selradex_state_master_plantaddress?.Name;
                uTxtPlantAddressPIN.Text = distributorMaster.cms_distributor_addressinfo?.PlantAddressPIN;

                uTxtPrimaryBankName.Text = distributorMaster.cms_distributor_bankinginfo?.PrimaryBankName;
                uTxtPrimaryBranchNameWithAddress.Text = distributorMaster.cms_distributor_bankinginfo?.PrimaryBranchNameWithAddress;
                uTxtPrimaryIFSCode.Text = distributorMaster.cms_distributor_bankinginfo?.PrimaryIFSCode;
                uTxtPrimaryAccountNo.Text = distributorMaster.cms_distributor_bankinginfo?.PrimaryAccountNo;
                uOptPrimaryAccountType.Value = distributorMaster.cms_distributor_bankinginfo?.PrimaryAccountType;

                // A new request shows the requested figures and lets the approver type the
                // approved limit and justification. A reinstatement shows the figures from an
                // earlier approval and locks both boxes.
                if (!distributorMaster.IsReinstatement)
                {
                    // The "#0.00" format always gives two decimals and at least one integer digit,
                    // e.g. 150000 becomes "150000.00" and 0.5 becomes "0.50".
                    uTxtProposedBusinessVolume.Text = distributorMaster.cms_distributor_creditlimitinfo?.ProposedBusinessPlan?.ToString("#0.00");
                    uTxtRequiredCreditLimit.Text = distributorMaster.cms_distributor_creditlimitinfo?.ProposedLimit?.ToString("#0.00");
                    uTxtRequesterJustification.Text = distributorMaster.cms_distributor_creditlimitinfo?.RequesterJustification;

                    uTxtApprovedCreditLimit.Enabled = uTxtVerifierJustification.Enabled = true;
                }
                else
                {
                    // Picks the customer's approved credit-limit row with the latest VerifiedOn.
                    // If there is no customer or no approved row, the result is null and every
                    // credit box stays blank.
                    var distributorMasterCreditLimit = distributorMaster.selradex_customer_master?.cms_customer_creditlimit.Where(r => r.StatusId == (int)ApprovalStatus.Approved).OrderByDescending(r => r.VerifiedOn).FirstOrDefault();

                    uTxtProposedBusinessVolume.Text = distributorMasterCreditLimit?.ProposedBusinessPlan?.ToString("#0.00");
                    uTxtRequiredCreditLimit.Text = distributorMasterCreditLimit?.ProposedLimit?.ToString("#0.00");
                    uTxtRequesterJustification.Text = distributorMasterCreditLimit?.RequesterJustification;
                    uTxtApprovedCreditLimit.Text = distributorMasterCreditLimit?.ApprovedLimit?.ToString("#0.00");
                    uTxtVerifierJustification.Text = distributorMasterCreditLimit?.VerifierJustification;

                    uTxtApprovedCreditLimit.Enabled = uTxtVerifierJustification.Enabled = false;
                }
            }
        }

        private void uBtnApprove_Click(object sender, EventArgs e)
        {
            // Reading IsValidForApprove shows its own warning and moves focus, so nothing further
            // is needed when it fails.
            if (!IsValidForApprove) return;

            cms_distributor_master distributorMaster = null;
            string message = "Information does not save due to error.";

            // Without an Id the record stays null, which leads to the error branch below.
            if (Id.HasValue)
            {
                // Passes the current employee, the approved limit as a decimal, the approver's
                // justification and the current local time. A null return is treated as a failed
                // save.
                distributorMaster = DistributorService.SaveOrUpdateAsApproved(Id.Value, EmployeeId.Value,
                    Convert.ToDecimal(uTxtApprovedCreditLimit.Value), uTxtVerifierJustification.Text, DateTime.Now);

                message = "Information saved successfully.";
            }

            if (distributorMaster != null)
            {
                ShowInformation(message);
                // Opener is cast to DistributorshipApprovalRequestViewForm so its grid can be
                // refreshed; an opener of any other type makes this cast throw.
                if (Opener != null) ((DistributorshipApprovalRequestViewForm)Opener).BindGridView();
                Close();
            }
            else
            {
                message = "Information does not save due to error.";
                ShowError(message);
            }
        }

        private void uBtnReject_Click(object sender, EventArgs e)
        {
            ApprovalRequestRejectionReasonEditorForm rejectDialog = new ApprovalRequestRejectionReasonEditorForm();
            // Nothing is saved unless the dialog closes with OK; cancelling leaves this form open
            // and unchanged.
            if (rejectDialog.ShowDialog(this) == DialogResult.OK)
            {
                cms_distributor_master distributorMaster = null;
                string message = "Information does not save due to error.";

                if (Id.HasValue)
                {
                    // The rejection reason is read from the dialog's uTxtReason box after the
                    // dialog has closed.
                    distributorMaster = DistributorService.SaveOrUpdateAsRejected(Id.Value, EmployeeId.Value, rejectDialog.uTxtReason.Text, DateTime.Now);

                    message = "Information saved successfully.";
                }

                if (distributorMaster != null)
                {
                    ShowInformation(message);
                    if (Opener != null) ((DistributorshipApprovalRequestViewForm)Opener).BindGridView();
                    Close();
                }
                else
                {
                    message = "Information does not save due to error.";
                    ShowError(message);
                }
            }
        }

        private void ulblViewImage_Click(object sender, EventArgs e)
        {
            try
            {
                // The clicked label's Tag selects the document, e.g. the PAN label's Tag "PAN"
                // selects the first list entry.
                string Key = Convert.ToString(((Infragistics.Win.Misc.UltraLabel)sender).Tag);
                CMSFile existExtFile = lCMSFile.FirstOrDefault(r => r.Key == Key);

                string imageStorageUrl = ConfigurationService.GetValueByKey("CMS_IMAGE_STORAGE");

                if (existExtFile != null && !string.IsNullOrEmpty(existExtFile.RemoteFileName))
                {
                    // This is plain string concatenation, so any path separator must already be
                    // part of either the configured storage value or the stored file name.
                    string url = imageStorageUrl + existExtFile.RemoteFileName;
                    WebViewerForm webViewerForm = new WebViewerForm();
                    webViewerForm.Text = this.Text;
                    webViewerForm.Url = url;
                    // The viewer opens without blocking, owned by this form and with the same
                    // title.
                    webViewerForm.Show(this);
                }
                else
                {
                    ShowInformation("No Image available");
                }
            }
            catch (Exception)
            {
                // Any exception raised while building the URL or opening the viewer ends here and
                // shows a single generic message.
                ShowError("Invalid File Format");
            }
        }

        #region IsValid
        /// <summary>
        /// The checks run in order and stop at the first failure, warning the user and focusing the
        /// offending box. Zero passes as an approved limit; only a negative value is refused.
        /// </summary>
        private bool IsValidForApprove
        {
            get
            {
                if (string.IsNullOrEmpty(uTxtApprovedCreditLimit.Text))
                {
                    ShowWarning("Please enter approved creditLimit.");
                    uTxtApprovedCreditLimit.Focus();
                    return false;
                }
                else if (Convert.ToDecimal(uTxtApprovedCreditLimit.Value) < 0)
                {
                    ShowWarning("Approved creditLimit should be greater than or equal to zero.");
                    uTxtApprovedCreditLimit.Focus();
                    return false;
                }
                else if (string.IsNullOrEmpty(uTxtVerifierJustification.Text))
                {
                    ShowWarning("Please enter justification.");
                    uTxtVerifierJustification.Focus();
                    return false;
                }

                return true;
            }
        }
        #endregion
    }
}
