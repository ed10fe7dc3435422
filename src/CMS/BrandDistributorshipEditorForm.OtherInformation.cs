/*
 * Collects the remaining sections of the distributorship editor and writes them through
 * DistributorService, and keeps three in-memory experience lists that grids on the form edit.
 * SaveOtherInformation reads each section's controls, turns option values into strings and numeric
 * editors into numbers, and calls one save-or-update method per section in a fixed order. It then
 * uploads files and stores the remote file names only if the upload reports success. The Add,
 * Cancel, cell-button and row-initialize handlers for the pesticide, micronutrient and market
 * grids check input, add to or remove from the matching list, and rebind the grid to it.
 * SaveOtherInformation later passes those same lists to SaveOrUpdateExperienceAndPlanInfo.
 */
using System;
using System.Windows.Forms;
using Infragistics.Win.UltraWinGrid;
using Infragistics.Win.UltraWinEditors;
using SELRADEX.Utils;
using Infragistics.Win.UltraWinMaskedEdit;
using System.IO;
using Infragistics.Win;
using SELRADEX.ServerData;
using SELRADEX.Services;

namespace CMS
{
    public partial class BrandDistributorshipEditorForm : BaseForm
    {
        /// <summary>
        /// Runs the section saves one after another with no rollback here, so if a call throws, the
        /// sections before it have already been sent and the later ones are not. Most sections take
        /// the caller's CurrentDateTime rather than reading the clock, so they share one timestamp.
        /// The credit limit, experience and document saves take neither a timestamp nor EmployeeId.
        /// PANNo is used only by UploadFiles.
        /// </summary>
        private void SaveOtherInformation(Int64 DistributorId, String PANNo, DateTime CurrentDateTime)
        {
            // Convert.ToString turns a null option Value into an empty string, so an unanswered
            // option is saved as "" rather than null.
            String tTypeOfLocation = Convert.ToString(uOptTypeOfLocation.Value);
            // These two stay null and are passed as null. Only the postal district and state below
            // come from combos.
            Int64? tStateId = null, tDistrictId = null;
            String tAddressStreet = this.uTxtPostalAddressStreet.Text;
            String tAddressPO = this.uTxtPostalAddressPO.Text;
            Int64? tPostalDistrictId, tPostalStateId;
            // SelectedIndex <= 0 covers both no selection (-1) and the first entry, so either one
            // saves as null. Any later entry unboxes Value as Int64, which needs Value to hold a
            // boxed long.
            if (uCmbPostalAddressDistrict.SelectedIndex <= 0) tPostalDistrictId = null;
            else tPostalDistrictId = (Int64)uCmbPostalAddressDistrict.Value;
            // Same rule as the postal district: index 0 or -1 gives null.
            if (uCmbPostalAddressState.SelectedIndex <= 0) tPostalStateId = null;
            else tPostalStateId = (Int64)uCmbPostalAddressState.Value;
            //Save Postal Address
            DistributorService.SaveOrUpdateAddressInfo(DistributorId, tTypeOfLocation, null, null, tStateId, tDistrictId, null
                , tAddressStreet, tAddressPO, tPostalDistrictId, tPostalStateId, this.uTxtPostalAddressPIN.Text,
                EmployeeId, CurrentDateTime);

            //Save Banking Information
            DistributorService.SaveOrUpdateBankingInfo(DistributorId, this.uTxtPrimaryBankName.Text,
                this.uTxtPrimaryBranchNameWithAddress.Text, this.uTxtPrimaryIFSCode.Text, this.uTxtPrimaryAccountNo.Text,
                Convert.ToString(uOptPrimaryAccountType.Value), Convert.ToString(uOptHasCCODBankFacility.Value),
                uTxtCCODBankName.Text, uTxtCCODBranchNameWithAddress.Text, Convert.ToDecimal(uTxtCCODLimitInLakhs.Value), Convert.ToDecimal(uTxtSecurityDeposite.Value),
                Convert.ToString(uOptPaidThrough.Value), uTxtChequeNo.Text,
                EmployeeId, CurrentDateTime);

            //Save Business Information
            DistributorService.SaveOrUpdateBusinessInfo(DistributorId, Convert.ToString(uOptHasRegisteredGST.Value),
                Convert.ToString(uOptHasCompositeGST.Value), this.uTxtGSTNo.Text, uTxtPesticideLicenseNo.Text,
                Common.ConvertToDate(this.uTxtPesticideLicenseValidUpto.Text), uTxtPesticideIssuedBy.Text,
                this.uTxtMicronutrientLicenseNo.Text, Common.ConvertToDate(uTxtMicronutrientValidUpto.Text),
                uTxtMicronutrientIssuedBy.Text, Convert.ToString(uOptExistingDistributorOfEvsaroSeeds.Value),
                Convert.ToString(uOptExistingNetworkEffect.Value), uTxtNearestDistributorsName.Text,
                uTxtNearestDistributorsDistance.Text,
                EmployeeId, CurrentDateTime);

            //Save Company Information
            DistributorService.SaveOrUpdateCompanyInfo(DistributorId, uTxtYearOfEstablishment.Text,
                Convert.ToInt32(uTxtPesticidesOrMicronutrientsDealingYears.Value),
                Convert.ToString(uOptIsExistingDistributorOfPesticides.Value),
                Convert.ToString(uOptIsExistingDistributorOfMicronutrients.Value),
                Convert.ToString(uOptHasOtherAgricultureBusiness.Value),
                uChkIsDealingInFartilizer.Checked, this.uTxtFartilizerDistributorOf.Text,
                uChkIsDealingInSeeds.Checked, this.uTxtSeedsDistributorOf.Text,
                uChkIsDealingInOthers.Checked, this.uTxtOthersDistributorOf.Text,
                Convert.ToString(uOptHasNonAgricultureBusiness.Value), uTxtNonAgricultureBusinessOverview.Text,
                this.uTxtAreaOfOperation.Text, null, uTxtSuggestion.Text,
                EmployeeId, CurrentDateTime);

            //Save Contact Information
            DistributorService.SaveOrUpdateContactInfo(DistributorId, uTxtRepresentativeName.Text, Convert.ToString(uOptRepresentativeType.Value),
                Convert.ToString(uOptCommunicationMode.Value), this.uTxtOfficeNo.Text, uTxtResidenceNo.Text, uTxtMobileNo.Text,
                this.uTxtWhatsAppNo.Text, uTxtEmail.Text, 
                EmployeeId, CurrentDateTime);

            //Save Credit limit Information
            DistributorService.SaveOrUpdateCreditlimitInfo(DistributorId, Convert.ToDecimal(uTxtProposedBusinessVolume.Value),
                Convert.ToDecimal(uTxtRequiredCreditLimit.Value), uTxtRequesterJustification.Text);

            //Save official Information
            DistributorService.SaveOrUpdateOfficialInfo(DistributorId, Convert.ToString(uOptIsOfficeOwnedByDistributor.Value), 
                this.uTxtApproxOfficeSize.Text, this.uTxtOfficeAddress.Text, Convert.ToString(uOptIsGodownOwnedByDistributor.Value),
                this.uTxtApproxGodownSize.Text, this.uTxtGodownAddress.Text, Convert.ToInt32(uTxtNumberOfEmployees.Value),
                Convert.ToString(uOptHas2Wheelers.Value), Convert.ToInt32(uTxtNoOf2Wheelers.Value), Convert.ToString(uOptUsedFor2Wheelers.Value),
                Convert.ToString(uOptHas4Wheelers.Value), Convert.ToInt32(uTxtNoOf4Wheelers.Value), Convert.ToString(uOptUsedFor4Wheelers.Value),
                Convert.ToString(uOptHasLandPercel.Value), Convert.ToString(uOptHasHouseProperty.Value),
                EmployeeId, CurrentDateTime);

            //Save file uploading Information
            DistributorService.SaveOrUpdateFileInfo(DistributorId, Convert.ToString(this.uOptIDProofType.Value), Convert.ToString(this.uOptIDProofTalliesWIthPAN.Value),
                Convert.ToString(this.uOptIDProofSignedAndStamped.Value), Convert.ToString(this.uOptPesticideLicenseRenewalApplied.Value),
                Convert.ToString(this.uOptAddressProofType.Value), Convert.ToString(uOptAddressProofTalliesWithIDProof.Value), 
                Convert.ToString(this.uOptAddressProofTalliesWIthPAN.Value), Convert.ToString(uOptAddressProofSignedAndStamped.Value),
                Convert.ToString(this.uOptPANTalliesWithIDProof.Value), Convert.ToString(uOptPANSignedAndStamped.Value),
                Convert.ToString(this.uOptGSTCertificateTalliesWithIDProof.Value), Convert.ToString(uOptGSTCertificateSignedAndStamped.Value),
                Convert.ToString(this.uOptPesticideLicenseTalliesWithIDProof.Value), Convert.ToString(uOptIsPesticideLicenseValidFromDate.Value),
                Convert.ToString(this.uOptPesticideLicenseRenewalAppCollected.Value), Convert.ToString(uOptPesticideLicenseSignedAndStamped.Value),
                Convert.ToString(this.uOptBankStatementTalliesWithIDProof.Value), Convert.ToString(uOptBankStatementForLast3Months.Value), 
                Convert.ToString(this.uOptBankStatementSignificantTransaction.Value), Convert.ToString(uOptBankStatementSignedAndStamped.Value),
                Convert.ToString(this.uOptSecurityDepositeCollected.Value), Convert.ToDecimal(this.uTxtSecurityDepositeAmount.Value),
                EmployeeId, CurrentDateTime);

            //SELRADEX
            if ((int)uCmbCompany.Value == 2) {
                // Reached when the company combo's Value unboxes to the int 2, and the ELVOVEL
                // block below runs for 1. Any other int saves neither checklist. A Value that is
                // not a boxed int throws at the cast, after all the sections above have been
                // saved.
                DistributorService.SaveOrUpdateSELRADEXInfo(DistributorId, Convert.ToString(uOptSELRADEXFilledupPage1MandetoryFields.Value), Convert.ToString(uOptSELRADEXFilledupPage2MandetoryFields.Value),
                     Convert.ToString(uOptSELRADEXFilledupPage3MandetoryFields.Value), Convert.ToString(uOptSELRADEXFilledupPage4MandetoryFields.Value), Convert.ToString(uOptSELRADEXFilledupPage6MandetoryFields.Value),
                     Convert.ToString(uOptSELRADEXRepresentativeSignatureOnPage1.Value), Convert.ToString(uOptSELRADEXRepresentativePhotographOnPage1.Value), Convert.ToString(uOptSELRADEXRepresentativeSignatureOnPage6.Value), 
                     Convert.ToString(uOptSELRADEXBlankCheque3Leaf.Value), uTxtSELRADEXBankNameOfBlankCheque.Text, Convert.ToString(uOptSELRADEXBlankChequeNonCooperativeBank.Value), 
                     Convert.ToString(uOptSELRADEXBlankChequeValidSignature.Value), Convert.ToString(uOptSELRADEXBlankChequeContainsNoDate.Value), Convert.ToString(uOptSELRADEXBlankChequeIsNoCrossed.Value),                     
                     EmployeeId, CurrentDateTime);
            }

            //ELVOVEL
            if ((int)uCmbCompany.Value == 1)
            {
                // Mirrors the block above with the ELVOVEL controls. Both blocks pass the same
                // argument order, so a field added to one checklist has to be added to the other
                // in the same position.
                DistributorService.SaveOrUpdateELVOVELInfo(DistributorId, Convert.ToString(uOptELVOVELFilledupPage1MandetoryFields.Value), Convert.ToString(uOptELVOVELFilledupPage2MandetoryFields.Value),
                     Convert.ToString(uOptELVOVELFilledupPage3MandetoryFields.Value), Convert.ToString(uOptELVOVELFilledupPage4MandetoryFields.Value), Convert.ToString(uOptELVOVELFilledupPage6MandetoryFields.Value),
                     Convert.ToString(uOptELVOVELRepresentativeSignatureOnPage1.Value), Convert.ToString(uOptELVOVELRepresentativePhotographOnPage1.Value), Convert.ToString(uOptELVOVELRepresentativeSignatureOnPage6.Value),
                     Convert.ToString(uOptELVOVELBlankCheque3Leaf.Value), uTxtELVOVELBankNameOfBlankCheque.Text, Convert.ToString(uOptELVOVELBlankChequeNonCooperativeBank.Value),
                     Convert.ToString(uOptELVOVELBlankChequeValidSignature.Value), Convert.ToString(uOptELVOVELBlankChequeContainsNoDate.Value), Convert.ToString(uOptELVOVELBlankChequeIsNoCrossed.Value),
                     EmployeeId, CurrentDateTime);
            }

            //Save Experience and Plan Information
            DistributorService.SaveOrUpdateExperienceAndPlanInfo(DistributorId, lDistributorshipPesticidesExp, lDistributorshipMicronutrientsExp, 
                                                                 lDistributorshipMarketExp, lDistributorshipCropsCultivated, lDistributorshipCropsSold, 
                                                                 lDistributorshipSalesPlan);

            //Save File Save Information
            if (!UploadFiles(DistributorId, PANNo))
            {
                // A failed upload ends the save here, with every section above already saved but
                // no document record written. On success, the document call reads RemoteFileName
                // from lCMSFile entries 0 through 12, so that list must hold at least 13 items.
                return;
            }

            //Save Document
            DistributorService.SaveOrUpdateDocumentInfo(DistributorId, lCMSFile[0].RemoteFileName, lCMSFile[1].RemoteFileName,
                                                        lCMSFile[2].RemoteFileName, lCMSFile[3].RemoteFileName, lCMSFile[4].RemoteFileName,
                                                        lCMSFile[5].RemoteFileName, lCMSFile[6].RemoteFileName, lCMSFile[7].RemoteFileName,
                                                        lCMSFile[8].RemoteFileName, lCMSFile[9].RemoteFileName, lCMSFile[10].RemoteFileName,
                                                        lCMSFile[11].RemoteFileName, lCMSFile[12].RemoteFileName);
        }
    
