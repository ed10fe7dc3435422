/*
 * Fills the distributorship editor when the form loads: it first registers the fixed list of
 * uploadable document slots, then loads the combos, and, only when Id is set, copies one
 * distributor record and its child sections into the form's controls. The record comes from
 * DistributorService.GetById, and each optional child section is read through null-conditional
 * access, so a missing section leaves its controls blank or unchecked instead of throwing. Stored
 * file paths are copied into the lCMSFile slots by fixed index, and each text box shows only the
 * third segment of its slash-separated path. The experience, crops, sales and sales-plan child
 * collections are projected into view-model lists that are kept in fields and bound to their
 * grids, so each grid and its field share one list instance.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using Infragistics.Win;
using Infragistics.Win.UltraWinGrid;
using Infragistics.Win.UltraWinEditors;
using Infragistics.Win.UltraWinToolbars;
using Infragistics.Win.Misc;
using Infragistics.Win.UltraWinTabControl;
using Infragistics.Win.UltraWinMaskedEdit;
using Infragistics.Win.UltraWinListView;
using Infragistics.Win.UltraWinSchedule;
using System.Net;
using System.IO;
using SELRADEX.ServerData;
using SELRADEX.Services;

namespace CMS
{
    public partial class BrandDistributorshipEditorForm : BaseForm
    {
        #region Form Load
        /// <summary>
        /// Runs for both new and existing records: the document slots and combos are always
        /// prepared, but the field copying only happens when Id has a value.
        /// </summary>
        private void BrandDistributorshipEditorForm_Load(object sender, EventArgs e)
        {
            // The order of these Add calls is a contract. Later code reaches each document by
            // position: 0 is the photo, 1 the ID proof, 2 the address proof, 3 PAN, 4 GST, 5 the
            // pesticide licence, 6 its renewal, 7 the bank statement, 9 and 10 the SELRADEX cheque
            // and form, and 11 and 12 the ELVOVEL cheque and form. Inserting or reordering
            // entries here shifts every index below.
            lCMSFile.Add(new CMSFile() { Key = "AUTHORIZED_PERSON_PHOTO" });
            lCMSFile.Add(new CMSFile() { Key = "ID_PROOF" });
            lCMSFile.Add(new CMSFile() { Key = "ADDRESS_PROOF" });
            lCMSFile.Add(new CMSFile() { Key = "PAN" });
            lCMSFile.Add(new CMSFile() { Key = "GST_CERTIFICATE" });
            lCMSFile.Add(new CMSFile() { Key = "PESTICIDE_LICENSE" });
            lCMSFile.Add(new CMSFile() { Key = "PESTICIDE_LICENSE_RENEWAL" });
            lCMSFile.Add(new CMSFile() { Key = "BANK_STATEMENT" });
            // Slot 8, the cancelled cheque, is registered here but this method never assigns a
            // RemoteFileName to it, so it keeps whatever default CMSFile gives it.
            lCMSFile.Add(new CMSFile() { Key = "NB_CANCELLED_CHEQUE" });
            lCMSFile.Add(new CMSFile() { Key = "SELRADEX_BLANK_CHEQUE" });
            lCMSFile.Add(new CMSFile() { Key = "SELRADEX_FULL_FORM" });
            lCMSFile.Add(new CMSFile() { Key = "ELVOVEL_BLANK_CHEQUE" });
            lCMSFile.Add(new CMSFile() { Key = "ELVOVEL_FULL_FORM" });
            // Called after the slot list is built and before any combo Value is assigned below;
            // moving it after those assignments would set values on combos before LoadAllCombo has
            // run.
            LoadAllCombo();
            // Hidden by default so new records and non-rejected records never show it; only the
            // Rejected branch further down makes it visible again.
            uBtnRejectionReason.Visible = false;
            // A null Id means a blank form for a new distributor, so everything below is skipped
            // and the controls keep their initial state.
            if(Id != null)
            {
                // The record is used without a null check, so GetById must return an object for
                // this Id; every child section below is guarded separately with ?. instead.
                var data = DistributorService.GetById(Id.Value);
                uTxtOrganizationName.Text = data.OrganizationName;
                uTxtPANNo.Text = data.PANNo;
                // Locks the PAN box only when a stored PAN is exactly ten characters, for example
                // "ABCDE1234F"; a shorter, longer or empty value leaves the box editable.
                if(!string.IsNullOrEmpty(data.PANNo) && data.PANNo.Length == 10)
                {
                    uTxtPANNo.Enabled = false;
                }
                uOptNatureOfEntity.Value = data.NatureOfEntity;
                uTxtOtherNatureOfEntity.Text = data.OtherNatureOfEntity;
                uCmbCompany.Value = data.CompanyId;
                // Company ids 1 and 2 lock the combo, and these are the same two ids that choose
                // the ELVOVEL and SELRADEX sections below; any other id leaves the combo editable
                // and fills neither section.
                if (data.CompanyId == 2 || data.CompanyId == 1)
                {
                    uCmbCompany.Enabled = false;
                }
                // The chained assignment resets all three hierarchy combos to their first item, so
                // a record without a junior, or one whose hierarchy lookup returns null, still
                // shows a defined selection.
                uCmbGIC.SelectedIndex = uCmbSNR.SelectedIndex = uCmbJNR.SelectedIndex = 0;
                // The hierarchy is looked up from the junior representative alone, and the group
                // in-charge and senior are then taken from the returned object rather than from
                // the distributor record.
                if (data.JuniorRepresentativeID != null)
                {
                    var hierarchy = EmployeeService.GetEmployeeHierarchyByJunior(data.JuniorRepresentativeID.Value);
                    // A null result keeps the index-0 selections set just above instead of
                    // clearing the combos.
                    if (hierarchy != null)
                    {
                        uCmbGIC.Value = hierarchy.GroupInchargeID;
                        uCmbSNR.Value = hierarchy.SeniorID;
                        uCmbJNR.Value = hierarchy.JuniorID;
                    }
                }
                // The reason text is stored in RejectionReason rather than in a visible control,
                // and only for Rejected records; other statuses leave that member as it was.
                if (data.StatusId == (int)StatusEnum.Rejected)
                {
                    uBtnRejectionReason.Visible = true;
                    RejectionReason = data.RejectionReason;
                }
                // Each contact field uses ?. so that a record with no contact section sets these
                // text boxes to null and these option values to null instead of throwing.
                uTxtRepresentativeName.Text = data.cms_distributor_contactinfo?.RepresentativeName;
                uOptRepresentativeType.Value = data.cms_distributor_contactinfo?.RepresentativeType;
                uTxtOfficeNo.Text = data.cms_distributor_contactinfo?.OfficeNo;
                uTxtResidenceNo.Text = data.cms_distributor_contactinfo?.ResidenceNo;
                uTxtMobileNo.Text = data.cms_distributor_contactinfo?.MobileNo;
                uTxtWhatsAppNo.Text = data.cms_distributor_contactinfo?.WhatsAppNo;
                uTxtEmail.Text = data.cms_distributor_contactinfo?.Email;
                uOptCommunicationMode.Value = data.cms_distributor_contactinfo?.CommunicationMode;

                uOptTypeOfLocation.Value = data.cms_distributor_addressinfo?.TypeOfLocation;
                uTxtPostalAddressStreet.Text = data.cms_distributor_addressinfo?.PostalAddressStreet;
                uTxtPostalAddressPO.Text = data.cms_distributor_addressinfo?.PostalAddressPO;
                uCmbPostalAddressDistrict.Value = data.cms_distributor_addressinfo?.PostalAddressDistrictID;
                uCmbPostalAddressState.Value = data.cms_distributor_addressinfo?.PostalAddressStateID;
                uTxtPostalAddressPIN.Text = data.cms_distributor_addressinfo?.PostalAddressPIN;

                uOptHasRegisteredGST.Value = data.cms_distributor_businessinfo?.HasRegisteredGST;
                uOptHasCompositeGST.Value = data.cms_distributor_businessinfo?.HasCompositeGST;
                
                uTxtGSTNo.Text = data.cms_distributor_businessinfo?.GSTNo;

                uTxtPesticideLicenseNo.Text = data.cms_distributor_businessinfo?.PesticideLicenseNo;
                // A missing expiry date is shown as the "__/__/____" placeholder with the same
                // shape as dd/MM/yyyy; a stored date such as the 5th of March in year 2026 shows
                // as "05/03/2026".
                uTxtPesticideLicenseValidUpto.Text = data.cms_distributor_businessinfo?.PesticideLicenseValidUpto == null ? "__/__/____" : data.cms_distributor_businessinfo?.PesticideLicenseValidUpto.Value.ToString("dd/MM/yyyy");
                uTxtPesticideIssuedBy.Text = data.cms_distributor_businessinfo?.PesticideLicenseIssuedBy;

                // The renewal-applied flag is read from the file section, not the business section
                // used by the neighbouring licence fields, so it depends on
                // cms_distributor_fileinfo being present.
                uOptPesticideLicenseRenewalApplied.Value = data.cms_distributor_fileinfo?.PesticideLicenseRenewalApplied;

                uTxtMicronutrientLicenseNo.Text = data.cms_distributor_businessinfo?.MicronutrientLicenseNo;
                // Same placeholder rule as the pesticide licence date: null gives "__/__/____",
                // otherwise the date is formatted as dd/MM/yyyy.
                uTxtMicronutrientValidUpto.Text = data.cms_distributor_businessinfo?.MicronutrientLicenseValidUpto == null ? "__/__/____" : data.cms_distributor_businessinfo?.MicronutrientLicenseValidUpto.Value.ToString("dd/MM/yyyy");
                uTxtMicronutrientIssuedBy.Text = data.cms_distributor_businessinfo?.MicronutrientLicenseIssuedBy;

                uOptExistingDistributorOfEvsaroSeeds.Value = data.cms_distributor_businessinfo?.ExistingDistributorOfEvsaroSeeds;
                uOptExistingNetworkEffect.Value = data.cms_distributor_businessinfo?.ExistingNetworkEffect;
                uTxtNearestDistributorsName.Text = data.cms_distributor_businessinfo?.NearestDistributorsName;
                uTxtNearestDistributorsDistance.Text = data.cms_distributor_businessinfo?.NearestDistributorsDistance;

                // Slot 0 gets the photo path straight from the main record, unlike the other
                // documents, which come from the file section.
                lCMSFile[0].RemoteFileName = data.AuthorizedPersonPhoto;
                // The photo box shows the whole stored path, whereas every other document box
                // below shows only the third path segment.
                uTxtAuthorizedPersonPhoto.Text = data.AuthorizedPersonPhoto;
                uTxtAuthorizedPersonName.Text = data.AuthorizedPersonName;
                uOptAuthorizedPersonGender.Value = data.AuthorizedPersonGender;

                // The date of birth follows the same rule as the licence dates: the placeholder
                // when null, otherwise dd/MM/yyyy.
                uTxtDOB.Text = data.AuthorizedPersonDateOfBirth == null ? "__/__/____" : data.AuthorizedPersonDateOfBirth.Value.ToString("dd/MM/yyyy");
                uOptAuthorizedPersonRelationship.Value = data.AuthorizedPersonRelationship;

                // The photo is fetched only when a path is stored, so records without a photo make
                // no configuration lookup and no download.
                if(!string.IsNullOrEmpty(lCMSFile[0].RemoteFileName))
                {
                    var imageStorageUrl = ConfigurationService.GetValueByKey("CMS_IMAGE_STORAGE");
                    // The base value and the stored name are joined with plain concatenation and
                    // no separator is added, so the configured CMS_IMAGE_STORAGE value and the
                    // stored name must between them supply any slash needed.
                    var photoUrl = imageStorageUrl + lCMSFile[0].RemoteFileName;
                    uPicAuthorizedPersonPhoto.Image = DownloadImage(photoUrl);
                }

                uTxtYearOfEstablishment.Text = data.cms_distributor_companyinfo?.YearOfEstablishment;
                // A null dealing-years count becomes an empty string, while a value such as 7
                // becomes "7"; the same null-to-empty pattern is used for the other numeric text
                // boxes.
                uTxtPesticidesOrMicronutrientsDealingYears.Text = data.cms_distributor_companyinfo?.PesticidesOrMicronutrientsDealingYears == null ? "" : data.cms_distributor_companyinfo?.PesticidesOrMicronutrientsDealingYears.Value.ToString();
                uOptIsExistingDistributorOfPesticides.Value = data.cms_distributor_companyinfo?.IsExistingDistributorOfPesticide;
                uOptIsExistingDistributorOfMicronutrients.Value = data.cms_distributor_companyinfo?.IsExistingDistributorOfMicronutrient;
                uOptHasOtherAgricultureBusiness.Value = data.cms_distributor_companyinfo?.HasOtherAgricultureBusiness;
                // Checkboxes cannot take null, so a missing company section maps to false; the
                // same guard is repeated for the seeds and others checkboxes below.
                uChkIsDealingInFartilizer.Checked = data.cms_distributor_companyinfo == null ? false : data.cms_distributor_companyinfo.IsDealingInFartilizer;
                uTxtFartilizerDistributorOf.Text = data.cms_distributor_companyinfo?.FartilizerDistributorOf;
                uChkIsDealingInSeeds.Checked = data.cms_distributor_companyinfo == null ? false : data.cms_distributor_companyinfo.IsDealingInSeeds;
                uTxtSeedsDistributorOf.Text = data.cms_distributor_companyinfo?.SeedsDistributorOf;
                uChkIsDealingInOthers.Checked = data.cms_distributor_companyinfo == null ? false : data.cms_distributor_companyinfo.IsDealingInOthers;
                uTxtOthersDistributorOf.Text = data.cms_distributor_companyinfo?.OthersDistributorOf;
                uOptHasNonAgricultureBusiness.Value = data.cms_distributor_companyinfo?.HasNonAgricultureBusiness;
                uTxtNonAgricultureBusinessOverview.Text = data.cms_distributor_companyinfo?.NonAgricultureBusinessOverview;
                uTxtAreaOfOperation.Text = data.cms_distributor_companyinfo?.AreaOfOperation;
                uTxtSuggestion.Text = data.cms_distributor_companyinfo?.Suggestion;

                uTxtPrimaryBankName.Text = data.cms_distributor_bankinginfo?.PrimaryBankName;
                uTxtPrimaryBranchNameWithAddress.Text = data.cms_distributor_bankinginfo?.PrimaryBranchNameWithAddress;
                uTxtPrimaryIFSCode.Text = data.cms_distributor_bankinginfo?.PrimaryIFSCode;
                uTxtPrimaryAccountNo.Text = data.cms_distributor_bankinginfo?.PrimaryAccountNo;
                uOptPrimaryAccountType.Value = data.cms_distributor_bankinginfo?.PrimaryAccountType;
                uOptHasCCODBankFacility.Value = data.cms_distributor_bankinginfo?.HasCCODBankFacility;
                uTxtCCODBankName.Text = data.cms_distributor_bankinginfo?.CCODBankName;
                uTxtCCODBranchNameWithAddress.Text = data.cms_distributor_bankinginfo?.CCODBranchNameWithAddress;
                // Amounts are formatted with "#0.00": 12.5 shows as "12.50" and 0.5 as "0.50",
                // because the leading 0 keeps one integer digit; null becomes an empty string.
                uTxtCCODLimitInLakhs.Text = data.cms_distributor_bankinginfo?.CCODLimitInLakhs == null ? "" : data.cms_distributor_bankinginfo?.CCODLimitInLakhs.Value.ToString("#0.00");
                uTxtSecurityDeposite.Text = data.cms_distributor_bankinginfo?.SecurityDeposite == null ? "" : data.cms_distributor_bankinginfo?.SecurityDeposite.Value.ToString("#0.00");
                uOptPaidThrough.Value = data.cms_distributor_bankinginfo?.PaidThrough;
                uTxtChequeNo.Text = data.cms_distributor_bankinginfo?.ChequeNo;

                uOptIsOfficeOwnedByDistributor.Value = data.cms_distributor_officialinfo?.IsOfficeOwnedByDistributor;
                uTxtApproxOfficeSize.Text = data.cms_distributor_officialinfo?.ApproxOfficeSize;
                uTxtOfficeAddress.Text = data.cms_distributor_officialinfo?.OfficeAddress;
                uOptIsGodownOwnedByDistributor.Value = data.cms_distributor_officialinfo?.IsGodownOwnedByDistributor;
                uTxtApproxGodownSize.Text = data.cms_distributor_officialinfo?.ApproxGodownSize;
                uTxtGodownAddress.Text = data.cms_distributor_officialinfo?.GodownAddress;
                // Counts are printed with ToString() and no format, so 3 shows as "3"; a missing
                // section or a null count shows an empty box.
                uTxtNumberOfEmployees.Text = data.cms_distributor_officialinfo?.NumberOfEmployees == null ? "" : data.cms_distributor_officialinfo?.NumberOfEmployees.Value.ToString();
                uOptHas2Wheelers.Value = data.cms_distributor_officialinfo?.Has2Wheelers;
                uTxtNoOf2Wheelers.Text = data.cms_distributor_officialinfo?.NoOf2Wheelers == null ? "" : data.cms_distributor_officialinfo?.NoOf2Wheelers.Value.ToString();
                uOptUsedFor2Wheelers.Value = data.cms_distributor_officialinfo?.UsedFor2Wheelers;
                uOptHas4Wheelers.Value = data.cms_distributor_officialinfo?.Has4Wheelers;
                uTxtNoOf4Wheelers.Text = data.cms_distributor_officialinfo?.NoOf4Wheelers == null ? "" : data.cms_distributor_officialinfo?.NoOf4Wheelers.Value.ToString();
                uOptUsedFor4Wheelers.Value = data.cms_distributor_officialinfo?.UsedFor4Wheelers;
                uOptHasLandPercel.Value = data.cms_distributor_officialinfo?.HasLandPercel;
                uOptHasHouseProperty.Value = data.cms_distributor_officialinfo?.HasHouseProperty;

                uOptIDProofType.Value = data.cms_distributor_fileinfo?.IDProofType;
                lCMSFile[1].RemoteFileName = data.cms_distributor_fileinfo?.IDProofFile;
                // Shows only the third slash-separated segment of the stored path: "a/b/c.pdf"
                // shows "c.pdf", and "a/b/c/d.pdf" shows "c". A stored path with fewer than three
                // segments makes the [2] index throw IndexOutOfRangeException; the same rule
                // applies to every document box below.
                uTxtIDProofFile.Text = string.IsNullOrEmpty(lCMSFile[1].RemoteFileName) ? string.Empty : lCMSFile[1].RemoteFileName.Split("/".ToCharArray())[2];
                uOptIDProofTalliesWIthPAN.Value = data.cms_distributor_fileinfo?.IDProofTalliesWIthPAN;
                uOptIDProofSignedAndStamped.Value = data.cms_distributor_fileinfo?.IDProofSignedAndStamped;

                uOptAddressProofType.Value = data.cms_distributor_fileinfo?.AddressProofType;
                lCMSFile[2].RemoteFileName = data.cms_distributor_fileinfo?.AddressProofFile;
                // The address-proof slot is 2, matching the Add order, and the displayed name
                // follows the same third-segment rule as the ID proof.
                uTxtAddressProofFile.Text = string.IsNullOrEmpty(lCMSFile[2].RemoteFileName) ? string.Empty : lCMSFile[2].RemoteFileName.Split("/".ToCharArray())[2];
                uOptAddressProofTalliesWithIDProof.Value = data.cms_distributor_fileinfo?.AddressProofTalliesWithIDProof;
                uOptAddressProofTalliesWIthPAN.Value = data.cms_distributor_fileinfo?.AddressProofTalliesWIthPAN;
                uOptAddressProofSignedAndStamped.Value = data.cms_distributor_fileinfo?.AddressProofSignedAndStamped;

                lCMSFile[3].RemoteFileName = data.cms_distributor_fileinfo?.PANFile;
                // The PAN document goes to slot 3; this is the scanned file and is separate from
                // the PAN number typed into uTxtPANNo above.
                uTxtPANFile.Text = string.IsNullOrEmpty(lCMSFile[3].RemoteFileName) ? string.Empty : lCMSFile[3].RemoteFileName.Split("/".ToCharArray())[2];
                uOptPANTalliesWithIDProof.Value = data.cms_distributor_fileinfo?.PANTalliesWithIDProof;
                uOptPANSignedAndStamped.Value = data.cms_distributor_fileinfo?.PANSignedAndStamped;

                lCMSFile[4].RemoteFileName = data.cms_distributor_fileinfo?.GSTCertificateFile;
                uTxtGSTCertificateFile.Text = string.IsNullOrEmpty(lCMSFile[4].RemoteFileName) ? string.Empty : lCMSFile[4].RemoteFileName.Split("/".ToCharArray())[2];
                uOptGSTCertificateTalliesWithIDProof.Value = data.cms_distributor_fileinfo?.GSTCertificateTalliesWithIDProof;
                uOptGSTCertificateSignedAndStamped.Value = data.cms_distributor_fileinfo?.GSTCertificateSignedAndStamped;

                lCMSFile[5].RemoteFileName = data.cms_distributor_fileinfo?.PesticideLicenseFile;
                uTxtPesticideLicenseFile.Text = string.IsNullOrEmpty(lCMSFile[5].RemoteFileName) ? string.Empty : lCMSFile[5].RemoteFileName.Split("/".ToCharArray())[2];
                uOptPesticideLicenseTalliesWithIDProof.Value = data.cms_distributor_fileinfo?.PesticideLicenseTalliesWithIDProof;
                uOptIsPesticideLicenseValidFromDate.Value = data.cms_distributor_fileinfo?.IsPesticideLicenseValidFromDate;
                uOptPesticideLicenseRenewalAppCollected.Value = data.cms_distributor_fileinfo?.PesticideLicenseRenewalAppCollected;
                uOptPesticideLicenseSignedAndStamped.Value = data.cms_distributor_fileinfo?.PesticideLicenseSignedAndStamped;

                lCMSFile[6].RemoteFileName = data.cms_distributor_fileinfo?.PesticideLicenseRenewalFile;
                // The renewal document in slot 6 is filled whether or not renewal was marked as
                // applied; only the path being empty decides whether its box is blank.
                uTxtPesticideLicenseRenewalFile.Text = string.IsNullOrEmpty(lCMSFile[6].RemoteFileName) ? string.Empty : lCMSFile[6].RemoteFileName.Split("/".ToCharArray())[2];

                lCMSFile[7].RemoteFileName = data.cms_distributor_fileinfo?.BankStatementFile;
                uTxtBankStatementFile.Text = string.IsNullOrEmpty(lCMSFile[7].RemoteFileName) ? string.Empty : lCMSFile[7].RemoteFileName.Split("/".ToCharArray())[2];
                uOptBankStatementTalliesWithIDProof.Value = data.cms_distributor_fileinfo?.BankStatementTalliesWithIDProof;
                uOptBankStatementForLast3Months.Value = data.cms_distributor_fileinfo?.BankStatementForLast3Months;
                uOptBankStatementSignificantTransaction.Value = data.cms_distributor_fileinfo?.BankStatementSignificantTransaction;
                uOptBankStatementSignedAndStamped.Value = data.cms_distributor_fileinfo?.BankStatementSignedAndStamped;
                uOptSecurityDepositeCollected.Value = data.cms_distributor_fileinfo?.SecurityDepositeCollected;
                // The ?. makes the whole left side null when the file section is missing, so the
                // null branch is taken and the direct access in the other branch is only reached
                // when the section exists; a value of 2500 shows as "2500.00".
                uTxtSecurityDepositeAmount.Text = data.cms_distributor_fileinfo?.SecurityDepositeAmount == null ? null : data.cms_distributor_fileinfo.SecurityDepositeAmount.GetValueOrDefault().ToString("#0.00");
                
                // Only company 2 fills the SELRADEX controls and slots 9 and 10; for any other
                // company these controls and slots keep their initial state.
                if (data.CompanyId == 2)
                {
                    uOptSELRADEXFilledupPage1MandetoryFields.Value = data.cms_distributor_selradex?.FilledupPage1MandetoryFields;
                    uOptSELRADEXFilledupPage2MandetoryFields.Value = data.cms_distributor_selradex?.FilledupPage2MandetoryFields;
                    uOptSELRADEXFilledupPage3MandetoryFields.Value = data.cms_distributor_selradex?.FilledupPage3MandetoryFields;
                    uOptSELRADEXFilledupPage4MandetoryFields.Value = data.cms_distributor_selradex?.FilledupPage4MandetoryFields;
                    uOptSELRADEXFilledupPage6MandetoryFields.Value = data.cms_distributor_selradex?.FilledupPage6MandetoryFields;
                    uOptSELRADEXRepresentativeSignatureOnPage1.Value = data.cms_distributor_selradex?.RepresentativeSignatureOnPage1;
                    uOptSELRADEXRepresentativePhotographOnPage1.Value = data.cms_distributor_selradex?.RepresentativePhotographOnPage1;
                    uOptSELRADEXRepresentativeSignatureOnPage6.Value = data.cms_distributor_selradex?.RepresentativeSignatureOnPage6;
                    // Slot 9 is the SELRADEX blank cheque and slot 10 is its full form, matching
                    // the Add order at the top.
                    lCMSFile[9].RemoteFileName = data.cms_distributor_selradex?.BlankChequeFile;
                    uTxtSELRADEXBlankChequeFile.Text = string.IsNullOrEmpty(lCMSFile[9].RemoteFileName) ? string.Empty : lCMSFile[9].RemoteFileName.Split("/".ToCharArray())[2];
                    uOptSELRADEXBlankCheque3Leaf.Value = data.cms_distributor_selradex?.BlankCheque3Leaf;
                    uTxtSELRADEXBankNameOfBlankCheque.Text = data.cms_distributor_selradex?.BankNameOfBlankCheque;
                    uOptSELRADEXBlankChequeNonCooperativeBank.Value = data.cms_distributor_selradex?.BlankChequeNonCooperativeBank;
                    uOptSELRADEXBlankChequeValidSignature.Value = data.cms_distributor_selradex?.BlankChequeValidSignature;
                    uOptSELRADEXBlankChequeContainsNoDate.Value = data.cms_distributor_selradex?.BlankChequeContainsNoDate;
                    uOptSELRADEXBlankChequeIsNoCrossed.Value = data.cms_distributor_selradex?.BlankChequeIsNoCrossed;
                    lCMSFile[10].RemoteFileName = data.cms_distributor_selradex?.FullFormFile;
                    uTxtSELRADEXFullFormFile.Text = string.IsNullOrEmpty(lCMSFile[10].RemoteFileName) ? string.Empty : lCMSFile[10].RemoteFileName.Split("/".ToCharArray())[2];
                }

                // Only company 1 fills the ELVOVEL controls and slots 11 and 12; because the ids
                // differ, at most one of the two company sections is filled.
                if (data.CompanyId == 1)
                {
                    uOptELVOVELFilledupPage1MandetoryFields.Value = data.cms_distributor_elvovel?.FilledupPage1MandetoryFields;
                    uOptELVOVELFilledupPage2MandetoryFields.Value = data.cms_distributor_elvovel?.FilledupPage2MandetoryFields;
                    uOptELVOVELFilledupPage3MandetoryFields.Value = data.cms_distributor_elvovel?.FilledupPage3MandetoryFields;
                    uOptELVOVELFilledupPage4MandetoryFields.Value = data.cms_distributor_elvovel?.FilledupPage4MandetoryFields;
                    uOptELVOVELFilledupPage6MandetoryFields.Value = data.cms_distributor_elvovel?.FilledupPage6MandetoryFields;
                    uOptELVOVELRepresentativeSignatureOnPage1.Value = data.cms_distributor_elvovel?.RepresentativeSignatureOnPage1;
                    uOptELVOVELRepresentativePhotographOnPage1.Value = data.cms_distributor_elvovel?.RepresentativePhotographOnPage1;
                    uOptELVOVELRepresentativeSignatureOnPage6.Value = data.cms_distributor_elvovel?.RepresentativeSignatureOnPage6;
                    // Slot 11 is the ELVOVEL blank cheque and slot 12 is its full form.
                    lCMSFile[11].RemoteFileName = data.cms_distributor_elvovel?.BlankChequeFile;
                    uTxtELVOVELBlankChequeFile.Text = string.IsNullOrEmpty(lCMSFile[11].RemoteFileName) ? string.Empty : lCMSFile[11].RemoteFileName.Split("/".ToCharArray())[2];
                    uOptELVOVELBlankCheque3Leaf.Value = data.cms_distributor_elvovel?.BlankCheque3Leaf;
                    uTxtELVOVELBankNameOfBlankCheque.Text = data.cms_distributor_elvovel?.BankNameOfBlankCheque;
                    uOptELVOVELBlankChequeNonCooperativeBank.Value = data.cms_distributor_elvovel?.BlankChequeNonCooperativeBank;
                    uOptELVOVELBlankChequeValidSignature.Value = data.cms_distributor_elvovel?.BlankChequeValidSignature;
                    uOptELVOVELBlankChequeContainsNoDate.Value = data.cms_distributor_elvovel?.BlankChequeContainsNoDate;
                    uOptELVOVELBlankChequeIsNoCrossed.Value = data.cms_distributor_elvovel?.BlankChequeIsNoCrossed;
                    lCMSFile[12].RemoteFileName = data.cms_distributor_elvovel?.FullFormFile;
                    uTxtELVOVELFullFormFile.Text = string.IsNullOrEmpty(lCMSFile[12].RemoteFileName) ? string.Empty : lCMSFile[12].RemoteFileName.Split("/".ToCharArray())[2];
                }

                // Credit-limit amounts use the "#0.00" format, so 150000 shows as "150000.00"; a
                // null value or a missing credit section sets the text to null rather than an
                // empty string.
                uTxtProposedBusinessVolume.Text = data.cms_distributor_creditlimitinfo?.ProposedBusinessPlan == null ? null : data.cms_distributor_creditlimitinfo?.ProposedBusinessPlan.GetValueOrDefault().ToString("#0.00");
                uTxtRequiredCreditLimit.Text = data.cms_distributor_creditlimitinfo?.ProposedLimit == null ? null : data.cms_distributor_creditlimitinfo?.ProposedLimit.GetValueOrDefault().ToString("#0.00");
                uTxtRequesterJustification.Text = data.cms_distributor_creditlimitinfo?.RequesterJustification;

                // The child collection is enumerated without a null check, and .Value is read on
                // each row's nullable vintage and turnover, so any row with a null in either field
                // throws InvalidOperationException when the form loads.
                lDistributorshipPesticidesExp = data.cms_distributor_pesticides_exp.Select(r => new DistributorshipPesticidesExp()
                {
                    CompanyName = r.CompanyName,
                    VintageOfRelationship = r.VintageOfRelationship.Value,
                    KeyProductsSoldLastYear = r.KeyProductsSoldLastYear,
                    ApproximateTurnoverLastYear = r.ApproximateTurnoverLastYear.Value,
                }).ToList();
                // The field and the grid share the same List instance, so code elsewhere in the
                // form that reads lDistributorshipPesticidesExp sees the rows bound to this grid.
                ugPesticideExp.DataSource = lDistributorshipPesticidesExp;
                ugPesticideExp.DataBind();

                // Same projection as the pesticide experience: the vintage and turnover of every
                // row must be non-null or the load throws.
                lDistributorshipMicronutrientsExp = data.cms_distributor_micronutrients_exp.Select(r => new DistributorshipMicronutrientsExp()
                {
                    CompanyName = r.CompanyName,
                    VintageOfRelationship = r.VintageOfRelationship.Value,
                    KeyProductsSoldLastYear = r.KeyProductsSoldLastYear,
                    ApproximateTurnoverLastYear = r.ApproximateTurnoverLastYear.Value,
                }).ToList();
                ugMicronutrientExp.DataSource = lDistributorshipMicronutrientsExp;
                ugMicronutrientExp.DataBind();

                // The turnover and number of retailers are read with .Value, so each market row
                // needs both set.
                lDistributorshipMarketExp = data.cms_distributor_market_exp.Select(r => new DistributorshipMarketExp()
                {
                    MarketOrRegionName = r.MarketOrRegionName,
                    ApproximateTurnover = r.ApproximateTurnover.Value,
                    NoOfRetailers = r.NoOfRetailers.Value,
                    NameOfKeyRetailers = r.NameOfKeyRetailers,
                }).ToList();
                ugMarketExp.DataSource = lDistributorshipMarketExp;
                ugMarketExp.DataBind();

                // ApproximateArea is copied as is, with no .Value, while ApproximateVolumeInMT
                // must be non-null on every row.
                lDistributorshipCropsCultivated = data.cms_distributor_crops_cultivated.Select(r => new DistributorshipCropsCultivated()
                {
                    TypeName = r.TypeName,
                    Crop = r.Crop,
                    ApproximateArea = r.ApproximateArea,
                    ApproximateVolumeInMT = r.ApproximateVolumeInMT.Value,
                }).ToList();
                ugCropCultivated.DataSource = lDistributorshipCropsCultivated;
                ugCropCultivated.DataBind();

                // One shared crops-sold collection is split across four grids by matching each
                // row's Category to the target grid's Text value, so a row whose Category matches
                // none of the four grid texts appears in no grid.
                lDistributorshipHerbicidesSold = data.cms_distributor_crops_sold.Where(r => r.Category == ugHerbicidesSold.Text).Select(r => new DistributorshipCropsSold()
                {
                    Category = r.Category,
                    Molecules = r.Molecules,
                    Crops = r.Crops,
                    KeyBrands = r.KeyBrands,
                    ApproximateVolumeInMT = r.ApproximateVolumeInMT.Value,
                }).ToList();
                ugHerbicidesSold.DataSource = lDistributorshipHerbicidesSold;
                ugHerbicidesSold.DataBind();

                // Same filter as above against the fungicides grid's Text; a row would appear in
                // more than one grid only if two grids had equal Text values.
                lDistributorshipFungicidesSold = data.cms_distributor_crops_sold.Where(r => r.Category == ugFungicidesSold.Text).Select(r => new DistributorshipCropsSold()
                {
                    Category = r.Category,
                    Molecules = r.Molecules,
                    Crops = r.Crops,
                    KeyBrands = r.KeyBrands,
                    ApproximateVolumeInMT = r.ApproximateVolumeInMT.Value,
                }).ToList();
                ugFungicidesSold.DataSource = lDistributorshipFungicidesSold;
                ugFungicidesSold.DataBind();

                // Same filter against the pesticides grid's Text, and each row again needs a
                // non-null ApproximateVolumeInMT.
                lDistributorshipPesticidesSold = data.cms_distributor_crops_sold.Where(r => r.Category == ugPesticidesSold.Text).Select(r => new DistributorshipCropsSold()
                {
                    Category = r.Category,
                    Molecules = r.Molecules,
                    Crops = r.Crops,
                    KeyBrands = r.KeyBrands,
                    ApproximateVolumeInMT = r.ApproximateVolumeInMT.Value,
                }).ToList();
                ugPesticidesSold.DataSource = lDistributorshipPesticidesSold;
                ugPesticidesSold.DataBind();

                // Same filter against the micronutrients grid's Text, and this is the last of the
                // four category buckets.
                lDistributorshipMicronutrientsSold = data.cms_distributor_crops_sold.Where(r => r.Category == ugMicronutrientsSold.Text).Select(r => new DistributorshipCropsSold()
                {
                    Category = r.Category,
                    Molecules = r.Molecules,
                    Crops = r.Crops,
                    KeyBrands = r.KeyBrands,
                    ApproximateVolumeInMT = r.ApproximateVolumeInMT.Value,
                }).ToList();
                ugMicronutrientsSold.DataSource = lDistributorshipMicronutrientsSold;
                ugMicronutrientsSold.DataBind();

                // Category and product names are read through the product master and its category
                // master, so each sales-plan row must have both navigations present, and ProductID
                // and both yearly quantities must be non-null.
                lDistributorshipSalesPlan = data.cms_distributor_sales_plan.Select(r => new DistributorshipSalesPlan()
                {
                    Category = r.selradex_product_master.selradex_product_category_master.Name,
                    ProductId = r.ProductID.Value,
                    Product = r.selradex_product_master.Name,
                    QuantityYear1 = r.Year1QuantityInMT.Value,
                    QuantityYear2 = r.Year2QuantityInMT.Value,
                }).ToList();
                // Binding comes after the list is assigned to its field, just as for the other
                // grids, so the grid shows the same list that the field holds.
                ugCommingYearSalesPlan.DataSource = lDistributorshipSalesPlan;
                ugCommingYearSalesPlan.DataBind();
            }
        }
        #endregion
    }
}
