/*
 * Runs the editor that a reviewer uses to check a distributor approval request and to approve or
 * reject it. Load fills the company list, builds the keyed file slots in lCMSFile, and, when Id is
 * set, copies one distributor record from DistributorService into the controls. The navigation
 * buttons move through the tabs and skip one tab for new requests of companies 1 and 2. Approve
 * and Reject are enabled only on the last tab, and each one saves through DistributorService,
 * refreshes the opener's grid and closes the form. The image labels depend on Load having filled
 * lCMSFile, because they find their remote file by the label's Tag.
 */
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Data;
using System.Linq;
using System.Windows.Forms;
using SELRADEX.Utils;
using SELRADEX.ServerData;
using SELRADEX.Services;

namespace CMS
{
    public partial class BrandDistributorshipApprovalRequestEditorForm : BaseForm
    {
        private void BrandDistributorshipApprovalRequestEditorForm_Load(object sender, EventArgs e)
        {
            // The placeholder item is inserted at index 0 with Value 0, so selecting index 0 shows
            // it and the combo value stays an int. The navigation handlers depend on that when
            // they cast the value.
            List<EnumItem> lList = Enumerator<Instance>.ToList();
            lList.Insert(0, new EnumItem { Value = 0, Name = "-- Please Select --" });

            uCmbCompany.DataSource = lList;
            uCmbCompany.DisplayMember = "Name";
            uCmbCompany.ValueMember = "Value";
            uCmbCompany.DataBind();
            // A new form keeps the placeholder. With an Id, Load replaces it further down with the
            // record's CompanyId.
            uCmbCompany.SelectedIndex = 0;


            // The order of these adds fixes the list indexes that Load writes RemoteFileName into
            // (ID_PROOF is 1, and so on up to ELVOVEL_FULL_FORM at 12). Inserting or reordering a
            // key shifts every later index. The keys must also match the Tag values of the
            // view-image labels.
            lCMSFile.Add(new CMSFile { Key = "AUTHORIZED_PERSON_PHOTO" });

            lCMSFile.Add(new CMSFile { Key = "ID_PROOF" });
            lCMSFile.Add(new CMSFile { Key = "ADDRESS_PROOF" });
            lCMSFile.Add(new CMSFile { Key = "PAN" });
            lCMSFile.Add(new CMSFile { Key = "GST_CERTIFICATE" });
            lCMSFile.Add(new CMSFile { Key = "PESTICIDE_LICENSE" });
            lCMSFile.Add(new CMSFile { Key = "PESTICIDE_LICENSE_RENEWAL" });
            lCMSFile.Add(new CMSFile { Key = "BANK_STATEMENT" });
            lCMSFile.Add(new CMSFile { Key = "NB_CANCELLED_CHEQUE" });
            lCMSFile.Add(new CMSFile { Key = "SELRADEX_BLANK_CHEQUE" });
            lCMSFile.Add(new CMSFile { Key = "SELRADEX_FULL_FORM" });
            lCMSFile.Add(new CMSFile { Key = "ELVOVEL_BLANK_CHEQUE" });
            lCMSFile.Add(new CMSFile { Key = "ELVOVEL_FULL_FORM" });

            // Without an Id, the controls keep their defaults and every file slot has a null
            // RemoteFileName, so each view-image label reports that no image is available.
            if (Id.HasValue)
            {
                // Every control below is filled from this one record. The related records are read
                // through ?., so when one is absent its controls get null or empty values instead
                // of failing.
                var lBrandDistributorMaster = DistributorService.GetById(Id.Value);

                uTxtOrganizationName.Text = lBrandDistributorMaster.OrganizationName;
                uTxtPANNo.Text = lBrandDistributorMaster.PANNo;

                // The empty object is only a starting value. The textboxes change only when the
                // record has a junior ID and the hierarchy lookup returns a non-null result;
                // otherwise GIC, Senior and Junior keep their current text.
                var lEmployeeHierarchy = new selradex_uvw_junior_sales_executive();

                if (lBrandDistributorMaster.JuniorRepresentativeID.HasValue)
                {
                    lEmployeeHierarchy = EmployeeService.GetEmployeeHierarchyByJunior(lBrandDistributorMaster.JuniorRepresentativeID.Value);

                    if (lEmployeeHierarchy != null)
                    {
                        uTxtGIC.Text = lEmployeeHierarchy.GroupIncharge;
                        uTxtSenior.Text = lEmployeeHierarchy.Senior;
                        uTxtJunior.Text = lEmployeeHierarchy.Junior;
                    }
                }

                uCmbCompany.Value = lBrandDistributorMaster.CompanyId;
                uChkIsReinstatement.Checked = lBrandDistributorMaster.IsReinstatement;

                // A null cms_distributor_businessinfo sets these four controls to null.
                uOptExistingDistributorOfEvsaroSeeds.Value = lBrandDistributorMaster.cms_distributor_businessinfo?.ExistingDistributorOfEvsaroSeeds;
                uOptExistingNetworkEffect.Value = lBrandDistributorMaster.cms_distributor_businessinfo?.ExistingNetworkEffect;
                uTxtNearestDistributorsName.Text = lBrandDistributorMaster.cms_distributor_businessinfo?.NearestDistributorsName;
                uTxtNearestDistributorsDistance.Text = lBrandDistributorMaster.cms_distributor_businessinfo?.NearestDistributorsDistance;

                uOptIDProofType.Value = lBrandDistributorMaster.cms_distributor_fileinfo?.IDProofType;
                // Slot 1 is ID_PROOF by the order of the adds above. This method writes slots 1 to
                // 7 here and slots 9 to 12 in the company blocks below, and it leaves slots 0 and
                // 8 unwritten.
                lCMSFile[1].RemoteFileName = lBrandDistributorMaster.cms_distributor_fileinfo?.IDProofFile;
                uOptIDProofTalliesWIthPAN.Value = lBrandDistributorMaster.cms_distributor_fileinfo?.IDProofTalliesWIthPAN;
                uOptIDProofSignedAndStamped.Value = lBrandDistributorMaster.cms_distributor_fileinfo?.IDProofSignedAndStamped;
                uOptAddressProofType.Value = lBrandDistributorMaster.cms_distributor_fileinfo?.AddressProofType;
                lCMSFile[2].RemoteFileName = lBrandDistributorMaster.cms_distributor_fileinfo?.AddressProofFile;
                uOptAddressProofTalliesWithIDProof.Value = lBrandDistributorMaster.cms_distributor_fileinfo?.AddressProofTalliesWithIDProof;
                uOptAddressProofTalliesWIthPAN.Value = lBrandDistributorMaster.cms_distributor_fileinfo?.AddressProofTalliesWIthPAN;
                uOptAddressProofSignedAndStamped.Value = lBrandDistributorMaster.cms_distributor_fileinfo?.AddressProofSignedAndStamped;
                lCMSFile[3].RemoteFileName = lBrandDistributorMaster.cms_distributor_fileinfo?.PANFile;
                uOptPANTalliesWithIDProof.Value = lBrandDistributorMaster.cms_distributor_fileinfo?.PANTalliesWithIDProof;
                uOptPANSignedAndStamped.Value = lBrandDistributorMaster.cms_distributor_fileinfo?.PANSignedAndStamped;
                lCMSFile[4].RemoteFileName = lBrandDistributorMaster.cms_distributor_fileinfo?.GSTCertificateFile;
                uOptGSTCertificateTalliesWithIDProof.Value = lBrandDistributorMaster.cms_distributor_fileinfo?.GSTCertificateTalliesWithIDProof;
                uOptGSTCertificateSignedAndStamped.Value = lBrandDistributorMaster.cms_distributor_fileinfo?.GSTCertificateSignedAndStamped;
                lCMSFile[5].RemoteFileName = lBrandDistributorMaster.cms_distributor_fileinfo?.PesticideLicenseFile;
                uOptPesticideLicenseTalliesWithIDProof.Value = lBrandDistributorMaster.cms_distributor_fileinfo?.PesticideLicenseTalliesWithIDProof;
                uOptIsPesticideLicenseValidFromDate.Value = lBrandDistributorMaster.cms_distributor_fileinfo?.IsPesticideLicenseValidFromDate;
                uOptPesticideLicenseRenewalAppCollected.Value = lBrandDistributorMaster.cms_distributor_fileinfo?.PesticideLicenseRenewalAppCollected;
                uOptPesticideLicenseSignedAndStamped.Value = lBrandDistributorMaster.cms_distributor_fileinfo?.PesticideLicenseSignedAndStamped;
                lCMSFile[6].RemoteFileName = lBrandDistributorMaster.cms_distributor_fileinfo?.PesticideLicenseRenewalFile;
                lCMSFile[7].RemoteFileName = lBrandDistributorMaster.cms_distributor_fileinfo?.BankStatementFile;
                uOptBankStatementTalliesWithIDProof.Value = lBrandDistributorMaster.cms_distributor_fileinfo?.BankStatementTalliesWithIDProof;
                uOptBankStatementForLast3Months.Value = lBrandDistributorMaster.cms_distributor_fileinfo?.BankStatementForLast3Months;
                uOptBankStatementSignificantTransaction.Value = lBrandDistributorMaster.cms_distributor_fileinfo?.BankStatementSignificantTransaction;
                uOptBankStatementSignedAndStamped.Value = lBrandDistributorMaster.cms_distributor_fileinfo?.BankStatementSignedAndStamped;
                uOptSecurityDepositeCollected.Value = lBrandDistributorMaster.cms_distributor_fileinfo?.SecurityDepositeCollected;
                // The nullable amount is formatted with at least one integer digit and two
                // decimals, for example 1500 becomes "1500.00" and 0.5 becomes "0.50". A null
                // amount or a missing fileinfo leaves the text null.
                uTxtSecurityDepositeAmount.Text = lBrandDistributorMaster.cms_distributor_fileinfo?.SecurityDepositeAmount?.ToString("#0.00");

                // The SELRADEX checks are loaded for every company except 2 on a new request, and
                // for company 1 on a reinstatement. Other combinations leave those controls and
                // file slots 9 and 10 at their defaults.
                if ((lBrandDistributorMaster.CompanyId != 2 && !lBrandDistributorMaster.IsReinstatement) || (lBrandDistributorMaster.CompanyId == 1 && lBrandDistributorMaster.IsReinstatement))
                {
                    // Example: CompanyId 3 on a new request satisfies the first clause and loads
                    // this block. CompanyId 2 on a new request fails both clauses. CompanyId 3 on
                    // a reinstatement also fails both clauses.
                    uOptSELRADEXFilledupPage1MandetoryFields.Value = lBrandDistributorMaster.cms_distributor_selradex?.FilledupPage1MandetoryFields;
                    uOptSELRADEXFilledupPage2MandetoryFields.Value = lBrandDistributorMaster.cms_distributor_selradex?.FilledupPage2MandetoryFields;
                    uOptSELRADEXFilledupPage3MandetoryFields.Value = lBrandDistributorMaster.cms_distributor_selradex?.FilledupPage3MandetoryFields;
                    uOptSELRADEXFilledupPage4MandetoryFields.Value = lBrandDistributorMaster.cms_distributor_selradex?.FilledupPage4MandetoryFields;
                    uOptSELRADEXFilledupPage6MandetoryFields.Value = lBrandDistributorMaster.cms_distributor_selradex?.FilledupPage6MandetoryFields;

                    uOptSELRADEXRepresentativeSignatureOnPage1.Value = lBrandDistributorMaster.cms_distributor_selradex?.RepresentativeSignatureOnPage1;
                    uOptSELRADEXRepresentativePhotographOnPage1.Value = lBrandDistributorMaster.cms_distributor_selradex?.RepresentativePhotographOnPage1;
                    uOptSELRADEXRepresentativeSignatureOnPage6.Value = lBrandDistributorMaster.cms_distributor_selradex?.RepresentativeSignatureOnPage6;

                    lCMSFile[9].RemoteFileName = lBrandDistributorMaster.cms_distributor_selradex?.BlankChequeFile;
                    uOptSELRADEXBlankCheque3Leaf.Value = lBrandDistributorMaster.cms_distributor_selradex?.BlankCheque3Leaf;
                    uTxtSELRADEXBankNameOfBlankCheque.Text = lBrandDistributorMaster.cms_distributor_selradex?.BankNameOfBlankCheque;
                    uOptSELRADEXBlankChequeNonCooperativeBank.Value = lBrandDistributorMaster.cms_distributor_selradex?.BlankChequeNonCooperativeBank;
                    uOptSELRADEXBlankChequeValidSignature.Value = lBrandDistributorMaster.cms_distributor_selradex?.BlankChequeValidSignature;
                    uOptSELRADEXBlankChequeContainsNoDate.Value = lBrandDistributorMaster.cms_distributor_selradex?.BlankChequeContainsNoDate;
                    uOptSELRADEXBlankChequeIsNoCrossed.Value = lBrandDistributorMaster.cms_distributor_selradex?.BlankChequeIsNoCrossed;
                    lCMSFile[10].RemoteFileName = lBrandDistributorMaster.cms_distributor_selradex?.FullFormFile;
                }

                // The ELVOVEL checks and file slots 11 and 12 are filled only for company 1,
                // whether or not this is a reinstatement.
                if (lBrandDistributorMaster.CompanyId == 1)
                {
                    uOptELVOVELFilledupPage1MandetoryFields.Value = lBrandDistributorMaster.cms_distributor_elvovel?.FilledupPage1MandetoryFields;
                    uOptELVOVELFilledupPage2MandetoryFields.Value = lBrandDistributorMaster.cms_distributor_elvovel?.FilledupPage2MandetoryFields;
                    uOptELVOVELFilledupPage3MandetoryFields.Value = lBrandDistributorMaster.cms_distributor_elvovel?.FilledupPage3MandetoryFields;
                    uOptELVOVELFilledupPage4MandetoryFields.Value = lBrandDistributorMaster.cms_distributor_elvovel?.FilledupPage4MandetoryFields;
                    uOptELVOVELFilledupPage6MandetoryFields.Value = lBrandDistributorMaster.cms_distributor_elvovel?.FilledupPage6MandetoryFields;

                    uOptELVOVELRepresentativeSignatureOnPage1.Value = lBrandDistributorMaster.cms_distributor_elvovel?.RepresentativeSignatureOnPage1;
                    uOptELVOVELRepresentativePhotographOnPage1.Value = lBrandDistributorMaster.cms_distributor_elvovel?.RepresentativePhotographOnPage1;
                    uOptELVOVELRepresentativeSignatureOnPage6.Value = lBrandDistributorMaster.cms_distributor_elvovel?.RepresentativeSignatureOnPage6;

                    lCMSFile[11].RemoteFileName = lBrandDistributorMaster.cms_distributor_elvovel?.BlankChequeFile;
                    uOptELVOVELBlankCheque3Leaf.Value = lBrandDistributorMaster.cms_distributor_elvovel?.BlankCheque3Leaf;
                    uTxtELVOVELBankNameOfBlankCheque.Text = lBrandDistributorMaster.cms_distributor_elvovel?.BankNameOfBlankCheque;
                    uOptELVOVELBlankChequeNonCooperativeBank.Value = lBrandDistributorMaster.cms_distributor_elvovel?.BlankChequeNonCooperativeBank;
                    uOptELVOVELBlankChequeValidSignature.Value = lBrandDistributorMaster.cms_distributor_elvovel?.BlankChequeValidSignature;
                    uOptELVOVELBlankChequeContainsNoDate.Value = lBrandDistributorMaster.cms_distributor_elvovel?.BlankChequeContainsNoDate;
                    uOptELVOVELBlankChequeIsNoCrossed.Value = lBrandDistributorMaster.cms_distributor_elvovel?.BlankChequeIsNoCrossed;
                    lCMSFile[12].RemoteFileName = lBrandDistributorMaster.cms_distributor_elvovel?.FullFormFile;
                }

                if (!lBrandDistributorMaster.IsReinstatement)
                {
                    // On a new request the volume, the requested limit and the requester's
                    // justification come from the request's own credit limit info. The approved
                    // limit and the verifier justification stay empty for the reviewer to fill in.
                    uTxtProposedBusinessVolume.Text = lBrandDistributorMaster.cms_distributor_creditlimitinfo?.ProposedBusinessPlan?.ToString("#0.00");
                    uTxtRequiredCreditLimit.Text = lBrandDistributorMaster.cms_distributor_creditlimitinfo?.ProposedLimit?.ToString("#0.00");
                    uTxtRequesterJustification.Text = lBrandDistributorMaster.cms_distributor_creditlimitinfo?.RequesterJustification;
                }
                else if (lBrandDistributorMaster.selradex_customer_master != null)
                {
                    // On a reinstatement with a linked customer master, the figures come from that
                    // customer's approved credit limit row with the latest VerifiedOn. Example:
                    // given two approved rows and one pending row, the pending row is filtered out
                    // and the later of the two approved rows is used. When no row is approved,
                    // FirstOrDefault gives null and all five boxes stay empty. A reinstatement
                    // with no customer master leaves them empty as well.
                    var lLatestApprovedCreditLimit = lBrandDistributorMaster.selradex_customer_master.cms_customer_creditlimit.Where(r => r.StatusId == (int)ApprovalStatus.Approved).OrderByDescending(r => r.VerifiedOn).FirstOrDefault();

                    uTxtProposedBusinessVolume.Text = lLatestApprovedCreditLimit?.ProposedBusinessPlan?.ToString("#0.00");
                    uTxtRequiredCreditLimit.Text = lLatestApprovedCreditLimit?.ProposedLimit?.ToString("#0.00");
                    uTxtRequesterJustification.Text = lLatestApprovedCreditLimit?.RequesterJustification;

                    uTxtApprovedCreditLimit.Text = lLatestApprovedCreditLimit?.ApprovedLimit?.ToString("#0.00");
                    uTxtVerifierJustification.Text = lLatestApprovedCreditLimit?.VerifierJustification;
                }

                // A reinstatement locks the approved limit and the verifier justification to the
                // loaded values, while a new request lets the reviewer edit them.
                // IsValidForApprove still checks both boxes, so a reinstatement with no approved
                // row loaded cannot pass approval.
                if (!lBrandDistributorMaster.IsReinstatement)
                {
                    uTxtApprovedCreditLimit.Enabled = uTxtVerifierJustification.Enabled = true;
                }
                else
                {
                    uTxtApprovedCreditLimit.Enabled = uTxtVerifierJustification.Enabled = false;
                }
            }

        }