        /// <summary>
        /// Checks the four pesticide-experience inputs top to bottom and stops at the first
        /// problem. It warns and moves focus to that box, and leaves the typed text in place so it
        /// can be corrected. String.IsNullOrEmpty treats whitespace-only text as entered.
        /// </summary>
        private void uBtnAddPesticideExp_Click(object sender, EventArgs e)
        {
            if (String.IsNullOrEmpty(uTxtCompanyPesticidesExp.Text))
            {
                this.ShowWarning("Please enter company name.");
                uTxtCompanyPesticidesExp.Focus();
                return;
            }

            // The emptiness test comes before the number test, so an empty box gets the "enter"
            // message rather than the "valid" one.
            if (String.IsNullOrEmpty(uTxtVintageOfRelationshipPesticidesExp.Text))
            {
                this.ShowWarning("Please enter vintage of relationship.");
                uTxtVintageOfRelationshipPesticidesExp.Focus();
                return;
            }

            // Reached only with non-empty text. Non-numeric input, for example "5y", zero or a
            // negative value shows a warning.
            if (!IsPositiveInt32(uTxtVintageOfRelationshipPesticidesExp.Text))
            {
                this.ShowWarning("Please enter valid vintage of relationship.");
                uTxtVintageOfRelationshipPesticidesExp.Focus();
                return;
            }

            // Key products are free text; only emptiness is checked.
            if (String.IsNullOrEmpty(uTxtKeyProductsPesticidesExp.Text))
            {
                this.ShowWarning("Please enter name of key products.");
                uTxtKeyProductsPesticidesExp.Focus();
                return;
            }

            if (String.IsNullOrEmpty(uTxtApproxTurnoverPesticidesExp.Text))
            {
                this.ShowWarning("Please enter approx. turnover of last year.");
                uTxtApproxTurnoverPesticidesExp.Focus();
                return;
            }

            // The turnover has to parse as a decimal greater than zero, so "0", "-10" and text
            // that does not parse are refused.
            if (!IsPositiveDecimal(uTxtApproxTurnoverPesticidesExp.Text))
            {
                this.ShowWarning("Please enter valid approx. turnover of last year.");
                uTxtApproxTurnoverPesticidesExp.Focus();
                return;
            }

            // The conversions here parse texts that the positivity checks above have already
            // accepted. The entry is built only after every check has passed.
            DistributorshipPesticidesExp tDistributorshipPesticidesExp = new DistributorshipPesticidesExp {
                CompanyName = uTxtCompanyPesticidesExp.Text, VintageOfRelationship = Convert.ToInt32(uTxtVintageOfRelationshipPesticidesExp.Text),
                KeyProductsSoldLastYear = uTxtKeyProductsPesticidesExp.Text, ApproximateTurnoverLastYear = Convert.ToDecimal(uTxtApproxTurnoverPesticidesExp.Text) };
            // The list is the record the save uses; the grid only shows it.
            lDistributorshipPesticidesExp.Add(tDistributorshipPesticidesExp);

            // The grid is pointed at the same list again and rebound so its rows are rebuilt from
            // the list and the new entry appears.
            ugPesticideExp.DataSource = lDistributorshipPesticidesExp;
            ugPesticideExp.DataBind();

            // The inputs are cleared only after a successful add. The chained assignment sets all
            // four boxes to the empty string for the next entry.
            uTxtCompanyPesticidesExp.Text = uTxtVintageOfRelationshipPesticidesExp.Text = uTxtKeyProductsPesticidesExp.Text = uTxtApproxTurnoverPesticidesExp.Text = String.Empty;
        }

