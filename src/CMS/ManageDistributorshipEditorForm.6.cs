/*
 * Validates a distributorship application held in the editor's controls, submits it for approval,
 * and handles choosing or clearing the files attached to it. The send handler runs its checks in a
 * fixed order: PAN format and uniqueness, then the general form check, then a PIN-code duplicate
 * check that the user may override. Only then does it ask for a verifier, upload the files and
 * save. Every field is read straight from the controls and from the shared lCMSFile list, whose
 * entries the browse and remove handlers fill or clear by key. After a successful save it renders
 * a PDF from the stored record, writes it to the working directory, mails it with the hierarchy
 * names, refreshes the opener's grid and closes.
 */
using Infragistics.Win.UltraWinGrid;
using Microsoft.Reporting.WinForms;
using Newtonsoft.Json;
using SS.Data;
using SS.Report;
using SS.ServerData;
using SS.Services;
using SS.Utils;
using System;
using System.IO;
using System.Linq;
using System.Text;
using System.Text.RegularExpressions;
using System.Windows.Forms;

namespace CMS
{
    public partial class ManageDistributorshipEditorForm : BaseForm
    {
        #region Private Method

        private string RejectionReason { get; set; }

        /// <summary>
        /// Reading this property shows its own warning for each failing case, so callers just stop
        /// on false and add no message of their own. The checks run in order: empty text, then
        /// format, then uniqueness for the current Id.
        /// </summary>
        private bool IsValidPAN
        {
            get
            {
                if (string.IsNullOrEmpty(uTxtPANNo.Text)) { ShowWarning("Please enter permanent account no."); return false; }
                else
                {
                    // The pattern is anchored only at the end by $, so the trimmed text must end
                    // with five capital letters, four digits and one capital letter. "ABCDE1234F"
                    // passes, while "abcde1234f" fails because the match is case-sensitive.
                    Regex panRegex = new Regex(@"([A-Z]){5}([0-9]){4}([A-Z]){1}$");
                    if (!panRegex.IsMatch(uTxtPANNo.Text.Trim())) { ShowWarning(string.Format("Invalid PAN Number.")); return false; }
                    else if (!DistributorshipService.IsUnique(Id, uTxtPANNo.Text.Trim()))
                    {
                        // This branch is reached only when IsUnique reports a clash. The record
                        // fetched by PAN supplies the organization name for the warning, so a
                        // clash is expected to have a matching record.
                        var distributor = DistributorshipService.GetByPANNo(uTxtPANNo.Text.Trim());
                        ShowWarning(string.Format("This PAN Number already exist for {0} party", distributor.OrganizationName));
                        return false;
                    }
                    else return true;
                }
            }
        }

        /// <summary>
        /// Unlike IsValidPAN, this property shows nothing itself. It leaves its text in
        /// _validatePINMessage so the caller can turn a clash into a yes/no question instead of a
        /// hard stop.
        /// </summary>
        private bool IsValidPIN
        {
            get
            {
                // The builder is recreated on every read so that names from an earlier check never
                // carry over into the next question.
                _validatePINMessage = new StringBuilder();
                var distributors = DistributorshipService.GetByPIN(Id, uTxtPostalAddressPIN.Text.Trim());
                if (distributors.Count > 0)
                {
                    // The names of all matching records are joined with commas. For example,
                    // records named "Alpha" and "Beta" give "This PIN Code already exist for
                    // Alpha, Beta party".
                    var names = distributors.Select(r => r.OrganizationName).ToArray();
                    var name = string.Join(", ", names);
                    _validatePINMessage.AppendLine(string.Format("This PIN Code already exist for {0} party", name));
                    return false;
                }
                // When no record matches, the property returns true and leaves the builder empty.
                return true;
            }
        }

