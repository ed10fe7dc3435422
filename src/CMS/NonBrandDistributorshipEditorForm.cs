/*
 * Edits one non-brand distributor application in a tabbed dialog. On load it builds thirteen
 * document slots and, when Id is set, fills the controls from the stored record. The GIC, SNR and
 * JNR combos cascade through their ValueChanged handlers, and each district combo sets its
 * matching state. Saving first runs IsValidPAN, then IsValid and IsValidPIN, which fill the shared
 * message builders; it writes the master record, and SaveOtherInformation then writes the detail
 * rows, uploads the chosen files as multipart POSTs and stores the returned paths. Sending for
 * approval also asks for a verifier, renders a PDF report and mails it.
 */
using System.IO;
using System.Net;
using System.Text;
using System.Text.RegularExpressions;
using SELRADEX.Services;
using SELRADEX.Utils;
using SELRADEX.ServerData;
using Newtonsoft.Json;
using System.Collections.Generic;
using Microsoft.Reporting.WinForms;
using System.Linq;
using System;
using Infragistics.Win.UltraWinEditors;
using System.Windows.Forms;

namespace CMS
{
	/// <summary>
	/// Id, EmployeeId, Opener, Accept_Only_Numeric and the ShowWarning, ShowQuestion,
	/// ShowInformation and ShowError helpers come from BaseForm. A null Id means a new application;
	/// otherwise Id is the record to edit, and it is replaced with the saved record's ID after a
	/// save.
	/// </summary>
	public class NonBrandDistributorshipEditorForm : BaseForm
    {
        #region Variables
        /// <summary>
        /// Rebuilt on every read of IsValidPIN; callers read it only right after that property has
        /// returned false, so it always holds the latest clash list.
        /// </summary>
        StringBuilder _validatePINMessage;
        /// <summary>
        /// Rebuilt on every read of IsValid, with one line per failed rule; an empty builder is
        /// what makes IsValid return true.
        /// </summary>
        StringBuilder _invalidMessage;
        /// <summary>
        /// Document slots addressed by position. Index 3 is PAN, 4 is GST_CERTIFICATE and 8 is
        /// NB_CANCELLED_CHEQUE, and SaveOtherInformation passes all thirteen in this order. The
        /// file editors find their slot by matching Tag to Key, so each Tag must equal a Key added
        /// in Load. Reordering the Add calls breaks every numeric index used in this class.
        /// </summary>
        List<CMSFile> lCMSFile = new List<CMSFile>();
        /// <summary>
        /// Turns every multipart header, text field and footer in GetMultipartFormData into UTF-8
        /// bytes.
        /// </summary>
        private readonly Encoding encoding = Encoding.UTF8;
        #endregion
        #region Constructors
        /// <summary>
        /// Runs InitializeComponent first because the controls are null until it creates them. It
        /// then hooks the inherited Accept_Only_Numeric to the KeyPress of the mobile, both PIN,
        /// account number and both amount boxes. The designer caps mobile at 10 characters and PINs
        /// at 6, which matches the length checks in IsValid.
        /// </summary>
        public NonBrandDistributorshipEditorForm()
        {
            InitializeComponent();

            uTxtMobileNo.KeyPress += new KeyPressEventHandler(this.Accept_Only_Numeric);
            uTxtPostalAddressPIN.KeyPress += new KeyPressEventHandler(this.Accept_Only_Numeric);
            uTxtPlantAddressPIN.KeyPress += new KeyPressEventHandler(this.Accept_Only_Numeric);
            uTxtPrimaryAccountNo.KeyPress += new KeyPressEventHandler(this.Accept_Only_Numeric);
            uTxtProposedBusinessVolume.KeyPress += new KeyPressEventHandler(this.Accept_Only_Numeric);
            uTxtRequiredCreditLimit.KeyPress += new KeyPressEventHandler(this.Accept_Only_Numeric);
        }
        #endregion

        #region Events
        /// <summary>
        /// Builds the document slots before anything else, because the Browse/Remove handler and
        /// IsValid look slots up by key or index. LoadAllCombo then binds the combos with a
        /// placeholder at index 0. For an existing record, fields are copied from the distributor
        /// and its related info objects; the null-conditional reads leave a control empty when that
        /// related object is absent.
        /// </summary>
        private void NonBrandDistributorshipEditorForm_Load(object sender, EventArgs e)
        {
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

            // Must run before any Value assignment below, because a combo can only select a value
            // that exists in its bound list.
            LoadAllCombo();
            // Hidden by default and shown again only when the loaded record is rejected.
            uBtnRejectionReason.Visible = false;

            // A null Id means a new application, so the form stays blank with placeholders
            // selected.
            if (Id != null)
            {
                // The record for Id is required here, because its fields are read directly with no
                // fallback.
                var distributor = DistributorService.GetById((long)Id);

                uTxtOrganizationName.Text = distributor.OrganizationName;
                uTxtPANNo.Text = distributor.PANNo;

                // A stored PAN of exactly 10 characters locks the box, so an accepted PAN cannot
                // be edited here. For example, "ABCDE1234F" disables it, while an empty or shorter
                // value stays editable.
                if (!string.IsNullOrEmpty(distributor.PANNo))
                    if (distributor.PANNo.Length == 10)
                        uTxtPANNo.Enabled = false;

                // Resets all three combos to the placeholder first, so a record with no junior or
                // no hierarchy shows nothing selected.
                uCmbGIC.SelectedIndex = uCmbSNR.SelectedIndex = uCmbJNR.SelectedIndex = 0;

                if (distributor.JuniorRepresentativeID != null)
                {
                    // Walks up from the stored junior to fill GIC, SNR and JNR top-down. Each
                    // assignment raises ValueChanged, which rebinds the next combo's list, so GIC
                    // must be set before SNR and SNR before JNR, or the lower value would not be
                    // in its list.
                    var hierarchy = EmployeeService.GetEmployeeHierarchyByJunior((long)distributor.JuniorRepresentativeID);
                    if (hierarchy != null)
                    {
                        uCmbGIC.Value = hierarchy.GroupInchargeID;
                        uCmbSNR.Value = hierarchy.SeniorID;
                        uCmbJNR.Value = hierarchy.JuniorID;
                    }
                }

                // Only a rejected record shows the rejection button; the reason is kept in
                // RejectionReason for uBtnRejectionReason_Click.
                if(distributor.StatusId == (long)SELRADEX.Services.StatusEnum.Rejected)
                {
                    uBtnRejectionReason.Visible = true;
                    this.RejectionReason = distributor.RejectionReason;
                }
                uTxtRepresentativeName.Text = distributor.cms_distributor_contactinfo?.RepresentativeName;
                uTxtRepresentativeType.Text = distributor.cms_distributor_contactinfo?.RepresentativeType;
                uTxtMobileNo.Text = distributor.cms_distributor_contactinfo?.MobileNo;
                uTxtEmail.Text = distributor.cms_distributor_contactinfo?.Email;


                // District is assigned before state. The district's ValueChanged handler sets the
                // state from the district, and the next assignment then overwrites it with the
                // stored state id.
                uTxtPostalAddressStreet.Text = distributor.cms_distributor_addressinfo?.PostalAddressStreet;
                uTxtPostalAddressPO.Text = distributor.cms_distributor_addressinfo?.PostalAddressPO;
                uCmbPostalAddressDistrict.Value = distributor.cms_distributor_addressinfo?.PostalAddressDistrictID;
                uCmbPostalAddressState.Value = distributor.cms_distributor_addressinfo?.PostalAddressStateID;
                uTxtPostalAddressPIN.Text = distributor.cms_distributor_addressinfo?.PostalAddressPIN;

                uTxtPlantAddressStreet.Text = distributor.cms_distributor_addressinfo?.PlantAddressStreet;
                uTxtPlantAddressPO.Text = distributor.cms_distributor_addressinfo?.PlantAddressPO;
                uCmbPlantAddressDistrict.Value = distributor.cms_distributor_addressinfo?.PlantAddressDistrictID;
                uCmbPlantAddressState.Value = distributor.cms_distributor_addressinfo?.PlantAddressStateID;
                uTxtPlantAddressPIN.Text = distributor.cms_distributor_addressinfo?.PlantAddressPIN;

                uTxtGSTNo.Text = distributor.cms_distributor_businessinfo?.GSTNo;

                uTxtPrimaryBankName.Text = distributor.cms_distributor_bankinginfo?.PrimaryBankName;
                uTxtPrimaryBranchNameWithAddress.Text = distributor.cms_distributor_bankinginfo?.PrimaryBranchNameWithAddress;
                uTxtPrimaryIFSCode.Text = distributor.cms_distributor_bankinginfo?.PrimaryIFSCode;
                uTxtPrimaryAccountNo.Text = distributor.cms_distributor_bankinginfo?.PrimaryAccountNo;
                uOptPrimaryAccountType.Value = distributor.cms_distributor_bankinginfo?.PrimaryAccountType;

                // Only slots 3, 4 and 8 are restored from the record. The box shows the third
                // '/'-separated segment of the stored path, so "x/y/file.pdf" shows "file.pdf",
                // and the path must contain at least two slashes.
                lCMSFile[3].RemoteFileName = distributor.cms_distributor_fileinfo?.PANFile;
                uTxtPANFile.Text = !string.IsNullOrEmpty(lCMSFile[3].RemoteFileName) ? lCMSFile[3].RemoteFileName.Split("/".ToCharArray())[2] : string.Empty;

                lCMSFile[4].RemoteFileName = distributor.cms_distributor_fileinfo?.GSTCertificateFile;
                uTxtGSTCertificateFile.Text = !string.IsNullOrEmpty(lCMSFile[4].RemoteFileName) ? lCMSFile[4].RemoteFileName.Split("/".ToCharArray())[2] : string.Empty;

                lCMSFile[8].RemoteFileName = distributor.cms_distributor_fileinfo?.CancelledChequeFile;
                uTxtBlankChequeFile.Text = !string.IsNullOrEmpty(lCMSFile[8].RemoteFileName) ? lCMSFile[8].RemoteFileName.Split("/".ToCharArray())[2] : string.Empty;
            }
        }

        /// <summary>
        /// Reloads the SNR list with the active employees under the chosen GIC and resets it to the
        /// placeholder. That reset changes SNR's value, which reloads JNR, so picking a new GIC
        /// clears both lower selections.
        /// </summary>
        private void uCmbGIC_ValueChanged(object sender, EventArgs e)
        {
            var lSenoirs = EmployeeService.GetAllActiveByEmployeeId((int)EmployeeType.TSO, (int)AccessTypes.CMS, (int)EmployeeType.GIC, (long)uCmbGIC.Value);
            // The placeholder has ID 0 at index 0, and every check on these combos treats
            // SelectedIndex <= 0 as nothing chosen.
            lSenoirs.Insert(0, new Executive { ID = 0, Name = "--Please Select--" });

            uCmbSNR.DataSource = lSenoirs;
            uCmbSNR.DisplayMember = "Name";
            uCmbSNR.ValueMember = "ID";
            uCmbSNR.DataBind();
            uCmbSNR.SelectedIndex = 0;
        }

        /// <summary>
        /// Same pattern one level down: reloads JNR for the chosen SNR and resets it to the
        /// placeholder, so the junior is cleared whenever the senior changes.
        /// </summary>
        private void uCmbSNR_ValueChanged(object sender, EventArgs e)
        {
            var lJuniors = EmployeeService.GetAllActiveByEmployeeId((int)EmployeeType.PSO, (int)AccessTypes.CMS, (int)EmployeeType.TSO, (long)uCmbSNR.Value);
            lJuniors.Insert(0, new Executive { ID = 0, Name = "--Please Select--" });

            uCmbJNR.DataSource = lJuniors;
            uCmbJNR.DisplayMember = "Name";
            uCmbJNR.ValueMember = "ID";
            uCmbJNR.DataBind();
            uCmbJNR.SelectedIndex = 0;
        }

        /// <summary>
        /// Keeps the postal state in step with the district. The state is reset to the placeholder
        /// first, then set to the district's StateID when a real district (index above 0) is found.
        /// Choosing the placeholder district leaves the state on its placeholder.
        /// </summary>
        private void uCmbPostalAddressDistrict_ValueChanged(object sender, EventArgs e)
        {
            uCmbPostalAddressState.SelectedIndex = 0;

            if (uCmbPostalAddressDistrict.SelectedIndex > 0)
            {
                var district = DistrictService.GetById((long)uCmbPostalAddressDistrict.Value);

                if (district != null)
                {
                    uCmbPostalAddressState.Value = district.StateID.Value;
                }
            }
        }

        /// <summary>
        /// Mirror of the postal handler for the plant address pair.
        /// </summary>
        private void uCmbPlantAddressDistrict_ValueChanged(object sender, EventArgs e)
        {
            uCmbPlantAddressState.SelectedIndex = 0;

            if (uCmbPlantAddressDistrict.SelectedIndex > 0)
            {
                var district = DistrictService.GetById((long)uCmbPlantAddressDistrict.Value);

                if (district != null)
                {
                    uCmbPlantAddressState.Value = district.StateID.Value;
                }
            }
        }

