/*
 * Declares the state of BrandDistributorshipEditorForm, a partial form class deriving from
 * BaseForm: two StringBuilder message fields that start out null, and references to the
 * Infragistics controls that make up a multi-tab editor. The controls fall into three parts. The
 * first is a bottom panel of buttons. The second is a tab control with twelve UltraTabPageControl
 * fields. The third is the group boxes on those pages, where labels sit beside text, masked,
 * combo, check and option-set editors. Several groups pair an UltraGrid with an Add button, a
 * Cancel button and the editors for one row's values. No field here has an initializer or sets a
 * parent, so each stays null until assigned, and declaration order does not show which page or
 * group holds a control.
 */
using System.Text;
using System.Windows.Forms;
using Infragistics.Win;
using Infragistics.Win.Misc;
using Infragistics.Win.UltraWinGrid;
using Infragistics.Win.UltraWinListView;
using Infragistics.Win.UltraWinTabControl;
using Infragistics.Win.UltraWinEditors;
using Infragistics.Win.UltraWinMaskedEdit;
using System.Drawing.Imaging;
using Infragistics.Win.UltraWinToolbars;
using SELRADEX.Utils;
using SELRADEX.ServerData;

namespace CMS
{
    public partial class BrandDistributorshipEditorForm : BaseForm
    {

        /// <summary>
        /// Starts as null rather than as an empty builder. Any code that appends to it must first
        /// assign a new StringBuilder, or the Append call throws a NullReferenceException. A null
        /// builder and an empty one (Length 0) are different states, so a check for "no message"
        /// has to handle both.
        /// </summary>
        private StringBuilder _validatePINMessage = null;
        /// <summary>
        /// Kept apart from _validatePINMessage, so text appended to one never shows up in the
        /// other. Checking one for content says nothing about the other. The same null rule
        /// applies: assign a builder before appending.
        /// </summary>
        private StringBuilder _invalidMessage = null;

