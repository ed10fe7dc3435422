/*
 * Edits one distributor record in a tabbed Windows Forms editor. The constructor hooks the
 * Accept_Only_Numeric handler onto the phone, PIN, account and amount boxes. On load, the form
 * builds a position-indexed list of file slots in lCMSFile and fills the combos. When Id is set,
 * it fetches the distributor and copies each nested info section into the controls, downloading
 * the authorized person's photo on the way. The GIC, SNR and JNR combos cascade through their
 * ValueChanged handlers, so the order in which values are assigned matters, and choosing a
 * district also sets the state.
 */
using Infragistics.Win;
using Infragistics.Win.Misc;
using Infragistics.Win.UltraWinEditors;
using Infragistics.Win.UltraWinMaskedEdit;
using Infragistics.Win.UltraWinTabControl;
using System;
using System.Collections.Generic;
using System.Text;
using System.Windows.Forms;
using SELRADEX.ServerData;
using SELRADEX.Services;
using SELRADEX.Utils;
using System.Net;
using System.IO;
using System.Drawing;

namespace CMS
{
    public partial class BrandApprovedDistributorshipEditorForm : BaseForm
    {
        #region Member Variables

        StringBuilder _validatePINMessage;
        StringBuilder _invalidMessage;
        /// <summary>
        /// One CMSFile per uploadable document, each with a Key and a RemoteFileName. The load
        /// handler fills it, and the rest of the code reads entries by position rather than by Key,
        /// so each index stands for one document type.
        /// </summary>
        List<CMSFile> lCMSFile = new List<CMSFile>();
        private readonly Encoding encoding = Encoding.UTF8;
        #endregion

        #region Controls

