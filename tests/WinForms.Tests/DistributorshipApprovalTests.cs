/*
 * Drives the running program through the list of distributor requests awaiting approval. Each test
 * seeds a request, opens it through OpenRequest, approves, rejects or views it, and then checks
 * what the screens showed and what DistributorService reads back. Every step is a Func<bool>
 * handed to ProgramRunner.Run, which calls it once per timer tick until it returns true. A step
 * that does not find its form yet returns false and is simply tried again on the next tick. Values
 * seen inside steps are kept in locals and asserted only after Run has closed the program.
 */
using System;
using System.Linq;
using System.Windows.Forms;
using CMS;
using Infragistics.Win.UltraWinEditors;
using Infragistics.Win.UltraWinGrid;
using SELRADEX.Services;
using Xunit;

namespace WinForms.Tests
{
    /// <summary>Ribbon "Approve Distributor Request": a pending request opened from the list, approved or rejected.</summary>
    public class DistributorshipApprovalTests
    {
        /// <summary>Logs in, opens the request list and the request with this id.</summary>
        private static Func<bool>[] OpenRequest(long id)
        {
            // The login steps come first, so the request list is opened only once the main window
            // is up. The three steps after them run in order, and each is repeated until it
            // returns true.
            return Ui.LoginAsAdmin().Concat(new Func<bool>[]
            {
                () => Ui.Tool("Approve Distributor Request"),
                () =>
                {
                    var view = Ui.Child<DistributorshipApprovalRequestViewForm>();
                    if (view == null) return false;
                    // The grid is read through ProgramRunner.Field, which finds the control by its
                    // field name with reflection.
                    var grid = ProgramRunner.Field<UltraGrid>(view, "ugResult");
                    // First throws if the id is not in the grid, and Run turns that into a failed
                    // run, not a retry. The id is compared with Equals against the boxed cell
                    // value, so a cell holding anything but a long with this value does not match.
                    grid.Rows.First(r => id.Equals(r.Cells["ID"].Value)).Selected = true;
                    return Ui.Click(view, "uBtnEdit");
                },
                () => Ui.Child<BrandDistributorshipApprovalRequestEditorForm>() != null,
            }).ToArray();
        }

        private static bool Listed(long id)
        {
            // This reads the list form's grid again at the moment it is called. If no list form
            // were found, Field would be called on null and throw.
            var grid = ProgramRunner.Field<UltraGrid>(Ui.Child<DistributorshipApprovalRequestViewForm>(), "ugResult");
            return grid.Rows.Any(r => id.Equals(r.Cells["ID"].Value));
        }

        [Fact]
        public void ApprovedRequestLeavesTheListWithItsLimit()
        {
            // Data.Pending seeds the request and returns its id, which is used both to pick the
            // grid row and to read the record back.
            long id = Data.Pending("Approve Me Agencies", "APRVM1234K");
            string message = null;
            // Starts as true, so the assert below fails if the last step never reached Listed.
            bool listed = true;
            // The last step returns false while the editor is still open. It reads the list only
            // after the editor has gone, so the check sees the list as it stands after the
            // approval.
            ProgramRunner.Run(OpenRequest(id).Concat(new Func<bool>[]
            {
                () =>
                {
                    var editor = Ui.Child<BrandDistributorshipApprovalRequestEditorForm>();
                    // The text 250000 typed here is expected back as 250000m in ApprovedLimit.
                    ProgramRunner.Field<UltraTextEditor>(editor, "uTxtApprovedCreditLimit").Text = "250000";
                    ProgramRunner.Field<UltraTextEditor>(editor, "uTxtVerifierJustification").Text = "Good track record";
                    return Ui.Click(editor, "uBtnApprove");
                },
                () => (message = Ui.Answer("OK")) != null,
                () => { if (Ui.Child<BrandDistributorshipApprovalRequestEditorForm>() != null) return false; listed = Listed(id); return true; },
            }).ToArray());
            Assert.Equal("Information saved successfully.", message);
            Assert.False(listed);
            var saved = DistributorService.GetById(id);
            // StatusId is stored as an int, so the enum is cast for the comparison.
            Assert.Equal((int)StatusEnum.Approved, saved.StatusId);
            Assert.Equal(250000m, saved.cms_distributor_creditlimitinfo.ApprovedLimit);
        }

