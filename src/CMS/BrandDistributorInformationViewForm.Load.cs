/*
 * Fills a distributor application form with one stored record when the form loads. It first
 * registers thirteen document slots in lCMSFile, in a fixed order whose positions the rest of the
 * handler uses as indexes. Only when Id has a value does it fetch the record through
 * DistributorService and copy each related section into the matching text, option and check
 * controls: contact, address, business, company, banking, office, files and credit limit. A
 * missing section yields null values. The authorised person's photo is downloaded from a
 * configured storage prefix. The company-specific checklist is read, and one of two group boxes is
 * shown, depending on CompanyId and IsReinstatement. Finally the child collections are projected
 * into display rows, kept in form fields and bound to their grids, with the crops-sold rows split
 * across four grids by category.
 */
#region

using System;
using System.Drawing;
using System.IO;
using System.Linq;
using System.Net;
using Infragistics.Win.UltraWinGrid;
using SELRADEX.Services;
using SELRADEX.ServerData;
using SELRADEX.Utils;
using Boolean = System.Boolean;

#endregion

namespace CMS
{
    public partial class BrandDistributorInformationViewForm : BaseForm
    {
        private void BrandDistributorInformationViewForm_Load(object sender, EventArgs e)
        {
            // The order of these thirteen adds fixes each document's index. Later steps write
            // RemoteFileName through lCMSFile[0] to lCMSFile[12], so index 0 is the photo, 9 and
            // 10 are the SELRADEX cheque and form, and 11 and 12 are the ELVOVEL ones. Inserting
            // or reordering an entry here shifts every later index and sends file names to the
            // wrong slot. The slots are added whether or not a record is loaded.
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

            // With no Id nothing below runs, so every control keeps its designer value and the
            // file slots carry only their keys.
            if (Id != null)
            {
                // The result is dereferenced on the next line, so Id must name an existing
                // distributor. Every section below is read from this one object and its navigation
                // properties.
                cms_distributor_master lDistributorship = DistributorService.GetById(Id.Value);

                uTxtOrganizationName.Text = lDistributorship.OrganizationName;
                uTxtPANNo.Text = lDistributorship.PANNo;
                uOptNatureOfEntity.Value = lDistributorship.NatureOfEntity;
                uTxtOtherNatureOfEntity.Text = lDistributorship.OtherNatureOfEntity;

                // The company box shows a name derived from CompanyId through
                // Enumerator<Instance>.Name rather than a text stored on the record.
                uTxtCompany.Value = Enumerator<Instance>.Name(lDistributorship.CompanyId);

                // The hierarchy lookup is skipped when no junior representative is set, and a null
                // lookup result is passed over. In both cases the group incharge, senior and
                // junior boxes keep their previous text.
                if (lDistributorship.JuniorRepresentativeID != null)
                {
                    selradex_uvw_junior_sales_executive oJuniorRepresentative =
                        EmployeeService.GetEmployeeHierarchyByJunior(lDistributorship.JuniorRepresentativeID.Value);
                    if (oJuniorRepresentative != null)
                    {
                        uTxtGIC.Text = oJuniorRepresentative.GroupIncharge;
                        uTxtSenior.Text = oJuniorRepresentative.Senior;
                        uTxtJunior.Text = oJuniorRepresentative.Junior;
                    }
                }

                #region Contact Info

                // Each contact field goes through ?. because the contact-info record can be
                // absent. In that case every control in this region receives null instead of the
                // load failing.
                uTxtRepresentativeName.Text = lDistributorship.cms_distributor_contactinfo?.RepresentativeName;
                uOptRepresentativeType.Value = lDistributorship.cms_distributor_contactinfo?.RepresentativeType;
                uTxtOfficeNo.Text = lDistributorship.cms_distributor_contactinfo?.OfficeNo;
                uTxtResidenceNo.Text = lDistributorship.cms_distributor_contactinfo?.ResidenceNo;
                uTxtMobileNo.Text = lDistributorship.cms_distributor_contactinfo?.MobileNo;
                uTxtWhatsAppNo.Text = lDistributorship.cms_distributor_contactinfo?.WhatsAppNo;
                uTxtEmail.Text = lDistributorship.cms_distributor_contactinfo?.Email;
                uOptCommunicationMode.Value = lDistributorship.cms_distributor_contactinfo?.CommunicationMode;

                #endregion

                #region Address Info

                // District and state names sit two levels down, so either a missing address record
                // or a missing district or state link yields a null name for that box only.
                uOptTypeOfLocation.Value = lDistributorship.cms_distributor_addressinfo?.TypeOfLocation;
                uTxtPostalAddressStreet.Text = lDistributorship.cms_distributor_addressinfo?.PostalAddressStreet;
                uTxtPostalAddressPO.Text = lDistributorship.cms_distributor_addressinfo?.PostalAddressPO;
                uTxtPostalAddressDistrict.Text =
                    lDistributorship.cms_distributor_addressinfo?.selradex_district_master_postaladdress?.Name;
                uTxtPostalAddressState.Text =
                    lDistributorship.cms_distributor_addressinfo?.selradex_state_master_postaladdress?.Name;
                uTxtPostalAddressPIN.Text = lDistributorship.cms_distributor_addressinfo?.PostalAddressPIN;

                #endregion

                #region Business Info

                // Business-info values follow the same rule: a missing business-info record gives
                // null for every control fed from it.
                uOptHasRegisteredGST.Value = lDistributorship.cms_distributor_businessinfo?.HasRegisteredGST;
                uOptHasCompositeGST.Value = lDistributorship.cms_distributor_businessinfo?.HasCompositeGST;
                uTxtGSTNo.Text = lDistributorship.cms_distributor_businessinfo?.GSTNo;
                uTxtPesticideLicenseNo.Text = lDistributorship.cms_distributor_businessinfo?.PesticideLicenseNo;

                // A null expiry date, or a missing business-info record, shows the placeholder
                // "__/__/____" instead of an empty box. Otherwise the date is formatted with a
                // two-digit day, two-digit month and four-digit year, so the fifth day of the
                // third month becomes "05/03/" followed by the year. In a .NET custom format "/"
                // stands for the current culture's date separator.
                uTxtPesticideLicenseValidUpto.Text =
                    (lDistributorship.cms_distributor_businessinfo?.PesticideLicenseValidUpto == null)
                        ? "__/__/____"
                        : lDistributorship.cms_distributor_businessinfo?.PesticideLicenseValidUpto?.ToString(
                            "dd/MM/yyyy");

                uTxtPesticideIssuedBy.Text =
                    lDistributorship.cms_distributor_businessinfo?.PesticideLicenseIssuedBy;
                // This flag is read from the file-info record, not from the business-info record
                // used around it. It is null whenever file info is missing, even if business info
                // exists.
                uOptPesticideLicenseRenewalApplied.Value = lDistributorship.cms_distributor_fileinfo?.PesticideLicenseRenewalApplied;
                uTxtMicronutrientLicenseNo.Text = lDistributorship.cms_distributor_businessinfo?.MicronutrientLicenseNo;

                // The same placeholder-or-"dd/MM/yyyy" rule as the pesticide licence date, applied
                // to the micronutrient licence expiry.
                uTxtMicronutrientValidUpto.Text =
                    (lDistributorship.cms_distributor_businessinfo?.MicronutrientLicenseValidUpto == null)
                        ? "__/__/____"
                        : lDistributorship.cms_distributor_businessinfo?.MicronutrientLicenseValidUpto?.ToString(
                            "dd/MM/yyyy");

                uTxtMicronutrientIssuedBy.Text =
                    lDistributorship.cms_distributor_businessinfo?.MicronutrientLicenseIssuedBy;
                uOptExistingDistributorOfEvsaroSeeds.Value =
                    lDistributorship.cms_distributor_businessinfo?.ExistingDistributorOfEvsaroSeeds;
                uOptExistingNetworkEffect.Value =
                    lDistributorship.cms_distributor_businessinfo?.ExistingNetworkEffect;
                uTxtNearestDistributorsName.Text =
                    lDistributorship.cms_distributor_businessinfo?.NearestDistributorsName;
                uTxtNearestDistributorsDistance.Text =
                    lDistributorship.cms_distributor_businessinfo?.NearestDistributorsDistance;

                #endregion

                #region Authorised Person Info

                // The photo's stored file name goes both into slot 0 and into the visible text
                // box. The download check below reads slot 0, not the box.
                lCMSFile[0].RemoteFileName = lDistributorship.AuthorizedPersonPhoto;
                uTxtAuthorizedPersonPhoto.Text = lDistributorship.AuthorizedPersonPhoto;

                uTxtAuthorizedPersonName.Text = lDistributorship.AuthorizedPersonName;
                uOptAuthorizedPersonGender.Value = lDistributorship.AuthorizedPersonGender;
                // Date of birth uses the same rule: "__/__/____" when null, otherwise dd/MM/yyyy.
                uTxtDOB.Text = (lDistributorship.AuthorizedPersonDateOfBirth == null)
                    ? "__/__/____"
                    : lDistributorship.AuthorizedPersonDateOfBirth?.ToString("dd/MM/yyyy");

                uOptAuthorizedPersonRelationship.Value = lDistributorship.AuthorizedPersonRelationship;

                // The download is attempted only for a non-empty file name. A null or "" name
                // leaves the picture box as it was.
                if (!string.IsNullOrEmpty(lCMSFile[0].RemoteFileName))
                {
                    // The configured prefix and the file name are joined by plain concatenation
                    // with no separator added, so the setting must already end with whatever
                    // separator the storage path needs. A prefix "base/" with name "p1.jpg" gives
                    // "base/p1.jpg", while "base" would give "basep1.jpg".
                    var sPath = ConfigurationService.GetValueByKey("CMS_IMAGE_STORAGE") + lCMSFile[0].RemoteFileName;
                    // A network or HTTP error leaves the photo empty, and the sections after this
                    // region are still filled.
                    uPicAuthorizedPersonPhoto.Image = DownloadImage(sPath);
                }

                #endregion

                #region Company Info

                uTxtYearOfEstablishment.Text = lDistributorship.cms_distributor_companyinfo?.YearOfEstablishment;
                // A null year count, or a missing company record, gives an empty string. Otherwise
                // the number is shown with its default ToString, so 12 becomes "12".
                uTxtPesticidesOrMicronutrientsDealingYears.Text =
                    (lDistributorship.cms_distributor_companyinfo?.PesticidesOrMicronutrientsDealingYears == null)
                        ? ""
                        : lDistributorship.cms_distributor_companyinfo?
                            .PesticidesOrMicronutrientsDealingYears.ToString();
                uOptIsExistingDistributorOfPesticides.Value =
                    lDistributorship.cms_distributor_companyinfo?.IsExistingDistributorOfPesticide;
                uOptIsExistingDistributorOfMicronutrients.Value =
                    lDistributorship.cms_distributor_companyinfo?.IsExistingDistributorOfMicronutrient;
                uOptHasOtherAgricultureBusiness.Value =
                    lDistributorship.cms_distributor_companyinfo?.HasOtherAgricultureBusiness;
                // Checked takes a plain bool, and ?. on a bool property would produce bool?. The
                // missing-record case is therefore mapped to false explicitly, here and in the two
                // checkboxes below.
                uChkIsDealingInFartilizer.Checked =
                    (lDistributorship.cms_distributor_companyinfo == null)
                        ? false
                        : lDistributorship.cms_distributor_companyinfo.IsDealingInFartilizer;
                uTxtFartilizerDistributorOf.Text =
                    lDistributorship.cms_distributor_companyinfo?.FartilizerDistributorOf;
                uChkIsDealingInSeeds.Checked =
                    (lDistributorship.cms_distributor_companyinfo == null)
                        ? false
                        : lDistributorship.cms_distributor_companyinfo.IsDealingInSeeds;
                uTxtSeedsDistributorOf.Text =
                    lDistributorship.cms_distributor_companyinfo?.SeedsDistributorOf;
                uChkIsDealingInOthers.Checked =
                    (lDistributorship.cms_distributor_companyinfo == null)
                        ? false
                        : lDistributorship.cms_distributor_companyinfo.IsDealingInOthers;
                uTxtOthersDistributorOf.Text =
                    lDistributorship.cms_distributor_companyinfo?.OthersDistributorOf;
                uOptHasNonAgricultureBusiness.Value =
                    lDistributorship.cms_distributor_companyinfo?.HasNonAgricultureBusiness;
                uTxtNonAgricultureBusinessOverview.Text =
                    lDistributorship.cms_distributor_companyinfo?.NonAgricultureBusinessOverview;
                uTxtAreaOfOperation.Text = lDistributorship.cms_distributor_companyinfo?.AreaOfOperation;
                uTxtSuggestion.Text = lDistributorship.cms_distributor_companyinfo?.Suggestion;

                #endregion

                #region Banking Info

                // Banking values are read through ?., so a missing banking record leaves every box
                // in this region null or empty.
                uTxtPrimaryBankName.Text = lDistributorship.cms_distributor_bankinginfo?.PrimaryBankName;
                uTxtPrimaryBranchNameWithAddress.Text =
                    lDistributorship.cms_distributor_bankinginfo?.PrimaryBranchNameWithAddress;
                uTxtPrimaryIFSCode.Text = lDistributorship.cms_distributor_bankinginfo?.PrimaryIFSCode;
                uTxtPrimaryAccountNo.Text = lDistributorship.cms_distributor_bankinginfo?.PrimaryAccountNo;
                uOptPrimaryAccountType.Value = lDistributorship.cms_distributor_bankinginfo?.PrimaryAccountType;

                uOptHasCCODBankFacility.Value =
                    lDistributorship.cms_distributor_bankinginfo?.HasCCODBankFacility;
                uTxtCCODBankName.Text = lDistributorship.cms_distributor_bankinginfo?.CCODBankName;
                uTxtCCODBranchNameWithAddress.Text =
                    lDistributorship.cms_distributor_bankinginfo?.CCODBranchNameWithAddress;
                // Money amounts use "#0.00": at least one integer digit, exactly two decimals and
                // no group separator. For example, 12.5 shows "12.50", 0.5 shows "0.50" and
                // 1234.567 rounds to "1234.57". A null limit or a missing banking record shows "".
                uTxtCCODLimitInLakhs.Text = (lDistributorship.cms_distributor_bankinginfo?.CCODLimitInLakhs == null)
                    ? ""
                    : lDistributorship.cms_distributor_bankinginfo?.CCODLimitInLakhs?.ToString("#0.00");
                // The security deposit follows the same "#0.00" rule, with "" for null.
                uTxtSecurityDeposite.Text = (lDistributorship.cms_distributor_bankinginfo?.SecurityDeposite == null)
                    ? ""
                    : lDistributorship.cms_distributor_bankinginfo?.SecurityDeposite?.ToString("#0.00");

                uOptPaidThrough.Value = lDistributorship.cms_distributor_bankinginfo?.PaidThrough;
                uTxtChequeNo.Text = lDistributorship.cms_distributor_bankinginfo?.ChequeNo;

                #endregion

                #region Official Info

                // Office values are read through ?., so a missing office record leaves every
                // control in this region null or empty.
                uOptIsOfficeOwnedByDistributor.Value =
                    lDistributorship.cms_distributor_officialinfo?.IsOfficeOwnedByDistributor;
                uTxtApproxOfficeSize.Text = lDistributorship.cms_distributor_officialinfo?.ApproxOfficeSize;
                uTxtOfficeAddress.Text = lDistributorship.cms_distributor_officialinfo?.OfficeAddress;
                uOptIsGodownOwnedByDistributor.Value =
                    lDistributorship.cms_distributor_officialinfo?.IsGodownOwnedByDistributor;
                uTxtApproxGodownSize.Text = lDistributorship.cms_distributor_officialinfo?.ApproxGodownSize;
                uTxtGodownAddress.Text = lDistributorship.cms_distributor_officialinfo?.GodownAddress;
                // The employee count and the two vehicle counts below become "" when null or when
                // office info is missing, and otherwise use their plain ToString.
                uTxtNumberOfEmployees.Text =
                    (lDistributorship.cms_distributor_officialinfo?.NumberOfEmployees == null)
                        ? ""
                        : lDistributorship.cms_distributor_officialinfo?.NumberOfEmployees.ToString();
                uOptHas2Wheelers.Value = lDistributorship.cms_distributor_officialinfo?.Has2Wheelers;
                uTxtNoOf2Wheelers.Text = (lDistributorship.cms_distributor_officialinfo?.NoOf2Wheelers == null)
                    ? ""
                    : lDistributorship.cms_distributor_officialinfo?.NoOf2Wheelers.ToString();
                uOptUsedFor2Wheelers.Value = lDistributorship.cms_distributor_officialinfo?.UsedFor2Wheelers;
                uOptHas4Wheelers.Value = lDistributorship.cms_distributor_officialinfo?.Has4Wheelers;
                uTxtNoOf4Wheelers.Text = (lDistributorship.cms_distributor_officialinfo?.NoOf4Wheelers == null)
                    ? ""
                    : lDistributorship.cms_distributor_officialinfo?.NoOf4Wheelers.ToString();
                uOptUsedFor4Wheelers.Value = lDistributorship.cms_distributor_officialinfo?.UsedFor4Wheelers;
                uOptHasLandPercel.Value = lDistributorship.cms_distributor_officialinfo?.HasLandPercel;
                uOptHasHouseProperty.Value = lDistributorship.cms_distributor_officialinfo?.HasHouseProperty;

                #endregion

                #region Files Info

                #region ID Proof

                // Each file-info section stores the remote name of its document in a fixed
                // lCMSFile slot, next to that document's verification options. The slots are 1 ID
                // proof, 2 address proof, 3 PAN, 4 GST, 5 and 6 pesticide licence and renewal, and
                // 7 bank statement. A missing file-info record leaves those names null.
                uOptIDProofType.Value = lDistributorship.cms_distributor_fileinfo?.IDProofType;
                lCMSFile[1].RemoteFileName = lDistributorship.cms_distributor_fileinfo?.IDProofFile;
                uOptIDProofTalliesWIthPAN.Value = lDistributorship.cms_distributor_fileinfo?.IDProofTalliesWIthPAN;
                uOptIDProofSignedAndStamped.Value = lDistributorship.cms_distributor_fileinfo?.IDProofSignedAndStamped;

                #endregion

                #region Address Proof

                uOptAddressProofType.Value = lDistributorship.cms_distributor_fileinfo?.AddressProofType;
                lCMSFile[2].RemoteFileName = lDistributorship.cms_distributor_fileinfo?.AddressProofFile;
                uOptAddressProofTalliesWithIDProof.Value =
                    lDistributorship.cms_distributor_fileinfo?.AddressProofTalliesWithIDProof;
                uOptAddressProofTalliesWIthPAN.Value =
                    lDistributorship.cms_distributor_fileinfo?.AddressProofTalliesWIthPAN;
                uOptAddressProofSignedAndStamped.Value =
                    lDistributorship.cms_distributor_fileinfo?.AddressProofSignedAndStamped;

                #endregion

                #region PAN

                // PAN document name goes to slot 3, matching the "PAN" key added third.
                lCMSFile[3].RemoteFileName = lDistributorship.cms_distributor_fileinfo?.PANFile;
                uOptPANTalliesWithIDProof.Value = lDistributorship.cms_distributor_fileinfo?.PANTalliesWithIDProof;
                uOptPANSignedAndStamped.Value = lDistributorship.cms_distributor_fileinfo?.PANSignedAndStamped;

                #endregion

                #region GST

                // GST certificate name goes to slot 4, matching the "GST_CERTIFICATE" key.
                lCMSFile[4].RemoteFileName = lDistributorship.cms_distributor_fileinfo?.GSTCertificateFile;
                uOptGSTCertificateTalliesWithIDProof.Value =
                    lDistributorship.cms_distributor_fileinfo?.GSTCertificateTalliesWithIDProof;
                uOptGSTCertificateSignedAndStamped.Value =
                    lDistributorship.cms_distributor_fileinfo?.GSTCertificateSignedAndStamped;

                #endregion

                #region Pesticide License

                lCMSFile[5].RemoteFileName = lDistributorship.cms_distributor_fileinfo?.PesticideLicenseFile;
                uOptPesticideLicenseTalliesWithIDProof.Value =
                    lDistributorship.cms_distributor_fileinfo?.PesticideLicenseTalliesWithIDProof;
                uOptIsPesticideLicenseValidFromDate.Value =
                    lDistributorship.cms_distributor_fileinfo?.IsPesticideLicenseValidFromDate;
                uOptPesticideLicenseRenewalAppCollected.Value =
                    lDistributorship.cms_distributor_fileinfo?.PesticideLicenseRenewalAppCollected;
                uOptPesticideLicenseSignedAndStamped.Value =
                    lDistributorship.cms_distributor_fileinfo?.PesticideLicenseSignedAndStamped;
                // The renewal document goes to slot 6, separate from the licence itself in slot 5.
                lCMSFile[6].RemoteFileName = lDistributorship.cms_distributor_fileinfo?.PesticideLicenseRenewalFile;

                #endregion

                #region Bank Certificate

                // Bank statement name goes to slot 7, matching the "BANK_STATEMENT" key.
                lCMSFile[7].RemoteFileName = lDistributorship.cms_distributor_fileinfo?.BankStatementFile;
                uOptBankStatementTalliesWithIDProof.Value =
                    lDistributorship.cms_distributor_fileinfo?.BankStatementTalliesWithIDProof;
                uOptBankStatementForLast3Months.Value =
                    lDistributorship.cms_distributor_fileinfo?.BankStatementForLast3Months;
                uOptBankStatementSignificantTransaction.Value =
                    lDistributorship.cms_distributor_fileinfo?.BankStatementSignificantTransaction;
                uOptBankStatementSignedAndStamped.Value =
                    lDistributorship.cms_distributor_fileinfo?.BankStatementSignedAndStamped;

                #endregion

                #region Security Indemnity Bond

                uOptSecurityDepositeCollected.Value =
                    lDistributorship.cms_distributor_fileinfo?.SecurityDepositeCollected;
                // Unlike the amounts in the banking region, a null deposit amount sets Text to
                // null rather than "".
                uTxtSecurityDepositeAmount.Text = (lDistributorship.cms_distributor_fileinfo?.SecurityDepositeAmount == null) ? null : lDistributorship.cms_distributor_fileinfo?.SecurityDepositeAmount?.ToString("#0.00");

                #endregion

                #region SELRADEX
                
                // Only the section for the record's own company is read, and this one also for a
                // reinstatement (a company-2 customer sent back as company 1), whose group it shows.
                // The controls of the other company's group are left at their defaults.
                if (lDistributorship.CompanyId == 2 || lDistributorship.IsReinstatement)
                {
                    // Every value comes through ?., so a missing SELRADEX checklist record leaves
                    // these options null even when this branch runs.
                    uOptSELRADEXFilledupPage1MandetoryFields.Value =
                        lDistributorship.cms_distributor_selradex?.FilledupPage1MandetoryFields;
                    uOptSELRADEXFilledupPage2MandetoryFields.Value =
                        lDistributorship.cms_distributor_selradex?.FilledupPage2MandetoryFields;
                    uOptSELRADEXFilledupPage3MandetoryFields.Value =
                        lDistributorship.cms_distributor_selradex?.FilledupPage3MandetoryFields;
                    uOptSELRADEXFilledupPage4MandetoryFields.Value =
                        lDistributorship.cms_distributor_selradex?.FilledupPage4MandetoryFields;
                    uOptSELRADEXFilledupPage6MandetoryFields.Value =
                        lDistributorship.cms_distributor_selradex?.FilledupPage6MandetoryFields;

                    uOptSELRADEXRepresentativeSignatureOnPage1.Value =
                        lDistributorship.cms_distributor_selradex?.RepresentativeSignatureOnPage1;
                    uOptSELRADEXRepresentativePhotographOnPage1.Value =
                        lDistributorship.cms_distributor_selradex?.RepresentativePhotographOnPage1;

                    uOptSELRADEXRepresentativeSignatureOnPage6.Value =
                        lDistributorship.cms_distributor_selradex?.RepresentativeSignatureOnPage6;

                    // Slots 9 and 10 receive the SELRADEX blank cheque and full form only inside
                    // this branch. For a company-1 record that is not a reinstatement they keep no
                    // remote name.
                    lCMSFile[9].RemoteFileName = lDistributorship.cms_distributor_selradex?.BlankChequeFile;
                    uOptSELRADEXBlankCheque3Leaf.Value = lDistributorship.cms_distributor_selradex?.BlankCheque3Leaf;
                    uTxtSELRADEXBankNameOfBlankCheque.Text =
                        lDistributorship.cms_distributor_selradex?.BankNameOfBlankCheque;
                    uOptSELRADEXBlankChequeNonCooperativeBank.Value =
                        lDistributorship.cms_distributor_selradex?.BlankChequeNonCooperativeBank;
                    uOptSELRADEXBlankChequeValidSignature.Value =
                        lDistributorship.cms_distributor_selradex?.BlankChequeValidSignature;
                    uOptSELRADEXBlankChequeContainsNoDate.Value =
                        lDistributorship.cms_distributor_selradex?.BlankChequeContainsNoDate;
                    uOptSELRADEXBlankChequeIsNoCrossed.Value =
                        lDistributorship.cms_distributor_selradex?.BlankChequeIsNoCrossed;

                    lCMSFile[10].RemoteFileName =
                        lDistributorship.cms_distributor_selradex?.FullFormFile; //CompanyID=2 is for SELRADEX

                }

                // This branch tests CompanyId alone, so a reinstated record with CompanyId 1 fills
                // both groups' controls, though the visibility step below shows only the SELRADEX
                // group.
                if (lDistributorship.CompanyId == 1)
                {
                    uOptELVOVELFilledupPage1MandetoryFields.Value =
                        lDistributorship.cms_distributor_elvovel?.FilledupPage1MandetoryFields;
                    uOptELVOVELFilledupPage2MandetoryFields.Value =
                        lDistributorship.cms_distributor_elvovel?.FilledupPage2MandetoryFields;
                    uOptELVOVELFilledupPage3MandetoryFields.Value =
                        lDistributorship.cms_distributor_elvovel?.FilledupPage3MandetoryFields;
                    uOptELVOVELFilledupPage4MandetoryFields.Value =
                        lDistributorship.cms_distributor_elvovel?.FilledupPage4MandetoryFields;
                    uOptELVOVELFilledupPage6MandetoryFields.Value =
                        lDistributorship.cms_distributor_elvovel?.FilledupPage6MandetoryFields;
                    uOptELVOVELRepresentativeSignatureOnPage1.Value =
                        lDistributorship.cms_distributor_elvovel?.RepresentativeSignatureOnPage1;
                    uOptELVOVELRepresentativePhotographOnPage1.Value =
                        lDistributorship.cms_distributor_elvovel?.RepresentativePhotographOnPage1;
                    uOptELVOVELRepresentativeSignatureOnPage6.Value =
                        lDistributorship.cms_distributor_elvovel?.RepresentativeSignatureOnPage6;

                    // Slots 11 and 12 take the ELVOVEL blank cheque and full form, and are set
                    // only when CompanyId is 1.
                    lCMSFile[11].RemoteFileName = lDistributorship.cms_distributor_elvovel?.BlankChequeFile;
                    uOptELVOVELBlankCheque3Leaf.Value = lDistributorship.cms_distributor_elvovel?.BlankCheque3Leaf;
                    uTxtELVOVELBankNameOfBlankCheque.Text =
                        lDistributorship.cms_distributor_elvovel?.BankNameOfBlankCheque;
                    uOptELVOVELBlankChequeNonCooperativeBank.Value =
                        lDistributorship.cms_distributor_elvovel?.BlankChequeNonCooperativeBank;
                    uOptELVOVELBlankChequeValidSignature.Value =
                        lDistributorship.cms_distributor_elvovel?.BlankChequeValidSignature;
                    uOptELVOVELBlankChequeContainsNoDate.Value =
                        lDistributorship.cms_distributor_elvovel?.BlankChequeContainsNoDate;
                    uOptELVOVELBlankChequeIsNoCrossed.Value =
                        lDistributorship.cms_distributor_elvovel?.BlankChequeIsNoCrossed;

                    lCMSFile[12].RemoteFileName =
                        lDistributorship.cms_distributor_elvovel?.FullFormFile; //CompanyID=1 is for ELVOVEL
                }
                // Exactly one group is shown in each handled case. A reinstatement shows SELRADEX
                // and keeps its designer position. Otherwise company 2 shows SELRADEX and company
                // 1 shows ELVOVEL, each moved to the same rectangle. A record that is neither a
                // reinstatement nor company 1 or 2 matches no branch, so both groups keep their
                // designer visibility.
                if (lDistributorship.IsReinstatement)
                {
                    uGrpBoxSELRADEX.Visible = true;
                    uGrpBoxELVOVEL.Visible = false;
                }
                else if (lDistributorship.IsReinstatement == false && lDistributorship.CompanyId == 2)
                {
                    uGrpBoxSELRADEX.Visible = true;
                    uGrpBoxELVOVEL.Visible = false;
                    // SetBounds takes x, y, width and height. The group is placed 7 pixels from
                    // the left and top of its container, 486 wide and 436 high. The ELVOVEL branch
                    // uses the same rectangle, so whichever group is shown sits in one spot.
                    uGrpBoxSELRADEX.SetBounds(7, 7, 486, 436);
                   
                }
                else  if (lDistributorship.IsReinstatement == false && lDistributorship.CompanyId == 1)
                {
                    uGrpBoxSELRADEX.Visible = false;
                    uGrpBoxELVOVEL.Visible = true;
                    uGrpBoxELVOVEL.SetBounds(7, 7, 486, 436);
                }

                #endregion

                #endregion

                #region Credit Limit Info

                // Both credit figures use "#0.00" when present. They set Text to null when the
                // value is absent or the credit-limit record is missing.
                uTxtProposedBusinessVolume.Text =
                    (lDistributorship.cms_distributor_creditlimitinfo?.ProposedBusinessPlan == null)
                        ? null
                        : lDistributorship.cms_distributor_creditlimitinfo?.ProposedBusinessPlan?.ToString("#0.00");
                uTxtRequiredCreditLimit.Text =
                    (lDistributorship.cms_distributor_creditlimitinfo?.ProposedLimit == null)
                        ? null
                        : lDistributorship.cms_distributor_creditlimitinfo?.ProposedLimit?.ToString("#0.00");
                uTxtRequesterJustification.Text =
                    lDistributorship.cms_distributor_creditlimitinfo?.RequesterJustification;

                #endregion

                #region Pesticide Expereince

                // Rows are projected into DistributorshipPesticidesExp objects and materialised
                // with ToList. VintageOfRelationship and ApproximateTurnoverLastYear are read with
                // .Value, so a row with either one null throws InvalidOperationException and ends
                // the rest of the load. The collection is used without ?., so it must not be null.
                lDistributorshipPesticidesExp = lDistributorship.cms_distributor_pesticides_exp
                    .Select(r => new DistributorshipPesticidesExp
                    {
                        CompanyName = r.CompanyName,
                        VintageOfRelationship = r.VintageOfRelationship.Value,
                        KeyProductsSoldLastYear = r.KeyProductsSoldLastYear,
                        ApproximateTurnoverLastYear = r.ApproximateTurnoverLastYear.Value
                    }).ToList();

                // The grid is bound to the very list held in the field, then DataBind applies it.
                // The same field-then-bind pattern repeats for each grid below.
                ugPesticideExp.DataSource = lDistributorshipPesticidesExp;
                ugPesticideExp.DataBind();

                #endregion

                #region Micronutrients Expereince
                // Same projection as the pesticide experience, with the same requirement that
                // vintage and turnover are non-null in every row.
                lDistributorshipMicronutrientsExp = lDistributorship.cms_distributor_micronutrients_exp
                    .Select(r => new DistributorshipMicronutrientsExp
                    {
                        CompanyName = r.CompanyName,
                        VintageOfRelationship = r.VintageOfRelationship.Value,
                        KeyProductsSoldLastYear = r.KeyProductsSoldLastYear,
                        ApproximateTurnoverLastYear = r.ApproximateTurnoverLastYear.Value
                    }).ToList();

                ugMicronutrientExp.DataSource = lDistributorshipMicronutrientsExp;
                ugMicronutrientExp.DataBind();
                #endregion

                #region Market / Region Expereince

                // ApproximateTurnover and NoOfRetailers are read with .Value, so every market row
                // needs both.
                lDistributorshipMarketExp = lDistributorship.cms_distributor_market_exp
                    .Select(r => new DistributorshipMarketExp
                    {
                        MarketOrRegionName = r.MarketOrRegionName,
                        ApproximateTurnover = r.ApproximateTurnover.Value,
                        NoOfRetailers = r.NoOfRetailers.Value,
                        NameOfKeyRetailers = r.NameOfKeyRetailers
                    }).ToList();

                ugMarketExp.DataSource = lDistributorshipMarketExp;
                ugMarketExp.DataBind();

                #endregion

                #region Crop Cultivated

                // Only ApproximateVolumeInMT is unwrapped here, while ApproximateArea is copied as
                // it is.
                lDistributorshipCropsCultivated = lDistributorship.cms_distributor_crops_cultivated
                    .Select(r => new DistributorshipCropsCultivated()
                    {
                        TypeName = r.TypeName,
                        Crop = r.Crop,
                        ApproximateArea = r.ApproximateArea,
                        ApproximateVolumeInMT = r.ApproximateVolumeInMT.Value
                    }).ToList();

                ugCropCultivated.DataSource = lDistributorshipCropsCultivated;
                ugCropCultivated.DataBind();

                #endregion

                #region Herbicides Sold

                // One crops-sold collection is split across four grids by exact string equality
                // between each row's Category and the grid's own Text. A row whose category
                // matches none of the four texts appears in no grid. Because the filter runs
                // before the projection, only matched rows have ApproximateVolumeInMT unwrapped,
                // so a null volume in an unmatched row does not throw.
                lDistributorshipHerbicidesSold = lDistributorship.cms_distributor_crops_sold.Where(r =>
                        r.Category == ugHerbicidesSold.Text)
                    .Select(r => new DistributorshipCropsSold()
                    {
                        Category = r.Category,
                        Molecules = r.Molecules,
                        Crops = r.Crops,
                        KeyBrands = r.KeyBrands,
                        ApproximateVolumeInMT = r.ApproximateVolumeInMT.Value
                    }).ToList();

                // Each of the four grids gets its own list field, built fresh from the same source
                // collection.
                ugHerbicidesSold.DataSource = lDistributorshipHerbicidesSold;
                ugHerbicidesSold.DataBind();

                #endregion

                #region Fungicides Sold

                // Same category filter, keyed on the fungicides grid's Text.
                lDistributorshipFungicidesSold = lDistributorship.cms_distributor_crops_sold.Where(r =>
                        r.Category == ugFungicidesSold.Text)
                    .Select(r => new DistributorshipCropsSold()
                    {
                        Category = r.Category,
                        Molecules = r.Molecules,
                        Crops = r.Crops,
                        KeyBrands = r.KeyBrands,
                        ApproximateVolumeInMT = r.ApproximateVolumeInMT.Value
                    }).ToList();

                ugFungicidesSold.DataSource = lDistributorshipFungicidesSold;
                ugFungicidesSold.DataBind();

                #endregion

                #region Pesticides Sold

                // Same category filter, keyed on the pesticides grid's Text.
                lDistributorshipPesticidesSold = lDistributorship.cms_distributor_crops_sold.Where(r =>
                        r.Category == ugPesticidesSold.Text)
                    .Select(r => new DistributorshipCropsSold()
                    {
                        Category = r.Category,
                        Molecules = r.Molecules,
                        Crops = r.Crops,
                        KeyBrands = r.KeyBrands,
                        ApproximateVolumeInMT = r.ApproximateVolumeInMT.Value
                    }).ToList();

                ugPesticidesSold.DataSource = lDistributorshipPesticidesSold;
                ugPesticidesSold.DataBind();
                #endregion

                #region Micronutrients Sold

                // Same category filter, keyed on the micronutrients grid's Text.
                lDistributorshipMicronutrientsSold = lDistributorship.cms_distributor_crops_sold.Where(r =>
                        r.Category == ugMicronutrientsSold.Text)
                    .Select(r => new DistributorshipCropsSold()
                    {
                        Category = r.Category,
                        Molecules = r.Molecules,
                        Crops = r.Crops,
                        KeyBrands = r.KeyBrands,
                        ApproximateVolumeInMT = r.ApproximateVolumeInMT.Value
                    }).ToList();

                ugMicronutrientsSold.DataSource = lDistributorshipMicronutrientsSold;
                ugMicronutrientsSold.DataBind();

                #endregion

                #region Sales Plan

                // Category and Product are read through selradex_product_master and its category
                // without ?., so each plan row needs a linked product with a linked category.
                // ProductID and both yearly quantities are unwrapped with .Value and must be set.
                lDistributorshipSalesPlan = lDistributorship.cms_distributor_sales_plan
                    .Select(r => new DistributorshipSalesPlan()
                    {
                        Category = r.selradex_product_master.selradex_product_category_master.Name,
                        ProductId = r.ProductID.Value,
                        Product = r.selradex_product_master.Name,
                        QuantityYear1 = r.Year1QuantityInMT.Value,
                        QuantityYear2 = r.Year2QuantityInMT.Value
                    }).ToList();

                ugCommingYearSalesPlan.DataSource = lDistributorshipSalesPlan;
                ugCommingYearSalesPlan.DataBind();

                #endregion

            }
        }
    }
}
