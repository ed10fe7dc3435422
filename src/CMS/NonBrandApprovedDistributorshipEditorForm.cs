/*
 * Edits an existing distributor record on a two-tab wizard and saves it back through
 * DistributorService. On load, the form fills its combos, reads the record for Id, and cascades
 * the group-incharge, senior and junior combos through their ValueChanged handlers. Documents are
 * tracked in lCMSFile: browse and remove buttons change the local path, uploads set the remote
 * name, and the view links open the stored copy. Saving runs IsValidPAN, then IsValid, then
 * IsValidPIN. It then writes the master row and the child sections, uploads any new files, mails
 * the latest changes and refreshes the opener.
 */
using System;
using System.Text;
using System.Windows.Forms;
using SELRADEX.Services;
using SELRADEX.ServerData;
using System.Net;
using System.IO;
using System.Collections.Generic;
using SELRADEX.Utils;
using System.Linq;
using Infragistics.Win.UltraWinGrid;
using Infragistics.Win.UltraWinEditors;
using Infragistics.Win;
using Infragistics.Win.Misc;
using Infragistics.Win.UltraWinTabControl;
using System.Text.RegularExpressions;
using Newtonsoft.Json;

namespace CMS
{
    public partial class NonBrandApprovedDistributorshipEditorForm : BaseForm
    {
        #region ----------------------------- DEFINATION -----------------------------
        /// <summary>
        /// Rebuilt on every read of IsValidPIN, so it only holds the duplicate-PIN text from the
        /// most recent check.
        /// </summary>
        private StringBuilder _validatePINMessage;
        /// <summary>
        /// Rebuilt on every read of IsValid and filled with one line per failed rule;
        /// uBtnSave_Click shows it as a single warning.
        /// </summary>
        private StringBuilder _invalidMessage;
        /// <summary>
        /// One entry per document key, filled in the Load handler. Other code reaches entries by
        /// position (3 = PAN, 4 = GST_CERTIFICATE, 8 = NB_CANCELLED_CHEQUE, and 0 to 12 in
        /// SaveOtherInformation), so the order of the Add calls must not change.
        /// </summary>
        List<CMSFile> lCMSFile = new List<CMSFile>();
        /// <summary>
        /// Used only by GetMultipartFormData, both to turn each header, field and footer into bytes
        /// and to count those bytes.
        /// </summary>
        private readonly Encoding encoding = Encoding.UTF8;
        #endregion
        /// <summary>
        /// Attaches the base form's numeric key filter to four boxes: the mobile number, both PINs
        /// and the account number. The designer also caps mobile at 10 characters and each PIN at
        /// 6.
        /// </summary>
        public NonBrandApprovedDistributorshipEditorForm()
        {
            InitializeComponent();
            // These handlers are attached after InitializeComponent because the text boxes do not
            // exist before it runs.
            uTxtMobileNo.KeyPress += new KeyPressEventHandler(this.Accept_Only_Numeric);
            uTxtPostalAddressPIN.KeyPress += new KeyPressEventHandler(this.Accept_Only_Numeric);
            uTxtPlantAddressPIN.KeyPress += new KeyPressEventHandler(this.Accept_Only_Numeric);
            uTxtPrimaryAccountNo.KeyPress += new KeyPressEventHandler(this.Accept_Only_Numeric);
        }
        /// <summary>
        /// Registers the thirteen document slots, fills every combo, and, when Id is set, copies
        /// the stored record into the controls. When Id is null, the form opens empty.
        /// </summary>
        private void NonBrandApprovedDistributorshipEditorForm_Load(object sender, EventArgs e)
        {
            // The keys must equal the Tag strings on the file boxes and view labels (PAN,
            // GST_CERTIFICATE, NB_CANCELLED_CHEQUE), because lookups match on Key.
            lCMSFile.Add(new CMSFile { Key = "AUTHORIZED_PERSON_PHOTO" });
            lCMSFile.Add(new CMSFile { Key = "ID_PROOF" });
            lCMSFile.Add(new CMSFile { Key = "ADDRESS_PROOF" });
            lCMSFile.Add(new CMSFile { Key = "PAN" });
            lCMSFile.Add(new CMSFile { Key = "GST_CERTIFICATE" });
            lCMSFile.Add(new CMSFile { Key = "PESTICIDE_LICENSE" });
            lCMSFile.Add(new CMSFile { Key = "PESTICIDE_LICENSE_RENEWAL" });
            lCMSFile.Add(new CMSFile { Key = "BANK_STATEMENT" });
            lCMSFile.Add(new CMSFile { Key = "NB_CANCELLED_CHEQUE" });
            lCMSFile.Add(new CMSFile { Key = "SELRADEX_BLANK_CHEQUE" });
            lCMSFile.Add(new CMSFile { Key = "SELRADEX_FULL_FORM" });
            lCMSFile.Add(new CMSFile { Key = "ELVOVEL_BLANK_CHEQUE" });
            lCMSFile.Add(new CMSFile { Key = "ELVOVEL_FULL_FORM" });

            // Combos must be bound before any Value is assigned below, or the assigned IDs would
            // have no matching item.
            LoadAllCombo();
            if (Id != null)
            {
                cms_distributor_master oDistributor = DistributorService.GetById(Id.Value);
                uTxtOrganizationName.Text = oDistributor.OrganizationName;
                uTxtPANNo.Text = oDistributor.PANNo;
                // A stored PAN of exactly ten characters disables the box so it cannot be edited.
                // A shorter or empty PAN leaves it open for entry.
                if (!string.IsNullOrEmpty(oDistributor.PANNo) && oDistributor.PANNo.Length == 10)
                {
                    uTxtPANNo.Enabled = false;
                }
                // The chained assignment runs right to left: JNR, then SNR, then GIC are each set
                // to index 0, the placeholder item.
                uCmbGIC.SelectedIndex = uCmbSNR.SelectedIndex = uCmbJNR.SelectedIndex = 0;
                if (oDistributor.JuniorRepresentativeID != null)
                {
                    // The stored junior ID is used to look up the whole reporting chain, so the
                    // three combos can be set from one record.
                    selradex_uvw_junior_sales_executive oSELRADEXEmployee = EmployeeService.GetEmployeeHierarchyByJunior(oDistributor.JuniorRepresentativeID.Value);                    
                    if (oSELRADEXEmployee != null)
                    {
                        // The order matters. Setting GIC fires uCmbGIC_ValueChanged, which rebinds
                        // SNR and resets it. Setting SNR then fires uCmbSNR_ValueChanged, which
                        // rebinds JNR. Only after that can the junior value be found in the list.
                        uCmbGIC.Value = oSELRADEXEmployee.GroupInchargeID;
                        uCmbSNR.Value = oSELRADEXEmployee.SeniorID;
                        uCmbJNR.Value = oSELRADEXEmployee.JuniorID;
                    }
                }


                // The null-conditional reads leave a box empty when a child section of the record
                // is missing, instead of throwing.
                uTxtRepresentativeName.Text = oDistributor.cms_distributor_contactinfo?.RepresentativeName;
                uTxtRepresentativeType.Text = oDistributor.cms_distributor_contactinfo?.RepresentativeType;
                uTxtMobileNo.Text = oDistributor.cms_distributor_contactinfo?.MobileNo;
                uTxtEmail.Text = oDistributor.cms_distributor_contactinfo?.Email;
                uTxtPostalAddressStreet.Text = oDistributor.cms_distributor_addressinfo?.PostalAddressStreet;
                uTxtPostalAddressPO.Text = oDistributor.cms_distributor_addressinfo?.PostalAddressPO;
                // Assigning the district fires uCmbPostalAddressDistrict_ValueChanged, which sets
                // the state from the district. The stored state is assigned on the next line, so
                // it overrides the derived one.
                uCmbPostalAddressDistrict.Value = oDistributor.cms_distributor_addressinfo?.PostalAddressDistrictID;
                uCmbPostalAddressState.Value = oDistributor.cms_distributor_addressinfo?.PostalAddressStateID;
                uTxtPostalAddressPIN.Text = oDistributor.cms_distributor_addressinfo?.PostalAddressPIN;

                uTxtPlantAddressStreet.Text = oDistributor.cms_distributor_addressinfo?.PlantAddressStreet;
                uTxtPlantAddressPO.Text = oDistributor.cms_distributor_addressinfo?.PlantAddressPO;
                // Uses the same district-then-state order as the postal address, so the saved
                // plant state wins over the state looked up from the district.
                uCmbPlantAddressDistrict.Value = oDistributor.cms_distributor_addressinfo?.PlantAddressDistrictID;
                uCmbPlantAddressState.Value = oDistributor.cms_distributor_addressinfo?.PlantAddressStateID;
                uTxtPlantAddressPIN.Text = oDistributor.cms_distributor_addressinfo?.PlantAddressPIN;

                uTxtGSTNo.Text = oDistributor.cms_distributor_businessinfo?.GSTNo;

                uTxtPrimaryBankName.Text = oDistributor.cms_distributor_bankinginfo?.PrimaryBankName;
                uTxtPrimaryBranchNameWithAddress.Text = oDistributor.cms_distributor_bankinginfo?.PrimaryBranchNameWithAddress;
                uTxtPrimaryIFSCode.Text = oDistributor.cms_distributor_bankinginfo?.PrimaryIFSCode;
                uTxtPrimaryAccountNo.Text = oDistributor.cms_distributor_bankinginfo?.PrimaryAccountNo;
                uOptPrimaryAccountType.Value = oDistributor.cms_distributor_bankinginfo?.PrimaryAccountType;
                
                // Only the three document slots shown on this form are loaded from the record. The
                // other ten keep a null RemoteFileName.
                lCMSFile[3].RemoteFileName = oDistributor.cms_distributor_fileinfo?.PANFile;
                // The box shows the third '/'-separated segment of the remote name. For example,
                // "X/Y/scan.pdf" splits into X, Y and scan.pdf, so it shows "scan.pdf".
                uTxtPANFile.Text = !string.IsNullOrEmpty(lCMSFile[3].RemoteFileName) ? lCMSFile[3].RemoteFileName.Split("/".ToCharArray())[2] : string.Empty;

                lCMSFile[4].RemoteFileName = oDistributor.cms_distributor_fileinfo?.GSTCertificateFile;
                uTxtGSTCertificateFile.Text = !string.IsNullOrEmpty(lCMSFile[4].RemoteFileName) ? lCMSFile[4].RemoteFileName.Split("/".ToCharArray())[2] : string.Empty;

                lCMSFile[8].RemoteFileName = oDistributor.cms_distributor_fileinfo?.CancelledChequeFile;
                uTxtBlankChequeFile.Text = !string.IsNullOrEmpty(lCMSFile[8].RemoteFileName) ? lCMSFile[8].RemoteFileName.Split("/".ToCharArray())[2] : string.Empty;
            }
        }
        /// <summary>
        /// Each time a group incharge is chosen, the senior combo is refilled with the active
        /// executives returned for that GIC ID. A placeholder with ID 0 is added at index 0 and
        /// selected, which in turn clears the junior combo through uCmbSNR_ValueChanged.
        /// </summary>
        private void uCmbGIC_ValueChanged(object sender, EventArgs e)
        {
            // When the placeholder is selected, Convert.ToInt64 turns its value 0 into 0L, and
            // that is passed to the service as the employee ID.
            List<Executive> lExecutives = EmployeeService.GetAllActiveByEmployeeId((int)EmployeeType.TSO, (int)AccessTypes.CMS, (int)EmployeeType.GIC, Convert.ToInt64(uCmbGIC.Value));
            lExecutives.Insert(0, new Executive() { ID = 0, Name = "--Please Select--" });
            uCmbSNR.DataSource = lExecutives;
            uCmbSNR.DisplayMember = "Name";
            uCmbSNR.ValueMember = "ID";
            uCmbSNR.DataBind();
            uCmbSNR.SelectedIndex = 0;
        }
        /// <summary>
        /// Works like the GIC handler one level down: it refills the junior combo for the chosen
        /// senior ID and resets the combo to its placeholder, so a stale junior can never stay
        /// selected under a new senior.
        /// </summary>
        private void uCmbSNR_ValueChanged(object sender, EventArgs e)
        {
            List<Executive> lExecutives = EmployeeService.GetAllActiveByEmployeeId((int)EmployeeType.PSO, (int)AccessTypes.CMS, (int)EmployeeType.TSO, Convert.ToInt64(uCmbSNR.Value));
            lExecutives.Insert(0, new Executive() { ID = 0, Name = "--Please Select--" });
            uCmbJNR.DataSource = lExecutives;
            uCmbJNR.DisplayMember = "Name";
            uCmbJNR.ValueMember = "ID";
            uCmbJNR.DataBind();
            uCmbJNR.SelectedIndex = 0;
        }
        /// <summary>
        /// Derives the postal state from the chosen district. The state is first reset to the
        /// placeholder, so a district with no record, or the placeholder district at index 0,
        /// leaves the state unselected.
        /// </summary>
        private void uCmbPostalAddressDistrict_ValueChanged(object sender, EventArgs e)
        {
            uCmbPostalAddressState.SelectedIndex = 0;
            if (uCmbPostalAddressDistrict.SelectedIndex > 0)
            {
                selradex_district_master oDistrict = DistrictService.GetById(Convert.ToInt64(uCmbPostalAddressDistrict.Value));
                if (oDistrict != null)
                {
                    uCmbPostalAddressState.Value = oDistrict.StateID.Value;
                }
            }
        }
        /// <summary>
        /// Does the same as the postal handler for the plant address: reset the state, then set it
        /// from the district's StateID when a real district is selected.
        /// </summary>
        private void uCmbPlantAddressDistrict_ValueChanged(object sender, EventArgs e)
        {
            uCmbPlantAddressState.SelectedIndex = 0;
            if (uCmbPlantAddressDistrict.SelectedIndex > 0)
            {
                selradex_district_master oDistrict = DistrictService.GetById(Convert.ToInt64(uCmbPlantAddressDistrict.Value));
                if (oDistrict != null)
                {
                    uCmbPlantAddressState.Value = oDistrict.StateID.Value;
                }
            }
        }
        /// <summary>
        /// Handles the Browse and Remove buttons of the three file boxes. The box's Tag picks the
        /// lCMSFile entry with the same Key.
        /// </summary>
        private void uTxtFile_EditorButtonClick(object sender, EditorButtonEventArgs e)
        {
            switch (e.Button.Key)
            {
                case "Browse":
                    // Only JPEG and PDF files can be picked. The chosen path is uploaded later,
                    // during save, by UploadFiles.
                    OpenFileDialog _FileOpenDialog = new OpenFileDialog();
                    _FileOpenDialog.Filter = "Image File (*.jpg,*.jpeg)|*.jpg;*.jpeg|PDF (.pdf)|*.pdf";
                    if (_FileOpenDialog.ShowDialog() != DialogResult.Cancel)
                    {
                        ((UltraTextEditor)sender).Text = _FileOpenDialog.FileName;
                        // Only LocalFilePath is set here. The old RemoteFileName stays until a
                        // successful upload replaces it.
                        lCMSFile.FirstOrDefault(f => f.Key == ((UltraTextEditor)sender).Tag.ToString()).LocalFilePath = _FileOpenDialog.FileName;
                    }
                    break;
                case "Remove":
                    ((UltraTextEditor)sender).Text = string.Empty;
                    // Both names are cleared, so the slot has nothing to upload and no remote
                    // name, and SaveOrUpdateDocumentInfo later receives an empty name for it.
                    lCMSFile.FirstOrDefault(f => f.Key == ((UltraTextEditor)sender).Tag.ToString()).LocalFilePath = string.Empty;
                    lCMSFile.FirstOrDefault(f => f.Key == ((UltraTextEditor)sender).Tag.ToString()).RemoteFileName = string.Empty;
                    break;
            }
        }
        /// <summary>
        /// Sets the wizard buttons for the current tab. With two tabs, tab 0 disables First and
        /// Previous, and tab 1 disables Next and Last. Save is enabled only on the last tab, so
        /// saving is only possible from there.
        /// </summary>
        private void uTabCtrlDistributorship_SelectedTabChanged(object sender, SelectedTabChangedEventArgs e)
        {
            uBtnFirst.Enabled = uBtnPrevious.Enabled = uBtnNext.Enabled = uBtnLast.Enabled = true;
            uBtnSave.Enabled = false;
            uBtnSave.Enabled = uBtnSave.Enabled;
            // Both tests are separate ifs, not else-if, so a single-tab control would disable all
            // four navigation buttons and still enable Save.
            if (uTabCtrlDistributorship.SelectedTab.Index == 0)
            {
                uBtnFirst.Enabled = uBtnPrevious.Enabled = false;
            }
            if (uTabCtrlDistributorship.SelectedTab.Index == uTabCtrlDistributorship.Tabs.Count - 1)
            { 
                uBtnNext.Enabled = uBtnLast.Enabled = false;
                uBtnSave.Enabled = uBtnSave.Enabled = true;
            }
        }
        /// <summary>
        /// Jumps straight to tab 0. The SelectedTabChanged handler then updates the button states.
        /// </summary>
        private void uBtnFirst_Click(object sender, EventArgs e)
        {
            uTabCtrlDistributorship.SelectedTab = uTabCtrlDistributorship.Tabs[0];
        }
        private void uBtnPrevious_Click(object sender, EventArgs e)
        {
            // The bound check keeps Tabs[Index - 1] from going below 0 on the first tab.
            if (uTabCtrlDistributorship.SelectedTab.Index > 0)
            {
                uTabCtrlDistributorship.SelectedTab = uTabCtrlDistributorship.Tabs[uTabCtrlDistributorship.SelectedTab.Index - 1];
            }
        }
        private void uBtnNext_Click(object sender, EventArgs e)
        {
            // The guard keeps Tabs[Index + 1] within range on the last tab.
            if (uTabCtrlDistributorship.SelectedTab.Index < uTabCtrlDistributorship.Tabs.Count - 1)
            {
                uTabCtrlDistributorship.SelectedTab = uTabCtrlDistributorship.Tabs[uTabCtrlDistributorship.SelectedTab.Index + 1];
            }
        }
        private void uBtnLast_Click(object sender, EventArgs e)
        {
            uTabCtrlDistributorship.SelectedTab = uTabCtrlDistributorship.Tabs[uTabCtrlDistributorship.Tabs.Count - 1];
        }
        /// <summary>
        /// Saving stops early in three places. IsValidPAN shows its own single warning. IsValid
        /// shows all collected problems at once. A duplicate postal PIN only asks for confirmation,
        /// and answering Yes continues the save.
        /// </summary>
        private void uBtnSave_Click(object sender, EventArgs e)
        {
            if (!IsValidPAN) return;
            if (!IsValid)
            {
                ShowWarning(_invalidMessage.ToString());
            }
            else
            {
                if (!IsValidPIN)
                {
                    if (ShowQuestion(_validatePINMessage.ToString() + "\n\nDo you want to send for approval?") != DialogResult.Yes)
                        return;
                }
                // oDistributor stays null when Id is null, so in that case the else branch below
                // reports the error and nothing is written.
                cms_distributor_master oDistributor = null;
                string message = "Information does not save due to error.";
                DateTime CurrentDateTime = DateTime.Now;
                if (Id != null)
                {
                    // Only the record ID, the current employee and the timestamp are passed. All
                    // other arguments are null, and the sections are written separately by
                    // SaveOtherInformation.
                    oDistributor = DistributorService.SaveOrUpdate(Id.Value, null, null, null, null, null, null, EmployeeId, CurrentDateTime);
                    message = string.Format("Information saved successfully.");
                }
                if (oDistributor != null)
                {
                    // If uploads fail, SaveOtherInformation has already shown the error. Returning
                    // here skips the success message and the mail, and leaves the form open.
                    if (!SaveOtherInformation(oDistributor.ID, oDistributor.PANNo, CurrentDateTime))
                        return;
                    ShowInformation(message);
                    // The changes are fetched after all sections are saved, so the mail lists the
                    // field changes that the service reports for this record.
                    List<cms_usp_distributor_lastchange_Result> changes = DistributorService.GetLatestChangesById(oDistributor.ID);
                    if (changes.Count > 0)
                    {
                        SendMail(oDistributor.OrganizationName, changes);
                    }
                    // The opener is the ApprovedCustomerViewForm, and its grid is refreshed to show
                    // the saved values.
                    if (Opener != null) ((ApprovedCustomerViewForm)Opener).BindGridView();
                    Close();
                }
                else
                {
                    message = "Information does not save due to error.";
                    ShowError(message);
                }
            }
        }
        /// <summary>
        /// Opens the stored copy of a document. The clicked label's Tag selects the lCMSFile entry,
        /// and its remote name is appended to the configured storage base.
        /// </summary>
        private void ulblViewImage_Click(object sender, EventArgs e)
        {
            try
            {
                var Key = Convert.ToString(((UltraLabel)sender).Tag);
                var file = lCMSFile.FirstOrDefault(r => r.Key == Key);
                var baseUrl = ConfigurationService.GetValueByKey("CMS_IMAGE_STORAGE");
                // A file that was browsed but not uploaded yet has no RemoteFileName, so it shows
                // "No Image available" instead of a preview.
                if (file != null && !string.IsNullOrEmpty(file.RemoteFileName))
                {
                    // The two parts are joined by plain concatenation, so any '/' between them has
                    // to come from the configured base or from the stored name.
                    var url = baseUrl + file.RemoteFileName;
                    WebViewerForm objWebViewerForm = new WebViewerForm();
                    objWebViewerForm.Text = this.Text;
                    objWebViewerForm.Url = url;
                    objWebViewerForm.Show(this);
                }
                else
                {
                    this.ShowInformation("No Image available");
                }
            }
            catch (Exception)
            {
                // Any exception, including a failed configuration lookup or viewer error, is
                // reported with this one message.
                this.ShowError("Invalid File Format");
            }
        }
        #region ----------------------------- PROPERTY -----------------------------
        private string RejectionReason { get; set; }
        /// <summary>
        /// Checks the organization name, then the PAN, and stops at the first failure with one
        /// warning. The order means an empty name is reported before anything about the PAN.
        /// </summary>
        private bool IsValidPAN
        {
            get
            {
                if (String.IsNullOrEmpty(uTxtOrganizationName.Text))
                {
                    ShowWarning("Please enter organization name.");
                    return false;
                }
                else if (String.IsNullOrEmpty(uTxtPANNo.Text))
                {
                    ShowWarning("Please enter permanent account no.");
                    return false;
                }
                else
                {
                    // The PAN must be ten characters: five capitals, four digits, one capital. For
                    // example, "ABCDE1234F" matches, while lower-case "abcde1234f" fails because
                    // the pattern is case-sensitive.
                    Regex regPAN = new Regex(@"^[A-Z]{5}[0-9]{4}[A-Z]{1}$");
                    if (!regPAN.IsMatch(uTxtPANNo.Text.Trim()))
                    {
                        ShowWarning(string.Format("Invalid PAN Number."));
                        return false;
                    }
                    else if (!DistributorService.IsUniquePANNoAndName(Id, uTxtPANNo.Text.Trim(), uTxtOrganizationName.Text.Trim()))
                    {
                        ShowWarning("This PAN Number with same Name already exist.");
                        return false;
                    }
                }
                return true;
            }
        }
        /// <summary>
        /// Reports whether any other distributor, found by the service using Id and the trimmed
        /// postal PIN, already has that PIN. The plant PIN is not checked here.
        /// </summary>
        private bool IsValidPIN
        {
            get
            {
                _validatePINMessage = new StringBuilder();
                List<cms_distributor_master> oDistributors = DistributorService.GetByPIN(Id, uTxtPostalAddressPIN.Text.Trim());
                if (oDistributors.Count > 0)
                {
                    string[] arrDistNames = oDistributors.Select(r => r.OrganizationName).ToArray();
                    string names = String.Join(", ", arrDistNames);
                    // For example, matches named "A" and "B" give "This PIN Code already exist for
                    // A, B party".
                    _validatePINMessage.AppendLine(string.Format("This PIN Code already exist for {0} party", names));
                    return false;
                }
                return true;
            }
        }
        /// <summary>
        /// Runs every rule without stopping and appends one line per failure, so the user sees all
        /// problems at once. It returns false if at least one line was added.
        /// </summary>
        private bool IsValid
        {
            get
            {
                _invalidMessage = new StringBuilder();
                //Organization Info
                if (String.IsNullOrEmpty(uTxtOrganizationName.Text))
                {
                    _invalidMessage.AppendLine("Please enter organization name.");
                }
                // Index 0 is the placeholder added by the bind code, so a value of 0 or below
                // means no real junior was chosen.
                if (uCmbJNR.SelectedIndex <= 0)
                {
                    _invalidMessage.AppendLine("Please select junior sales executive.");
                }

                //Contact Info
                if (String.IsNullOrEmpty(uTxtRepresentativeName.Text))
                {
                    _invalidMessage.AppendLine("Please enter representative name.");
                }
                if (String.IsNullOrEmpty(uTxtMobileNo.Text))
                {
                    _invalidMessage.AppendLine("Please enter mobile number.");
                }
                // This runs even when the box is empty. An empty mobile number therefore adds both
                // the "enter" and the "valid" messages, and the PIN checks below behave the same
                // way.
                if (uTxtMobileNo.Text.Trim().Length != 10)
                {
                    _invalidMessage.AppendLine("Please enter valid mobile number.");
                }
                if (String.IsNullOrEmpty(uTxtEmail.Text))
                {
                    _invalidMessage.AppendLine("Please enter email id.");
                }

                //Addresss Info
                if (String.IsNullOrEmpty(uTxtPostalAddressStreet.Text))
                {
                    _invalidMessage.AppendLine("Please enter street on postal address.");
                }
                if (String.IsNullOrEmpty(uTxtPostalAddressPO.Text))
                {
                    _invalidMessage.AppendLine("Please enter post office on postal address.");
                }
                if (uCmbPostalAddressDistrict.SelectedIndex <= 0)
                {
                    _invalidMessage.AppendLine("Please select district on postal address.");
                }
                if (uCmbPostalAddressState.SelectedIndex <= 0)
                {
                    _invalidMessage.AppendLine("Please select state on postal address.");
                }

                if (String.IsNullOrEmpty(uTxtPostalAddressPIN.Text))
                {
                    _invalidMessage.AppendLine("Please enter PIN code on postal address.");
                }
                if (uTxtPostalAddressPIN.Text.Trim().Length != 6)
                {
                    _invalidMessage.AppendLine("Please enter valid PIN code on postal address.");
                }

                if (String.IsNullOrEmpty(uTxtPlantAddressStreet.Text))
                {
                    _invalidMessage.AppendLine("Please enter street on plant address.");
                }
                if (String.IsNullOrEmpty(uTxtPlantAddressPO.Text))
                {
                    _invalidMessage.AppendLine("Please enter post office on plant address.");
                }
                if (uCmbPlantAddressDistrict.SelectedIndex <= 0)
                {
                    _invalidMessage.AppendLine("Please select district on plant address.");
                }
                if (uCmbPlantAddressState.SelectedIndex <= 0)
                {
                    _invalidMessage.AppendLine("Please select state on plant address.");
                }

                if (String.IsNullOrEmpty(uTxtPlantAddressPIN.Text))
                {
                    _invalidMessage.AppendLine("Please enter PIN code on plant address.");
                }
                if (uTxtPlantAddressPIN.Text.Trim().Length != 6)
                {
                    _invalidMessage.AppendLine("Please enter valid PIN code on plant address.");
                }

                //Business Info
                if (String.IsNullOrEmpty(uTxtGSTNo.Text))
                {
                    _invalidMessage.AppendLine("Please enter GST No.");
                }
                else
                {
                    // A GST number is fifteen characters: 2 digits, 5 capitals, 4 digits, 1
                    // capital, 1 character from 1-9 or A-Z, a literal Z, and 1 digit or capital.
                    // For example, "27ABCDE1234F1Z5" matches.
                    Regex regGST = new Regex(@"^[0-9]{2}[A-Z]{5}[0-9]{4}[A-Z]{1}[1-9A-Z]{1}(Z)[0-9A-Z]{1}$");
                    if (!regGST.IsMatch(uTxtGSTNo.Text.Trim()))
                    {
                        _invalidMessage.AppendLine(string.Format("Invalid GST No."));
                    }
                    else if (!DistributorService.IsUniqueGST(Id, uTxtGSTNo.Text.Trim()))
                    {
                        // When the GST is not unique, the current holder is looked up by the same
                        // trimmed number so its name can appear in the message.
                        cms_distributor_master oDistributor = DistributorService.GetByGSTNo(uTxtGSTNo.Text.Trim());
                        _invalidMessage.AppendLine(string.Format("This GST Number already exist for {0} party", oDistributor.OrganizationName));
                    }
                }

                //Document Info
                if (!lCMSFile[3].HasFile)
                {
                    _invalidMessage.AppendLine("Please upload PAN file.");
                }
                if (!lCMSFile[4].HasFile)
                {
                    _invalidMessage.AppendLine("Please upload GST Certificate file.");
                }
                if (!lCMSFile[8].HasFile)
                {
                    _invalidMessage.AppendLine("Please upload cancel cheque.");
                }

                //Bank Info
                if (String.IsNullOrEmpty(uTxtPrimaryBankName.Text))
                {
                    _invalidMessage.AppendLine("Please enter name of bank.");
                }
                if (String.IsNullOrEmpty(uTxtPrimaryBranchNameWithAddress.Text))
                {
                    _invalidMessage.AppendLine("Please enter branch name & address.");
                }
                if (String.IsNullOrEmpty(uTxtPrimaryIFSCode.Text))
                {
                    _invalidMessage.AppendLine("Please enter IFS Code of branch.");
                }
                if (String.IsNullOrEmpty(uTxtPrimaryAccountNo.Text))
                {
                    _invalidMessage.AppendLine("Please enter account no.");
                }
                // CheckedIndex is -1 when none of Savings, Current or OD is chosen.
                if (uOptPrimaryAccountType.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select primary account type.");
                }
                
                if (_invalidMessage.ToString().Length > 0) return false;
                return true;
            }
        }

