/*
 * Drives the Add Brand Distributor list and its new-distributorship editor, checking the editor's
 * validation warnings, its draft save and its send-for-approval save. Each test starts from
 * OpenNewEditor's steps and appends its own steps for ProgramRunner.Run. OpenNewEditor logs in,
 * opens the list, clicks New and finishes once the editor exists. Message boxes are answered
 * through Ui, and their texts are kept for assertions after Run returns. Saved records are read
 * back by PAN through DistributorService. The full send-for-approval test also downloads the
 * uploaded files from the configured image storage and compares them byte for byte with the local
 * copies.
 */
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Drawing.Imaging;
using System.IO;
using System.Linq;
using System.Net;
using CMS;
using Infragistics.Win.UltraWinEditors;
using Infragistics.Win.UltraWinGrid;
using Infragistics.Win.UltraWinMaskedEdit;
using SELRADEX.Services;
using Xunit;

namespace WinForms.Tests
{
    /// <summary>Ribbon "Add Brand Distributor": the list, its New button, the editor's two saves.</summary>
    public class BrandDistributorshipTests
    {
        /// <summary>
        /// The last step is true only once the editor form exists, so steps appended after it can
        /// fetch the editor without a null check.
        /// </summary>
        private static Func<bool>[] OpenNewEditor()
        {
            return Ui.LoginAsAdmin().Concat(new Func<bool>[]
            {
                () => Ui.Tool("Add Brand Distributor"),
                () => Ui.Child<BrandDistributorshipViewForm>() != null && Ui.Click(Ui.Child<BrandDistributorshipViewForm>(), "uBtnAdd"),
                () => Ui.Child<BrandDistributorshipEditorForm>() != null,
            }).ToArray();
        }

        /// <summary>
        /// Needs the editor to be open already. It fills only the organization, the PAN and the
        /// company at index 1, which is not enough to send for approval.
        /// </summary>
        private static void Fill(string organization, string pan)
        {
            var f = Ui.Child<BrandDistributorshipEditorForm>();
            ProgramRunner.Field<UltraTextEditor>(f, "uTxtOrganizationName").Text = organization;
            ProgramRunner.Field<UltraTextEditor>(f, "uTxtPANNo").Text = pan;
            ProgramRunner.Field<UltraComboEditor>(f, "uCmbCompany").SelectedIndex = 1;
        }

        [Fact]
        public void DraftIsSavedAfterConfirmingAndListed()
        {
            var messages = new List<string>();
            bool listed = false;
            ProgramRunner.Run(OpenNewEditor().Concat(new Func<bool>[]
            {
                () => { Fill("Green Field Agro", "GRNFA1234K"); return Ui.Click(Ui.Child<BrandDistributorshipEditorForm>(), "uBtnSaveAsDraft"); },
                // "Do you want to save anyway?", then "saved".
                Ui.AnswerUntilClosed<BrandDistributorshipEditorForm>(messages),
                () =>
                {
                    // By this step the editor has closed and the list is showing again.
                    var grid = ProgramRunner.Field<UltraGrid>(Ui.Child<BrandDistributorshipViewForm>(), "ugResult");
                    // The list row is expected to read SUBMITTED, while the stored status asserted
                    // afterwards is Draft.
                    listed = grid.Rows.Any(r => "Green Field Agro".Equals(r.Cells["OrganizationName"].Value) && "SUBMITTED".Equals(r.Cells["Status"].Value));
                    return true;
                },
            }).ToArray());
            // The first box is the confirmation asked before a draft with unfilled fields is kept.
            Assert.Contains("Do you want to save anyway?", messages[0]);
            Assert.Equal("Information saved successfully.", messages.Last());
            var saved = DistributorService.GetByPANNo("GRNFA1234K");
            Assert.Equal("Green Field Agro", saved.OrganizationName);
            Assert.Equal((int)StatusEnum.Draft, saved.StatusId);
            Assert.True(listed);
        }

        [Fact]
        public void IncompleteRequestIsNotSentForApproval()
        {
            string message = null;
            bool stays = false;
            ProgramRunner.Run(OpenNewEditor().Concat(new Func<bool>[]
            {
                () =>
                {
                    // Fill leaves the mobile number blank, which is one of the two warnings the
                    // test expects.
                    Fill("Half Filled Traders", "HLFFT1234K");
                    var f = Ui.Child<BrandDistributorshipEditorForm>();
                    // 4-wheelers with no usage chosen; the 2-wheeler usage is chosen.
                    ProgramRunner.Field<UltraOptionSet>(f, "uOptHas4Wheelers").Value = "Yes";
                    // The 2-wheeler usage is chosen, while the 4-wheeler usage is left unchosen.
                    ProgramRunner.Field<UltraOptionSet>(f, "uOptUsedFor2Wheelers").Value = "Business";
                    return Ui.Click(f, "uBtnSendForApproval");
                },
                () => (message = Ui.Answer("OK")) != null,
                () => { stays = Ui.Child<BrandDistributorshipEditorForm>() != null; return true; },
            }).ToArray());
            // One warning box lists several missing fields, so each warning is checked with
            // Contains rather than by equality.
            Assert.Contains("Please enter mobile number.", message);
            Assert.Contains("Please select used for 4-wheeler.", message);
            Assert.True(stays);
            // A request that fails validation stores nothing, so no record exists under its PAN.
            Assert.Null(DistributorService.GetByPANNo("HLFFT1234K"));
        }
    

