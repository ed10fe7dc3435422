/*
 * Produces the rows of the distributorship and credit-limit reports by querying entities directly
 * and filling the existing result types. Multi-id reports take a delimited id string that Ids
 * turns into a list, query the matching masters, then load them before projecting. That way
 * null-conditional navigation, enum names and hierarchy lookups can run in memory. Date-bounded
 * reports turn a day into an exclusive bound at the next midnight. LastApproved supplies the
 * latest approved limit for the reconcile, as-on-date and performance reports.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using SELRADEX.ServerData;
using SELRADEX.Utils;

namespace SELRADEX.Services
{
    /// <summary>Rows of the distributorship and credit-limit reports, computed from the tables (they were stored procedures).</summary>
    public static class CMSReportingService
    {
        public static List<cms_usp_distributor_info_Result> GetDistributorshipInfo(long id)
        {
            var db = new SELRADEXEntities();
            var d = db.cms_distributor_master.Find(id);
            // An unknown id gives an empty list, so the report renders with no rows instead of
            // failing.
            if (d == null) return new List<cms_usp_distributor_info_Result>();
            // The representative hierarchy is looked up only when a junior representative is set;
            // otherwise h stays null and the three hierarchy columns are null.
            var h = d.JuniorRepresentativeID.HasValue ? EmployeeService.GetEmployeeHierarchyByJunior(d.JuniorRepresentativeID.Value) : null;
            // The address row may be absent, so every field read from it below goes through ?. and
            // becomes null.
            var a = d.cms_distributor_addressinfo;
            // Street and post office are joined by JoinText, so a missing post office leaves just
            // the street with no dangling comma.
            return new List<cms_usp_distributor_info_Result>
            {
                new cms_usp_distributor_info_Result
                {
                    // Enumerator maps the company id to its enum name, with underscores turned
                    // into spaces; a null or undeclared id gives null. The status prints its enum
                    // name upper-cased, so StatusId 3 becomes APPROVED, and a null StatusId gives
                    // null.
                    ID = d.ID,
                    DistributorID = d.ID,
                    OrganizationName = d.OrganizationName,
                    DistributorType = d.DistributorType,
                    Company = Enumerator<Instance>.Name(d.CompanyId),
                    NatureOfEntity = d.NatureOfEntity,
                    PANNo = d.PANNo,
                    GSTNo = d.cms_distributor_businessinfo?.GSTNo,
                    AuthorizedPersonName = d.AuthorizedPersonName,
                    AuthorizedPersonGender = d.AuthorizedPersonGender,
                    AuthorizedPersonDateOfBirth = d.AuthorizedPersonDateOfBirth,
                    RepresentativeName = d.cms_distributor_contactinfo?.RepresentativeName,
                    MobileNo = d.cms_distributor_contactinfo?.MobileNo,
                    Email = d.cms_distributor_contactinfo?.Email,
                    PostalAddress = JoinText(a?.PostalAddressStreet, a?.PostalAddressPO),
                    PostalAddressPIN = a?.PostalAddressPIN,
                    District = a?.selradex_district_master_postaladdress?.Name,
                    State = a?.selradex_state_master_postaladdress?.Name,
                    PrimaryBankName = d.cms_distributor_bankinginfo?.PrimaryBankName,
                    PrimaryAccountNo = d.cms_distributor_bankinginfo?.PrimaryAccountNo,
                    PrimaryIFSCode = d.cms_distributor_bankinginfo?.PrimaryIFSCode,
                    PesticideLicenseNo = d.cms_distributor_businessinfo?.PesticideLicenseNo,
                    PesticideLicenseValidUpto = d.cms_distributor_businessinfo?.PesticideLicenseValidUpto,
                    AreaOfOperation = d.cms_distributor_companyinfo?.AreaOfOperation,
                    ProposedBusinessPlan = d.cms_distributor_creditlimitinfo?.ProposedBusinessPlan,
                    ProposedLimit = d.cms_distributor_creditlimitinfo?.ProposedLimit,
                    ApprovedLimit = d.cms_distributor_creditlimitinfo?.ApprovedLimit,
                    GroupIncharge = h?.GroupIncharge,
                    Senior = h?.Senior,
                    Junior = h?.Junior,
                    Status = d.StatusId.HasValue ? ((StatusEnum)d.StatusId.Value).ToString().ToUpper() : null
                }
            };
        }

        public static List<DistributorshipPesticidesExp> GetDistributorshipPesticidesExp(long id)
        {
            // ToList runs the filtered, id-ordered query first; the projection then runs in
            // memory, where a missing vintage or turnover becomes 0.
            return new SELRADEXEntities().cms_distributor_pesticides_exp.Where(r => r.DistributorID == id).OrderBy(r => r.ID).ToList()
                .Select(r => new DistributorshipPesticidesExp { CompanyName = r.CompanyName, VintageOfRelationship = r.VintageOfRelationship ?? 0, KeyProductsSoldLastYear = r.KeyProductsSoldLastYear, ApproximateTurnoverLastYear = r.ApproximateTurnoverLastYear ?? 0 }).ToList();
        }

        public static List<DistributorshipMicronutrientsExp> GetDistributorshipMicronutrientsExp(long id)
        {
            // This follows the same pattern as the pesticides list: rows come in entry order, and
            // nulls in the numeric columns are shown as 0.
            return new SELRADEXEntities().cms_distributor_micronutrients_exp.Where(r => r.DistributorID == id).OrderBy(r => r.ID).ToList()
                .Select(r => new DistributorshipMicronutrientsExp { CompanyName = r.CompanyName, VintageOfRelationship = r.VintageOfRelationship ?? 0, KeyProductsSoldLastYear = r.KeyProductsSoldLastYear, ApproximateTurnoverLastYear = r.ApproximateTurnoverLastYear ?? 0 }).ToList();
        }

        public static List<DistributorshipMarketExp> GetDistributorshipMarketExp(long id)
        {
            // A missing turnover or retailer count shows as 0.
            return new SELRADEXEntities().cms_distributor_market_exp.Where(r => r.DistributorID == id).OrderBy(r => r.ID).ToList()
                .Select(r => new DistributorshipMarketExp { MarketOrRegionName = r.MarketOrRegionName, ApproximateTurnover = r.ApproximateTurnover ?? 0, NoOfRetailers = r.NoOfRetailers ?? 0, NameOfKeyRetailers = r.NameOfKeyRetailers }).ToList();
        }

        public static List<DistributorshipCropsCultivated> GetDistributorshipCropsCultivated(long id)
        {
            return new SELRADEXEntities().cms_distributor_crops_cultivated.Where(r => r.DistributorID == id).OrderBy(r => r.ID).ToList()
                .Select(r => new DistributorshipCropsCultivated { TypeName = r.TypeName, Crop = r.Crop, ApproximateArea = r.ApproximateArea, ApproximateVolumeInMT = r.ApproximateVolumeInMT ?? 0 }).ToList();
        }

        /// <summary>
        /// Each public getter fixes the category string passed to CropsSold. That text must equal
        /// the stored Category exactly, or the list comes back empty.
        /// </summary>
        public static List<DistributorshipCropsSold> GetDistributorshipHerbicidesSold(long id) { return CropsSold(id, "Herbicides"); }
        public static List<DistributorshipCropsSold> GetDistributorshipFungicidesSold(long id) { return CropsSold(id, "Fungicides"); }
        public static List<DistributorshipCropsSold> GetDistributorshipPesticidesSold(long id) { return CropsSold(id, "Pesticides"); }
        public static List<DistributorshipCropsSold> GetDistributorshipMicronutrientsSold(long id) { return CropsSold(id, "Micronutrients"); }

        // The category is the caption of the editor's grid ("Herbicides", "Fungicides", ...).
        private static List<DistributorshipCropsSold> CropsSold(long id, string category)
        {
            return new SELRADEXEntities().cms_distributor_crops_sold.Where(r => r.DistributorID == id && r.Category == category).OrderBy(r => r.ID).ToList()
                .Select(r => new DistributorshipCropsSold { Category = r.Category, Molecules = r.Molecules, Crops = r.Crops, KeyBrands = r.KeyBrands, ApproximateVolumeInMT = r.ApproximateVolumeInMT ?? 0 }).ToList();
        }

        public static List<DistributorshipSalesPlan> GetDistributorshipSalesPlan(long id)
        {
            // Loading first matters here, because C# expression trees cannot hold ?., so the
            // null-safe product and category navigation has to run over loaded rows. A row with no
            // product shows null names and ProductId 0.
            return new SELRADEXEntities().cms_distributor_sales_plan.Where(r => r.DistributorID == id).OrderBy(r => r.ID).ToList()
                .Select(r => new DistributorshipSalesPlan { Category = r.selradex_product_master?.selradex_product_category_master?.Name, ProductId = r.ProductID ?? 0, Product = r.selradex_product_master?.Name, QuantityYear1 = r.Year1QuantityInMT ?? 0, QuantityYear2 = r.Year2QuantityInMT ?? 0 }).ToList();
        }

        /// <summary>Profile of the distributorships whose ids are given ("1|2|3").</summary>
        public static List<cms_usp_distributor_profile_query_Result> GetDistributorshipProfileQuery(string distributorIds)
        {
            // Ids drops anything that is not a number, so an empty or unparseable string gives no
            // ids and an empty report.
            var ids = Ids(distributorIds);
            var db = new SELRADEXEntities();
            // The list is loaded before Select because each row calls EmployeeService, which the
            // query provider cannot translate.
            return db.cms_distributor_master.Where(r => ids.Contains(r.ID)).OrderBy(r => r.OrganizationName).ToList().Select(d =>
            {
                // One hierarchy lookup is made for each distributor that has a junior
                // representative.
                var h = d.JuniorRepresentativeID.HasValue ? EmployeeService.GetEmployeeHierarchyByJunior(d.JuniorRepresentativeID.Value) : null;
                return new cms_usp_distributor_profile_query_Result
                {
                    ID = d.ID, OrganizationName = d.OrganizationName, DistributorType = d.DistributorType, PANNo = d.PANNo,
                    GSTNo = d.cms_distributor_businessinfo?.GSTNo, RepresentativeName = d.cms_distributor_contactinfo?.RepresentativeName,
                    MobileNo = d.cms_distributor_contactinfo?.MobileNo,
                    District = d.cms_distributor_addressinfo?.selradex_district_master_postaladdress?.Name,
                    State = d.cms_distributor_addressinfo?.selradex_state_master_postaladdress?.Name,
                    GroupIncharge = h?.GroupIncharge, Senior = h?.Senior, Junior = h?.Junior,
                    ApprovedLimit = d.cms_distributor_creditlimitinfo?.ApprovedLimit
                };
            }).ToList();
        }

        /// <summary>Supporting documents of the distributorships whose ids are given ("1|2|3").</summary>
        public static List<cms_usp_distributor_supporting_Result> GetDistributorshipSupproting(string distributorIds)
        {
            var ids = Ids(distributorIds);
            var db = new SELRADEXEntities();
            // Selection and ordering are the same as in the profile query; only the business and
            // file columns differ, each null when its detail row is missing.
            return db.cms_distributor_master.Where(r => ids.Contains(r.ID)).OrderBy(r => r.OrganizationName).ToList().Select(d => new cms_usp_distributor_supporting_Result
            {
                ID = d.ID, OrganizationName = d.OrganizationName, DistributorType = d.DistributorType, PANNo = d.PANNo,
                GSTNo = d.cms_distributor_businessinfo?.GSTNo, PesticideLicenseNo = d.cms_distributor_businessinfo?.PesticideLicenseNo,
                PesticideLicenseValidUpto = d.cms_distributor_businessinfo?.PesticideLicenseValidUpto,
                IDProofFile = d.cms_distributor_fileinfo?.IDProofFile, AddressProofFile = d.cms_distributor_fileinfo?.AddressProofFile,
                PANFile = d.cms_distributor_fileinfo?.PANFile, GSTCertificateFile = d.cms_distributor_fileinfo?.GSTCertificateFile,
                PesticideLicenseFile = d.cms_distributor_fileinfo?.PesticideLicenseFile, BankStatementFile = d.cms_distributor_fileinfo?.BankStatementFile
            }).ToList();
        }

        /// <summary>Each customer's current limit against the last limit approved on or before the date.</summary>
        public static List<cms_usp_customer_creditlimit_reconcile_Result> GetCreditlimitReconcile(DateTime? date, string customerIds)
        {
            var ids = Ids(customerIds);
            // The end of the chosen day becomes an exclusive bound at the next midnight. For 10
            // March, until is 11 March 00:00, so an approval at 23:59 on 10 March still counts.
            // With no date given, today is used.
            var until = (date ?? DateTime.Today).Date.AddDays(1);
            var db = new SELRADEXEntities();
            return db.selradex_customer_master.Where(r => ids.Contains(r.ID)).OrderBy(r => r.Name).ToList().Select(c =>
            {
                // Reads the customer's requests through the navigation collection, with one load
                // per customer.
                var last = LastApproved(c, until);
                // Difference treats a missing limit as 0. A current limit of 500000 against a last
                // approved 400000 gives 100000, and with no approval on record the difference
                // equals the current limit.
                return new cms_usp_customer_creditlimit_reconcile_Result
                {
                    CustomerID = c.ID, Name = c.Name, CurrentCreditLimit = c.CurrentCreditLimit,
                    LastApprovedLimit = last?.ApprovedLimit, LastVerifiedOn = last?.VerifiedOn,
                    Difference = (c.CurrentCreditLimit ?? 0) - (last?.ApprovedLimit ?? 0)
                };
            }).ToList();
        }

        /// <summary>The credit-limit requests of the customers made between the dates.</summary>
        public static List<cms_usp_customer_creditlimit_history_Result> GetCreditlimitHistory(DateTime? startDate, DateTime? endDate, string customerIds)
        {
            var ids = Ids(customerIds);
            // The start is inclusive from midnight and the end is exclusive at the next midnight,
            // and a missing bound leaves that side open. A range of 1 April to 30 April therefore
            // covers 1 April 00:00 up to, but not including, 1 May 00:00.
            var from = startDate?.Date ?? DateTime.MinValue;
            var until = endDate.HasValue ? endDate.Value.Date.AddDays(1) : DateTime.MaxValue;
            var db = new SELRADEXEntities();
            // Filtering and RequestedOn ordering run in the database, and the projection runs
            // after ToList. The verifier is fetched by id for each row and is null when no
            // employee matches.
            return db.cms_customer_creditlimit.Where(r => ids.Contains(r.CustomerID) && r.RequestedOn >= from && r.RequestedOn < until)
                .OrderBy(r => r.RequestedOn).ToList().Select(r => new cms_usp_customer_creditlimit_history_Result
                {
                    ID = r.ID, CustomerID = r.CustomerID, Name = r.selradex_customer_master?.Name, ChangeRequired = r.ChangeRequired,
                    AmountOfChange = r.AmountOfChnage, ProposedLimit = r.ProposedLimit, ApprovedLimit = r.ApprovedLimit,
                    Status = Enumerator<CreditLimitStatus>.Name(r.StatusId), RequestedBy = r.selradex_employee_master_requester?.Name,
                    RequestedOn = r.RequestedOn, VerifiedBy = r.VerifiedBy.HasValue ? db.selradex_employee_master.Find(r.VerifiedBy.Value)?.Name : null,
                    VerifiedOn = r.VerifiedOn
                }).ToList();
        }

        /// <summary>Each customer's limit as it stood on the date: the last one approved by then.</summary>
        public static List<cms_usp_customer_creditlimit_asondate_Result> GetCreditlimitAsOnDate(DateTime? date, string customerIds)
        {
            var ids = Ids(customerIds);
            // Uses the same cut-off rule as the reconcile report.
            var until = (date ?? DateTime.Today).Date.AddDays(1);
            var db = new SELRADEXEntities();
            return db.selradex_customer_master.Where(r => ids.Contains(r.ID)).OrderBy(r => r.Name).ToList().Select(c =>
            {
                // A customer with no approval by the date still gets a row, with a null limit and
                // a null date.
                var last = LastApproved(c, until);
                return new cms_usp_customer_creditlimit_asondate_Result
                {
                    CustomerID = c.ID, Name = c.Name, CreditLimit = last?.ApprovedLimit, ApprovedOn = last?.VerifiedOn
                };
            }).ToList();
        }

        /// <summary>
        /// Filters the customer's loaded requests to Approved ones verified before the cut-off and
        /// takes the latest by VerifiedOn; it returns null when none qualify. Three reports share
        /// it, so changing what counts as approved changes all of them.
        /// </summary>
        internal static cms_customer_creditlimit LastApproved(selradex_customer_master c, DateTime until)
        {
            return c.cms_customer_creditlimit.Where(r => r.StatusId == (int)CreditLimitStatus.Approved && r.VerifiedOn < until)
                .OrderByDescending(r => r.VerifiedOn).FirstOrDefault();
        }

        /// <summary>Ids passed as "1|2|3" (or comma-separated).</summary>
        internal static List<long> Ids(string text)
        {
            var ids = new List<long>();
            // Splits on both '|' and ','; null input is treated as an empty string.
            foreach (var part in (text ?? string.Empty).Split('|', ','))
            {
                long id;
                // Each part is trimmed and kept only if it parses as a long, so '1| 2,x,' yields 1
                // and 2. Repeated ids are kept, which is harmless because callers only test
                // Contains.
                if (long.TryParse(part.Trim(), out id)) ids.Add(id);
            }
            return ids;
        }

        private static string JoinText(params string[] parts)
        {
            // Blank parts are skipped so separators appear only between real values.
            return string.Join(", ", parts.Where(p => !string.IsNullOrWhiteSpace(p)));
        }
    }

    /// <summary>
    /// Builds the customer performance report with the same id parsing, cut-off and last-approval
    /// rules as the credit-limit reports.
    /// </summary>
    public static class FAARReportingService
    {
        /// <summary>Credit performance of the customers up to the date, with the customer's ledgers of the given types ("A|B").</summary>
        public static List<faar_usp_customers_performance_Result> GetCustomersPerformance(DateTime? date, string ledgerNames, string customerIds)
        {
            var ids = CMSReportingService.Ids(customerIds);
            // Ledger types are split on '|' only, trimmed, and blanks dropped. An empty list later
            // means every ledger of the customer is listed.
            var types = (ledgerNames ?? string.Empty).Split('|').Select(s => s.Trim()).Where(s => s.Length > 0).ToList();
            var until = (date ?? DateTime.Today).Date.AddDays(1);
            var db = new SELRADEXEntities();
            return db.selradex_customer_master.Where(r => ids.Contains(r.ID)).OrderBy(r => r.Name).ToList().Select(c =>
            {
                // Holds the requests made before the cut-off. Requests, Approved and Rejected are
                // all counted from this one list, so pending requests add to Requests only.
                var requests = c.cms_customer_creditlimit.Where(r => r.RequestedOn < until).ToList();
                var last = CMSReportingService.LastApproved(c, until);
                return new faar_usp_customers_performance_Result
                {
                    CustomerID = c.ID,
                    Name = c.Name,
                    Ledgers = string.Join(", ", c.selradex_customer_ledger_master.Where(l => types.Count == 0 || types.Contains(l.TypeName)).Select(l => l.Name)),
                    CurrentCreditLimit = c.CurrentCreditLimit,
                    Requests = requests.Count,
                    Approved = requests.Count(r => r.StatusId == (int)CreditLimitStatus.Approved),
                    Rejected = requests.Count(r => r.StatusId == (int)CreditLimitStatus.Rejected),
                    LastApprovedLimit = last?.ApprovedLimit,
                    LastApprovedOn = last?.VerifiedOn
                };
            }).ToList();
        }
    }
}