        /// <summary>
        /// Saves the application with the SendForApproval status. Each check or prompt can stop the
        /// handler before anything is uploaded or written. The order is PAN, form validity, the PIN
        /// question, verifier choice, file upload, save, then report and mail.
        /// </summary>
        private void uBtnSendForApproval_Click(object sender, EventArgs e)
        {
            // No message is needed here because IsValidPAN has already shown its warning.
            if (!IsValidPAN) return;
            // All problems gathered by IsValid into _invalidMessage are shown together in a single
            // warning.
            if (!IsValid) { ShowWarning(_invalidMessage.ToString()); return; }

            // A shared PIN code is a soft rule: answering Yes continues with the send, and any
            // other answer stops it.
            if (!IsValidPIN) { if (ShowQuestion(_validatePINMessage.ToString() + "\n\nDo you want to send for approval?") != DialogResult.Yes) return; }

            // The verifier is chosen in a modal dialog owned by this form. The id is read from it
            // only when the dialog returns OK.
            DistributorVerifierForm verifierForm = new DistributorVerifierForm();
            long? verifier = null;
            if (verifierForm.ShowDialog(this) == DialogResult.OK)
            {
                // The cast unboxes the combo's Value, so after OK the combo must hold a long.
                verifier = (long)verifierForm.uCmbVrifier.Value;
            }

            // Closing the dialog without OK leaves verifier null. Returning here means no files
            // are uploaded when the user backs out.
            if (!verifier.HasValue) return;

            cms_distributorship_header oCMSDistributorship = null;
            string message = "Information does not save due to error.";

            // Uploading comes after every check and the verifier choice, and before saving,
            // because the save arguments read RemoteFileName from the lCMSFile entries. A false
            // result stops the send without saving.
            if (!UploadFiles()) return;

            // An existing Id updates that record through SaveOrUpdate; otherwise Save creates a
            // new one. The two argument lists match except for the leading Id, so a new field has
            // to be added to both calls at the same position.
            if (Id.HasValue)
            {
                // lCMSFile is indexed by position, 0 through 9, so the list's order decides which
                // file name lands in which parameter. The seed licence date takes .Value and
                // therefore needs a date that ConvertToDate can parse, while DOB is passed as a
                // nullable date. The district, state and JNR casts unbox and need long values. A
                // missing EmployeeId is sent as 0.
                oCMSDistributorship = DistributorshipService.SaveOrUpdate(
                    Id.Value,
                    uTxtOrganizationName.Text,
                    Convert.ToString(uOptTypeOfLocation.Value),
                    uTxtPostalAddressStreet.Text,
                    uTxtPostalAddressPO.Text,
                    (long)uCmbPostalAddressDistrict.Value,
                    (long)uCmbPostalAddressState.Value,
                    uTxtPostalAddressPIN.Text,
                    Convert.ToString(uOptNatureOfEntity.Value),
                    uTxtOtherNatureOfEntity.Text,
                    uTxtRepresentativeName.Text,
                    Convert.ToString(uOptRepresentativeType.Value),
                    uTxtOfficeNo.Text,
                    uTxtResidenceNo.Text,
                    uTxtMobileNo.Text,
                    uTxtWhatsAppNo.Text,
                    uTxtEmail.Text,
                    Convert.ToString(uOptCommunicationMode.Value),
                    uTxtPANNo.Text,
                    Convert.ToString(uOptHasRegisteredGST.Value),
                    Convert.ToString(uOptHasCompositeGST.Value),
                    uTxtGSTNo.Text,
                    uTxtSeedLicenseNo.Text,
                    Common.ConvertToDate(uTxtSeedLicenseValidUpto.Text).Value,
                    uTxtSeedLicenseIssuedBy.Text,
                    lCMSFile[0].RemoteFileName,
                    uTxtAuthorizedPersonName.Text,
                    Convert.ToString(uOptAuthorizedPersonGender.Value),
                    Common.ConvertToDate(uTxtDOB.Text),
                    Convert.ToString(uOptAuthorizedPersonRelationship.Value),
                    uTxtYearOfEstablishment.Text,
                    Convert.ToInt32(uTxtSeedsDealingYears.Value),
                    Convert.ToString(uOptIsExistingDistributorOfFieldCrops.Value),
                    Convert.ToString(uOptIsExistingDistributorOfVegetable.Value),
                    Convert.ToString(uOptHasOtherAgricultureBusiness.Value),
                    uChkIsDealingInFartilizer.Checked,
                    uTxtFartilizerDistributorOf.Text,
                    uChkIsDealingInPesticides.Checked,
                    uTxtPesticidesDistributorOf.Text,
                    uChkIsDealingInOthers.Checked,
                    uTxtOthersDistributorOf.Text,
                    Convert.ToString(uOptHasNonAgricultureBusiness.Value),
                    uTxtNonAgricultureBusinessOverview.Text,
                    uTxtAreaOfOperation.Text,
                    uTxtPreferredTransporterOrCourier.Text,
                    uTxtSuggestion.Text,
                    uTxtPrimaryBankName.Text,
                    uTxtPrimaryBranchNameWithAddress.Text,
                    uTxtPrimaryIFSCode.Text,
                    uTxtPrimaryAccountNo.Text,
                    Convert.ToString(uOptPrimaryAccountType.Value),
                    Convert.ToString(uOptHasCCODBankFacility.Value),
                    uTxtCCODBankName.Text,
                    uTxtCCODBranchNameWithAddress.Text,
                    Convert.ToDecimal(uTxtCCODLimitInLakhs.Value),
                    Convert.ToDecimal(uTxtSecurityDeposite.Value),
                    Convert.ToString(uOptPaidThrough.Value),
                    uTxtChequeNo.Text,
                    Convert.ToString(uOptIsOfficeOwnedByDistributor.Value),
                    uTxtApproxOfficeSize.Text,
                    uTxtOfficeAddress.Text,
                    Convert.ToString(uOptIsGodownOwnedByDistributor.Value),
                    uTxtApproxGodownSize.Text,
                    uTxtGodownAddress.Text,
                    Convert.ToInt32(uTxtNumberOfEmployees.Value),
                    Convert.ToString(uOptHas2Wheelers.Value),
                    Convert.ToInt32(uTxtNoOf2Wheelers.Value),
                    Convert.ToString(uOptUsedFor2Wheelers.Value),
                    Convert.ToString(uOptHas4Wheelers.Value),
                    Convert.ToInt32(uTxtNoOf4Wheelers.Value),
                    Convert.ToString(uOptUsedFor4Wheelers.Value),
                    Convert.ToString(uOptHasLandPercel.Value),
                    Convert.ToString(uOptHasHouseProperty.Value),
                    Convert.ToString(uOptFilledupPage1MandetoryFields.Value),
                    Convert.ToString(uOptFilledupPage2MandetoryFields.Value),
                    Convert.ToString(uOptFilledupPage3MandetoryFields.Value),
                    Convert.ToString(uOptFilledupPage4MandetoryFields.Value),
                    Convert.ToString(uOptFilledupPage6MandetoryFields.Value),
                    Convert.ToString(uOptRepresentativeSignatureOnPage1.Value),
                    Convert.ToString(uOptRepresentativePhotographOnPage1.Value),
                    Convert.ToString(uOptRepresentativeSignatureOnPage6.Value),
                    Convert.ToString(uOptIDProofType.Value),
                    lCMSFile[1].RemoteFileName,
                    Convert.ToString(uOptIDProofTalliesWIthPAN.Value),
                    Convert.ToString(uOptIDProofSignedAndStamped.Value),
                    Convert.ToString(uOptSeedsLicenseRenewalApplied.Value),
                    lCMSFile[2].RemoteFileName,
                    Convert.ToString(uOptAddressProofType.Value),
                    lCMSFile[3].RemoteFileName,
                    Convert.ToString(uOptAddressProofTalliesWithIDProof.Value),
                    Convert.ToString(uOptAddressProofTalliesWIthPAN.Value),
                    Convert.ToString(uOptAddressProofSignedAndStamped.Value),
                    lCMSFile[4].RemoteFileName,
                    Convert.ToString(uOptPANTalliesWithIDProof.Value),
                    Convert.ToString(uOptPANSignedAndStamped.Value),
                    lCMSFile[5].RemoteFileName,
                    Convert.ToString(uOptGSTCertificateTalliesWithIDProof.Value),
                    Convert.ToString(uOptGSTCertificateSignedAndStamped.Value),
                    lCMSFile[6].RemoteFileName,
                    Convert.ToString(uOptSeedLicenseTalliesWithIDProof.Value),
                    Convert.ToString(uOptIsSeedLicenseValidFromDate.Value),
                    Convert.ToString(uOptSeedLicenseRenewalAppCollected.Value),
                    Convert.ToString(uOptSeedLicenseSignedAndStamped.Value),
                    lCMSFile[7].RemoteFileName,
                    Convert.ToString(uOptBankStatementTalliesWithIDProof.Value),
                    Convert.ToString(uOptBankStatementForLast3Months.Value),
                    Convert.ToString(uOptBankStatementSignificantTransaction.Value),
                    Convert.ToString(uOptBankStatementSignedAndStamped.Value),
                    lCMSFile[8].RemoteFileName,
                    Convert.ToString(uOptBlankCheque3Leaf.Value),
                    uTxtBankNameOfBlankCheque.Text,
                    Convert.ToString(uOptBlankChequeNonCooperativeBank.Value),
                    Convert.ToString(uOptBlankChequeValidSignature.Value),
                    Convert.ToString(uOptBlankChequeContainsNoDate.Value),
                    Convert.ToString(uOptBlankChequeIsNoCrossed.Value),
                    Convert.ToString(uOptSecurityDepositeCollected.Value),
                    Convert.ToDecimal(uTxtSecurityDepositeAmount.Value),
                    Convert.ToString(uOptExistingDistributorOfUACI.Value),
                    Convert.ToString(uOptExistingNetworkEffect.Value),
                    uTxtNearestDistributorsName.Text,
                    uTxtNearestDistributorsDistance.Text,
                    uTxtProposedBusinessVolume.Text,
                    Convert.ToDecimal(uTxtRequiredCreditLimit.Value),
                    uTxtRequesterJustification.Text,
                    DateTime.Now,
                    (long)uCmbJNR.Value,
                    lCMSFile[9].RemoteFileName,
                    lDistributorshipFieldcropsExp,
                    lDistributorshipVegetableExp,
                    lDistributorshipMarketExp,
                    lDistributorshipFieldcropsCultivated,
                    lDistributorshipVegetablecropsCultivated,
                    lDistributorshipCompaniesInArea,
                    lDistributorshipSalesPlan,
                    (int)DistributorshipStatus.SendForApproval,
                    EmployeeId.HasValue ? EmployeeId.Value : 0,
                    verifier
                    );
                // Both branches set the same success text, which is shown only if the returned
                // record is not null.
                message = "Information saved successfully.";
            }
            else
            {
                // Takes the same values in the same order as the update call, minus the Id. A null
                // result is treated as a failed save by the check further down.
                oCMSDistributorship = DistributorshipService.Save(
                    uTxtOrganizationName.Text,
                    Convert.ToString(uOptTypeOfLocation.Value),
                    uTxtPostalAddressStreet.Text,
                    uTxtPostalAddressPO.Text,
                    (long)uCmbPostalAddressDistrict.Value,
                    (long)uCmbPostalAddressState.Value,
                    uTxtPostalAddressPIN.Text,
                    Convert.ToString(uOptNatureOfEntity.Value),
                    uTxtOtherNatureOfEntity.Text,
                    uTxtRepresentativeName.Text,
                    Convert.ToString(uOptRepresentativeType.Value),
                    uTxtOfficeNo.Text,
                    uTxtResidenceNo.Text,
                    uTxtMobileNo.Text,
                    uTxtWhatsAppNo.Text,
                    uTxtEmail.Text,
                    Convert.ToString(uOptCommunicationMode.Value),
                    uTxtPANNo.Text,
                    Convert.ToString(uOptHasRegisteredGST.Value),
                    Convert.ToString(uOptHasCompositeGST.Value),
                    uTxtGSTNo.Text,
                    uTxtSeedLicenseNo.Text,
                    Common.ConvertToDate(uTxtSeedLicenseValidUpto.Text).Value,
                    uTxtSeedLicenseIssuedBy.Text,
                    lCMSFile[0].RemoteFileName,
                    uTxtAuthorizedPersonName.Text,
                    Convert.ToString(uOptAuthorizedPersonGender.Value),
                    Common.ConvertToDate(uTxtDOB.Text),
                    Convert.ToString(uOptAuthorizedPersonRelationship.Value),
                    uTxtYearOfEstablishment.Text,
                    Convert.ToInt32(uTxtSeedsDealingYears.Value),
                    Convert.ToString(uOptIsExistingDistributorOfFieldCrops.Value),
                    Convert.ToString(uOptIsExistingDistributorOfVegetable.Value),
                    Convert.ToString(uOptHasOtherAgricultureBusiness.Value),
                    uChkIsDealingInFartilizer.Checked,
                    uTxtFartilizerDistributorOf.Text,
                    uChkIsDealingInPesticides.Checked,
                    uTxtPesticidesDistributorOf.Text,
                    uChkIsDealingInOthers.Checked,
                    uTxtOthersDistributorOf.Text,
                    Convert.ToString(uOptHasNonAgricultureBusiness.Value),
                    uTxtNonAgricultureBusinessOverview.Text,
                    uTxtAreaOfOperation.Text,
                    uTxtPreferredTransporterOrCourier.Text,
                    uTxtSuggestion.Text,
                    uTxtPrimaryBankName.Text,
                    uTxtPrimaryBranchNameWithAddress.Text,
                    uTxtPrimaryIFSCode.Text,
                    uTxtPrimaryAccountNo.Text,
                    Convert.ToString(uOptPrimaryAccountType.Value),
                    Convert.ToString(uOptHasCCODBankFacility.Value),
                    uTxtCCODBankName.Text,
                    uTxtCCODBranchNameWithAddress.Text,
                    Convert.ToDecimal(uTxtCCODLimitInLakhs.Value),
                    Convert.ToDecimal(uTxtSecurityDeposite.Value),
                    Convert.ToString(uOptPaidThrough.Value),
                    uTxtChequeNo.Text,
                    Convert.ToString(uOptIsOfficeOwnedByDistributor.Value),
                    uTxtApproxOfficeSize.Text,
                    uTxtOfficeAddress.Text,
                    Convert.ToString(uOptIsGodownOwnedByDistributor.Value),
                    uTxtApproxGodownSize.Text,
                    uTxtGodownAddress.Text,
                    Convert.ToInt32(uTxtNumberOfEmployees.Value),
                    Convert.ToString(uOptHas2Wheelers.Value),
                    Convert.ToInt32(uTxtNoOf2Wheelers.Value),
                    Convert.ToString(uOptUsedFor2Wheelers.Value),
                    Convert.ToString(uOptHas4Wheelers.Value),
                    Convert.ToInt32(uTxtNoOf4Wheelers.Value),
                    Convert.ToString(uOptUsedFor4Wheelers.Value),
                    Convert.ToString(uOptHasLandPercel.Value),
                    Convert.ToString(uOptHasHouseProperty.Value),
                    Convert.ToString(uOptFilledupPage1MandetoryFields.Value),
                    Convert.ToString(uOptFilledupPage2MandetoryFields.Value),
                    Convert.ToString(uOptFilledupPage3MandetoryFields.Value),
                    Convert.ToString(uOptFilledupPage4MandetoryFields.Value),
                    Convert.ToString(uOptFilledupPage6MandetoryFields.Value),
                    Convert.ToString(uOptRepresentativeSignatureOnPage1.Value),
                    Convert.ToString(uOptRepresentativePhotographOnPage1.Value),
                    Convert.ToString(uOptRepresentativeSignatureOnPage6.Value),
                    Convert.ToString(uOptIDProofType.Value),
                    lCMSFile[1].RemoteFileName,
                    Convert.ToString(uOptIDProofTalliesWIthPAN.Value),
                    Convert.ToString(uOptIDProofSignedAndStamped.Value),
                    Convert.ToString(uOptSeedsLicenseRenewalApplied.Value),
                    lCMSFile[2].RemoteFileName,
                    Convert.ToString(uOptAddressProofType.Value),
                    lCMSFile[3].RemoteFileName,
                    Convert.ToString(uOptAddressProofTalliesWithIDProof.Value),
                    Convert.ToString(uOptAddressProofTalliesWIthPAN.Value),
                    Convert.ToString(uOptAddressProofSignedAndStamped.Value),
                    lCMSFile[4].RemoteFileName,
                    Convert.ToString(uOptPANTalliesWithIDProof.Value),
                    Convert.ToString(uOptPANSignedAndStamped.Value),
                    lCMSFile[5].RemoteFileName,
                    Convert.ToString(uOptGSTCertificateTalliesWithIDProof.Value),
                    Convert.ToString(uOptGSTCertificateSignedAndStamped.Value),
                    lCMSFile[6].RemoteFileName,
                    Convert.ToString(uOptSeedLicenseTalliesWithIDProof.Value),
                    Convert.ToString(uOptIsSeedLicenseValidFromDate.Value),
                    Convert.ToString(uOptSeedLicenseRenewalAppCollected.Value),
                    Convert.ToString(uOptSeedLicenseSignedAndStamped.Value),
                    lCMSFile[7].RemoteFileName,
                    Convert.ToString(uOptBankStatementTalliesWithIDProof.Value),
                    Convert.ToString(uOptBankStatementForLast3Months.Value),
                    Convert.ToString(uOptBankStatementSignificantTransaction.Value),
                    Convert.ToString(uOptBankStatementSignedAndStamped.Value),
                    lCMSFile[8].RemoteFileName,
                    Convert.ToString(uOptBlankCheque3Leaf.Value),
                    uTxtBankNameOfBlankCheque.Text,
                    Convert.ToString(uOptBlankChequeNonCooperativeBank.Value),
                    Convert.ToString(uOptBlankChequeValidSignature.Value),
                    Convert.ToString(uOptBlankChequeContainsNoDate.Value),
                    Convert.ToString(uOptBlankChequeIsNoCrossed.Value),
                    Convert.ToString(uOptSecurityDepositeCollected.Value),
                    Convert.ToDecimal(uTxtSecurityDepositeAmount.Value),
                    Convert.ToString(uOptExistingDistributorOfUACI.Value),
                    Convert.ToString(uOptExistingNetworkEffect.Value),
                    uTxtNearestDistributorsName.Text,
                    uTxtNearestDistributorsDistance.Text,
                    uTxtProposedBusinessVolume.Text,
                    Convert.ToDecimal(uTxtRequiredCreditLimit.Value),
                    uTxtRequesterJustification.Text,
                    DateTime.Now,
                    (long)uCmbJNR.Value,
                    lCMSFile[9].RemoteFileName,
                    lDistributorshipFieldcropsExp,
                    lDistributorshipVegetableExp,
                    lDistributorshipMarketExp,
                    lDistributorshipFieldcropsCultivated,
                    lDistributorshipVegetablecropsCultivated,
                    lDistributorshipCompaniesInArea,
                    lDistributorshipSalesPlan,
                    (int)DistributorshipStatus.SendForApproval,
                    EmployeeId.HasValue ? EmployeeId.Value : 0,
                    verifier
                    );
                message = string.Format("Information saved successfully.");
            }

            // A null record means the save failed, and the else branch shows the error.
            if (oCMSDistributorship != null)
            {
                // The success message appears before the report is built and mailed.
                ShowInformation(message);
                string vOrgName = oCMSDistributorship.OrganizationName;
                // The district and state names of the saved record are passed to SendMail as the
                // two address values.
                string vAddress = oCMSDistributorship.swarna_district_master.Name;
                string vAddress1 = oCMSDistributorship.swarna_state_master.Name;
                string vGIName = string.Empty;
                string vSIName = string.Empty;
                string vJName = string.Empty;
                // This reads .Value, so the saved record must carry a junior representative id;
                // the save passed uCmbJNR's value for it. If no hierarchy is found, all three
                // names stay empty strings.
                var hierarchy = EmployeeService.GetEmployeeHierarchyByJunior(oCMSDistributorship.JuniorRepresentativeID.Value);
                if (hierarchy != null)
                {
                    vGIName = hierarchy.GroupIncharge;
                    vSIName = hierarchy.Senior;
                    vJName = hierarchy.Junior;
                }
                // These rows feed the report. When none come back, no PDF is made and no mail is
                // sent, but the grid refresh and close further down still run.
                var employees = CMSReportingService.GetDistributorshipInfo(oCMSDistributorship.ID);

                if (employees.Count > 0)
                {
                    LocalReport localReport = new LocalReport();
                    // The embedded resource name must match the report's path inside the assembly,
                    // and "dsR1" must match the dataset name defined in that report.
                    localReport.ReportEmbeddedResource = "CMS.Reports.DistributorshipVerifyReport.rdlc";
                    localReport.DataSources.Clear();
                    localReport.DataSources.Add(new ReportDataSource("dsR1", employees));
                    localReport.Refresh();
                    string mimeType, encoding, filenameExtension;
                    string[] streamids;
                    Warning[] warnings;
                    // Rendering to "PDF" with no device settings returns the whole file as bytes.
                    // The out values are required by this overload and are not used afterwards.
                    byte[] bytes = localReport.Render("PDF", null, out mimeType, out encoding, out filenameExtension, out streamids, out warnings);
                    // Characters that are invalid in file names are replaced by splitting on them
                    // and joining with "_", and a null name becomes empty. For example, "A/B
                    // Traders" becomes "A_B Traders-yyyyMMdd.pdf" in the current directory, with
                    // today's date in that format.
                    string fName = Path.Combine(Environment.CurrentDirectory, string.Format("{0}-{1}.pdf", string.Join("_", (vOrgName ?? string.Empty).Split(Path.GetInvalidFileNameChars())), DateTime.Today.ToString("yyyyMMdd")));

                    // FileMode.Create overwrites an existing file, so sending the same
                    // organization twice on one day replaces the earlier PDF.
                    using (FileStream fs = new FileStream(fName, FileMode.Create))
                    {
                        fs.Write(bytes, 0, bytes.Length);
                        fs.Close();
                    }

                    // The mail is sent only when the written file is found, and it receives the
                    // file's full path.
                    if (File.Exists(fName))
                    {
                        SendMail(vOrgName, vAddress, vAddress1, vGIName, vSIName, vJName, fName);
                    }
                }

                // Opener is cast to the view form, so whenever Opener is set it must be a
                // ManageDistributorshipViewForm. Its grid is rebound so that it shows the new
                // status.
                if (Opener != null) ((ManageDistributorshipViewForm)Opener).BindGridView();
                Close();
            }
            else
            {
                // The message is set again to the failure text before the error is shown.
                message = "Information does not save due to error.";
                ShowError(message);
            }
        }

