/*
 * Covers a customer's credit limit change. The request editor computes the proposed limit and
 * saves the request as pending, the approval editor approves or rejects it, and the history view
 * shows a decided request. Customers come from Data.Customer with a 100000 current limit. Requests
 * that a test needs only as a starting point are made directly through CreditLimitService. Select
 * finds a customer's row in a list grid and is chained with && so that no button is clicked when
 * the row is missing, and results are read back through CustomerService after ProgramRunner.Run.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using CMS;
using Infragistics.Win.UltraWinEditors;
using Infragistics.Win.UltraWinGrid;
using SELRADEX.Services;
using SELRADEX.Utils;
using Xunit;

namespace WinForms.Tests
{
    /// <summary>Ribbon "Credit Limit Request" and "Credit Limit Approval": a customer's request, then its approval.</summary>
    public class CreditLimitTests
    {
        /// <summary>
        /// Matches on CustomerID with long.Equals(object), so only a boxed long of the same value
        /// counts. It returns false when no row matches, so callers stop before clicking.
        /// </summary>
        private static bool Select(UltraGrid grid, long customerId)
        {
            var row = grid.Rows.FirstOrDefault(r => customerId.Equals(r.Cells["CustomerID"].Value));
            if (row == null) return false;
            row.Selected = true;
            return true;
        }

        [Fact]
        public void IncreaseRequestIsSavedPendingWithTheProposedLimit()
        {
            long customer = Data.Customer("Credit Request Traders", "CRDRQ1234K", 100000m);
            string proposed = null;
            var messages = new List<string>();
            ProgramRunner.Run(Ui.LoginAsAdmin().Concat(new Func<bool>[]
            {
                () => Ui.Tool("Credit Limit Request"),
                () =>
                {
                    var view = Ui.Child<CreditLimitRequestViewForm>();
                    return view != null && Select(ProgramRunner.Field<UltraGrid>(view, "ugResult"), customer) && Ui.Click(view, "uBtnAdd");
                },
                () =>
                {
                    var editor = Ui.Child<CreditLimitRequestEditorForm>();
                    if (editor == null) return false;
                    ProgramRunner.Field<UltraOptionSet>(editor, "uOptChangeRequired").Value = "Increse";
                    ProgramRunner.Field<UltraTextEditor>(editor, "uTxtProposedBusinessPlan").Text = "900000";
                    ProgramRunner.Field<UltraTextEditor>(editor, "uTxtAmountOfChange").Text = "50000";
                    ProgramRunner.Field<UltraTextEditor>(editor, "uTxtRequesterJustification").Text = "Season demand";
                    ProgramRunner.Field<UltraComboEditor>(editor, "uCmbVrifier").SelectedIndex = 1;
                    // Read after the amount is set: the current 100000 plus the 50000 change gives
                    // the 150000.00 asserted afterwards.
                    proposed = ProgramRunner.Field<UltraTextEditor>(editor, "uTxtProposedCreditLimit").Text;
                    return Ui.Click(editor, "uBtnSave");
                },
                Ui.AnswerUntilClosed<CreditLimitRequestEditorForm>(messages),
            }).ToArray());
            Assert.Equal("150000.00", proposed);
            // No confirmation box comes before this save, so the first message is already the
            // result.
            Assert.Equal("Information saved successfully.", messages[0]);
            var request = CustomerService.GetById(customer).cms_customer_creditlimit.Single();
            Assert.Equal((int)CreditLimitStatus.Pending, request.StatusId);
            Assert.Equal(150000m, request.ProposedLimit);
            // The verifier at index 1 is expected to be stored as ID 1.
            Assert.Equal(1L, request.VerifierID);
        }

        [Fact]
        public void ApprovalSetsTheCustomersLimitAndRejectionKeepsIt()
        {
            long approved = Data.Customer("Credit Approve Traders", "CRDAP1234K", 100000m);
            long rejected = Data.Customer("Credit Reject Traders", "CRDRJ1234K", 100000m);
            foreach (var c in new[] { approved, rejected })
                CreditLimitService.SaveForApproval(c, "Increse", 900000m, 50000m, 150000m, "Season demand", 1, 1);
            var messages = new List<string>();
            // Builds the three steps for one decision. They run twice in one session, so the
            // approval list must still be open after the first editor closes.
            Func<long, string, Func<bool>[]> decide = (customer, button) => new Func<bool>[]
            {
                () =>
                {
                    var view = Ui.Child<CreditLimitApprovalRequestViewForm>();
                    return view != null && Select(ProgramRunner.Field<UltraGrid>(view, "ugResult"), customer) && Ui.Click(view, "uBtnEdit");
                },
                () =>
                {
                    var editor = Ui.Child<CreditLimitApprovalRequestEditorForm>();
                    if (editor == null) return false;
                    // The approver enters 140000, below the 150000 proposed, so the assertions
                    // show that the approver's figure becomes the limit.
                    ProgramRunner.Field<UltraTextEditor>(editor, "uTxtApprovedCreditLimit").Text = "140000";
                    ProgramRunner.Field<UltraTextEditor>(editor, "uTxtVerifierJustification").Text = "Checked";
                    return Ui.Click(editor, button);
                },
                Ui.AnswerUntilClosed<CreditLimitApprovalRequestEditorForm>(messages),
            };
            ProgramRunner.Run(Ui.LoginAsAdmin().Concat(new Func<bool>[] { () => Ui.Tool("Credit Limit Approval") })
                .Concat(decide(approved, "uBtnApprove")).Concat(decide(rejected, "uBtnReject")).ToArray());
            // Each decision asks for confirmation first, then reports the save.
            Assert.Equal(new[] { "Do you want to approve this information?", "Information saved successfully.",
                "Do you want to reject this information?", "Information saved successfully." }, messages);
            var a = CustomerService.GetById(approved);
            Assert.Equal((int)CreditLimitStatus.Approved, a.cms_customer_creditlimit.Single().StatusId);
            Assert.Equal(140000m, a.CurrentCreditLimit);
            var r = CustomerService.GetById(rejected);
            Assert.Equal((int)CreditLimitStatus.Rejected, r.cms_customer_creditlimit.Single().StatusId);
            // Rejection leaves the limit that Data.Customer set.
            Assert.Equal(100000m, r.CurrentCreditLimit);
        }
        [Fact]
        public void DecidedRequestOpensInTheHistoryView()
        {
            long customer = Data.Customer("Credit History Traders", "CRDHS1234K", 100000m);
            // A decrease of 20000 from 100000 gives the proposed 80000, which is then approved at
            // the same figure.
            var request = CreditLimitService.SaveForApproval(customer, "Decrese", 0m, 20000m, 80000m, "Slow payments", 1, 1);
            CreditLimitService.SaveAsApproved(request.ID, 80000m, "Agreed", 1);
            string status = null, approved = null, change = null;
            ProgramRunner.Run(Ui.LoginAsAdmin().Concat(new Func<bool>[]
            {
                () => Ui.Tool("Credit Limit Request"),
                () =>
                {
                    var view = Ui.Child<CreditLimitRequestViewForm>();
                    // View opens the history form for the customer's decided request.
                    return view != null && Select(ProgramRunner.Field<UltraGrid>(view, "ugResult"), customer) && Ui.Click(view, "uBtnView");
                },
                () =>
                {
                    var history = Ui.Child<CreditLimitHistoryViewForm>();
                    if (history == null) return false;
                    status = ProgramRunner.Field<UltraTextEditor>(history, "uTxtStatus").Text;
                    approved = ProgramRunner.Field<UltraTextEditor>(history, "uTxtApprovedLimit").Text;
                    // The option set's Value is an object; Convert.ToString turns a null into an
                    // empty string, so a null value would fail the assertion rather than throw.
                    change = Convert.ToString(ProgramRunner.Field<UltraOptionSet>(history, "uOptChangeRequired").Value);
                    return true;
                },
            }).ToArray());
            Assert.Equal("Approved", status);
            Assert.Equal("80000.00", approved);
            Assert.Equal("Decrese", change);
        }
    }
}
