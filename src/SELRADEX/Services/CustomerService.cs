/*
 * Looks up, validates and saves customer master rows. Name and PAN comparisons trim and upper-case
 * both sides, the argument through Norm and the column inside the query, so lookups and uniqueness
 * checks ignore case and outer spaces. Save creates an active customer and SaveOrUpdate edits an
 * existing one. Both copy the shared fields through Fill and replace the ledger rows through
 * SetLedgers before a single SaveChanges. JuniorsUnder turns an executive level into junior
 * representative ids, and the distributor listings use it too.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using SELRADEX.ServerData;
using SELRADEX.Utils;

namespace SELRADEX.Services
{
    public static class CustomerService
    {
        public static selradex_customer_master GetById(long id)
        {
            return new SELRADEXEntities().selradex_customer_master.Find(id);
        }

        public static selradex_customer_master GetByName(string name)
        {
            var n = Norm(name);
            // For example, "  abc traders " and "ABC TRADERS" compare equal. A null name is
            // compared as the empty string, and only the first match is returned.
            return new SELRADEXEntities().selradex_customer_master.FirstOrDefault(r => r.Name.Trim().ToUpper() == n);
        }

        public static selradex_customer_master GetByPAN(string panNo)
        {
            var p = Norm(panNo);
            return new SELRADEXEntities().selradex_customer_master.FirstOrDefault(r => r.PANNo.Trim().ToUpper() == p);
        }

        public static selradex_customer_master GetByPANAndName(string panNo, string name)
        {
            var p = Norm(panNo); var n = Norm(name);
            return new SELRADEXEntities().selradex_customer_master.FirstOrDefault(r => r.PANNo.Trim().ToUpper() == p && r.Name.Trim().ToUpper() == n);
        }

        /// <summary>True when no other customer (than id) has this name.</summary>
        public static bool IsUniqueByName(long? id, string name)
        {
            var n = Norm(name);
            // Pass null as id for a new customer, so that every row counts. When editing, pass the
            // customer's own id so that its own row is skipped: with id 5, a match found only on
            // row 5 still returns true.
            return !new SELRADEXEntities().selradex_customer_master.Any(r => r.Name.Trim().ToUpper() == n && (!id.HasValue || r.ID != id.Value));
        }

        public static bool IsUniqueByPAN(long? id, string panNo)
        {
            var p = Norm(panNo);
            return !new SELRADEXEntities().selradex_customer_master.Any(r => r.PANNo.Trim().ToUpper() == p && (!id.HasValue || r.ID != id.Value));
        }

        public static bool IsUniqueByPANAndName(long? id, string panNo, string name)
        {
            var p = Norm(panNo); var n = Norm(name);
            return !new SELRADEXEntities().selradex_customer_master.Any(r => r.PANNo.Trim().ToUpper() == p && r.Name.Trim().ToUpper() == n && (!id.HasValue || r.ID != id.Value));
        }

        public static selradex_customer_master Save(string name, string panNo, string mobileNo, string address, long inventoryId,
            long locationId, long juniorId, decimal? currentCreditLimit, bool canHoldOrder, string holdReason, string holdReasonText,
            Dictionary<string, string> ledgers)
        {
            var db = new SELRADEXEntities();
            // The credit limit is set only here, on creation. SaveOrUpdate leaves it alone, and
            // CreditLimitService.SaveAsApproved changes it afterwards.
            var customer = new selradex_customer_master { IsActive = true, CurrentCreditLimit = currentCreditLimit, LastUpdatedOn = DateTime.Now };
            Fill(db, customer, name, panNo, mobileNo, address, inventoryId, locationId, juniorId, canHoldOrder, holdReason, holdReasonText);
            db.selradex_customer_master.Add(customer);
            SetLedgers(db, customer, ledgers);
            db.SaveChanges();
            return customer;
        }

        public static selradex_customer_master SaveOrUpdate(long id, string name, string panNo, string mobileNo, string address, long inventoryId,
            long locationId, long juniorId, bool canHoldOrder, string holdReason, string holdReasonText,
            Dictionary<string, string> ledgers, long userId)
        {
            var db = new SELRADEXEntities();
            var customer = db.selradex_customer_master.Find(id);
            // An unknown id returns null with nothing saved. Unlike Save, an edit records the
            // editing user in LastUpdatedBy.
            if (customer == null) return null;
            Fill(db, customer, name, panNo, mobileNo, address, inventoryId, locationId, juniorId, canHoldOrder, holdReason, holdReasonText);
            customer.LastUpdatedBy = userId;
            customer.LastUpdatedOn = DateTime.Now;
            SetLedgers(db, customer, ledgers);
            db.SaveChanges();
            return customer;
        }

        public static List<selradex_customer_master> GetAllActiveByState(long? stateId)
        {
            // A null stateId lists every active customer. Otherwise the state comes from the
            // customer's location row. Results are ordered by name.
            return new SELRADEXEntities().selradex_customer_master
                .Where(r => r.IsActive && (!stateId.HasValue || r.selradex_location_master.StateID == stateId.Value)).OrderBy(r => r.Name).ToList();
        }

        /// <summary>Active customers whose junior representative is one of the executives or under one of them (level = their employee type).</summary>
        public static List<selradex_customer_master> GetAllActiveByEmployees(int level, long[] employeeIds)
        {
            var db = new SELRADEXEntities();
            var juniors = JuniorsUnder(db, level, employeeIds);
            // The junior ids are read into a list first, so Contains on it becomes an IN filter in
            // the query. Customers with no junior representative never match.
            return db.selradex_customer_master.Where(r => r.IsActive && r.JuniorRepresentativeID.HasValue && juniors.Contains(r.JuniorRepresentativeID.Value))
                .OrderBy(r => r.Name).ToList();
        }

        public static List<selradex_customer_master> GetAllActiveByEmployeesAndInventory(int inventoryId, int level, long[] employeeIds)
        {
            // The inventory filter runs in memory on the list that has already been loaded.
            return GetAllActiveByEmployees(level, employeeIds).Where(r => r.InventoryID == inventoryId).ToList();
        }

        internal static List<long> JuniorsUnder(SELRADEXEntities db, int level, long[] employeeIds)
        {
            var view = db.selradex_uvw_junior_sales_executive;
            // The GIC level matches view rows by GroupInchargeID and the TSO level by SeniorID.
            // Any other level treats the given ids as junior ids themselves. For example, the TSO
            // level with ids {4} returns every JuniorID whose SeniorID is 4.
            if (level == (int)EmployeeType.GIC) return view.Where(r => r.GroupInchargeID.HasValue && employeeIds.Contains(r.GroupInchargeID.Value)).Select(r => r.JuniorID).ToList();
            if (level == (int)EmployeeType.TSO) return view.Where(r => r.SeniorID.HasValue && employeeIds.Contains(r.SeniorID.Value)).Select(r => r.JuniorID).ToList();
            return employeeIds.ToList();
        }

        private static void Fill(SELRADEXEntities db, selradex_customer_master customer, string name, string panNo, string mobileNo, string address,
            long inventoryId, long locationId, long juniorId, bool canHoldOrder, string holdReason, string holdReasonText)
        {
            // A location id that isn't found is stored as null, and a juniorId of zero or less is
            // stored as no representative.
            var location = db.selradex_location_master.Find(locationId);
            customer.Name = name;
            customer.PANNo = panNo;
            customer.MobileNo = mobileNo;
            customer.Address = address;
            customer.InventoryID = inventoryId;
            customer.LocationID = location != null ? locationId : (long?)null;
            customer.JuniorRepresentativeID = juniorId > 0 ? juniorId : (long?)null;
            // The hold reason below is null whenever canHoldOrder is false, whatever reason was
            // passed, and the test for "Others" is exact and case-sensitive.
            customer.CanHoldOrder = canHoldOrder;
            // "Others" keeps the typed reason after it, as the editor reads it back ("Others: text").
            customer.LastOnHoldReason = !canHoldOrder ? null : "Others".Equals(holdReason) ? "Others: " + holdReasonText : holdReason;
        }

        /// <summary>The customer's ledgers: ledger type (list text) to the customer's ledger name.</summary>
        private static void SetLedgers(SELRADEXEntities db, selradex_customer_master customer, Dictionary<string, string> ledgers)
        {
            // Every existing ledger row is removed before the new ones are added, so the
            // dictionary fully replaces them, and a null dictionary leaves the customer with none.
            // ToList takes a copy so the removals can't change the sequence being looped over.
            foreach (var old in customer.selradex_customer_ledger_master.ToList())
                db.selradex_customer_ledger_master.Remove(old);
            if (ledgers == null) return;
            foreach (var l in ledgers)
                customer.selradex_customer_ledger_master.Add(new selradex_customer_ledger_master { TypeName = l.Key, Name = l.Value });
        }

        private static string Norm(string s)
        {
            // Null becomes the empty string, so a null PAN or name matches only rows whose value
            // trims to empty.
            return (s ?? string.Empty).Trim().ToUpper();
        }
    }
}
