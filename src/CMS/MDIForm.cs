/*
 * Hosts the application's MDI shell: it styles and builds the ribbon, shows the login dialog, and
 * then opens a child form for each ribbon command. A click goes from mainToolBarsManager_ToolClick
 * to a privilege lookup, then to AssignPriviledge, which sets the form's Add/Edit/Delete/Print
 * flags and hands it to OpenForm to be placed and shown. The clicked tool's resolved caption picks
 * the form. The Tag of the "lblLoggedInUser" tool must hold a boxed Int64 user ID before any
 * command is clicked.
 */
namespace CMS
{
    using System;
    using System.Linq;
    using System.Windows.Forms;
    using Infragistics.Win;
    using Infragistics.Win.UltraWinEditors;
    using Infragistics.Win.UltraWinGrid;
    using Infragistics.Win.UltraWinToolbars;
    using CMS.Properties;
    using System.IO;
    using System.Data;
    using System.Collections.Generic;
    using SELRADEX.Utils;
    using SELRADEX.ServerData;
    using SELRADEX.Services;
    using Infragistics.Win.Misc;
    using Newtonsoft.Json;

    public partial class MDIForm : Form
    {
        #region Properties

        public Int32 AccessType { get; set; }

        public Nullable<Int64> EmployeeID { get; set; }

        public Nullable<Int32> EmployeeTypeID { get; set; }

        /// <summary>
        /// Starts as an empty list rather than null, so the getter returns a usable list before the
        /// setter is ever called.
        /// </summary>
        private List<selradex_inventory_master> _Inventories = new List<selradex_inventory_master>();
        public List<selradex_inventory_master> Inventoris
        {
            get
            {
                return this._Inventories;
            }
            set
            {
                this._Inventories = value;
                // Each inventory becomes one combo entry whose data value is its ID and whose
                // display text is its Name. A null value makes Select throw ArgumentNullException.
                ValueListItem[] arrItems = this._Inventories.Select(r => new ValueListItem(r.ID, r.Name)).ToArray();
                ValueList oVList = new ValueList();
                oVList.ValueListItems.AddRange(arrItems);
                
                // Looked up by tool key; the cast throws InvalidCastException if that key names a
                // tool of another type.
                ComboBoxTool cmb = (ComboBoxTool)mainToolBarManager.Tools["CmbInventory"];
                // The whole ValueList is replaced, so entries from an earlier assignment do not
                // remain.
                cmb.ValueList = oVList;
                cmb.SelectedIndex = 0;
            }
        }

        #endregion
        #region Constructor

        /// <summary>
        /// Used To initialize the MDIForm
        /// </summary>
        public MDIForm()
        {
            // The style library is loaded before InitializeComponent so that the styling is in
            // place when the ribbon and dock areas are created.
            Stream stream = StyleLibrary.CMSIsl;
            Infragistics.Win.AppStyling.StyleManager.Load(stream);
            Application.EnableVisualStyles();
            this.InitializeComponent();
            // Loads the native SQL Server types libraries from the application's base folder.
            SqlServerTypes.Utilities.LoadNativeAssemblies(AppDomain.CurrentDomain.BaseDirectory);
            
        }

        #endregion
        #region Events

        /// <summary>
        /// Used To Show The Login Form On Mdi Form Load
        /// </summary>
        /// <param name="e"></param>
        protected override void OnLoad(EventArgs e)
        {
            // The login dialog is modal and owned by this form, and it runs before base.OnLoad, so
            // Load event handlers run only after the dialog closes.
            LoginForm loginform = new LoginForm();
            loginform.ShowDialog(this);
            base.OnLoad(e);
        }

        #endregion

        #region Methods

        private void OpenForm(BaseForm _Form)
        {
            // Manual start position makes the form honour the Left and Top values set below.
            _Form.StartPosition = FormStartPosition.Manual;
            // Centres horizontally on the primary screen's working area and places the form 50
            // pixels above vertical centre. For a 1920x1040 area and an 800x600 form: Left = 960 -
            // 400 = 560, Top = 520 - (700 / 2) = 170.
            _Form.Left = (Screen.PrimaryScreen.WorkingArea.Width / 2) - (_Form.Width / 2);
            _Form.Top = (Screen.PrimaryScreen.WorkingArea.Height / 2) - ((_Form.Height + 100) / 2);
            _Form.MdiParent = this;
            _Form.Show();
        }

