/*
 * Declares the control fields of a tabbed Windows Forms screen derived from BaseForm, using
 * Infragistics editors. The fields are a bottom panel with five buttons and one tab control with a
 * shared controls page and eleven page controls. Inside those sit group boxes holding labels, text
 * and masked editors, option sets, check editors, grids and one picture box. None of the fields
 * has an initializer, so each stays null until the class assigns it, and touching one earlier
 * throws NullReferenceException. Declaration order carries no layout: label numbers jump, for
 * example 19, 18, 17, 16, 15 and then 20, so this list does not show which label captions which
 * editor.
 */
using System.Windows.Forms;
using Infragistics.Win;
using Infragistics.Win.UltraWinEditors;
using Infragistics.Win.UltraWinGrid;
using UACI.Utils;
using UACI.ServerData;
using Infragistics.Win.Misc;
using Infragistics.Win.UltraWinToolbars;

namespace CMS
{
    public partial class BrandDistributorInformationViewForm : BaseForm
    {
        /// <summary>
        /// Named for the bottom edge of the form. Nothing in a field declaration makes the five
        /// buttons below its children, since a control gets its parent only when it is added to a
        /// container's controls collection.
        /// </summary>
        private Infragistics.Win.Misc.UltraPanel uPanelBottom;
        /// <summary>
        /// First, previous, next and last are declared in reverse of reading order. Declaration
        /// order has no effect on tab order or placement, which come from each control's TabIndex
        /// and Location.
        /// </summary>
        private Infragistics.Win.Misc.UltraButton uBtnLast;
        private Infragistics.Win.Misc.UltraButton uBtnNext;
        private Infragistics.Win.Misc.UltraButton uBtnPrevious;
        private Infragistics.Win.Misc.UltraButton uBtnFirst;
        private Infragistics.Win.Misc.UltraButton uBtnClose;
        /// <summary>
        /// Declared with eleven UltraTabPageControl fields: seven with descriptive names and four
        /// named ultraTabPageControl1 to 4. The company pages carry the suffixes 1, 2, 3, 4 and 6,
        /// so a suffix is not a tab position, and a page's index has to be taken from the tab
        /// control, not from its field name.
        /// </summary>
        private Infragistics.Win.UltraWinTabControl.UltraTabControl uTabCtrlDistributorship;
        /// <summary>
        /// UltraTabSharedControlsPage holds controls that the tab control shows on every tab, so a
        /// control placed there stays visible whichever page is selected.
        /// </summary>
        private Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage ultraTabSharedControlsPage1;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl uTabPageCtrlBasicInfo;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox4;
        private Infragistics.Win.Misc.UltraLabel ultraLabel19;
        /// <summary>
        /// Email and the four phone numbers are all UltraTextEditor fields, so each value reaches
        /// code as a string with no type of its own. Any format rule for a number or an address has
        /// to be applied where the Text is read, and an empty string is the ordinary state of an
        /// untouched box.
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
        /// An UltraOptionSet lets one item of its list be checked at a time and can also have none
        /// checked, which its CheckedIndex reports as -1. Code reading this or any other option set
        /// in the form has to handle that no-choice state as well as each listed item.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptCommunicationMode;
        private Infragistics.Win.Misc.UltraLabel ultraLabel20;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox1;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtCompany;
        private Infragistics.Win.Misc.UltraLabel ultraLabel4;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtOrganizationName;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPostalAddressState;
        private Infragistics.Win.Misc.UltraLabel ultraLabel13;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPostalAddressDistrict;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPostalAddressPIN;
        private Infragistics.Win.Misc.UltraLabel ultraLabel11;
        private Infragistics.Win.Misc.UltraLabel ultraLabel12;
        private Infragistics.Win.Misc.UltraLabel ultraLabel10;
        private Infragistics.Win.Misc.UltraLabel ultraLabel9;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPostalAddressPO;
        private Infragistics.Win.Misc.UltraLabel ultraLabel8;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPostalAddressStreet;
        private Infragistics.Win.Misc.UltraLabel ultraLabel7;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptTypeOfLocation;
        private Infragistics.Win.Misc.UltraLabel ultraLabel6;
        private Infragistics.Win.Misc.UltraLabel lblUpload;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtRepresentativeName;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptRepresentativeType;
        /// <summary>
        /// Nature of entity is an option set, while uTxtOtherNatureOfEntity is a separate free-text
        /// editor. The two hold independent values, and neither control updates the other.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptNatureOfEntity;
        private Infragistics.Win.Misc.UltraLabel ultraLabel14;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtOtherNatureOfEntity;
        /// <summary>
        /// uTxtPANNo is the only public field here; every other control is private. Code outside
        /// the class can therefore read or change it directly, so renaming it or changing its type
        /// or access can break callers outside this class.
        /// </summary>
        public Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPANNo;
        private Infragistics.Win.Misc.UltraLabel ultraLabel1;
        private Infragistics.Win.Misc.UltraLabel ultraLabel2;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox5;
        private Infragistics.Win.Misc.UltraLabel ultraLabel3;
        private Infragistics.Win.Misc.UltraLabel ultraLabel175;
        private Infragistics.Win.Misc.UltraLabel ultraLabel174;
        private Infragistics.Win.Misc.UltraLabel ultraLabel5;
        private Infragistics.Win.Misc.UltraLabel ultraLabel21;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl uTabPageCtrlBusinessInfo;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox2;
        /// <summary>
        /// GST registration and composite status are option sets, not check editors. An untouched
        /// set reads as no item checked rather than as either answer, so that third state needs its
        /// own handling.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptHasRegisteredGST;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox6;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtMicronutrientIssuedBy;
        private Infragistics.Win.Misc.UltraLabel ultraLabel28;
        private Infragistics.Win.Misc.UltraLabel ultraLabel29;
        /// <summary>
        /// UltraMaskedEdit holds text shaped by an input mask, and its Text and Value depend on the
        /// mask and on its settings for literal and prompt characters. A value read from this
        /// editor, or from uTxtPesticideLicenseValidUpto or uTxtDOB, has to be interpreted with
        /// those settings in mind.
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
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptPesticideLicenseRenewalApplied;
        private Infragistics.Win.Misc.UltraLabel ultraLabel181;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPesticideIssuedBy;
        private Infragistics.Win.Misc.UltraLabel ultraLabel27;
        private Infragistics.Win.Misc.UltraLabel ultraLabel26;
        private Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit uTxtPesticideLicenseValidUpto;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPesticideLicenseNo;
        private Infragistics.Win.Misc.UltraLabel ultraLabel25;
        /// <summary>
        /// The nearest distributors' distance and name are both text editors. A distance arrives as
        /// text, so comparing or adding it first needs a parse that copes with empty or non-numeric
        /// input.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtNearestDistributorsDistance;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtNearestDistributorsName;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptExistingNetworkEffect;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptExistingDistributorOfEvsaroSeeds;
        private Infragistics.Win.Misc.UltraLabel ultraLabel158;
        private Infragistics.Win.Misc.UltraLabel ultraLabel156;
        private Infragistics.Win.Misc.UltraLabel ultraLabel155;
        private Infragistics.Win.Misc.UltraLabel ultraLabel153;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl uTabPageCtrlCompanyInfo1;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox7;
        /// <summary>
        /// UltraGrid shows the rows of whatever data source it is bound to. This grid and the other
        /// eight (ugMicronutrientExp, ugMarketExp, ugHerbicidesSold, ugCommingYearSalesPlan,
        /// ugPesticidesSold, ugFungicidesSold, ugMicronutrientsSold and ugCropCultivated) show
        /// nothing until a source or rows are supplied. Their columns come from that source or from
        /// the grid's layout settings.
        /// </summary>
        private Infragistics.Win.UltraWinGrid.UltraGrid ugPesticideExp;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptIsExistingDistributorOfPesticides;
        private Infragistics.Win.Misc.UltraLabel ultraLabel37;
        /// <summary>
        /// Dealing years and year of establishment are text editors. A Text of "12" has to be
        /// converted before any arithmetic, and a blank box gives an empty string, not zero.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPesticidesOrMicronutrientsDealingYears;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtYearOfEstablishment;
        private Infragistics.Win.Misc.UltraLabel ultraLabel36;
        private Infragistics.Win.Misc.UltraLabel ultraLabel35;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox20;
        private Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit uTxtDOB;
        private Infragistics.Win.Misc.UltraLabel ultraLabel165;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtSuggestion;
        private Infragistics.Win.Misc.UltraLabel ultraLabel79;
        private Infragistics.Win.Misc.UltraPanel ultraPanel1;
        private Infragistics.Win.Misc.UltraLabel ultraLabel180;
        /// <summary>
        /// The picture box and the uTxtAuthorizedPersonPhoto editor both carry the photo name but
        /// are separate controls. Setting the image does not change the editor's text, and setting
        /// the text does not load an image.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraPictureBox uPicAuthorizedPersonPhoto;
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
        private Infragistics.Win.UltraWinGrid.UltraGrid ugMicronutrientExp;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptIsExistingDistributorOfMicronutrients;
        private Infragistics.Win.Misc.UltraLabel ultraLabel46;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox9;
        private Infragistics.Win.UltraWinGrid.UltraGrid ugMarketExp;
        private Infragistics.Win.Misc.UltraLabel ultraLabel56;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtOthersDistributorOf;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtSeedsDistributorOf;
        private Infragistics.Win.Misc.UltraLabel ultraLabel55;
        private Infragistics.Win.Misc.UltraLabel ultraLabel54;
        private Infragistics.Win.Misc.UltraLabel ultraLabel53;
        /// <summary>
        /// The three UltraCheckEditor boxes for others, seeds and fartilizer are independent,
        /// unlike the items of an option set, so anywhere from none to all three can be checked
        /// together. Each has a text editor of matching name (uTxtOthersDistributorOf,
        /// uTxtSeedsDistributorOf, uTxtFartilizerDistributorOf), and the control does not tie that
        /// text to the box's checked state.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraCheckEditor uChkIsDealingInOthers;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtNonAgricultureBusinessOverview;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtFartilizerDistributorOf;
        private Infragistics.Win.UltraWinEditors.UltraCheckEditor uChkIsDealingInSeeds;
        private Infragistics.Win.UltraWinEditors.UltraCheckEditor uChkIsDealingInFartilizer;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptHasNonAgricultureBusiness;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptHasOtherAgricultureBusiness;
        private Infragistics.Win.Misc.UltraLabel ultraLabel51;
        private Infragistics.Win.Misc.UltraLabel ultraLabel57;
        private Infragistics.Win.Misc.UltraLabel ultraLabel52;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl uTabPageCtrlCompanyInfo4;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox11;
        private Infragistics.Win.UltraWinGrid.UltraGrid ugHerbicidesSold;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtAreaOfOperation;
        private Infragistics.Win.Misc.UltraLabel ultraLabel58;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl uTabPageCtrlCompanyInfo6;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox15;
        private Infragistics.Win.UltraWinGrid.UltraGrid ugCommingYearSalesPlan;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl ultraTabPageControl1;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox16;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox18;
        /// <summary>
        /// The bank facility details after this option set are plain text editors.
        /// uTxtCCODLimitInLakhs keeps the limit as text in the unit its name gives, so a limit of 5
        /// is the string "5" and means that unit only to code that applies it.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptHasCCODBankFacility;
        /// <summary>
        /// Payment mode and cheque number are separate controls, so the cheque box can hold text
        /// whichever mode is checked; neither control restricts the other.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptPaidThrough;
        private Infragistics.Win.Misc.UltraLabel ultraLabel93;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtChequeNo;
        private Infragistics.Win.Misc.UltraLabel ultraLabel94;
        private Infragistics.Win.Misc.UltraLabel ultraLabel92;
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
        /// The primary account group keeps the account type as an option set and the account
        /// number, IFS code, bank and branch as text. An account number has to stay a string,
        /// because converting it to a number would drop leading zeros, for example "00123" becoming
        /// 123.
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
        /// Ownership of house, land, two-wheelers and four-wheelers is recorded as option sets,
        /// with the vehicle counts held as text in uTxtNoOf2Wheelers and uTxtNoOf4Wheelers. The
        /// controls do not stop a count of 3 from being entered while the matching ownership set
        /// holds a different answer or none.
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
        /// Each of the six documents checked on this page (ID proof, address proof, PAN, GST
        /// certificate, pesticide license and bank statement) has a SignedAndStamped option set and
        /// at least one Tallies option set. Two of these, uOptIDProofTalliesWIthPAN and
        /// uOptAddressProofTalliesWIthPAN, spell the word as WIth. C# identifiers are
        /// case-sensitive, so a search or rename on TalliesWith misses both.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptIDProofSignedAndStamped;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptIDProofTalliesWIthPAN;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptIDProofType;
        private Infragistics.Win.Misc.UltraLabel ultraLabel113;
        private Infragistics.Win.Misc.UltraLabel ultraLabel112;
        private Infragistics.Win.Misc.UltraLabel ultraLabel111;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptAddressProofSignedAndStamped;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptAddressProofTalliesWIthPAN;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptAddressProofTalliesWithIDProof;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptAddressProofType;
        private Infragistics.Win.Misc.UltraLabel ultraLabel118;
        private Infragistics.Win.Misc.UltraLabel ultraLabel119;
        private Infragistics.Win.Misc.UltraLabel ultraLabel116;
        private Infragistics.Win.Misc.UltraLabel ultraLabel115;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptPANSignedAndStamped;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptPANTalliesWithIDProof;
        private Infragistics.Win.Misc.UltraLabel ultraLabel123;
        private Infragistics.Win.Misc.UltraLabel ultraLabel121;
        private Infragistics.Win.Misc.UltraLabel ultraLabel120;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptGSTCertificateSignedAndStamped;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptGSTCertificateTalliesWithIDProof;
        private Infragistics.Win.Misc.UltraLabel ultraLabel130;
        private Infragistics.Win.Misc.UltraLabel ultraLabel128;
        private Infragistics.Win.Misc.UltraLabel ultraLabel127;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptPesticideLicenseSignedAndStamped;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptPesticideLicenseRenewalAppCollected;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptIsPesticideLicenseValidFromDate;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptPesticideLicenseTalliesWithIDProof;
        private Infragistics.Win.Misc.UltraLabel ultraLabel138;
        private Infragistics.Win.Misc.UltraLabel ultraLabel136;
        private Infragistics.Win.Misc.UltraLabel ultraLabel137;
        private Infragistics.Win.Misc.UltraLabel ultraLabel134;
        private Infragistics.Win.Misc.UltraLabel ultraLabel133;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptBankStatementSignedAndStamped;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptBankStatementSignificantTransaction;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptBankStatementForLast3Months;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptBankStatementTalliesWithIDProof;
        private Infragistics.Win.Misc.UltraLabel ultraLabel145;
        private Infragistics.Win.Misc.UltraLabel ultraLabel147;
        private Infragistics.Win.Misc.UltraLabel ultraLabel157;
        private Infragistics.Win.Misc.UltraLabel ultraLabel159;
        private Infragistics.Win.Misc.UltraLabel ultraLabel164;
        /// <summary>
        /// This editor and the earlier uTxtSecurityDeposite are two separate text editors with
        /// near-identical names. Nothing links their text, so each has to be read and written under
        /// its own exact name.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtSecurityDepositeAmount;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptSecurityDepositeCollected;
        private Infragistics.Win.Misc.UltraLabel ultraLabel154;
        private Infragistics.Win.Misc.UltraLabel ultraLabel150;
        private Infragistics.Win.Misc.UltraLabel ultraLabel178;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl ultraTabPageControl3;
        /// <summary>
        /// The UACI checklist group and the ELVOVEL group below hold parallel sets of option sets
        /// with matching suffixes. A field added to one group needs its counterpart in the other to
        /// keep the two checklists aligned.
        /// </summary>
        private Infragistics.Win.Misc.UltraGroupBox uGrpBoxUACI;
        /// <summary>
        /// The first checklist group holds thirteen option sets plus a text editor for the blank
        /// cheque's bank name. Eight of the sets are page signature, photograph and mandatory-field
        /// checks, and five are blank cheque checks. Page suffixes run 1, 2, 3, 4 and 6 in both
        /// groups, so a loop over page numbers 1 to 6 would look for fields that are not declared.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptUACIRepresentativeSignatureOnPage6;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptUACIRepresentativePhotographOnPage1;
        private Infragistics.Win.Misc.UltraLabel ultraLabel124;
        private Infragistics.Win.Misc.UltraLabel ultraLabel173;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptUACIRepresentativeSignatureOnPage1;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptUACIFilledupPage3MandetoryFields;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptUACIFilledupPage6MandetoryFields;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptUACIFilledupPage2MandetoryFields;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptUACIFilledupPage4MandetoryFields;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptUACIFilledupPage1MandetoryFields;
        private Infragistics.Win.Misc.UltraLabel ultraLabel171;
        private Infragistics.Win.Misc.UltraLabel ultraLabel168;
        private Infragistics.Win.Misc.UltraLabel ultraLabel170;
        private Infragistics.Win.Misc.UltraLabel ultraLabel167;
        private Infragistics.Win.Misc.UltraLabel ultraLabel169;
        private Infragistics.Win.Misc.UltraLabel ultraLabel166;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtUACIBankNameOfBlankCheque;
        private Infragistics.Win.Misc.UltraLabel ultraLabel182;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptUACIBlankChequeIsNoCrossed;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptUACIBlankChequeContainsNoDate;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptUACIBlankChequeValidSignature;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptUACIBlankChequeNonCooperativeBank;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptUACIBlankCheque3Leaf;
        private Infragistics.Win.Misc.UltraLabel ultraLabel149;
        private Infragistics.Win.Misc.UltraLabel ultraLabel148;
        private Infragistics.Win.Misc.UltraLabel ultraLabel146;
        private Infragistics.Win.Misc.UltraLabel ultraLabel141;
        private Infragistics.Win.Misc.UltraLabel ultraLabel140;
        private Infragistics.Win.Misc.UltraLabel ultraLabel139;
        private Infragistics.Win.Misc.UltraLabel ultraLabel176;
        private Infragistics.Win.Misc.UltraLabel ublSeperator;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl ultraTabPageControl4;
        private Infragistics.Win.Misc.UltraLabel ultraLabel185;
        /// <summary>
        /// The second checklist group declares the same suffixes in a different order, with its
        /// cheque fields first. Pairing fields between the two groups therefore has to go by
        /// suffix, not by position in this list.
        /// </summary>
        private Infragistics.Win.Misc.UltraGroupBox uGrpBoxELVOVEL;
        private Infragistics.Win.Misc.UltraLabel ultraLabel184;
        private Infragistics.Win.Misc.UltraLabel ultraLabel183;
        private Infragistics.Win.Misc.UltraLabel ultraLabel177;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtELVOVELBankNameOfBlankCheque;
        private Infragistics.Win.Misc.UltraLabel ultraLabel142;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptELVOVELBlankChequeIsNoCrossed;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptELVOVELBlankChequeContainsNoDate;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptELVOVELBlankChequeValidSignature;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptELVOVELBlankChequeNonCooperativeBank;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptELVOVELBlankCheque3Leaf;
        private Infragistics.Win.Misc.UltraLabel ultraLabel144;
        private Infragistics.Win.Misc.UltraLabel ultraLabel151;
        private Infragistics.Win.Misc.UltraLabel ultraLabel160;
        private Infragistics.Win.Misc.UltraLabel ultraLabel162;
        private Infragistics.Win.Misc.UltraLabel ultraLabel163;
        private Infragistics.Win.Misc.UltraLabel ultraLabel172;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptELVOVELRepresentativeSignatureOnPage6;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptELVOVELRepresentativePhotographOnPage1;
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
        /// Requester justification, required credit limit and proposed business volume are text
        /// editors, so the limit and the volume reach code as strings. A value like "250000" has to
        /// be parsed, and text containing group separators needs a number style that allows them.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtRequesterJustification;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtRequiredCreditLimit;
        private Infragistics.Win.Misc.UltraLabel ultraLabel186;
        private Infragistics.Win.Misc.UltraLabel ultraLabel187;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtProposedBusinessVolume;
        private Infragistics.Win.Misc.UltraLabel ultraLabel188;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox13;
        private Infragistics.Win.UltraWinGrid.UltraGrid ugPesticidesSold;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox12;
        private Infragistics.Win.UltraWinGrid.UltraGrid ugFungicidesSold;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox14;
        private Infragistics.Win.UltraWinGrid.UltraGrid ugMicronutrientsSold;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox10;
        private Infragistics.Win.UltraWinGrid.UltraGrid ugCropCultivated;
        /// <summary>
        /// Three text editors declared together near the end of the list. Declaration position says
        /// nothing about which tab or group box holds them.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtJunior;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtSenior;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtGIC;
        private Infragistics.Win.Misc.UltraLabel ultraLabel38;
        private Infragistics.Win.Misc.UltraLabel ultraLabel39;
        private Infragistics.Win.Misc.UltraLabel ultraLabel40;
        /// <summary>
        /// ulblIDProofView is one of only three labels with descriptive names, together with
        /// lblUpload and ublSeperator; every other label keeps a numbered ultraLabel name. Renaming
        /// any of them means changing every reference to the old identifier.
        /// </summary>
        private Infragistics.Win.Misc.UltraLabel ulblIDProofView;
        private Infragistics.Win.Misc.UltraLabel ultraLabel41;
        private Infragistics.Win.Misc.UltraLabel ultraLabel42;
        private Infragistics.Win.Misc.UltraLabel ultraLabel43;
        private Infragistics.Win.Misc.UltraLabel ultraLabel44;
        private Infragistics.Win.Misc.UltraLabel ultraLabel45;
        private Infragistics.Win.Misc.UltraLabel ultraLabel47;
        /// <summary>
        /// The closing labels ultraLabel41 to ultraLabel48 skip 46, which is declared earlier next
        /// to the micronutrient option set. Label numbers are not sequential by position in this
        /// list.
        /// </summary>
        private Infragistics.Win.Misc.UltraLabel ultraLabel48;
    }
}
