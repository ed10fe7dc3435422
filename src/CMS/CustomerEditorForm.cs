/*
 * A WinForms dialog built on Infragistics controls for creating or editing the customer record
 * tied to a distributor, and for linking the two. The constructor fills the state, inventory,
 * junior executive and ledger pickers, each combo with a leading "-- Please Select --" entry whose
 * ID is 0. The Load handler then fills the fields from the linked customer or, if there is none,
 * from the distributor's own data. The combos cascade through their ValueChanged handlers:
 * executive sets inventory and state, state reloads districts, and district reloads locations, so
 * the order in which values are assigned matters. Save runs IsValid, then takes exactly one path:
 * update the known customer, overwrite a matching customer after confirmation, or create a new
 * one. On success it refreshes the opener's grid and closes.
 */
using Infragistics.Win;
using System;
using SELRADEX.Services;
using SELRADEX.Utils;
using System.Collections.Generic;
using System.Linq;
using SELRADEX.ServerData;
using Infragistics.Win.UltraWinToolbars;
using Infragistics.Win.UltraWinGrid;

namespace CMS
{
    /// <summary>
    /// Reads the distributor id through the inherited Id, and uses the inherited Opener and UserID
    /// when saving.
    /// </summary>
    public class CustomerEditorForm : BaseForm
    {
        private Infragistics.Win.Misc.UltraPanel uPanelBottom;
        private Infragistics.Win.Misc.UltraPanel panelBody;
        private Infragistics.Win.Misc.UltraLabel ulblName;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtName;
        private Infragistics.Win.Misc.UltraLabel ulblLoginId;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtMobileNo;
        private Infragistics.Win.UltraWinEditors.UltraComboEditor uCmbJuniorExecutive;
        private Infragistics.Win.Misc.UltraLabel ultraLabel1;
        private Infragistics.Win.Misc.UltraLabel ultraLabel2;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtAddress;
        private Infragistics.Win.UltraWinEditors.UltraCheckEditor uChkCanHold;
        private Infragistics.Win.UltraWinEditors.UltraComboEditor uCmbInventory;
        private Infragistics.Win.Misc.UltraLabel ultraLabel3;
        private Infragistics.Win.Misc.UltraButton uBtnSave;
        private Infragistics.Win.Misc.UltraButton uBtnClose;
        private Infragistics.Win.UltraWinEditors.UltraComboEditor uCmbState;
        private Infragistics.Win.Misc.UltraLabel ultraLabel4;
        private Infragistics.Win.UltraWinEditors.UltraComboEditor uCmbDistrict;
        private Infragistics.Win.Misc.UltraLabel ultraLabel5;
        private Infragistics.Win.Misc.UltraGroupBox uGroupBoxReason;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptReason;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtReason;
        private Infragistics.Win.UltraWinEditors.UltraComboEditor uCmbLocation;
        private Infragistics.Win.Misc.UltraLabel ultraLabel6;
        private Infragistics.Win.Misc.UltraLabel ultraLabel7;
        private Infragistics.Win.UltraWinListView.UltraListView uLvLedgers;
        /// <summary>
        /// A hidden copy of the hold flag as it was loaded, so IsValid can tell whether the user
        /// changed it.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraCheckEditor uChkCanHoldPreviously;
        private Infragistics.Win.Misc.UltraLabel ultraLabel8;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPANNo;
        private System.ComponentModel.IContainer components = null;

        /// <summary>
        /// Set by Load from the distributor's linked customer. Null sends Save to the
        /// duplicate-check and create paths instead of a plain update.
        /// </summary>
        public long? CustomerId { get; set; }
        /// <summary>
        /// Taken from the distributor and compared with "BRAND" and "NON-BRAND" to pick which
        /// duplicate check Save runs.
        /// </summary>
        public string DistributorType { get; set; }
        /// <summary>
        /// Holds the customer's current limit, or the distributor's approved limit when no customer
        /// exists yet. Save passes it only when it creates a new customer.
        /// </summary>
        public decimal? CurrentCreditlimit { get; set; }

        public CustomerEditorForm()
        {
            InitializeComponent();

            var states = StateService.GetAllActive();
            // The placeholder with ID 0 sits at index 0, so a Value of 0 shows the prompt, and
            // IsValid treats 0 as "nothing chosen".
            states.Insert(0, new selradex_state_master { ID = 0, Name = "-- Please Select --" });
            uCmbState.DataSource = states;
            uCmbState.DisplayMember = "Name";
            uCmbState.ValueMember = "ID";
            uCmbState.DataBind();
            // The state handler is wired in InitializeComponent, so this assignment can also load
            // the district list for state 0, which in turn loads locations.
            uCmbState.Value = 0;

            var inventories = InventoryService.GetAllActive();
            inventories.Insert(0, new selradex_inventory_master { ID = 0, Name = "-- Please Select --" });
            uCmbInventory.DataSource = inventories;
            uCmbInventory.DisplayMember = "Name";
            uCmbInventory.ValueMember = "ID";
            uCmbInventory.DataBind();
            uCmbInventory.Value = 0;

            var executives = EmployeeService.GetAllActiveByEmployeeTypeId((int)EmployeeType.PSO);
            executives.Insert(0, new Executive { ID = 0, Name = "-- Please Select --" });
            uCmbJuniorExecutive.DataSource = executives;
            uCmbJuniorExecutive.DisplayMember = "Name";
            uCmbJuniorExecutive.ValueMember = "ID";
            uCmbJuniorExecutive.DataBind();
            // Assigning 0 runs uCmbJuniorExecutive_ValueChanged, which resets inventory and state
            // to 0 without looking up any employee.
            uCmbJuniorExecutive.Value = 0;

            var ledgers = LedgerService.GetAllActive();
            // The designer-added items are discarded. Each ledger becomes an item keyed by its
            // Suffix and showing its Name, and those keys are later used to build ledger names.
            uLvLedgers.Items.Clear();
            foreach (var l in ledgers)
            {
                uLvLedgers.Items.Add(l.Suffix,l.Name);
            }

        }

