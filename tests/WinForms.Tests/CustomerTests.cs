/*
 * Turns an approved distributorship into a customer through the Add Customer list and editor. The
 * distributorship is made by Data.Approved and has no customer yet. The editor is expected to
 * prefill the organization name, and the test sets only the location and one ledger. It then
 * checks the stored limit, the location, the ledger name and the distributorship's link to the new
 * customer.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using CMS;
using Infragistics.Win.UltraWinEditors;
using Infragistics.Win.UltraWinGrid;
using Infragistics.Win.UltraWinListView;
using SELRADEX.Services;
using Xunit;

namespace WinForms.Tests
{
    /// <summary>Ribbon "Add Customer": an approved distributorship picked from the list and made a customer.</summary>
    public class CustomerTests
    {
        [Fact]
        public void ApprovedDistributorshipBecomesCustomerWithItsLimitAndLedger()
        {
            // Returns the distributorship's ID, which is what the list's ID column holds.
            long id = Data.Approved("New Customer Agencies", "NWCST1234K", 90000m);
            string prefilled = null, message = null;
            ProgramRunner.Run(Ui.LoginAsAdmin().Concat(new Func<bool>[]
            {
                () => Ui.Tool("Add Customer"),
                () =>
                {
                    var view = Ui.Child<ApprovedDistributorshipViewForm>();
                    if (view == null) return false;
                    ProgramRunner.Field<UltraGrid>(view, "ugResult").Rows.First(r => id.Equals(r.Cells["ID"].Value)).Selected = true;
                    return Ui.Click(view, "uBtnAdd");
                },
                () =>
                {
                    var editor = Ui.Child<CustomerEditorForm>();
                    if (editor == null) return false;
                    prefilled = ProgramRunner.Field<UltraTextEditor>(editor, "uTxtName").Text;
                    // The distributor's junior officer, depot, state and district come prefilled; the user picks the location and a ledger.
                    ProgramRunner.Field<UltraComboEditor>(editor, "uCmbLocation").Value = 1L;
                    // Checks the PESTICIDES ledger, whose stored name is expected to be the
                    // organization name with -P appended.
                    ProgramRunner.Field<UltraListView>(editor, "uLvLedgers").Items.First(i => i.Text == "PESTICIDES").CheckState = System.Windows.Forms.CheckState.Checked;
                    return Ui.Click(editor, "uBtnSave");
                },
                () => (message = Ui.Answer("OK")) != null,
            }).ToArray());
            Assert.Equal("New Customer Agencies", prefilled);
            Assert.Equal("Information saved successfully.", message);
            var customer = CustomerService.GetByPAN("NWCST1234K");
            // The customer is expected to carry over the 90000 limit given at approval.
            Assert.Equal(90000m, customer.CurrentCreditLimit);
            Assert.Equal(1L, customer.LocationID);
            // Exactly one ledger is expected, so only the checked item is saved.
            Assert.Equal(new[] { "New Customer Agencies-P" }, customer.selradex_customer_ledger_master.Select(l => l.Name).ToArray());
            // The distributorship must now point at the new customer's ID.
            Assert.Equal(customer.ID, DistributorService.GetById(id).CustomerID);
        }
    }
}