        [Fact]
        public void RejectedRequestKeepsTheReasonGiven()
        {
            long id = Data.Pending("Reject Me Agencies", "RJCTM1234K");
            string message = null;
            bool listed = true;
            ProgramRunner.Run(OpenRequest(id).Concat(new Func<bool>[]
            {
                () => Ui.Click(Ui.Child<BrandDistributorshipApprovalRequestEditorForm>(), "uBtnReject"),
                () =>
                {
                    var reason = Ui.Child<ApprovalRequestRejectionReasonEditorForm>();
                    if (reason == null) return false;
                    // uTxtReason is reached directly, not through ProgramRunner.Field, so it must
                    // be accessible from this assembly.
                    reason.uTxtReason.Text = "Licence expired";
                    return Ui.Click(reason, "uBtnSubmit");
                },
                () => (message = Ui.Answer("OK")) != null,
                () => { if (Ui.Child<BrandDistributorshipApprovalRequestEditorForm>() != null) return false; listed = Listed(id); return true; },
            }).ToArray());
            Assert.Equal("Information saved successfully.", message);
            Assert.False(listed);
            var saved = DistributorService.GetById(id);
            Assert.Equal((int)StatusEnum.Rejected, saved.StatusId);
            // The text typed into the rejection dialog is expected back unchanged in
            // RejectionReason.
            Assert.Equal("Licence expired", saved.RejectionReason);
        }
        [Fact]
        public void ViewDetailsShowsTheRequestInADialog()
        {
            long id = Data.Pending("Details Shown Agencies", "DTLSS1234K");
            string shown = null;
            ProgramRunner.Run(OpenRequest(id).Concat(new Func<bool>[]
            {
                () => Ui.Click(Ui.Child<BrandDistributorshipApprovalRequestEditorForm>(), "uBtnViewDetails"),
                () =>
                {
                    var details = Ui.Child<BrandDistributorInformationViewForm>();
                    if (details == null) return false;
                    shown = ProgramRunner.Field<UltraTextEditor>(details, "uTxtOrganizationName").Text;
                    // After the dialog is closed here, the next step waits until it is no longer
                    // open before the run moves on.
                    details.Close();
                    return true;
                },
                () => Ui.Child<BrandDistributorInformationViewForm>() == null,
            }).ToArray());
            // The organization name passed to Data.Pending is what the details dialog is expected
            // to show.
            Assert.Equal("Details Shown Agencies", shown);
        }

        [Fact]
        public void ReinstatementDetailsShowTheSelradexChecks()
        {
            Data.Customer("Reinstated Details Traders", "RNSTD1234K", 60000m, company: 2);
            // The customer's id is looked up by the PAN given to Data.Customer.
            long id = DistributorService.GetByPANNo("RNSTD1234K").ID;
            DistributorService.SaveOrUpdateSELRADEXInfo(id, "Yes", "Yes", "Yes", "Yes", "Yes", "Yes", "Yes", "Yes", "Yes", "State Bank",
                "Yes", "Yes", "Yes", "Yes", 1, DateTime.Now);
            // OpenRequest's First would throw if this reinstated record were not in the approval
            // list.
            DistributorService.SaveOrUpdateAsReinstatement(id, 1, 1, DateTime.Now);
            string bank = null;
            bool shown = false;
            ProgramRunner.Run(OpenRequest(id).Concat(new Func<bool>[]
            {
                () => Ui.Click(Ui.Child<BrandDistributorshipApprovalRequestEditorForm>(), "uBtnViewDetails"),
                () =>
                {
                    var details = Ui.Child<BrandDistributorInformationViewForm>();
                    if (details == null) return false;
                    Ui.ShowTabOf(details, "uTxtSELRADEXBankNameOfBlankCheque");
                    bank = ProgramRunner.Field<UltraTextEditor>(details, "uTxtSELRADEXBankNameOfBlankCheque").Text;
                    // Visible is read while the dialog is still open, before Close hides it.
                    shown = ProgramRunner.Field<Control>(details, "uGrpBoxSELRADEX").Visible;
                    details.Close();
                    return true;
                },
                () => Ui.Child<BrandDistributorInformationViewForm>() == null,
            }).ToArray());
            Assert.Equal("State Bank", bank);
            Assert.True(shown);
        }
    }
}