        [Fact]
        public void NonNumericVintageWarnsWhenAddingAPesticideCompany()
        {
            string message = null;
            ProgramRunner.Run(OpenNewEditor().Concat(new Func<bool>[]
            {
                () =>
                {
                    var f = Ui.Child<BrandDistributorshipEditorForm>();
                    ProgramRunner.Field<UltraTextEditor>(f, "uTxtCompanyPesticidesExp").Text = "Bayer";
                    // "5y" cannot be read as a number, so the editor warns about it.
                    ProgramRunner.Field<UltraTextEditor>(f, "uTxtVintageOfRelationshipPesticidesExp").Text = "5y";
                    // The add button sits on a tab, so that tab is brought to the front before the
                    // click.
                    Ui.ShowTabOf(f, "uBtnAddPesticidesExp");
                    return Ui.Click(f, "uBtnAddPesticidesExp");
                },
                () => (message = Ui.Answer("OK")) != null,
            }).ToArray());
            Assert.Equal("Please enter valid vintage of relationship.", message);
        }

        [Fact]
        public void CompleteRequestIsSentForApprovalWithItsFiles()
        {
            // The three upload files are written fresh into a fixed temp folder: an 8 by 8 JPEG,
            // and two small text files that begin with a PDF header.
            string dir = Path.Combine(Path.GetTempPath(), "winforms-tests-files");
            Directory.CreateDirectory(dir);
            string photo = Path.Combine(dir, "photo.jpg"), cheque = Path.Combine(dir, "cheque.pdf"), form = Path.Combine(dir, "form.pdf");
            using (var image = new Bitmap(8, 8)) image.Save(photo, ImageFormat.Jpeg);
            File.WriteAllText(cheque, "%PDF-1.4 blank cheque");
            File.WriteAllText(form, "%PDF-1.4 full form");
            var messages = new List<string>();
            // Declared outside the steps so that the later browse and click steps reuse the same
            // editor instance.
            BrandDistributorshipEditorForm f = null;
            ProgramRunner.Run(OpenNewEditor().Concat(new Func<bool>[]
            {
                () =>
                {
                    f = Ui.Child<BrandDistributorshipEditorForm>();
                    Fill("Complete Agro Traders", "CMPAT1234K");
                    // Answers every yes/no question with No.
                    foreach (var o in new[] { "uOptHasRegisteredGST", "uOptIsExistingDistributorOfPesticides", "uOptIsExistingDistributorOfMicronutrients",
                        "uOptHasOtherAgricultureBusiness", "uOptHasNonAgricultureBusiness", "uOptHasCCODBankFacility", "uOptIsOfficeOwnedByDistributor",
                        "uOptIsGodownOwnedByDistributor", "uOptHasLandPercel", "uOptHasHouseProperty" })
                        ProgramRunner.Field<UltraOptionSet>(f, o).Value = "No";
                    var options = new Dictionary<string, string> { { "uOptNatureOfEntity", "Sole Proprietorship" }, { "uOptRepresentativeType", "Proprietor" },
                        { "uOptTypeOfLocation", "Shop" }, { "uOptAuthorizedPersonGender", "Male" }, { "uOptAuthorizedPersonRelationship", "Owner" },
                        { "uOptPrimaryAccountType", "Current" }, { "uOptPaidThrough", "RTGS" } };
                    foreach (var o in options) ProgramRunner.Field<UltraOptionSet>(f, o.Key).Value = o.Value;
                    // Fills the remaining text fields; the security deposit, business volume and
                    // credit limit are given as plain digit strings.
                    var texts = new Dictionary<string, string> { { "uTxtRepresentativeName", "A. Sen" }, { "uTxtMobileNo", "9830011111" },
                        { "uTxtEmail", "asen@example.com" }, { "uTxtPostalAddressStreet", "4 Lake Road" }, { "uTxtPostalAddressPO", "Lake Market" },
                        { "uTxtPostalAddressPIN", "700029" }, { "uTxtPesticideLicenseNo", "PL-4411" }, { "uTxtAuthorizedPersonName", "A. Sen" },
                        { "uTxtAreaOfOperation", "South Kolkata" }, { "uTxtPrimaryBankName", "State Bank" }, { "uTxtPrimaryBranchNameWithAddress", "Gariahat" },
                        { "uTxtPrimaryIFSCode", "SBIN0001234" }, { "uTxtPrimaryAccountNo", "1234567890" }, { "uTxtSecurityDeposite", "50000" },
                        { "uTxtELVOVELBankNameOfBlankCheque", "State Bank" }, { "uTxtProposedBusinessVolume", "500000" },
                        { "uTxtRequiredCreditLimit", "100000" }, { "uTxtRequesterJustification", "Large retail network" } };
                    foreach (var t in texts) ProgramRunner.Field<UltraTextEditor>(f, t.Key).Text = t.Value;
                    // Dates go into masked editors as day/month/year text.
                    ProgramRunner.Field<UltraMaskedEdit>(f, "uTxtPesticideLicenseValidUpto").Text = "31/12/2030";
                    ProgramRunner.Field<UltraMaskedEdit>(f, "uTxtDOB").Text = "15/06/1975";
                    ProgramRunner.Field<UltraComboEditor>(f, "uCmbPostalAddressDistrict").SelectedIndex = 1;
                    // Group in-charge, senior, junior: each choice fills the next list.
                    foreach (var c in new[] { "uCmbGIC", "uCmbSNR", "uCmbJNR" }) ProgramRunner.Field<UltraComboEditor>(f, c).SelectedIndex = 1;
                    // Adds one sales plan row for the product at index 1, with 10 and 12 for the
                    // two years; the Year1 value is asserted afterwards as 10.
                    ProgramRunner.Field<UltraComboEditor>(f, "uCmbProducts").SelectedIndex = 1;
                    ProgramRunner.Field<UltraTextEditor>(f, "uTxtQuantityYear1").Text = "10";
                    ProgramRunner.Field<UltraTextEditor>(f, "uTxtQuantityYear2").Text = "12";
                    Ui.ShowTabOf(f, "uBtnAddSalesPlan");
                    return Ui.Click(f, "uBtnAddSalesPlan");
                },
                () => { Ui.ShowTabOf(f, "uBtnAuthorizedPersonPhotoBrowse"); return Ui.Click(f, "uBtnAuthorizedPersonPhotoBrowse"); },
                () => Ui.ChooseFile(photo),
                () => Ui.ClickEditorButton(f, "uTxtELVOVELBlankChequeFile", "Browse"),
                () => Ui.ChooseFile(cheque),
                () => Ui.ClickEditorButton(f, "uTxtELVOVELFullFormFile", "Browse"),
                () => Ui.ChooseFile(form),
                () => Ui.Click(f, "uBtnLast"),
                () => Ui.Click(f, "uBtnSendForApproval"),
                () =>
                {
                    // Answers Yes to each box. Any text starting with "Please" is taken as a
                    // validation warning and fails the test with that text.
                    var m = Ui.Answer("Yes");
                    if (m != null && m.StartsWith("Please")) throw new Exception(m);
                    if (m != null) messages.Add(m);
                    // Done once the editor has closed and no message box is left open.
                    return Ui.Child<BrandDistributorshipEditorForm>() == null && ProgramRunner.MessageBox == null;
                },
            }).ToArray());
            Assert.Equal("Information saved successfully.", messages.Last());
            var saved = DistributorService.GetByPANNo("CMPAT1234K");
            Assert.Equal((int)StatusEnum.Submitted, saved.StatusId);
            // The junior picked at index 1 is expected to be stored as ID 3.
            Assert.Equal(3L, saved.JuniorRepresentativeID);
            Assert.Equal(10m, saved.cms_distributor_sales_plan.Single().Year1QuantityInMT);
            // The storage base from configuration is joined with each stored relative path to
            // build the download address.
            var storage = ConfigurationService.GetValueByKey("CMS_IMAGE_STORAGE");
            using (var web = new WebClient())
            {
                // Each downloaded file must equal the local file byte for byte.
                Assert.Equal(File.ReadAllBytes(photo), web.DownloadData(storage + saved.AuthorizedPersonPhoto));
                Assert.Equal(File.ReadAllBytes(cheque), web.DownloadData(storage + saved.cms_distributor_elvovel.BlankChequeFile));
                Assert.Equal(File.ReadAllBytes(form), web.DownloadData(storage + saved.cms_distributor_elvovel.FullFormFile));
            }
        }

        [Fact]
        public void SalesPlanQuantityThatIsNoNumberGetsAWarning()
        {
            string message = null;
            ProgramRunner.Run(OpenNewEditor().Concat(new Func<bool>[]
            {
                () =>
                {
                    var f = Ui.Child<BrandDistributorshipEditorForm>();
                    ProgramRunner.Field<UltraComboEditor>(f, "uCmbProducts").SelectedIndex = 1;
                    // "1..5" does not parse as a number, so adding the row is refused with a
                    // warning for Year1.
                    ProgramRunner.Field<UltraTextEditor>(f, "uTxtQuantityYear1").Text = "1..5";
                    ProgramRunner.Field<UltraTextEditor>(f, "uTxtQuantityYear2").Text = "12";
                    Ui.ShowTabOf(f, "uBtnAddSalesPlan");
                    return Ui.Click(f, "uBtnAddSalesPlan");
                },
                () => (message = Ui.Answer("OK")) != null,
            }).ToArray());
            Assert.Equal("Please enter Quantity (Year1).", message);
        }
    }
}