        /// <summary>
        /// Checks the fields in a fixed order and stops at the first failure, showing a warning and
        /// focusing that control. Reading it therefore has visible side effects.
        /// </summary>
        private bool IsValid
        {
            get
            {
                if (string.IsNullOrEmpty(uTxtName.Text))
                {
                    ShowWarning("Please enter customer name.");
                    uTxtName.Focus();
                    return false;
                }
                // The combo IDs must be greater than 0, because 0 is the placeholder entry.
                if (!((long)uCmbJuniorExecutive.Value > 0))
                {
                    ShowWarning("Please select junior executive.");
                    uCmbJuniorExecutive.Focus();
                    return false;
                }
                if (!((long)uCmbInventory.Value > 0))
                {
                    ShowWarning("Please select inventory.");
                    uCmbInventory.Focus();
                    return false;
                }
                if (!((long)uCmbLocation.Value > 0))
                {
                    ShowWarning("Please select location.");
                    uCmbLocation.Focus();
                    return false;
                }

                // A reason is required only when the hold flag differs from the loaded value. For
                // example, loaded unchecked and now checked needs a reason, while leaving it
                // unchanged does not. Convert.ToString turns an unselected option (null) into an
                // empty string.
                if (uChkCanHold.Checked != uChkCanHoldPreviously.Checked && string.IsNullOrEmpty(Convert.ToString(uOptReason.Value)))
                {
                    ShowWarning("Please select reason.");
                    uOptReason.Focus();
                    return false;
                }

                return true;
            }
        }



        private void CustomerEditorForm_Load(object sender, EventArgs e)
        {
            // With no distributor id the form stays blank.
            if (Id != null)
            {
                var dist = DistributorService.GetById(Id.Value);
                // A distributor with no linked customer yields null here, which selects the else
                // branch below.
                CustomerId = dist.selradex_customer_master?.ID;
                DistributorType = dist.DistributorType;

                if (CustomerId != null)
                {
                    var editModel = CustomerService.GetById(CustomerId.Value);
                    CurrentCreditlimit = editModel.CurrentCreditLimit;

                    uTxtName.Text = editModel.Name;                    
                    uTxtPANNo.Text = editModel.PANNo;
                    uTxtMobileNo.Text = editModel.MobileNo;
                    uTxtAddress.Text = editModel.Address;
                    // Order matters here. Setting the executive resets inventory and state, so
                    // inventory is assigned after it. Setting the state reloads districts and
                    // clears district, and setting the district reloads locations and clears
                    // location, so state, then district, then location must follow in that
                    // sequence.
                    uCmbJuniorExecutive.Value = editModel.JuniorRepresentativeID ?? 0;
                    uCmbInventory.Value = editModel.InventoryID ?? 0;
                    uCmbState.Value = editModel.selradex_location_master?.StateID ?? 0;
                    uCmbDistrict.Value = editModel.selradex_location_master?.DistrictID ?? 0;
                    uCmbLocation.Value = editModel.LocationID ?? 0;
                    // Both checkboxes receive the same value, so IsValid starts from "unchanged".
                    uChkCanHold.Checked = uChkCanHoldPreviously.Checked = editModel.CanHoldOrder ?? false;

                    uTxtReason.Text = string.Empty;
                    if (uChkCanHold.Checked)
                    {
                        // A stored reason of the form "Others: waiting for papers" splits into
                        // "Others" and "waiting for papers". The option and the free text are
                        // restored only when the prefix is "Others". Without ": ", the whole
                        // string such as "Outstanding" is used as the option value.
                        if (editModel.LastOnHoldReason.IndexOf(": ") > -1)
                        {
                            var hold = editModel.LastOnHoldReason.Split(new[] { ": " }, StringSplitOptions.None);
                            if ("Others".Equals(hold[0]))
                            {
                                uOptReason.Value = hold[0];
                                uTxtReason.Text = hold[1].Trim();
                            }
                        }
                        else
                        {
                            uOptReason.Value = editModel.LastOnHoldReason;
                        }
                    }

                    // Each ledger item starts unchecked with an empty Tag. It is checked, with the
                    // stored ledger name in Tag, when a saved ledger's TypeName equals the item's
                    // text.
                    var ledgers = editModel.selradex_customer_ledger_master.ToList();
                    foreach (var item in uLvLedgers.Items)
                    {
                        item.Tag = "";
                        item.CheckState = System.Windows.Forms.CheckState.Unchecked;

                        var chk = ledgers.FirstOrDefault(r => r.TypeName == item.Text);
                        if(chk != null)
                        {
                            item.CheckState = System.Windows.Forms.CheckState.Checked;
                            item.Tag = chk.Name;
                        }
                    }
                }
                else
                {
                    // No customer exists yet, so the fields are prefilled from the distributor's
                    // organization, contact and address records.
                    uTxtName.Text = dist.OrganizationName;                    
                    uTxtPANNo.Text = dist.PANNo;
                    uTxtMobileNo.Text = dist.cms_distributor_contactinfo?.MobileNo;
                    // Missing address parts concatenate as empty strings. With only a street of
                    // "Main Rd" this gives "Main Rd\nP.O.: \nPIN: ".
                    uTxtAddress.Text = dist.cms_distributor_addressinfo?.PostalAddressStreet +
                        "\nP.O.: " + dist.cms_distributor_addressinfo?.PostalAddressPO +
                        "\nPIN: " + dist.cms_distributor_addressinfo?.PostalAddressPIN;
                    // This runs the executive handler, which may fill inventory and state from the
                    // executive's first inventory. The next line then replaces the state with the
                    // distributor's own state.
                    uCmbJuniorExecutive.Value = dist.JuniorRepresentativeID ?? 0;
                    uCmbState.Value = dist.cms_distributor_addressinfo?.PostalAddressStateID != null
                        ? dist.cms_distributor_addressinfo?.PostalAddressStateID : 0;
                    uCmbDistrict.Value = dist.cms_distributor_addressinfo?.PostalAddressDistrictID != null
                        ? dist.cms_distributor_addressinfo?.PostalAddressDistrictID : 0;
                    // Starting unchecked on both means a reason is demanded only if the user ticks
                    // hold.
                    uChkCanHold.Checked = uChkCanHoldPreviously.Checked = false;
                    CurrentCreditlimit = dist.cms_distributor_creditlimitinfo?.ApprovedLimit;

                    uTxtReason.Text = string.Empty;
                }
            }
        }