        /// <summary>
        /// Clears only the four input boxes; rows already in lDistributorshipPesticidesExp and the
        /// grid stay.
        /// </summary>
        private void uBtnCancelPesticideExp_Click(object sender, EventArgs e)
        {
            uTxtCompanyPesticidesExp.Text = uTxtVintageOfRelationshipPesticidesExp.Text = uTxtKeyProductsPesticidesExp.Text = uTxtApproxTurnoverPesticidesExp.Text = String.Empty;
        }

        /// <summary>
        /// Acts only on clicks in the column keyed "Remove". The clicked row's Index is used as the
        /// list position, so grid rows must follow the list's order. With three rows, clicking the
        /// middle one removes list item 1.
        /// </summary>
        private void ugPesticideExp_ClickCellButton(object sender, CellEventArgs e)
        {
            if (e.Cell.Column.Key == "Remove")
            {
                lDistributorshipPesticidesExp.RemoveAt(e.Cell.Row.Index);
                // Rebinding after RemoveAt makes the grid drop the removed row and renumber the
                // rest, which keeps row indexes in step with list positions for the next removal.
                ugPesticideExp.DataSource = lDistributorshipPesticidesExp;
                ugPesticideExp.DataBind();
            }
        }

        /// <summary>
        /// Handles each grid row as it is set up. The Exists check avoids using the "Remove"
        /// indexer on a layout without that column. The image goes on the column's button
        /// appearance, so all rows share it and it is reassigned on every row. Each row's cell gets
        /// the value "Remove".
        /// </summary>
        private void ugPesticideExp_InitializeRow(object sender, InitializeRowEventArgs e)
        {
            if (e.Row.Cells.Exists("Remove"))
            {
                e.Row.Cells["Remove"].Column.CellButtonAppearance.Image = Properties.Resources.Delete;
                e.Row.Cells["Remove"].Value = "Remove";
            }
        }

