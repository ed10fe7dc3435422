/*
 * A tabbed editor form for one distributorship record. The constructor attaches the same KeyPress
 * handler to nine text editors. On load, the form fills the district, state and group-in-charge
 * lists, sets up two file slots, and, when Id is set, copies the stored record into the controls,
 * rebuilds the three-level representative selection and downloads the stored photo. Value changes
 * cascade down the combos: district sets state, group-in-charge reloads seniors, and senior
 * reloads juniors. The First, Previous, Next and Last buttons move between tabs, and each tab
 * change re-enables the buttons to match the new position.
 */
#region Using Directives

using Infragistics.Win;
using Infragistics.Win.Misc;
using Infragistics.Win.UltraWinEditors;
using Newtonsoft.Json;
using System;
using System.Collections.Generic;
using System.Net;
using System.Text;
using System.Windows.Forms;
using SS.ServerData;
using SS.Services;
using SS.Utils;

#endregion Using Directives

namespace CMS
{
    public partial class ApprovedDistributorshipEditorForm : BaseForm
    {
        #region Public Constructors

        /// <summary>
        /// Attaches Accept_Only_Numeric to the KeyPress event of the PIN, phone, account, CCOD
        /// limit, security deposit and cheque editors, so they all share one keystroke rule.
        /// </summary>
        public ApprovedDistributorshipEditorForm()
        {
            InitializeComponent();

            uTxtPostalAddressPIN.KeyPress += Accept_Only_Numeric;
            uTxtOfficeNo.KeyPress += Accept_Only_Numeric;
            uTxtResidenceNo.KeyPress += Accept_Only_Numeric;
            uTxtMobileNo.KeyPress += Accept_Only_Numeric;
            uTxtWhatsAppNo.KeyPress += Accept_Only_Numeric;
            uTxtPrimaryAccountNo.KeyPress += Accept_Only_Numeric;
            uTxtCCODLimitInLakhs.KeyPress += Accept_Only_Numeric;
            uTxtSecurityDeposite.KeyPress += Accept_Only_Numeric;
            uTxtChequeNo.KeyPress += Accept_Only_Numeric;
        }

        #endregion Public Constructors

        #region Private Fields

        private StringBuilder _invalidMessage;
        private StringBuilder _validatePINMessage;

        private UltraPanel uPanelBottom;
        private UltraButton uBtnLast;
        private UltraButton uBtnClose;
        private UltraButton uBtnFirst;
        private UltraButton uBtnPrevious;
        private UltraButton uBtnNext;
        private UltraPanel panelBody;
        private Infragistics.Win.UltraWinTabControl.UltraTabControl uTabControlDistributorship;
        private Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage ultraTabSharedControlsPage1;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl ultraTabPageControl1;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl ultraTabPageControl2;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl ultraTabPageControl4;
        private UltraLabel ultraLabel1;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox1;
        private UltraTextEditor uTxtOrganizationName;
        private UltraLabel lblUpload;
        private UltraLabel ultraLabel6;
        private UltraOptionSet uOptTypeOfLocation;
        private UltraTextEditor uTxtPostalAddressStreet;
        private UltraLabel ultraLabel7;
        private UltraLabel ultraLabel9;
        private UltraTextEditor uTxtPostalAddressPO;
        private UltraLabel ultraLabel8;
        private UltraComboEditor uCmbPostalAddressDistrict;
        private UltraComboEditor uCmbPostalAddressState;
        private UltraLabel ultraLabel10;
        private UltraTextEditor uTxtPostalAddressPIN;
        private UltraLabel ultraLabel11;
        private UltraTextEditor uTxtRepresentativeName;
        private UltraOptionSet uOptRepresentativeType;
        private UltraTextEditor uTxtOtherNatureOfEntity;
        private UltraLabel ultraLabel13;
        private UltraOptionSet uOptNatureOfEntity;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox3;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox2;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl ultraTabPageControl5;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox16;
        private UltraTextEditor uTxtPrimaryAccountNo;
        private UltraLabel ultraLabel86;
        private UltraTextEditor uTxtPrimaryIFSCode;
        private UltraLabel ultraLabel85;
        private UltraTextEditor uTxtPrimaryBankName;
        private UltraLabel ultraLabel84;
        private UltraTextEditor uTxtPrimaryBranchNameWithAddress;
        private UltraLabel ultraLabel83;
        private UltraLabel ultraLabel88;
        private UltraOptionSet uOptPrimaryAccountType;
        private UltraLabel ultraLabel87;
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
        private Infragistics.Win.Misc.UltraButton uBtnSaveAsDraft;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox20;
        private Infragistics.Win.Misc.UltraPanel ultraPanel1;
        private UltraLabel ultraLabel180;
        private UltraButton uBtnAuthorizedPersonPhotoRemove;
        private UltraButton uBtnAuthorizedPersonPhotoBrowse;
        private Infragistics.Win.UltraWinEditors.UltraPictureBox uPicAuthorizedPersonPhoto;
        private UltraOptionSet uOptAuthorizedPersonRelationship;
        private UltraLabel ultraLabel32;
        private UltraLabel ultraLabel34;
        private UltraTextEditor uTxtAuthorizedPersonPhoto;
        private UltraTextEditor uTxtAuthorizedPersonName;
        private UltraOptionSet uOptAuthorizedPersonGender;
        private UltraLabel ultraLabel33;
        private UltraLabel ultraLabel175;
        private UltraLabel ultraLabel174;
        private UltraLabel ultraLabel5;
        private UltraComboEditor uCmbJNR;
        private UltraComboEditor uCmbSNR;
        private UltraComboEditor uCmbGIC;
        private UltraTextEditor uTxtPANNo;
        private UltraOptionSet uOptHasRegisteredGST;
        private UltraOptionSet uOptHasCompositeGST;
        private UltraTextEditor uTxtGSTNo;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox5;
        private UltraOptionSet uOptSeedsLicenseRenewalApplied;
        private UltraLabel ultraLabel181;
        private UltraTextEditor uTxtSeedLicenseIssuedBy;
        private UltraLabel ultraLabel27;
        private UltraLabel ultraLabel26;
        private Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit uTxtSeedLicenseValidUpto;
        private UltraTextEditor uTxtSeedLicenseNo;
        private UltraLabel ultraLabel25;
        private UltraLabel ultraLabel24;
        private UltraLabel ultraLabel23;
        private UltraLabel ultraLabel22;
        private UltraLabel ultraLabel21;
        private UltraOptionSet uOptCommunicationMode;
        private UltraLabel ultraLabel20;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox4;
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