        private void uTabCtrlDistributorship_SelectedTabChanged(object sender, Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs e)
        {
            // All buttons are reset first and then narrowed by position, so no state from the
            // previous tab carries over. With a single tab both conditions match: every navigation
            // button is disabled and Approve and Reject are enabled.
            uBtnFirst.Enabled = true;
            uBtnPrevious.Enabled = true;
            uBtnNext.Enabled = true;
            uBtnLast.Enabled = true;
            uBtnApprove.Enabled = false;
            uBtnReject.Enabled = false;

            if (uTabCtrlDistributorship.SelectedTab.Index == 0)
            {
                uBtnFirst.Enabled = false;
                uBtnPrevious.Enabled = false;
            }

            if (uTabCtrlDistributorship.SelectedTab.Index == uTabCtrlDistributorship.Tabs.Count - 1)
            {
                uBtnNext.Enabled = false;
                uBtnLast.Enabled = false;
                uBtnApprove.Enabled = true;
                uBtnReject.Enabled = true;
            }
        }

        private void uBtnFirst_Click(object sender, EventArgs e)
        {
            // Jumps straight to the first tab without applying the company-based skip rules that
            // Next and Previous use.
            uTabCtrlDistributorship.SelectedTab = uTabCtrlDistributorship.Tabs[0];
        }

