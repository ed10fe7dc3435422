/*
 * Tests the distributor checks behind the editor and approval forms: uniqueness of PAN, GST and
 * name, the status path from draft through submitted to approved or rejected, and the change list
 * kept after approval. Drafts from SaveAsDraft come out as "BRAND", while SaveForApproval makes a
 * "NON-BRAND" record that is already submitted. All tests share one database set up by
 * Database.Fresh, so each distributor takes a fresh PAN from NewPAN and is found again by its ID.
 */
using System;
using System.Linq;
using SELRADEX.Services;
using SELRADEX.ServerData;
using Xunit;

namespace SELRADEX.Tests
{
    /// <summary>The distributorship rules behind the editor, approval and approved-customer forms.</summary>
    public class DistributorTests
    {
        /// <summary>
        /// Only the first Fresh call in the process picks the data folder, so later test classes
        /// reuse it.
        /// </summary>
        public DistributorTests() { Database.Fresh(); }

        private static cms_distributor_master NewBrandDraft(string name, string pan)
        {
            // Only the name and PAN vary between drafts, so every caller must pass a PAN nobody
            // else uses, or the uniqueness checks would refuse it.
            return DistributorService.SaveAsDraft(name, "Proprietorship", null, pan, 2, "A. Person", "Male", new DateTime(1980, 1, 1), "Owner", 3L, 1L, DateTime.Now);
        }

        [Fact]
        public void PAN_GST_and_name_must_be_unique_among_other_distributors()
        {
            var pan = Database.NewPAN();
            var d = NewBrandDraft("Unique Agro", pan);
            // The GST number is passed as the third text argument of the business info.
            DistributorService.SaveOrUpdateBusinessInfo(d.ID, "Yes", "No", "19AAAAA0000A1Z5", null, null, null, null, null, null, 1L, DateTime.Now);

            // The same record may keep its own numbers; any other may not take them.
            Assert.True(DistributorService.IsUniquePANNo(d.ID, pan));
            // The PAN check ignores case, so the lower-case form still counts as taken.
            Assert.False(DistributorService.IsUniquePANNo(null, pan.ToLower()));
            // A different ID, here d.ID + 1, counts as another record, so the PAN is taken for it.
            Assert.False(DistributorService.IsUniquePANNo(d.ID + 1, pan));
            Assert.Equal(d.ID, DistributorService.GetByPANNo(pan).ID);

            Assert.True(DistributorService.IsUniqueGST(d.ID, "19AAAAA0000A1Z5"));
            // The GST check ignores both case and the spaces around the number.
            Assert.False(DistributorService.IsUniqueGST(null, " 19aaaaa0000a1z5 "));
            Assert.Equal(d.ID, DistributorService.GetByGSTNo("19AAAAA0000A1Z5").ID);

            // Non-brand: the PAN is taken only together with the same name.
            Assert.False(DistributorService.IsUniquePANNoAndName(null, pan, "Unique Agro"));
            // The same PAN with a different name is accepted.
            Assert.True(DistributorService.IsUniquePANNoAndName(null, pan, "Another Name"));
        }