        /// <summary>
        /// A new executive clears inventory and state, then takes the first inventory linked to
        /// that employee along with its state. If the employee is not found, or has no inventory,
        /// both stay at 0. Changing the state here also clears district and location through the
        /// cascade.
        /// </summary>
        private void uCmbJuniorExecutive_ValueChanged(object sender, EventArgs e)
        {
            uCmbInventory.Value = 0;
            uCmbState.Value = 0;
            if ((long)uCmbJuniorExecutive.Value > 0)
            {
                var emp = EmployeeService.GetById((long)uCmbJuniorExecutive.Value);
                if (emp == null)
                    return;

                var inventory = emp.selradex_employee_inventory.Select(r => r.selradex_inventory_master).FirstOrDefault();
                if(inventory != null)
                {
                    uCmbInventory.Value = inventory.ID;
                    uCmbState.Value = inventory.StateID.HasValue ? inventory.StateID.Value : 0;
                }
            }
        }

        private void uCmbState_ValueChanged(object sender, EventArgs e)
        {
            // This runs on every state change, including a change to 0, and always resets the
            // district to the placeholder. Any earlier district or location choice is lost.
            var districts = DistrictService.GetActiveByState((long)uCmbState.Value);
            districts.Insert(0, new selradex_district_master { ID = 0, Name = "-- Please Select --" });
            uCmbDistrict.DisplayMember = "Name";
            uCmbDistrict.ValueMember = "ID";
            uCmbDistrict.DataSource = districts;
            uCmbDistrict.DataBind();
            uCmbDistrict.Value = 0;
        }

        private void uCmbDistrict_ValueChanged(object sender, EventArgs e)
        {
            // Reloads locations for the chosen district and resets the location to the
            // placeholder, so a location must be picked again after any district change.
            var locations = LocationService.GetActiveByDistrict((long)uCmbDistrict.Value);
            locations.Insert(0, new selradex_location_master { ID = 0, Name = "-- Please Select --" });
            uCmbLocation.DataSource = locations;
            uCmbLocation.DisplayMember = "Name";
            uCmbLocation.ValueMember = "ID";
            uCmbLocation.DataBind();
            uCmbLocation.Value = 0;
        }

        private void uLvLedgers_ItemCheckStateChanged(object sender, Infragistics.Win.UltraWinListView.ItemCheckStateChangedEventArgs e)
        {
            if (e.Item.CheckState == System.Windows.Forms.CheckState.Checked)
            {
                // A checked ledger gets "name-key" as its Tag. A customer named "Ram Traders" and
                // an item with the Suffix P give "Ram Traders-P".
                e.Item.Tag = string.Format("{0}-{1}", uTxtName.Text, e.Item.Key);
            }
            else
            {
                e.Item.Tag = string.Empty;
            }
        }