        private void uBtnPrevious_Click(object sender, EventArgs e)
        {
            // The index > 0 guard keeps the step inside the tab range. A new request for company 2
            // steps back from tab 5 to tab 3, and a new request for company 1 steps back from tab
            // 4 to tab 2. These mirror the forward jumps in uBtnNext_Click, so the skipped tab is
            // left out in both directions. Reinstatements and other companies move one tab at a
            // time.
            if (uTabCtrlDistributorship.SelectedTab.Index > 0)
            {
                if ((int)uCmbCompany.Value == 2 && !uChkIsReinstatement.Checked && uTabCtrlDistributorship.SelectedTab.Index == 5)
                {
                    uTabCtrlDistributorship.SelectedTab = uTabCtrlDistributorship.Tabs[uTabCtrlDistributorship.SelectedTab.Index - 2];
                }
                else if ((int)uCmbCompany.Value == 1 && !uChkIsReinstatement.Checked && uTabCtrlDistributorship.SelectedTab.Index == 4)
                {
                    uTabCtrlDistributorship.SelectedTab = uTabCtrlDistributorship.Tabs[uTabCtrlDistributorship.SelectedTab.Index - 2];
                }
                else
                {
                    uTabCtrlDistributorship.SelectedTab = uTabCtrlDistributorship.Tabs[uTabCtrlDistributorship.SelectedTab.Index - 1];
                }
            }
        }