        private UltraPanel uPanelBottom;
        private UltraButton uBtnLast;
        private UltraButton uBtnClose;
        private UltraButton uBtnFirst;
        private UltraButton uBtnPrevious;
        private UltraButton uBtnNext;
        private UltraPanel panelBody;
        private UltraTabControl uTabControlDistributorship;
        private UltraTabSharedControlsPage ultraTabSharedControlsPage1;
        private UltraTabPageControl ultraTabPageControl1;
        private UltraTabPageControl ultraTabPageControl2;
        private UltraTabPageControl ultraTabPageControl4;
        private UltraTabPageControl ultraTabPageControl5;
        private UltraButton uBtnSave;
        private UltraGroupBox ultraGroupBox1;
        private UltraLabel ultraLabel3;
        private UltraComboEditor uCmbCompany;
        private UltraLabel ultraLabel1;
        private UltraLabel ultraLabel2;
        private UltraLabel ultraLabel4;
        private UltraComboEditor uCmbJNR;
        private UltraComboEditor uCmbSNR;
        private UltraComboEditor uCmbGIC;
        public UltraTextEditor uTxtPANNo;
        private UltraLabel ultraLabel6;
        private UltraTextEditor uTxtRepresentativeName;
        private UltraOptionSet uOptRepresentativeType;
        private UltraOptionSet uOptNatureOfEntity;
        private UltraLabel ultraLabel13;
        private UltraLabel ultraLabel7;
        private UltraLabel ultraLabel8;
        private UltraTextEditor uTxtOtherNatureOfEntity;
        private UltraLabel lblUpload;
        private UltraTextEditor uTxtOrganizationName;
        private UltraGroupBox ultraGroupBox4;
        private UltraOptionSet uOptCommunicationMode;
        private UltraLabel ultraLabel20;
        private UltraLabel ultraLabel19;
        private UltraTextEditor uTxtEmail;
        private UltraLabel ultraLabel18;
        private UltraTextEditor uTxtWhatsAppNo;
        private UltraLabel ultraLabel17;
        private UltraTextEditor uTxtMobileNo;
        private UltraLabel ultraLabel16;
        private UltraTextEditor uTxtResidenceNo;
        private UltraLabel ultraLabel15;
        private UltraTextEditor uTxtOfficeNo;
        private UltraTabPageControl ultraTabPageControl3;
        private UltraTabPageControl ultraTabPageControl6;
        private UltraGroupBox uGrpBoxELVOVEL;
        private UltraTextEditor uTxtELVOVELBlankChequeFile;
        private UltraOptionSet uOptELVOVELBlankCheque3Leaf;
        private UltraLabel ultraLabel161;
        private UltraLabel ultraLabel163;
        private UltraLabel ultraLabel172;
        private UltraGroupBox uGrpBoxSELRADEX;
        private UltraTextEditor uTxtSELRADEXBlankChequeFile;
        private UltraOptionSet uOptSELRADEXBlankCheque3Leaf;
        private UltraLabel ultraLabel143;
        private UltraLabel ultraLabel140;
        private UltraLabel ultraLabel139;
        private UltraOptionSet uOptHasRegisteredGST;
        private UltraGroupBox ultraGroupBox6;
        private UltraTextEditor uTxtMicronutrientIssuedBy;
        private UltraLabel ultraLabel28;
        private UltraLabel ultraLabel29;
        private UltraMaskedEdit uTxtMicronutrientValidUpto;
        private UltraTextEditor uTxtMicronutrientLicenseNo;
        private UltraLabel ultraLabel30;
        private UltraOptionSet uOptHasCompositeGST;
        private UltraTextEditor uTxtGSTNo;
        private UltraLabel ultraLabel24;
        private UltraLabel ultraLabel23;
        private UltraLabel ultraLabel22;
        private UltraGroupBox ultraGroupBox3;
        private UltraOptionSet uOptPesticideLicenseRenewalApplied;
        private UltraLabel ultraLabel181;
        private UltraTextEditor uTxtPesticideIssuedBy;
        private UltraLabel ultraLabel27;
        private UltraLabel ultraLabel26;
        private UltraMaskedEdit uTxtPesticideLicenseValidUpto;
        private UltraTextEditor uTxtPesticideLicenseNo;
        private UltraLabel ultraLabel25;
        private UltraGroupBox ultraGroupBox20;
        private UltraMaskedEdit uTxtDOB;
        private UltraLabel ultraLabel165;
        private UltraPanel ultraPanel1;
        private UltraLabel ultraLabel180;
        private UltraButton uBtnAuthorizedPersonPhotoRemove;
        private UltraButton uBtnAuthorizedPersonPhotoBrowse;
        private UltraPictureBox uPicAuthorizedPersonPhoto;
        private UltraOptionSet uOptAuthorizedPersonRelationship;
        private UltraLabel ultraLabel32;
        private UltraLabel ultraLabel34;
        private UltraTextEditor uTxtAuthorizedPersonPhoto;
        private UltraTextEditor uTxtAuthorizedPersonName;
        private UltraOptionSet uOptAuthorizedPersonGender;
        private UltraLabel ultraLabel33;
        private UltraTextEditor uTxtAreaOfOperation;
        private UltraLabel ultraLabel58;
        private UltraOptionSet uOptHasCCODBankFacility;
        private UltraOptionSet uOptPaidThrough;
        private UltraLabel ultraLabel93;
        private UltraTextEditor uTxtChequeNo;
        private UltraLabel ultraLabel94;
        private UltraLabel ultraLabel92;
        private UltraTextEditor uTxtSecurityDeposite;
        private UltraTextEditor uTxtCCODLimitInLakhs;
        private UltraLabel ultraLabel91;
        private UltraTextEditor uTxtCCODBranchNameWithAddress;
        private UltraLabel ultraLabel90;
        private UltraTextEditor uTxtCCODBankName;
        private UltraLabel ultraLabel89;
        private UltraLabel ultraLabel88;
        private UltraGroupBox ultraGroupBox17;
        private UltraOptionSet uOptPrimaryAccountType;
        private UltraLabel ultraLabel87;
        private UltraTextEditor uTxtPrimaryAccountNo;
        private UltraLabel ultraLabel86;
        private UltraTextEditor uTxtPrimaryIFSCode;
        private UltraLabel ultraLabel85;
        private UltraTextEditor uTxtPrimaryBankName;
        private UltraLabel ultraLabel84;
        private UltraTextEditor uTxtPrimaryBranchNameWithAddress;
        private UltraLabel ultraLabel83;
        private UltraGroupBox ultraGroupBox2;
        private UltraTextEditor uTxtPostalAddressPIN;
        private UltraLabel ultraLabel11;
        private UltraComboEditor uCmbPostalAddressState;
        private UltraLabel ultraLabel10;
        private UltraComboEditor uCmbPostalAddressDistrict;
        private UltraLabel ultraLabel9;
        private UltraTextEditor uTxtPostalAddressPO;
        private UltraLabel ultraLabel5;
        private UltraTextEditor uTxtPostalAddressStreet;
        private UltraLabel ultraLabel12;
        private UltraOptionSet uOptTypeOfLocation;
        private UltraLabel ultraLabel14;
        private System.ComponentModel.IContainer components = null;
        #endregion


