/*
 * Prepares the distributorship editor when the form loads. It fills the district, state, product
 * and group-incharge combos from the active-record services and registers ten document slots in
 * lCMSFile in a fixed order. When Id holds a value and the record exists, every stored header
 * field is copied into its editor control. Each stored document path goes into the matching slot's
 * RemoteFileName, and the authorized person's photo is downloaded from a configured storage base.
 * The record's child collections are projected into list fields, and each list becomes the data
 * source of its grid.
 */
using Infragistics.Win.UltraWinEditors;
using Newtonsoft.Json;
using SS.Library;
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Drawing.Imaging;
using System.IO;
using System.Linq;
using System.Net;
using System.Windows.Forms;
using System.Drawing.Text;
using SS.Services;
using SS.ServerData;
using SS.Security;
using Infragistics.Win.UltraWinGrid;
using Newtonsoft.Json.Linq;

namespace CMS
{
    public partial class ManageDistributorshipEditorForm : BaseForm
    {
        /// <summary>
        /// Runs when the form loads. Lookup combos are bound first so that the stored IDs written
        /// into them further down have matching items to select.
        /// </summary>
        private void ManageDistributorshipEditorForm_Load(object sender, System.EventArgs e)
        {
            List<evsaro_district_master> lDistrict = DistrictService.GetAllActive();
            // A placeholder with ID 0 goes at index 0, and SelectedIndex 0 then shows it. A new
            // record therefore starts with nothing chosen, and a district value of 0 means no
            // selection.
            lDistrict.Insert(0, new evsaro_district_master { ID = 0, Name = "--Please Select--" });
            uCmbPostalAddressDistrict.DataSource = lDistrict;
            uCmbPostalAddressDistrict.DisplayMember = "Name";
            uCmbPostalAddressDistrict.ValueMember = "ID";
            uCmbPostalAddressDistrict.DataBind();
            uCmbPostalAddressDistrict.SelectedIndex = 0;

            // Unlike the other combos, the state list gets no placeholder and no explicit
            // SelectedIndex, so before a record is loaded the state shown is whatever the control
            // selects by default.
            List<evsaro_state_master> lState = StateService.GetAllActive();
            uCmbPostalAddressState.DataSource = lState;
            uCmbPostalAddressState.DisplayMember = "Name";
            uCmbPostalAddressState.ValueMember = "ID";
            uCmbPostalAddressState.DataBind();

            List<evsaro_product_master> lProduct = ProductService.GetAllActive();
            lProduct.Insert(0, new evsaro_product_master { ID = 0, Name = "--Please Select--" });
            uCmbProducts.DataSource = lProduct;
            uCmbProducts.DisplayMember = "Name";
            uCmbProducts.ValueMember = "ID";
            uCmbProducts.DataBind();
            uCmbProducts.SelectedIndex = 0;

            // Only active employees with employee type id 1 are loaded here. A placeholder with ID
            // 0 is prepended so the combo can show that no group incharge is chosen.
            List<Executive> lGIC = EmployeeService.GetAllActiveByEmployeeTypeId(1);
            lGIC.Insert(0, new Executive { ID = 0, Name = "--Please Select--" });
            uCmbGIC.DataSource = lGIC;
            uCmbGIC.DisplayMember = "Name";
            uCmbGIC.ValueMember = "ID";
            uCmbGIC.DataBind();
            uCmbGIC.SelectedIndex = 0;

            // Code below reaches these slots by position, so the order matters: 0 authorized
            // person photo, 1 ID proof, 2 seeds license renewal, 3 address proof, 4 PAN, 5 GST
            // certificate, 6 seed license, 7 bank statement, 8 blank cheque, 9 full form.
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

            // Without an Id the form is in create mode: the controls keep their defaults and the
            // grids are not bound here.
            if (Id.HasValue)
            {
                cms_distributorship_header o = DistributorshipService.GetById(Id.Value);
                // If no record is found for the Id, nothing is filled and the form behaves as in
                // create mode.
                if (o != null)
                {
                    uTxtOrganizationName.Text = o.OrganizationName;
                    // Option sets take the stored value directly, so a stored value that matches
                    // none of the control's items leaves nothing selected.
                    uOptTypeOfLocation.Value = o.TypeOfLocation;
                    uTxtPostalAddressStreet.Text = o.PostalAddressStreet;
                    uTxtPostalAddressPO.Text = o.PostalAddressPO;
                    uCmbPostalAddressDistrict.Value = o.PostalAddressDistrictID;
                    uCmbPostalAddressState.Value = o.PostalAddressStateID;
                    uTxtPostalAddressPIN.Text = o.PostalAddressPIN;
                    uOptNatureOfEntity.Value = o.NatureOfEntity;
                    uTxtOtherNatureOfEntity.Text = o.OtherNatureOfEntity;
                    uTxtRepresentativeName.Text = o.RepresentativeName;
                    uOptRepresentativeType.Value = o.RepresentativeType;
                    uTxtOfficeNo.Text = o.OfficeNo;
                    uTxtResidenceNo.Text = o.ResidenceNo;
                    uTxtMobileNo.Text = o.MobileNo;
                    uTxtWhatsAppNo.Text = o.WhatsAppNo;
                    uTxtEmail.Text = o.Email;
                    uOptCommunicationMode.Value = o.CommunicationMode;
                    uTxtPANNo.Text = o.PANNo;
                    uOptHasRegisteredGST.Value = o.HasRegisteredGST;
                    uOptHasCompositeGST.Value = o.HasCompositeGST;
                    uTxtGSTNo.Text = o.GSTNo;
                    uTxtSeedLicenseNo.Text = o.SeedLicenseNo;
                    // Dates are shown as day/month/year. For example, 5 March 2021 becomes
                    // "05/03/2021". A missing date is written as the bare input mask "__/__/____",
                    // so the masked box shows as empty.
                    uTxtSeedLicenseValidUpto.Text = o.SeedLicenseValidUpto.HasValue ? o.SeedLicenseValidUpto.Value.ToString("dd/MM/yyyy") : "__/__/____";
                    uTxtSeedLicenseIssuedBy.Text = o.SeedLicenseIssuedBy;
                    // The photo path goes to slot 0, and its text box shows the full stored value.
                    // The other documents show only one path segment.
                    lCMSFile[0].RemoteFileName = o.AuthorizedPersonPhoto;
                    uTxtAuthorizedPersonPhoto.Text = o.AuthorizedPersonPhoto;
                    uTxtAuthorizedPersonName.Text = o.AuthorizedPersonName;
                    uOptAuthorizedPersonGender.Value = o.AuthorizedPersonGender;
                    uTxtDOB.Text = o.AuthorizedPersonDateOfBirth.HasValue ? o.AuthorizedPersonDateOfBirth.Value.ToString("dd/MM/yyyy") : "__/__/____";
                    uOptAuthorizedPersonRelationship.Value = o.AuthorizedPersonRelationship;
                    uTxtYearOfEstablishment.Text = o.YearOfEstablishment;
                    // Nullable numbers are shown as plain integers, or as an empty string when no
                    // value is stored.
                    uTxtSeedsDealingYears.Text = o.SeedsDealingYears.HasValue ? o.SeedsDealingYears.Value.ToString() : string.Empty;
                    uOptIsExistingDistributorOfFieldCrops.Value = o.IsExistingDistributorOfFieldCrops;
                    uOptIsExistingDistributorOfVegetable.Value = o.IsExistingDistributorOfVegetable;
                    uOptHasOtherAgricultureBusiness.Value = o.HasOtherAgricultureBusiness;
                    // These three dealing flags are read with .Value, so the record must hold a
                    // value for each. A null here throws InvalidOperationException and stops the
                    // load.
                    uChkIsDealingInFartilizer.Checked = o.IsDealingInFartilizer.Value;
                    uTxtFartilizerDistributorOf.Text = o.FartilizerDistributorOf;
                    uChkIsDealingInPesticides.Checked = o.IsDealingInPesticides.Value;
                    uTxtPesticidesDistributorOf.Text = o.PesticidesDistributorOf;
                    uChkIsDealingInOthers.Checked = o.IsDealingInOthers.Value;
                    uTxtOthersDistributorOf.Text = o.OthersDistributorOf;
                    uOptHasNonAgricultureBusiness.Value = o.HasNonAgricultureBusiness;
                    uTxtNonAgricultureBusinessOverview.Text = o.NonAgricultureBusinessOverview;
                    uTxtAreaOfOperation.Text = o.AreaOfOperation;
                    uTxtPreferredTransporterOrCourier.Text = o.PreferredTransporterOrCourier;
                    uTxtSuggestion.Text = o.Suggestion;
                    uTxtPrimaryBankName.Text = o.PrimaryBankName;
                    uTxtPrimaryBranchNameWithAddress.Text = o.PrimaryBranchNameWithAddress;
                    uTxtPrimaryIFSCode.Text = o.PrimaryIFSCode;
                    uTxtPrimaryAccountNo.Text = o.PrimaryAccountNo;
                    uOptPrimaryAccountType.Value = o.PrimaryAccountType;
                    uOptHasCCODBankFacility.Value = o.HasCCODBankFacility;
                    uTxtCCODBankName.Text = o.CCODBankName;
                    uTxtCCODBranchNameWithAddress.Text = o.CCODBranchNameWithAddress;
                    // Amounts use "#0.00": 2.5 shows as "2.50", 0 as "0.00" and 12.345 as "12.35".
                    // A null amount leaves the box empty.
                    uTxtCCODLimitInLakhs.Text = o.CCODLimitInLakhs.HasValue ? o.CCODLimitInLakhs.Value.ToString("#0.00") : "";
                    uTxtSecurityDeposite.Text = o.SecurityDeposite.HasValue ? o.SecurityDeposite.Value.ToString("#0.00") : "";
                    uOptPaidThrough.Value = o.PaidThrough;
                    uTxtChequeNo.Text = o.ChequeNo;
                    uOptIsOfficeOwnedByDistributor.Value = o.IsOfficeOwnedByDistributor;
                    uTxtApproxOfficeSize.Text = o.ApproxOfficeSize;
                    uTxtOfficeAddress.Text = o.OfficeAddress;
                    uOptIsGodownOwnedByDistributor.Value = o.IsGodownOwnedByDistributor;
                    uTxtApproxGodownSize.Text = o.ApproxGodownSize;
                    uTxtGodownAddress.Text = o.GodownAddress;
                    uTxtNumberOfEmployees.Text = o.NumberOfEmployees.HasValue ? o.NumberOfEmployees.Value.ToString() : "";
                    uOptHas2Wheelers.Value = o.Has2Wheelers;
                    uTxtNoOf2Wheelers.Text = o.NoOf2Wheelers.HasValue ? o.NoOf2Wheelers.Value.ToString() : "";
                    uOptUsedFor2Wheelers.Value = o.UsedFor2Wheelers;
                    uOptHas4Wheelers.Value = o.Has4Wheelers;
                    uTxtNoOf4Wheelers.Text = o.NoOf4Wheelers.HasValue ? o.NoOf4Wheelers.Value.ToString() : "";
                    uOptUsedFor4Wheelers.Value = o.UsedFor4Wheelers;
                    uOptHasLandPercel.Value = o.HasLandPercel;
                    uOptHasHouseProperty.Value = o.HasHouseProperty;
                    uOptFilledupPage1MandetoryFields.Value = o.FilledupPage1MandetoryFields;
                    uOptFilledupPage2MandetoryFields.Value = o.FilledupPage2MandetoryFields;
                    uOptFilledupPage3MandetoryFields.Value = o.FilledupPage3MandetoryFields;
                    uOptFilledupPage4MandetoryFields.Value = o.FilledupPage4MandetoryFields;
                    uOptFilledupPage6MandetoryFields.Value = o.FilledupPage6MandetoryFields;
                    uOptRepresentativeSignatureOnPage1.Value = o.RepresentativeSignatureOnPage1;
                    uOptRepresentativePhotographOnPage1.Value = o.RepresentativePhotographOnPage1;
                    uOptRepresentativeSignatureOnPage6.Value = o.RepresentativeSignatureOnPage6;
                    uOptIDProofType.Value = o.IDProofType;
                    // The full stored path stays in slot 1 as RemoteFileName, and the text box
                    // shows only the third "/"-separated segment.
                    lCMSFile[1].RemoteFileName = o.IDProofFile;
                    // Split("/") followed by [2] takes the third segment. A path "a/b/id.pdf"
                    // shows "id.pdf", and "a/b/c/d.pdf" shows "c". A non-empty path with fewer
                    // than two slashes throws IndexOutOfRangeException.
                    uTxtIDProofFile.Text = !string.IsNullOrEmpty(lCMSFile[1].RemoteFileName) ? lCMSFile[1].RemoteFileName.Split("/".ToCharArray())[2] : string.Empty;
                    uOptIDProofTalliesWIthPAN.Value = o.IDProofTalliesWIthPAN;
                    uOptIDProofSignedAndStamped.Value = o.IDProofSignedAndStamped;
                    uOptSeedsLicenseRenewalApplied.Value = o.SeedsLicenseRenewalApplied;
                    // Each document below follows the same pattern as the ID proof. The full path
                    // is kept on the slot at its fixed index, and only the third segment is
                    // displayed.
                    lCMSFile[2].RemoteFileName = o.SeedsLicenseRenewalFile;
                    uTxtSeedsLicenseRenewalFile.Text = !string.IsNullOrEmpty(lCMSFile[2].RemoteFileName) ? lCMSFile[2].RemoteFileName.Split("/".ToCharArray())[2] : string.Empty;
                    uOptAddressProofType.Value = o.AddressProofType;
                    lCMSFile[3].RemoteFileName = o.AddressProofFile;
                    uTxtAddressProofFile.Text = !string.IsNullOrEmpty(lCMSFile[3].RemoteFileName) ? lCMSFile[3].RemoteFileName.Split("/".ToCharArray())[2] : string.Empty;
                    uOptAddressProofTalliesWithIDProof.Value = o.AddressProofTalliesWithIDProof;
                    uOptAddressProofTalliesWIthPAN.Value = o.AddressProofTalliesWIthPAN;
                    uOptAddressProofSignedAndStamped.Value = o.AddressProofSignedAndStamped;
                    lCMSFile[4].RemoteFileName = o.PANFile;
                    uTxtPANFile.Text = !string.IsNullOrEmpty(lCMSFile[4].RemoteFileName) ? lCMSFile[4].RemoteFileName.Split("/".ToCharArray())[2] : string.Empty;
                    uOptPANTalliesWithIDProof.Value = o.PANTalliesWithIDProof;
                    uOptPANSignedAndStamped.Value = o.PANSignedAndStamped;
                    lCMSFile[5].RemoteFileName = o.GSTCertificateFile;
                    uTxtGSTCertificateFile.Text = !string.IsNullOrEmpty(lCMSFile[5].RemoteFileName) ? lCMSFile[5].RemoteFileName.Split("/".ToCharArray())[2] : string.Empty;
                    uOptGSTCertificateTalliesWithIDProof.Value = o.GSTCertificateTalliesWithIDProof;
                    uOptGSTCertificateSignedAndStamped.Value = o.GSTCertificateSignedAndStamped;
                    lCMSFile[6].RemoteFileName = o.SeedLicenseFile;
                    uTxtSeedLicenseFile.Text = !string.IsNullOrEmpty(lCMSFile[6].RemoteFileName) ? lCMSFile[6].RemoteFileName.Split("/".ToCharArray())[2] : string.Empty;
                    uOptSeedLicenseTalliesWithIDProof.Value = o.SeedLicenseTalliesWithIDProof;
                    uOptIsSeedLicenseValidFromDate.Value = o.IsSeedLicenseValidFromDate;
                    uOptSeedLicenseRenewalAppCollected.Value = o.SeedLicenseRenewalAppCollected;
                    uOptSeedLicenseSignedAndStamped.Value = o.SeedLicenseSignedAndStamped;
                    lCMSFile[7].RemoteFileName = o.BankStatementFile;
                    uTxtBankStatementFile.Text = !string.IsNullOrEmpty(lCMSFile[7].RemoteFileName) ? lCMSFile[7].RemoteFileName.Split("/".ToCharArray())[2] : string.Empty;
                    uOptBankStatementTalliesWithIDProof.Value = o.BankStatementTalliesWithIDProof;
                    uOptBankStatementForLast3Months.Value = o.BankStatementForLast3Months;
                    uOptBankStatementSignificantTransaction.Value = o.BankStatementSignificantTransaction;
                    uOptBankStatementSignedAndStamped.Value = o.BankStatementSignedAndStamped;
                    lCMSFile[8].RemoteFileName = o.BlankChequeFile;
                    uTxtBlankChequeFile.Text = !string.IsNullOrEmpty(lCMSFile[8].RemoteFileName) ? lCMSFile[8].RemoteFileName.Split("/".ToCharArray())[2] : string.Empty;
                    uOptBlankCheque3Leaf.Value = o.BlankCheque3Leaf;
                    uOptBlankChequeNonCooperativeBank.Value = o.BlankChequeNonCooperativeBank;
                    uOptBlankChequeValidSignature.Value = o.BlankChequeValidSignature;
                    uOptBlankChequeContainsNoDate.Value = o.BlankChequeContainsNoDate;
                    uOptBlankChequeIsNoCrossed.Value = o.BlankChequeIsNoCrossed;
                    uOptSecurityDepositeCollected.Value = o.SecurityDepositeCollected;
                    // The security deposit amount uses the same two-decimal format as the other
                    // money fields and is empty when null.
                    uTxtSecurityDepositeAmount.Text = o.SecurityDepositeAmount.HasValue ? o.SecurityDepositeAmount.Value.ToString("#0.00") : "";
                    uOptExistingDistributorOfUACI.Value = o.ExistingDistributorOfUACI;
                    uOptExistingNetworkEffect.Value = o.ExistingNetworkEffect;
                    uTxtNearestDistributorsName.Text = o.NearestDistributorsName;
                    uTxtNearestDistributorsDistance.Text = o.NearestDistributorsDistance;
                    uTxtProposedBusinessVolume.Text = o.ProposedBusinessVolume;
                    uTxtRequiredCreditLimit.Text = o.RequiredCreditLimit.HasValue ? o.RequiredCreditLimit.Value.ToString("#0.00") : "";
                    uTxtRequesterJustification.Text = o.RequesterJustification;
                    lCMSFile[9].RemoteFileName = o.FullFormFile;
                    uTxtFullFormFile.Text = !string.IsNullOrEmpty(lCMSFile[9].RemoteFileName) ? lCMSFile[9].RemoteFileName.Split("/".ToCharArray())[2] : string.Empty;
                    // The rejection reason is held on the form rather than in a visible control.
                    // The button below is the only thing on screen that points to it.
                    RejectionReason = o.RejectionReason;
                    // StatusId is read with .Value, so the record must carry a status. The
                    // rejection reason button is shown only when the status equals 4 and is hidden
                    // for every other status.
                    if (o.StatusId.Value == 4)
                        uBtnRejectionReason.Visible = true;
                    else
                        uBtnRejectionReason.Visible = false;
                    // The chained assignment first puts all three hierarchy combos on their first
                    // entry. They stay there when the record has no junior representative or no
                    // hierarchy row is found.
                    uCmbGIC.SelectedIndex = uCmbSNR.SelectedIndex = uCmbJNR.SelectedIndex = 0;
                    if (o.JuniorRepresentativeID.HasValue)
                    {
                        // The whole chain is rebuilt from the stored junior representative alone:
                        // the hierarchy row supplies the group incharge, senior and junior IDs,
                        // which are then selected in that order.
                        evsaro_uvw_junior_sales_executive h = EmployeeService.GetEmployeeHierarchyByJunior(o.JuniorRepresentativeID.Value);
                        if (h != null)
                        {
                            uCmbGIC.Value = h.GroupInchargeID;
                            uCmbSNR.Value = h.SeniorID;
                            uCmbJNR.Value = h.JuniorID;
                        }
                    }

                    // The photo is downloaded only when a path is stored. Otherwise the picture
                    // box keeps its current image.
                    if (!string.IsNullOrEmpty(lCMSFile[0].RemoteFileName))
                    {
                        // The configured storage value is put directly in front of the stored path
                        // with no separator added. Either the base must end with "/" or the path
                        // must start with one, or the request points to the wrong address.
                        string w = ConfigurationService.GetValueByKey("CMS_IMAGE_STORAGE");
                        // WebRequest.Create picks the protocol handler from the combined URI. A
                        // malformed URI throws here, and a failed response throws at GetResponse.
                        // Neither is caught, so either one ends the load partway through.
                        var myRequest = WebRequest.Create(w + lCMSFile[0].RemoteFileName);
                        // The using blocks dispose the response and its network stream once the
                        // bytes have been copied into memory.
                        using (var response = myRequest.GetResponse())
                        {
                            using (var stream = response.GetResponseStream())
                            {
                                // The image is built from an in-memory copy of the response stream,
                                // which is left open; GDI+ images created from a stream may need that
                                // stream to remain open for later drawing or saving.
                                var imageStream = new MemoryStream();
                                stream.CopyTo(imageStream);
                                // CopyTo leaves the memory stream positioned at its end. Rewinding
                                // to 0 lets Image.FromStream read the image from the first byte.
                                imageStream.Position = 0;
                                uPicAuthorizedPersonPhoto.Image = System.Drawing.Image.FromStream(imageStream);
                            }
                        }
                    }
                    
                    // Each field crops experience row is projected into a view-model list held in
                    // a field. VintageOfRelationship and ApproximateTurnoverLastYear are read with
                    // .Value, so every stored row must have both set.
                    lDistributorshipFieldcropsExp = o.cms_distributorship_fieldcrops_exp.Select(r => new DistributorshipFieldcropsExp
                    {
                        CompanyName = r.CompanyName,
                        VintageOfRelationship = r.VintageOfRelationship.Value,
                        KeyProductsSoldLastYear = r.KeyProductsSoldLastYear,
                        ApproxTurnover = r.ApproximateTurnoverLastYear.Value
                    }).ToList();
                    // The grid is bound to the list field itself, so the list and the grid hold
                    // the same row objects.
                    ugFieldcropsExp.DataSource = lDistributorshipFieldcropsExp;
                    ugFieldcropsExp.DataBind();
                    // Vegetable experience rows follow the same projection as field crops and have
                    // the same requirement for non-null vintage and turnover.
                    lDistributorshipVegetableExp = o.cms_distributorship_vegetables_exp.Select(r => new DistributorshipVegetableExp
                    {
                        CompanyName = r.CompanyName,
                        VintageOfRelationship = r.VintageOfRelationship.Value,
                        KeyProductsSoldLastYear = r.KeyProductsSoldLastYear,
                        ApproxTurnover = r.ApproximateTurnoverLastYear.Value
                    }).ToList();
                    ugVegetableExp.DataSource = lDistributorshipVegetableExp;
                    ugVegetableExp.DataBind();
                    // Market rows need ApproximateTurnover and NoOfRetailers to be non-null
                    // because both are read with .Value.
                    lDistributorshipMarketExp = o.cms_distributorship_market_exp.Select(r => new DistributorshipMarketExp
                    {
                        MarketOrRegionName = r.MarketOrRegionName,
                        ApproxTurnover = r.ApproximateTurnover.Value,
                        NoOfRetailers = r.NoOfRetailers.Value,
                        NameOfKeyRetailers = r.NameOfKeyRetailers
                    }).ToList();
                    ugMarketExp.DataSource = lDistributorshipMarketExp;
                    ugMarketExp.DataBind();
                    // All cultivated field crop rows are stored together and split up by Category.
                    // A row goes to this grid only when its Category equals ugPaddy.Text exactly,
                    // so each grid's Text must match the stored category string.
                    lDistributorshipFieldcropsCultivatedPaddy = o.cms_distributorship_fieldcrops_cultivated.Where(r => r.Category == ugPaddy.Text).Select(r => new DistributorshipFieldcropsCultivated
                    {
                        Category = r.Category,
                        TypeName = r.TypeName,
                        KeyVariety = r.KeyVariety,
                        CompaniesOfferingThem = r.CompaniesOfferingThem,
                        ApproxVolume = r.ApproximateVolumeInMT.Value
                    }).ToList();
                    ugPaddy.DataSource = lDistributorshipFieldcropsCultivatedPaddy;
                    ugPaddy.DataBind();
                    // Wheat rows are chosen the same way, by matching Category against
                    // ugWheat.Text. A row whose category matches none of the four grids appears in
                    // none of them.
                    lDistributorshipFieldcropsCultivatedWheat = o.cms_distributorship_fieldcrops_cultivated.Where(r => r.Category == ugWheat.Text).Select(r => new DistributorshipFieldcropsCultivated
                    {
                        Category = r.Category,
                        TypeName = r.TypeName,
                        KeyVariety = r.KeyVariety,
                        CompaniesOfferingThem = r.CompaniesOfferingThem,
                        ApproxVolume = r.ApproximateVolumeInMT.Value
                    }).ToList();
                    ugWheat.DataSource = lDistributorshipFieldcropsCultivatedWheat;
                    ugWheat.DataBind();
                    // Mustard rows are the cultivated rows whose Category equals ugMustard.Text.
                    // ApproximateVolumeInMT must be set on each one.
                    lDistributorshipFieldcropsCultivatedMustard = o.cms_distributorship_fieldcrops_cultivated.Where(r => r.Category == ugMustard.Text).Select(r => new DistributorshipFieldcropsCultivated
                    {
                        Category = r.Category,
                        TypeName = r.TypeName,
                        KeyVariety = r.KeyVariety,
                        CompaniesOfferingThem = r.CompaniesOfferingThem,
                        ApproxVolume = r.ApproximateVolumeInMT.Value
                    }).ToList();
                    ugMustard.DataSource = lDistributorshipFieldcropsCultivatedMustard;
                    ugMustard.DataBind();
                    // Maize rows are the cultivated rows whose Category equals ugMaize.Text. This
                    // is the last of the four category grids built from the shared collection.
                    lDistributorshipFieldcropsCultivatedMaize = o.cms_distributorship_fieldcrops_cultivated.Where(r => r.Category == ugMaize.Text).Select(r => new DistributorshipFieldcropsCultivated
                    {
                        Category = r.Category,
                        TypeName = r.TypeName,
                        KeyVariety = r.KeyVariety,
                        CompaniesOfferingThem = r.CompaniesOfferingThem,
                        ApproxVolume = r.ApproximateVolumeInMT.Value
                    }).ToList();
                    ugMaize.DataSource = lDistributorshipFieldcropsCultivatedMaize;
                    ugMaize.DataBind();
                    // Vegetable crops are not split by category. Every stored row is bound to one
                    // grid, and each row needs ApproximateVolumeInMT to be set.
                    lDistributorshipVegetablecropsCultivated = o.cms_distributorship_vegetablecrops_cultivated.Select(r => new DistributorshipVegetablecropsCultivated
                    {
                        Crops = r.Crops,
                        KeyVariety = r.KeyVariety,
                        KeyBrands = r.KeyBrands,
                        ApproxVolume = r.ApproximateVolumeInMT.Value
                    }).ToList();
                    ugVegetablecrops.DataSource = lDistributorshipVegetablecropsCultivated;
                    ugVegetablecrops.DataBind();
                    // Competitor rows copy CompanyName into Company. SalesTeamSize and
                    // ApproxTurnover are read with .Value and must be present.
                    lDistributorshipCompaniesInArea = o.cms_distributorship_companies_in_area.Select(r => new DistributorshipCompaniesInArea
                    {
                        Company = r.CompanyName,
                        KeyProducts = r.KeyProducts,
                        SalesTeamSize = r.SalesTeamSize.Value,
                        ApproxTurnover = r.ApproxTurnover.Value,
                        ModeOfWork = r.ModeOfWork
                    }).ToList();
                    ugCompaniesInArea.DataSource = lDistributorshipCompaniesInArea;
                    ugCompaniesInArea.DataBind();
                    // Each sales plan row walks from the product to its category through
                    // navigation properties. Every row needs a linked product with a linked
                    // category and non-null ProductID and year quantities, or the projection
                    // throws.
                    lDistributorshipSalesPlan = o.cms_distributorship_sales_plan.Select(r => new DistributorshipSalesPlan
                    {
                        Category = r.evsaro_product_master.evsaro_product_category_master.Name,
                        ProductId = r.ProductID.Value,
                        Product = r.evsaro_product_master.Name,
                        QuantityYear1 = r.Year1QuantityInMT.Value,
                        QuantityYear2 = r.Year2QuantityInMT.Value
                    }).ToList();
                    // The sales plan grid is bound last. If any earlier projection throws, this
                    // grid and every grid after the failing one stay unbound.
                    ugCommingYearSalesPlan.DataSource = lDistributorshipSalesPlan;
                    ugCommingYearSalesPlan.DataBind();
                }
            }
        }
    }
}