        private void uBtnNext_Click(object sender, EventArgs e)
        {
            if (uTabCtrlDistributorship.SelectedTab.Index < uTabCtrlDistributorship.Tabs.Count - 1)
            {
                // The forward skips apply only when uChkIsReinstatement is unchecked. Example:
                // company 2 at tab 3 moves to tab 5, skipping tab 4, and company 1 at tab 2 moves
                // to tab 4, skipping tab 3. In every other case the index increases by one.
                if ((int)uCmbCompany.Value == 2 && !uChkIsReinstatement.Checked && uTabCtrlDistributorship.SelectedTab.Index == 3)
                {
                    uTabCtrlDistributorship.SelectedTab = uTabCtrlDistributorship.Tabs[uTabCtrlDistributorship.SelectedTab.Index + 2];
                }
                else if ((int)uCmbCompany.Value == 1 && !uChkIsReinstatement.Checked && uTabCtrlDistributorship.SelectedTab.Index == 2)
                {
                    uTabCtrlDistributorship.SelectedTab = uTabCtrlDistributorship.Tabs[uTabCtrlDistributorship.SelectedTab.Index + 2];
                }
                else
                {
                    uTabCtrlDistributorship.SelectedTab = uTabCtrlDistributorship.Tabs[uTabCtrlDistributorship.SelectedTab.Index + 1];
                }
            }
        }