        /// <summary>
        /// Shared by the three file editors; each editor's Tag holds the slot Key used to find its
        /// lCMSFile entry. Browse stores the chosen local path, which is uploaded at save time.
        /// Remove clears both the local path and the stored remote name, so the slot saves as
        /// empty. Buttons with any other key do nothing.
        /// </summary>
        private void uTxtFile_EditorButtonClick(object sender, EditorButtonEventArgs e)
        {
            switch (e.Button.Key)
            {
                case "Browse":
                    OpenFileDialog ofd = new OpenFileDialog();
                    // Offers only JPEG and PDF files; the extension of the chosen file is kept in
                    // the uploaded file name.
                    ofd.Filter = "Image File (*.jpg,*.jpeg)|*.jpg;*.jpeg|PDF (.pdf)|*.pdf";
                    // Any dialog result other than Cancel is taken as a chosen file.
                    if (ofd.ShowDialog() != System.Windows.Forms.DialogResult.Cancel)
                    {
                        ((UltraTextEditor)sender).Text = ofd.FileName;
                        this.lCMSFile.FirstOrDefault(f => f.Key == ((UltraTextEditor)sender).Tag.ToString()).LocalFilePath = ofd.FileName;
                    }
                    break;

                case "Remove":
                    ((UltraTextEditor)sender).Text = string.Empty;
                    this.lCMSFile.FirstOrDefault(f => f.Key == ((UltraTextEditor)sender).Tag.ToString()).LocalFilePath = string.Empty;
                    this.lCMSFile.FirstOrDefault(f => f.Key == ((UltraTextEditor)sender).Tag.ToString()).RemoteFileName = string.Empty;
                    break;
            }
        }

        /// <summary>
        /// Disables both save buttons, then re-enables them only when the last tab is selected.
        /// With five tabs that is index 4, the credit limit page.
        /// </summary>
        private void uTabCtrlDistributorship_SelectedTabChanged(object sender, Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs e)
        {
            uBtnSaveAsDraft.Enabled = false;
            uBtnSendForApproval.Enabled = false;

            if (uTabCtrlDistributorship.SelectedTab.Index == uTabCtrlDistributorship.Tabs.Count - 1)
            {
                uBtnSaveAsDraft.Enabled = true;
                uBtnSendForApproval.Enabled = true;
            }
        }

        /// <summary>
        /// Runs the same checks as sending, without saving. A failing PAN check shows its own
        /// warning and stops. Otherwise the IsValid message is shown, or, only if IsValid passed,
        /// the IsValidPIN message, so the message shown was always built by the read just made.
        /// </summary>
        private void uBtnHelp_Click(object sender, EventArgs e)
        {
            if (!this.IsValidPAN)
                return;

            if (!this.IsValid)
            {
                ShowWarning(_invalidMessage.ToString());
            }
            else if (!this.IsValidPIN)
            {
                ShowWarning(_validatePINMessage.ToString());
            }

        }

        /// <summary>
        /// Shows the stored rejection reason in a modal dialog owned by this form.
        /// </summary>
        private void uBtnRejectionReason_Click(object sender, EventArgs e)
        {
            ApprovalRequestRejectionReasonViewForm approvalRequestRejectionReasonViewForm = new ApprovalRequestRejectionReasonViewForm();

            approvalRequestRejectionReasonViewForm.uTxtReason.Text = this.RejectionReason;
            approvalRequestRejectionReasonViewForm.ShowDialog(this);
        }

        /// <summary>
        /// Draft save. IsValidPAN is a hard stop, while IsValid and IsValidPIN failures only ask
        /// whether to save anyway. One timestamp is shared by the master save and
        /// SaveOtherInformation, so every row written by this click carries the same time. The
        /// junior id is passed only when a real entry is selected, otherwise null.
        /// </summary>
        private void uBtnSaveAsDraft_Click(object sender, EventArgs e)
        {
            if (!this.IsValidPAN)
                return;

            if (!this.IsValid)
            {
                if (ShowQuestion(_invalidMessage.ToString() + "\n\nDo you want to save anyway?") != DialogResult.Yes)
                    return;
            }

            if (!this.IsValidPIN)
            {
                if (ShowQuestion(_validatePINMessage.ToString() + "\n\nDo you want to save anyway?") != DialogResult.Yes)
                    return;
            }

            cms_distributor_master distributor = null;
            string information = "Information does not save due to error.";

            DateTime dateTime = DateTime.Now;

            // An existing Id updates that record; otherwise a new draft is created.
            if (Id != null)
            {
                distributor = DistributorService.SaveOrUpdateAsDraft((long)Id, uTxtOrganizationName.Text, uTxtPANNo.Text, uCmbJNR.SelectedIndex > 0 ? (long?)uCmbJNR.Value : null, EmployeeId, dateTime);
                information = "Information saved successfully.";
            }
            else
            {
                distributor = DistributorService.SaveAsDraft(uTxtOrganizationName.Text, uTxtPANNo.Text, uCmbJNR.SelectedIndex > 0 ? (long?)uCmbJNR.Value : null, EmployeeId, dateTime);
                information = "Information saved successfully.";
            }


            if (distributor != null)
            {
                // A new record keeps its id, so saving again after a failed upload updates it.
                Id = distributor.ID;
                // A failed upload returns here with the form left open and its error already
                // shown. The master and detail rows written before the upload stay saved.
                if (!SaveOtherInformation(distributor.ID, distributor.PANNo, dateTime))
                    return;

                ShowInformation(information);

                // Refreshes the list form that opened this one; the cast requires Opener to be a
                // NonBrandDistributorshipViewForm.
                if (this.Opener != null)
                    ((NonBrandDistributorshipViewForm)this.Opener).BindGridView();

                this.Close();
            }
            else
            {
                information = "Information does not save due to error.";
                ShowError(information);
            }
        }

        /// <summary>
        /// Approval save. IsValid is a hard stop here, unlike the draft path, while a PIN clash may
        /// still be accepted by the user. A verifier must then be chosen in
        /// DistributorVerifierForm, and any dialog result other than OK cancels without saving.
        /// After saving and uploading, a PDF of the application is rendered and mailed before the
        /// form closes.
        /// </summary>
        private void uBtnSendForApproval_Click(object sender, EventArgs e)
        {
            if (!this.IsValidPAN)
                return;

            if (!this.IsValid)
            {
                ShowWarning(_invalidMessage.ToString());
            }
            else
            {
                if (!this.IsValidPIN)
                {
                    if (ShowQuestion(_validatePINMessage.ToString() + "\n\nDo you want to send for approval?") != DialogResult.Yes)
                        return;
                }

                DistributorVerifierForm frm = new DistributorVerifierForm();
                long? verifierId = null;
                if (frm.ShowDialog(this) == DialogResult.OK)
                {
                    // Unboxed straight to long, so the verifier combo must hold a long value
                    // whenever OK is returned.
                    verifierId = (long)frm.uCmbVrifier.Value;
                }

                if (!verifierId.HasValue)
                    return;

                cms_distributor_master distributor = null;
                string information = "Information does not save due to error.";

                DateTime dateTime = DateTime.Now;

                if (Id != null)
                {
                    distributor = DistributorService.SaveOrUpdateForApproval((long)Id, uTxtOrganizationName.Text, uTxtPANNo.Text, uCmbJNR.SelectedIndex > 0 ? (long?)uCmbJNR.Value : null, (long)verifierId, EmployeeId, dateTime);
                    information = string.Format("Information saved successfully.");
                }
                else
                {
                    distributor = DistributorService.SaveForApproval(uTxtOrganizationName.Text, uTxtPANNo.Text, uCmbJNR.SelectedIndex > 0 ? (long?)uCmbJNR.Value : null, (long)verifierId, EmployeeId, dateTime);
                    information = string.Format("Information saved successfully.");
                }


                if (distributor != null)
                {
                    Id = distributor.ID;
                    if (!SaveOtherInformation(distributor.ID, distributor.PANNo, dateTime))
                        return;

                    ShowInformation(information);

                    string organizationName = distributor.OrganizationName;
                    // District and state names come from navigation properties of the returned
                    // record. If either is absent the value is null, and string.Format in SendMail
                    // writes nothing in its place.
                    string District = distributor.cms_distributor_addressinfo?.selradex_district_master_postaladdress?.Name;
                    string State = distributor.cms_distributor_addressinfo?.selradex_state_master_postaladdress?.Name;

                    string GroupIncharge = string.Empty;
                    string Senior = string.Empty;
                    string Junior = string.Empty;

                    // IsValid has already required a junior on this path, so the saved record
                    // carries a junior id to look the hierarchy up from.
                    var hierarchy = EmployeeService.GetEmployeeHierarchyByJunior((long)distributor.JuniorRepresentativeID);

                    if (hierarchy != null)
                    {
                        GroupIncharge = hierarchy.GroupIncharge;
                        Senior = hierarchy.Senior;
                        Junior = hierarchy.Junior;
                    }

                    // The report is built only when the reporting query returns rows; otherwise no
                    // PDF or mail is produced and the form still refreshes the opener and closes.
                    var ds = CMSReportingService.GetDistributorshipInfo(distributor.ID);

                    if (ds.Count > 0)
                    {
                        LocalReport report = new LocalReport();
                        // The RDLC is read from the assembly's embedded resources; its dataset
                        // must be named dsR1 to match the data source added below.
                        report.ReportEmbeddedResource = "CMS.Reports.Verification.NonBrandDistributorshipVerifyReport.rdlc";
                        report.EnableHyperlinks = true;

                        report.DataSources.Clear();
                        report.DataSources.Add(new Microsoft.Reporting.WinForms.ReportDataSource("dsR1", ds));
                        report.Refresh();

                        string mimeType, encoding, fileNameExtension;
                        string[] streams;
                        Microsoft.Reporting.WinForms.Warning[] warnings;

                        // Renders every page to PDF in memory. The out parameters are required by
                        // the Render signature; only the returned bytes are used.
                        byte[] content = report.Render("PDF", null, out mimeType, out encoding, out fileNameExtension, out streams, out warnings);

                        // Builds the file name from the organization name, with invalid file-name
                        // characters replaced by underscores, plus today's date in the current
                        // working directory. For example, "A/B Traders" becomes "A_B
                        // Traders-yyyyMMdd.pdf". FileMode.Create overwrites a file of the same
                        // name from the same day.
                        string filePath = Path.Combine(Environment.CurrentDirectory, string.Format("{0}-{1}.pdf", string.Join("_", organizationName.Split(Path.GetInvalidFileNameChars())), DateTime.Today.ToString("yyyyMMdd")));
                        using (FileStream fs = new FileStream(filePath, FileMode.Create))
                        {
                            fs.Write(content, 0, content.Length);
                            fs.Close();
                        }

                        // Mails only if the file now exists. SendMail deletes it after a
                        // successful send, so a failed send leaves the PDF on disk.
                        if (File.Exists(filePath))
                        {
                            SendMail(organizationName, District, State, GroupIncharge, Senior, Junior, filePath);

                        }
                    }
                    if (this.Opener != null)
                        ((NonBrandDistributorshipViewForm)this.Opener).BindGridView();

                    this.Close();
                }
                else
                {
                    information = "Information does not save due to error.";
                    ShowError(information);
                }
            }
        }
        #endregion

        #region Properties
        /// <summary>
        /// Set only when Load finds a rejected record; read by the rejection-reason button.
        /// </summary>
        private string RejectionReason
        {
            get;
            set;
        }

        /// <summary>
        /// Hard gate for every action. It checks, in order, that the organization name is present,
        /// that the PAN is present, the PAN format, and uniqueness of the PAN and name pair. It
        /// shows a warning and returns false at the first failure. Reading it opens dialogs and
        /// calls the service, so each click reads it once.
        /// </summary>
        private bool IsValidPAN
        {
            get
            {
                if (string.IsNullOrEmpty(uTxtOrganizationName.Text))
                {
                    ShowWarning("Please enter organization name.");
                    return false;
                }

                if (string.IsNullOrEmpty(uTxtPANNo.Text))
                {
                    ShowWarning("Please enter permanent account no.");
                    return false;
                }

                // Matches the trimmed text against five capital letters, four digits and one
                // capital letter. "ABCDE1234F" passes, while "abcde1234f" fails because the match
                // is case-sensitive.
                var regexItem = new Regex(@"^[A-Z]{5}[0-9]{4}[A-Z]{1}$");
                if (!regexItem.IsMatch(uTxtPANNo.Text.Trim()))
                {
                    ShowWarning(string.Format("Invalid PAN Number.")); return false;
                }

                if (!DistributorService.IsUniquePANNoAndName(Id, uTxtPANNo.Text.Trim(), uTxtOrganizationName.Text.Trim()))
                {
                    ShowWarning("This PAN Number with same Name already exist.");
                    return false;
                }

               
                return true;
            }
        }

        /// <summary>
        /// Asks GetByPIN for distributors with the trimmed postal PIN, passing Id along. Any result
        /// returns false and lists the organization names in _validatePINMessage; two matches "A"
        /// and "B" give "This PIN Code already exist for A, B party".
        /// </summary>
        private bool IsValidPIN
        {
            get
            {
                _validatePINMessage = new StringBuilder();

                var lDistributors = DistributorService.GetByPIN(Id, uTxtPostalAddressPIN.Text.Trim());
                if (lDistributors.Count > 0)
                {
                    string[] lstOrganization = lDistributors.Select(r => r.OrganizationName).ToArray();
                    string converted_str = String.Join(", ", lstOrganization);

                    _validatePINMessage.AppendLine(string.Format("This PIN Code already exist for {0} party", converted_str));
                    return false;
                }
                return true;
            }
        }

