/*
 * Looks up users and employees for login and for the lists of executives a caller may choose from.
 * Each public method opens its own SELRADEXEntities context, so no state is shared between calls.
 * The two level-filtered lists load active employees of one type and pass them to Filter. Filter
 * narrows them by the caller's type and ID, and walks the senior chain through IsUnder when the
 * caller ranks above.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using SELRADEX.ServerData;

namespace SELRADEX.Services
{
    public static class EmployeeService
    {
        /// <summary>The active user with this login and password, or null.</summary>
        public static selradex_user_master GetByCredential(string loginId, string password)
        {
            // An empty password passes this check; only a null one is refused.
            if (string.IsNullOrEmpty(loginId) || password == null) return null;
            // Both sides are lowered before comparing, so the login ignores case, and spaces
            // around the given ID are dropped.
            var login = loginId.Trim().ToLower();
            var user = new SELRADEXEntities().selradex_user_master.FirstOrDefault(r => r.IsActive && r.LoginID.ToLower() == login);
            // The password is compared here, case-sensitive, not by SQLite's collation.
            return user != null && user.Password == password ? user : null;
        }

        public static selradex_employee_master GetById(long id)
        {
            // Find returns null when no employee has this ID.
            return new SELRADEXEntities().selradex_employee_master.Find(id);
        }

        public static selradex_uvw_junior_sales_executive GetEmployeeHierarchyByJunior(long juniorId)
        {
            // Null when the view has no row for the junior.
            return new SELRADEXEntities().selradex_uvw_junior_sales_executive.FirstOrDefault(r => r.JuniorID == juniorId);
        }

        public static List<Executive> GetAllActiveByEmployeeTypeId(int employeeTypeId)
        {
            return new SELRADEXEntities().selradex_employee_master.Where(r => r.IsActive && r.EmployeeTypeID == employeeTypeId)
                .OrderBy(r => r.Name).Select(r => new Executive { ID = r.ID, Name = r.Name }).ToList();
        }

        /// <summary>
        /// Active employees of the level (employee type) asked for. An employee of a higher level
        /// sees only those under him; one of the same level sees himself; others see all.
        /// </summary>
        public static List<Executive> GetAllActiveByEmployeeId(int level, int? accessType, int? employeeTypeId, long? employeeId)
        {
            var db = new SELRADEXEntities();
            // The rows are loaded into memory before Filter, because IsUnder is a C# method that
            // makes further lookups and cannot run inside the query.
            return Filter(db, db.selradex_employee_master.Where(r => r.IsActive && r.EmployeeTypeID == level).ToList(), level, employeeTypeId, employeeId);
        }

        /// <summary>As GetAllActiveByEmployeeId, limited to the employees of one inventory.</summary>
        public static List<Executive> GetAllActiveByEmployeeAndInventory(long inventoryId, int level, int? accessType, int? employeeTypeId, long? employeeId)
        {
            var db = new SELRADEXEntities();
            // Keeps employees linked to the inventory by at least one employee-inventory row.
            var list = db.selradex_employee_master.Where(r => r.IsActive && r.EmployeeTypeID == level
                && r.selradex_employee_inventory.Any(i => i.InventoryID == inventoryId)).ToList();
            return Filter(db, list, level, employeeTypeId, employeeId);
        }

        /// <summary>Active employees whose user may view the menu of the module.</summary>
        public static List<selradex_employee_master> GetAllByMenuActive(string moduleName, string menuName)
        {
            var db = new SELRADEXEntities();
            var userIds = db.selradex_user_menu_priviledge
                .Where(r => r.IsView == true && r.selradex_menu_master.Name == menuName && r.selradex_menu_master.selradex_module_master.ModuleName == moduleName)
                .Select(r => r.UserID).ToList();
            // Employees without a user are left out.
            return db.selradex_employee_master.Where(r => r.IsActive && r.UserID.HasValue && userIds.Contains(r.UserID.Value)).OrderBy(r => r.Name).ToList();
        }

        private static List<Executive> Filter(SELRADEXEntities db, List<selradex_employee_master> list, int level, int? employeeTypeId, long? employeeId)
        {
            // With no caller ID or type, the whole list is returned, as it also is when the
            // caller's type number is greater than the level.
            if (employeeId.HasValue && employeeTypeId.HasValue)
            {
                // Example: at level 3, caller type 3 keeps only the caller's own row, caller type
                // 2 keeps those whose senior chain reaches the caller, and caller type 4 keeps
                // all.
                if (employeeTypeId.Value == level)
                    list = list.Where(r => r.ID == employeeId.Value).ToList();
                else if (employeeTypeId.Value < level)
                    list = list.Where(r => IsUnder(db, r, employeeId.Value)).ToList();
            }
            return list.OrderBy(r => r.Name).Select(r => new Executive { ID = r.ID, Name = r.Name }).ToList();
        }

        private static bool IsUnder(SELRADEXEntities db, selradex_employee_master employee, long superiorId)
        {
            var seen = new HashSet<long>();
            var current = employee;
            // The seen set ends the walk if the chain loops back, and an employee with no senior
            // ends it with false.
            while (current != null && current.SeniorID.HasValue && seen.Add(current.ID))
            {
                // Example: employee 7 has senior 4, whose senior is 2. With superiorId 2, the
                // first step fails on 4, then loads 4, and the second step matches.
                if (current.SeniorID.Value == superiorId) return true;
                current = db.selradex_employee_master.Find(current.SeniorID.Value);
            }
            return false;
        }
    }
}