        private void uBtnLast_Click(object sender, EventArgs e)
        {
            // The last tab is the only position where the tab-changed handler enables Approve and
            // Reject.
            uTabCtrlDistributorship.SelectedTab = uTabCtrlDistributorship.Tabs[uTabCtrlDistributorship.Tabs.Count - 1];
        }

        private void uBtnViewDetails_Click(object sender, EventArgs e)
        {
            // Opens a separate view for the same Id. ShowDialog with this form as owner blocks
            // this form until that view closes.
            BrandDistributorInformationViewForm lBrandDistributorInformationViewForm = new BrandDistributorInformationViewForm();
            lBrandDistributorInformationViewForm.Id = Id;
            lBrandDistributorInformationViewForm.ShowDialog(this);
        }

        private void uBtnApprove_Click(object sender, EventArgs e)
        {
            // IsValidForApprove already shows the warning and moves focus to the failing box, so
            // this handler only has to stop.
            if (!IsValidForApprove) return;

            cms_distributor_master lBrandDistributorMaster = null;
            // The failure text is the default, and it is replaced only on a path that calls the
            // service.
            string lMessage = "Information does not save due to error.";

            if (Id.HasValue)
            {
                if (uChkIsReinstatement.Checked)
                {
                    // The reinstatement overload takes no limit and no justification, so the
                    // values shown in the locked boxes are not sent.
                    lBrandDistributorMaster = DistributorService.SaveOrUpdateAsApproved(Id.Value, EmployeeId.Value, DateTime.Now);
                    lMessage = "Information saved successfully.";
                }
                else if (!uChkIsReinstatement.Checked)
                {
                    // A new request sends the reviewer's approved limit, converted from the
                    // editor's Value, together with the verifier justification and the current
                    // local time.
                    lBrandDistributorMaster = DistributorService.SaveOrUpdateAsApproved(Id.Value, EmployeeId.Value, Convert.ToDecimal(uTxtApprovedCreditLimit.Value), uTxtVerifierJustification.Text, DateTime.Now);
                    lMessage = "Information saved successfully.";
                }
            }

            // A null result means failure, whether because there was no Id or because the service
            // returned nothing. When Opener is set it must be a
            // DistributorshipApprovalRequestViewForm, otherwise the cast throws before Close runs.
            if (lBrandDistributorMaster != null)
            {
                ShowInformation(lMessage);

                if (Opener != null) ((DistributorshipApprovalRequestViewForm)Opener).BindGridView();
                Close();
            }
            else
            {
                lMessage = "Information does not save due to error.";
                ShowError(lMessage);
            }
        }