        /// <summary>
        /// Wires the numeric-key handler onto nine text boxes. The subscriptions must come after
        /// InitializeComponent, because the controls are created there and the fields would still
        /// be null before it runs.
        /// </summary>
        public BrandApprovedDistributorshipEditorForm()
        {
            InitializeComponent();
            uTxtOfficeNo.KeyPress += new KeyPressEventHandler(Accept_Only_Numeric);
            uTxtResidenceNo.KeyPress += new KeyPressEventHandler(Accept_Only_Numeric);
            uTxtMobileNo.KeyPress += new KeyPressEventHandler(Accept_Only_Numeric);
            uTxtWhatsAppNo.KeyPress += new KeyPressEventHandler(Accept_Only_Numeric);
            uTxtPostalAddressPIN.KeyPress += new KeyPressEventHandler(Accept_Only_Numeric);
            uTxtPrimaryAccountNo.KeyPress += new KeyPressEventHandler(Accept_Only_Numeric);
            uTxtCCODLimitInLakhs.KeyPress += new KeyPressEventHandler(Accept_Only_Numeric);
            uTxtSecurityDeposite.KeyPress += new KeyPressEventHandler(Accept_Only_Numeric);
            uTxtChequeNo.KeyPress += new KeyPressEventHandler(Accept_Only_Numeric);
        }
        #region Events

