/*
 * Read-only lookups over the master tables behind the application's pick lists, plus a few
 * single-value checks. Most methods keep only rows whose IsActive is set and order them by Name
 * before returning a list, so combos show live entries alphabetically. District and location
 * queries take the parent id chosen in the previous combo, which gives a state, then district,
 * then location cascade. The privilege, configuration and customer checks return one value, or
 * null or false when nothing matches.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using SELRADEX.ServerData;

namespace SELRADEX.Services
{
    // Each call takes a context of its own and leaves it open, so that the entities handed to the
    // forms can still load their navigation properties.
    public static class StateService
    {
        public static List<selradex_state_master> GetAllActive()
        {
            return new SELRADEXEntities().selradex_state_master.Where(r => r.IsActive).OrderBy(r => r.Name).ToList();
        }
    }

    public static class DistrictService
    {
        public static List<selradex_district_master> GetAllActive()
        {
            return new SELRADEXEntities().selradex_district_master.Where(r => r.IsActive).OrderBy(r => r.Name).ToList();
        }

        public static selradex_district_master GetById(long id)
        {
            // Find looks the district up by primary key and returns null when no district has that
            // id. It is the one district query here that does not filter on IsActive, so an
            // inactive district is still returned.
            return new SELRADEXEntities().selradex_district_master.Find(id);
        }

        public static List<selradex_district_master> GetActiveByState(long stateId)
        {
            // Only active districts of the given state are returned; a state with no districts
            // yields an empty list, not null.
            return new SELRADEXEntities().selradex_district_master.Where(r => r.IsActive && r.StateID == stateId).OrderBy(r => r.Name).ToList();
        }
    }

    public static class LocationService
    {
        public static List<selradex_location_master> GetActiveByDistrict(long districtId)
        {
            return new SELRADEXEntities().selradex_location_master.Where(r => r.IsActive && r.DistrictID == districtId).OrderBy(r => r.Name).ToList();
        }
    }

    public static class InventoryService
    {
        public static List<selradex_inventory_master> GetAllActive()
        {
            return new SELRADEXEntities().selradex_inventory_master.Where(r => r.IsActive).OrderBy(r => r.Name).ToList();
        }

        /// <summary>The inventories of an employee; all active ones when no employee is given.</summary>
        public static List<selradex_inventory_master> GetAllActiveByEmployeeId(long? employeeId)
        {
            // A missing employee id falls back to every active inventory rather than none.
            if (!employeeId.HasValue) return GetAllActive();
            // Reads the employee-to-inventory link rows, where one inventory linked twice would
            // appear twice. Distinct collapses such repeats before the name ordering, and inactive
            // inventories are dropped through the navigation property.
            return new SELRADEXEntities().selradex_employee_inventory.Where(r => r.EmployeeID == employeeId.Value && r.selradex_inventory_master.IsActive)
                .Select(r => r.selradex_inventory_master).Distinct().OrderBy(r => r.Name).ToList();
        }
    }

    public static class LedgerService
    {
        public static List<selradex_ledger_master> GetAllActive()
        {
            return new SELRADEXEntities().selradex_ledger_master.Where(r => r.IsActive).OrderBy(r => r.Name).ToList();
        }
    }

    public static class ProductService
    {
        public static List<selradex_product_master> GetAllActive()
        {
            return new SELRADEXEntities().selradex_product_master.Where(r => r.IsActive).OrderBy(r => r.Name).ToList();
        }

        public static List<selradex_product_master> GetAllActiveByCategoryIds(long[] categoryIds)
        {
            // The id array becomes an IN test in the query, so an empty array matches no product.
            return new SELRADEXEntities().selradex_product_master.Where(r => r.IsActive && categoryIds.Contains(r.CategoryID)).OrderBy(r => r.Name).ToList();
        }
    }

    public static class ProductCategoryService
    {
        public static List<selradex_product_category_master> GetAllActive()
        {
            return new SELRADEXEntities().selradex_product_category_master.Where(r => r.IsActive).OrderBy(r => r.Name).ToList();
        }
    }

    public static class PriviledgeService
    {
        /// <summary>The privilege of a user on the menu with the given caption.</summary>
        public static selradex_user_menu_priviledge GetUnique(long userId, string menuName)
        {
            // Matches the menu by its caption through the navigation property, and returns null
            // when the user has no privilege row for it.
            return new SELRADEXEntities().selradex_user_menu_priviledge.FirstOrDefault(r => r.UserID == userId && r.selradex_menu_master.Name == menuName);
        }
    }

    public static class ConfigurationService
    {
        public static string GetValueByKey(string key)
        {
            // Returns null when no row has that key name.
            return new SELRADEXEntities().selradex_configuration.Where(r => r.KeyName == key).Select(r => r.KeyValue).FirstOrDefault();
        }
    }

    public static class CommonService
    {
        /// <summary>Whether the PAN belongs to a customer already on the books (the seeds company's customers share these tables).</summary>
        public static bool IfExistingCustomerOfEvsaroSeeds(string panNo)
        {
            // Blank input answers false without querying.
            if (string.IsNullOrWhiteSpace(panNo)) return false;
            // Both sides are compared upper-cased, so ' abcde1234f ' is trimmed to 'ABCDE1234F'
            // and matches a stored 'Abcde1234F'.
            var pan = panNo.Trim().ToUpper();
            return new SELRADEXEntities().selradex_customer_master.Any(r => r.PANNo.ToUpper() == pan);
        }
    }
}