        /// <summary>
        /// Required designer variable.
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        /// <summary>
        /// Positions in this list matter. Load adds the authorized person photo slot first and the
        /// blank cheque slot second, and the record-loading code reaches them as lCMSFile[0] and
        /// lCMSFile[1]. Changing the order of the Add calls would swap which stored file lands in
        /// which slot.
        /// </summary>
        private List<CMSFile> lCMSFile = new List<CMSFile>();
        private UltraTextEditor uTxtAreaOfOperation;
        private UltraLabel ultraLabel163;
        private UltraTextEditor uTxtPreferredTransporterOrCourier;
        private UltraLabel ultraLabel79;
        private UltraTextEditor uTxtBlankChequeFile;
        private UltraOptionSet uOptBlankCheque3Leaf;
        private UltraLabel ultraLabel143;
        private UltraLabel ultraLabel140;
        private UltraLabel ultraLabel139;
        private UltraLabel ultraLabel144;

        private readonly System.Text.Encoding encoding = System.Text.Encoding.UTF8;

        #endregion Private Fields

        #region Form Load

        /// <summary>
        /// Binds the lookup combos before reading the record, because the stored district, state
        /// and employee IDs can only be selected once the matching items exist in the lists.
        /// </summary>
        private void ApprovedDistributorshipEditorForm_Load(object sender, EventArgs e)
        {
            // Get all active districts.
            var LDistrict = DistrictService.GetAllActive();
            // Puts a placeholder with ID 0 at index 0, so SelectedIndex 0 means no district is
            // chosen. uCmbPostalAddressDistrict_ValueChanged treats only an index above 0 as a
            // real district.
            LDistrict.Insert(0, new evsaro_district_master()
            {
                ID = 0,
                Name = "--Please Select--"
            });
            uCmbPostalAddressDistrict.DataSource = LDistrict;
            uCmbPostalAddressDistrict.DisplayMember = "Name";
            uCmbPostalAddressDistrict.ValueMember = "ID";
            uCmbPostalAddressDistrict.DataBind();
            uCmbPostalAddressDistrict.SelectedIndex = 0;

            // Get all active states.
            var LState = StateService.GetAllActive();
            // No placeholder is added to the state list, so index 0 here is the first real state.
            // The district handler's reset to index 0 therefore selects that state rather than a
            // blank entry.
            uCmbPostalAddressState.DataSource = LState;
            uCmbPostalAddressState.DisplayMember = "Name";
            uCmbPostalAddressState.ValueMember = "ID";
            uCmbPostalAddressState.DataBind();

            // Fills the group-in-charge list, with the same ID-0 placeholder at index 0. Selecting
            // index 0 leaves the hierarchy empty until a user or the stored record picks a real
            // entry.
            var LGICs = EmployeeService.GetAllActiveByEmployeeTypeId(1);
            LGICs.Insert(0, new Executive()
            {
                ID = 0,
                Name = "--Please Select--"
            });
            uCmbGIC.DataSource = LGICs;
            uCmbGIC.DisplayMember = "Name";
            uCmbGIC.ValueMember = "ID";
            uCmbGIC.DataBind();
            uCmbGIC.SelectedIndex = 0;

            //Add CMS files.
            lCMSFile.Add(new CMSFile()
            {
                Key = "AUTHORIZED_PERSON_PHOTO"
            });

            lCMSFile.Add(new CMSFile
            {
                Key = "BLANK_CHEQUE"
            });

            // A null Id means a new record. All controls then keep their defaults, and only the
            // lookup lists and file slots are prepared.
            if (this.Id != null)
            {
                var distributorship = DistributorshipService.GetById((long)Id);
                if (distributorship != null)
                {
                    uTxtOrganizationName.Text = distributorship.OrganizationName;
                    uOptTypeOfLocation.Value = distributorship.TypeOfLocation;
                    uTxtPostalAddressStreet.Text = distributorship.PostalAddressStreet;
                    uTxtPostalAddressPO.Text = distributorship.PostalAddressPO;
                    // The district is assigned before the state because the district's
                    // ValueChanged handler resets the state combo and then sets it from the
                    // district's own state. Assigning the stored state afterwards makes the
                    // record's value the one that stays selected.
                    uCmbPostalAddressDistrict.Value = distributorship.PostalAddressDistrictID;
                    uCmbPostalAddressState.Value = distributorship.PostalAddressStateID;
                    uTxtPostalAddressPIN.Text = distributorship.PostalAddressPIN;
                    uOptNatureOfEntity.Value = distributorship.NatureOfEntity;
                    uTxtOtherNatureOfEntity.Text = distributorship.OtherNatureOfEntity;
                    uTxtRepresentativeName.Text = distributorship.RepresentativeName;
                    uOptRepresentativeType.Value = distributorship.RepresentativeType;
                    uTxtOfficeNo.Text = distributorship.OfficeNo;
                    uTxtResidenceNo.Text = distributorship.ResidenceNo;
                    uTxtMobileNo.Text = distributorship.MobileNo;
                    uTxtWhatsAppNo.Text = distributorship.WhatsAppNo;
                    uTxtEmail.Text = distributorship.Email;
                    uOptCommunicationMode.Value = distributorship.CommunicationMode;
                    uTxtPANNo.Text = distributorship.PANNo;
                    uOptHasRegisteredGST.Value = distributorship.HasRegisteredGST;
                    uOptHasCompositeGST.Value = distributorship.HasCompositeGST;
                    uTxtGSTNo.Text = distributorship.GSTNo;
                    uTxtSeedLicenseNo.Text = distributorship.SeedLicenseNo;
                    // The masked editor gets the date as day/month/four-digit year. When there is
                    // no date, it gets the bare mask placeholders, which leaves the field visibly
                    // empty.
                    uTxtSeedLicenseValidUpto.Text = distributorship.SeedLicenseValidUpto.HasValue ? distributorship.SeedLicenseValidUpto.Value.ToString("dd/MM/yyyy") : "__/__/____";
                    uTxtSeedLicenseIssuedBy.Text = distributorship.SeedLicenseIssuedBy;

                    //Personal details.
                    lCMSFile[0].RemoteFileName = distributorship.AuthorizedPersonPhoto;
                    uTxtAuthorizedPersonPhoto.Text = distributorship.AuthorizedPersonPhoto;
                    uTxtAuthorizedPersonName.Text = distributorship.AuthorizedPersonName;
                    uOptAuthorizedPersonGender.Value = distributorship.AuthorizedPersonGender;
                    uOptAuthorizedPersonRelationship.Value = distributorship.AuthorizedPersonRelationship;

                    //Communication Details
                    uTxtAreaOfOperation.Text = distributorship.AreaOfOperation;
                    uTxtPreferredTransporterOrCourier.Text = distributorship.PreferredTransporterOrCourier;

                    //Statutory Details
                    uTxtPrimaryBankName.Text = distributorship.PrimaryBankName;
                    uTxtPrimaryBranchNameWithAddress.Text = distributorship.PrimaryBranchNameWithAddress;
                    uTxtPrimaryIFSCode.Text = distributorship.PrimaryIFSCode;
                    uTxtPrimaryAccountNo.Text = distributorship.PrimaryAccountNo;
                    uOptPrimaryAccountType.Value = distributorship.PrimaryAccountType;
                    uOptHasCCODBankFacility.Value = distributorship.HasCCODBankFacility;
                    uTxtCCODBankName.Text = distributorship.CCODBankName;
                    uTxtCCODBranchNameWithAddress.Text = distributorship.CCODBranchNameWithAddress;
                    // "#0.00" always writes two decimals. For example, 12.5 becomes "12.50" and 0
                    // becomes "0.00". A null value leaves the box empty.
                    uTxtCCODLimitInLakhs.Text = distributorship.CCODLimitInLakhs.HasValue ? distributorship.CCODLimitInLakhs.Value.ToString("#0.00") : "";
                    uTxtSecurityDeposite.Text = distributorship.SecurityDeposite.HasValue ? distributorship.SecurityDeposite.Value.ToString("#0.00") : "";
                    uOptPaidThrough.Value = distributorship.PaidThrough;
                    uTxtChequeNo.Text = distributorship.ChequeNo;
                    uOptSeedsLicenseRenewalApplied.Value = distributorship.SeedsLicenseRenewalApplied;
                    lCMSFile[1].RemoteFileName = distributorship.BlankChequeFile;
                    // Shows only the third '/'-separated segment of the stored name. For example,
                    // "a/b/c.pdf" displays "c.pdf" and "a/b/c/d.pdf" displays "c". The name needs
                    // at least two slashes; with fewer, the [2] index throws. The full name stays
                    // in lCMSFile[1].
                    uTxtBlankChequeFile.Text = !string.IsNullOrEmpty(lCMSFile[1].RemoteFileName) ? lCMSFile[1].RemoteFileName.Split("/".ToCharArray())[2] : string.Empty;
                    uOptBlankCheque3Leaf.Value = distributorship.BlankCheque3Leaf;

                    //Fill Representative hierarchy
                    uCmbGIC.SelectedIndex = uCmbSNR.SelectedIndex = uCmbJNR.SelectedIndex = 0;
                    if (distributorship.JuniorRepresentativeID != null)
                    {
                        // The whole chain is recovered from the junior ID alone, and it yields the
                        // group in charge, the senior and the junior IDs.
                        var hierarchyEmployee = EmployeeService.GetEmployeeHierarchyByJunior((long)distributorship.JuniorRepresentativeID);
                        if (hierarchyEmployee != null)
                        {
                            // Order matters here. Setting the group in charge rebinds uCmbSNR, and
                            // setting the senior rebinds uCmbJNR, each time resetting the lower
                            // combo to index 0. Assigning top-down means each value is set only
                            // after its list holds the right entries and is not wiped by a later
                            // rebind.
                            uCmbGIC.Value = hierarchyEmployee.GroupInchargeID;
                            uCmbSNR.Value = hierarchyEmployee.SeniorID;
                            uCmbJNR.Value = hierarchyEmployee.JuniorID;
                        }
                    }

                    //Pre-load images into the picture box.
                    //Authorized person photo
                    if (!string.IsNullOrEmpty(lCMSFile[0].RemoteFileName))
                    {
                        // The URL is the configured storage prefix with the remote name appended
                        // directly, so any separator has to come from one of the two values. A
                        // failed request throws out of Load, since nothing here catches it.
                        var path = ConfigurationService.GetValueByKey("CMS_IMAGE_STORAGE");
                        var req = WebRequest.Create(path + lCMSFile[0].RemoteFileName);
                        using (var resp = req.GetResponse())
                        using (var stream = resp.GetResponseStream())
                        {
                            // The image keeps reading from its source, so it gets an in-memory
                            // copy that stays open for the life of the image.
                            var memoryStream = new System.IO.MemoryStream();
                            // CopyTo leaves the position at the end of the copy. Rewinding to 0 is
                            // needed because Image.FromStream reads from the current position.
                            stream.CopyTo(memoryStream);
                            memoryStream.Position = 0;
                            uPicAuthorizedPersonPhoto.Image = System.Drawing.Image.FromStream(memoryStream);
                        }
                    }
                }
            }
        }