        /// <summary>
        /// Runs in three steps: the file slots first, then LoadAllCombo, then the record itself
        /// when Id has a value. With a null Id the method stops after the combos, so a new record
        /// opens with blank fields and the group boxes keep their designer visibility.
        /// </summary>
        private void BrandApprovedDistributorshipEditorForm_Load(object sender, EventArgs e)
        {
            // Later code reaches these entries by position, for example lCMSFile[9] for the
            // SELRADEX blank cheque. The order of these Add calls therefore defines those indexes
            // and must not change.
            lCMSFile.Add(new CMSFile() { Key = "AUTHORIZED_PERSON_PHOTO" });
            lCMSFile.Add(new CMSFile() { Key = "ID_PROOF" });
            lCMSFile.Add(new CMSFile() { Key = "ADDRESS_PROOF" });
            lCMSFile.Add(new CMSFile() { Key = "PAN" });
            lCMSFile.Add(new CMSFile() { Key = "GST_CERTIFICATE" });
            lCMSFile.Add(new CMSFile() { Key = "PESTICIDE_LICENSE" });
            lCMSFile.Add(new CMSFile() { Key = "PESTICIDE_LICENSE_RENEWAL" });
            lCMSFile.Add(new CMSFile() { Key = "BANK_STATEMENT" });
            lCMSFile.Add(new CMSFile() { Key = "NB_CANCELLED_CHEQUE" });
            lCMSFile.Add(new CMSFile() { Key = "SELRADEX_BLANK_CHEQUE" });
            lCMSFile.Add(new CMSFile() { Key = "SELRADEX_FULL_FORM" });
            lCMSFile.Add(new CMSFile() { Key = "ELVOVEL_BLANK_CHEQUE" });
            lCMSFile.Add(new CMSFile() { Key = "ELVOVEL_FULL_FORM" });
            #region Load Combo
            // The combos are bound before any stored value is assigned below. An UltraComboEditor
            // Value is matched against the bound items' value member, so assigning an ID to an
            // empty combo would select nothing.
            LoadAllCombo();
            #endregion
            #region Load Model
            // Editing an existing distributor: GetById returns the root entity, whose child
            // sections (contact, address, business, file, company, banking, company-specific) may
            // each be null and are read with ?. throughout.
            if (Id != null)
            {
                var model = DistributorService.GetById(Id.Value);
                uTxtOrganizationName.Text = model.OrganizationName;
                uTxtPANNo.Text = model.PANNo;
                uOptNatureOfEntity.Value = model.NatureOfEntity;
                uTxtOtherNatureOfEntity.Text = model.OtherNatureOfEntity;

                uCmbCompany.Value = model.CompanyId;
                // The chained assignment runs right to left (JNR, then SNR, then GIC), so every
                // combo starts on its first entry. If the distributor has no junior or no
                // hierarchy row, they stay there.
                uCmbGIC.SelectedIndex = uCmbSNR.SelectedIndex = uCmbJNR.SelectedIndex = 0;
                // The three representative levels are rebuilt from the junior alone. Setting GIC
                // fires uCmbGIC_ValueChanged, which rebinds SNR and resets it to index 0, and
                // setting SNR likewise rebinds JNR. So the order must be GIC, then SNR, then JNR;
                // any other order would overwrite the later values with the placeholder.
                if (model.JuniorRepresentativeID != null)
                {
                    var jhier = EmployeeService.GetEmployeeHierarchyByJunior(model.JuniorRepresentativeID.Value);
                    if (jhier != null)
                    {
                        uCmbGIC.Value = jhier.GroupInchargeID;
                        uCmbSNR.Value = jhier.SeniorID;
                        uCmbJNR.Value = jhier.JuniorID;
                    }
                }

                // When a child section is null, the ?. makes each control receive null, so the
                // field is cleared rather than throwing.
                uTxtRepresentativeName.Text = model.cms_distributor_contactinfo?.RepresentativeName;
                uOptRepresentativeType.Value = model.cms_distributor_contactinfo?.RepresentativeType;

                uTxtOfficeNo.Text = model.cms_distributor_contactinfo?.OfficeNo;
                uTxtResidenceNo.Text = model.cms_distributor_contactinfo?.ResidenceNo;
                uTxtMobileNo.Text = model.cms_distributor_contactinfo?.MobileNo;
                uTxtWhatsAppNo.Text = model.cms_distributor_contactinfo?.WhatsAppNo;
                uTxtEmail.Text = model.cms_distributor_contactinfo?.Email;
                uOptCommunicationMode.Value = model.cms_distributor_contactinfo?.CommunicationMode;

                uOptTypeOfLocation.Value = model.cms_distributor_addressinfo?.TypeOfLocation;
                uTxtPostalAddressStreet.Text = model.cms_distributor_addressinfo?.PostalAddressStreet;
                uTxtPostalAddressPO.Text = model.cms_distributor_addressinfo?.PostalAddressPO;
                // Setting the district fires uCmbPostalAddressDistrict_ValueChanged, which
                // replaces the state with the district's state. The explicit state assignment on
                // the next line therefore runs afterwards and is what the form finally shows.
                uCmbPostalAddressDistrict.Value = model.cms_distributor_addressinfo?.PostalAddressDistrictID;
                uCmbPostalAddressState.Value = model.cms_distributor_addressinfo?.PostalAddressStateID;
                uTxtPostalAddressPIN.Text = model.cms_distributor_addressinfo?.PostalAddressPIN;

                uOptHasRegisteredGST.Value = model.cms_distributor_businessinfo?.HasRegisteredGST;
                uOptHasCompositeGST.Value = model.cms_distributor_businessinfo?.HasCompositeGST;
                uTxtGSTNo.Text = model.cms_distributor_businessinfo?.GSTNo;
                uTxtPesticideLicenseNo.Text = model.cms_distributor_businessinfo?.PesticideLicenseNo;
                // The ?. turns HasValue into a bool?, hence the == true. Null business info and a
                // missing date both fall to the mask placeholder, so the masked editor shows
                // empty. A present date is written as two-digit day, two-digit month and
                // four-digit year, separated by slashes.
                uTxtPesticideLicenseValidUpto.Text = model.cms_distributor_businessinfo?.PesticideLicenseValidUpto.HasValue == true ? model.cms_distributor_businessinfo?.PesticideLicenseValidUpto.Value.ToString("dd/MM/yyyy") : "__/__/____";
                uTxtPesticideIssuedBy.Text = model.cms_distributor_businessinfo?.PesticideLicenseIssuedBy;
                // The renewal-applied flag comes from the file section, not the business section,
                // so it is cleared whenever cms_distributor_fileinfo is null.
                uOptPesticideLicenseRenewalApplied.Value = model.cms_distributor_fileinfo?.PesticideLicenseRenewalApplied;
                uTxtMicronutrientLicenseNo.Text = model.cms_distributor_businessinfo?.MicronutrientLicenseNo;
                uTxtMicronutrientValidUpto.Text = model.cms_distributor_businessinfo?.MicronutrientLicenseValidUpto.HasValue == true ? model.cms_distributor_businessinfo?.MicronutrientLicenseValidUpto.Value.ToString("dd/MM/yyyy") : "__/__/____";
                uTxtMicronutrientIssuedBy.Text = model.cms_distributor_businessinfo?.MicronutrientLicenseIssuedBy;

                // Slot 0 holds the photo's stored name. The download below depends on it being
                // non-empty.
                lCMSFile[0].RemoteFileName = model.AuthorizedPersonPhoto;
                uTxtAuthorizedPersonPhoto.Text = model.AuthorizedPersonPhoto;
                uTxtAuthorizedPersonName.Text = model.AuthorizedPersonName;
                uOptAuthorizedPersonGender.Value = model.AuthorizedPersonGender;
                uTxtDOB.Text = model.AuthorizedPersonDateOfBirth.HasValue == true ? model.AuthorizedPersonDateOfBirth.Value.ToString("dd/MM/yyyy") : "__/__/____";
                uOptAuthorizedPersonRelationship.Value = model.AuthorizedPersonRelationship;
                
                // The photo is fetched synchronously over HTTP on the UI thread. A network failure
                // leaves the photo empty and the fields below this point are still filled.
                if (string.IsNullOrEmpty(lCMSFile[0].RemoteFileName) == false)
                {
                    // The image URL is the CMS_IMAGE_STORAGE setting and the stored name joined
                    // with no separator added. For example, a setting ending in "files/" plus
                    // "p.jpg" gives "files/p.jpg", so the setting must already end where the
                    // stored name begins.
                    var imgsrc = ConfigurationService.GetValueByKey("CMS_IMAGE_STORAGE");

                    uPicAuthorizedPersonPhoto.Image = DownloadImage(imgsrc + "" + lCMSFile[0].RemoteFileName);
                }

                uTxtAreaOfOperation.Text = model.cms_distributor_companyinfo?.AreaOfOperation;

                uTxtPrimaryBankName.Text = model.cms_distributor_bankinginfo?.PrimaryBankName;
                uTxtPrimaryBranchNameWithAddress.Text = model.cms_distributor_bankinginfo?.PrimaryBranchNameWithAddress;
                uTxtPrimaryIFSCode.Text = model.cms_distributor_bankinginfo?.PrimaryIFSCode;
                uTxtPrimaryAccountNo.Text = model.cms_distributor_bankinginfo?.PrimaryAccountNo;
                uOptPrimaryAccountType.Value = model.cms_distributor_bankinginfo?.PrimaryAccountType;
                uOptHasCCODBankFacility.Value = model.cms_distributor_bankinginfo?.HasCCODBankFacility;
                uTxtCCODBankName.Text = model.cms_distributor_bankinginfo?.CCODBankName;
                uTxtCCODBranchNameWithAddress.Text = model.cms_distributor_bankinginfo?.CCODBranchNameWithAddress;
                // "#0.00" always keeps one integer digit and two decimals: 2.5 becomes "2.50", 0
                // becomes "0.00" and 12.345 becomes "12.35". A null amount or a null banking
                // section gives an empty box.
                uTxtCCODLimitInLakhs.Text = model.cms_distributor_bankinginfo?.CCODLimitInLakhs.HasValue == true ? model.cms_distributor_bankinginfo?.CCODLimitInLakhs.Value.ToString("#0.00") : "";
                uTxtSecurityDeposite.Text = model.cms_distributor_bankinginfo?.SecurityDeposite.HasValue == true ? model.cms_distributor_bankinginfo?.SecurityDeposite.Value.ToString("#0.00") : "";
                uOptPaidThrough.Value = model.cms_distributor_bankinginfo?.PaidThrough;
                uTxtChequeNo.Text = model.cms_distributor_bankinginfo?.ChequeNo;
                
                // Slots 1 to 7 take the common document names from the file section. Slot 8
                // (NB_CANCELLED_CHEQUE) is not assigned anywhere in this method.
                lCMSFile[1].RemoteFileName = model.cms_distributor_fileinfo?.IDProofFile;
                lCMSFile[2].RemoteFileName = model.cms_distributor_fileinfo?.AddressProofFile;
                lCMSFile[3].RemoteFileName = model.cms_distributor_fileinfo?.PANFile;
                lCMSFile[4].RemoteFileName = model.cms_distributor_fileinfo?.GSTCertificateFile;
                lCMSFile[5].RemoteFileName = model.cms_distributor_fileinfo?.PesticideLicenseFile;
                lCMSFile[6].RemoteFileName = model.cms_distributor_fileinfo?.PesticideLicenseRenewalFile;
                lCMSFile[7].RemoteFileName = model.cms_distributor_fileinfo?.BankStatementFile;
                // Company-specific slots are filled only for the matching company: CompanyId 2
                // uses slots 9 and 10 from cms_distributor_selradex, and CompanyId 1 uses slots 11
                // and 12 from cms_distributor_elvovel. Any other CompanyId leaves all four empty.
                if (model.CompanyId == 2)
                {
                    lCMSFile[9].RemoteFileName = model.cms_distributor_selradex?.BlankChequeFile;
                    // Only the third "/"-separated segment of the stored path is shown.
                    // "x/y/z.pdf" gives "z.pdf", but "x/y/z/w.pdf" gives "z", and a path with
                    // fewer than two slashes throws IndexOutOfRangeException from the [2] index.
                    uTxtSELRADEXBlankChequeFile.Text = string.IsNullOrEmpty(lCMSFile[9].RemoteFileName) == false ? lCMSFile[9].RemoteFileName.Split("/".ToCharArray())[2] : string.Empty;
                    uOptSELRADEXBlankCheque3Leaf.Value = model.cms_distributor_selradex?.BlankCheque3Leaf;
                    lCMSFile[10].RemoteFileName = model.cms_distributor_selradex?.FullFormFile;
                }
                if (model.CompanyId == 1)
                {
                    lCMSFile[11].RemoteFileName = model.cms_distributor_elvovel?.BlankChequeFile;
                    uTxtELVOVELBlankChequeFile.Text = string.IsNullOrEmpty(lCMSFile[11].RemoteFileName) == false ? lCMSFile[11].RemoteFileName.Split("/".ToCharArray())[2] : string.Empty;
                    uOptELVOVELBlankCheque3Leaf.Value = model.cms_distributor_elvovel?.BlankCheque3Leaf;
                    lCMSFile[12].RemoteFileName = model.cms_distributor_elvovel?.FullFormFile;
                }
                // Only one company's group box is shown at a time. For a CompanyId other than 1 or
                // 2 neither branch runs, and both boxes keep whatever visibility the designer gave
                // them.
                if (model.CompanyId == 2)
                {
                    uGrpBoxSELRADEX.Visible = true;
                    uGrpBoxELVOVEL.Visible = false;
                }
                else if (model.CompanyId == 1)
                {
                    uGrpBoxSELRADEX.Visible = false;
                    uGrpBoxELVOVEL.Visible = true;
                }
            }
            #endregion
        }