        #region Open File Control

        /// <summary>
        /// Picks the authorized person's photo, shows a preview and records the local path on the
        /// matching lCMSFile entry.
        /// </summary>
        private void uBtnAuthorizedPersonPhotoBrowse_Click(object sender, EventArgs e)
        {
            OpenFileDialog fd = new OpenFileDialog();
            // Any dialog result other than Cancel is accepted as a choice.
            if (fd.ShowDialog() != DialogResult.Cancel)
            {
                uTxtAuthorizedPersonPhoto.Text = fd.FileName;
                // Image.FromFile keeps the chosen file open while the image is in use.
                uPicAuthorizedPersonPhoto.Image = System.Drawing.Image.FromFile(uTxtAuthorizedPersonPhoto.Text);
                // The entry keyed "AUTHORIZED_PERSON_PHOTO" must be present in lCMSFile, because
                // the result of the lookup is assigned to directly.
                lCMSFile.FirstOrDefault(f => f.Key == "AUTHORIZED_PERSON_PHOTO").LocalFilePath = uTxtAuthorizedPersonPhoto.Text;
            }
        }

        /// <summary>
        /// Clears the text, the preview and the entry's local path and remote name. Afterwards the
        /// entry holds neither a pending file nor the previously stored name.
        /// </summary>
        private void uBtnAuthorizedPersonPhotoRemove_Click(object sender, EventArgs e)
        {
            uTxtAuthorizedPersonPhoto.Text = string.Empty;
            uPicAuthorizedPersonPhoto.Image = null;
            lCMSFile.FirstOrDefault(f => f.Key == "AUTHORIZED_PERSON_PHOTO").LocalFilePath = string.Empty;
            lCMSFile.FirstOrDefault(f => f.Key == "AUTHORIZED_PERSON_PHOTO").RemoteFileName = string.Empty;
        }