        #endregion
        #region ----------------------------- METHOD -----------------------------
        /// <summary>
        /// Binds every lookup combo, each with a "--Please Select--" item of ID 0 at index 0. The
        /// rest of the form relies on this: index 0 or below means nothing is chosen, both in
        /// IsValid and when SaveOtherInformation passes null.
        /// </summary>
        private void LoadAllCombo()
        {
            List<Executive> lExecutives = EmployeeService.GetAllActiveByEmployeeTypeId((int)EmployeeType.GIC);
            lExecutives.Insert(0, new Executive() { ID = 0, Name = "--Please Select--" });
            uCmbGIC.DataSource = lExecutives;
            uCmbGIC.DisplayMember = "Name";
            uCmbGIC.ValueMember = "ID";
            uCmbGIC.DataBind();
            uCmbGIC.SelectedIndex = 0;

            // The postal and plant district combos each get their own list from a separate service
            // call, so the two combos do not bind to the same list object.
            List<selradex_district_master> lDistricts = DistrictService.GetAllActive();
            lDistricts.Insert(0, new selradex_district_master() { ID = 0, Name = "--Please Select--" });
            uCmbPostalAddressDistrict.DataSource = lDistricts;
            uCmbPostalAddressDistrict.DisplayMember = "Name";
            uCmbPostalAddressDistrict.ValueMember = "ID";
            uCmbPostalAddressDistrict.DataBind();
            uCmbPostalAddressDistrict.SelectedIndex = 0;

            List<selradex_state_master> lStates = StateService.GetAllActive();
            lStates.Insert(0, new selradex_state_master() { ID = 0, Name = "--Please Select--" });
            uCmbPostalAddressState.DataSource = lStates;
            uCmbPostalAddressState.DisplayMember = "Name";
            uCmbPostalAddressState.ValueMember = "ID";
            uCmbPostalAddressState.DataBind();

            lDistricts = DistrictService.GetAllActive();
            lDistricts.Insert(0, new selradex_district_master() { ID = 0, Name = "--Please Select--" });
            uCmbPlantAddressDistrict.DataSource = lDistricts;
            uCmbPlantAddressDistrict.DisplayMember = "Name";
            uCmbPlantAddressDistrict.ValueMember = "ID";
            uCmbPlantAddressDistrict.DataBind();
            uCmbPlantAddressDistrict.SelectedIndex = 0;

            lStates = StateService.GetAllActive();
            lStates.Insert(0, new selradex_state_master() { ID = 0, Name = "--Please Select--" });
            uCmbPlantAddressState.DataSource = lStates;
            uCmbPlantAddressState.DisplayMember = "Name";
            uCmbPlantAddressState.ValueMember = "ID";
            uCmbPlantAddressState.DataBind();
        }