        /// <summary>
        /// Collects every problem instead of stopping at the first: each failed rule appends a line
        /// to a fresh _invalidMessage, and the result is false if anything was appended. Empty and
        /// length rules can both fire for one field. For example, an empty mobile adds both the
        /// "enter" and the "valid" lines.
        /// </summary>
        private bool IsValid
        {
            get
            {
                _invalidMessage = new StringBuilder();

                if (string.IsNullOrEmpty(uTxtOrganizationName.Text))
                {
                    _invalidMessage.AppendLine("Please enter organization name.");
                }

                // Index 0 is the placeholder, so <= 0 covers both no selection (-1) and the
                // placeholder.
                if (uCmbJNR.SelectedIndex <= 0)
                {
                    _invalidMessage.AppendLine("Please select junior sales executive.");
                }

                if (string.IsNullOrEmpty(uTxtRepresentativeName.Text))
                {
                    _invalidMessage.AppendLine("Please enter representative name.");
                }

                if (string.IsNullOrEmpty(uTxtMobileNo.Text))
                {
                    _invalidMessage.AppendLine("Please enter mobile number.");
                }

                // Requires exactly 10 characters after trimming, matching the box's MaxLength of
                // 10.
                if (uTxtMobileNo.Text.Trim().Length != 10)
                {
                    _invalidMessage.AppendLine("Please enter valid mobile number.");
                }

                if (string.IsNullOrEmpty(uTxtEmail.Text))
                {
                    _invalidMessage.AppendLine("Please enter email id.");
                }

                if (string.IsNullOrEmpty(uTxtPostalAddressStreet.Text))
                {
                    _invalidMessage.AppendLine("Please enter street on postal address.");
                }

                if (string.IsNullOrEmpty(uTxtPostalAddressPO.Text))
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

                if (string.IsNullOrEmpty(uTxtPostalAddressPIN.Text))
                {
                    _invalidMessage.AppendLine("Please enter PIN code on postal address.");
                }

                // A PIN must be exactly 6 characters after trimming; the same rule is applied to
                // the plant PIN below.
                if (uTxtPostalAddressPIN.Text.Trim().Length != 6)
                {
                    _invalidMessage.AppendLine("Please enter valid PIN code on postal address.");
                }

                if (string.IsNullOrEmpty(uTxtPlantAddressStreet.Text))
                {
                    _invalidMessage.AppendLine("Please enter street on plant address.");
                }

                if (string.IsNullOrEmpty(uTxtPlantAddressPO.Text))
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

                if (string.IsNullOrEmpty(uTxtPlantAddressPIN.Text))
                {
                    _invalidMessage.AppendLine("Please enter PIN code on plant address.");
                }

                if (uTxtPlantAddressPIN.Text.Trim().Length != 6)
                {
                    _invalidMessage.AppendLine("Please enter valid PIN code on plant address.");
                }

                if (string.IsNullOrEmpty(uTxtGSTNo.Text))
                {
                    _invalidMessage.AppendLine("Please enter GST No.");
                }

                if (!string.IsNullOrEmpty(uTxtGSTNo.Text))
                {
                   
                    // Matches the trimmed GST number: two digits, five capital letters, four
                    // digits, a capital letter, then one digit 1-9 or capital letter, a literal Z,
                    // and one digit or capital letter. "22ABCDE1234F1Z5" matches. Uniqueness is
                    // checked only for a well-formed number, and the clash message names the
                    // organization returned by GetByGSTNo.
                    var regexItem = new Regex(@"^[0-9]{2}[A-Z]{5}[0-9]{4}[A-Z]{1}[1-9A-Z]{1}(Z)[0-9A-Z]{1}$");   
                    if (!regexItem.IsMatch(uTxtGSTNo.Text.Trim()))
                    {
                        _invalidMessage.AppendLine(string.Format("Invalid GST No."));
                    }

                    else if (!DistributorService.IsUniqueGST(Id, uTxtGSTNo.Text.Trim()))
                    {
                        cms_distributor_master distributor1 = DistributorService.GetByGSTNo(uTxtGSTNo.Text.Trim());
                        _invalidMessage.AppendLine(string.Format("This GST Number already exist for {0} party", distributor1.OrganizationName));
                    } 
                }

                // Slots 3, 4 and 8 (PAN, GST certificate and cancelled cheque) are the only
                // documents required here; the other ten slots are optional.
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

                if (string.IsNullOrEmpty(uTxtPrimaryBankName.Text))
                {
                    _invalidMessage.AppendLine("Please enter name of bank.");
                }

                if (string.IsNullOrEmpty(uTxtPrimaryBranchNameWithAddress.Text))
                {
                    _invalidMessage.AppendLine("Please enter branch name & address.");
                }

                if (string.IsNullOrEmpty(uTxtPrimaryIFSCode.Text))
                {
                    _invalidMessage.AppendLine("Please enter IFS Code of branch.");
                }

                if (string.IsNullOrEmpty(uTxtPrimaryAccountNo.Text))
                {
                    _invalidMessage.AppendLine("Please enter account no.");
                }

                // -1 means none of Savings, Current or OD has been chosen.
                if (uOptPrimaryAccountType.CheckedIndex == -1)
                {
                    _invalidMessage.AppendLine("Please select primary account type.");
                }

                if (_invalidMessage.ToString().Length > 0)
                    return false;
                else
                    return true;
            }
        }
        #endregion

        #region Methods
        /// <summary>
        /// Binds the GIC combo and both district/state pairs, each list prefixed with an ID 0
        /// placeholder. District and state lists are fetched separately for the postal and plant
        /// combos, so each combo gets its own list object. State combos are not set to an index
        /// here; the district handlers and Load set them.
        /// </summary>
        private void LoadAllCombo()
        {
            var lGICs = EmployeeService.GetAllActiveByEmployeeTypeId((int)EmployeeType.GIC);
            lGICs.Insert(0, new Executive { ID = 0, Name = "--Please Select--" });
            uCmbGIC.DataSource = lGICs;
            uCmbGIC.DisplayMember = "Name";
            uCmbGIC.ValueMember = "ID";
            uCmbGIC.DataBind();
            uCmbGIC.SelectedIndex = 0;

            var lDistrict1 = DistrictService.GetAllActive();
            lDistrict1.Insert(0, new selradex_district_master { ID = 0, Name = "--Please Select--" });
            uCmbPostalAddressDistrict.DataSource = lDistrict1;
            uCmbPostalAddressDistrict.DisplayMember = "Name";
            uCmbPostalAddressDistrict.ValueMember = "ID";
            uCmbPostalAddressDistrict.DataBind();
            uCmbPostalAddressDistrict.SelectedIndex = 0;

            var lState1 = StateService.GetAllActive();
            lState1.Insert(0, new selradex_state_master { ID = 0, Name = "--Please Select--" });
            uCmbPostalAddressState.DataSource = lState1;
            uCmbPostalAddressState.DisplayMember = "Name";
            uCmbPostalAddressState.ValueMember = "ID";
            uCmbPostalAddressState.DataBind();

            var lDistrict2 = DistrictService.GetAllActive();
            lDistrict2.Insert(0, new selradex_district_master { ID = 0, Name = "--Please Select--" });
            uCmbPlantAddressDistrict.DataSource = lDistrict2;
            uCmbPlantAddressDistrict.DisplayMember = "Name";
            uCmbPlantAddressDistrict.ValueMember = "ID";
            uCmbPlantAddressDistrict.DataBind();
            uCmbPlantAddressDistrict.SelectedIndex = 0;

            var lState2 = StateService.GetAllActive();
            lState2.Insert(0, new selradex_state_master { ID = 0, Name = "--Please Select--" });
            uCmbPlantAddressState.DataSource = lState2;
            uCmbPlantAddressState.DisplayMember = "Name";
            uCmbPlantAddressState.ValueMember = "ID";
            uCmbPlantAddressState.DataBind();
        }

        /// <summary>
        /// Uploads each slot that has a local path, one POST per slot, to the URL read from
        /// configuration. It stores the returned path on success, or clears RemoteFileName on
        /// failure, and keeps the message either way. Slots with no local path keep their current
        /// remote name. If any attempted upload failed, all failure messages are shown together,
        /// one per line, and false stops the caller before document info is saved.
        /// </summary>
        public bool UploadFiles(long DistributorID, string PANNo)
        {
            var uploadUrl = ConfigurationService.GetValueByKey("CMS_FILEUPLOAD_URL");

            lCMSFile.ForEach(filetoupload =>
            {
                if (!string.IsNullOrEmpty(filetoupload.LocalFilePath))
                {
                    var uri = new Uri(uploadUrl);
                    var uploadResponse = UploadFile(uri, DistributorID, PANNo, filetoupload);

                    filetoupload.Message = uploadResponse.message;
                    filetoupload.RemoteFileName = uploadResponse.success ? uploadResponse.path : string.Empty;
                }
            });

            if (lCMSFile.Where(r => !string.IsNullOrEmpty(r.LocalFilePath) && string.IsNullOrEmpty(r.RemoteFileName)).Count() > 0)
            {
                string[] lstMessage = lCMSFile.Where(r => !string.IsNullOrEmpty(r.LocalFilePath) && string.IsNullOrEmpty(r.RemoteFileName)).Select(r => r.Message).ToArray();
                string converted = String.Join("\n", lstMessage);

                ShowError(converted);
                return false;
            }

            return true;
        }

        /// <summary>
        /// Names the remote file from DistributorID, the slot key and the original extension: id
        /// 57, slot PAN and "C:\docs\scan.PDF" give "57_PAN.PDF". The PAN number is sent as
        /// targetpath. Only a WebException is turned into a failed response with its message;
        /// otherwise the server's JSON is deserialized as returned.
        /// </summary>
        public UploadFileResponse UploadFile(Uri url, long DistributorID, string PANNo, CMSFile file)
        {
            using (var webClient = new WebClient())
            {
                var newFileName = string.Format("{0}_{1}{2}", DistributorID, file.Key, Path.GetExtension(file.LocalFilePath));

                var formData = new System.Collections.Generic.Dictionary<string, object>();
                formData.Add("targetpath", PANNo);
                formData.Add("newfilename", newFileName);
                formData.Add("file", file.LocalFilePath);
                // Uses the current tick count in hex, so the boundary changes from call to call.
                string boundary = "----------------------------" + DateTime.Now.Ticks.ToString("x");
                byte[] formDataBytes = GetMultipartFormData(formData, boundary, newFileName);
                // The boundary in this header must equal the one GetMultipartFormData writes into
                // the body.
                webClient.Headers.Add("Content-Type: multipart/form-data;boundary=" + boundary);

                try
                {
                    var responseBytes = webClient.UploadData(url, "POST", formDataBytes);
                    var response = System.Text.Encoding.UTF8.GetString(responseBytes);

                    return JsonConvert.DeserializeObject<UploadFileResponse>(response);
                }
                catch (WebException ex)
                {
                    return new UploadFileResponse { success = false, message = ex.Message };
                }
            }
        }

        /// <summary>
        /// Writes a multipart/form-data body in the dictionary's enumeration order. Each part
        /// starts with --boundary, parts after the first are preceded by CRLF, and the body ends
        /// with CRLF --boundary-- CRLF. The entry keyed "file" is read as a local path, and its
        /// bytes are sent under newFileName as application/octet-stream; every other entry becomes
        /// a plain text field.
        /// </summary>
        private byte[] GetMultipartFormData(System.Collections.Generic.Dictionary<string, object> postParameters, string boundary, string newFileName)
        {
            using (Stream formDataStream = new MemoryStream())
            {
                bool needsCRLF = false;
                foreach (var param in postParameters)
                {
                    // Text values and file bytes carry no trailing CRLF, so this line closes the
                    // previous part before the next boundary.
                    if (needsCRLF)
                        formDataStream.Write(encoding.GetBytes("\r\n"), 0, encoding.GetByteCount("\r\n"));
                    needsCRLF = true;

                    if (param.Key == "file")
                    {
                        string header = string.Format("--{0}\r\nContent-Disposition: form-data; name=\"{1}\"; filename=\"{2}\"\r\nContent-Type: {3}\r\n\r\n",
                            boundary, param.Key, newFileName, "application/octet-stream");

                        formDataStream.Write(encoding.GetBytes(header), 0, encoding.GetByteCount(header));
                        byte[] content = File.ReadAllBytes(param.Value.ToString());
                        formDataStream.Write(content, 0, content.Length);
                    }

                    else
                    {
                        string formItem = string.Format("--{0}\r\nContent-Disposition: form-data; name=\"{1}\"\r\n\r\n{2}", boundary, param.Key, param.Value);
                        formDataStream.Write(encoding.GetBytes(formItem), 0, encoding.GetByteCount(formItem));
                    }
                }
                string footer = "\r\n--" + boundary + "--\r\n";
                formDataStream.Write(encoding.GetBytes(footer), 0, encoding.GetByteCount(footer));

                // Rewinds and copies the whole stream into the array; a MemoryStream returns all
                // requested bytes in one Read.
                formDataStream.Position = 0;
                byte[] formData = new byte[formDataStream.Length];
                formDataStream.Read(formData, 0, formData.Length);
                formDataStream.Close();

                return formData;
            }
        }