        private void AssignPriviledge(BaseForm _Form, selradex_user_menu_priviledge MenuItem)
        {
            // All four rights are cleared first, so a missing privilege record still opens the
            // form, but with no Add, Edit, Delete or Print rights.
            _Form.Add = _Form.Edit = _Form.Delete = _Form.Print = false;
            if (MenuItem != null)
            {
                // A right is granted only when the nullable flag has a value and that value is
                // true; a null flag counts as false.
                _Form.Add = MenuItem.IsAdd.HasValue && MenuItem.IsAdd.Value ? true : false;
                _Form.Edit = MenuItem.IsEdit.HasValue && MenuItem.IsEdit.Value ? true : false;
                _Form.Delete = MenuItem.IsDelete.HasValue && MenuItem.IsDelete.Value ? true : false;
                _Form.Print = MenuItem.IsPrint.HasValue && MenuItem.IsPrint.Value ? true : false;
            }
            // The form opens whatever rights were granted; the form itself has to enforce them.
            this.OpenForm(_Form);
        }

        private void mainToolBarsManager_ToolClick(object sender, ToolClickEventArgs e)
        {
            TextBoxTool textboxTool = (TextBoxTool)mainToolBarManager.Tools["lblLoggedInUser"];
            // Unboxing the Tag throws if it is null or holds anything other than an Int64. The
            // lookup runs on every click, including captions that reach the default case.
            selradex_user_menu_priviledge MenuItem = PriviledgeService.GetUnique((Int64)textboxTool.Tag, e.Tool.CaptionResolved);

            // The switch matches captions, not tool keys. For example, the tool keyed "Add
            // Distributor" has the caption "Add Brand Distributor", so that is the case it
            // reaches. Renaming a caption in the designer means changing the matching case here.
            switch (e.Tool.CaptionResolved)
            {
                case "Add Brand Distributor":
                    {
                        // Each click creates a new instance, so clicking the same command again
                        // opens another copy of the child form.
                        BrandDistributorshipViewForm frmNewMenu = new BrandDistributorshipViewForm();
                        this.AssignPriviledge(frmNewMenu, MenuItem);
                    }
                    break;
                case "Add Non-Brand Distributor":
                    {
                        NonBrandDistributorshipViewForm frmNewMenu = new NonBrandDistributorshipViewForm();
                        this.AssignPriviledge(frmNewMenu, MenuItem);
                    }
                    break;
                case "Approve Distributor Request":
                    {
                        DistributorshipApprovalRequestViewForm frmNewMenu = new DistributorshipApprovalRequestViewForm();
                        this.AssignPriviledge(frmNewMenu, MenuItem);
                    }
                    break;
                case "Add Customer":
                    {
                        ApprovedDistributorshipViewForm frmNewMenu = new ApprovedDistributorshipViewForm();
                        this.AssignPriviledge(frmNewMenu, MenuItem);
                    }
                    break;


                    
                case "Approved Customers":
                    {
                        ApprovedCustomerViewForm frmNewMenu = new ApprovedCustomerViewForm();
                        this.AssignPriviledge(frmNewMenu, MenuItem);
                    }
                    break;

                case "Credit Limit Request":
                    {
                        CreditLimitRequestViewForm frmNewMenu = new CreditLimitRequestViewForm();
                        this.AssignPriviledge(frmNewMenu, MenuItem);
                    }
                    break;
                case "Credit Limit Approval":
                    {
                        CreditLimitApprovalRequestViewForm frmNewMenu = new CreditLimitApprovalRequestViewForm();
                        this.AssignPriviledge(frmNewMenu, MenuItem);
                    }
                    break;

                case "Customer Details":
                    {
                        CustomerDetailsForm frmNewMenu = new CustomerDetailsForm();
                        this.AssignPriviledge(frmNewMenu, MenuItem);
                    }
                    break;

                case "Customer Supporting":
                    {
                        CustomerSupportingForm frmNewMenu = new CustomerSupportingForm();
                        this.AssignPriviledge(frmNewMenu, MenuItem);
                    }
                    break;
                case "Customer Profile Query":
                    {
                        CustomerProfileQueryForm frmNewMenu = new CustomerProfileQueryForm();
                        this.AssignPriviledge(frmNewMenu, MenuItem);
                    }
                    break;
                case "Credit Limit Reconcile":
                    {
                        CreditLimitReconcileForm frmNewMenu = new CreditLimitReconcileForm();
                        this.AssignPriviledge(frmNewMenu, MenuItem);
                    }
                    break;
                case "Creditlimit History":
                    {
                        CreditLimitHistoryForm frmNewMenu = new CreditLimitHistoryForm();
                        this.AssignPriviledge(frmNewMenu, MenuItem);
                    }
                    break;
                case "Creditlimit As On Date":
                    {
                        CreditLimitAsOnDateForm frmNewMenu = new CreditLimitAsOnDateForm();
                        this.AssignPriviledge(frmNewMenu, MenuItem);
                    }
                    break;
                default:
                    {
                        // The exception is not thrown; only its message is shown in an error box,
                        // owned by this form, and execution continues.
                        System.NotImplementedException notImp = new System.NotImplementedException();
                        MessageBox.Show(this, notImp.Message, this.Text, MessageBoxButtons.OK, MessageBoxIcon.Error);
                    }
                    break;
            }
        }

        #endregion
    }
}