        private void uBtnReject_Click(object sender, EventArgs e)
        {
            ApprovalRequestRejectionReasonEditorForm lApprovalRequestRejectionReasonEditorForm = new ApprovalRequestRejectionReasonEditorForm();

            // Nothing is saved unless the reason dialog returns OK. The reason is read from the
            // dialog's textbox after the dialog closes and is passed on as typed, since this
            // method does not check it.
            if (lApprovalRequestRejectionReasonEditorForm.ShowDialog(this) == DialogResult.OK)
            {
                cms_distributor_master lBrandDistributorMaster = null;
                string lMessage = "Information does not save due to error.";

                if (Id.HasValue)
                {
                    lBrandDistributorMaster = DistributorService.SaveOrUpdateAsRejected(Id.Value, EmployeeId.Value, lApprovalRequestRejectionReasonEditorForm.uTxtReason.Text, DateTime.Now);
                    lMessage = "Information saved successfully.";
                }

                if (lBrandDistributorMaster != null)
                {
                    ShowInformation(lMessage);

                    // On success the handler follows the same path as approval: it shows a
                    // message, refreshes the opener's grid and then closes this form.
                    if (Opener != null) ((DistributorshipApprovalRequestViewForm)Opener).BindGridView();
                    Close();
                }
                else
                {
                    lMessage = "Information does not save due to error.";
                    ShowError(lMessage);
                }
            }
        }