        [Fact]
        public void Status_follows_draft_send_for_approval_and_approve()
        {
            var d = NewBrandDraft("Approved Agro", Database.NewPAN());
            Assert.Equal((int)StatusEnum.Draft, d.StatusId);
            Assert.Equal("BRAND", d.DistributorType);
            // A draft is not yet pending approval, yet the brand submitted-or-rejected list
            // already includes it.
            Assert.DoesNotContain(DistributorService.GetAllPendingForApproval(), r => r.ID == d.ID);
            Assert.Contains(DistributorService.GetAllBrandSubmittedOrRejected(), r => r.ID == d.ID);

            // Sending the draft for approval with the same details moves it to Submitted and into
            // the pending list.
            d = DistributorService.SaveOrUpdateForApproval(d.ID, d.OrganizationName, "Proprietorship", null, d.PANNo, 2, "A. Person", "Male", null, "Owner", 3L, null, 1L, DateTime.Now);
            Assert.Equal((int)StatusEnum.Submitted, d.StatusId);
            Assert.Contains(DistributorService.GetAllPendingForApproval(), r => r.ID == d.ID);

            // The credit details give 100000 as the requested limit; approving at 80000 stores the
            // lower figure as ApprovedCreditLimit.
            DistributorService.SaveOrUpdateCreditlimitInfo(d.ID, 500000m, 100000m, "Good market");
            d = DistributorService.SaveOrUpdateAsApproved(d.ID, 1L, 80000m, "Start lower", DateTime.Now);
            Assert.Equal((int)StatusEnum.Approved, d.StatusId);
            Assert.DoesNotContain(DistributorService.GetAllPendingForApproval(), r => r.ID == d.ID);
            var approved = DistributorService.GetAllApprovedDistributors().Single(r => r.ID == d.ID);
            Assert.Equal(80000m, approved.ApprovedCreditLimit);
            Assert.Equal("Administrator", approved.GroupIncharge);

            // An approved application is no longer saved as a draft, and is not approved twice.
            Assert.Null(DistributorService.SaveOrUpdateAsDraft(d.ID, "Other", "Proprietorship", null, d.PANNo, 2, "A. Person", "Male", null, "Owner", 3L, 1L, DateTime.Now));
            // This shorter overload, without an amount, is also refused for an application that is
            // already approved.
            Assert.Null(DistributorService.SaveOrUpdateAsApproved(d.ID, 1L, DateTime.Now));
        }

        [Fact]
        public void Rejected_application_keeps_its_reason_and_can_be_sent_again()
        {
            // Created straight as submitted, so the record never passes through Draft.
            var d = DistributorService.SaveForApproval("Rejected Agro", Database.NewPAN(), 3L, 1L, 1L, DateTime.Now);
            Assert.Equal("NON-BRAND", d.DistributorType);
            Assert.Equal((int)StatusEnum.Submitted, d.StatusId);

            // The reason is stored on the record, and a second rejection is refused with null.
            d = DistributorService.SaveOrUpdateAsRejected(d.ID, 1L, "Documents missing", DateTime.Now);
            Assert.Equal((int)StatusEnum.Rejected, d.StatusId);
            Assert.Equal("Documents missing", DistributorService.GetById(d.ID).RejectionReason);
            Assert.Contains(DistributorService.GetAllNonBrandSubmittedOrRejected(), r => r.ID == d.ID);
            Assert.Null(DistributorService.SaveOrUpdateAsRejected(d.ID, 1L, "again", DateTime.Now));

            // Sending the rejected record again puts it back to Submitted.
            d = DistributorService.SaveOrUpdateForApproval(d.ID, "Rejected Agro", d.PANNo, 3L, 1L, 1L, DateTime.Now);
            Assert.Equal((int)StatusEnum.Submitted, d.StatusId);
        }

        [Fact]
        public void Changes_to_an_approved_distributor_are_listed_as_latest_changes()
        {
            var d = DistributorService.SaveForApproval("Changing Agro", Database.NewPAN(), 3L, 1L, 1L, DateTime.Now);
            // This mobile number is given before approval, so it is not listed as a change
            // afterwards.
            DistributorService.SaveOrUpdateContactInfo(d.ID, "Rep", "Owner", null, null, null, "9000000100", null, "a@b.c", 1L, DateTime.Now);
            DistributorService.SaveOrUpdateAsApproved(d.ID, 1L, 50000m, "ok", DateTime.Now);
            Assert.Empty(DistributorService.GetLatestChangesById(d.ID));

            // Dated one minute after approval, this edit changes only the mobile number, so
            // exactly one change is listed, with the old and new values and the user's name.
            DistributorService.SaveOrUpdateContactInfo(d.ID, "Rep", "Owner", null, null, null, "9000000200", null, "a@b.c", 1L, DateTime.Now.AddMinutes(1));

            var change = Assert.Single(DistributorService.GetLatestChangesById(d.ID));
            Assert.Equal("MobileNo", change.Field);
            Assert.Equal("9000000100", change.OldValue);
            Assert.Equal("9000000200", change.NewValue);
            Assert.Equal("Administrator", change.ChangedBy);
        }
    }
}
