using System;
using System.Collections.Generic;
using SELRADEX.Services;

namespace WinForms.Tests
{
    /// <summary>Records a test starts from, made through the SELRADEX services as the forms make them.</summary>
    public static class Data
    {
        /// <summary>A brand distributorship (of company 1 unless told) of the junior officer, entered by the administrator and sent for approval, with a Kolkata postal address.</summary>
        public static long Pending(string organization, string pan, int company = 1)
        {
            ProgramRunner.EnsureDatabase();
            var now = DateTime.Now;
            long id = DistributorService.SaveForApproval(organization, "Proprietorship", "", pan, company, "R. Das", "Male",
                new DateTime(1980, 1, 1), "Owner", 3, null, 1, now).ID;
            DistributorService.SaveOrUpdateAddressInfo(id, "Urban", null, null, null, null, null, "12 Park Street", "Park Street", 1, 1, "700016", 1, now);
            DistributorService.SaveOrUpdateContactInfo(id, "R. Das", "Owner", "Phone", "", "", "9830012345", "", "rdas@example.com", 1, now);
            return id;
        }

        /// <summary>The same, approved with this credit limit.</summary>
        public static long Approved(string organization, string pan, decimal limit, int company = 1)
        {
            long id = Pending(organization, pan, company);
            DistributorService.SaveOrUpdateAsApproved(id, 1, limit, "Approved for tests", DateTime.Now);
            return id;
        }

        /// <summary>An approved distributorship made a customer at Salt Lake (Kolkata Depot), with its limit; returns the customer's id.</summary>
        public static long Customer(string organization, string pan, decimal limit, int company = 1)
        {
            long id = Approved(organization, pan, limit, company);
            long customer = CustomerService.Save(organization, pan, "9830012345", "12 Park Street", 1, 1, 3, limit, false, null, "",
                new Dictionary<string, string> { { "PESTICIDES", organization + "-P" } }).ID;
            DistributorService.SaveOrUpdateWithCustomer(id, customer);
            return customer;
        }
    }
}