        /// <summary>
        /// Follows the same check order, messages and add-then-rebind-then-clear flow as the
        /// pesticide handler, using the micronutrient inputs and lDistributorshipMicronutrientsExp.
        /// </summary>
        private void uBtnAddMicronutrientExp_Click(object sender, EventArgs e)
        {
            if (String.IsNullOrEmpty(uTxtCompanyMicronutrientsExp.Text))
            {
                this.ShowWarning("Please enter company name.");
                uTxtCompanyMicronutrientsExp.Focus();
                return;
            }

            if (String.IsNullOrEmpty(uTxtVintageOfRelationshipMicronutrientsExp.Text))
            {
                this.ShowWarning("Please enter vintage of relationship.");
                uTxtVintageOfRelationshipMicronutrientsExp.Focus();
                return;
            }

            // Runs only after the emptiness test passes, so a blank vintage is reported as
            // missing, not invalid.
            if (!IsPositiveInt32(uTxtVintageOfRelationshipMicronutrientsExp.Text))
            {
                this.ShowWarning("Please enter valid vintage of relationship.");
                uTxtVintageOfRelationshipMicronutrientsExp.Focus();
                return;
            }

            if (String.IsNullOrEmpty(uTxtKeyProductsMicronutrientsExp.Text))
            {
                this.ShowWarning("Please enter name of key products.");
                uTxtKeyProductsMicronutrientsExp.Focus();
                return;
            }

            if (String.IsNullOrEmpty(uTxtApproxTurnoverMicronutrientsExp.Text))
            {
                this.ShowWarning("Please enter approx. turnover of last year.");
                uTxtApproxTurnoverMicronutrientsExp.Focus();
                return;
            }

            // The turnover must pass the same positive-decimal test as the pesticide turnover
            // before the entry is built.
            if (!IsPositiveDecimal(uTxtApproxTurnoverMicronutrientsExp.Text))
            {
                this.ShowWarning("Please enter valid approx. turnover of last year.");
                uTxtApproxTurnoverMicronutrientsExp.Focus();
                return;
            }

            // The two numeric fields are parsed from text that has already passed the checks
            // above.
            DistributorshipMicronutrientsExp tDistributorshipMicronutrientsExp = new DistributorshipMicronutrientsExp
            {
                CompanyName = uTxtCompanyMicronutrientsExp.Text,
                VintageOfRelationship = Convert.ToInt32(uTxtVintageOfRelationshipMicronutrientsExp.Text),
                KeyProductsSoldLastYear = uTxtKeyProductsMicronutrientsExp.Text,
                ApproximateTurnoverLastYear = Convert.ToDecimal(uTxtApproxTurnoverMicronutrientsExp.Text)
            };
            // Later saved with the other experience lists by SaveOtherInformation.
            lDistributorshipMicronutrientsExp.Add(tDistributorshipMicronutrientsExp);

            // Rebinding to the same list refreshes the grid so the new entry shows.
            ugMicronutrientExp.DataSource = lDistributorshipMicronutrientsExp;
            ugMicronutrientExp.DataBind();

            // Cleared only after a successful add; a failed check leaves the text for correction.
            uTxtCompanyMicronutrientsExp.Text = uTxtVintageOfRelationshipMicronutrientsExp.Text = uTxtKeyProductsMicronutrientsExp.Text = uTxtApproxTurnoverMicronutrientsExp.Text = String.Empty;
        }