        #region UI Elements
        /// <summary>
        /// The nine buttons declared after this panel are rejection reason, help, save as draft,
        /// the four navigation buttons (first, previous, next, last), send for approval and close.
        /// Their declaration order is not a screen order; for example, uBtnLast is declared between
        /// uBtnSaveAsDraft and uBtnSendForApproval.
        /// </summary>
        private Infragistics.Win.Misc.UltraPanel uPanelBottom;
        private Infragistics.Win.Misc.UltraButton uBtnRejectionReason;
        private Infragistics.Win.Misc.UltraButton uBtnHelp;
        private Infragistics.Win.Misc.UltraButton uBtnSaveAsDraft;
        private Infragistics.Win.Misc.UltraButton uBtnLast;
        private Infragistics.Win.Misc.UltraButton uBtnSendForApproval;
        private Infragistics.Win.Misc.UltraButton uBtnNext;
        private Infragistics.Win.Misc.UltraButton uBtnPrevious;
        private Infragistics.Win.Misc.UltraButton uBtnFirst;
        private Infragistics.Win.Misc.UltraButton uBtnClose;
        /// <summary>
        /// Twelve UltraTabPageControl fields are declared in this region. Eight have descriptive
        /// names: basic info, business info and company info 1 to 6. Four are named
        /// ultraTabPageControl1 to 4, so their role has to be read from the group boxes and editors
        /// placed on them.
        /// </summary>
        private Infragistics.Win.UltraWinTabControl.UltraTabControl uTabCtrlDistributorship;
        /// <summary>
        /// In Infragistics tab controls, a shared controls page holds controls that appear on every
        /// tab rather than on one page. Anything placed here is visible whichever tab is selected.
        /// </summary>
        private Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage ultraTabSharedControlsPage1;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl uTabPageCtrlBasicInfo;
        /// <summary>
        /// Contact details group: email, WhatsApp, mobile, residence and office numbers, each a
        /// plain UltraTextEditor, so every value is held as text and is not parsed as a number by
        /// the control itself.
        /// </summary>
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox4;
        /// <summary>
        /// The number in each ultraLabel field name does not follow the layout; for example,
        /// ultraLabel19 to ultraLabel15 run downward beside consecutive editors, and ultraLabel175
        /// and ultraLabel174 sit near uCmbCompany. A label's number tells nothing about which
        /// editor it describes.
        /// </summary>
        private Infragistics.Win.Misc.UltraLabel ultraLabel19;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtEmail;
        private Infragistics.Win.Misc.UltraLabel ultraLabel18;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtWhatsAppNo;
        private Infragistics.Win.Misc.UltraLabel ultraLabel17;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtMobileNo;
        private Infragistics.Win.Misc.UltraLabel ultraLabel16;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtResidenceNo;
        private Infragistics.Win.Misc.UltraLabel ultraLabel15;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtOfficeNo;
        /// <summary>
        /// An UltraOptionSet acts as a radio-button group, so at most one communication mode is
        /// selected at a time, and none is selected until an item is checked.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptCommunicationMode;
        private Infragistics.Win.Misc.UltraLabel ultraLabel20;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox1;
        /// <summary>
        /// The PIN is held in a plain UltraTextEditor, not an UltraMaskedEdit like the date fields
        /// further down, so the control type itself imposes no input mask on it.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPostalAddressPIN;
        private Infragistics.Win.Misc.UltraLabel ultraLabel11;
        /// <summary>
        /// State and district are two independent UltraComboEditor fields, each with its own item
        /// list and selection. Nothing in these declarations ties the district list to the state
        /// chosen.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraComboEditor uCmbPostalAddressState;
        private Infragistics.Win.Misc.UltraLabel ultraLabel10;
        private Infragistics.Win.UltraWinEditors.UltraComboEditor uCmbPostalAddressDistrict;
        private Infragistics.Win.Misc.UltraLabel ultraLabel9;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPostalAddressPO;
        private Infragistics.Win.Misc.UltraLabel ultraLabel8;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPostalAddressStreet;
        private Infragistics.Win.Misc.UltraLabel ultraLabel7;
        /// <summary>
        /// Type of location is an option set, so exactly one of its items or none is selected,
        /// never several at once.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptTypeOfLocation;
        private Infragistics.Win.Misc.UltraLabel ultraLabel6;
        private Infragistics.Win.Misc.UltraLabel lblUpload;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtRepresentativeName;
        /// <summary>
        /// The representative's type and name are separate controls, an option set and a text
        /// editor, and must be read and cleared separately.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptRepresentativeType;
        /// <summary>
        /// Nature of entity is an option set, declared beside uTxtOtherNatureOfEntity, a separate
        /// free-text editor. Reading the full nature of entity means reading both controls.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptNatureOfEntity;
        private Infragistics.Win.Misc.UltraLabel ultraLabel13;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtOtherNatureOfEntity;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtOrganizationName;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox5;
        private Infragistics.Win.Misc.UltraLabel ultraLabel2;
        private Infragistics.Win.Misc.UltraLabel ultraLabel1;
        /// <summary>
        /// This is the only control in the region declared public. Any class holding a reference to
        /// the form can read or change the PAN text editor directly, without going through the
        /// form's own methods.
        /// </summary>
        public Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPANNo;
        private Infragistics.Win.Misc.UltraLabel ultraLabel21;
        private Infragistics.Win.Misc.UltraLabel ultraLabel3;
        /// <summary>
        /// Company selection is a combo editor, so its value is one item of its list, or nothing,
        /// rather than typed free text.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraComboEditor uCmbCompany;
        private Infragistics.Win.Misc.UltraLabel ultraLabel175;
        private Infragistics.Win.Misc.UltraLabel ultraLabel174;
        private Infragistics.Win.Misc.UltraLabel ultraLabel5;
        /// <summary>
        /// Three separate combo editors, declared together. Each keeps its own list and selection,
        /// and nothing here links one to another.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraComboEditor uCmbJNR;
        private Infragistics.Win.UltraWinEditors.UltraComboEditor uCmbSNR;
        private Infragistics.Win.UltraWinEditors.UltraComboEditor uCmbGIC;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl uTabPageCtrlBusinessInfo;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox2;
        /// <summary>
        /// GST registration and composite GST are two separate option sets, with the GST number as
        /// a plain text editor declared beside them. The three are read independently.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptHasRegisteredGST;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox6;
        /// <summary>
        /// Micronutrient licence details: issuing authority and licence number are text editors,
        /// while the valid-up-to field is declared as an UltraMaskedEdit.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtMicronutrientIssuedBy;
        private Infragistics.Win.Misc.UltraLabel ultraLabel28;
        private Infragistics.Win.Misc.UltraLabel ultraLabel29;
        /// <summary>
        /// An UltraMaskedEdit constrains typed input to its mask, unlike the UltraTextEditor fields
        /// around it, so its raw text may include mask literals or prompt characters, depending on
        /// how the mask is configured.
        /// </summary>
        private Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit uTxtMicronutrientValidUpto;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtMicronutrientLicenseNo;
        private Infragistics.Win.Misc.UltraLabel ultraLabel30;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptHasCompositeGST;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtGSTNo;
        private Infragistics.Win.Misc.UltraLabel ultraLabel24;
        private Infragistics.Win.Misc.UltraLabel ultraLabel23;
        private Infragistics.Win.Misc.UltraLabel ultraLabel22;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox3;
        /// <summary>
        /// Renewal-applied is an option set here. On the documents page a separate text editor,
        /// uTxtPesticideLicenseRenewalFile, is declared, and the two are distinct fields.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptPesticideLicenseRenewalApplied;
        private Infragistics.Win.Misc.UltraLabel ultraLabel181;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPesticideIssuedBy;
        private Infragistics.Win.Misc.UltraLabel ultraLabel27;
        private Infragistics.Win.Misc.UltraLabel ultraLabel26;
        /// <summary>
        /// Pesticide licence validity uses an UltraMaskedEdit, like the micronutrient and
        /// date-of-birth fields. These three are the only masked editors in this region.
        /// </summary>
        private Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit uTxtPesticideLicenseValidUpto;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPesticideLicenseNo;
        private Infragistics.Win.Misc.UltraLabel ultraLabel25;
        /// <summary>
        /// Distance to the nearest distributor is a text editor, so its value is a string. Any
        /// numeric comparison requires parsing it first.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtNearestDistributorsDistance;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtNearestDistributorsName;
        /// <summary>
        /// Two yes-or-no style option sets about the existing network, each independent of the
        /// nearest-distributor text editors declared just above.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptExistingNetworkEffect;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptExistingDistributorOfEvsaroSeeds;
        private Infragistics.Win.Misc.UltraLabel ultraLabel158;
        private Infragistics.Win.Misc.UltraLabel ultraLabel156;
        private Infragistics.Win.Misc.UltraLabel ultraLabel155;
        private Infragistics.Win.Misc.UltraLabel ultraLabel153;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl uTabPageCtrlCompanyInfo1;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox7;
        /// <summary>
        /// Pesticide experience entry: this grid is declared with its own Add and Cancel buttons
        /// and four text editors for company, vintage of relationship, key products and approximate
        /// turnover, plus an option set asking whether the party is an existing distributor of
        /// pesticides.
        /// </summary>
        private Infragistics.Win.UltraWinGrid.UltraGrid ugPesticideExp;
        private Infragistics.Win.Misc.UltraButton uBtnCancelPesticidesExp;
        private Infragistics.Win.Misc.UltraButton uBtnAddPesticidesExp;
        private Infragistics.Win.Misc.UltraLabel ultraLabel41;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtApproxTurnoverPesticidesExp;
        private Infragistics.Win.Misc.UltraLabel ultraLabel40;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtKeyProductsPesticidesExp;
        private Infragistics.Win.Misc.UltraLabel ultraLabel39;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtVintageOfRelationshipPesticidesExp;
        private Infragistics.Win.Misc.UltraLabel ultraLabel38;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtCompanyPesticidesExp;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptIsExistingDistributorOfPesticides;
        private Infragistics.Win.Misc.UltraLabel ultraLabel37;
        /// <summary>
        /// Dealing years and year of establishment are both text editors, not masked or numeric
        /// editors, so each is read as a string.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPesticidesOrMicronutrientsDealingYears;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtYearOfEstablishment;
        private Infragistics.Win.Misc.UltraLabel ultraLabel36;
        private Infragistics.Win.Misc.UltraLabel ultraLabel35;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox20;
        /// <summary>
        /// Date of birth uses an UltraMaskedEdit, so, like the licence dates, it follows an input
        /// mask rather than accepting free text.
        /// </summary>
        private Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit uTxtDOB;
        private Infragistics.Win.Misc.UltraLabel ultraLabel165;
        private Infragistics.Win.Misc.UltraPanel ultraPanel1;
        private Infragistics.Win.Misc.UltraLabel ultraLabel180;
        /// <summary>
        /// The authorized person photo involves four controls: a picture box, browse and remove
        /// buttons, and the uTxtAuthorizedPersonPhoto text editor. The picture and the text editor
        /// are separate fields, and neither is bound to the other by these declarations.
        /// </summary>
        private Infragistics.Win.Misc.UltraButton uBtnAuthorizedPersonPhotoRemove;
        private Infragistics.Win.Misc.UltraButton uBtnAuthorizedPersonPhotoBrowse;
        private Infragistics.Win.UltraWinEditors.UltraPictureBox uPicAuthorizedPersonPhoto;
        /// <summary>
        /// Relationship and gender of the authorized person are option sets, each allowing one
        /// selection, and are separate from the name text editor.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptAuthorizedPersonRelationship;
        private Infragistics.Win.Misc.UltraLabel ultraLabel32;
        private Infragistics.Win.Misc.UltraLabel ultraLabel34;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtAuthorizedPersonPhoto;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtAuthorizedPersonName;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptAuthorizedPersonGender;
        private Infragistics.Win.Misc.UltraLabel ultraLabel33;
        /// <summary>
        /// The company info 2 and 3 pages are declared back to back with no controls between them.
        /// This is a further sign that declaration order does not reflect which page holds which
        /// control.
        /// </summary>
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl uTabPageCtrlCompanyInfo2;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl uTabPageCtrlCompanyInfo3;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox8;
        private Infragistics.Win.Misc.UltraButton uBtnCancelMicronutrientsExp;
        private Infragistics.Win.Misc.UltraButton uBtnAddMicronutrientsExp;
        /// <summary>
        /// Micronutrient experience has the same shape as pesticide experience: a grid, Add and
        /// Cancel buttons, and company, vintage, key products and turnover editors. Every field is
        /// distinct, so a layout change to one group has to be repeated in the other.
        /// </summary>
        private Infragistics.Win.UltraWinGrid.UltraGrid ugMicronutrientExp;
        private Infragistics.Win.Misc.UltraLabel ultraLabel42;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtApproxTurnoverMicronutrientsExp;
        private Infragistics.Win.Misc.UltraLabel ultraLabel43;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtKeyProductsMicronutrientsExp;
        private Infragistics.Win.Misc.UltraLabel ultraLabel44;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtVintageOfRelationshipMicronutrientsExp;
        private Infragistics.Win.Misc.UltraLabel ultraLabel45;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtCompanyMicronutrientsExp;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptIsExistingDistributorOfMicronutrients;
        private Infragistics.Win.Misc.UltraLabel ultraLabel46;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox9;
        private Infragistics.Win.Misc.UltraButton uBtnCancelMarketExp;
        private Infragistics.Win.Misc.UltraButton uBtnAddMarketExp;
        /// <summary>
        /// Market experience grid, with editors for retailers' name, retailers' number, approximate
        /// turnover and name, and its own Add and Cancel buttons.
        /// </summary>
        private Infragistics.Win.UltraWinGrid.UltraGrid ugMarketExp;
        private Infragistics.Win.Misc.UltraLabel ultraLabel47;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtRetailersNameMarketExp;
        private Infragistics.Win.Misc.UltraLabel ultraLabel48;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtRetailersNoMarketExp;
        private Infragistics.Win.Misc.UltraLabel ultraLabel49;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtApproxTurnoverMarketExp;
        private Infragistics.Win.Misc.UltraLabel ultraLabel50;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtNameMarketExp;
        private Infragistics.Win.Misc.UltraLabel ultraLabel56;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtOthersDistributorOf;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtSeedsDistributorOf;
        private Infragistics.Win.Misc.UltraLabel ultraLabel55;
        private Infragistics.Win.Misc.UltraLabel ultraLabel54;
        private Infragistics.Win.Misc.UltraLabel ultraLabel53;
        /// <summary>
        /// Three check editors cover dealing in seeds, fertilizer and others. Each is declared
        /// beside a text editor naming whom the party distributes for. A check editor and its text
        /// editor are separate controls.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraCheckEditor uChkIsDealingInOthers;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtNonAgricultureBusinessOverview;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtFartilizerDistributorOf;
        private Infragistics.Win.UltraWinEditors.UltraCheckEditor uChkIsDealingInSeeds;
        private Infragistics.Win.UltraWinEditors.UltraCheckEditor uChkIsDealingInFartilizer;
        /// <summary>
        /// Option sets for having non-agriculture or other agriculture business. The
        /// non-agriculture overview text editor declared above them is a separate field.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptHasNonAgricultureBusiness;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptHasOtherAgricultureBusiness;
        private Infragistics.Win.Misc.UltraLabel ultraLabel51;
        private Infragistics.Win.Misc.UltraLabel ultraLabel57;
        private Infragistics.Win.Misc.UltraLabel ultraLabel52;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl uTabPageCtrlCompanyInfo4;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox10;
        /// <summary>
        /// Crop cultivated grid. Unlike the other entry grids, one of its inputs is a combo editor,
        /// uCmbTypeCrop, alongside text editors for crop name, approximate area and approximate
        /// volume.
        /// </summary>
        private Infragistics.Win.UltraWinGrid.UltraGrid ugCropCultivated;
        private Infragistics.Win.UltraWinEditors.UltraComboEditor uCmbTypeCrop;
        private Infragistics.Win.Misc.UltraButton uBtnCancelCropCultivated;
        private Infragistics.Win.Misc.UltraButton uBtnAddCropCultivated;
        private Infragistics.Win.Misc.UltraLabel ultraLabel59;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtApproxVolumeCrop;
        private Infragistics.Win.Misc.UltraLabel ultraLabel60;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtApproxAreaCrop;
        private Infragistics.Win.Misc.UltraLabel ultraLabel61;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtCropName;
        private Infragistics.Win.Misc.UltraLabel ultraLabel62;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox11;
        private Infragistics.Win.Misc.UltraButton uBtnCancelHerbicides;
        private Infragistics.Win.Misc.UltraButton uBtnAddHerbicides;
        /// <summary>
        /// Herbicides, pesticides, fungicides and micronutrients each have a sold grid with the
        /// same four inputs: molecules, crops, key brands and approximate volume, plus Add and
        /// Cancel buttons. The four sets are separate fields, so each must be handled on its own.
        /// </summary>
        private Infragistics.Win.UltraWinGrid.UltraGrid ugHerbicidesSold;
        private Infragistics.Win.Misc.UltraLabel ultraLabel63;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtApproxVolumeHerbicides;
        private Infragistics.Win.Misc.UltraLabel ultraLabel64;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtKeyBrandsHerbicides;
        private Infragistics.Win.Misc.UltraLabel ultraLabel65;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtCropsHerbicides;
        private Infragistics.Win.Misc.UltraLabel ultraLabel66;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtMoleculesHerbicides;
        /// <summary>
        /// Area of operation is a single free-text editor, not tied to any grid.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtAreaOfOperation;
        private Infragistics.Win.Misc.UltraLabel ultraLabel58;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl uTabPageCtrlCompanyInfo5;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox13;
        /// <summary>
        /// Despite its uTxt prefix, this field is an UltraButton. It is declared beside
        /// uBtnAddPesticides and ugPesticidesSold, and code looking for the cancel button of that
        /// group has to use this name.
        /// </summary>
        private Infragistics.Win.Misc.UltraButton uTxtCancelPesticides;
        private Infragistics.Win.Misc.UltraButton uBtnAddPesticides;
        private Infragistics.Win.UltraWinGrid.UltraGrid ugPesticidesSold;
        private Infragistics.Win.Misc.UltraLabel ultraLabel71;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtApproxVolumePesticides;
        private Infragistics.Win.Misc.UltraLabel ultraLabel72;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtKeyBrandsPesticides;
        private Infragistics.Win.Misc.UltraLabel ultraLabel73;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtCropsPesticides;
        private Infragistics.Win.Misc.UltraLabel ultraLabel74;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtMoleculesPesticides;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox12;
        private Infragistics.Win.Misc.UltraButton uBtnCancelFungicides;
        private Infragistics.Win.Misc.UltraButton uBtnAddFungicides;
        private Infragistics.Win.UltraWinGrid.UltraGrid ugFungicidesSold;
        private Infragistics.Win.Misc.UltraLabel ultraLabel67;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtApproxVolumeFungicides;
        private Infragistics.Win.Misc.UltraLabel ultraLabel68;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtKeyBrandsFungicides;
        private Infragistics.Win.Misc.UltraLabel ultraLabel69;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtCropsFungicides;
        private Infragistics.Win.Misc.UltraLabel ultraLabel70;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtMoleculesFungicides;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl uTabPageCtrlCompanyInfo6;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox15;
        private Infragistics.Win.UltraWinEditors.UltraComboEditor uCmbProducts;
        /// <summary>
        /// Coming-year sales plan grid. Products are picked from the uCmbProducts combo, and two
        /// quantity text editors hold year 1 and year 2. The suggestion text editor is declared
        /// nearby as a separate field.
        /// </summary>
        private Infragistics.Win.UltraWinGrid.UltraGrid ugCommingYearSalesPlan;
        private Infragistics.Win.Misc.UltraButton uBtnCancelSalesPlan;
        private Infragistics.Win.Misc.UltraButton uBtnAddSalesPlan;
        private Infragistics.Win.Misc.UltraLabel ultraLabel80;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtQuantityYear2;
        private Infragistics.Win.Misc.UltraLabel ultraLabel81;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtQuantityYear1;
        private Infragistics.Win.Misc.UltraLabel ultraLabel82;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtSuggestion;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox14;
        private Infragistics.Win.Misc.UltraButton uBtnCancelMicronutrients;
        private Infragistics.Win.Misc.UltraButton uBtnAddMicronutrients;
        private Infragistics.Win.UltraWinGrid.UltraGrid ugMicronutrientsSold;
        private Infragistics.Win.Misc.UltraLabel ultraLabel75;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtApproxVolumeMicronutrients;
        private Infragistics.Win.Misc.UltraLabel ultraLabel76;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtKeyBrandsMicronutrients;
        private Infragistics.Win.Misc.UltraLabel ultraLabel77;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtCropsMicronutrients;
        private Infragistics.Win.Misc.UltraLabel ultraLabel78;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtMoleculesMicronutrients;
        private Infragistics.Win.Misc.UltraLabel ultraLabel79;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl ultraTabPageControl1;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox16;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox18;
        /// <summary>
        /// CCOD facility group: an option set for whether the facility exists, and text editors for
        /// bank name, branch name with address, and the limit. All values are strings.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptHasCCODBankFacility;
        /// <summary>
        /// Paid-through is an option set with a cheque number text editor declared after it. The
        /// two are separate controls, read independently.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptPaidThrough;
        private Infragistics.Win.Misc.UltraLabel ultraLabel93;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtChequeNo;
        private Infragistics.Win.Misc.UltraLabel ultraLabel94;
        private Infragistics.Win.Misc.UltraLabel ultraLabel92;
        /// <summary>
        /// uTxtSecurityDeposite here and uTxtSecurityDepositeAmount on the documents page are two
        /// distinct text editors. A value entered in one does not appear in the other unless code
        /// copies it.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtSecurityDeposite;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtCCODLimitInLakhs;
        private Infragistics.Win.Misc.UltraLabel ultraLabel91;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtCCODBranchNameWithAddress;
        private Infragistics.Win.Misc.UltraLabel ultraLabel90;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtCCODBankName;
        private Infragistics.Win.Misc.UltraLabel ultraLabel89;
        private Infragistics.Win.Misc.UltraLabel ultraLabel88;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox17;
        /// <summary>
        /// Primary bank account details: account type as an option set, and account number, IFSC
        /// code, bank name and branch with address as text editors.
        /// </summary>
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
        private Infragistics.Win.Misc.UltraLabel ultraLabel109;
        /// <summary>
        /// Asset questions: house property, land parcel, two-wheelers and four-wheelers (has and
        /// used for) are option sets. The vehicle counts are text editors declared further down.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptHasHouseProperty;
        private Infragistics.Win.Misc.UltraLabel ultraLabel108;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptHasLandPercel;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptUsedFor4Wheelers;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptUsedFor2Wheelers;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptHas4Wheelers;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptHas2Wheelers;
        private Infragistics.Win.Misc.UltraLabel ultraLabel107;
        private Infragistics.Win.Misc.UltraLabel ultraLabel104;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtGodownAddress;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtOfficeAddress;
        private Infragistics.Win.Misc.UltraLabel ultraLabel100;
        private Infragistics.Win.Misc.UltraLabel ultraLabel97;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtApproxGodownSize;
        /// <summary>
        /// Vehicle counts, employee count and office and godown sizes are all plain text editors,
        /// so each number arrives as a string and needs parsing before arithmetic.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtNoOf4Wheelers;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtNoOf2Wheelers;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtNumberOfEmployees;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtApproxOfficeSize;
        private Infragistics.Win.Misc.UltraLabel ultraLabel99;
        private Infragistics.Win.Misc.UltraLabel ultraLabel96;
        private Infragistics.Win.Misc.UltraLabel ultraLabel106;
        private Infragistics.Win.Misc.UltraLabel ultraLabel103;
        /// <summary>
        /// Office and godown ownership are option sets, separate from the address and size text
        /// editors declared with them.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptIsGodownOwnedByDistributor;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptIsOfficeOwnedByDistributor;
        private Infragistics.Win.Misc.UltraLabel ultraLabel101;
        private Infragistics.Win.Misc.UltraLabel ultraLabel98;
        private Infragistics.Win.Misc.UltraLabel ultraLabel105;
        private Infragistics.Win.Misc.UltraLabel ultraLabel95;
        private Infragistics.Win.Misc.UltraLabel ultraLabel102;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl ultraTabPageControl2;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox21;
        /// <summary>
        /// Document checks: each proof has a file text editor plus option sets. ID proof has three
        /// option sets (signed and stamped, tallies with PAN, type), and address proof has four,
        /// adding tallies with ID proof.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtIDProofFile;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptIDProofSignedAndStamped;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptIDProofTalliesWIthPAN;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptIDProofType;
        private Infragistics.Win.Misc.UltraLabel ultraLabel113;
        private Infragistics.Win.Misc.UltraLabel ultraLabel114;
        private Infragistics.Win.Misc.UltraLabel ultraLabel112;
        private Infragistics.Win.Misc.UltraLabel ultraLabel111;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtAddressProofFile;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptAddressProofSignedAndStamped;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptAddressProofTalliesWIthPAN;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptAddressProofTalliesWithIDProof;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptAddressProofType;
        private Infragistics.Win.Misc.UltraLabel ultraLabel118;
        private Infragistics.Win.Misc.UltraLabel ultraLabel117;
        private Infragistics.Win.Misc.UltraLabel ultraLabel119;
        private Infragistics.Win.Misc.UltraLabel ultraLabel116;
        private Infragistics.Win.Misc.UltraLabel ultraLabel115;
        /// <summary>
        /// The PAN file and GST certificate file each carry two option sets: signed and stamped,
        /// and tallies with ID proof.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPANFile;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptPANSignedAndStamped;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptPANTalliesWithIDProof;
        private Infragistics.Win.Misc.UltraLabel ultraLabel123;
        private Infragistics.Win.Misc.UltraLabel ultraLabel122;
        private Infragistics.Win.Misc.UltraLabel ultraLabel121;
        private Infragistics.Win.Misc.UltraLabel ultraLabel120;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtGSTCertificateFile;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptGSTCertificateSignedAndStamped;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptGSTCertificateTalliesWithIDProof;
        private Infragistics.Win.Misc.UltraLabel ultraLabel130;
        private Infragistics.Win.Misc.UltraLabel ultraLabel129;
        private Infragistics.Win.Misc.UltraLabel ultraLabel128;
        private Infragistics.Win.Misc.UltraLabel ultraLabel127;
        /// <summary>
        /// The pesticide licence file carries four option sets: signed and stamped, renewal
        /// application collected, valid from date, and tallies with ID proof.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPesticideLicenseFile;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptPesticideLicenseSignedAndStamped;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptPesticideLicenseRenewalAppCollected;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptIsPesticideLicenseValidFromDate;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptPesticideLicenseTalliesWithIDProof;
        private Infragistics.Win.Misc.UltraLabel ultraLabel138;
        private Infragistics.Win.Misc.UltraLabel ultraLabel136;
        private Infragistics.Win.Misc.UltraLabel ultraLabel135;
        private Infragistics.Win.Misc.UltraLabel ultraLabel137;
        private Infragistics.Win.Misc.UltraLabel ultraLabel134;
        private Infragistics.Win.Misc.UltraLabel ultraLabel133;
        /// <summary>
        /// The bank statement file carries four option sets: signed and stamped, significant
        /// transaction, last three months, and tallies with ID proof.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtBankStatementFile;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptBankStatementSignedAndStamped;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptBankStatementSignificantTransaction;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptBankStatementForLast3Months;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptBankStatementTalliesWithIDProof;
        private Infragistics.Win.Misc.UltraLabel ultraLabel145;
        private Infragistics.Win.Misc.UltraLabel ultraLabel147;
        private Infragistics.Win.Misc.UltraLabel ultraLabel152;
        private Infragistics.Win.Misc.UltraLabel ultraLabel157;
        private Infragistics.Win.Misc.UltraLabel ultraLabel159;
        private Infragistics.Win.Misc.UltraLabel ultraLabel164;
        /// <summary>
        /// Security deposit amount is a text editor and collection is an option set. Both are
        /// separate from uTxtSecurityDeposite in the CCOD group.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtSecurityDepositeAmount;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptSecurityDepositeCollected;
        private Infragistics.Win.Misc.UltraLabel ultraLabel154;
        private Infragistics.Win.Misc.UltraLabel ultraLabel150;
        /// <summary>
        /// The renewal file is its own text editor, with no option sets declared for it here.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPesticideLicenseRenewalFile;
        private Infragistics.Win.Misc.UltraLabel ultraLabel179;
        private Infragistics.Win.Misc.UltraLabel ultraLabel178;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl ultraTabPageControl3;
        /// <summary>
        /// This group holds the same set of checks as uGrpBoxELVOVEL. That set is: representative
        /// signature on pages 1 and 6, photograph on page 1, mandatory fields on pages 1, 2, 3, 4
        /// and 6, the five blank cheque checks, the bank name of the cheque, and the cheque and
        /// full form files. The two groups are separate controls, so each is read and set on its
        /// own.
        /// </summary>
        private Infragistics.Win.Misc.UltraGroupBox uGrpBoxSELRADEX;
        /// <summary>
        /// These fields are declared in a different order from their counterparts in the other
        /// checklist group: here the page options come first and the cheque controls after, while
        /// the other group starts with the full form file. Pair fields by name, not by position.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptSELRADEXRepresentativeSignatureOnPage6;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptSELRADEXRepresentativePhotographOnPage1;
        private Infragistics.Win.Misc.UltraLabel ultraLabel124;
        private Infragistics.Win.Misc.UltraLabel ultraLabel173;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptSELRADEXRepresentativeSignatureOnPage1;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptSELRADEXFilledupPage3MandetoryFields;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptSELRADEXFilledupPage6MandetoryFields;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptSELRADEXFilledupPage2MandetoryFields;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptSELRADEXFilledupPage4MandetoryFields;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptSELRADEXFilledupPage1MandetoryFields;
        private Infragistics.Win.Misc.UltraLabel ultraLabel171;
        private Infragistics.Win.Misc.UltraLabel ultraLabel168;
        private Infragistics.Win.Misc.UltraLabel ultraLabel170;
        private Infragistics.Win.Misc.UltraLabel ultraLabel167;
        private Infragistics.Win.Misc.UltraLabel ultraLabel169;
        private Infragistics.Win.Misc.UltraLabel ultraLabel166;
        /// <summary>
        /// Bank name of the blank cheque and the cheque file are free-text editors. The five cheque
        /// checks that follow are option sets, each holding one selection.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtSELRADEXBankNameOfBlankCheque;
        private Infragistics.Win.Misc.UltraLabel ultraLabel182;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtSELRADEXBlankChequeFile;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptSELRADEXBlankChequeIsNoCrossed;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptSELRADEXBlankChequeContainsNoDate;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptSELRADEXBlankChequeValidSignature;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptSELRADEXBlankChequeNonCooperativeBank;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptSELRADEXBlankCheque3Leaf;
        private Infragistics.Win.Misc.UltraLabel ultraLabel149;
        private Infragistics.Win.Misc.UltraLabel ultraLabel148;
        private Infragistics.Win.Misc.UltraLabel ultraLabel146;
        private Infragistics.Win.Misc.UltraLabel ultraLabel143;
        private Infragistics.Win.Misc.UltraLabel ultraLabel141;
        private Infragistics.Win.Misc.UltraLabel ultraLabel140;
        private Infragistics.Win.Misc.UltraLabel ultraLabel139;
        /// <summary>
        /// Full form file text editor for this checklist group, separate from
        /// uTxtELVOVELFullFormFile.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtSELRADEXFullFormFile;
        private Infragistics.Win.Misc.UltraLabel ultraLabel176;
        private Infragistics.Win.Misc.UltraLabel ublSeperator;
        private Infragistics.Win.Misc.UltraLabel ultraLabel4;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl ultraTabPageControl4;
        private Infragistics.Win.Misc.UltraLabel ultraLabel185;
        /// <summary>
        /// This mirrors uGrpBoxSELRADEX check for check, but every option set and text editor here
        /// is a distinct field.
        /// </summary>
        private Infragistics.Win.Misc.UltraGroupBox uGrpBoxELVOVEL;
        private Infragistics.Win.Misc.UltraLabel ultraLabel184;
        private Infragistics.Win.Misc.UltraLabel ultraLabel183;
        /// <summary>
        /// Counterpart fields of the other checklist group, starting with the full form file, then
        /// bank name and cheque file, then the five cheque option sets, and last the page checks.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtELVOVELFullFormFile;
        private Infragistics.Win.Misc.UltraLabel ultraLabel177;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtELVOVELBankNameOfBlankCheque;
        private Infragistics.Win.Misc.UltraLabel ultraLabel142;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtELVOVELBlankChequeFile;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptELVOVELBlankChequeIsNoCrossed;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptELVOVELBlankChequeContainsNoDate;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptELVOVELBlankChequeValidSignature;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptELVOVELBlankChequeNonCooperativeBank;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptELVOVELBlankCheque3Leaf;
        private Infragistics.Win.Misc.UltraLabel ultraLabel144;
        private Infragistics.Win.Misc.UltraLabel ultraLabel151;
        private Infragistics.Win.Misc.UltraLabel ultraLabel160;
        private Infragistics.Win.Misc.UltraLabel ultraLabel161;
        private Infragistics.Win.Misc.UltraLabel ultraLabel162;
        private Infragistics.Win.Misc.UltraLabel ultraLabel163;
        private Infragistics.Win.Misc.UltraLabel ultraLabel172;
        /// <summary>
        /// Signature, photograph and mandatory-field page checks for this group. Page 5 has no
        /// mandatory-field option set in either group.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptELVOVELRepresentativeSignatureOnPage6;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptELVOVELRepresentativePhotographOnPage1;
        private Infragistics.Win.Misc.UltraLabel ultraLabel12;
        private Infragistics.Win.Misc.UltraLabel ultraLabel14;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptELVOVELRepresentativeSignatureOnPage1;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptELVOVELFilledupPage3MandetoryFields;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptELVOVELFilledupPage6MandetoryFields;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptELVOVELFilledupPage2MandetoryFields;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptELVOVELFilledupPage4MandetoryFields;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptELVOVELFilledupPage1MandetoryFields;
        private Infragistics.Win.Misc.UltraLabel ultraLabel31;
        private Infragistics.Win.Misc.UltraLabel ultraLabel110;
        private Infragistics.Win.Misc.UltraLabel ultraLabel125;
        private Infragistics.Win.Misc.UltraLabel ultraLabel126;
        private Infragistics.Win.Misc.UltraLabel ultraLabel131;
        private Infragistics.Win.Misc.UltraLabel ultraLabel132;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox19;
        /// <summary>
        /// Requester justification, required credit limit and proposed business volume are plain
        /// text editors, so the limit and volume are strings that need parsing before any numeric
        /// check.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtRequesterJustification;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtRequiredCreditLimit;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtProposedBusinessVolume;
        private Infragistics.Win.Misc.UltraLabel ultraLabel186;
        private Infragistics.Win.Misc.UltraLabel ultraLabel187;
        private Infragistics.Win.Misc.UltraLabel ultraLabel188;
        #endregion UI Elements
    }
}