        #endregion Form Load

        #region Infragistics Events

        /// <summary>
        /// Resets the state first, so picking the placeholder district leaves the state on its
        /// first entry. For a real district, the state comes from the district's StateID. Reading
        /// StateID.Value requires that district to have a state, or the access throws.
        /// </summary>
        private void uCmbPostalAddressDistrict_ValueChanged(object sender, EventArgs e)
        {
            uCmbPostalAddressState.SelectedIndex = 0;
            if (uCmbPostalAddressDistrict.SelectedIndex > 0)
            {
                var postalAddressDistrict = DistrictService.GetById((long)uCmbPostalAddressDistrict.Value);
                if (postalAddressDistrict != null)
                {
                    uCmbPostalAddressState.Value = postalAddressDistrict.StateID.Value;
                }
            }
        }

        private void uCmbGIC_ValueChanged(object sender, EventArgs e)
        {
            // Reloads the senior list for the chosen group in charge. The numeric arguments are
            // passed as they stand. With the placeholder selected, the ID passed is 0.
            var LSNR = EmployeeService.GetAllActiveByEmployeeId(2, 2, 1, (long)uCmbGIC.Value);
            LSNR.Insert(0, new Executive()
            {
                ID = 0,
                Name = "--Please Select--"
            });
            uCmbSNR.DataSource = LSNR;
            uCmbSNR.DisplayMember = "Name";
            uCmbSNR.ValueMember = "ID";
            uCmbSNR.DataBind();
            // Resetting to the placeholder changes uCmbSNR's value, which reloads the junior list
            // through uCmbSNR_ValueChanged. A change of group in charge therefore clears both
            // lower levels.
            uCmbSNR.SelectedIndex = 0;
        }

