/*
 * Tests customer uniqueness checks, the credit-limit request cycle and the credit-limit-as-on-date
 * report against the database that Database.Fresh points to. Fresh changes DataDirectory only on
 * its first call in the process, so every test uses one shared database. Each test therefore makes
 * its own customers with a PAN from NewPAN and picks rows out by customer ID rather than by count.
 * An assembly attribute turns off parallel runs, so tests never write to that database at the same
 * time.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using SELRADEX.Services;
using SELRADEX.ServerData;
using SELRADEX.Utils;
using Xunit;

namespace SELRADEX.Tests
{
    /// <summary>Customers made of approved distributors, their credit-limit requests and the credit-limit reports.</summary>
    public class CustomerAndCreditLimitTests
    {
        /// <summary>
        /// Runs before every test, but only the first call in the process sets up the data folder;
        /// later calls return at once.
        /// </summary>
        public CustomerAndCreditLimitTests() { Database.Fresh(); }

        private static selradex_customer_master NewCustomer(string name, string pan, decimal limit)
        {
            // Customers made here share the same mobile number and address and differ only by
            // name, PAN and starting limit; the dictionary gives one entry keyed PESTICIDES, built
            // from the name.
            return CustomerService.Save(name, pan, "9000000300", "Main Road", 1L, 1L, 3L, limit, false, null, null,
                new Dictionary<string, string> { { "PESTICIDES", name + "-P" } });
        }

        [Fact]
        public void Customer_name_and_PAN_must_be_unique()
        {
            var pan = Database.NewPAN();
            var c = NewCustomer("Customer One", pan, 10000m);

            // The name check ignores case, so "customer one" is already taken by "Customer One".
            // Passing the customer's own ID exempts that row, which is why the next check passes.
            Assert.False(CustomerService.IsUniqueByName(null, "customer one"));
            Assert.True(CustomerService.IsUniqueByName(c.ID, "Customer One"));
            Assert.False(CustomerService.IsUniqueByPAN(null, pan));
            // PAN and name count as taken only together: the same PAN with "Customer Two" is still
            // free.
            Assert.False(CustomerService.IsUniqueByPANAndName(null, pan, "Customer One"));
            Assert.True(CustomerService.IsUniqueByPANAndName(null, pan, "Customer Two"));
            Assert.Equal(c.ID, CustomerService.GetByPANAndName(pan, "Customer One").ID);
        }

        [Fact]
        public void Credit_limit_request_is_pending_until_approved_or_rejected()
        {
            var c = NewCustomer("Credit Customer", Database.NewPAN(), 10000m);
            // Saving a customer already gives it one credit-limit row with StatusId 0, before any
            // request is made.
            Assert.Equal(0, CreditLimitService.GetAll().Single(r => r.CustomerID == c.ID).StatusId);

            var request = CreditLimitService.SaveForApproval(c.ID, "Increase", 300000m, 5000m, 15000m, "Sales grew", 2L, 1L);
            // GetAll still lists a single row for the customer, and that row is now the new
            // request.
            var row = CreditLimitService.GetAll().Single(r => r.CustomerID == c.ID);
            Assert.Equal((int)CreditLimitStatus.Pending, row.StatusId);
            Assert.Equal(request.ID, row.ID);
            // The requester passed as 2L is the seeded employee named Senior Sales Officer.
            Assert.Equal("Senior Sales Officer", CreditLimitService.GetById(request.ID).selradex_employee_master_requester.Name);

            // The request asked for 15000 but was approved at 14000, and the customer's current
            // limit follows the approved amount. Rejecting a request that is already approved
            // gives null and changes nothing.
            var approved = CreditLimitService.SaveAsApproved(request.ID, 14000m, "Slightly less", 1L);
            Assert.Equal((int)CreditLimitStatus.Approved, approved.StatusId);
            Assert.Equal(14000m, CustomerService.GetById(c.ID).CurrentCreditLimit);
            Assert.Null(CreditLimitService.SaveAsRejected(request.ID, "too late", 1L));

            var second = CreditLimitService.SaveForApproval(c.ID, "Increase", 300000m, 6000m, 20000m, "More", 2L, 1L);
            // A rejected second request leaves the limit at 14000, yet GetAll now shows the
            // rejected request as the customer's one row, so the listing follows the latest
            // request.
            Assert.Equal((int)CreditLimitStatus.Rejected, CreditLimitService.SaveAsRejected(second.ID, "No", 1L).StatusId);
            Assert.Equal(14000m, CustomerService.GetById(c.ID).CurrentCreditLimit);
            Assert.Equal((int)CreditLimitStatus.Rejected, CreditLimitService.GetAll().Single(r => r.CustomerID == c.ID).StatusId);
        }

        [Fact]
        public void Credit_limit_as_on_date_report_shows_the_limit_approved_by_then()
        {
            var c = NewCustomer("Report Customer", Database.NewPAN(), 10000m);
            var other = NewCustomer("Unselected Customer", Database.NewPAN(), 10000m);
            var request = CreditLimitService.SaveForApproval(c.ID, "Increase", 100000m, 2000m, 12000m, "Need", 2L, 1L);
            CreditLimitService.SaveAsApproved(request.ID, 12000m, "ok", 1L);

            // Customer IDs are passed as one string joined by "|". The other customer has no
            // approved request, so its row is still returned, but with a null limit.
            var today = CMSReportingService.GetCreditlimitAsOnDate(DateTime.Today, c.ID + "|" + other.ID);
            Assert.Equal(2, today.Count);
            Assert.Equal(12000m, today.Single(r => r.CustomerID == c.ID).CreditLimit);
            Assert.Null(today.Single(r => r.CustomerID == other.ID).CreditLimit);

            // Yesterday lies before the approval, so even the approved customer shows null, and
            // the starting limit of 10000 given at creation is not reported.
            var yesterday = CMSReportingService.GetCreditlimitAsOnDate(DateTime.Today.AddDays(-1), c.ID.ToString());
            Assert.Null(Assert.Single(yesterday).CreditLimit);
        }
    }
}
