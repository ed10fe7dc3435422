/*
 * Tests the seeded administrator's login and the privilege lookup by menu caption on the shared
 * database that Database.Fresh sets up.
 */
using System.Linq;
using SELRADEX.Services;
using Xunit;

namespace SELRADEX.Tests
{
    /// <summary>What LoginForm and MDIForm rest on: the credential check and the privileges by ribbon caption.</summary>
    public class LoginAndPrivilegeTests
    {
        public LoginAndPrivilegeTests() { Database.Fresh(); }

        [Fact]
        public void Seeded_user_logs_in_with_the_menus_of_module_CMS()
        {
            // With the seeded credentials the user has type 2, one employee with one inventory
            // row, and 13 CMS menus that may be viewed.
            var user = EmployeeService.GetByCredential("admin", "admin123");

            Assert.NotNull(user);
            Assert.Equal(2, user.UserTypeID);
            Assert.Equal(1, user.selradex_employee_master.Single().selradex_employee_inventory.Count);
            var menus = user.selradex_user_menu_priviledge.Where(r => r.selradex_menu_master.selradex_module_master.ModuleName == "CMS" && r.IsView == true)
                .Select(r => r.selradex_menu_master.Name).ToList();
            Assert.Equal(13, menus.Count);
            Assert.Contains("Creditlimit As On Date", menus);
        }

        /// <summary>
        /// A wrong password, the right password in other case, or an unknown login each give null,
        /// so the password check is case-sensitive.
        /// </summary>
        [Theory]
        [InlineData("admin", "wrong")]
        [InlineData("admin", "ADMIN123")]
        [InlineData("nobody", "admin123")]
        public void Wrong_credentials_are_refused(string login, string password)
        {
            Assert.Null(EmployeeService.GetByCredential(login, password));
        }

        [Fact]
        public void Privilege_is_found_by_the_ribbon_caption()
        {
            // A known caption with first argument 1 finds a privilege with add, edit and print; an
            // unknown caption or first argument 99 gives null.
            var privilege = PriviledgeService.GetUnique(1, "Approve Distributor Request");

            Assert.NotNull(privilege);
            Assert.True(privilege.IsAdd == true && privilege.IsEdit == true && privilege.IsPrint == true);
            Assert.Null(PriviledgeService.GetUnique(1, "No Such Menu"));
            Assert.Null(PriviledgeService.GetUnique(99, "Approve Distributor Request"));
        }
    }
}