        /// <summary>
        /// Clears only the micronutrient inputs; the list and grid keep their rows.
        /// </summary>
        private void uBtnCancelMicronutrientExp_Click(object sender, EventArgs e)
        {
            uTxtCompanyMicronutrientsExp.Text = uTxtVintageOfRelationshipMicronutrientsExp.Text = uTxtKeyProductsMicronutrientsExp.Text = uTxtApproxTurnoverMicronutrientsExp.Text = String.Empty;
        }

        /// <summary>
        /// Removal uses the grid row's Index as the list position, so grid order must match list
        /// order.
        /// </summary>
        private void ugMicronutrientExp_ClickCellButton(object sender, CellEventArgs e)
        {
            if (e.Cell.Column.Key == "Remove")
            {
                lDistributorshipMicronutrientsExp.RemoveAt(e.Cell.Row.Index);
                // Rebinding keeps grid row indexes equal to list positions after the removal.
                ugMicronutrientExp.DataSource = lDistributorshipMicronutrientsExp;
                ugMicronutrientExp.DataBind();
            }
        }

        /// <summary>
        /// Same per-row setup as the pesticide grid: shared column image, and "Remove" as each
        /// row's cell value, guarded by Exists.
        /// </summary>
        private void ugMicronutrientExp_InitializeRow(object sender, InitializeRowEventArgs e)
        {
            if (e.Row.Cells.Exists("Remove"))
            {
                e.Row.Cells["Remove"].Column.CellButtonAppearance.Image = Properties.Resources.Delete;
                e.Row.Cells["Remove"].Value = "Remove";
            }
        }