        private void ulblViewImage_Click(object sender, EventArgs e)
        {
            try
            {
                // The label's Tag must equal one of the keys added in Load. A null Tag converts to
                // an empty string, which matches no slot and leads to the no-image message.
                var Key = Convert.ToString(((Infragistics.Win.Misc.UltraLabel)sender).Tag);
                var lFile = lCMSFile.FirstOrDefault(r => r.Key == Key);
                // The storage base is read from configuration on every click and is joined to the
                // file name by plain concatenation. Example: a base ending in a slash plus "a.jpg"
                // gives that base followed by "a.jpg", so the base must carry its own separator.
                string lRemote = ConfigurationService.GetValueByKey("CMS_IMAGE_STORAGE");

                if (lFile != null && !string.IsNullOrEmpty(lFile.RemoteFileName))
                {
                    string lURL = lRemote + lFile.RemoteFileName;
                    // Show is modeless, so several viewers can stay open while this form remains
                    // usable.
                    WebViewerForm lWebViewerForm = new WebViewerForm();
                    lWebViewerForm.Text = this.Text;
                    lWebViewerForm.Url = lURL;
                    lWebViewerForm.Show(this);
                }
                else
                {
                    ShowInformation("No Image available");
                }
            }
            catch (Exception)
            {
                // Any exception inside the try block is reported with this same message, including
                // a sender that is not an UltraLabel, a failed configuration read or a viewer
                // error.
                ShowError("Invalid File Format");
            }

        }

        /// <summary>
        /// Getting this property has side effects: it shows a warning and moves focus for the first
        /// check that fails, then stops. Example: empty text fails the first check, and "-5" fails
        /// the second. Zero passes, and the justification is checked only after both limit checks
        /// pass.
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

        /// <summary>
        /// Clean up any resources being used.
        /// </summary>
        /// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
        protected override void Dispose(bool disposing)
        {
            // components is null when the designer added no components. base.Dispose runs in
            // either case, so the form's own cleanup always happens.
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }
    }
}