        /// <summary>
        /// Reads the SMTP settings, the sender, the recipients and the subject and body templates
        /// from configuration. The subject gets OrganizationName as {0}; the body gets
        /// OrganizationName, District, State, GroupIncharge, Senior and Junior as {0} to {5}.
        /// CMS_MAIL_TO may list several addresses separated by commas. On success the attachment is
        /// deleted; on failure an error is shown and the file stays.
        /// </summary>
        private void SendMail(string OrganizationName, string District, string State, string GroupIncharge, string Senior, string Junior, string AttachmentFile)
        {
            var smtpHost = ConfigurationService.GetValueByKey("SMTP_SERVER");
            var smtpPort = Convert.ToInt32(ConfigurationService.GetValueByKey("SMTP_PORT"));
            var smtpSsl = Convert.ToBoolean(ConfigurationService.GetValueByKey("SMTP_SSL"));
            var smtpUserName = ConfigurationService.GetValueByKey("SMTP_USER");
            var smtpPassword = ConfigurationService.GetValueByKey("SMTP_PASSWORD");
            var requesterEmail = ConfigurationService.GetValueByKey("SMTP_MAIL_FROM");
            var verifierEmail = ConfigurationService.GetValueByKey("CMS_MAIL_TO");

            var mailSubject = ConfigurationService.GetValueByKey("CMS_DISTRIBUTORSHIP_APPROVAL_SUBJECT");
            var mailBody = ConfigurationService.GetValueByKey("CMS_DISTRIBUTORSHIP_APPROVAL_MAILBODY");

            mailSubject = string.Format(mailSubject, OrganizationName);
            mailBody = string.Format(mailBody, OrganizationName, District, State, GroupIncharge, Senior, Junior);
            var sent = SELRADEX.Utils.EmailHelper.SendMail(smtpHost, smtpPort, smtpSsl, smtpUserName, smtpPassword, requesterEmail, verifierEmail.Split(",".ToCharArray()), mailSubject, mailBody, AttachmentFile);

            if (!sent)
            {
                ShowError("Email does not send due to some error");
            }
            else
            {
                File.Delete(AttachmentFile);
            }
        }

        /// <summary>
        /// Writes the detail rows in order: address (plant, then postal), banking, business (GST
        /// only), contact and credit limit, with nulls for fields this form does not collect. Files
        /// are uploaded only after these rows are saved. SaveOrUpdateDocumentInfo runs only if
        /// every upload succeeded, passing all thirteen slot remote names in slot order. Returns
        /// false only when an upload failed.
        /// </summary>
        private bool SaveOtherInformation(long DistributorId, string PANNo, DateTime CurrentDateTime)
        {
            var addressInfo = DistributorService.SaveOrUpdateAddressInfo(DistributorId, null, uTxtPlantAddressStreet.Text, uTxtPlantAddressPO.Text, uCmbPlantAddressDistrict.SelectedIndex > 0 ? (long?)uCmbPlantAddressDistrict.Value : null, uCmbPlantAddressState.SelectedIndex > 0 ? (long?)uCmbPlantAddressState.Value : null, uTxtPlantAddressPIN.Text, uTxtPostalAddressStreet.Text, uTxtPostalAddressPO.Text, uCmbPostalAddressDistrict.SelectedIndex > 0 ? (long?)uCmbPostalAddressDistrict.Value : null,
                uCmbPostalAddressState.SelectedIndex > 0 ? (long?)uCmbPostalAddressState.Value : null, uTxtPostalAddressPIN.Text, EmployeeId, CurrentDateTime);

            var bankInfo = DistributorService.SaveOrUpdateBankingInfo(DistributorId,
                uTxtPrimaryBankName.Text, uTxtPrimaryBranchNameWithAddress.Text, uTxtPrimaryIFSCode.Text, uTxtPrimaryAccountNo.Text,
                Convert.ToString(uOptPrimaryAccountType.Value), null, null, null, null, null, null, null, EmployeeId, CurrentDateTime);

            var businessInfo = DistributorService.SaveOrUpdateBusinessInfo(DistributorId, null, null, uTxtGSTNo.Text, null,
               null, null, null, null, null, null, null, null, null, EmployeeId, CurrentDateTime);

            var contactInfo = DistributorService.SaveOrUpdateContactInfo(DistributorId, uTxtRepresentativeName.Text, uTxtRepresentativeType.Text, null, null, null, uTxtMobileNo.Text, null, uTxtEmail.Text, EmployeeId, CurrentDateTime);

            var creditlimitInfo = DistributorService.SaveOrUpdateCreditlimitInfo(DistributorId, Convert.ToDecimal(uTxtProposedBusinessVolume.Value), Convert.ToDecimal(uTxtRequiredCreditLimit.Value), uTxtRequesterJustification.Text);

            if (!UploadFiles(DistributorId, PANNo))
                return false;
            var fileInfo = DistributorService.SaveOrUpdateDocumentInfo(DistributorId,
               lCMSFile[0].RemoteFileName, lCMSFile[1].RemoteFileName, lCMSFile[2].RemoteFileName, lCMSFile[3].RemoteFileName, lCMSFile[4].RemoteFileName, lCMSFile[5].RemoteFileName, lCMSFile[6].RemoteFileName, lCMSFile[7].RemoteFileName, lCMSFile[8].RemoteFileName, lCMSFile[9].RemoteFileName, lCMSFile[10].RemoteFileName, lCMSFile[11].RemoteFileName, lCMSFile[12].RemoteFileName);
            return true;
        }
        #endregion

        #region InitializeComponent

        /// <summary>
        /// Fields for every control, created by InitializeComponent; the handlers and validation
        /// above read the controls by these names.
        /// </summary>
        private System.ComponentModel.IContainer components = null;
        private Infragistics.Win.Misc.UltraPanel uPanelBottom;
        private Infragistics.Win.Misc.UltraButton uBtnRejectionReason;
        private Infragistics.Win.Misc.UltraButton uBtnHelp;
        private Infragistics.Win.Misc.UltraButton uBtnSaveAsDraft;
        private Infragistics.Win.Misc.UltraButton uBtnSendForApproval;
        private Infragistics.Win.Misc.UltraButton uBtnClose;
        private Infragistics.Win.UltraWinTabControl.UltraTabControl uTabCtrlDistributorship;
        private Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage ultraTabSharedControlsPage1;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl ultraTabPageControl1;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl ultraTabPageControl2;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox5;
        private Infragistics.Win.Misc.UltraLabel ultraLabel175;
        private Infragistics.Win.Misc.UltraLabel ultraLabel174;
        private Infragistics.Win.Misc.UltraLabel ultraLabel5;
        private Infragistics.Win.UltraWinEditors.UltraComboEditor uCmbJNR;
        private Infragistics.Win.UltraWinEditors.UltraComboEditor uCmbSNR;
        private Infragistics.Win.UltraWinEditors.UltraComboEditor uCmbGIC;
        private Infragistics.Win.Misc.UltraLabel lblUpload;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtOrganizationName;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox4;
        private Infragistics.Win.Misc.UltraLabel ultraLabel19;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtEmail;
        private Infragistics.Win.Misc.UltraLabel ultraLabel17;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtMobileNo;
        private Infragistics.Win.Misc.UltraLabel ultraLabel16;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtRepresentativeType;
        private Infragistics.Win.Misc.UltraLabel ultraLabel15;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtRepresentativeName;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl ultraTabPageControl3;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl ultraTabPageControl4;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox2;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPlantAddressPIN;
        private Infragistics.Win.Misc.UltraLabel ultraLabel1;
        private Infragistics.Win.UltraWinEditors.UltraComboEditor uCmbPlantAddressState;
        private Infragistics.Win.Misc.UltraLabel ultraLabel2;
        private Infragistics.Win.UltraWinEditors.UltraComboEditor uCmbPlantAddressDistrict;
        private Infragistics.Win.Misc.UltraLabel ultraLabel3;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPlantAddressPO;
        private Infragistics.Win.Misc.UltraLabel ultraLabel4;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPlantAddressStreet;
        private Infragistics.Win.Misc.UltraLabel ultraLabel6;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox1;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPostalAddressPIN;
        private Infragistics.Win.Misc.UltraLabel ultraLabel11;
        private Infragistics.Win.UltraWinEditors.UltraComboEditor uCmbPostalAddressState;
        private Infragistics.Win.Misc.UltraLabel ultraLabel10;
        private Infragistics.Win.UltraWinEditors.UltraComboEditor uCmbPostalAddressDistrict;
        private Infragistics.Win.Misc.UltraLabel ultraLabel9;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPostalAddressPO;
        private Infragistics.Win.Misc.UltraLabel ultraLabel8;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPostalAddressStreet;
        private Infragistics.Win.Misc.UltraLabel ultraLabel7;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox3;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtBlankChequeFile;
        private Infragistics.Win.Misc.UltraLabel ultraLabel143;
        private Infragistics.Win.Misc.UltraLabel ultraLabel139;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtGSTCertificateFile;
        private Infragistics.Win.Misc.UltraLabel ultraLabel129;
        private Infragistics.Win.Misc.UltraLabel ultraLabel127;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPANFile;
        private Infragistics.Win.Misc.UltraLabel ultraLabel122;
        private Infragistics.Win.Misc.UltraLabel ultraLabel120;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPANNo;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtGSTNo;
        private Infragistics.Win.Misc.UltraLabel ultraLabel24;
        private Infragistics.Win.Misc.UltraLabel ultraLabel21;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox16;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptPrimaryAccountType;
        private Infragistics.Win.Misc.UltraLabel ultraLabel87;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPrimaryAccountNo;
        private Infragistics.Win.Misc.UltraLabel ultraLabel86;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPrimaryIFSCode;
        private Infragistics.Win.Misc.UltraLabel ultraLabel85;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPrimaryBankName;
        private Infragistics.Win.Misc.UltraLabel ultraLabel84;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPrimaryBranchNameWithAddress;
        private Infragistics.Win.Misc.UltraLabel ultraLabel83;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl ultraTabPageControl5;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox19;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtRequesterJustification;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtRequiredCreditLimit;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtProposedBusinessVolume;
        private Infragistics.Win.Misc.UltraLabel ultraLabel186;
        private Infragistics.Win.Misc.UltraLabel ultraLabel187;
        private Infragistics.Win.Misc.UltraLabel ultraLabel188;

