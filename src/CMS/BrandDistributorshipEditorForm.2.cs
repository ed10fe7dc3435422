//***********************************************************************************************
//* File             :   BrandDistributorshipEditorForm.cs
//*-----------------------------------------------------------------------------------------------
//* Description      :   Used to Add/Edit Brand Distributorship.
//***********************************************************************************************
#region Namespace
using SELRADEX.Utils;
using System.ComponentModel;
using System.Text;
using System.Windows.Forms;
using SELRADEX.Services.Interface;
using SELRADEX.Services.Factory;
using Infragistics.Win.UltraWinGrid;
using CMS.GlobalSearch;
using Infragistics.Win;
using SELRADEX.ServerData;
using CefSharp;
using SELRADEX.ServerData.HREmployeeManagement;
using SELRADEX.ServerData.OpsPlanAndExecutionManagement;
#endregion

namespace CMS
{
    public partial class BrandDistributorshipEditorForm : BaseForm
    {
        #region Controls
        /// <summary>
        /// Every field in this region is declared without an initializer, so each one is null until
        /// an instance is created and assigned to it. Reading any control before that assignment,
        /// such as from a constructor that runs earlier, throws a NullReferenceException.
        /// </summary>
        private Infragistics.Win.Misc.UltraPanel uPanelBottom;
        /// <summary>
        /// The bottom-panel command buttons are all UltraButton fields, so pressing one only raises
        /// its Click event. These declarations give none of them any action; each does whatever
        /// handler is attached to it.
        /// </summary>
        private Infragistics.Win.Misc.UltraButton uBtnRejectionReason;
        private Infragistics.Win.Misc.UltraButton uBtnHelp;
        private Infragistics.Win.Misc.UltraButton uBtnSaveAsDraft;
        /// <summary>
        /// The First, Previous, Next and Last buttons are declared in a different order from their
        /// names, with Last before Next. Declaration order has no effect in Windows Forms, because
        /// on-screen position comes from each button's Location and keyboard order from its
        /// TabIndex.
        /// </summary>
        private Infragistics.Win.Misc.UltraButton uBtnLast;
        private Infragistics.Win.Misc.UltraButton uBtnSendForApproval;
        private Infragistics.Win.Misc.UltraButton uBtnNext;
        private Infragistics.Win.Misc.UltraButton uBtnPrevious;
        private Infragistics.Win.Misc.UltraButton uBtnFirst;
        private Infragistics.Win.Misc.UltraButton uBtnClose;
        /// <summary>
        /// An UltraTabControl shows one page at a time. The UltraTabPageControl fields in this
        /// region are page containers: BasicInfo, BusinessInfo, CompanyInfo1 to CompanyInfo6, and
        /// the generically named ultraTabPageControl1 to ultraTabPageControl4.
        /// </summary>
        private Infragistics.Win.UltraWinTabControl.UltraTabControl uTabCtrlDistributorship;
        /// <summary>
        /// An UltraTabSharedControlsPage holds controls that appear on every tab of its tab
        /// control, not on one page. Anything placed on it stays visible whichever tab is selected.
        /// </summary>
        private Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage ultraTabSharedControlsPage1;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl uTabPageCtrlBasicInfo;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox4;
        /// <summary>
        /// The numbered ultraLabel fields carry no link to an editor in their names. To find the
        /// caption beside a given editor, use its text or location, not its number.
        /// </summary>
        private Infragistics.Win.Misc.UltraLabel ultraLabel19;
        /// <summary>
        /// The contact numbers and e-mail are plain UltraTextEditor fields, so each value is free
        /// text. Nothing in the declaration limits these editors to digits or to an e-mail format.
        /// </summary>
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
        /// An UltraOptionSet shows option buttons from its Items collection, and at most one can be
        /// checked at a time. When none is checked, CheckedIndex is -1 and CheckedItem is null.
        /// Code reading uOptCommunicationMode, or any other option set in this region, must allow
        /// for that unselected case.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptCommunicationMode;
        private Infragistics.Win.Misc.UltraLabel ultraLabel20;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox1;
        /// <summary>
        /// The postal address uses text editors for the PIN, post office and street, but
        /// UltraComboEditor fields for state and district. Those two combos have a null
        /// SelectedItem until a choice is made.
        /// </summary>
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
        /// <summary>
        /// uOptTypeOfLocation is another single-choice option set, so its value is an item of its
        /// list, not free text.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptTypeOfLocation;
        private Infragistics.Win.Misc.UltraLabel ultraLabel6;
        /// <summary>
        /// lblUpload is a named label, unlike the numbered ultraLabel fields around it.
        /// </summary>
        private Infragistics.Win.Misc.UltraLabel lblUpload;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtRepresentativeName;
        /// <summary>
        /// The representative and entity fields mix option sets (representative type, nature of
        /// entity) with free-text editors (representative name, other nature of entity,
        /// organization name). The two kinds are read differently: an option set through its
        /// checked item, a text editor through its text.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptRepresentativeType;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptNatureOfEntity;
        private Infragistics.Win.Misc.UltraLabel ultraLabel13;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtOtherNatureOfEntity;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtOrganizationName;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox5;
        private Infragistics.Win.Misc.UltraLabel ultraLabel2;
        private Infragistics.Win.Misc.UltraLabel ultraLabel1;
        /// <summary>
        /// uTxtPANNo is public, unlike every other control field here. Code outside this class can
        /// therefore read or change the PAN text directly. Renaming the field or narrowing its
        /// access breaks any such caller at compile time.
        /// </summary>
        public Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPANNo;
        private Infragistics.Win.Misc.UltraLabel ultraLabel21;
        private Infragistics.Win.Misc.UltraLabel ultraLabel3;
        /// <summary>
        /// uCmbCompany, uCmbJNR, uCmbSNR and uCmbGIC are all UltraComboEditor fields. When no item
        /// is selected, each has a null SelectedItem.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraComboEditor uCmbCompany;
        private Infragistics.Win.Misc.UltraLabel ultraLabel175;
        private Infragistics.Win.Misc.UltraLabel ultraLabel174;
        private Infragistics.Win.Misc.UltraLabel ultraLabel5;
        private Infragistics.Win.UltraWinEditors.UltraComboEditor uCmbJNR;
        private Infragistics.Win.UltraWinEditors.UltraComboEditor uCmbSNR;
        private Infragistics.Win.UltraWinEditors.UltraComboEditor uCmbGIC;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl uTabPageCtrlBusinessInfo;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox2;
        /// <summary>
        /// The GST section pairs two option sets, uOptHasRegisteredGST and uOptHasCompositeGST,
        /// with a free-text GST number editor. The text editor has no declared link to either
        /// option set.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptHasRegisteredGST;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox6;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtMicronutrientIssuedBy;
        private Infragistics.Win.Misc.UltraLabel ultraLabel28;
        private Infragistics.Win.Misc.UltraLabel ultraLabel29;
        /// <summary>
        /// uTxtMicronutrientValidUpto is an UltraMaskedEdit, not a plain text editor. Depending on
        /// its mask data mode, its Text can include the mask's literal and prompt characters. Code
        /// that turns it into a date must parse the form the mask actually produces.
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
        /// The pesticide licence renewal choice is an option set, while the licence number and
        /// issuing authority are free text.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptPesticideLicenseRenewalApplied;
        private Infragistics.Win.Misc.UltraLabel ultraLabel181;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPesticideIssuedBy;
        private Infragistics.Win.Misc.UltraLabel ultraLabel27;
        private Infragistics.Win.Misc.UltraLabel ultraLabel26;
        /// <summary>
        /// uTxtPesticideLicenseValidUpto is a masked editor like the micronutrient validity field.
        /// The same rule applies: parse the masked text, or its Value, rather than assuming a bare
        /// date string.
        /// </summary>
        private Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit uTxtPesticideLicenseValidUpto;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPesticideLicenseNo;
        private Infragistics.Win.Misc.UltraLabel ultraLabel25;
        /// <summary>
        /// The nearest distributor's distance is held in a text editor, so it arrives as a string.
        /// It needs parsing before it can be used as a number, and an empty or non-numeric entry
        /// must be handled.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtNearestDistributorsDistance;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtNearestDistributorsName;
        /// <summary>
        /// uOptExistingNetworkEffect and uOptExistingDistributorOfEvsaroSeeds are single-choice
        /// option sets. Each reports CheckedIndex -1 while unanswered.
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
        /// The pesticide-experience group declares an UltraGrid, Add and Cancel buttons, and four
        /// entry editors for company, vintage of relationship, key products and approximate
        /// turnover. Similar groupings of grid, Add and Cancel buttons and entry editors appear for
        /// micronutrient experience, market experience, crops cultivated, herbicides, pesticides,
        /// fungicides, micronutrients sold and the coming-year sales plan.
        /// </summary>
        private Infragistics.Win.UltraWinGrid.UltraGrid ugPesticideExp;
        private Infragistics.Win.Misc.UltraButton uBtnCancelPesticidesExp;
        private Infragistics.Win.Misc.UltraButton uBtnAddPesticidesExp;
        private Infragistics.Win.Misc.UltraLabel ultraLabel41;
        /// <summary>
        /// Approximate turnover is free text in this editor. Any arithmetic or comparison on it
        /// needs an explicit parse that handles blanks and non-numeric text.
        /// </summary>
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
        /// The dealing years and year of establishment are text editors, so both come in as
        /// strings. They need parsing and range checks before being treated as numbers.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPesticidesOrMicronutrientsDealingYears;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtYearOfEstablishment;
        private Infragistics.Win.Misc.UltraLabel ultraLabel36;
        private Infragistics.Win.Misc.UltraLabel ultraLabel35;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox20;
        /// <summary>
        /// uTxtDOB is an UltraMaskedEdit, so the date of birth is entered through a mask. Its text
        /// can contain prompt characters while the entry is incomplete.
        /// </summary>
        private Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit uTxtDOB;
        private Infragistics.Win.Misc.UltraLabel ultraLabel165;
        private Infragistics.Win.Misc.UltraPanel ultraPanel1;
        private Infragistics.Win.Misc.UltraLabel ultraLabel180;
        /// <summary>
        /// The photo Remove and Browse buttons are plain UltraButton fields next to the picture box
        /// and the photo text editor. Any link between them comes from handlers, not from these
        /// declarations.
        /// </summary>
        private Infragistics.Win.Misc.UltraButton uBtnAuthorizedPersonPhotoRemove;
        private Infragistics.Win.Misc.UltraButton uBtnAuthorizedPersonPhotoBrowse;
        /// <summary>
        /// An UltraPictureBox shows whatever Image is assigned to it and holds no file path of its
        /// own. Any path or file name for the photo must be kept in a separate field.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraPictureBox uPicAuthorizedPersonPhoto;
        /// <summary>
        /// Relationship and gender of the authorized person are option sets, each returning -1 from
        /// CheckedIndex until a choice is made.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptAuthorizedPersonRelationship;
        private Infragistics.Win.Misc.UltraLabel ultraLabel32;
        private Infragistics.Win.Misc.UltraLabel ultraLabel34;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtAuthorizedPersonPhoto;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtAuthorizedPersonName;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptAuthorizedPersonGender;
        private Infragistics.Win.Misc.UltraLabel ultraLabel33;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl uTabPageCtrlCompanyInfo2;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl uTabPageCtrlCompanyInfo3;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox8;
        private Infragistics.Win.Misc.UltraButton uBtnCancelMicronutrientsExp;
        private Infragistics.Win.Misc.UltraButton uBtnAddMicronutrientsExp;
        /// <summary>
        /// ugMicronutrientExp is the micronutrient counterpart of ugPesticideExp. It uses the same
        /// four kinds of entry editor: company, vintage of relationship, key products and
        /// approximate turnover.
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
        /// The market-experience entry differs from the two experience groups above. It takes a
        /// name, approximate turnover, number of retailers and retailers' names. The retailer count
        /// is text, so it needs parsing to be used as a number.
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
        /// uChkIsDealingInOthers, uChkIsDealingInSeeds and uChkIsDealingInFartilizer are
        /// UltraCheckEditor check boxes, unlike the option sets around them. Each is read through
        /// Checked rather than a checked index, and more than one can be on at once.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraCheckEditor uChkIsDealingInOthers;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtNonAgricultureBusinessOverview;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtFartilizerDistributorOf;
        private Infragistics.Win.UltraWinEditors.UltraCheckEditor uChkIsDealingInSeeds;
        private Infragistics.Win.UltraWinEditors.UltraCheckEditor uChkIsDealingInFartilizer;
        /// <summary>
        /// uOptHasNonAgricultureBusiness and uOptHasOtherAgricultureBusiness are option sets that
        /// sit beside free-text editors, such as the non-agriculture overview and the per-category
        /// distributor-of editors.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptHasNonAgricultureBusiness;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptHasOtherAgricultureBusiness;
        private Infragistics.Win.Misc.UltraLabel ultraLabel51;
        private Infragistics.Win.Misc.UltraLabel ultraLabel57;
        private Infragistics.Win.Misc.UltraLabel ultraLabel52;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl uTabPageCtrlCompanyInfo4;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox10;
        /// <summary>
        /// The crops-cultivated entry combines a combo for the crop type with text editors for crop
        /// name, approximate area and approximate volume. Area and volume arrive as strings.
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
        /// The herbicides, pesticides, fungicides and micronutrients-sold entries each use four
        /// text editors: molecules, crops, key brands and approximate volume. Each entry also has
        /// its own grid and Add and Cancel buttons.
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
        /// uTxtAreaOfOperation is a single free-text editor with no list behind it.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtAreaOfOperation;
        private Infragistics.Win.Misc.UltraLabel ultraLabel58;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl uTabPageCtrlCompanyInfo5;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox13;
        /// <summary>
        /// uTxtCancelPesticides is declared as an UltraButton even though its prefix matches the
        /// text editors. Search for it by this exact name when tracing the pesticides Cancel
        /// button.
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
        /// <summary>
        /// The sales-plan entry takes a product from the uCmbProducts combo and two quantities, for
        /// year 1 and year 2, as text. The quantities need parsing before any total or comparison.
        /// The ugCommingYearSalesPlan grid is declared alongside.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraComboEditor uCmbProducts;
        private Infragistics.Win.UltraWinGrid.UltraGrid ugCommingYearSalesPlan;
        private Infragistics.Win.Misc.UltraButton uBtnCancelSalesPlan;
        private Infragistics.Win.Misc.UltraButton uBtnAddSalesPlan;
        private Infragistics.Win.Misc.UltraLabel ultraLabel80;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtQuantityYear2;
        private Infragistics.Win.Misc.UltraLabel ultraLabel81;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtQuantityYear1;
        private Infragistics.Win.Misc.UltraLabel ultraLabel82;
        /// <summary>
        /// uTxtSuggestion is a free-text editor declared in the sales-plan area.
        /// </summary>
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
        /// The CC/OD section pairs the uOptHasCCODBankFacility option set with text editors for
        /// bank name, branch with address, and limit in lakhs. The limit is a string and needs
        /// parsing to be used as an amount.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptHasCCODBankFacility;
        /// <summary>
        /// uOptPaidThrough is a single-choice option set declared beside the cheque number and
        /// security deposit editors. Check CheckedIndex for -1 before reading its choice.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptPaidThrough;
        private Infragistics.Win.Misc.UltraLabel ultraLabel93;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtChequeNo;
        private Infragistics.Win.Misc.UltraLabel ultraLabel94;
        private Infragistics.Win.Misc.UltraLabel ultraLabel92;
        /// <summary>
        /// uTxtSecurityDeposite here is a different field from uTxtSecurityDepositeAmount, declared
        /// further down. Confirm which one a change is meant to touch.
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
        /// The primary account details are free text: account number, IFSC code, bank name and
        /// branch with address. Only the account type is an option set. No format or length rule
        /// appears on these editors.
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
        /// The property and vehicle questions are option sets for house property, land parcel, two-
        /// and four-wheelers and their use. The vehicle counts, employee count, and office and
        /// godown sizes are text editors that arrive as strings.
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
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtNoOf4Wheelers;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtNoOf2Wheelers;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtNumberOfEmployees;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtApproxOfficeSize;
        private Infragistics.Win.Misc.UltraLabel ultraLabel99;
        private Infragistics.Win.Misc.UltraLabel ultraLabel96;
        private Infragistics.Win.Misc.UltraLabel ultraLabel106;
        private Infragistics.Win.Misc.UltraLabel ultraLabel103;
        /// <summary>
        /// Office and godown ownership are option sets, and the office and godown addresses are
        /// free-text editors.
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
        /// Each document on this page has one text editor for its file and a set of option-set
        /// checks. The documents are the ID proof, address proof, PAN, GST certificate, pesticide
        /// licence and bank statement. The number of checks varies per document: the address proof
        /// has four and the bank statement has four.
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
        /// The pesticide licence block has four option-set checks: tallies with ID proof, valid
        /// from date, renewal application collected, and signed and stamped. Its renewal file has a
        /// separate text editor, uTxtPesticideLicenseRenewalFile.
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
        /// The security deposit on this page is a collected option set plus an amount text editor.
        /// The amount is a string and needs parsing to be used as money.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtSecurityDepositeAmount;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptSecurityDepositeCollected;
        private Infragistics.Win.Misc.UltraLabel ultraLabel154;
        private Infragistics.Win.Misc.UltraLabel ultraLabel150;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPesticideLicenseRenewalFile;
        private Infragistics.Win.Misc.UltraLabel ultraLabel179;
        private Infragistics.Win.Misc.UltraLabel ultraLabel178;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl ultraTabPageControl3;
        /// <summary>
        /// The SELRADEX group and the ELVOVEL group further down mirror each other control for
        /// control. Each has page sign and photo checks, mandatory-field checks for pages 1, 2, 3,
        /// 4 and 6, a blank-cheque file and bank name with its checks, and a full-form file. A
        /// change to one group usually needs the same change in the other.
        /// </summary>
        private Infragistics.Win.Misc.UltraGroupBox uGrpBoxSELRADEX;
        /// <summary>
        /// The SELRADEX page checks are declared in the order signature page 6, photograph page 1,
        /// signature page 1, then mandatory fields for pages 3, 6, 2, 4 and 1. This order has no
        /// effect on layout or tab order.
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
        /// The bank name of the blank cheque is free text, while the five cheque checks are option
        /// sets: not crossed, contains no date, valid signature, non-cooperative bank and three
        /// leaves.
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
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtSELRADEXFullFormFile;
        private Infragistics.Win.Misc.UltraLabel ultraLabel176;
        /// <summary>
        /// ublSeperator is a label declared with the SELRADEX controls.
        /// </summary>
        private Infragistics.Win.Misc.UltraLabel ublSeperator;
        private Infragistics.Win.Misc.UltraLabel ultraLabel4;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl ultraTabPageControl4;
        private Infragistics.Win.Misc.UltraLabel ultraLabel185;
        /// <summary>
        /// This is the second checklist group, on its own tab page, matching the SELRADEX group
        /// above field for field.
        /// </summary>
        private Infragistics.Win.Misc.UltraGroupBox uGrpBoxELVOVEL;
        private Infragistics.Win.Misc.UltraLabel ultraLabel184;
        private Infragistics.Win.Misc.UltraLabel ultraLabel183;
        /// <summary>
        /// The ELVOVEL fields are declared in a different sequence from the SELRADEX ones: the
        /// full-form file comes first, then the cheque bank name and file, then the page checks.
        /// Match the two groups by field name, not by position in this list.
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
        /// <summary>
        /// The requester section holds three free-text editors: justification, required credit
        /// limit and proposed business volume. The credit limit and business volume arrive as
        /// strings and need parsing and blank handling before use as amounts.
        /// </summary>
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox19;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtRequesterJustification;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtRequiredCreditLimit;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtProposedBusinessVolume;
        private Infragistics.Win.Misc.UltraLabel ultraLabel186;
        private Infragistics.Win.Misc.UltraLabel ultraLabel187;
        private Infragistics.Win.Misc.UltraLabel ultraLabel188;

        /// <summary>
        /// _validatePINMessage is a StringBuilder instance field with no initializer, so it is null
        /// until assigned. Once created, text appended to it remains across method calls until it
        /// is cleared or replaced.
        /// </summary>
        private System.Text.StringBuilder _validatePINMessage;
        /// <summary>
        /// _invalidMessage follows the same rules as _validatePINMessage. It is null before
        /// assignment, and its appended text persists on the form instance until cleared or
        /// replaced, so a new round of messages starts with old text unless it is reset first.
        /// </summary>
        private System.Text.StringBuilder _invalidMessage;
        #endregion
    }
}