        /// <summary>
        /// Uploads every slot that has a local path and records the server's path as
        /// RemoteFileName. On success it returns true. If any upload fails, it shows all failure
        /// messages and returns false.
        /// </summary>
        public bool UploadFiles(long DistributorID, string PANNo)
        {
            var uploadUrl = ConfigurationService.GetValueByKey("CMS_FILEUPLOAD_URL");
            lCMSFile.ForEach(filetoupload =>
            {
                if (!string.IsNullOrEmpty(filetoupload.LocalFilePath))
                {
                    var url = new Uri(uploadUrl);
                    UploadFileResponse r = UploadFile(url, DistributorID, PANNo, filetoupload);
                    filetoupload.Message = r.message;
                    // A failed upload overwrites any earlier remote name with an empty string.
                    // That is how the check below finds the failures.
                    filetoupload.RemoteFileName = r.success == true ? r.path : string.Empty;
                }
            });
            // A failure is a slot with a local path but no remote name. For example, if the PAN
            // upload fails and the GST upload succeeds, only the PAN's message appears, one
            // message per line.
            if (lCMSFile.Where(r => !string.IsNullOrEmpty(r.LocalFilePath) && string.IsNullOrEmpty(r.RemoteFileName)).Count() > 0)
            {
                var errorMsgs = lCMSFile.Where(r => !string.IsNullOrEmpty(r.LocalFilePath) && string.IsNullOrEmpty(r.RemoteFileName)).Select(r => r.Message).ToArray();
                var msg = String.Join("\n", errorMsgs);
                ShowError(msg);
                return false;
            }
            return true;
        }