        /// <summary>
        /// Checks the market inputs in this order: name, turnover, retailer count, retailer names.
        /// Each numeric box is tested for emptiness first and then for being a positive number. The
        /// first failure warns and takes focus, and no entry is added.
        /// </summary>
        private void uBtnAddMarketExp_Click(object sender, EventArgs e)
        {
            if (String.IsNullOrEmpty(uTxtNameMarketExp.Text))
            {
                this.ShowWarning("Please enter name of the market/region.");
                uTxtNameMarketExp.Focus();
                return;
            }

            // An empty turnover gets the "enter" message; the positivity check below runs only on
            // non-empty text.
            if (String.IsNullOrEmpty(uTxtApproxTurnoverMarketExp.Text))
            {
                this.ShowWarning("Please enter approx. turnover from the market/region.");
                uTxtApproxTurnoverMarketExp.Focus();
                return;
            }

            // Only numeric values above zero pass.
            if (!IsPositiveDecimal(uTxtApproxTurnoverMarketExp.Text))
            {
                this.ShowWarning("Please enter valid approx. turnover from the market/region.");
                uTxtApproxTurnoverMarketExp.Focus();
                return;
            }

            // The retailer count is checked before the retailer names, so a bad count is reported
            // even when names are also missing.
            if (String.IsNullOrEmpty(uTxtRetailersNoMarketExp.Text))
            {
                this.ShowWarning("Please enter approx. no. of your retailers at the market/region.");
                uTxtRetailersNoMarketExp.Focus();
                return;
            }

            // The retailer count must parse as an int above zero. For example, "0" and
            // "12.5" both warn.
            if (!IsPositiveInt32(uTxtRetailersNoMarketExp.Text))
            {
                this.ShowWarning("Please enter valid approx. no. of your retailers at the market/region.");
                uTxtRetailersNoMarketExp.Focus();
                return;
            }

            // Retailer names are free text and checked last; only emptiness is tested.
            if (String.IsNullOrEmpty(uTxtRetailersNameMarketExp.Text))
            {
                this.ShowWarning("Please enter name of key retailers.");
                uTxtRetailersNameMarketExp.Focus();
                return;
            }

            // Maps the four inputs onto the market entry, parsing turnover as decimal and the
            // retailer count as int.
            DistributorshipMarketExp tDistributorshipMarketExp = new DistributorshipMarketExp
            {
                MarketOrRegionName = uTxtNameMarketExp.Text,
                ApproximateTurnover = Convert.ToDecimal(uTxtApproxTurnoverMarketExp.Text),
                NoOfRetailers = Convert.ToInt32(uTxtRetailersNoMarketExp.Text),
                NameOfKeyRetailers = uTxtRetailersNameMarketExp.Text
            };
            // Added to lDistributorshipMarketExp, which SaveOtherInformation later saves as the
            // market experience.
            lDistributorshipMarketExp.Add(tDistributorshipMarketExp);

            // Pointing the grid at the same list and rebinding it makes the new row appear.
            ugMarketExp.DataSource = lDistributorshipMarketExp;
            ugMarketExp.DataBind();

            // All four market inputs are cleared, but only after a successful add.
            uTxtNameMarketExp.Text = uTxtApproxTurnoverMarketExp.Text = uTxtRetailersNoMarketExp.Text = uTxtRetailersNameMarketExp.Text = String.Empty;
        }