        private void uBtnSave_Click(object sender, EventArgs e)
        {
            // IsValid has already warned the user and focused the field, so nothing more is done
            // here.
            if (!IsValid)
                return;

            SELRADEX.ServerData.selradex_customer_master model = null;
            SELRADEX.ServerData.cms_distributor_master dm = null;
            var response = "Information does not save due to error.";

            // The names are rebuilt from the current name text, not read from the items' Tag
            // values. The dictionary maps item text to "name-key". Two checked items with the same
            // text would make ToDictionary throw.
            var ledgers = uLvLedgers.CheckedItems
                .Select(i => new KeyValuePair<string, string>(i.Text, uTxtName.Text + "-" + i.Key));

            var ledgers1 = ledgers.ToDictionary(r => r.Key, r => r.Value);

            // The branches are tried in order, and only the first matching one runs. The duplicate
            // checks are reached only when CustomerId is null, so they receive a null id.
            if (CustomerId != null)
            {
                // The distributor already points at this customer, since Load read CustomerId from
                // it, so no relinking call follows.
                model = CustomerService.SaveOrUpdate(CustomerId.Value, uTxtName.Text, uTxtPANNo.Text, uTxtMobileNo.Text, uTxtAddress.Text,
                   (long)uCmbInventory.Value, (long)uCmbLocation.Value, (long)uCmbJuniorExecutive.Value, uChkCanHold.Checked,
                   (string)uOptReason.Value, uTxtReason.Text, ledgers1, UserID);

                if (model != null)
                    response = string.Format("Information saved successfully.");
            }
            else if (DistributorType == "BRAND" && !CustomerService.IsUniqueByPAN(CustomerId, uTxtPANNo.Text.Trim()))
            {
                // Answering No returns without saving, and the form stays open with its input.
                if(ShowQuestion("Information already exists with given PAN No! Do you want to over write it?") == System.Windows.Forms.DialogResult.Yes)
                {
                    // The record matching the PAN is overwritten in place with the form's values.
                    // The distributor is then linked to that record's id.
                    var ref_model = CustomerService.GetByPAN(uTxtPANNo.Text.Trim());

                    model = CustomerService.SaveOrUpdate(ref_model.ID, uTxtName.Text, uTxtPANNo.Text, uTxtMobileNo.Text, uTxtAddress.Text,
                   (long)uCmbInventory.Value, (long)uCmbLocation.Value, (long)uCmbJuniorExecutive.Value, uChkCanHold.Checked,
                    (string)uOptReason.Value, uTxtReason.Text, ledgers1, UserID);

                    if(model != null)
                        dm = DistributorService.SaveOrUpdateWithCustomer(Id.Value, model.ID);

                    if (model != null)
                        response = string.Format("Information saved successfully.");
                }
                else
                {
                    return;
                }
            }
            else if (DistributorType == "BRAND" && !CustomerService.IsUniqueByName(CustomerId, uTxtName.Text.Trim()))
            {
                // Reached for BRAND only when the PAN is unique but the name already exists.
                if (ShowQuestion("Information already exists with given Name! Do you want to over write it?") == System.Windows.Forms.DialogResult.Yes)
                {
                    var ref_model = CustomerService.GetByName(uTxtName.Text.Trim());

                    model = CustomerService.SaveOrUpdate(ref_model.ID, uTxtName.Text, uTxtPANNo.Text, uTxtMobileNo.Text, uTxtAddress.Text,
                   (long)uCmbInventory.Value, (long)uCmbLocation.Value, (long)uCmbJuniorExecutive.Value, uChkCanHold.Checked,
                    (string)uOptReason.Value, uTxtReason.Text, ledgers1, UserID);

                    if (model != null)
                        dm = DistributorService.SaveOrUpdateWithCustomer(Id.Value, model.ID);

                    if (model != null)
                        response = string.Format("Information saved successfully.");
                }
                else
                {
                    return;
                }
            }
            else if (DistributorType == "NON-BRAND" && !CustomerService.IsUniqueByPANAndName(CustomerId, uTxtPANNo.Text.Trim(), uTxtName.Text.Trim()))
            {
                // For NON-BRAND, the name and PAN pair is checked first, then the name alone.
                if (ShowQuestion("Information already exists with given Name & PAN number! Do you want to over write it?") == System.Windows.Forms.DialogResult.Yes)
                {
                    var ref_model = CustomerService.GetByPANAndName(uTxtPANNo.Text.Trim(), uTxtName.Text.Trim());

                    model = CustomerService.SaveOrUpdate(ref_model.ID, uTxtName.Text, uTxtPANNo.Text, uTxtMobileNo.Text, uTxtAddress.Text,
                   (long)uCmbInventory.Value, (long)uCmbLocation.Value, (long)uCmbJuniorExecutive.Value, uChkCanHold.Checked,
                    (string)uOptReason.Value, uTxtReason.Text, ledgers1, UserID);

                    if (model != null)
                        dm = DistributorService.SaveOrUpdateWithCustomer(Id.Value, model.ID);

                    if (model != null)
                        response = string.Format("Information saved successfully.");
                }
                else
                {
                    return;
                }
            }
            else if (DistributorType == "NON-BRAND" && !CustomerService.IsUniqueByName(CustomerId, uTxtName.Text.Trim()))
            {
                if (ShowQuestion("Information already exists with given Name! Do you want to over write it?") == System.Windows.Forms.DialogResult.Yes)
                {
                    var ref_model = CustomerService.GetByName(uTxtName.Text.Trim());

                    model = CustomerService.SaveOrUpdate(ref_model.ID, uTxtName.Text, uTxtPANNo.Text, uTxtMobileNo.Text, uTxtAddress.Text,
                   (long)uCmbInventory.Value, (long)uCmbLocation.Value, (long)uCmbJuniorExecutive.Value, uChkCanHold.Checked,
                    (string)uOptReason.Value, uTxtReason.Text, ledgers1, UserID);

                    if (model != null)
                        dm = DistributorService.SaveOrUpdateWithCustomer(Id.Value, model.ID);

                    if (model != null)
                        response = string.Format("Information saved successfully.");
                }
                else
                {
                    return;
                }
            }
            else
            {
                // No match was found, or the type is neither value, so a new customer is created
                // with the stored credit limit. The distributor is then linked to it.
                model = CustomerService.Save(uTxtName.Text, uTxtPANNo.Text, uTxtMobileNo.Text, uTxtAddress.Text,
                    (long)uCmbInventory.Value, (long)uCmbLocation.Value, (long)uCmbJuniorExecutive.Value, CurrentCreditlimit,
                    uChkCanHold.Checked, (string)uOptReason.Value, uTxtReason.Text, ledgers1);

                if (model != null)
                    dm = DistributorService.SaveOrUpdateWithCustomer(Id.Value, model.ID);

                if (model != null)
                    response = string.Format("Information saved successfully.");

            }

            // Success is judged only by a non-null model. The result of the distributor link does
            // not affect the message.
            if (model != null)
            {
                ShowInformation(response);

                // The opener is expected to be the approved distributorship view, and its grid is
                // rebound to show the saved data.
                if (Opener != null)
                    ((ApprovedDistributorshipViewForm)Opener).BindGridView();

                this.Close();
            }
            else
            {
                // Resets the message, because response could already hold the success text only if
                // model were non-null.
                response = "Information does not save due to error.";
                ShowError(response);
            }

        }