        /// <summary>
        /// Releases the component container when disposing, then lets BaseForm release the rest.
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
        /// Creates and lays out the five-tab editor and the bottom button panel, and wires the
        /// events. These cover the GIC, SNR and both district combos, the three file editors (Tags
        /// PAN, GST_CERTIFICATE and NB_CANCELLED_CHEQUE) and the tab change. The Rejection Reason,
        /// Help, Save As Draft and Send For Approval buttons are wired too, as is the form's Load.
        /// The tab order (basic, address, document, banking, credit limit) decides which tab counts
        /// as last for enabling the save buttons.
        /// </summary>
        private void InitializeComponent()
        {
            Infragistics.Win.Appearance appearance10 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton2 = new Infragistics.Win.UltraWinEditors.EditorButton("Browse");
            Infragistics.Win.Appearance appearance39 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton3 = new Infragistics.Win.UltraWinEditors.EditorButton("Remove");
            Infragistics.Win.Appearance appearance40 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton7 = new Infragistics.Win.UltraWinEditors.EditorButton("Browse");
            Infragistics.Win.Appearance appearance41 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton8 = new Infragistics.Win.UltraWinEditors.EditorButton("Remove");
            Infragistics.Win.Appearance appearance42 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton9 = new Infragistics.Win.UltraWinEditors.EditorButton("Browse");
            Infragistics.Win.Appearance appearance44 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton10 = new Infragistics.Win.UltraWinEditors.EditorButton("Remove");
            Infragistics.Win.Appearance appearance51 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance46 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance47 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem1 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem2 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem3 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance48 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance49 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance50 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance53 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance54 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance13 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance7 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance18 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance45 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance52 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinTabControl.UltraTab uTabCtrlDistributorship_BasicInfoPage = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.Appearance appearance25 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinTabControl.UltraTab uTabCtrlDistributorship_AddressPage = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.Appearance appearance26 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinTabControl.UltraTab uTabCtrlDistributorship_DocumentInfoPage = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.Appearance appearance32 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinTabControl.UltraTab uTabCtrlDistributorship_BankingPage = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.Appearance appearance34 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinTabControl.UltraTab uTabCtrlDistributorship_CreditLimitPage = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.Appearance appearance36 = new Infragistics.Win.Appearance();
            this.ultraTabPageControl1 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
            this.ultraGroupBox4 = new Infragistics.Win.Misc.UltraGroupBox();
            this.ultraLabel19 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtEmail = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel17 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtMobileNo = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel16 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtRepresentativeType = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel15 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtRepresentativeName = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraGroupBox5 = new Infragistics.Win.Misc.UltraGroupBox();
            this.ultraLabel175 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel174 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel5 = new Infragistics.Win.Misc.UltraLabel();
            this.uCmbJNR = new Infragistics.Win.UltraWinEditors.UltraComboEditor();
            this.uCmbSNR = new Infragistics.Win.UltraWinEditors.UltraComboEditor();
            this.uCmbGIC = new Infragistics.Win.UltraWinEditors.UltraComboEditor();
            this.lblUpload = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtOrganizationName = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraTabPageControl2 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
            this.ultraGroupBox2 = new Infragistics.Win.Misc.UltraGroupBox();
            this.uTxtPlantAddressPIN = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel1 = new Infragistics.Win.Misc.UltraLabel();
            this.uCmbPlantAddressState = new Infragistics.Win.UltraWinEditors.UltraComboEditor();
            this.ultraLabel2 = new Infragistics.Win.Misc.UltraLabel();
            this.uCmbPlantAddressDistrict = new Infragistics.Win.UltraWinEditors.UltraComboEditor();
            this.ultraLabel3 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtPlantAddressPO = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel4 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtPlantAddressStreet = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel6 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraGroupBox1 = new Infragistics.Win.Misc.UltraGroupBox();
            this.uTxtPostalAddressPIN = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel11 = new Infragistics.Win.Misc.UltraLabel();
            this.uCmbPostalAddressState = new Infragistics.Win.UltraWinEditors.UltraComboEditor();
            this.ultraLabel10 = new Infragistics.Win.Misc.UltraLabel();
            this.uCmbPostalAddressDistrict = new Infragistics.Win.UltraWinEditors.UltraComboEditor();
            this.ultraLabel9 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtPostalAddressPO = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel8 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtPostalAddressStreet = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel7 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraTabPageControl3 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
            this.ultraGroupBox3 = new Infragistics.Win.Misc.UltraGroupBox();
            this.uTxtBlankChequeFile = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel143 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel139 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtGSTCertificateFile = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel129 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel127 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtPANFile = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel122 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel120 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtPANNo = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uTxtGSTNo = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel24 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel21 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraTabPageControl4 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
            this.ultraGroupBox16 = new Infragistics.Win.Misc.UltraGroupBox();
            this.uOptPrimaryAccountType = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.ultraLabel87 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtPrimaryAccountNo = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel86 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtPrimaryIFSCode = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel85 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtPrimaryBankName = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel84 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtPrimaryBranchNameWithAddress = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel83 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraTabPageControl5 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
            this.ultraGroupBox19 = new Infragistics.Win.Misc.UltraGroupBox();
            this.uTxtRequesterJustification = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uTxtRequiredCreditLimit = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uTxtProposedBusinessVolume = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel186 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel187 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel188 = new Infragistics.Win.Misc.UltraLabel();
            this.uPanelBottom = new Infragistics.Win.Misc.UltraPanel();
            this.uBtnRejectionReason = new Infragistics.Win.Misc.UltraButton();
            this.uBtnHelp = new Infragistics.Win.Misc.UltraButton();
            this.uBtnSaveAsDraft = new Infragistics.Win.Misc.UltraButton();
            this.uBtnSendForApproval = new Infragistics.Win.Misc.UltraButton();
            this.uBtnClose = new Infragistics.Win.Misc.UltraButton();
            this.uTabCtrlDistributorship = new Infragistics.Win.UltraWinTabControl.UltraTabControl();
            this.ultraTabSharedControlsPage1 = new Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage();
            this.ultraTabPageControl1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox4)).BeginInit();
            this.ultraGroupBox4.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox5)).BeginInit();
            this.ultraGroupBox5.SuspendLayout();
            this.ultraTabPageControl2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox2)).BeginInit();
            this.ultraGroupBox2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox1)).BeginInit();
            this.ultraGroupBox1.SuspendLayout();
            this.ultraTabPageControl3.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox3)).BeginInit();
            this.ultraGroupBox3.SuspendLayout();
            this.ultraTabPageControl4.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox16)).BeginInit();
            this.ultraGroupBox16.SuspendLayout();
            this.ultraTabPageControl5.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox19)).BeginInit();
            this.ultraGroupBox19.SuspendLayout();
            this.uPanelBottom.ClientArea.SuspendLayout();
            this.uPanelBottom.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtEmail)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtMobileNo)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtRepresentativeType)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtRepresentativeName)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbJNR)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbSNR)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbGIC)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtOrganizationName)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPlantAddressPIN)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbPlantAddressState)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbPlantAddressDistrict)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPlantAddressPO)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPlantAddressStreet)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressPIN)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbPostalAddressState)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbPostalAddressDistrict)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressPO)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressStreet)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtBlankChequeFile)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtGSTCertificateFile)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPANFile)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPANNo)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtGSTNo)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptPrimaryAccountType)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryAccountNo)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryIFSCode)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryBankName)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryBranchNameWithAddress)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtRequesterJustification)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtRequiredCreditLimit)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtProposedBusinessVolume)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTabCtrlDistributorship)).BeginInit();
            this.uTabCtrlDistributorship.SuspendLayout();
            this.SuspendLayout();
            // 
            // uTabCtrlDistributorship_BasicInfoPage
            // 
            appearance25.TextHAlignAsString = "Left";
            uTabCtrlDistributorship_BasicInfoPage.Appearance = appearance25;
            uTabCtrlDistributorship_BasicInfoPage.TabPage = this.ultraTabPageControl1;
            uTabCtrlDistributorship_BasicInfoPage.Text = "Basic Information";
            // 
            // ultraTabPageControl1
            // 
            this.ultraTabPageControl1.Controls.Add(this.ultraGroupBox4);
            this.ultraTabPageControl1.Controls.Add(this.ultraGroupBox5);
            this.ultraTabPageControl1.Location = new System.Drawing.Point(137, 1);
            this.ultraTabPageControl1.Name = "ultraTabPageControl1";
            this.ultraTabPageControl1.Size = new System.Drawing.Size(482, 306);
            // 
            // ultraGroupBox4
            // 
            this.ultraGroupBox4.Controls.Add(this.ultraLabel19);
            this.ultraGroupBox4.Controls.Add(this.uTxtEmail);
            this.ultraGroupBox4.Controls.Add(this.ultraLabel17);
            this.ultraGroupBox4.Controls.Add(this.uTxtMobileNo);
            this.ultraGroupBox4.Controls.Add(this.ultraLabel16);
            this.ultraGroupBox4.Controls.Add(this.uTxtRepresentativeType);
            this.ultraGroupBox4.Controls.Add(this.ultraLabel15);
            this.ultraGroupBox4.Controls.Add(this.uTxtRepresentativeName);
            this.ultraGroupBox4.Location = new System.Drawing.Point(10, 158);
            this.ultraGroupBox4.Name = "ultraGroupBox4";
            this.ultraGroupBox4.Size = new System.Drawing.Size(464, 140);
            this.ultraGroupBox4.TabIndex = 1;
            this.ultraGroupBox4.Text = "Contact Person";
            // 
            // ultraLabel19
            // 
            this.ultraLabel19.AutoSize = true;
            this.ultraLabel19.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel19.Location = new System.Drawing.Point(233, 83);
            this.ultraLabel19.Name = "ultraLabel19";
            this.ultraLabel19.Size = new System.Drawing.Size(62, 16);
            this.ultraLabel19.TabIndex = 17;
            this.ultraLabel19.Text = "Email ID*: ";
            // 
            // uTxtEmail
            // 
            this.uTxtEmail.Location = new System.Drawing.Point(245, 102);
            this.uTxtEmail.Name = "uTxtEmail";
            this.uTxtEmail.Size = new System.Drawing.Size(200, 23);
            this.uTxtEmail.TabIndex = 3;
            // 
            // ultraLabel17
            // 
            this.ultraLabel17.AutoSize = true;
            this.ultraLabel17.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel17.Location = new System.Drawing.Point(14, 83);
            this.ultraLabel17.Name = "ultraLabel17";
            this.ultraLabel17.Size = new System.Drawing.Size(70, 16);
            this.ultraLabel17.TabIndex = 13;
            this.ultraLabel17.Text = "Mobile No*:";
            // 
            // uTxtMobileNo
            // 
            this.uTxtMobileNo.Location = new System.Drawing.Point(27, 102);
            this.uTxtMobileNo.MaxLength = 10;
            this.uTxtMobileNo.Name = "uTxtMobileNo";
            this.uTxtMobileNo.Size = new System.Drawing.Size(200, 23);
            this.uTxtMobileNo.TabIndex = 2;
            // 
            // ultraLabel16
            // 
            this.ultraLabel16.AutoSize = true;
            this.ultraLabel16.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel16.Location = new System.Drawing.Point(233, 27);
            this.ultraLabel16.Name = "ultraLabel16";
            this.ultraLabel16.Size = new System.Drawing.Size(73, 16);
            this.ultraLabel16.TabIndex = 11;
            this.ultraLabel16.Text = "Designation:";
            // 
            // uTxtRepresentativeType
            // 
            this.uTxtRepresentativeType.Location = new System.Drawing.Point(245, 46);
            this.uTxtRepresentativeType.MaxLength = 11;
            this.uTxtRepresentativeType.Name = "uTxtRepresentativeType";
            this.uTxtRepresentativeType.Size = new System.Drawing.Size(197, 23);
            this.uTxtRepresentativeType.TabIndex = 1;
            // 
            // ultraLabel15
            // 
            this.ultraLabel15.AutoSize = true;
            this.ultraLabel15.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel15.Location = new System.Drawing.Point(14, 27);
            this.ultraLabel15.Name = "ultraLabel15";
            this.ultraLabel15.Size = new System.Drawing.Size(40, 16);
            this.ultraLabel15.TabIndex = 9;
            this.ultraLabel15.Text = "Name:";
            // 
            // uTxtRepresentativeName
            // 
            this.uTxtRepresentativeName.Location = new System.Drawing.Point(27, 46);
            this.uTxtRepresentativeName.MaxLength = 11;
            this.uTxtRepresentativeName.Name = "uTxtRepresentativeName";
            this.uTxtRepresentativeName.Size = new System.Drawing.Size(200, 23);
            this.uTxtRepresentativeName.TabIndex = 0;
            // 
            // ultraGroupBox5
            // 
            this.ultraGroupBox5.Controls.Add(this.ultraLabel175);
            this.ultraGroupBox5.Controls.Add(this.ultraLabel174);
            this.ultraGroupBox5.Controls.Add(this.ultraLabel5);
            this.ultraGroupBox5.Controls.Add(this.uCmbJNR);
            this.ultraGroupBox5.Controls.Add(this.uCmbSNR);
            this.ultraGroupBox5.Controls.Add(this.uCmbGIC);
            this.ultraGroupBox5.Controls.Add(this.lblUpload);
            this.ultraGroupBox5.Controls.Add(this.uTxtOrganizationName);
            this.ultraGroupBox5.Location = new System.Drawing.Point(10, 10);
            this.ultraGroupBox5.Name = "ultraGroupBox5";
            this.ultraGroupBox5.Size = new System.Drawing.Size(464, 140);
            this.ultraGroupBox5.TabIndex = 0;
            this.ultraGroupBox5.Text = "Baisc Information";
            // 
            // ultraLabel175
            // 
            this.ultraLabel175.AutoSize = true;
            this.ultraLabel175.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel175.Location = new System.Drawing.Point(7, 110);
            this.ultraLabel175.Name = "ultraLabel175";
            this.ultraLabel175.Size = new System.Drawing.Size(93, 16);
            this.ultraLabel175.TabIndex = 57;
            this.ultraLabel175.Text = "Junior Executive";
            // 
            // ultraLabel174
            // 
            this.ultraLabel174.AutoSize = true;
            this.ultraLabel174.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel174.Location = new System.Drawing.Point(5, 81);
            this.ultraLabel174.Name = "ultraLabel174";
            this.ultraLabel174.Size = new System.Drawing.Size(94, 16);
            this.ultraLabel174.TabIndex = 56;
            this.ultraLabel174.Text = "Senior Executive";
            // 
            // ultraLabel5
            // 
            this.ultraLabel5.AutoSize = true;
            this.ultraLabel5.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel5.Location = new System.Drawing.Point(7, 52);
            this.ultraLabel5.Name = "ultraLabel5";
            this.ultraLabel5.Size = new System.Drawing.Size(90, 16);
            this.ultraLabel5.TabIndex = 55;
            this.ultraLabel5.Text = "Group Incharge";
            // 
            // uCmbJNR
            // 
            this.uCmbJNR.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList;
            this.uCmbJNR.Location = new System.Drawing.Point(164, 106);
            this.uCmbJNR.Name = "uCmbJNR";
            this.uCmbJNR.Size = new System.Drawing.Size(233, 23);
            this.uCmbJNR.TabIndex = 3;
            // 
            // uCmbSNR
            // 
            this.uCmbSNR.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList;
            this.uCmbSNR.Location = new System.Drawing.Point(164, 77);
            this.uCmbSNR.Name = "uCmbSNR";
            this.uCmbSNR.Size = new System.Drawing.Size(233, 23);
            this.uCmbSNR.TabIndex = 2;
            this.uCmbSNR.ValueChanged += new System.EventHandler(this.uCmbSNR_ValueChanged);
            // 
            // uCmbGIC
            // 
            this.uCmbGIC.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList;
            this.uCmbGIC.Location = new System.Drawing.Point(164, 48);
            this.uCmbGIC.Name = "uCmbGIC";
            this.uCmbGIC.Size = new System.Drawing.Size(233, 23);
            this.uCmbGIC.TabIndex = 1;
            this.uCmbGIC.ValueChanged += new System.EventHandler(this.uCmbGIC_ValueChanged);
            // 
            // lblUpload
            // 
            appearance10.BackColor = System.Drawing.Color.Transparent;
            this.lblUpload.Appearance = appearance10;
            this.lblUpload.AutoSize = true;
            this.lblUpload.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblUpload.Location = new System.Drawing.Point(7, 23);
            this.lblUpload.Name = "lblUpload";
            this.lblUpload.Size = new System.Drawing.Size(151, 16);
            this.lblUpload.TabIndex = 39;
            this.lblUpload.Text = "Name of the Organization*";
            // 
            // uTxtOrganizationName
            // 
            this.uTxtOrganizationName.Location = new System.Drawing.Point(164, 19);
            this.uTxtOrganizationName.Name = "uTxtOrganizationName";
            this.uTxtOrganizationName.Size = new System.Drawing.Size(279, 23);
            this.uTxtOrganizationName.TabIndex = 0;
            // 
            // ultraTabPageControl2
            // 
            this.ultraTabPageControl2.Controls.Add(this.ultraGroupBox2);
            this.ultraTabPageControl2.Controls.Add(this.ultraGroupBox1);
            this.ultraTabPageControl2.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabPageControl2.Name = "ultraTabPageControl2";
            this.ultraTabPageControl2.Size = new System.Drawing.Size(482, 306);
            // 
            // ultraGroupBox2
            // 
            this.ultraGroupBox2.Controls.Add(this.uTxtPlantAddressPIN);
            this.ultraGroupBox2.Controls.Add(this.ultraLabel1);
            this.ultraGroupBox2.Controls.Add(this.uCmbPlantAddressState);
            this.ultraGroupBox2.Controls.Add(this.ultraLabel2);
            this.ultraGroupBox2.Controls.Add(this.uCmbPlantAddressDistrict);
            this.ultraGroupBox2.Controls.Add(this.ultraLabel3);
            this.ultraGroupBox2.Controls.Add(this.uTxtPlantAddressPO);
            this.ultraGroupBox2.Controls.Add(this.ultraLabel4);
            this.ultraGroupBox2.Controls.Add(this.uTxtPlantAddressStreet);
            this.ultraGroupBox2.Controls.Add(this.ultraLabel6);
            this.ultraGroupBox2.Location = new System.Drawing.Point(10, 153);
            this.ultraGroupBox2.Name = "ultraGroupBox2";
            this.ultraGroupBox2.Size = new System.Drawing.Size(464, 134);
            this.ultraGroupBox2.TabIndex = 0;
            this.ultraGroupBox2.Text = "Plant Address *";
            // 
            // uTxtPlantAddressPIN
            // 
            this.uTxtPlantAddressPIN.Location = new System.Drawing.Point(281, 102);
            this.uTxtPlantAddressPIN.MaxLength = 6;
            this.uTxtPlantAddressPIN.Name = "uTxtPlantAddressPIN";
            this.uTxtPlantAddressPIN.Size = new System.Drawing.Size(162, 23);
            this.uTxtPlantAddressPIN.TabIndex = 4;
            // 
            // ultraLabel1
            // 
            this.ultraLabel1.AutoSize = true;
            this.ultraLabel1.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel1.Location = new System.Drawing.Point(245, 106);
            this.ultraLabel1.Name = "ultraLabel1";
            this.ultraLabel1.Size = new System.Drawing.Size(29, 16);
            this.ultraLabel1.TabIndex = 14;
            this.ultraLabel1.Text = "PIN: ";
            // 
            // uCmbPlantAddressState
            // 
            this.uCmbPlantAddressState.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList;
            this.uCmbPlantAddressState.Location = new System.Drawing.Point(54, 101);
            this.uCmbPlantAddressState.Name = "uCmbPlantAddressState";
            this.uCmbPlantAddressState.Size = new System.Drawing.Size(162, 23);
            this.uCmbPlantAddressState.TabIndex = 3;
            // 
            // ultraLabel2
            // 
            this.ultraLabel2.AutoSize = true;
            this.ultraLabel2.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel2.Location = new System.Drawing.Point(7, 105);
            this.ultraLabel2.Name = "ultraLabel2";
            this.ultraLabel2.Size = new System.Drawing.Size(37, 16);
            this.ultraLabel2.TabIndex = 12;
            this.ultraLabel2.Text = "State: ";
            // 
            // uCmbPlantAddressDistrict
            // 
            this.uCmbPlantAddressDistrict.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList;
            this.uCmbPlantAddressDistrict.Location = new System.Drawing.Point(281, 73);
            this.uCmbPlantAddressDistrict.Name = "uCmbPlantAddressDistrict";
            this.uCmbPlantAddressDistrict.Size = new System.Drawing.Size(162, 23);
            this.uCmbPlantAddressDistrict.TabIndex = 2;
            this.uCmbPlantAddressDistrict.ValueChanged += new System.EventHandler(this.uCmbPlantAddressDistrict_ValueChanged);
            // 
            // ultraLabel3
            // 
            this.ultraLabel3.AutoSize = true;
            this.ultraLabel3.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel3.Location = new System.Drawing.Point(228, 77);
            this.ultraLabel3.Name = "ultraLabel3";
            this.ultraLabel3.Size = new System.Drawing.Size(47, 16);
            this.ultraLabel3.TabIndex = 9;
            this.ultraLabel3.Text = "District: ";
            // 
            // uTxtPlantAddressPO
            // 
            this.uTxtPlantAddressPO.Location = new System.Drawing.Point(54, 72);
            this.uTxtPlantAddressPO.Name = "uTxtPlantAddressPO";
            this.uTxtPlantAddressPO.Size = new System.Drawing.Size(162, 23);
            this.uTxtPlantAddressPO.TabIndex = 1;
            // 
            // ultraLabel4
            // 
            this.ultraLabel4.AutoSize = true;
            this.ultraLabel4.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel4.Location = new System.Drawing.Point(7, 76);
            this.ultraLabel4.Name = "ultraLabel4";
            this.ultraLabel4.Size = new System.Drawing.Size(32, 16);
            this.ultraLabel4.TabIndex = 7;
            this.ultraLabel4.Text = "P.O.: ";
            // 
            // uTxtPlantAddressStreet
            // 
            this.uTxtPlantAddressStreet.Location = new System.Drawing.Point(93, 21);
            this.uTxtPlantAddressStreet.Multiline = true;
            this.uTxtPlantAddressStreet.Name = "uTxtPlantAddressStreet";
            this.uTxtPlantAddressStreet.Size = new System.Drawing.Size(350, 46);
            this.uTxtPlantAddressStreet.TabIndex = 0;
            // 
            // ultraLabel6
            // 
            this.ultraLabel6.AutoSize = true;
            this.ultraLabel6.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel6.Location = new System.Drawing.Point(7, 21);
            this.ultraLabel6.Name = "ultraLabel6";
            this.ultraLabel6.Size = new System.Drawing.Size(77, 16);
            this.ultraLabel6.TabIndex = 5;
            this.ultraLabel6.Text = "Street Name: ";
            // 
            // ultraGroupBox1
            // 
            this.ultraGroupBox1.Controls.Add(this.uTxtPostalAddressPIN);
            this.ultraGroupBox1.Controls.Add(this.ultraLabel11);
            this.ultraGroupBox1.Controls.Add(this.uCmbPostalAddressState);
            this.ultraGroupBox1.Controls.Add(this.ultraLabel10);
            this.ultraGroupBox1.Controls.Add(this.uCmbPostalAddressDistrict);
            this.ultraGroupBox1.Controls.Add(this.ultraLabel9);
            this.ultraGroupBox1.Controls.Add(this.uTxtPostalAddressPO);
            this.ultraGroupBox1.Controls.Add(this.ultraLabel8);
            this.ultraGroupBox1.Controls.Add(this.uTxtPostalAddressStreet);
            this.ultraGroupBox1.Controls.Add(this.ultraLabel7);
            this.ultraGroupBox1.Location = new System.Drawing.Point(10, 10);
            this.ultraGroupBox1.Name = "ultraGroupBox1";
            this.ultraGroupBox1.Size = new System.Drawing.Size(464, 134);
            this.ultraGroupBox1.TabIndex = 0;
            this.ultraGroupBox1.Text = "Communication Address *";
            // 
            // uTxtPostalAddressPIN
            // 
            this.uTxtPostalAddressPIN.Location = new System.Drawing.Point(281, 102);
            this.uTxtPostalAddressPIN.MaxLength = 6;
            this.uTxtPostalAddressPIN.Name = "uTxtPostalAddressPIN";
            this.uTxtPostalAddressPIN.Size = new System.Drawing.Size(162, 23);
            this.uTxtPostalAddressPIN.TabIndex = 4;
            // 
            // ultraLabel11
            // 
            this.ultraLabel11.AutoSize = true;
            this.ultraLabel11.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel11.Location = new System.Drawing.Point(245, 106);
            this.ultraLabel11.Name = "ultraLabel11";
            this.ultraLabel11.Size = new System.Drawing.Size(29, 16);
            this.ultraLabel11.TabIndex = 14;
            this.ultraLabel11.Text = "PIN: ";
            // 
            // uCmbPostalAddressState
            // 
            this.uCmbPostalAddressState.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList;
            this.uCmbPostalAddressState.Location = new System.Drawing.Point(54, 101);
            this.uCmbPostalAddressState.Name = "uCmbPostalAddressState";
            this.uCmbPostalAddressState.Size = new System.Drawing.Size(162, 23);
            this.uCmbPostalAddressState.TabIndex = 3;
            // 
            // ultraLabel10
            // 
            this.ultraLabel10.AutoSize = true;
            this.ultraLabel10.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel10.Location = new System.Drawing.Point(7, 105);
            this.ultraLabel10.Name = "ultraLabel10";
            this.ultraLabel10.Size = new System.Drawing.Size(37, 16);
            this.ultraLabel10.TabIndex = 12;
            this.ultraLabel10.Text = "State: ";
            // 
            // uCmbPostalAddressDistrict
            // 
            this.uCmbPostalAddressDistrict.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList;
            this.uCmbPostalAddressDistrict.Location = new System.Drawing.Point(281, 73);
            this.uCmbPostalAddressDistrict.Name = "uCmbPostalAddressDistrict";
            this.uCmbPostalAddressDistrict.Size = new System.Drawing.Size(162, 23);
            this.uCmbPostalAddressDistrict.TabIndex = 2;
            this.uCmbPostalAddressDistrict.ValueChanged += new System.EventHandler(this.uCmbPostalAddressDistrict_ValueChanged);
            // 
            // ultraLabel9
            // 
            this.ultraLabel9.AutoSize = true;
            this.ultraLabel9.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel9.Location = new System.Drawing.Point(228, 77);
            this.ultraLabel9.Name = "ultraLabel9";
            this.ultraLabel9.Size = new System.Drawing.Size(47, 16);
            this.ultraLabel9.TabIndex = 9;
            this.ultraLabel9.Text = "District: ";
            // 
            // uTxtPostalAddressPO
            // 
            this.uTxtPostalAddressPO.Location = new System.Drawing.Point(54, 72);
            this.uTxtPostalAddressPO.Name = "uTxtPostalAddressPO";
            this.uTxtPostalAddressPO.Size = new System.Drawing.Size(162, 23);
            this.uTxtPostalAddressPO.TabIndex = 1;
            // 
            // ultraLabel8
            // 
            this.ultraLabel8.AutoSize = true;
            this.ultraLabel8.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel8.Location = new System.Drawing.Point(7, 76);
            this.ultraLabel8.Name = "ultraLabel8";
            this.ultraLabel8.Size = new System.Drawing.Size(32, 16);
            this.ultraLabel8.TabIndex = 7;
            this.ultraLabel8.Text = "P.O.: ";
            // 
            // uTxtPostalAddressStreet
            // 
            this.uTxtPostalAddressStreet.Location = new System.Drawing.Point(93, 21);
            this.uTxtPostalAddressStreet.Multiline = true;
            this.uTxtPostalAddressStreet.Name = "uTxtPostalAddressStreet";
            this.uTxtPostalAddressStreet.Size = new System.Drawing.Size(350, 46);
            this.uTxtPostalAddressStreet.TabIndex = 0;
            // 
            // ultraLabel7
            // 
            this.ultraLabel7.AutoSize = true;
            this.ultraLabel7.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel7.Location = new System.Drawing.Point(7, 21);
            this.ultraLabel7.Name = "ultraLabel7";
            this.ultraLabel7.Size = new System.Drawing.Size(77, 16);
            this.ultraLabel7.TabIndex = 5;
            this.ultraLabel7.Text = "Street Name: ";
            // 
            // ultraTabPageControl3
            // 
            this.ultraTabPageControl3.Controls.Add(this.ultraGroupBox3);
            this.ultraTabPageControl3.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabPageControl3.Name = "ultraTabPageControl3";
            this.ultraTabPageControl3.Size = new System.Drawing.Size(482, 306);
            // 
            // ultraGroupBox3
            // 
            this.ultraGroupBox3.Controls.Add(this.uTxtBlankChequeFile);
            this.ultraGroupBox3.Controls.Add(this.ultraLabel143);
            this.ultraGroupBox3.Controls.Add(this.ultraLabel139);
            this.ultraGroupBox3.Controls.Add(this.uTxtGSTCertificateFile);
            this.ultraGroupBox3.Controls.Add(this.ultraLabel129);
            this.ultraGroupBox3.Controls.Add(this.ultraLabel127);
            this.ultraGroupBox3.Controls.Add(this.uTxtPANFile);
            this.ultraGroupBox3.Controls.Add(this.ultraLabel122);
            this.ultraGroupBox3.Controls.Add(this.ultraLabel120);
            this.ultraGroupBox3.Controls.Add(this.uTxtPANNo);
            this.ultraGroupBox3.Controls.Add(this.uTxtGSTNo);
            this.ultraGroupBox3.Controls.Add(this.ultraLabel24);
            this.ultraGroupBox3.Controls.Add(this.ultraLabel21);
            this.ultraGroupBox3.Location = new System.Drawing.Point(10, 10);
            this.ultraGroupBox3.Name = "ultraGroupBox3";
            this.ultraGroupBox3.Size = new System.Drawing.Size(445, 255);
            this.ultraGroupBox3.TabIndex = 0;
            this.ultraGroupBox3.Text = "Document Information";
            // 
            // uTxtBlankChequeFile
            // 
            appearance39.Image = global::CMS.Properties.Resources.open_folder;
            editorButton2.Appearance = appearance39;
            editorButton2.Key = "Browse";
            appearance40.Image = global::CMS.Properties.Resources.Reject;
            editorButton3.Appearance = appearance40;
            editorButton3.Key = "Remove";
            this.uTxtBlankChequeFile.ButtonsRight.Add(editorButton2);
            this.uTxtBlankChequeFile.ButtonsRight.Add(editorButton3);
            this.uTxtBlankChequeFile.Location = new System.Drawing.Point(123, 219);
            this.uTxtBlankChequeFile.Name = "uTxtBlankChequeFile";
            this.uTxtBlankChequeFile.ReadOnly = true;
            this.uTxtBlankChequeFile.Size = new System.Drawing.Size(197, 23);
            this.uTxtBlankChequeFile.TabIndex = 4;
            this.uTxtBlankChequeFile.Tag = "NB_CANCELLED_CHEQUE";
            this.uTxtBlankChequeFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);
            // 
            // ultraLabel143
            // 
            this.ultraLabel143.AutoSize = true;
            this.ultraLabel143.Location = new System.Drawing.Point(74, 223);
            this.ultraLabel143.Name = "ultraLabel143";
            this.ultraLabel143.Size = new System.Drawing.Size(42, 16);
            this.ultraLabel143.TabIndex = 129;
            this.ultraLabel143.Text = "Upload";
            // 
            // ultraLabel139
            // 
            this.ultraLabel139.AutoSize = true;
            this.ultraLabel139.Location = new System.Drawing.Point(15, 199);
            this.ultraLabel139.Name = "ultraLabel139";
            this.ultraLabel139.Size = new System.Drawing.Size(132, 16);
            this.ultraLabel139.TabIndex = 130;
            this.ultraLabel139.Text = "Cancel Cheque of Party";
            // 
            // uTxtGSTCertificateFile
            // 
            appearance41.Image = global::CMS.Properties.Resources.open_folder;
            editorButton7.Appearance = appearance41;
            editorButton7.Key = "Browse";
            appearance42.Image = global::CMS.Properties.Resources.Reject;
            editorButton8.Appearance = appearance42;
            editorButton8.Key = "Remove";
            this.uTxtGSTCertificateFile.ButtonsRight.Add(editorButton7);
            this.uTxtGSTCertificateFile.ButtonsRight.Add(editorButton8);
            this.uTxtGSTCertificateFile.Location = new System.Drawing.Point(122, 159);
            this.uTxtGSTCertificateFile.Name = "uTxtGSTCertificateFile";
            this.uTxtGSTCertificateFile.ReadOnly = true;
            this.uTxtGSTCertificateFile.Size = new System.Drawing.Size(198, 23);
            this.uTxtGSTCertificateFile.TabIndex = 3;
            this.uTxtGSTCertificateFile.Tag = "GST_CERTIFICATE";
            this.uTxtGSTCertificateFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);
            // 
            // ultraLabel129
            // 
            this.ultraLabel129.AutoSize = true;
            this.ultraLabel129.Location = new System.Drawing.Point(74, 162);
            this.ultraLabel129.Name = "ultraLabel129";
            this.ultraLabel129.Size = new System.Drawing.Size(42, 16);
            this.ultraLabel129.TabIndex = 126;
            this.ultraLabel129.Text = "Upload";
            // 
            // ultraLabel127
            // 
            this.ultraLabel127.AutoSize = true;
            this.ultraLabel127.Location = new System.Drawing.Point(15, 136);
            this.ultraLabel127.Name = "ultraLabel127";
            this.ultraLabel127.Size = new System.Drawing.Size(170, 16);
            this.ultraLabel127.TabIndex = 127;
            this.ultraLabel127.Text = "Signed copy of GST Certiﬁcate";
            // 
            // uTxtPANFile
            // 
            appearance44.Image = global::CMS.Properties.Resources.open_folder;
            editorButton9.Appearance = appearance44;
            editorButton9.Key = "Browse";
            appearance51.Image = global::CMS.Properties.Resources.Reject;
            editorButton10.Appearance = appearance51;
            editorButton10.Key = "Remove";
            this.uTxtPANFile.ButtonsRight.Add(editorButton9);
            this.uTxtPANFile.ButtonsRight.Add(editorButton10);
            this.uTxtPANFile.Location = new System.Drawing.Point(122, 64);
            this.uTxtPANFile.Name = "uTxtPANFile";
            this.uTxtPANFile.ReadOnly = true;
            this.uTxtPANFile.Size = new System.Drawing.Size(198, 23);
            this.uTxtPANFile.TabIndex = 1;
            this.uTxtPANFile.Tag = "PAN";
            this.uTxtPANFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);
            // 
            // ultraLabel122
            // 
            this.ultraLabel122.AutoSize = true;
            this.ultraLabel122.Location = new System.Drawing.Point(74, 67);
            this.ultraLabel122.Name = "ultraLabel122";
            this.ultraLabel122.Size = new System.Drawing.Size(42, 16);
            this.ultraLabel122.TabIndex = 123;
            this.ultraLabel122.Text = "Upload";
            // 
            // ultraLabel120
            // 
            this.ultraLabel120.AutoSize = true;
            this.ultraLabel120.Location = new System.Drawing.Point(14, 44);
            this.ultraLabel120.Name = "ultraLabel120";
            this.ultraLabel120.Size = new System.Drawing.Size(111, 16);
            this.ultraLabel120.TabIndex = 124;
            this.ultraLabel120.Text = "Signed copy of PAN";
            // 
            // uTxtPANNo
            // 
            this.uTxtPANNo.Location = new System.Drawing.Point(122, 17);
            this.uTxtPANNo.MaxLength = 10;
            this.uTxtPANNo.Name = "uTxtPANNo";
            this.uTxtPANNo.Size = new System.Drawing.Size(198, 23);
            this.uTxtPANNo.TabIndex = 0;
            // 
            // uTxtGSTNo
            // 
            this.uTxtGSTNo.Location = new System.Drawing.Point(122, 104);
            this.uTxtGSTNo.Name = "uTxtGSTNo";
            this.uTxtGSTNo.Size = new System.Drawing.Size(198, 23);
            this.uTxtGSTNo.TabIndex = 2;
            // 
            // ultraLabel24
            // 
            appearance46.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel24.Appearance = appearance46;
            this.ultraLabel24.AutoSize = true;
            this.ultraLabel24.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel24.Location = new System.Drawing.Point(50, 108);
            this.ultraLabel24.Name = "ultraLabel24";
            this.ultraLabel24.Size = new System.Drawing.Size(57, 16);
            this.ultraLabel24.TabIndex = 120;
            this.ultraLabel24.Text = "GST No*: ";
            // 
            // ultraLabel21
            // 
            appearance47.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel21.Appearance = appearance47;
            this.ultraLabel21.AutoSize = true;
            this.ultraLabel21.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel21.Location = new System.Drawing.Point(50, 21);
            this.ultraLabel21.Name = "ultraLabel21";
            this.ultraLabel21.Size = new System.Drawing.Size(57, 16);
            this.ultraLabel21.TabIndex = 119;
            this.ultraLabel21.Text = "PAN No*: ";
            // 
            // ultraTabPageControl4
            // 
            this.ultraTabPageControl4.Controls.Add(this.ultraGroupBox16);
            this.ultraTabPageControl4.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabPageControl4.Name = "ultraTabPageControl4";
            this.ultraTabPageControl4.Size = new System.Drawing.Size(482, 306);
            // 
            // ultraGroupBox16
            // 
            this.ultraGroupBox16.Controls.Add(this.uOptPrimaryAccountType);
            this.ultraGroupBox16.Controls.Add(this.ultraLabel87);
            this.ultraGroupBox16.Controls.Add(this.uTxtPrimaryAccountNo);
            this.ultraGroupBox16.Controls.Add(this.ultraLabel86);
            this.ultraGroupBox16.Controls.Add(this.uTxtPrimaryIFSCode);
            this.ultraGroupBox16.Controls.Add(this.ultraLabel85);
            this.ultraGroupBox16.Controls.Add(this.uTxtPrimaryBankName);
            this.ultraGroupBox16.Controls.Add(this.ultraLabel84);
            this.ultraGroupBox16.Controls.Add(this.uTxtPrimaryBranchNameWithAddress);
            this.ultraGroupBox16.Controls.Add(this.ultraLabel83);
            this.ultraGroupBox16.Location = new System.Drawing.Point(10, 10);
            this.ultraGroupBox16.Name = "ultraGroupBox16";
            this.ultraGroupBox16.Size = new System.Drawing.Size(465, 219);
            this.ultraGroupBox16.TabIndex = 0;
            this.ultraGroupBox16.Text = "Primary Bank Account of Business*";
            // 
            // uOptPrimaryAccountType
            // 
            this.uOptPrimaryAccountType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem1.DataValue = "Savings";
            valueListItem1.DisplayText = "Savings";
            valueListItem2.DataValue = "Current";
            valueListItem2.DisplayText = "Current";
            valueListItem3.DataValue = "OD";
            valueListItem3.DisplayText = "OD";
            this.uOptPrimaryAccountType.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem1,
            valueListItem2,
            valueListItem3});
            this.uOptPrimaryAccountType.ItemSpacingHorizontal = 10;
            this.uOptPrimaryAccountType.Location = new System.Drawing.Point(117, 188);
            this.uOptPrimaryAccountType.Name = "uOptPrimaryAccountType";
            this.uOptPrimaryAccountType.Size = new System.Drawing.Size(186, 17);
            this.uOptPrimaryAccountType.TabIndex = 4;
            // 
            // ultraLabel87
            // 
            appearance48.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel87.Appearance = appearance48;
            this.ultraLabel87.AutoSize = true;
            this.ultraLabel87.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel87.Location = new System.Drawing.Point(8, 188);
            this.ultraLabel87.Name = "ultraLabel87";
            this.ultraLabel87.Size = new System.Drawing.Size(93, 16);
            this.ultraLabel87.TabIndex = 76;
            this.ultraLabel87.Text = "Type of Account";
            // 
            // uTxtPrimaryAccountNo
            // 
            this.uTxtPrimaryAccountNo.Location = new System.Drawing.Point(124, 154);
            this.uTxtPrimaryAccountNo.Name = "uTxtPrimaryAccountNo";
            this.uTxtPrimaryAccountNo.Size = new System.Drawing.Size(186, 23);
            this.uTxtPrimaryAccountNo.TabIndex = 3;
            // 
            // ultraLabel86
            // 
            appearance49.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel86.Appearance = appearance49;
            this.ultraLabel86.AutoSize = true;
            this.ultraLabel86.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel86.Location = new System.Drawing.Point(51, 157);
            this.ultraLabel86.Name = "ultraLabel86";
            this.ultraLabel86.Size = new System.Drawing.Size(67, 16);
            this.ultraLabel86.TabIndex = 74;
            this.ultraLabel86.Text = "Account No";
            // 
            // uTxtPrimaryIFSCode
            // 
            this.uTxtPrimaryIFSCode.Location = new System.Drawing.Point(124, 123);
            this.uTxtPrimaryIFSCode.Name = "uTxtPrimaryIFSCode";
            this.uTxtPrimaryIFSCode.Size = new System.Drawing.Size(186, 23);
            this.uTxtPrimaryIFSCode.TabIndex = 2;
            // 
            // ultraLabel85
            // 
            appearance50.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel85.Appearance = appearance50;
            this.ultraLabel85.AutoSize = true;
            this.ultraLabel85.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel85.Location = new System.Drawing.Point(8, 126);
            this.ultraLabel85.Name = "ultraLabel85";
            this.ultraLabel85.Size = new System.Drawing.Size(110, 16);
            this.ultraLabel85.TabIndex = 72;
            this.ultraLabel85.Text = "IFS Code of Branch";
            // 
            // uTxtPrimaryBankName
            // 
            this.uTxtPrimaryBankName.Location = new System.Drawing.Point(124, 24);
            this.uTxtPrimaryBankName.Name = "uTxtPrimaryBankName";
            this.uTxtPrimaryBankName.Size = new System.Drawing.Size(334, 23);
            this.uTxtPrimaryBankName.TabIndex = 0;
            // 
            // ultraLabel84
            // 
            appearance53.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel84.Appearance = appearance53;
            this.ultraLabel84.AutoSize = true;
            this.ultraLabel84.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel84.Location = new System.Drawing.Point(8, 27);
            this.ultraLabel84.Name = "ultraLabel84";
            this.ultraLabel84.Size = new System.Drawing.Size(103, 16);
            this.ultraLabel84.TabIndex = 70;
            this.ultraLabel84.Text = "Name of the Bank";
            // 
            // uTxtPrimaryBranchNameWithAddress
            // 
            this.uTxtPrimaryBranchNameWithAddress.Location = new System.Drawing.Point(49, 77);
            this.uTxtPrimaryBranchNameWithAddress.Multiline = true;
            this.uTxtPrimaryBranchNameWithAddress.Name = "uTxtPrimaryBranchNameWithAddress";
            this.uTxtPrimaryBranchNameWithAddress.Size = new System.Drawing.Size(409, 38);
            this.uTxtPrimaryBranchNameWithAddress.TabIndex = 1;
            // 
            // ultraLabel83
            // 
            appearance54.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel83.Appearance = appearance54;
            this.ultraLabel83.AutoSize = true;
            this.ultraLabel83.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel83.Location = new System.Drawing.Point(8, 58);
            this.ultraLabel83.Name = "ultraLabel83";
            this.ultraLabel83.Size = new System.Drawing.Size(151, 16);
            this.ultraLabel83.TabIndex = 68;
            this.ultraLabel83.Text = "Name && Address of Branch";
            // 
            // ultraTabPageControl5
            // 
            this.ultraTabPageControl5.Controls.Add(this.ultraGroupBox19);
            this.ultraTabPageControl5.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabPageControl5.Name = "ultraTabPageControl5";
            this.ultraTabPageControl5.Size = new System.Drawing.Size(482, 306);
            // 
            // ultraGroupBox19
            // 
            this.ultraGroupBox19.Controls.Add(this.uTxtRequesterJustification);
            this.ultraGroupBox19.Controls.Add(this.uTxtRequiredCreditLimit);
            this.ultraGroupBox19.Controls.Add(this.uTxtProposedBusinessVolume);
            this.ultraGroupBox19.Controls.Add(this.ultraLabel186);
            this.ultraGroupBox19.Controls.Add(this.ultraLabel187);
            this.ultraGroupBox19.Controls.Add(this.ultraLabel188);
            this.ultraGroupBox19.Location = new System.Drawing.Point(10, 10);
            this.ultraGroupBox19.Name = "ultraGroupBox19";
            this.ultraGroupBox19.Size = new System.Drawing.Size(462, 202);
            this.ultraGroupBox19.TabIndex = 0;
            this.ultraGroupBox19.Text = "Creditlimit Information";
            // 
            // uTxtRequesterJustification
            // 
            this.uTxtRequesterJustification.Location = new System.Drawing.Point(39, 113);
            this.uTxtRequesterJustification.Multiline = true;
            this.uTxtRequesterJustification.Name = "uTxtRequesterJustification";
            this.uTxtRequesterJustification.Size = new System.Drawing.Size(400, 74);
            this.uTxtRequesterJustification.TabIndex = 2;
            // 
            // uTxtRequiredCreditLimit
            // 
            this.uTxtRequiredCreditLimit.Location = new System.Drawing.Point(281, 58);
            this.uTxtRequiredCreditLimit.Name = "uTxtRequiredCreditLimit";
            this.uTxtRequiredCreditLimit.Size = new System.Drawing.Size(158, 23);
            this.uTxtRequiredCreditLimit.TabIndex = 1;
            // 
            // uTxtProposedBusinessVolume
            // 
            this.uTxtProposedBusinessVolume.Location = new System.Drawing.Point(281, 29);
            this.uTxtProposedBusinessVolume.Name = "uTxtProposedBusinessVolume";
            this.uTxtProposedBusinessVolume.Size = new System.Drawing.Size(158, 23);
            this.uTxtProposedBusinessVolume.TabIndex = 0;
            // 
            // ultraLabel186
            // 
            this.ultraLabel186.AutoSize = true;
            this.ultraLabel186.Location = new System.Drawing.Point(15, 91);
            this.ultraLabel186.Name = "ultraLabel186";
            this.ultraLabel186.Size = new System.Drawing.Size(69, 16);
            this.ultraLabel186.TabIndex = 83;
            this.ultraLabel186.Text = "Justification";
            // 
            // ultraLabel187
            // 
            this.ultraLabel187.AutoSize = true;
            this.ultraLabel187.Location = new System.Drawing.Point(106, 62);
            this.ultraLabel187.Name = "ultraLabel187";
            this.ultraLabel187.Size = new System.Drawing.Size(159, 16);
            this.ultraLabel187.TabIndex = 84;
            this.ultraLabel187.Text = "Credit Limit Required (in Rs)";
            // 
            // ultraLabel188
            // 
            this.ultraLabel188.AutoSize = true;
            this.ultraLabel188.Location = new System.Drawing.Point(15, 33);
            this.ultraLabel188.Name = "ultraLabel188";
            this.ultraLabel188.Size = new System.Drawing.Size(250, 16);
            this.ultraLabel188.TabIndex = 85;
            this.ultraLabel188.Text = "Proposed Business Volume for this FY (in Rs)";
            // 
            // uPanelBottom
            // 
            // 
            // uPanelBottom.ClientArea
            // 
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnRejectionReason);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnHelp);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnSaveAsDraft);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnSendForApproval);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnClose);
            this.uPanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.uPanelBottom.Location = new System.Drawing.Point(4, 337);
            this.uPanelBottom.Name = "uPanelBottom";
            this.uPanelBottom.Size = new System.Drawing.Size(622, 30);
            this.uPanelBottom.TabIndex = 1;
            // 
            // uBtnRejectionReason
            // 
            appearance13.Image = global::CMS.Properties.Resources.reason;
            this.uBtnRejectionReason.Appearance = appearance13;
            this.uBtnRejectionReason.Dock = System.Windows.Forms.DockStyle.Left;
            this.uBtnRejectionReason.Location = new System.Drawing.Point(30, 0);
            this.uBtnRejectionReason.Name = "uBtnRejectionReason";
            this.uBtnRejectionReason.Size = new System.Drawing.Size(130, 30);
            this.uBtnRejectionReason.TabIndex = 5;
            this.uBtnRejectionReason.Text = "Rejection Reason";
            this.uBtnRejectionReason.Visible = false;
            this.uBtnRejectionReason.Click += new System.EventHandler(this.uBtnRejectionReason_Click);
            // 
            // uBtnHelp
            // 
            appearance7.Image = global::CMS.Properties.Resources.FAQ;
            appearance7.ImageHAlign = Infragistics.Win.HAlign.Center;
            appearance7.ImageVAlign = Infragistics.Win.VAlign.Middle;
            this.uBtnHelp.Appearance = appearance7;
            this.uBtnHelp.Dock = System.Windows.Forms.DockStyle.Left;
            this.uBtnHelp.Location = new System.Drawing.Point(0, 0);
            this.uBtnHelp.Name = "uBtnHelp";
            this.uBtnHelp.Size = new System.Drawing.Size(30, 30);
            this.uBtnHelp.TabIndex = 4;
            this.uBtnHelp.Click += new System.EventHandler(this.uBtnHelp_Click);
            // 
            // uBtnSaveAsDraft
            // 
            appearance18.Image = global::CMS.Properties.Resources.Save;
            this.uBtnSaveAsDraft.Appearance = appearance18;
            this.uBtnSaveAsDraft.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnSaveAsDraft.Location = new System.Drawing.Point(278, 0);
            this.uBtnSaveAsDraft.Name = "uBtnSaveAsDraft";
            this.uBtnSaveAsDraft.Size = new System.Drawing.Size(119, 30);
            this.uBtnSaveAsDraft.TabIndex = 6;
            this.uBtnSaveAsDraft.Text = "Save As Draft";
            this.uBtnSaveAsDraft.Click += new System.EventHandler(this.uBtnSaveAsDraft_Click);
            // 
            // uBtnSendForApproval
            // 
            appearance45.Image = global::CMS.Properties.Resources.send_for_approval;
            this.uBtnSendForApproval.Appearance = appearance45;
            this.uBtnSendForApproval.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnSendForApproval.Location = new System.Drawing.Point(397, 0);
            this.uBtnSendForApproval.Name = "uBtnSendForApproval";
            this.uBtnSendForApproval.Size = new System.Drawing.Size(150, 30);
            this.uBtnSendForApproval.TabIndex = 7;
            this.uBtnSendForApproval.Text = "Send For Approval";
            this.uBtnSendForApproval.Click += new System.EventHandler(this.uBtnSendForApproval_Click);
            // 
            // uBtnClose
            // 
            appearance52.Image = global::CMS.Properties.Resources.close;
            this.uBtnClose.Appearance = appearance52;
            this.uBtnClose.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnClose.Location = new System.Drawing.Point(547, 0);
            this.uBtnClose.Name = "uBtnClose";
            this.uBtnClose.Size = new System.Drawing.Size(75, 30);
            this.uBtnClose.TabIndex = 8;
            this.uBtnClose.Text = "Close";
            // 
            // uTabCtrlDistributorship
            // 
            this.uTabCtrlDistributorship.Controls.Add(this.ultraTabSharedControlsPage1);
            this.uTabCtrlDistributorship.Controls.Add(this.ultraTabPageControl1);
            this.uTabCtrlDistributorship.Controls.Add(this.ultraTabPageControl2);
            this.uTabCtrlDistributorship.Controls.Add(this.ultraTabPageControl3);
            this.uTabCtrlDistributorship.Controls.Add(this.ultraTabPageControl4);
            this.uTabCtrlDistributorship.Controls.Add(this.ultraTabPageControl5);
            this.uTabCtrlDistributorship.Dock = System.Windows.Forms.DockStyle.Fill;
            this.uTabCtrlDistributorship.Location = new System.Drawing.Point(4, 27);
            this.uTabCtrlDistributorship.Name = "uTabCtrlDistributorship";
            this.uTabCtrlDistributorship.SharedControlsPage = this.ultraTabSharedControlsPage1;
            this.uTabCtrlDistributorship.Size = new System.Drawing.Size(622, 310);
            this.uTabCtrlDistributorship.TabIndex = 0;
            this.uTabCtrlDistributorship.TabOrientation = Infragistics.Win.UltraWinTabs.TabOrientation.LeftTop;
            appearance26.TextHAlignAsString = "Left";
            uTabCtrlDistributorship_AddressPage.Appearance = appearance26;
            uTabCtrlDistributorship_AddressPage.TabPage = this.ultraTabPageControl2;
            uTabCtrlDistributorship_AddressPage.Text = "Address Information";
            appearance32.TextHAlignAsString = "Left";
            uTabCtrlDistributorship_DocumentInfoPage.Appearance = appearance32;
            uTabCtrlDistributorship_DocumentInfoPage.TabPage = this.ultraTabPageControl3;
            uTabCtrlDistributorship_DocumentInfoPage.Text = "Document Information";
            appearance34.TextHAlignAsString = "Left";
            uTabCtrlDistributorship_BankingPage.Appearance = appearance34;
            uTabCtrlDistributorship_BankingPage.TabPage = this.ultraTabPageControl4;
            uTabCtrlDistributorship_BankingPage.Text = "Banking Information";
            appearance36.TextHAlignAsString = "Left";
            uTabCtrlDistributorship_CreditLimitPage.Appearance = appearance36;
            uTabCtrlDistributorship_CreditLimitPage.TabPage = this.ultraTabPageControl5;
            uTabCtrlDistributorship_CreditLimitPage.Text = "Creditlimit Information";
            this.uTabCtrlDistributorship.Tabs.AddRange(new Infragistics.Win.UltraWinTabControl.UltraTab[] {
            uTabCtrlDistributorship_BasicInfoPage,
            uTabCtrlDistributorship_AddressPage,
            uTabCtrlDistributorship_DocumentInfoPage,
            uTabCtrlDistributorship_BankingPage,
            uTabCtrlDistributorship_CreditLimitPage});
            this.uTabCtrlDistributorship.TextOrientation = Infragistics.Win.UltraWinTabs.TextOrientation.Horizontal;
            this.uTabCtrlDistributorship.SelectedTabChanged += new Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventHandler(this.uTabCtrlDistributorship_SelectedTabChanged);
            // 
            // ultraTabSharedControlsPage1
            // 
            this.ultraTabSharedControlsPage1.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabSharedControlsPage1.Name = "ultraTabSharedControlsPage1";
            this.ultraTabSharedControlsPage1.Size = new System.Drawing.Size(482, 306);
            // 
            // NonBrandDistributorshipEditorForm
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(7F, 14F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(630, 371);
            this.Controls.Add(this.uTabCtrlDistributorship);
            this.Controls.Add(this.uPanelBottom);
            this.Name = "NonBrandDistributorshipEditorForm";
            this.Text = "Manage Distributorship (Non-Brand)";
            this.Load += new System.EventHandler(this.NonBrandDistributorshipEditorForm_Load);
            this.Controls.SetChildIndex(this.uPanelBottom, 0);
            this.Controls.SetChildIndex(this.uTabCtrlDistributorship, 0);
            this.ultraTabPageControl1.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox4)).EndInit();
            this.ultraGroupBox4.ResumeLayout(false);
            this.ultraGroupBox4.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox5)).EndInit();
            this.ultraGroupBox5.ResumeLayout(false);
            this.ultraGroupBox5.PerformLayout();
            this.ultraTabPageControl2.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox2)).EndInit();
            this.ultraGroupBox2.ResumeLayout(false);
            this.ultraGroupBox2.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox1)).EndInit();
            this.ultraGroupBox1.ResumeLayout(false);
            this.ultraGroupBox1.PerformLayout();
            this.ultraTabPageControl3.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox3)).EndInit();
            this.ultraGroupBox3.ResumeLayout(false);
            this.ultraGroupBox3.PerformLayout();
            this.ultraTabPageControl4.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox16)).EndInit();
            this.ultraGroupBox16.ResumeLayout(false);
            this.ultraGroupBox16.PerformLayout();
            this.ultraTabPageControl5.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox19)).EndInit();
            this.ultraGroupBox19.ResumeLayout(false);
            this.ultraGroupBox19.PerformLayout();
            this.uPanelBottom.ClientArea.ResumeLayout(false);
            this.uPanelBottom.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.uTxtEmail)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtMobileNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtRepresentativeType)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtRepresentativeName)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbJNR)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbSNR)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbGIC)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtOrganizationName)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPlantAddressPIN)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbPlantAddressState)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbPlantAddressDistrict)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPlantAddressPO)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPlantAddressStreet)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressPIN)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbPostalAddressState)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbPostalAddressDistrict)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressPO)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressStreet)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtBlankChequeFile)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtGSTCertificateFile)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPANFile)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPANNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtGSTNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptPrimaryAccountType)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryAccountNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryIFSCode)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryBankName)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryBranchNameWithAddress)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtRequesterJustification)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtRequiredCreditLimit)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtProposedBusinessVolume)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTabCtrlDistributorship)).EndInit();
            this.uTabCtrlDistributorship.ResumeLayout(false);
            this.ResumeLayout(false);

        }
        #endregion
    }
}