        /// <summary>
        /// Clears only the market inputs; rows already added stay in the list and grid.
        /// </summary>
        private void uBtnCancelMarketExp_Click(object sender, EventArgs e)
        {
            uTxtNameMarketExp.Text = uTxtApproxTurnoverMarketExp.Text = uTxtRetailersNoMarketExp.Text = uTxtRetailersNameMarketExp.Text = String.Empty;
        }

        /// <summary>
        /// Removes by the clicked row's Index, so it depends on the grid showing market entries in
        /// list order. Clicks in other columns do nothing.
        /// </summary>
        private void ugMarketExp_ClickCellButton(object sender, CellEventArgs e)
        {
            if (e.Cell.Column.Key == "Remove")
            {
                lDistributorshipMarketExp.RemoveAt(e.Cell.Row.Index);
                ugMarketExp.DataSource = lDistributorshipMarketExp;
                ugMarketExp.DataBind();
            }
        }

        /// <summary>
        /// Same per-row setup as the other two grids: the delete image goes on the shared column
        /// appearance and each row's cell is given "Remove", guarded by Exists.
        /// </summary>
        private void ugMarketExp_InitializeRow(object sender, InitializeRowEventArgs e)
        {
            if (e.Row.Cells.Exists("Remove"))
            {
                e.Row.Cells["Remove"].Column.CellButtonAppearance.Image = Properties.Resources.Delete;
                e.Row.Cells["Remove"].Value = "Remove";
            }
        }
    }
}
