/*
 * Saves the distributorship editor's contents as a draft. A PAN check stops the save outright,
 * while two other validation failures only ask the user to confirm. Attached files are uploaded
 * next. The handler then updates the record keyed by Id, or creates a new one when Id is null,
 * passing DistributorshipService every control value plus the lCMSFile remote names and the
 * lDistributorship* collections held on the form. On a non-null result it refreshes the opener's
 * grid and closes; otherwise it shows an error and leaves the form open.
 */
using System;
using System.Windows.Forms;

using Infragistics.Win.UltraWinToolbars;

using Infragistics.Win;

using Infragistics.Win.UltraWinGrid;

using Infragistics.Win.UltraWinEditors;

using Infragistics.Win.Misc;
using SS.ServerData;
using SS.Services;
using SS.Utils;

namespace CMS
{
    public partial class ManageDistributorshipEditorForm : BaseForm
    {
        #region User Defined Function


        #endregion

        #region User Defined Event

        /// <summary>
        /// Runs the checks in a fixed order: PAN, general validity, PIN, then upload, then the
        /// service call. No exception from the upload or the service call is caught here, so any
        /// failure propagates to the caller.
        /// </summary>
        private void uBtnSaveAsDraft_Click(object sender, EventArgs e)
        {
            // A failed PAN check is the only hard stop: the handler returns without prompting or
            // saving.
            if (!IsValidPAN) return;

            // General validation failures are soft: the save continues only if the user explicitly
            // answers Yes.
            if (!IsValid)
            {
                // Any answer other than Yes, including closing the dialog, cancels the whole save.
                // If both this check and the PIN check fail, the user is asked twice, this
                // question first.
                if (ShowQuestion(_invalidMessage.ToString() + "\n\nDo you want to save anyway?") != DialogResult.Yes) return;
            }

            // The PIN check runs even after the user accepted the general validation warning, so
            // it needs its own confirmation.
            if (!IsValidPIN)
            {
                // The PIN message is followed by the same "save anyway" question. Declining here
                // aborts before any file is uploaded.
                if (ShowQuestion(_validatePINMessage.ToString() + "\n\nDo you want to save anyway?") != DialogResult.Yes) return;
            }

            // Stays null unless one of the two service calls returns a record; that null test
            // alone decides success or failure below.
            cms_distributorship_header result = null;
            // Starts as the failure text. Each save branch overwrites it with the success text
            // before the result is known.
            string noti = "Information does not save due to error.";

            // Uploading runs only after every prompt has been accepted, so a declined save uploads
            // nothing. A false return aborts silently. The remote names of lCMSFile entries 0 to 9
            // are then read into the save call, so that collection must hold at least ten entries.
            if (!UploadFiles()) return;

            // A non-null Id means an existing record is being edited. It is converted with
            // Convert.ToInt64 and passed as the key to SaveOrUpdate. Otherwise Save creates a new
            // record with the same argument list minus the key.
            if (Id != null)
            {
                // Both branches send registration status 1, so a draft save never passes any other
                // status.
                int registrationStatus = 1;

                // Null control values become 0 through Convert.ToInt32 or ToDecimal and "" through
                // Convert.ToString. District and JNR count SelectedIndex 0 as no choice and send
                // null, but State accepts index 0. For example, district index 0 with state index
                // 0 sends null for the district and the first state's value. The (Int64?) casts
                // unbox, so each combo's Value must be a boxed Int64. DateTime.Now is taken at
                // call time, and a null EmployeeId is sent as 0.
                result = DistributorshipService.SaveOrUpdate(Convert.ToInt64(Id), uTxtOrganizationName.Text, Convert.ToString(uOptTypeOfLocation.Value), uTxtPostalAddressStreet.Text, uTxtPostalAddressPO.Text, (uCmbPostalAddressDistrict.SelectedIndex > 0 ? (Int64?)uCmbPostalAddressDistrict.Value : null), (uCmbPostalAddressState.SelectedIndex > -1 ? (Int64?)uCmbPostalAddressState.Value : null), uTxtPostalAddressPIN.Text, Convert.ToString(uOptNatureOfEntity.Value), uTxtOtherNatureOfEntity.Text, uTxtRepresentativeName.Text, Convert.ToString(uOptRepresentativeType.Value), uTxtOfficeNo.Text, uTxtResidenceNo.Text, uTxtMobileNo.Text, uTxtWhatsAppNo.Text, uTxtEmail.Text, Convert.ToString(uOptCommunicationMode.Value), uTxtPANNo.Text, Convert.ToString(uOptHasRegisteredGST.Value), Convert.ToString(uOptHasCompositeGST.Value), uTxtGSTNo.Text, uTxtSeedLicenseNo.Text, Common.ConvertToDate(uTxtSeedLicenseValidUpto.Text), uTxtSeedLicenseIssuedBy.Text, Convert.ToString(lCMSFile[0].RemoteFileName), uTxtAuthorizedPersonName.Text, Convert.ToString(uOptAuthorizedPersonGender.Value), Common.ConvertToDate(uTxtDOB.Text), Convert.ToString(uOptAuthorizedPersonRelationship.Value), uTxtYearOfEstablishment.Text, Convert.ToInt32(uTxtSeedsDealingYears.Value), Convert.ToString(uOptIsExistingDistributorOfFieldCrops.Value), Convert.ToString(uOptIsExistingDistributorOfVegetable.Value), Convert.ToString(uOptHasOtherAgricultureBusiness.Value), uChkIsDealingInFartilizer.Checked, uTxtFartilizerDistributorOf.Text, uChkIsDealingInPesticides.Checked, uTxtPesticidesDistributorOf.Text, uChkIsDealingInOthers.Checked, uTxtOthersDistributorOf.Text, Convert.ToString(uOptHasNonAgricultureBusiness.Value), uTxtNonAgricultureBusinessOverview.Text, uTxtAreaOfOperation.Text, uTxtPreferredTransporterOrCourier.Text, uTxtSuggestion.Text, uTxtPrimaryBankName.Text, uTxtPrimaryBranchNameWithAddress.Text, uTxtPrimaryIFSCode.Text, uTxtPrimaryAccountNo.Text, Convert.ToString(uOptPrimaryAccountType.Value), Convert.ToString(uOptHasCCODBankFacility.Value), uTxtCCODBankName.Text, uTxtCCODBranchNameWithAddress.Text, Convert.ToDecimal(uTxtCCODLimitInLakhs.Value), Convert.ToDecimal(uTxtSecurityDeposite.Value), Convert.ToString(uOptPaidThrough.Value), uTxtChequeNo.Text, Convert.ToString(uOptIsOfficeOwnedByDistributor.Value), uTxtApproxOfficeSize.Text, uTxtOfficeAddress.Text, Convert.ToString(uOptIsGodownOwnedByDistributor.Value), uTxtApproxGodownSize.Text, uTxtGodownAddress.Text, Convert.ToInt32(uTxtNumberOfEmployees.Value), Convert.ToString(uOptHas2Wheelers.Value), Convert.ToInt32(uTxtNoOf2Wheelers.Value), Convert.ToString(uOptUsedFor2Wheelers.Value), Convert.ToString(uOptHas4Wheelers.Value), Convert.ToInt32(uTxtNoOf4Wheelers.Value), Convert.ToString(uOptUsedFor4Wheelers.Value), Convert.ToString(uOptHasLandPercel.Value), Convert.ToString(uOptHasHouseProperty.Value), Convert.ToString(uOptFilledupPage1MandetoryFields.Value), Convert.ToString(uOptFilledupPage2MandetoryFields.Value), Convert.ToString(uOptFilledupPage3MandetoryFields.Value), Convert.ToString(uOptFilledupPage4MandetoryFields.Value), Convert.ToString(uOptFilledupPage6MandetoryFields.Value), Convert.ToString(uOptRepresentativeSignatureOnPage1.Value), Convert.ToString(uOptRepresentativePhotographOnPage1.Value), Convert.ToString(uOptRepresentativeSignatureOnPage6.Value), Convert.ToString(uOptIDProofType.Value), Convert.ToString(lCMSFile[1].RemoteFileName), Convert.ToString(uOptIDProofTalliesWIthPAN.Value), Convert.ToString(uOptIDProofSignedAndStamped.Value), Convert.ToString(uOptSeedsLicenseRenewalApplied.Value), Convert.ToString(lCMSFile[2].RemoteFileName), Convert.ToString(uOptAddressProofType.Value), Convert.ToString(lCMSFile[3].RemoteFileName), Convert.ToString(uOptAddressProofTalliesWithIDProof.Value), Convert.ToString(uOptAddressProofTalliesWIthPAN.Value), Convert.ToString(uOptAddressProofSignedAndStamped.Value), Convert.ToString(lCMSFile[4].RemoteFileName), Convert.ToString(uOptPANTalliesWithIDProof.Value), Convert.ToString(uOptPANSignedAndStamped.Value), Convert.ToString(lCMSFile[5].RemoteFileName), Convert.ToString(uOptGSTCertificateTalliesWithIDProof.Value), Convert.ToString(uOptGSTCertificateSignedAndStamped.Value), Convert.ToString(lCMSFile[6].RemoteFileName), Convert.ToString(uOptSeedLicenseTalliesWithIDProof.Value), Convert.ToString(uOptIsSeedLicenseValidFromDate.Value), Convert.ToString(uOptSeedLicenseRenewalAppCollected.Value), Convert.ToString(uOptSeedLicenseSignedAndStamped.Value), Convert.ToString(lCMSFile[7].RemoteFileName), Convert.ToString(uOptBankStatementTalliesWithIDProof.Value), Convert.ToString(uOptBankStatementForLast3Months.Value), Convert.ToString(uOptBankStatementSignificantTransaction.Value), Convert.ToString(uOptBankStatementSignedAndStamped.Value), Convert.ToString(lCMSFile[8].RemoteFileName), Convert.ToString(uOptBlankCheque3Leaf.Value), uTxtBankNameOfBlankCheque.Text, Convert.ToString(uOptBlankChequeNonCooperativeBank.Value), Convert.ToString(uOptBlankChequeValidSignature.Value), Convert.ToString(uOptBlankChequeContainsNoDate.Value), Convert.ToString(uOptBlankChequeIsNoCrossed.Value), Convert.ToString(uOptSecurityDepositeCollected.Value), Convert.ToDecimal(uTxtSecurityDepositeAmount.Value), Convert.ToString(uOptExistingDistributorOfSELRADEX.Value), Convert.ToString(uOptExistingNetworkEffect.Value), uTxtNearestDistributorsName.Text, uTxtNearestDistributorsDistance.Text, uTxtProposedBusinessVolume.Text, Convert.ToDecimal(uTxtRequiredCreditLimit.Value), uTxtRequesterJustification.Text, DateTime.Now, (uCmbJNR.SelectedIndex > 0 ? (Int64?)uCmbJNR.Value : null), Convert.ToString(lCMSFile[9].RemoteFileName), lDistributorshipFieldcropsExp, lDistributorshipVegetableExp, lDistributorshipMarketExp, lDistributorshipFieldcropsCultivated, lDistributorshipVegetablecropsCultivated, lDistributorshipCompaniesInArea, lDistributorshipSalesPlan, registrationStatus, (EmployeeId != null ? (long)EmployeeId : 0), null);
                // Set before the result is checked; it is shown only if the service returned a
                // record.
                noti = "Information saved successfully.";
            }
            else
            {
                // Same fixed status as the update branch. A new draft is created with status 1.
                int registrationStatus = 1;

                // The argument list matches the update call exactly, except for the leading Id. A
                // field added to one call must be added to the other in the same position.
                result = DistributorshipService.Save(uTxtOrganizationName.Text, Convert.ToString(uOptTypeOfLocation.Value), uTxtPostalAddressStreet.Text, uTxtPostalAddressPO.Text, (uCmbPostalAddressDistrict.SelectedIndex > 0 ? (Int64?)uCmbPostalAddressDistrict.Value : null), (uCmbPostalAddressState.SelectedIndex > -1 ? (Int64?)uCmbPostalAddressState.Value : null), uTxtPostalAddressPIN.Text, Convert.ToString(uOptNatureOfEntity.Value), uTxtOtherNatureOfEntity.Text, uTxtRepresentativeName.Text, Convert.ToString(uOptRepresentativeType.Value), uTxtOfficeNo.Text, uTxtResidenceNo.Text, uTxtMobileNo.Text, uTxtWhatsAppNo.Text, uTxtEmail.Text, Convert.ToString(uOptCommunicationMode.Value), uTxtPANNo.Text, Convert.ToString(uOptHasRegisteredGST.Value), Convert.ToString(uOptHasCompositeGST.Value), uTxtGSTNo.Text, uTxtSeedLicenseNo.Text, Common.ConvertToDate(uTxtSeedLicenseValidUpto.Text), uTxtSeedLicenseIssuedBy.Text, Convert.ToString(lCMSFile[0].RemoteFileName), uTxtAuthorizedPersonName.Text, Convert.ToString(uOptAuthorizedPersonGender.Value), Common.ConvertToDate(uTxtDOB.Text), Convert.ToString(uOptAuthorizedPersonRelationship.Value), uTxtYearOfEstablishment.Text, Convert.ToInt32(uTxtSeedsDealingYears.Value), Convert.ToString(uOptIsExistingDistributorOfFieldCrops.Value), Convert.ToString(uOptIsExistingDistributorOfVegetable.Value), Convert.ToString(uOptHasOtherAgricultureBusiness.Value), uChkIsDealingInFartilizer.Checked, uTxtFartilizerDistributorOf.Text, uChkIsDealingInPesticides.Checked, uTxtPesticidesDistributorOf.Text, uChkIsDealingInOthers.Checked, uTxtOthersDistributorOf.Text, Convert.ToString(uOptHasNonAgricultureBusiness.Value), uTxtNonAgricultureBusinessOverview.Text, uTxtAreaOfOperation.Text, uTxtPreferredTransporterOrCourier.Text, uTxtSuggestion.Text, uTxtPrimaryBankName.Text, uTxtPrimaryBranchNameWithAddress.Text, uTxtPrimaryIFSCode.Text, uTxtPrimaryAccountNo.Text, Convert.ToString(uOptPrimaryAccountType.Value), Convert.ToString(uOptHasCCODBankFacility.Value), uTxtCCODBankName.Text, uTxtCCODBranchNameWithAddress.Text, Convert.ToDecimal(uTxtCCODLimitInLakhs.Value), Convert.ToDecimal(uTxtSecurityDeposite.Value), Convert.ToString(uOptPaidThrough.Value), uTxtChequeNo.Text, Convert.ToString(uOptIsOfficeOwnedByDistributor.Value), uTxtApproxOfficeSize.Text, uTxtOfficeAddress.Text, Convert.ToString(uOptIsGodownOwnedByDistributor.Value), uTxtApproxGodownSize.Text, uTxtGodownAddress.Text, Convert.ToInt32(uTxtNumberOfEmployees.Value), Convert.ToString(uOptHas2Wheelers.Value), Convert.ToInt32(uTxtNoOf2Wheelers.Value), Convert.ToString(uOptUsedFor2Wheelers.Value), Convert.ToString(uOptHas4Wheelers.Value), Convert.ToInt32(uTxtNoOf4Wheelers.Value), Convert.ToString(uOptUsedFor4Wheelers.Value), Convert.ToString(uOptHasLandPercel.Value), Convert.ToString(uOptHasHouseProperty.Value), Convert.ToString(uOptFilledupPage1MandetoryFields.Value), Convert.ToString(uOptFilledupPage2MandetoryFields.Value), Convert.ToString(uOptFilledupPage3MandetoryFields.Value), Convert.ToString(uOptFilledupPage4MandetoryFields.Value), Convert.ToString(uOptFilledupPage6MandetoryFields.Value), Convert.ToString(uOptRepresentativeSignatureOnPage1.Value), Convert.ToString(uOptRepresentativePhotographOnPage1.Value), Convert.ToString(uOptRepresentativeSignatureOnPage6.Value), Convert.ToString(uOptIDProofType.Value), Convert.ToString(lCMSFile[1].RemoteFileName), Convert.ToString(uOptIDProofTalliesWIthPAN.Value), Convert.ToString(uOptIDProofSignedAndStamped.Value), Convert.ToString(uOptSeedsLicenseRenewalApplied.Value), Convert.ToString(lCMSFile[2].RemoteFileName), Convert.ToString(uOptAddressProofType.Value), Convert.ToString(lCMSFile[3].RemoteFileName), Convert.ToString(uOptAddressProofTalliesWithIDProof.Value), Convert.ToString(uOptAddressProofTalliesWIthPAN.Value), Convert.ToString(uOptAddressProofSignedAndStamped.Value), Convert.ToString(lCMSFile[4].RemoteFileName), Convert.ToString(uOptPANTalliesWithIDProof.Value), Convert.ToString(uOptPANSignedAndStamped.Value), Convert.ToString(lCMSFile[5].RemoteFileName), Convert.ToString(uOptGSTCertificateTalliesWithIDProof.Value), Convert.ToString(uOptGSTCertificateSignedAndStamped.Value), Convert.ToString(lCMSFile[6].RemoteFileName), Convert.ToString(uOptSeedLicenseTalliesWithIDProof.Value), Convert.ToString(uOptIsSeedLicenseValidFromDate.Value), Convert.ToString(uOptSeedLicenseRenewalAppCollected.Value), Convert.ToString(uOptSeedLicenseSignedAndStamped.Value), Convert.ToString(lCMSFile[7].RemoteFileName), Convert.ToString(uOptBankStatementTalliesWithIDProof.Value), Convert.ToString(uOptBankStatementForLast3Months.Value), Convert.ToString(uOptBankStatementSignificantTransaction.Value), Convert.ToString(uOptBankStatementSignedAndStamped.Value), Convert.ToString(lCMSFile[8].RemoteFileName), Convert.ToString(uOptBlankCheque3Leaf.Value), uTxtBankNameOfBlankCheque.Text, Convert.ToString(uOptBlankChequeNonCooperativeBank.Value), Convert.ToString(uOptBlankChequeValidSignature.Value), Convert.ToString(uOptBlankChequeContainsNoDate.Value), Convert.ToString(uOptBlankChequeIsNoCrossed.Value), Convert.ToString(uOptSecurityDepositeCollected.Value), Convert.ToDecimal(uTxtSecurityDepositeAmount.Value), Convert.ToString(uOptExistingDistributorOfSELRADEX.Value), Convert.ToString(uOptExistingNetworkEffect.Value), uTxtNearestDistributorsName.Text, uTxtNearestDistributorsDistance.Text, uTxtProposedBusinessVolume.Text, Convert.ToDecimal(uTxtRequiredCreditLimit.Value), uTxtRequesterJustification.Text, DateTime.Now, (uCmbJNR.SelectedIndex > 0 ? (Int64?)uCmbJNR.Value : null), Convert.ToString(lCMSFile[9].RemoteFileName), lDistributorshipFieldcropsExp, lDistributorshipVegetableExp, lDistributorshipMarketExp, lDistributorshipFieldcropsCultivated, lDistributorshipVegetablecropsCultivated, lDistributorshipCompaniesInArea, lDistributorshipSalesPlan, registrationStatus, (EmployeeId != null ? (long)EmployeeId : 0), null);
                // string.Format with no arguments returns the text unchanged, so both branches
                // report the same message.
                noti = string.Format("Information saved successfully.");
            }

            // A null return from either service call is treated as a failed save, even though no
            // exception was thrown.
            if (result != null)
            {
                // The message box blocks, so the grid refresh and Close run only after the user
                // dismisses it.
                ShowInformation(noti);

                // The opener is refreshed only when one was set. The direct cast requires it to be
                // a ManageDistributorshipViewForm, or an InvalidCastException is thrown before the
                // form closes.
                if (Opener != null) ((ManageDistributorshipViewForm)Opener).BindGridView();
                // Closing happens only on success. After a failure the form stays open, and saving
                // again re-runs the checks and the upload.
                Close();
            }
            else
            {
                // Restores the failure text, because the branch above already replaced noti with
                // the success message.
                noti = "Information does not save due to error.";
                // The error shown does not distinguish an update from a create, and the user's
                // entries stay in the form for another attempt.
                ShowError(noti);
            }
        }
        #endregion        
    }
}
