/*
 * Drives the running WinForms program through the Approved Customers ribbon tool, using records
 * made by Data, then checks what the forms showed and what DistributorService reads back. Each
 * test hands ProgramRunner.Run one array of steps. The array starts with Ui's admin login steps,
 * followed by lambdas that open a form, read or set its controls by name through
 * ProgramRunner.Field, and click buttons. Values seen inside the steps are kept in locals declared
 * before Run and asserted only after it returns. ClickOnRow is the shared step that selects a row
 * in the list grid by distributorship ID and clicks a button on the list.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using CMS;
using Infragistics.Win.UltraWinEditors;
using Infragistics.Win.UltraWinGrid;
using SELRADEX.Services;
using Xunit;

namespace WinForms.Tests
{
    /// <summary>Ribbon "Approved Customers": a customer's distributorship opened from the list, changed and saved.</summary>
    public class ApprovedCustomerTests
    {
        [Fact]
        public void OpenedDistributorshipShowsItsRecordAndSavesChanges()
        {
            Data.Customer("Opened Customer Traders", "OPNCT1234K", 125000m);
            // Data.Customer returns the customer's ID, but the list's ID column holds the
            // distributorship's ID, so the distributorship is looked up again by PAN.
            long id = DistributorService.GetByPANNo("OPNCT1234K").ID;
            string shownName = null, shownPan = null;
            object shownLimit = null;
            var messages = new List<string>();
            ProgramRunner.Run(Ui.LoginAsAdmin().Concat(new Func<bool>[]
            {
                () => Ui.Tool("Approved Customers"),
                () =>
                {
                    // Returns false instead of throwing when the list form is not open.
                    var view = Ui.Child<ApprovedCustomerViewForm>();
                    if (view == null) return false;
                    // long.Equals(object) only matches a boxed long of the same value, so the ID
                    // cell must hold a long; First throws if no row matches.
                    var row = ProgramRunner.Field<UltraGrid>(view, "ugResult").Rows.First(r => id.Equals(r.Cells["ID"].Value));
                    // Read from the grid before editing, to compare with the 125000 limit that
                    // Data.Customer gave the customer.
                    shownLimit = row.Cells["ApprovedCreditLimit"].Value;
                    row.Selected = true;
                    return Ui.Click(view, "uBtnEdit");
                },
                () =>
                {
                    var editor = Ui.Child<BrandApprovedDistributorshipEditorForm>();
                    if (editor == null) return false;
                    shownName = ProgramRunner.Field<UltraTextEditor>(editor, "uTxtOrganizationName").Text;
                    shownPan = ProgramRunner.Field<UltraTextEditor>(editor, "uTxtPANNo").Text;
                    // Only this field is changed, and the last assertion checks that the new value
                    // reached the database.
                    ProgramRunner.Field<UltraTextEditor>(editor, "uTxtAuthorizedPersonName").Text = "S. Das";
                    return Ui.Click(editor, "uBtnSave");
                },
                Ui.AnswerUntilClosed<BrandApprovedDistributorshipEditorForm>(messages),
            }).ToArray());
            Assert.Equal(125000m, shownLimit);
            Assert.Equal("Opened Customer Traders", shownName);
            Assert.Equal("OPNCT1234K", shownPan);
            // messages holds every box answered until the editor closed, and only the last one is
            // the save result.
            Assert.Equal("Information saved successfully.", messages.Last());
            Assert.Equal("S. Das", DistributorService.GetById(id).AuthorizedPersonName);
        }

        [Fact]
        public void CustomerOfEachCompanyWithItsChequeStoredSavesWithoutTheChequeWarning()
        {
            // The same flow runs once per company, each with its own PAN so that GetByPANNo finds
            // the right record.
            foreach (int company in new[] { 1, 2 })
            {
                string pan = (company == 1 ? "CHQAA" : "CHQAB") + "1234K";
                Data.Customer("Cheque Stored Traders " + company, pan, 80000m, company);
                long id = DistributorService.GetByPANNo(pan).ID;
                string cheque = "distributor/" + pan + "/cheque.pdf";
                // The cheque path goes into a different argument slot for each company: the 12th
                // value after the ID for company 1 and the 10th for company 2. Every other
                // document value stays null.
                DistributorService.SaveOrUpdateDocumentInfo(id, null, null, null, null, null, null, null, null, null,
                    company == 2 ? cheque : null, null, company == 1 ? cheque : null, null);
                var messages = new List<string>();
                ProgramRunner.Run(Ui.LoginAsAdmin().Concat(new Func<bool>[]
                {
                    () => Ui.Tool("Approved Customers"),
                    ClickOnRow(id, "uBtnEdit"),
                    () => Ui.Child<BrandApprovedDistributorshipEditorForm>() != null && Ui.Click(Ui.Child<BrandApprovedDistributorshipEditorForm>(), "uBtnSave"),
                    Ui.AnswerUntilClosed<BrandApprovedDistributorshipEditorForm>(messages),
                }).ToArray());
                // With the cheque stored in that company's slot, the save must not show the
                // blank-cheque warning, and it must still report success.
                Assert.DoesNotContain(messages, m => m.Contains("Please upload blank cheque"));
                Assert.Equal("Information saved successfully.", messages.Last());
            }
        }

        [Fact]
        public void DistributorshipWhosePhotoIsMissingOnTheServerStillShowsTheRest()
        {
            Data.Customer("Missing Photo Traders", "MSPHT1234K", 70000m);
            long id = DistributorService.GetByPANNo("MSPHT1234K").ID;
            // Points the photo at a path where no file is stored.
            DistributorService.SaveOrUpdateDocumentInfo(id, "distributor/MSPHT1234K/no-such-photo.jpg", null, null, null, null, null, null, null, null, null, null, null, null);
            // Gives the record the area of operation that the editor is expected to show, even
            // though the photo is missing.
            DistributorService.SaveOrUpdateCompanyInfo(id, "North Bengal", 1, DateTime.Now);
            string area = null;
            ProgramRunner.Run(Ui.LoginAsAdmin().Concat(new Func<bool>[]
            {
                () => Ui.Tool("Approved Customers"),
                ClickOnRow(id, "uBtnEdit"),
                () =>
                {
                    var editor = Ui.Child<BrandApprovedDistributorshipEditorForm>();
                    if (editor == null) return false;
                    area = ProgramRunner.Field<UltraTextEditor>(editor, "uTxtAreaOfOperation").Text;
                    // No save is made, so the step closes the editor itself and reports success.
                    editor.Close();
                    return true;
                },
            }).ToArray());
            Assert.Equal("North Bengal", area);
        }

        /// <summary>Selects the customer's row in the Approved Customers list and clicks the button.</summary>
        static Func<bool> ClickOnRow(long id, string button) => () =>
        {
            // Returns false when the list is not open; once the list is open, First throws if the
            // ID is not in the grid.
            var view = Ui.Child<ApprovedCustomerViewForm>();
            if (view == null) return false;
            ProgramRunner.Field<UltraGrid>(view, "ugResult").Rows.First(r => id.Equals(r.Cells["ID"].Value)).Selected = true;
            return Ui.Click(view, button);
        };

        [Fact]
        public void ReinstatementSendsTheCustomerBackForApprovalWithBothCompanies()
        {
            // The customer is made for company 2, but the assertions expect company 1 after
            // reinstatement.
            Data.Customer("Reinstated Agro Traders", "RNSTA1234K", 60000m, company: 2);
            long id = DistributorService.GetByPANNo("RNSTA1234K").ID;
            string message = null;
            ProgramRunner.Run(Ui.LoginAsAdmin().Concat(new Func<bool>[]
            {
                () => Ui.Tool("Approved Customers"),
                ClickOnRow(id, "uBtnAdd"),
                () => Ui.Child<BrandDistributorshipReinstatementEditorForm>() != null && Ui.Click(Ui.Child<BrandDistributorshipReinstatementEditorForm>(), "uBtnSendForApproval"),
                () =>
                {
                    var verifier = Ui.Child<DistributorVerifierForm>();
                    if (verifier == null) return false;
                    // The verifier at index 1 is expected to be stored as ID 1.
                    verifier.uCmbVrifier.SelectedIndex = 1;
                    return Ui.Click(verifier, "uBtnSubmit");
                },
                () => (message = Ui.Answer("OK")) != null,
                () => Ui.Child<BrandDistributorshipReinstatementEditorForm>() == null,
            }).ToArray());
            Assert.Equal("Information saved successfully.", message);
            var saved = DistributorService.GetById(id);
            Assert.Equal((int)StatusEnum.Submitted, saved.StatusId);
            Assert.True(saved.IsReinstatement);
            Assert.Equal(1, saved.CompanyId);
            Assert.Equal(1L, saved.VerifierID);
        }
    }
}