        /// <summary>
        /// Resetting the state to index 0 first means clearing the district also clears the state.
        /// Index 0 is treated as "no district", so the lookup runs only from index 1 upward. The
        /// (long) cast unboxes Value, so the bound value member must be a long, and the matched
        /// district must have a StateID or .Value throws.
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
        /// Rebuilds the SNR list from the active employees returned for the TSO, CMS and GIC
        /// arguments and the chosen GIC ID, then prepends an entry with ID 0 as the "--Please
        /// Select--" placeholder. Selecting index 0 afterwards discards any previous senior choice
        /// and can in turn fire uCmbSNR_ValueChanged, which rebuilds the JNR list the same way.
        /// </summary>
        private void uCmbGIC_ValueChanged(object sender, EventArgs e)
        {
            var seinior = EmployeeService.GetAllActiveByEmployeeId((int)EmployeeType.TSO, (int)AccessTypes.CMS, (int)EmployeeType.GIC, (long)uCmbGIC.Value);
            seinior.Insert(0, new Executive() { ID = 0, Name = "--Please Select--" });
            uCmbSNR.DataSource = seinior;
            uCmbSNR.DisplayMember = "Name";
            uCmbSNR.ValueMember = "ID";
            uCmbSNR.DataBind();
            uCmbSNR.SelectedIndex = 0;
        }

        private void uCmbSNR_ValueChanged(object sender, EventArgs e)
        {
            // Same pattern one level down: the juniors are the active PSO employees under the
            // chosen TSO, and the rebound JNR combo is reset to its placeholder at index 0.
            var junior = EmployeeService.GetAllActiveByEmployeeId((int)EmployeeType.PSO, (int)AccessTypes.CMS, (int)EmployeeType.TSO, (long)uCmbSNR.Value);
            junior.Insert(0, new Executive() { ID = 0, Name = "--Please Select--" });
            uCmbJNR.DataSource = junior;
            uCmbJNR.DisplayMember = "Name";
            uCmbJNR.ValueMember = "ID";
            uCmbJNR.DataBind();
            uCmbJNR.SelectedIndex = 0;
        }
        /// <summary>
        /// Jumps back to the first tab of the distributorship tab control.
        /// </summary>
        private void uBtnFirst_Click(object sender, EventArgs e)
        {
            uTabControlDistributorship.SelectedTab = uTabControlDistributorship.Tabs[0];
        }
        #endregion
    }
}