        /// <summary>
        /// Posts one file as multipart form data and reads the JSON reply into an
        /// UploadFileResponse.
        /// </summary>
        public UploadFileResponse UploadFile(Uri url, long DistributorID, string PANNo, CMSFile file)
        {
            using (WebClient wc = new WebClient())
            {
                // For example, distributor 42, key "PAN" and local file "scan.pdf" give
                // "42_PAN.pdf". The extension keeps the case of the local name.
                var newFileName = string.Format("{0}_{1}{2}", DistributorID, file.Key, System.IO.Path.GetExtension(file.LocalFilePath));
                Dictionary<string, object> postParameters = new Dictionary<string, object>();
                postParameters.Add("targetpath", PANNo);
                postParameters.Add("newfilename", newFileName);
                postParameters.Add("file", file.LocalFilePath);
                // The hex tick count makes a boundary string that varies from call to call.
                string boundary = "----------------------------" + DateTime.Now.Ticks.ToString("x");
                byte[] formData = GetMultipartFormData(postParameters, boundary, newFileName);
                wc.Headers.Add("Content-Type: multipart/form-data;boundary=" + boundary);
                // Only WebException is turned into a failed response. File read errors happen
                // earlier, in GetMultipartFormData, outside this try.
                try
                {
                    byte[] responseBytes = wc.UploadData(url, "POST", formData);
                    string responseString = Encoding.UTF8.GetString(responseBytes);
                    return JsonConvert.DeserializeObject<UploadFileResponse>(responseString);
                }
                catch (WebException ex)
                {
                    return new UploadFileResponse { success = false, message = ex.Message };
                }
            }
        }

