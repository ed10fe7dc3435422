/*
 * Declares the Infragistics controls of a tabbed form as fields of a partial class that derives
 * from BaseForm. The controls are a bottom panel with five buttons and a tab control whose pages
 * hold group boxes of labels, text editors, masked editors, option sets, check editors, grids and
 * one picture box. The field names cover organisation, contact, address, licence, trade, bank,
 * property, credit and document-check data. The declarations hold no logic. Each field is a
 * reference-type field, so it is null until a control is created and assigned, and any code that
 * touches it before then throws NullReferenceException. Because the class is partial, every
 * declaration of the same class sees these fields by name, so renaming one means updating every
 * reference to it in the class.
 */
using System.Drawing;
using System.Windows.Forms;
using Infragistics.Win.UltraWinGrid;
using SELRADEX.ServerData;
using SELRADEX.Services;
using Image = System.Drawing.Image;

namespace CMS
{
    public partial class BrandDistributorInformationViewForm : BaseForm
    {
        #region "Private variables """
        /// <summary>
        /// Declaring the panel and the buttons below it does not place anything on screen. A
        /// WinForms control appears only after it is added to a container's control collection, so
        /// each button must be added to the panel, or to another container, before it shows.
        /// </summary>
        private Infragistics.Win.Misc.UltraPanel uPanelBottom;
        private Infragistics.Win.Misc.UltraButton uBtnLast;
        private Infragistics.Win.Misc.UltraButton uBtnNext;
        private Infragistics.Win.Misc.UltraButton uBtnPrevious;
        private Infragistics.Win.Misc.UltraButton uBtnFirst;
        private Infragistics.Win.Misc.UltraButton uBtnClose;
        /// <summary>
        /// Each page control declared further down shows only once it is added to this tab control
        /// and bound to a tab. A page field that is declared but never attached stays invisible.
        /// </summary>
        private Infragistics.Win.UltraWinTabControl.UltraTabControl uTabCtrlDistributorship;
        /// <summary>
        /// In Infragistics tab controls, a shared controls page holds controls shown on every tab,
        /// unlike the page controls declared below, whose children appear only on their own tab.
        /// </summary>
        private Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage ultraTabSharedControlsPage1;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl uTabPageCtrlBasicInfo;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox4;
        private Infragistics.Win.Misc.UltraLabel ultraLabel19;
        /// <summary>
        /// Email, WhatsApp, mobile, residence and office numbers are all plain text editors.
        /// Nothing here restricts their content to digits or to a format, so any such check has to
        /// be applied where their text is read.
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
        /// An option set holds a list of items, of which at most one is checked at a time. Code
        /// reads the choice through the checked item or its value, so a new mode only becomes
        /// selectable once an item for it is added to this set.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptCommunicationMode;
        private Infragistics.Win.Misc.UltraLabel ultraLabel20;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox1;
        /// <summary>
        /// The postal address is split across separate editors for street, post office, PIN, state
        /// and district. State and district are declared near the end of the list, so their field
        /// order does not match their place in the address.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPostalAddressPIN;
        private Infragistics.Win.Misc.UltraLabel ultraLabel11;
        private Infragistics.Win.Misc.UltraLabel ultraLabel10;
        private Infragistics.Win.Misc.UltraLabel ultraLabel9;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPostalAddressPO;
        private Infragistics.Win.Misc.UltraLabel ultraLabel8;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPostalAddressStreet;
        private Infragistics.Win.Misc.UltraLabel ultraLabel7;
        /// <summary>
        /// Like the other option sets, this one carries a single choice. If no item is checked, its
        /// selection is empty, so readers must handle the no-choice case.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptTypeOfLocation;
        private Infragistics.Win.Misc.UltraLabel ultraLabel6;
        private Infragistics.Win.Misc.UltraLabel lblUpload;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtRepresentativeName;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptRepresentativeType;
        /// <summary>
        /// The nature-of-entity option set and the free-text editor after it are independent
        /// controls. Nothing in these declarations links the text box to a particular option being
        /// checked.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptNatureOfEntity;
        private Infragistics.Win.Misc.UltraLabel ultraLabel13;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtOtherNatureOfEntity;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtOrganizationName;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox5;
        private Infragistics.Win.Misc.UltraLabel ultraLabel2;
        private Infragistics.Win.Misc.UltraLabel ultraLabel1;
        /// <summary>
        /// Unlike every other field in this list, this editor is public, so any code holding a
        /// reference to the form can read or overwrite its text directly. Making it private would
        /// break such callers.
        /// </summary>
        public Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPANNo;
        private Infragistics.Win.Misc.UltraLabel ultraLabel21;
        private Infragistics.Win.Misc.UltraLabel ultraLabel3;
        private Infragistics.Win.Misc.UltraLabel ultraLabel175;
        private Infragistics.Win.Misc.UltraLabel ultraLabel174;
        private Infragistics.Win.Misc.UltraLabel ultraLabel5;
        /// <summary>
        /// The second tab page gathers GST, pesticide licence and micronutrient licence controls,
        /// plus the nearest-distributor and network questions.
        /// </summary>
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl uTabPageCtrlBusinessInfo;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox2;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptHasRegisteredGST;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox6;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtMicronutrientIssuedBy;
        private Infragistics.Win.Misc.UltraLabel ultraLabel28;
        private Infragistics.Win.Misc.UltraLabel ultraLabel29;
        /// <summary>
        /// Both validity dates use a masked editor rather than a plain text editor, so their input
        /// follows the editor's mask instead of being free text.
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
        /// The renewal-applied option set sits beside the pesticide licence number, issuer and
        /// validity date. It is a separate control with no built-in tie to those editors.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptPesticideLicenseRenewalApplied;
        private Infragistics.Win.Misc.UltraLabel ultraLabel181;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPesticideIssuedBy;
        private Infragistics.Win.Misc.UltraLabel ultraLabel27;
        private Infragistics.Win.Misc.UltraLabel ultraLabel26;
        private Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit uTxtPesticideLicenseValidUpto;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPesticideLicenseNo;
        private Infragistics.Win.Misc.UltraLabel ultraLabel25;
        /// <summary>
        /// Distance is held in a text editor, so the value arrives as a string. A caller that needs
        /// a number has to parse it and handle empty or non-numeric text.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtNearestDistributorsDistance;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtNearestDistributorsName;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptExistingNetworkEffect;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptExistingDistributorOfEvsaroSeeds;
        private Infragistics.Win.Misc.UltraLabel ultraLabel158;
        private Infragistics.Win.Misc.UltraLabel ultraLabel156;
        private Infragistics.Win.Misc.UltraLabel ultraLabel155;
        private Infragistics.Win.Misc.UltraLabel ultraLabel153;
        /// <summary>
        /// The first company-information page pairs a yes/no style option set with a grid, together
        /// with text editors for years of establishment and years of dealing.
        /// </summary>
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl uTabPageCtrlCompanyInfo1;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox7;
        /// <summary>
        /// An UltraGrid shows whatever rows its data source supplies. Its columns and rows come
        /// from what is bound to it, not from this declaration.
        /// </summary>
        private Infragistics.Win.UltraWinGrid.UltraGrid ugPesticideExp;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptIsExistingDistributorOfPesticides;
        private Infragistics.Win.Misc.UltraLabel ultraLabel37;
        /// <summary>
        /// Years are entered as text, so the same parsing rule applies as for the distance editor:
        /// empty or non-numeric input must be handled wherever the value is turned into a number.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPesticidesOrMicronutrientsDealingYears;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtYearOfEstablishment;
        private Infragistics.Win.Misc.UltraLabel ultraLabel36;
        private Infragistics.Win.Misc.UltraLabel ultraLabel35;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox20;
        /// <summary>
        /// Date of birth uses the same masked editor type as the licence validity dates.
        /// </summary>
        private Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit uTxtDOB;
        private Infragistics.Win.Misc.UltraLabel ultraLabel165;
        private Infragistics.Win.Misc.UltraPanel ultraPanel1;
        private Infragistics.Win.Misc.UltraLabel ultraLabel180;
        /// <summary>
        /// The picture box displays an image, while the text editor declared after it is a separate
        /// control. Keeping the shown picture and that text in step needs code that updates both.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraPictureBox uPicAuthorizedPersonPhoto;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptAuthorizedPersonRelationship;
        private Infragistics.Win.Misc.UltraLabel ultraLabel32;
        private Infragistics.Win.Misc.UltraLabel ultraLabel34;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtAuthorizedPersonPhoto;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtAuthorizedPersonName;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptAuthorizedPersonGender;
        private Infragistics.Win.Misc.UltraLabel ultraLabel33;
        /// <summary>
        /// The second and third company-information pages are declared next to each other. The
        /// third holds the micronutrient experience grid, the market experience grid and the
        /// other-business questions.
        /// </summary>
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
        /// Each dealing check editor for fertilizer, seeds and others has a matching text editor
        /// for whom the distributor deals with. A check editor holds a checked state only, so the
        /// text box is not cleared or disabled by it unless code does so.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraCheckEditor uChkIsDealingInOthers;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtNonAgricultureBusinessOverview;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtFartilizerDistributorOf;
        private Infragistics.Win.UltraWinEditors.UltraCheckEditor uChkIsDealingInSeeds;
        private Infragistics.Win.UltraWinEditors.UltraCheckEditor uChkIsDealingInFartilizer;
        /// <summary>
        /// These two option sets, for non-agriculture and other agriculture business, pair with the
        /// overview text editor and the check editors above.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptHasNonAgricultureBusiness;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptHasOtherAgricultureBusiness;
        private Infragistics.Win.Misc.UltraLabel ultraLabel51;
        private Infragistics.Win.Misc.UltraLabel ultraLabel57;
        private Infragistics.Win.Misc.UltraLabel ultraLabel52;
        /// <summary>
        /// The fourth company-information page holds a herbicides-sold grid and the
        /// area-of-operation editor. The other sold-product grids are declared much later in the
        /// list, near the end.
        /// </summary>
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl uTabPageCtrlCompanyInfo4;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox11;
        private Infragistics.Win.UltraWinGrid.UltraGrid ugHerbicidesSold;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtAreaOfOperation;
        private Infragistics.Win.Misc.UltraLabel ultraLabel58;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl uTabPageCtrlCompanyInfo6;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox15;
        /// <summary>
        /// The coming-year sales plan is a grid, unlike the suggestion field beside it, which is a
        /// text editor.
        /// </summary>
        private Infragistics.Win.UltraWinGrid.UltraGrid ugCommingYearSalesPlan;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtSuggestion;
        private Infragistics.Win.Misc.UltraLabel ultraLabel79;
        /// <summary>
        /// This page and the three below it keep generic designer names, so their order in this
        /// list is no guide to their tab order.
        /// </summary>
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl ultraTabPageControl1;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox16;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox18;
        /// <summary>
        /// The CC/OD facility option set governs nothing by itself. The bank name, branch, limit
        /// and security deposit editors stay ordinary text editors whatever it shows.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptHasCCODBankFacility;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptPaidThrough;
        private Infragistics.Win.Misc.UltraLabel ultraLabel93;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtChequeNo;
        private Infragistics.Win.Misc.UltraLabel ultraLabel94;
        private Infragistics.Win.Misc.UltraLabel ultraLabel92;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtSecurityDeposite;
        /// <summary>
        /// The CC/OD limit is entered as text in lakhs. A consumer converting it to an amount must
        /// parse the string and apply the unit itself.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtCCODLimitInLakhs;
        private Infragistics.Win.Misc.UltraLabel ultraLabel91;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtCCODBranchNameWithAddress;
        private Infragistics.Win.Misc.UltraLabel ultraLabel90;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtCCODBankName;
        private Infragistics.Win.Misc.UltraLabel ultraLabel89;
        private Infragistics.Win.Misc.UltraLabel ultraLabel88;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox17;
        /// <summary>
        /// The primary bank account group holds an account-type option set and text editors for
        /// account number, IFS code, bank name and branch.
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
        /// The property and vehicle questions pair option sets with count editors: two-wheelers and
        /// four-wheelers each have a has option, a used-for option and a number editor.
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
        /// Vehicle and employee counts and the office and godown sizes are text editors, so numbers
        /// such as 2 or 0 arrive as the strings "2" or "0". Empty text must be treated separately
        /// from zero.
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
        /// Godown and office ownership are separate option sets, each beside its own address
        /// editor.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptIsGodownOwnedByDistributor;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptIsOfficeOwnedByDistributor;
        private Infragistics.Win.Misc.UltraLabel ultraLabel101;
        private Infragistics.Win.Misc.UltraLabel ultraLabel98;
        private Infragistics.Win.Misc.UltraLabel ultraLabel105;
        private Infragistics.Win.Misc.UltraLabel ultraLabel95;
        private Infragistics.Win.Misc.UltraLabel ultraLabel102;
        /// <summary>
        /// This page holds the document checklist. Every check is an option set, apart from the
        /// security deposit amount editor.
        /// </summary>
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl ultraTabPageControl2;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox21;
        /// <summary>
        /// The ID proof checks are a proof-type option set plus two yes/no style sets, one for
        /// matching the PAN and one for signature and stamp.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptIDProofSignedAndStamped;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptIDProofTalliesWIthPAN;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptIDProofType;
        private Infragistics.Win.Misc.UltraLabel ultraLabel113;
        private Infragistics.Win.Misc.UltraLabel ultraLabel112;
        private Infragistics.Win.Misc.UltraLabel ultraLabel111;
        /// <summary>
        /// Address proof carries one more check than ID proof: it must match both the PAN and the
        /// ID proof, besides the type and signature checks.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptAddressProofSignedAndStamped;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptAddressProofTalliesWIthPAN;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptAddressProofTalliesWithIDProof;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptAddressProofType;
        private Infragistics.Win.Misc.UltraLabel ultraLabel118;
        private Infragistics.Win.Misc.UltraLabel ultraLabel119;
        private Infragistics.Win.Misc.UltraLabel ultraLabel116;
        private Infragistics.Win.Misc.UltraLabel ultraLabel115;
        /// <summary>
        /// The PAN and GST certificate checks each have two option sets, one for matching the ID
        /// proof and one for signature and stamp.
        /// </summary>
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
        /// <summary>
        /// The pesticide licence checklist has four option sets: matching the ID proof, validity
        /// from date, renewal application collected, and signature and stamp.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptPesticideLicenseSignedAndStamped;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptPesticideLicenseRenewalAppCollected;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptIsPesticideLicenseValidFromDate;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptPesticideLicenseTalliesWithIDProof;
        private Infragistics.Win.Misc.UltraLabel ultraLabel138;
        private Infragistics.Win.Misc.UltraLabel ultraLabel136;
        private Infragistics.Win.Misc.UltraLabel ultraLabel137;
        private Infragistics.Win.Misc.UltraLabel ultraLabel134;
        private Infragistics.Win.Misc.UltraLabel ultraLabel133;
        /// <summary>
        /// The bank statement checklist likewise has four option sets: matching the ID proof,
        /// covering the last three months, significant transactions, and signature and stamp.
        /// </summary>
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
        /// This amount editor is a different control from uTxtSecurityDeposite declared in the bank
        /// group above. Code must pick the right one, as their names differ only by a suffix.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtSecurityDepositeAmount;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptSecurityDepositeCollected;
        private Infragistics.Win.Misc.UltraLabel ultraLabel154;
        private Infragistics.Win.Misc.UltraLabel ultraLabel150;
        private Infragistics.Win.Misc.UltraLabel ultraLabel178;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl ultraTabPageControl3;
        /// <summary>
        /// Checklist for the SELRADEX side. uGrpBoxELVOVEL further down holds the matching set of
        /// options, so any change here should be mirrored there.
        /// </summary>
        private Infragistics.Win.Misc.UltraGroupBox uGrpBoxSELRADEX;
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
        /// The bank name of the blank cheque is free text, while every other check in this group is
        /// an option set.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtSELRADEXBankNameOfBlankCheque;
        private Infragistics.Win.Misc.UltraLabel ultraLabel182;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptSELRADEXBlankChequeIsNoCrossed;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptSELRADEXBlankChequeContainsNoDate;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptSELRADEXBlankChequeValidSignature;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptSELRADEXBlankChequeNonCooperativeBank;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptSELRADEXBlankCheque3Leaf;
        private Infragistics.Win.Misc.UltraLabel ultraLabel149;
        private Infragistics.Win.Misc.UltraLabel ultraLabel148;
        private Infragistics.Win.Misc.UltraLabel ultraLabel146;
        private Infragistics.Win.Misc.UltraLabel ultraLabel141;
        private Infragistics.Win.Misc.UltraLabel ultraLabel140;
        private Infragistics.Win.Misc.UltraLabel ultraLabel139;
        private Infragistics.Win.Misc.UltraLabel ultraLabel176;
        /// <summary>
        /// This is a label like the numbered ones, named on its own.
        /// </summary>
        private Infragistics.Win.Misc.UltraLabel ublSeperator;
        private Infragistics.Win.Misc.UltraLabel ultraLabel4;
        /// <summary>
        /// The fourth generic tab page holds the uGrpBoxELVOVEL checklist group declared just
        /// below.
        /// </summary>
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl ultraTabPageControl4;
        private Infragistics.Win.Misc.UltraLabel ultraLabel185;
        /// <summary>
        /// This group declares the same checks as uGrpBoxSELRADEX. Both have five blank-cheque
        /// options with a bank-name box, representative signatures on pages 1 and 6, a photograph
        /// on page 1, and mandatory-field options for pages 1, 2, 3, 4 and 6. A check added to one
        /// group has no counterpart in the other until it is declared there as well.
        /// </summary>
        private Infragistics.Win.Misc.UltraGroupBox uGrpBoxELVOVEL;
        private Infragistics.Win.Misc.UltraLabel ultraLabel184;
        private Infragistics.Win.Misc.UltraLabel ultraLabel183;
        private Infragistics.Win.Misc.UltraLabel ultraLabel177;
        /// <summary>
        /// As in the SELRADEX group, the cheque's bank name is the only free-text control among the
        /// option sets.
        /// </summary>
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
        /// This group holds three text editors, for proposed business volume, required credit limit
        /// and requester justification. The credit limit is text, so numeric use needs parsing.
        /// </summary>
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox19;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtRequesterJustification;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtRequiredCreditLimit;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtProposedBusinessVolume;
        private Infragistics.Win.Misc.UltraLabel ultraLabel186;
        private Infragistics.Win.Misc.UltraLabel ultraLabel187;
        private Infragistics.Win.Misc.UltraLabel ultraLabel188;
        /// <summary>
        /// The pesticides, fungicides and micronutrients sold grids are each wrapped in their own
        /// group box, as is the herbicides-sold grid declared earlier. Moving a grid means moving
        /// or re-parenting its group box as well.
        /// </summary>
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox13;
        private Infragistics.Win.UltraWinGrid.UltraGrid ugPesticidesSold;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox12;
        private Infragistics.Win.UltraWinGrid.UltraGrid ugFungicidesSold;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox14;
        private Infragistics.Win.UltraWinGrid.UltraGrid ugMicronutrientsSold;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox10;
        /// <summary>
        /// The crop-cultivated grid follows the same grid and group box pairing as the sold-product
        /// grids.
        /// </summary>
        private Infragistics.Win.UltraWinGrid.UltraGrid ugCropCultivated;
        /// <summary>
        /// uTxtJunior, uTxtSenior and uTxtGIC are three plain text editors declared together.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtJunior;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtSenior;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtGIC;
        private Infragistics.Win.Misc.UltraLabel ultraLabel38;
        private Infragistics.Win.Misc.UltraLabel ultraLabel39;
        private Infragistics.Win.Misc.UltraLabel ultraLabel40;
        /// <summary>
        /// ulblIDProofView is an UltraLabel like the captions around it, though it is named rather
        /// than numbered.
        /// </summary>
        private Infragistics.Win.Misc.UltraLabel ulblIDProofView;
        private Infragistics.Win.Misc.UltraLabel ultraLabel41;
        private Infragistics.Win.Misc.UltraLabel ultraLabel42;
        private Infragistics.Win.Misc.UltraLabel ultraLabel43;
        private Infragistics.Win.Misc.UltraLabel ultraLabel44;
        private Infragistics.Win.Misc.UltraLabel ultraLabel45;
        private Infragistics.Win.Misc.UltraLabel ultraLabel47;
        private Infragistics.Win.Misc.UltraLabel ultraLabel48;
        /// <summary>
        /// State and district complete the postal address editors declared near the top of the
        /// list.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPostalAddressState;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPostalAddressDistrict;
        /// <summary>
        /// uTxtCompany is the last control in the list, a plain text editor like the others.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtCompany;
        #endregion
    }
}
