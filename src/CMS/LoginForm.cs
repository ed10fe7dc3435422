/*
 * Runs the login dialog for its MDIForm owner. Submit looks up a user by the entered id and
 * password, then copies that user's id, name, access type, employee data and inventory list onto
 * the owner. It then enables only those owner toolbar buttons the user may view. Close shuts the
 * dialog and has the owner close once it is shown. Both handlers cast Owner to MDIForm, so it must
 * be set before the dialog is shown.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.Linq;
using System.Windows.Forms;
using Infragistics.Win;
using Infragistics.Win.UltraWinToolbars;
using SELRADEX.Services;
using SELRADEX.ServerData;
using SELRADEX.Utils;

namespace CMS
{
    public partial class LoginForm : Form
    {
        public LoginForm()
        {
            InitializeComponent();
        }

        private void LoginForm_Load(object sender, EventArgs e)
        {
        }
        
        private void uBtnSubmit_Click(object sender, EventArgs e)
        {
            
            var user = SELRADEX.Services.EmployeeService.GetByCredential(txtLoginid.Text, txtPassword.Text);
            if (user == null)
            {
                // The dialog stays open after this message, so the user can try again.
                MessageBox.Show(this, "Invalid login information. Please check.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error);
            }
            else
            {
                MDIForm frm = (MDIForm)this.Owner;
                TextBoxTool loggedInUserTool = (TextBoxTool)frm.mainToolBarManager.Tools["lblLoggedInUser"];

                loggedInUserTool.Tag = user.ID;
                loggedInUserTool.Text = user.Name;
                frm.AccessType = user.AccessType;
                List<selradex_inventory_master> inventoris = new List<selradex_inventory_master>();
                // A UserTypeID of 2 takes its inventories from the first linked employee record,
                // and 1 gets all active inventories. Any other value leaves the list empty.
                if (user.UserTypeID == 2)
                {
                    var employee = user.selradex_employee_master.FirstOrDefault();

                    if (employee != null)
                    {
                        frm.EmployeeTypeID = employee.EmployeeTypeID;
                        frm.EmployeeID = employee.ID;
                        // Distinct drops an inventory that more than one employee-inventory row
                        // points to.
                        inventoris = employee.selradex_employee_inventory.Select(r => r.selradex_inventory_master).Distinct().ToList();
                    }
                }
                else if (user.UserTypeID == 1)
                {
                    inventoris = InventoryService.GetAllActive();
                }
                frm.Inventoris = inventoris;

                loggedInUserTool.SharedProps.Enabled = false;
                // Only privileges whose module name equals the owner's caption count. With none,
                // the warning shows and the dialog stays open.
                var userMenuPrivilege = user.selradex_user_menu_priviledge.Where(r => r.selradex_menu_master.selradex_module_master.ModuleName == frm.Text).ToList();
                if (userMenuPrivilege == null || userMenuPrivilege.Count <= 0)
                {
                    MessageBox.Show(this, "Access Denied, You don’t have permission to access this application.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning);
                }
                else
                {
                    var menus = frm.mainToolBarManager.Tools.OfType<ButtonTool>();
                    foreach (var item in menus)
                    {
                        var mi = userMenuPrivilege.Where(r => r.selradex_menu_master.Name == item.CaptionResolved).FirstOrDefault();
                        // Every button starts disabled and is re-enabled only through a menu name
                        // matching its caption. A matching privilege whose IsView is null leaves
                        // it disabled.
                        item.SharedProps.Enabled = false;
                        if (mi != null)
                            item.SharedProps.Enabled = mi.IsView.HasValue ? mi.IsView.Value : false;
                    }
                    // The dialog closes only once the user has at least one privilege for this
                    // module.
                    this.Close();
                }
            }

        }

        private void uBtnClose_Click(object sender, EventArgs e)
        {
            // Closing the owner as well ends the application. The owner is still being shown (this
            // dialog runs inside its OnLoad), so it is closed once it is shown; under Mono closing
            // it at once disposes it while it is being made visible.
            this.Close();
            MDIForm frm = (MDIForm)this.Owner;
            
            frm.Shown += (s, a) => frm.Close();
        }
    }
}
