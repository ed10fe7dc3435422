/*
 * Fills the distributorship view form when it loads. Active districts, states, products and
 * employees of type id 1 are bound to the combos first, and ten document slots are registered in
 * lCMSFile. When an Id is set, the saved header record is fetched and copied into the form. Each
 * scalar field goes to its matching editor, and each document slot gets its stored remote file
 * name. The representative hierarchy is resolved and the authorized person's photo is downloaded.
 * The child collections are then projected into the form's list fields and bound to the grids. The
 * combos are bound before the record's IDs are assigned, so those IDs can match an item.
 */
using Infragistics.Win;
using Infragistics.Win.UltraWinGrid;
using Infragistics.Win.UltraWinListView;
using Infragistics.Win.UltraWinTabControl;
using SS.ServerData;
using SS.Services;
using SS.Utils;
using System;
using System.Collections.Generic;
using System.Drawing;
using System.IO;
using System.Linq;
using System.Net;
using System.Windows.Forms;

namespace CMS
{
    public partial class DistributorInformationViewForm : BaseForm
    {
        /// <summary>
        /// Handles the form's Load event. With no Id it leaves the form with lookups, placeholders
        /// and empty document slots only. With an Id whose record is not found it does the same,
        /// because every copy step sits inside the null check.
        /// </summary>
        private void ManageDistributorshipEditorForm_Load(object sender, EventArgs e)
        {
            // A placeholder with ID 0 is inserted at index 0 so that SelectedIndex 0 shows a
            // neutral prompt. A saved district ID assigned later replaces it.
            List<evsaro_district_master> lDistrict = DistrictService.GetAllActive();
            lDistrict.Insert(0, new evsaro_district_master { ID = 0, Name = "--Please Select--" });
            uCmbPostalAddressDistrict.DataSource = lDistrict;
            uCmbPostalAddressDistrict.DisplayMember = "Name";
            uCmbPostalAddressDistrict.ValueMember = "ID";
            uCmbPostalAddressDistrict.DataBind();
            uCmbPostalAddressDistrict.SelectedIndex = 0;

            // The state list gets no placeholder row and no SelectedIndex here. A new form
            // therefore starts on whatever the combo shows by default, and a loaded record sets
            // the state through Value below.
            List<evsaro_state_master> lState = StateService.GetAllActive();
            uCmbPostalAddressState.DataSource = lState;
            uCmbPostalAddressState.DisplayMember = "Name";
            uCmbPostalAddressState.ValueMember = "ID";
            uCmbPostalAddressState.DataBind();

            // The product list uses the same placeholder row with ID 0 as the district list. It is
            // selected at once, so the product combo starts on the prompt.
            List<evsaro_product_master> lProduct = ProductService.GetAllActive();
            lProduct.Insert(0, new evsaro_product_master { ID = 0, Name = "--Please Select--" });
            uCmbProducts.DataSource = lProduct;
            uCmbProducts.DisplayMember = "Name";
            uCmbProducts.ValueMember = "ID";
            uCmbProducts.DataBind();
            uCmbProducts.SelectedIndex = 0;

            // The first combo of the representative hierarchy takes the list for employee type id
            // 1, headed by a placeholder with ID 0. Its value is overwritten further down when the
            // record names a junior representative.
            List<Executive> lGIC = EmployeeService.GetAllActiveByEmployeeTypeId(1);
            lGIC.Insert(0, new Executive { ID = 0, Name = "--Please Select--" });
            uCmbGIC.DataSource = lGIC;
            uCmbGIC.DisplayMember = "Name";
            uCmbGIC.ValueMember = "ID";
            uCmbGIC.DataBind();
            uCmbGIC.SelectedIndex = 0;

            // Later code reaches these slots by position: 0 is the photo, 1 to 8 are the proof and
            // bank documents in the order added, and 9 is the full form. Reordering or inserting
            // an Add call shifts every index used below. The indexes also assume these ten are the
            // first entries in lCMSFile.
            lCMSFile.Add(new CMSFile { Key = "AUTHORIZED_PERSON_PHOTO" });
            lCMSFile.Add(new CMSFile { Key = "ID_PROOF" });
            lCMSFile.Add(new CMSFile { Key = "SEEDS_LICENSE_RENEWAL" });
            lCMSFile.Add(new CMSFile { Key = "ADDRESS_PROOF" });
            lCMSFile.Add(new CMSFile { Key = "PAN" });
            lCMSFile.Add(new CMSFile { Key = "GST_CERTIFICATE" });
            lCMSFile.Add(new CMSFile { Key = "SEED_LICENSE" });
            lCMSFile.Add(new CMSFile { Key = "BANK_STATEMENT" });
            lCMSFile.Add(new CMSFile { Key = "BLANK_CHEQUE" });
            lCMSFile.Add(new CMSFile { Key = "FULL_FORM" });

            if (this.Id.HasValue)
            {
                // When GetById returns null, nothing below runs and all editors keep their empty
                // or placeholder state. No message is shown.
                cms_distributorship_header list = DistributorshipService.GetById(this.Id.Value);
                if (list != null)
                {
                    uTxtOrganizationName.Text = list.OrganizationName;
                    uOptTypeOfLocation.Value = list.TypeOfLocation;
                    uTxtPostalAddressStreet.Text = list.PostalAddressStreet;
                    uTxtPostalAddressPO.Text = list.PostalAddressPO;
                    // District and state are set through Value, which works only because the
                    // combos were bound to their ID lists above. An ID with no matching item will
                    // not select a row.
                    uCmbPostalAddressDistrict.Value = list.PostalAddressDistrictID;
                    uCmbPostalAddressState.Value = list.PostalAddressStateID;
                    uTxtPostalAddressPIN.Text = list.PostalAddressPIN;
                    uOptNatureOfEntity.Value = list.NatureOfEntity;
                    uTxtOtherNatureOfEntity.Text = list.OtherNatureOfEntity;

                    uTxtRepresentativeName.Text = list.RepresentativeName;
                    uOptRepresentativeType.Value = list.RepresentativeType;
                    uTxtOfficeNo.Text = list.OfficeNo;
                    uTxtResidenceNo.Text = list.ResidenceNo;
                    uTxtMobileNo.Text = list.MobileNo;
                    uTxtWhatsAppNo.Text = list.WhatsAppNo;
                    uTxtEmail.Text = list.Email;
                    uOptCommunicationMode.Value = list.CommunicationMode;

                    uTxtPANNo.Text = list.PANNo;

                    uOptHasRegisteredGST.Value = list.HasRegisteredGST;
                    uOptHasCompositeGST.Value = list.HasCompositeGST;
                    uTxtGSTNo.Text = list.GSTNo;

                    // A stored date is shown as day/month/year, so 5 March of some year becomes
                    // 05/03/yyyy. With no date, an underscore pattern of the same shape is written
                    // instead of an empty string.
                    uTxtSeedLicenseValidUpto.Text = list.SeedLicenseValidUpto.HasValue
                        ? list.SeedLicenseValidUpto.Value.ToString("dd/MM/yyyy")
                        : "__/__/____";

                    uTxtSeedLicenseNo.Text = list.SeedLicenseNo;
                    uTxtSeedLicenseIssuedBy.Text = list.SeedLicenseIssuedBy;

                    // The photo slot keeps the full remote name, and its text box also shows that
                    // full value. The other document text boxes below show only one segment of the
                    // path.
                    lCMSFile[0].RemoteFileName = list.AuthorizedPersonPhoto;
                    uTxtAuthorizedPersonPhoto.Text = list.AuthorizedPersonPhoto;
                    uTxtAuthorizedPersonName.Text = list.AuthorizedPersonName;
                    uOptAuthorizedPersonGender.Value = list.AuthorizedPersonGender;
                    uOptAuthorizedPersonRelationship.Value = list.AuthorizedPersonRelationship;

                    uTxtYearOfEstablishment.Text = list.YearOfEstablishment;
                    // A null dealing-years value becomes an empty box rather than the text of a
                    // null. Otherwise the number is written with default formatting.
                    uTxtSeedsDealingYears.Text = list.SeedsDealingYears == null ? string.Empty : list.SeedsDealingYears.ToString();
                    uOptIsExistingDistributorOfFieldCrops.Value = list.IsExistingDistributorOfFieldCrops;
                    uOptIsExistingDistributorOfVegetable.Value = list.IsExistingDistributorOfVegetable;
                    uOptHasOtherAgricultureBusiness.Value = list.HasOtherAgricultureBusiness;

                    // These nullable flags are compared with true, so a saved application with a
                    // null dealing flag shows the box unchecked.
                    uChkIsDealingInFartilizer.Checked = list.IsDealingInFartilizer == true;
                    uTxtFartilizerDistributorOf.Text = list.FartilizerDistributorOf;
                    uChkIsDealingInPesticides.Checked = list.IsDealingInPesticides == true;
                    uTxtPesticidesDistributorOf.Text = list.PesticidesDistributorOf;
                    uChkIsDealingInOthers.Checked = list.IsDealingInOthers == true;
                    uTxtOthersDistributorOf.Text = list.OthersDistributorOf;

                    uOptHasNonAgricultureBusiness.Value = list.HasNonAgricultureBusiness;
                    uTxtNonAgricultureBusinessOverview.Text = list.NonAgricultureBusinessOverview;
                    uTxtAreaOfOperation.Text = list.AreaOfOperation;

                    uTxtPreferredTransporterOrCourier.Text = list.PreferredTransporterOrCourier;
                    uTxtSuggestion.Text = list.Suggestion;

                    uTxtPrimaryBankName.Text = list.PrimaryBankName;
                    uTxtPrimaryBranchNameWithAddress.Text = list.PrimaryBranchNameWithAddress;
                    uTxtPrimaryIFSCode.Text = list.PrimaryIFSCode;
                    uTxtPrimaryAccountNo.Text = list.PrimaryAccountNo;
                    uOptPrimaryAccountType.Value = list.PrimaryAccountType;
                    uOptHasCCODBankFacility.Value = list.HasCCODBankFacility;
                    uTxtCCODBankName.Text = list.CCODBankName;
                    uTxtCCODBranchNameWithAddress.Text = list.CCODBranchNameWithAddress;
                    // Money-like decimals use the format "#0.00", which keeps at least one integer
                    // digit and exactly two decimals. For example, 12.5 becomes "12.50" and 0.5
                    // becomes "0.50". A null value leaves the box empty.
                    uTxtCCODLimitInLakhs.Text = list.CCODLimitInLakhs == null ? string.Empty : list.CCODLimitInLakhs.Value.ToString("#0.00");
                    uTxtSecurityDeposite.Text = list.SecurityDeposite == null ? string.Empty : list.SecurityDeposite.Value.ToString("#0.00");
                    uOptPaidThrough.Value = list.PaidThrough;
                    uTxtChequeNo.Text = list.ChequeNo;

                    uOptIsOfficeOwnedByDistributor.Value = list.IsOfficeOwnedByDistributor;
                    uTxtApproxOfficeSize.Text = list.ApproxOfficeSize;
                    uTxtOfficeAddress.Text = list.OfficeAddress;

                    uOptIsGodownOwnedByDistributor.Value = list.IsGodownOwnedByDistributor;
                    uTxtApproxGodownSize.Text = list.ApproxGodownSize;
                    uTxtGodownAddress.Text = list.GodownAddress;

                    // Counts are written with plain ToString, so 7 shows as "7". A null count
                    // leaves the text box empty instead of showing zero.
                    uTxtNumberOfEmployees.Text = list.NumberOfEmployees == null ? string.Empty : list.NumberOfEmployees.Value.ToString();

                    uOptHas2Wheelers.Value = list.Has2Wheelers;
                    uTxtNoOf2Wheelers.Text = list.NoOf2Wheelers == null ? string.Empty : list.NoOf2Wheelers.Value.ToString();
                    uOptUsedFor2Wheelers.Value = list.UsedFor2Wheelers;

                    uOptHas4Wheelers.Value = list.Has4Wheelers;
                    uTxtNoOf4Wheelers.Text = list.NoOf4Wheelers == null ? string.Empty : list.NoOf4Wheelers.Value.ToString();
                    uOptUsedFor4Wheelers.Value = list.UsedFor4Wheelers;

                    uOptHasLandPercel.Value = list.HasLandPercel;
                    uOptHasHouseProperty.Value = list.HasHouseProperty;

                    // These option sets mirror the verification checklist saved with the record.
                    // Each receives the stored value directly, with no conversion.
                    uOptFilledupPage1MandetoryFields.Value = list.FilledupPage1MandetoryFields;
                    uOptFilledupPage2MandetoryFields.Value = list.FilledupPage2MandetoryFields;
                    uOptFilledupPage3MandetoryFields.Value = list.FilledupPage3MandetoryFields;
                    uOptFilledupPage4MandetoryFields.Value = list.FilledupPage4MandetoryFields;
                    uOptFilledupPage6MandetoryFields.Value = list.FilledupPage6MandetoryFields;
                    uOptRepresentativeSignatureOnPage1.Value = list.RepresentativeSignatureOnPage1;
                    uOptRepresentativePhotographOnPage1.Value = list.RepresentativePhotographOnPage1;
                    uOptRepresentativeSignatureOnPage6.Value = list.RepresentativeSignatureOnPage6;

                    uOptIDProofType.Value = list.IDProofType;
                    // Storing the remote name in the slot as well as in the text box lets later
                    // code work with the full remote path. The box itself shows only a short name.
                    lCMSFile[1].RemoteFileName = list.IDProofFile;
                    // The displayed name is the third segment of the path split on '/', so a
                    // stored "a/b/c.pdf" shows "c.pdf". A stored name with fewer than two slashes
                    // would make index 2 fall outside the array and throw during load. An empty or
                    // null name shows nothing. The same pattern repeats for each document below.
                    uTxtIDProofFile.Text = !string.IsNullOrEmpty(lCMSFile[1].RemoteFileName)
                        ? lCMSFile[1].RemoteFileName.Split("/".ToCharArray())[2]
                        : string.Empty;
                    uOptIDProofTalliesWIthPAN.Value = list.IDProofTalliesWIthPAN;
                    uOptIDProofSignedAndStamped.Value = list.IDProofSignedAndStamped;

                    uOptSeedsLicenseRenewalApplied.Value = list.SeedsLicenseRenewalApplied;
                    // Slot 2 holds the seeds license renewal document. Its text box is filled the
                    // same way as the ID proof above.
                    lCMSFile[2].RemoteFileName = list.SeedsLicenseRenewalFile;
                    uTxtSeedsLicenseRenewalFile.Text = !string.IsNullOrEmpty(lCMSFile[2].RemoteFileName)
                        ? lCMSFile[2].RemoteFileName.Split("/".ToCharArray())[2]
                        : string.Empty;

                    uOptAddressProofType.Value = list.AddressProofType;
                    lCMSFile[3].RemoteFileName = list.AddressProofFile;
                    uTxtAddressProofFile.Text = !string.IsNullOrEmpty(lCMSFile[3].RemoteFileName)
                        ? lCMSFile[3].RemoteFileName.Split("/".ToCharArray())[2]
                        : string.Empty;
                    uOptAddressProofTalliesWithIDProof.Value = list.AddressProofTalliesWithIDProof;
                    uOptAddressProofTalliesWIthPAN.Value = list.AddressProofTalliesWIthPAN;
                    uOptAddressProofSignedAndStamped.Value = list.AddressProofSignedAndStamped;

                    // Slot 4 holds the PAN document. It has no separate type option, unlike the ID
                    // and address proofs.
                    lCMSFile[4].RemoteFileName = list.PANFile;
                    uTxtPANFile.Text = !string.IsNullOrEmpty(lCMSFile[4].RemoteFileName)
                        ? lCMSFile[4].RemoteFileName.Split("/".ToCharArray())[2]
                        : string.Empty;
                    uOptPANTalliesWithIDProof.Value = list.PANTalliesWithIDProof;
                    uOptPANSignedAndStamped.Value = list.PANSignedAndStamped;

                    lCMSFile[5].RemoteFileName = list.GSTCertificateFile;
                    uTxtGSTCertificateFile.Text = !string.IsNullOrEmpty(lCMSFile[5].RemoteFileName)
                        ? lCMSFile[5].RemoteFileName.Split("/".ToCharArray())[2]
                        : string.Empty;
                    uOptGSTCertificateTalliesWithIDProof.Value = list.GSTCertificateTalliesWithIDProof;
                    uOptGSTCertificateSignedAndStamped.Value = list.GSTCertificateSignedAndStamped;

                    lCMSFile[6].RemoteFileName = list.SeedLicenseFile;
                    uTxtSeedLicenseFile.Text = !string.IsNullOrEmpty(lCMSFile[6].RemoteFileName)
                        ? lCMSFile[6].RemoteFileName.Split("/".ToCharArray())[2]
                        : string.Empty;
                    uOptSeedLicenseTalliesWithIDProof.Value = list.SeedLicenseTalliesWithIDProof;
                    uOptIsSeedLicenseValidFromDate.Value = list.IsSeedLicenseValidFromDate;
                    uOptSeedLicenseRenewalAppCollected.Value = list.SeedLicenseRenewalAppCollected;
                    uOptSeedLicenseSignedAndStamped.Value = list.SeedLicenseSignedAndStamped;

                    lCMSFile[7].RemoteFileName = list.BankStatementFile;
                    uTxtBankStatementFile.Text = !string.IsNullOrEmpty(lCMSFile[7].RemoteFileName)
                        ? lCMSFile[7].RemoteFileName.Split("/".ToCharArray())[2]
                        : string.Empty;
                    uOptBankStatementTalliesWithIDProof.Value = list.BankStatementTalliesWithIDProof;
                    uOptBankStatementForLast3Months.Value = list.BankStatementForLast3Months;
                    uOptBankStatementSignificantTransaction.Value = list.BankStatementSignificantTransaction;
                    uOptBankStatementSignedAndStamped.Value = list.BankStatementSignedAndStamped;

                    // Slot 8 holds the blank cheque file. Its five checklist flags follow the file
                    // name rather than coming before it.
                    lCMSFile[8].RemoteFileName = list.BlankChequeFile;
                    uTxtBlankChequeFile.Text = !string.IsNullOrEmpty(lCMSFile[8].RemoteFileName)
                        ? lCMSFile[8].RemoteFileName.Split("/".ToCharArray())[2]
                        : string.Empty;

                    uOptBlankCheque3Leaf.Value = list.BlankCheque3Leaf;
                    uOptBlankChequeNonCooperativeBank.Value = list.BlankChequeNonCooperativeBank;
                    uOptBlankChequeValidSignature.Value = list.BlankChequeValidSignature;
                    uOptBlankChequeContainsNoDate.Value = list.BlankChequeContainsNoDate;
                    uOptBlankChequeIsNoCrossed.Value = list.BlankChequeIsNoCrossed;

                    uOptSecurityDepositeCollected.Value = list.SecurityDepositeCollected;
                    // The collected security deposit amount uses the same two-decimal format as
                    // the deposit field above. For example, 2500 shows as "2500.00".
                    uTxtSecurityDepositeAmount.Text = list.SecurityDepositeAmount == null ? string.Empty : list.SecurityDepositeAmount.Value.ToString("#0.00");

                    uOptExistingDistributorOfSELRADEX.Value = list.ExistingDistributorOfSELRADEX;
                    uOptExistingNetworkEffect.Value = list.ExistingNetworkEffect;
                    uTxtNearestDistributorsName.Text = list.NearestDistributorsName;
                    uTxtNearestDistributorsDistance.Text = list.NearestDistributorsDistance;
                    uTxtProposedBusinessVolume.Text = list.ProposedBusinessVolume;
                    // The required credit limit also uses "#0.00", so 3 shows as "3.00". A null
                    // value leaves the box empty.
                    uTxtRequiredCreditLimit.Text = list.RequiredCreditLimit == null ? string.Empty : list.RequiredCreditLimit.Value.ToString("#0.00");

                    uTxtRequesterJustification.Text = list.RequesterJustification;

                    // Slot 9, the last registered slot, holds the full scanned form. It uses the
                    // same third-segment display as the other documents.
                    lCMSFile[9].RemoteFileName = list.FullFormFile;
                    uTxtFullFormFile.Text = !string.IsNullOrEmpty(lCMSFile[9].RemoteFileName)
                        ? lCMSFile[9].RemoteFileName.Split("/".ToCharArray())[2]
                        : string.Empty;

                    // The rejection reason is kept on a form property rather than in an editor.
                    this.RejectionReason = list.RejectionReason;

                    // All three hierarchy combos are reset to their first entry before the lookup.
                    // A record with no junior representative, or one whose hierarchy lookup
                    // returns null, therefore shows that first entry in each combo.
                    uCmbGIC.SelectedIndex = uCmbSNR.SelectedIndex = uCmbJNR.SelectedIndex = 0;

                    if (list.JuniorRepresentativeID != null)
                    {
                        // The stored junior representative ID is expanded into its group incharge,
                        // senior and junior IDs. Those IDs drive the three combos by Value, so the
                        // combos show the whole chain from one stored ID.
                        evsaro_uvw_junior_sales_executive lr = EmployeeService.GetEmployeeHierarchyByJunior(list.JuniorRepresentativeID.Value);
                        if (lr != null)
                        {
                            uCmbGIC.Value = lr.GroupInchargeID;
                            uCmbSNR.Value = lr.SeniorID;
                            uCmbJNR.Value = lr.JuniorID;
                        }
                    }

                    // The photo is fetched synchronously on the UI thread while the form loads.
                    // A network error or non-image response leaves the photo box empty, and the
                    // grids bound after this point are still filled.
                    if (!string.IsNullOrEmpty(lCMSFile[0].RemoteFileName))
                    {
                        // The request URL is the configured storage value followed directly by the
                        // remote name, with no separator added. For example, "base/" plus
                        // "p/q.jpg" gives "base/p/q.jpg", so the configured value must end with
                        // whatever separator the stored names need.
                        String url = ConfigurationService.GetValueByKey("CMS_IMAGE_STORAGE");
                        try
                        {
                            // A WebException from a failed request or an error status is
                            // swallowed. An ArgumentException from Image.FromStream when the
                            // response is not an image is swallowed as well. Either way the
                            // picture box keeps its previous image, and loading continues with the
                            // grids.
                            WebRequest request = WebRequest.Create(url + lCMSFile[0].RemoteFileName);
                            using (WebResponse response = request.GetResponse())
                            {
                                using (Stream stream = response.GetResponseStream())
                                {
                                    // Image.FromStream needs its stream to stay open for the
                                    // image's lifetime. Copying into a new Bitmap gives the
                                    // picture box an image that stays valid after both using
                                    // blocks close the stream and response.
                                    uPicAuthorizedPersonPhoto.Image = new Bitmap(Image.FromStream(stream));
                                }
                            }
                        }
                        catch (WebException)
                        {
                        }
                        catch (ArgumentException)
                        {
                        }
                    }

                    // Each child row is projected into a grid row type held in a form field, so
                    // later code can work with the bound list. The nullable columns are read with
                    // .Value and no check. A row with a null vintage or turnover therefore throws
                    // InvalidOperationException and stops the rest of the load.
                    lDistributorshipFieldcropsExp = list.cms_distributorship_fieldcrops_exp.Select(r => new DistributorshipFieldcropsExp
                    {
                        CompanyName = r.CompanyName,
                        VintageOfRelationship = r.VintageOfRelationship.Value,
                        KeyProductsSoldLastYear = r.KeyProductsSoldLastYear,
                        ApproxTurnover = r.ApproximateTurnoverLastYear.Value
                    }).ToList();
                    ugFieldcropsExp.DataSource = lDistributorshipFieldcropsExp;
                    ugFieldcropsExp.DataBind();

                    // The vegetable experience rows use the same projection as field crops, with
                    // the same non-null requirement on vintage and turnover.
                    lDistributorshipVegetableExp = list.cms_distributorship_vegetables_exp.Select(r => new DistributorshipVegetableExp
                    {
                        CompanyName = r.CompanyName,
                        VintageOfRelationship = r.VintageOfRelationship.Value,
                        KeyProductsSoldLastYear = r.KeyProductsSoldLastYear,
                        ApproxTurnover = r.ApproximateTurnoverLastYear.Value
                    }).ToList();
                    ugVegetableExp.DataSource = lDistributorshipVegetableExp;
                    ugVegetableExp.DataBind();

                    // Market rows need a non-null turnover and retailer count because both are
                    // read with .Value.
                    lDistributorshipMarketExp = list.cms_distributorship_market_exp.Select(r => new DistributorshipMarketExp
                    {
                        MarketOrRegionName = r.MarketOrRegionName,
                        ApproxTurnover = r.ApproximateTurnover.Value,
                        NoOfRetailers = r.NoOfRetailers.Value,
                        NameOfKeyRetailers = r.NameOfKeyRetailers
                    }).ToList();
                    ugMarketExp.DataSource = lDistributorshipMarketExp;
                    ugMarketExp.DataBind();

                    // Cultivated field crops are split across four grids by comparing each row's
                    // Category with the grid's own Text. A row goes to the paddy grid only when
                    // its category equals ugPaddy.Text exactly, with the same case. A row whose
                    // category matches none of the four captions appears in no grid, and changing
                    // a grid's Text changes which rows it gets.
                    lDistributorshipFieldcropsCultivatedPaddy = list.cms_distributorship_fieldcrops_cultivated.Where(r => r.Category == this.ugPaddy.Text).Select(r => new DistributorshipFieldcropsCultivated
                    {
                        Category = r.Category,
                        TypeName = r.TypeName,
                        KeyVariety = r.KeyVariety,
                        CompaniesOfferingThem = r.CompaniesOfferingThem,
                        ApproxVolume = r.ApproximateVolumeInMT.Value
                    }).ToList();
                    ugPaddy.DataSource = lDistributorshipFieldcropsCultivatedPaddy;
                    ugPaddy.DataBind();

                    // The same category filter is applied against the wheat grid's Text.
                    lDistributorshipFieldcropsCultivatedWheat = list.cms_distributorship_fieldcrops_cultivated.Where(r => r.Category == this.ugWheat.Text).Select(r => new DistributorshipFieldcropsCultivated
                    {
                        Category = r.Category,
                        TypeName = r.TypeName,
                        KeyVariety = r.KeyVariety,
                        CompaniesOfferingThem = r.CompaniesOfferingThem,
                        ApproxVolume = r.ApproximateVolumeInMT.Value
                    }).ToList();
                    ugWheat.DataSource = lDistributorshipFieldcropsCultivatedWheat;
                    ugWheat.DataBind();

                    // The same category filter is applied against the mustard grid's Text.
                    lDistributorshipFieldcropsCultivatedMustard = list.cms_distributorship_fieldcrops_cultivated.Where(r => r.Category == this.ugMustard.Text).Select(r => new DistributorshipFieldcropsCultivated
                    {
                        Category = r.Category,
                        TypeName = r.TypeName,
                        KeyVariety = r.KeyVariety,
                        CompaniesOfferingThem = r.CompaniesOfferingThem,
                        ApproxVolume = r.ApproximateVolumeInMT.Value
                    }).ToList();
                    ugMustard.DataSource = lDistributorshipFieldcropsCultivatedMustard;
                    ugMustard.DataBind();

                    // The same category filter is applied against the maize grid's Text.
                    // ApproxVolume again requires a non-null volume in metric tonnes.
                    lDistributorshipFieldcropsCultivatedMaize = list.cms_distributorship_fieldcrops_cultivated.Where(r => r.Category == this.ugMaize.Text).Select(r => new DistributorshipFieldcropsCultivated
                    {
                        Category = r.Category,
                        TypeName = r.TypeName,
                        KeyVariety = r.KeyVariety,
                        CompaniesOfferingThem = r.CompaniesOfferingThem,
                        ApproxVolume = r.ApproximateVolumeInMT.Value
                    }).ToList();
                    ugMaize.DataSource = lDistributorshipFieldcropsCultivatedMaize;
                    ugMaize.DataBind();

                    // Vegetable crops are bound to a single grid without a category filter. Every
                    // row appears, and each needs a non-null volume.
                    lDistributorshipVegetablecropsCultivated = list.cms_distributorship_vegetablecrops_cultivated.Select(r => new DistributorshipVegetablecropsCultivated
                    {
                        Crops = r.Crops,
                        KeyVariety = r.KeyVariety,
                        KeyBrands = r.KeyBrands,
                        ApproxVolume = r.ApproximateVolumeInMT.Value
                    }).ToList();
                    ugVegetablecrops.DataSource = lDistributorshipVegetablecropsCultivated;
                    ugVegetablecrops.DataBind();

                    // The source column CompanyName is mapped to the grid property Company. Sales
                    // team size and turnover must both be non-null.
                    lDistributorshipCompaniesInArea = list.cms_distributorship_companies_in_area.Select(r => new DistributorshipCompaniesInArea
                    {
                        Company = r.CompanyName,
                        KeyProducts = r.KeyProducts,
                        SalesTeamSize = r.SalesTeamSize.Value,
                        ApproxTurnover = r.ApproxTurnover.Value,
                        ModeOfWork = r.ModeOfWork
                    }).ToList();
                    ugCompaniesInArea.DataSource = lDistributorshipCompaniesInArea;
                    ugCompaniesInArea.DataBind();

                    // Each sales plan row navigates from its product to the product's category to
                    // get the category name. The product and its category must both be present on
                    // the row, or the projection throws. ProductID and both yearly quantities are
                    // read with .Value, so they must be set as well.
                    lDistributorshipSalesPlan = list.cms_distributorship_sales_plan.Select(r => new DistributorshipSalesPlan
                    {
                        Category = r.evsaro_product_master.evsaro_product_category_master.Name,
                        ProductId = r.ProductID.Value,
                        Product = r.evsaro_product_master.Name,
                        QuantityYear1 = r.Year1QuantityInMT.Value,
                        QuantityYear2 = r.Year2QuantityInMT.Value
                    }).ToList();
                    // The sales plan grid is bound last. Every earlier step must succeed for it to
                    // fill.
                    ugCommingYearSalesPlan.DataSource = lDistributorshipSalesPlan;
                    ugCommingYearSalesPlan.DataBind();
                }
            }
        }
    }
}