        private void uCmbSNR_ValueChanged(object sender, EventArgs e)
        {
            // Builds the junior list from the selected senior's ID, with the same ID-0 placeholder
            // inserted at index 0.
            var LJunior = EmployeeService.GetAllActiveByEmployeeId(3, 2, 2, (long)uCmbSNR.Value);
            LJunior.Insert(0, new Executive()
            {
                ID = 0,
                Name = "--Please Select--"
            });
            uCmbJNR.DataSource = LJunior;
            uCmbJNR.DisplayMember = "Name";
            uCmbJNR.ValueMember = "ID";
            uCmbJNR.DataBind();
            // Leaves the junior selection on the placeholder, so a new senior never keeps a junior
            // from the previous list.
            uCmbJNR.SelectedIndex = 0;
        }

        #endregion Infragistics Events

        #region Form Events

        /// <summary>
        /// Enables every button, then disables those that cannot apply at the current position.
        /// Save-as-draft is enabled only on the last tab. With five tabs, index 0 disables First
        /// and Previous, and index 4 disables Next and Last and enables the draft button. With a
        /// single tab, all four navigation buttons end up disabled.
        /// </summary>
        private void uTabControlDistributorship_SelectedTabChanged(object sender, Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs e)
        {
            uBtnFirst.Enabled = uBtnPrevious.Enabled = uBtnNext.Enabled = uBtnLast.Enabled = true;
            uBtnSaveAsDraft.Enabled = false;
            if (uTabControlDistributorship.SelectedTab.Index == 0)
            {
                uBtnFirst.Enabled = uBtnPrevious.Enabled = false;
            }
            if (uTabControlDistributorship.SelectedTab.Index == uTabControlDistributorship.Tabs.Count - 1)
            {
                uBtnNext.Enabled = uBtnLast.Enabled = false;
                uBtnSaveAsDraft.Enabled = true;
            }
        }