        private void uBtnClose_Click(object sender, EventArgs e)
        {
            this.Close();
        }

        /// <summary>
        /// Disposes the designer components container, if one was created, before the base form
        /// cleans up.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        /// <summary>
        /// Builds and lays out the controls and wires the event handlers. It also makes the PAN box
        /// read-only and hides uChkCanHoldPreviously. The two ledger items and the three reason
        /// options are defined here, though the constructor later replaces the ledger items.
        /// </summary>
        private void InitializeComponent()
        {
            Infragistics.Win.Appearance appearance1 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance2 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance3 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinListView.UltraListViewItem ultraListViewItem1 = new Infragistics.Win.UltraWinListView.UltraListViewItem("PESTICIDES", null, null);
            Infragistics.Win.UltraWinListView.UltraListViewItem ultraListViewItem2 = new Infragistics.Win.UltraWinListView.UltraListViewItem("NON PESTICIDES", null, null);
            Infragistics.Win.ValueListItem valueListItem1 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem2 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem3 = new Infragistics.Win.ValueListItem();
            this.uPanelBottom = new Infragistics.Win.Misc.UltraPanel();
            this.uBtnSave = new Infragistics.Win.Misc.UltraButton();
            this.uBtnClose = new Infragistics.Win.Misc.UltraButton();
            this.panelBody = new Infragistics.Win.Misc.UltraPanel();
            this.ultraLabel8 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtPANNo = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uChkCanHoldPreviously = new Infragistics.Win.UltraWinEditors.UltraCheckEditor();
            this.uLvLedgers = new Infragistics.Win.UltraWinListView.UltraListView();
            this.ultraLabel7 = new Infragistics.Win.Misc.UltraLabel();
            this.uCmbLocation = new Infragistics.Win.UltraWinEditors.UltraComboEditor();
            this.ultraLabel6 = new Infragistics.Win.Misc.UltraLabel();
            this.uGroupBoxReason = new Infragistics.Win.Misc.UltraGroupBox();
            this.uTxtReason = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uOptReason = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uCmbDistrict = new Infragistics.Win.UltraWinEditors.UltraComboEditor();
            this.ultraLabel5 = new Infragistics.Win.Misc.UltraLabel();
            this.uCmbState = new Infragistics.Win.UltraWinEditors.UltraComboEditor();
            this.ultraLabel4 = new Infragistics.Win.Misc.UltraLabel();
            this.uCmbInventory = new Infragistics.Win.UltraWinEditors.UltraComboEditor();
            this.ultraLabel3 = new Infragistics.Win.Misc.UltraLabel();
            this.uChkCanHold = new Infragistics.Win.UltraWinEditors.UltraCheckEditor();
            this.uTxtAddress = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel2 = new Infragistics.Win.Misc.UltraLabel();
            this.uCmbJuniorExecutive = new Infragistics.Win.UltraWinEditors.UltraComboEditor();
            this.ultraLabel1 = new Infragistics.Win.Misc.UltraLabel();
            this.ulblName = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtName = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ulblLoginId = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtMobileNo = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uPanelBottom.ClientArea.SuspendLayout();
            this.uPanelBottom.SuspendLayout();
            this.panelBody.ClientArea.SuspendLayout();
            this.panelBody.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPANNo)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uChkCanHoldPreviously)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uLvLedgers)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbLocation)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uGroupBoxReason)).BeginInit();
            this.uGroupBoxReason.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtReason)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptReason)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbDistrict)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbState)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbInventory)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uChkCanHold)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtAddress)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbJuniorExecutive)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtName)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtMobileNo)).BeginInit();
            this.SuspendLayout();
            // 
            // uPanelBottom
            // 
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnSave);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnClose);
            this.uPanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.uPanelBottom.Location = new System.Drawing.Point(4, 520);
            this.uPanelBottom.Name = "uPanelBottom";
            this.uPanelBottom.Size = new System.Drawing.Size(492, 30);
            this.uPanelBottom.TabIndex = 15;
            // 
            // uBtnSave
            // 
            appearance1.Image = global::CMS.Properties.Resources.Save;
            this.uBtnSave.Appearance = appearance1;
            this.uBtnSave.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnSave.Location = new System.Drawing.Point(342, 0);
            this.uBtnSave.Name = "uBtnSave";
            this.uBtnSave.Size = new System.Drawing.Size(75, 30);
            this.uBtnSave.TabIndex = 24;
            this.uBtnSave.Text = "Save";
            this.uBtnSave.Click += new System.EventHandler(this.uBtnSave_Click);
            // 
            // uBtnClose
            // 
            appearance2.Image = global::CMS.Properties.Resources.close;
            this.uBtnClose.Appearance = appearance2;
            this.uBtnClose.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnClose.Location = new System.Drawing.Point(417, 0);
            this.uBtnClose.Name = "uBtnClose";
            this.uBtnClose.Size = new System.Drawing.Size(75, 30);
            this.uBtnClose.TabIndex = 25;
            this.uBtnClose.Text = "Close";
            this.uBtnClose.Click += new System.EventHandler(this.uBtnClose_Click);
            // 
            // panelBody
            // 
            this.panelBody.ClientArea.Controls.Add(this.ultraLabel8);
            this.panelBody.ClientArea.Controls.Add(this.uTxtPANNo);
            this.panelBody.ClientArea.Controls.Add(this.uChkCanHoldPreviously);
            this.panelBody.ClientArea.Controls.Add(this.uLvLedgers);
            this.panelBody.ClientArea.Controls.Add(this.ultraLabel7);
            this.panelBody.ClientArea.Controls.Add(this.uCmbLocation);
            this.panelBody.ClientArea.Controls.Add(this.ultraLabel6);
            this.panelBody.ClientArea.Controls.Add(this.uGroupBoxReason);
            this.panelBody.ClientArea.Controls.Add(this.uCmbDistrict);
            this.panelBody.ClientArea.Controls.Add(this.ultraLabel5);
            this.panelBody.ClientArea.Controls.Add(this.uCmbState);
            this.panelBody.ClientArea.Controls.Add(this.ultraLabel4);
            this.panelBody.ClientArea.Controls.Add(this.uCmbInventory);
            this.panelBody.ClientArea.Controls.Add(this.ultraLabel3);
            this.panelBody.ClientArea.Controls.Add(this.uChkCanHold);
            this.panelBody.ClientArea.Controls.Add(this.uTxtAddress);
            this.panelBody.ClientArea.Controls.Add(this.ultraLabel2);
            this.panelBody.ClientArea.Controls.Add(this.uCmbJuniorExecutive);
            this.panelBody.ClientArea.Controls.Add(this.ultraLabel1);
            this.panelBody.ClientArea.Controls.Add(this.ulblName);
            this.panelBody.ClientArea.Controls.Add(this.uTxtName);
            this.panelBody.ClientArea.Controls.Add(this.ulblLoginId);
            this.panelBody.ClientArea.Controls.Add(this.uTxtMobileNo);
            this.panelBody.Dock = System.Windows.Forms.DockStyle.Fill;
            this.panelBody.Location = new System.Drawing.Point(4, 27);
            this.panelBody.Name = "panelBody";
            this.panelBody.Size = new System.Drawing.Size(492, 493);
            this.panelBody.TabIndex = 0;
            // 
            // ultraLabel8
            // 
            this.ultraLabel8.AutoSize = true;
            this.ultraLabel8.Location = new System.Drawing.Point(6, 56);
            this.ultraLabel8.Name = "ultraLabel8";
            this.ultraLabel8.Size = new System.Drawing.Size(50, 16);
            this.ultraLabel8.TabIndex = 35;
            this.ultraLabel8.Text = "PAN No.";
            // 
            // uTxtPANNo
            // 
            this.uTxtPANNo.Location = new System.Drawing.Point(6, 78);
            this.uTxtPANNo.Name = "uTxtPANNo";
            this.uTxtPANNo.ReadOnly = true;
            this.uTxtPANNo.Size = new System.Drawing.Size(225, 23);
            this.uTxtPANNo.TabIndex = 36;
            // 
            // uChkCanHoldPreviously
            // 
            this.uChkCanHoldPreviously.AutoSize = true;
            this.uChkCanHoldPreviously.Location = new System.Drawing.Point(136, 320);
            this.uChkCanHoldPreviously.Name = "uChkCanHoldPreviously";
            this.uChkCanHoldPreviously.Size = new System.Drawing.Size(115, 19);
            this.uChkCanHoldPreviously.TabIndex = 34;
            this.uChkCanHoldPreviously.Text = "Can Hold Order ?";
            this.uChkCanHoldPreviously.Visible = false;
            // 
            // uLvLedgers
            // 
            appearance3.BackColor = System.Drawing.Color.Transparent;
            this.uLvLedgers.Appearance = appearance3;
            this.uLvLedgers.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            ultraListViewItem1.Key = "P";
            ultraListViewItem2.Key = "NP";
            this.uLvLedgers.Items.AddRange(new Infragistics.Win.UltraWinListView.UltraListViewItem[] {
            ultraListViewItem1,
            ultraListViewItem2});
            this.uLvLedgers.Location = new System.Drawing.Point(257, 282);
            this.uLvLedgers.Name = "uLvLedgers";
            this.uLvLedgers.Size = new System.Drawing.Size(224, 56);
            this.uLvLedgers.TabIndex = 33;
            this.uLvLedgers.View = Infragistics.Win.UltraWinListView.UltraListViewStyle.List;
            this.uLvLedgers.ViewSettingsList.CheckBoxStyle = Infragistics.Win.UltraWinListView.CheckBoxStyle.CheckBox;
            this.uLvLedgers.ViewSettingsList.ImageSize = new System.Drawing.Size(0, 0);
            this.uLvLedgers.ViewSettingsList.MultiColumn = false;
            this.uLvLedgers.ItemCheckStateChanged += new Infragistics.Win.UltraWinListView.ItemCheckStateChangedEventHandler(this.uLvLedgers_ItemCheckStateChanged);
            // 
            // ultraLabel7
            // 
            this.ultraLabel7.AutoSize = true;
            this.ultraLabel7.Location = new System.Drawing.Point(257, 260);
            this.ultraLabel7.Name = "ultraLabel7";
            this.ultraLabel7.Size = new System.Drawing.Size(47, 16);
            this.ultraLabel7.TabIndex = 30;
            this.ultraLabel7.Text = "Ledgers";
            // 
            // uCmbLocation
            // 
            this.uCmbLocation.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown;
            this.uCmbLocation.Location = new System.Drawing.Point(10, 282);
            this.uCmbLocation.Name = "uCmbLocation";
            this.uCmbLocation.Size = new System.Drawing.Size(225, 23);
            this.uCmbLocation.TabIndex = 29;
            // 
            // ultraLabel6
            // 
            this.ultraLabel6.AutoSize = true;
            this.ultraLabel6.Location = new System.Drawing.Point(10, 260);
            this.ultraLabel6.Name = "ultraLabel6";
            this.ultraLabel6.Size = new System.Drawing.Size(50, 16);
            this.ultraLabel6.TabIndex = 28;
            this.ultraLabel6.Text = "Location";
            // 
            // uGroupBoxReason
            // 
            this.uGroupBoxReason.Controls.Add(this.uTxtReason);
            this.uGroupBoxReason.Controls.Add(this.uOptReason);
            this.uGroupBoxReason.Location = new System.Drawing.Point(10, 345);
            this.uGroupBoxReason.Name = "uGroupBoxReason";
            this.uGroupBoxReason.Size = new System.Drawing.Size(472, 129);
            this.uGroupBoxReason.TabIndex = 27;
            this.uGroupBoxReason.Text = "Reason";
            // 
            // uTxtReason
            // 
            this.uTxtReason.Location = new System.Drawing.Point(20, 46);
            this.uTxtReason.Multiline = true;
            this.uTxtReason.Name = "uTxtReason";
            this.uTxtReason.Size = new System.Drawing.Size(431, 74);
            this.uTxtReason.TabIndex = 51;
            // 
            // uOptReason
            // 
            this.uOptReason.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptReason.GlyphInfo = Infragistics.Win.UIElementDrawParams.Office2010RadioButtonGlyphInfo;
            valueListItem1.DataValue = "Outstanding";
            valueListItem1.DisplayText = "Outstanding";
            valueListItem2.DataValue = "Papers Not Clear";
            valueListItem2.DisplayText = "Papers Not Clear";
            valueListItem3.DataValue = "Others";
            valueListItem3.DisplayText = "Others ";
            this.uOptReason.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem1,
            valueListItem2,
            valueListItem3});
            this.uOptReason.Location = new System.Drawing.Point(20, 21);
            this.uOptReason.Name = "uOptReason";
            this.uOptReason.Size = new System.Drawing.Size(259, 22);
            this.uOptReason.TabIndex = 50;
            // 
            // uCmbDistrict
            // 
            this.uCmbDistrict.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown;
            this.uCmbDistrict.Location = new System.Drawing.Point(257, 229);
            this.uCmbDistrict.Name = "uCmbDistrict";
            this.uCmbDistrict.Size = new System.Drawing.Size(225, 23);
            this.uCmbDistrict.TabIndex = 26;
            this.uCmbDistrict.ValueChanged += new System.EventHandler(this.uCmbDistrict_ValueChanged);
            // 
            // ultraLabel5
            // 
            this.ultraLabel5.AutoSize = true;
            this.ultraLabel5.Location = new System.Drawing.Point(257, 207);
            this.ultraLabel5.Name = "ultraLabel5";
            this.ultraLabel5.Size = new System.Drawing.Size(42, 16);
            this.ultraLabel5.TabIndex = 25;
            this.ultraLabel5.Text = "District";
            // 
            // uCmbState
            // 
            this.uCmbState.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown;
            this.uCmbState.Location = new System.Drawing.Point(8, 229);
            this.uCmbState.Name = "uCmbState";
            this.uCmbState.Size = new System.Drawing.Size(224, 23);
            this.uCmbState.TabIndex = 24;
            this.uCmbState.ValueChanged += new System.EventHandler(this.uCmbState_ValueChanged);
            // 
            // ultraLabel4
            // 
            this.ultraLabel4.AutoSize = true;
            this.ultraLabel4.Location = new System.Drawing.Point(8, 207);
            this.ultraLabel4.Name = "ultraLabel4";
            this.ultraLabel4.Size = new System.Drawing.Size(33, 16);
            this.ultraLabel4.TabIndex = 23;
            this.ultraLabel4.Text = "State";
            // 
            // uCmbInventory
            // 
            this.uCmbInventory.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown;
            this.uCmbInventory.Location = new System.Drawing.Point(257, 177);
            this.uCmbInventory.Name = "uCmbInventory";
            this.uCmbInventory.Size = new System.Drawing.Size(224, 23);
            this.uCmbInventory.TabIndex = 22;
            // 
            // ultraLabel3
            // 
            this.ultraLabel3.AutoSize = true;
            this.ultraLabel3.Location = new System.Drawing.Point(257, 155);
            this.ultraLabel3.Name = "ultraLabel3";
            this.ultraLabel3.Size = new System.Drawing.Size(102, 16);
            this.ultraLabel3.TabIndex = 21;
            this.ultraLabel3.Text = "Related Inventory";
            // 
            // uChkCanHold
            // 
            this.uChkCanHold.AutoSize = true;
            this.uChkCanHold.Location = new System.Drawing.Point(9, 319);
            this.uChkCanHold.Name = "uChkCanHold";
            this.uChkCanHold.Size = new System.Drawing.Size(115, 19);
            this.uChkCanHold.TabIndex = 20;
            this.uChkCanHold.Text = "Can Hold Order ?";
            // 
            // uTxtAddress
            // 
            this.uTxtAddress.Location = new System.Drawing.Point(257, 29);
            this.uTxtAddress.Multiline = true;
            this.uTxtAddress.Name = "uTxtAddress";
            this.uTxtAddress.Size = new System.Drawing.Size(225, 74);
            this.uTxtAddress.TabIndex = 17;
            // 
            // ultraLabel2
            // 
            this.ultraLabel2.AutoSize = true;
            this.ultraLabel2.Location = new System.Drawing.Point(257, 7);
            this.ultraLabel2.Name = "ultraLabel2";
            this.ultraLabel2.Size = new System.Drawing.Size(48, 16);
            this.ultraLabel2.TabIndex = 16;
            this.ultraLabel2.Text = "Address";
            // 
            // uCmbJuniorExecutive
            // 
            this.uCmbJuniorExecutive.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown;
            this.uCmbJuniorExecutive.Location = new System.Drawing.Point(8, 177);
            this.uCmbJuniorExecutive.Name = "uCmbJuniorExecutive";
            this.uCmbJuniorExecutive.Size = new System.Drawing.Size(224, 23);
            this.uCmbJuniorExecutive.TabIndex = 15;
            this.uCmbJuniorExecutive.ValueChanged += new System.EventHandler(this.uCmbJuniorExecutive_ValueChanged);
            // 
            // ultraLabel1
            // 
            this.ultraLabel1.AutoSize = true;
            this.ultraLabel1.Location = new System.Drawing.Point(8, 155);
            this.ultraLabel1.Name = "ultraLabel1";
            this.ultraLabel1.Size = new System.Drawing.Size(122, 16);
            this.ultraLabel1.TabIndex = 14;
            this.ultraLabel1.Text = "Junior Representative";
            // 
            // ulblName
            // 
            this.ulblName.AutoSize = true;
            this.ulblName.Location = new System.Drawing.Point(7, 7);
            this.ulblName.Name = "ulblName";
            this.ulblName.Size = new System.Drawing.Size(36, 16);
            this.ulblName.TabIndex = 1;
            this.ulblName.Text = "Name";
            // 
            // uTxtName
            // 
            this.uTxtName.Location = new System.Drawing.Point(7, 29);
            this.uTxtName.Name = "uTxtName";
            this.uTxtName.Size = new System.Drawing.Size(225, 23);
            this.uTxtName.TabIndex = 2;
            // 
            // ulblLoginId
            // 
            this.ulblLoginId.AutoSize = true;
            this.ulblLoginId.Location = new System.Drawing.Point(7, 104);
            this.ulblLoginId.Name = "ulblLoginId";
            this.ulblLoginId.Size = new System.Drawing.Size(62, 16);
            this.ulblLoginId.TabIndex = 3;
            this.ulblLoginId.Text = "Mobile No.";
            // 
            // uTxtMobileNo
            // 
            this.uTxtMobileNo.Location = new System.Drawing.Point(7, 126);
            this.uTxtMobileNo.Name = "uTxtMobileNo";
            this.uTxtMobileNo.Size = new System.Drawing.Size(225, 23);
            this.uTxtMobileNo.TabIndex = 4;
            // 
            // CustomerEditorForm
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(7F, 14F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(500, 554);
            this.Controls.Add(this.panelBody);
            this.Controls.Add(this.uPanelBottom);
            this.Name = "CustomerEditorForm";
            this.Text = "Create / Modify Customer";
            this.Load += new System.EventHandler(this.CustomerEditorForm_Load);
            this.Controls.SetChildIndex(this.uPanelBottom, 0);
            this.Controls.SetChildIndex(this.panelBody, 0);
            this.uPanelBottom.ClientArea.ResumeLayout(false);
            this.uPanelBottom.ResumeLayout(false);
            this.panelBody.ClientArea.ResumeLayout(false);
            this.panelBody.ClientArea.PerformLayout();
            this.panelBody.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPANNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uChkCanHoldPreviously)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uLvLedgers)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbLocation)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uGroupBoxReason)).EndInit();
            this.uGroupBoxReason.ResumeLayout(false);
            this.uGroupBoxReason.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtReason)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptReason)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbDistrict)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbState)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbInventory)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uChkCanHold)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtAddress)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbJuniorExecutive)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtName)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtMobileNo)).EndInit();
            this.ResumeLayout(false);

        }
    }
}