        /// <summary>
        /// Builds the request body by hand. Each parameter becomes a part that starts with
        /// "--boundary" and a Content-Disposition header, and the body ends with "--boundary--".
        /// </summary>
        private byte[] GetMultipartFormData(Dictionary<string, object> postParameters, string boundary, string newFileName)
        {
            using (Stream formDataStream = new MemoryStream())
            {
                bool needsCRLF = false;
                foreach (var param in postParameters)
                {
                    // The CRLF is written before every part except the first, so each value ends
                    // right where the next delimiter line begins.
                    if (needsCRLF) formDataStream.Write(encoding.GetBytes("\r\n"), 0, encoding.GetByteCount("\r\n"));
                    needsCRLF = true;

                    if (param.Key == "file")
                    {
                        // For the file part, the server name (newFileName) is sent as the filename
                        // and the content type is octet-stream. param.Value holds the local path,
                        // which is read from disk in full.
                        string header = $"--{boundary}\r\nContent-Disposition: form-data; name=\"{param.Key}\"; filename=\"{newFileName}\"\r\nContent-Type: application/octet-stream\r\n\r\n";
                        formDataStream.Write(encoding.GetBytes(header), 0, encoding.GetByteCount(header));
                        byte[] fileBytes = File.ReadAllBytes((string)param.Value);
                        formDataStream.Write(fileBytes, 0, fileBytes.Length);
                    }
                    else
                    {
                        string postData = $"--{boundary}\r\nContent-Disposition: form-data; name=\"{param.Key}\"\r\n\r\n{param.Value}";
                        formDataStream.Write(encoding.GetBytes(postData), 0, encoding.GetByteCount(postData));
                    }
                }
                string footer = "\r\n--" + boundary + "--\r\n";
                formDataStream.Write(encoding.GetBytes(footer), 0, encoding.GetByteCount(footer));
                // The stream is rewound to the start before it is copied into the returned array.
                formDataStream.Position = 0;
                byte[] formData = new byte[formDataStream.Length];
                formDataStream.Read(formData, 0, formData.Length);
                formDataStream.Close();
                return formData;
            }
        }
        /// <summary>
        /// Sends one HTML mail listing each changed field. SMTP settings, the sender, the
        /// recipients and the subject all come from configuration, and the subject's {0} is
        /// replaced by the organization name.
        /// </summary>
        private void SendMail(string OrganizationName, List<cms_usp_distributor_lastchange_Result> Changes)
        {
            string server = ConfigurationService.GetValueByKey("SMTP_SERVER");
            int port = Convert.ToInt32(ConfigurationService.GetValueByKey("SMTP_PORT"));
            bool ssl = Convert.ToBoolean(ConfigurationService.GetValueByKey("SMTP_SSL"));
            string user = ConfigurationService.GetValueByKey("SMTP_USER");
            string password = ConfigurationService.GetValueByKey("SMTP_PASSWORD");
            string from = ConfigurationService.GetValueByKey("SMTP_MAIL_FROM");
            string to = ConfigurationService.GetValueByKey("CMS_MAIL_TO");
            string sub = ConfigurationService.GetValueByKey("CMS_DISTRIBUTORSHIP_CHANGE_SUBJECT");
            sub = string.Format(sub, OrganizationName);

            StringBuilder body = new StringBuilder();
            foreach (cms_usp_distributor_lastchange_Result c in Changes)
            {
                string msg = string.Format("<p><h3>{0}</h3><hr/><b>Previous Value: </b>{1}<br/><br/><b>Current Value: </b>{2}<br/><br/><b>Changed By: </b>{3}", c.Field, c.OldValue, c.NewValue, c.ChangedBy);
                body.Append(msg);
            }
            bool sent = EmailHelper.SendMail(server, port, ssl, user, password, from, to, sub, body.ToString());
            // A failed send only shows an error, because the record has already been saved by this
            // point.
            if (!sent)
            {
                ShowError("Email does not send due to some error");
            }
        }
        /// <summary>
        /// Writes the address, banking, business and contact sections, then uploads files, then
        /// writes the document names. The upload comes before the document write so the new remote
        /// names exist in time. If the upload fails, the first four sections are already stored and
        /// the document names are not updated.
        /// </summary>
        private bool SaveOtherInformation(long DistributorId, string PANNo, DateTime CurrentDateTime)
        {
            // A combo left on its placeholder at index 0 is sent as null rather than ID 0.
            DistributorService.SaveOrUpdateAddressInfo(DistributorId, null, uTxtPlantAddressStreet.Text, uTxtPlantAddressPO.Text, (uCmbPlantAddressDistrict.SelectedIndex > 0) ? (long?)uCmbPlantAddressDistrict.Value : null, (uCmbPlantAddressState.SelectedIndex > 0) ? (long?)uCmbPlantAddressState.Value : null, uTxtPlantAddressPIN.Text, uTxtPostalAddressStreet.Text, uTxtPostalAddressPO.Text, (uCmbPostalAddressDistrict.SelectedIndex > 0) ? (long?)uCmbPostalAddressDistrict.Value : null, (uCmbPostalAddressState.SelectedIndex > 0) ? (long?)uCmbPostalAddressState.Value : null, uTxtPostalAddressPIN.Text, EmployeeId, CurrentDateTime);
            DistributorService.SaveOrUpdateBankingInfo(DistributorId, uTxtPrimaryBankName.Text, uTxtPrimaryBranchNameWithAddress.Text, uTxtPrimaryIFSCode.Text, uTxtPrimaryAccountNo.Text, Convert.ToString(uOptPrimaryAccountType.Value), null, null, null, null, null, null, null,EmployeeId, CurrentDateTime);
            DistributorService.SaveOrUpdateBusinessInfo(DistributorId, null, null, uTxtGSTNo.Text, null, null, null, null, null, null, null, null,null, null, EmployeeId, CurrentDateTime);
            DistributorService.SaveOrUpdateContactInfo(DistributorId, uTxtRepresentativeName.Text, uTxtRepresentativeType.Text, null, null,null,uTxtMobileNo.Text,null,uTxtEmail.Text,EmployeeId, CurrentDateTime);
            if (!UploadFiles(DistributorId, PANNo)) return false;
            // The thirteen remote names are passed by position, so the argument order must follow
            // the order of the Add calls in the Load handler.
            DistributorService.SaveOrUpdateDocumentInfo(DistributorId, lCMSFile[0].RemoteFileName, lCMSFile[1].RemoteFileName, lCMSFile[2].RemoteFileName, lCMSFile[3].RemoteFileName, lCMSFile[4].RemoteFileName, lCMSFile[5].RemoteFileName, lCMSFile[6].RemoteFileName, lCMSFile[7].RemoteFileName, lCMSFile[8].RemoteFileName, lCMSFile[9].RemoteFileName, lCMSFile[10].RemoteFileName, lCMSFile[11].RemoteFileName, lCMSFile[12].RemoteFileName);
            return true;
        }
        #endregion
    }
}