        /// <summary>
        /// Setting SelectedTab raises SelectedTabChanged, which then refreshes the button states.
        /// This holds for each navigation click.
        /// </summary>
        private void uBtnFirst_Click(object sender, EventArgs e)
        {
            uTabControlDistributorship.SelectedTab = uTabControlDistributorship.Tabs[0];
        }

        private void uBtnLast_Click(object sender, EventArgs e)
        {
            // Count - 1 is the index of the final tab, which is also the tab where saving as a
            // draft becomes available.
            uTabControlDistributorship.SelectedTab = uTabControlDistributorship.Tabs[uTabControlDistributorship.Tabs.Count - 1];
        }

        private void uBtnPrevious_Click(object sender, EventArgs e)
        {
            // This guard keeps the index from going below 0 even if the button is clicked while it
            // should be disabled.
            if (uTabControlDistributorship.SelectedTab.Index > 0)
            {
                uTabControlDistributorship.SelectedTab = uTabControlDistributorship.Tabs[uTabControlDistributorship.SelectedTab.Index - 1];
            }
        }

        private void uBtnNext_Click(object sender, EventArgs e)
        {
            // This guard keeps the next index within Tabs. On the last tab the click does nothing.
            if (uTabControlDistributorship.SelectedTab.Index < uTabControlDistributorship.Tabs.Count - 1)
            {
                uTabControlDistributorship.SelectedTab = uTabControlDistributorship.Tabs[uTabControlDistributorship.SelectedTab.Index + 1];
            }
        }

        #endregion Form Events
    }
}