        /// <summary>
        /// One handler serves several file editors. Each editor's Tag holds the key of its lCMSFile
        /// entry, and the button's Key chooses the action; any key other than "Browse" or "Remove"
        /// does nothing.
        /// </summary>
        private void uTxtFile_EditorButtonClick(object sender, Infragistics.Win.UltraWinEditors.EditorButtonEventArgs e)
        {
            switch (e.Button.Key)
            {
                // The chosen path is shown in the editor that raised the event and stored as that
                // entry's LocalFilePath.
                case "Browse":
                    OpenFileDialog fd = new OpenFileDialog();
                    if (fd.ShowDialog() != DialogResult.Cancel)
                    {
                        ((Infragistics.Win.UltraWinEditors.UltraTextEditor)sender).Text = fd.FileName;
                        // The editor's Tag must be set and must match an existing entry key,
                        // because both are used directly.
                        lCMSFile.FirstOrDefault(f => f.Key == ((Infragistics.Win.UltraWinEditors.UltraTextEditor)sender).Tag.ToString()).LocalFilePath = fd.FileName;
                    }
                    break;

                // Remove clears the editor text, the entry's local path and its remote name, the
                // same way the photo's remove button does.
                case "Remove":
                    ((Infragistics.Win.UltraWinEditors.UltraTextEditor)sender).Text = string.Empty;
                    lCMSFile.FirstOrDefault(f => f.Key == ((Infragistics.Win.UltraWinEditors.UltraTextEditor)sender).Tag.ToString()).LocalFilePath = string.Empty;
                    lCMSFile.FirstOrDefault(f => f.Key == ((Infragistics.Win.UltraWinEditors.UltraTextEditor)sender).Tag.ToString()).RemoteFileName = string.Empty;
                    break;
            }
        }

        #endregion

        #endregion
    }
}
