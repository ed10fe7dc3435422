/*
 * Declares the private state of ManageDistributorshipEditorForm, a BaseForm-derived class: two
 * StringBuilder buffers and a large set of Infragistics Windows Forms controls. None of the fields
 * has an initializer, so each one holds null until something in the class assigns it. Any member
 * that reads a control or buffer must therefore run after that assignment, or it fails with a
 * NullReferenceException. Because the class is partial and the fields are private, they are
 * visible to every declaration of this class and to nothing outside it.
 */
#region Using Directives

using eHPMS.Common;
using eHPMS.Common.ReportServices;
using Hpms.ReportServices;
using Infragistics.Win;
using Infragistics.Win.Misc;
using Infragistics.Win.UltraWinEditors;
using Infragistics.Win.UltraWinGrid;
using Infragistics.Win.UltraWinMaskedEdit;
using Infragistics.Win.UltraWinTabControl;
using Microsoft.Reporting.WinForms;
using Microsoft.Win32;
using Newtonsoft.Json;
using System.Text;
using System.Windows.Forms;

#endregion

namespace CMS
{
    public partial class ManageDistributorshipEditorForm : BaseForm
    {
        #region Private Members

        /// <summary>
        /// Holds null until it is assigned, so an Append call made before then throws. A
        /// StringBuilder collects several pieces of text in one buffer without creating a new
        /// string on each append, which suits building up a message line by line.
        /// </summary>
        private StringBuilder _invalidMessage;
        /// <summary>
        /// A separate buffer from the one above, so text appended here stays apart from that
        /// buffer's contents. Like that field, it must be created before its first Append.
        /// </summary>
        private StringBuilder _validatePINMessage;

        #endregion

        #region Controls

        /// <summary>
        /// An UltraPanel hosts its children in its ClientArea rather than directly in its own
        /// Controls collection. Code that adds or looks up child controls must go through
        /// ClientArea.Controls.
        /// </summary>
        private UltraPanel uPanelBottom;
        /// <summary>
        /// Declaring a button field attaches no behaviour. A button does nothing on click until a
        /// handler is subscribed to its Click event.
        /// </summary>
        private UltraButton uBtnLast;
        private UltraButton uBtnClose;
        private UltraButton uBtnFirst;
        private UltraButton uBtnPrevious;
        private UltraButton uBtnNext;
        /// <summary>
        /// A second UltraPanel with its own ClientArea. Children placed in one panel are not
        /// reachable through the other panel's collection.
        /// </summary>
        private UltraPanel panelBody;
        private UltraButton uBtnSendForApproval;
        /// <summary>
        /// An UltraTabControl displays the content of one tab at a time. Controls on tabs that are
        /// not selected still exist and keep their values, so code can read or validate them
        /// without switching tabs.
        /// </summary>
        private UltraTabControl uTabControlDistributorship;
        /// <summary>
        /// Controls placed on the shared-controls page of an UltraTabControl appear on every tab.
        /// This differs from an UltraTabPageControl, whose children show only while its own tab is
        /// selected.
        /// </summary>
        private UltraTabSharedControlsPage ultraTabSharedControlsPage1;
        /// <summary>
        /// Each UltraTabPageControl is the container for one tab. Its children appear only when a
        /// tab in the control has its TabPage property set to this instance.
        /// </summary>
        private UltraTabPageControl ultraTabPageControl1;
        private UltraTabPageControl ultraTabPageControl2;
        private UltraTabPageControl ultraTabPageControl3;
        private UltraLabel ultraLabel3;
        private UltraTabPageControl ultraTabPageControl4;
        private UltraLabel ultraLabel4;
        private UltraLabel ultraLabel1;
        private UltraLabel ultraLabel2;
        /// <summary>
        /// An UltraGroupBox is a container. Its Enabled and Visible settings apply to every child
        /// it holds, so disabling it also disables all the editors inside it.
        /// </summary>
        private UltraGroupBox ultraGroupBox1;
        /// <summary>
        /// An UltraTextEditor keeps its content as text. Code that needs a number or a date from it
        /// has to parse that text and handle the case where the text is empty or does not parse.
        /// </summary>
        private UltraTextEditor uTxtOrganizationName;
        private UltraLabel lblUpload;
        private UltraLabel ultraLabel6;
        /// <summary>
        /// An UltraOptionSet lets the user pick at most one of its items. CheckedIndex is -1 and
        /// CheckedItem is null while no item is picked, so code reading the selection has to handle
        /// that state rather than assume index 0.
        /// </summary>
        private UltraOptionSet uOptTypeOfLocation;
        private UltraTextEditor uTxtPostalAddressStreet;
        private UltraLabel ultraLabel7;
        private UltraLabel ultraLabel9;
        private UltraTextEditor uTxtPostalAddressPO;
        private UltraLabel ultraLabel8;
        /// <summary>
        /// An UltraComboEditor reports null from SelectedItem when nothing is chosen. Unless its
        /// drop-down style limits input to the list, the typed text may match no item. Callers
        /// should check for null before they read the item's data value.
        /// </summary>
        private UltraComboEditor uCmbPostalAddressDistrict;
        private UltraComboEditor uCmbPostalAddressState;
        private UltraLabel ultraLabel10;
        private UltraTextEditor uTxtPostalAddressPIN;
        private UltraLabel ultraLabel11;
        private UltraTextEditor uTxtRepresentativeName;
        private UltraOptionSet uOptRepresentativeType;
        private UltraLabel ultraLabel14;
        private UltraTextEditor uTxtOtherNatureOfEntity;
        private UltraLabel ultraLabel13;
        private UltraOptionSet uOptNatureOfEntity;
        private UltraLabel ultraLabel12;
        private UltraGroupBox ultraGroupBox3;
        private UltraGroupBox ultraGroupBox2;
        private UltraGroupBox ultraGroupBox4;
        private UltraTextEditor uTxtWhatsAppNo;
        private UltraLabel ultraLabel17;
        private UltraTextEditor uTxtMobileNo;
        private UltraLabel ultraLabel16;
        private UltraTextEditor uTxtResidenceNo;
        private UltraLabel ultraLabel15;
        private UltraTextEditor uTxtOfficeNo;
        private UltraLabel ultraLabel18;
        private UltraOptionSet uOptCommunicationMode;
        private UltraLabel ultraLabel20;
        private UltraLabel ultraLabel19;
        private UltraTextEditor uTxtEmail;
        private UltraLabel ultraLabel21;
        private UltraLabel ultraLabel22;
        private UltraLabel ultraLabel23;
        private UltraLabel ultraLabel24;
        private UltraGroupBox ultraGroupBox5;
        private UltraTextEditor uTxtSeedLicenseNo;
        private UltraLabel ultraLabel25;
        private UltraTextEditor uTxtSeedLicenseIssuedBy;
        private UltraLabel ultraLabel27;
        private UltraLabel ultraLabel26;
        /// <summary>
        /// An UltraMaskedEdit limits what can be typed to the pattern of its input mask. Depending
        /// on the mask's display and data modes, the text it returns can include literal and prompt
        /// characters. Code that converts the entry should use the form the control is set to
        /// return, and it has to handle an entry left only partly filled.
        /// </summary>
        private UltraMaskedEdit uTxtSeedLicenseValidUpto;
        private UltraTextEditor uTxtGSTNo;
        private UltraOptionSet uOptHasRegisteredGST;
        private UltraOptionSet uOptHasCompositeGST;
        private UltraTextEditor uTxtPANNo;
        private UltraTabPageControl ultraTabPageControl5;
        private UltraOptionSet uOptAuthorizedPersonRelationship;
        private UltraLabel ultraLabel34;
        private UltraOptionSet uOptAuthorizedPersonGender;
        private UltraLabel ultraLabel33;
        private UltraTextEditor uTxtAuthorizedPersonName;
        private UltraLabel ultraLabel32;
        /// <summary>
        /// An UltraPanel container whose children live in its ClientArea, like the other panels
        /// declared here.
        /// </summary>
        private UltraPanel ultraPanel1;
        private UltraButton uBtnAuthorizedPersonPhotoRemove;
        private UltraButton uBtnAuthorizedPersonPhotoBrowse;
        /// <summary>
        /// An UltraPictureBox shows whatever image is assigned to it. If no image is assigned, it
        /// shows nothing, so it can be left empty or cleared without error.
        /// </summary>
        private UltraPictureBox uPicAuthorizedPersonPhoto;
        private UltraTextEditor uTxtYearOfEstablishment;
        private UltraLabel ultraLabel36;
        private UltraLabel ultraLabel35;
        private UltraTextEditor uTxtSeedsDealingYears;
        private UltraGroupBox ultraGroupBox7;
        private UltraLabel ultraLabel37;
        private UltraOptionSet uOptIsExistingDistributorOfFieldCrops;
        private UltraLabel ultraLabel39;
        private UltraTextEditor uTxtVintageOfRelationshipFieldcropsExp;
        private UltraLabel ultraLabel38;
        private UltraTextEditor uTxtCompanyFieldcropsExp;
        private UltraButton uBtnCancelFieldcropsExp;
        private UltraButton uBtnAddFieldcropsExp;
        private UltraLabel ultraLabel41;
        private UltraTextEditor uTxtApproxTurnoverFieldcropsExp;
        private UltraLabel ultraLabel40;
        private UltraTextEditor uTxtKeyProductsFieldcropsExp;
        private UltraTabPageControl ultraTabPageControl6;
        private UltraOptionSet uOptIsExistingDistributorOfVegetable;
        private UltraGroupBox ultraGroupBox8;
        /// <summary>
        /// An UltraGrid builds its bands and columns from whatever is bound to its DataSource. A
        /// value being typed into the active cell is only committed when the cell is left or the
        /// grid's UpdateData is called. Reading the bound data before that can miss the last edit.
        /// </summary>
        private UltraGrid ugVegetableExp;
        private UltraLabel ultraLabel42;
        private UltraTextEditor uTxtApproxTurnoverVegetableExp;
        private UltraLabel ultraLabel43;
        private UltraTextEditor uTxtKeyProductsVegetableExp;
        private UltraLabel ultraLabel44;
        private UltraTextEditor uTxtVintageOfRelationshipVegetableExp;
        private UltraLabel ultraLabel45;
        private UltraTextEditor uTxtCompanyVegetableExp;
        private UltraLabel ultraLabel46;
        private UltraTabPageControl ultraTabPageControl7;
        private UltraGroupBox ultraGroupBox9;
        private UltraGrid ugMarketExp;
        private UltraLabel ultraLabel47;
        private UltraTextEditor uTxtRetailersNameMarketExp;
        private UltraLabel ultraLabel48;
        private UltraTextEditor uTxtRetailersNoMarketExp;
        private UltraLabel ultraLabel49;
        private UltraTextEditor uTxtApproxTurnoverMarketExp;
        private UltraLabel ultraLabel50;
        private UltraTextEditor uTxtNameMarketExp;
        private UltraLabel ultraLabel51;
        private UltraOptionSet uOptHasOtherAgricultureBusiness;
        private UltraLabel ultraLabel52;
        /// <summary>
        /// An UltraCheckEditor exposes a Checked flag. If three-state mode is turned on, CheckState
        /// can also be Indeterminate, which Checked alone does not reveal.
        /// </summary>
        private UltraCheckEditor uChkIsDealingInFartilizer;
        private UltraCheckEditor uChkIsDealingInOthers;
        private UltraCheckEditor uChkIsDealingInPesticides;
        private UltraLabel ultraLabel55;
        private UltraLabel ultraLabel54;
        private UltraLabel ultraLabel53;
        private UltraTextEditor uTxtOthersDistributorOf;
        private UltraTextEditor uTxtPesticidesDistributorOf;
        private UltraTextEditor uTxtFartilizerDistributorOf;
        private UltraLabel ultraLabel56;
        private UltraOptionSet uOptHasNonAgricultureBusiness;
        private UltraLabel ultraLabel57;
        private UltraTextEditor uTxtNonAgricultureBusinessOverview;
        private UltraGroupBox ultraGroupBox10;
        private UltraButton uBtnCancelPaddy;
        private UltraButton uBtnAddPaddy;
        private UltraLabel ultraLabel59;
        private UltraTextEditor uTxtApproxVolumePaddy;
        private UltraLabel ultraLabel60;
        private UltraTextEditor uTxtCompaniesOfferPaddy;
        private UltraLabel ultraLabel61;
        private UltraTextEditor uTxtKeyVarietyPaddy;
        private UltraLabel ultraLabel62;
        private UltraTabPageControl ultraTabPageControl8;
        private UltraTabPageControl ultraTabPageControl9;
        private UltraGroupBox ultraGroupBox14;
        private UltraGrid ugVegetablecrops;
        private UltraButton uBtnCancelVegetablecrops;
        private UltraButton uBtnAddVegetablecrops;
        private UltraLabel ultraLabel75;
        private UltraTextEditor uTxtApproxVolumeVegetablecrops;
        private UltraLabel ultraLabel76;
        private UltraTextEditor uTxtKeyBrandsVegetablecrops;
        private UltraLabel ultraLabel77;
        private UltraTextEditor uTxtKeyVarietyVegetablecrops;
        private UltraLabel ultraLabel78;
        private UltraTextEditor uTxtCropsVegetablecrops;
        private UltraGroupBox ultraGroupBox16;
        private UltraTextEditor uTxtPrimaryAccountNo;
        private UltraLabel ultraLabel86;
        private UltraTextEditor uTxtPrimaryIFSCode;
        private UltraLabel ultraLabel85;
        private UltraTextEditor uTxtPrimaryBankName;
        private UltraLabel ultraLabel84;
        private UltraTextEditor uTxtPrimaryBranchNameWithAddress;
        private UltraLabel ultraLabel83;
        private UltraOptionSet uOptIsOfficeOwnedByDistributor;
        private UltraLabel ultraLabel88;
        private UltraOptionSet uOptPrimaryAccountType;
        private UltraLabel ultraLabel87;
        private UltraOptionSet uOptHasCCODBankFacility;
        /// <summary>
        /// Like the other UltraOptionSet fields, its CheckedIndex stays at -1 until the user or
        /// code selects an item.
        /// </summary>
        private UltraOptionSet uOptPaidThrough;
        private UltraLabel ultraLabel93;
        private UltraTextEditor uTxtChequeNo;
        private UltraLabel ultraLabel94;
        private UltraLabel ultraLabel92;
        private UltraTextEditor uTxtSecurityDeposite;
        private UltraTextEditor uTxtCCODLimitInLakhs;
        private UltraTextEditor uTxtGodownAddress;
        private UltraTextEditor uTxtOfficeAddress;
        private UltraLabel ultraLabel100;
        private UltraLabel ultraLabel91;
        private UltraLabel ultraLabel97;
        private UltraTextEditor uTxtCCODBranchNameWithAddress;
        private UltraTextEditor uTxtApproxGodownSize;
        private UltraLabel ultraLabel90;
        private UltraTextEditor uTxtApproxOfficeSize;
        private UltraLabel ultraLabel99;
        private UltraTextEditor uTxtCCODBankName;
        private UltraLabel ultraLabel96;
        private UltraLabel ultraLabel89;
        private UltraOptionSet uOptIsGodownOwnedByDistributor;
        private UltraLabel ultraLabel101;
        private UltraLabel ultraLabel98;
        private UltraLabel ultraLabel95;
        private UltraOptionSet uOptHas2Wheelers;
        private UltraTextEditor uTxtNoOf2Wheelers;
        private UltraTextEditor uTxtNumberOfEmployees;
        private UltraLabel ultraLabel103;
        private UltraLabel ultraLabel102;
        private UltraGroupBox ultraGroupBox17;
        private UltraLabel ultraLabel109;
        private UltraOptionSet uOptHasHouseProperty;
        private UltraLabel ultraLabel108;
        private UltraOptionSet uOptHasLandPercel;
        private UltraOptionSet uOptUsedFor4Wheelers;
        private UltraOptionSet uOptUsedFor2Wheelers;
        private UltraOptionSet uOptHas4Wheelers;
        private UltraLabel ultraLabel107;
        private UltraLabel ultraLabel104;
        private UltraTextEditor uTxtNoOf4Wheelers;
        private UltraLabel ultraLabel106;
        private UltraLabel ultraLabel105;
        /// <summary>
        /// Another tab page container. Its children belong to its own tab and do not show on the
        /// other tabs.
        /// </summary>
        private UltraTabPageControl ultraTabPageControl10;
        private UltraLabel ultraLabel110;
        private UltraTabPageControl ultraTabPageControl11;
        private UltraGroupBox ultraGroupBox18;
        private UltraOptionSet uOptIDProofType;
        private UltraLabel ultraLabel111;
        private UltraTextEditor uTxtIDProofFile;
        private UltraLabel ultraLabel113;
        private UltraLabel ultraLabel114;
        private UltraLabel ultraLabel112;
        private UltraTextEditor uTxtAddressProofFile;
        private UltraOptionSet uOptPANSignedAndStamped;
        private UltraOptionSet uOptAddressProofSignedAndStamped;
        private UltraOptionSet uOptAddressProofTalliesWIthPAN;
        private UltraOptionSet uOptAddressProofTalliesWithIDProof;
        private UltraOptionSet uOptPANTalliesWithIDProof;
        private UltraOptionSet uOptIDProofTalliesWIthPAN;
        private UltraOptionSet uOptAddressProofType;
        private UltraLabel ultraLabel118;
        private UltraLabel ultraLabel123;
        private UltraLabel ultraLabel117;
        private UltraLabel ultraLabel119;
        private UltraLabel ultraLabel116;
        private UltraLabel ultraLabel121;
        private UltraLabel ultraLabel115;
        private UltraLabel ultraLabel120;
        private UltraLabel ultraLabel125;
        private UltraLabel ultraLabel126;
        private UltraLabel ultraLabel131;
        private UltraTextEditor uTxtPANFile;
        private UltraTextEditor uTxtGSTCertificateFile;
        private UltraOptionSet uOptGSTCertificateSignedAndStamped;
        private UltraOptionSet uOptGSTCertificateTalliesWithIDProof;
        private UltraLabel ultraLabel130;
        private UltraLabel ultraLabel122;
        private UltraLabel ultraLabel129;
        private UltraLabel ultraLabel128;
        private UltraLabel ultraLabel127;
        private UltraGroupBox ultraGroupBox19;
        private UltraLabel ultraLabel132;
        private UltraLabel ultraLabel151;
        private UltraLabel ultraLabel142;
        private UltraTextEditor uTxtBlankChequeFile;
        private UltraTextEditor uTxtBankStatementFile;
        /// <summary>
        /// The option sets in this run are independent controls, each holding its own selection.
        /// Choosing an item in one leaves the others unchanged.
        /// </summary>
        private UltraOptionSet uOptBlankChequeIsNoCrossed;
        private UltraOptionSet uOptBlankChequeContainsNoDate;
        private UltraOptionSet uOptBankStatementSignedAndStamped;
        private UltraOptionSet uOptBlankChequeValidSignature;
        private UltraOptionSet uOptBankStatementSignificantTransaction;
        private UltraOptionSet uOptBlankChequeNonCooperativeBank;
        private UltraOptionSet uOptBankStatementForLast3Months;
        private UltraOptionSet uOptBlankCheque3Leaf;
        private UltraOptionSet uOptBankStatementTalliesWithIDProof;
        private UltraLabel ultraLabel149;
        private UltraLabel ultraLabel148;
        private UltraLabel ultraLabel145;
        private UltraLabel ultraLabel146;
        private UltraLabel ultraLabel147;
        private UltraLabel ultraLabel143;
        private UltraLabel ultraLabel152;
        private UltraLabel ultraLabel141;
        private UltraLabel ultraLabel157;
        private UltraLabel ultraLabel140;
        private UltraLabel ultraLabel159;
        private UltraLabel ultraLabel150;
        private UltraLabel ultraLabel139;
        private UltraLabel ultraLabel164;
        /// <summary>
        /// Text entered in an UltraTextEditor is not checked for format, so an amount typed here
        /// arrives as free text and must be parsed and checked by the code that reads it.
        /// </summary>
        private UltraTextEditor uTxtSecurityDepositeAmount;
        private UltraOptionSet uOptSecurityDepositeCollected;
        private UltraLabel ultraLabel154;
        private UltraOptionSet uOptExistingDistributorOfSELRADEX;
        private UltraLabel ultraLabel153;
        private UltraTextEditor uTxtNearestDistributorsDistance;
        private UltraTextEditor uTxtNearestDistributorsName;
        private UltraOptionSet uOptExistingNetworkEffect;
        private UltraLabel ultraLabel158;
        private UltraLabel ultraLabel156;
        private UltraLabel ultraLabel155;
        private UltraTextEditor uTxtRequiredCreditLimit;
        private UltraTextEditor uTxtProposedBusinessVolume;
        private UltraLabel ultraLabel160;
        private UltraLabel ultraLabel162;
        private UltraLabel ultraLabel161;
        private UltraGroupBox ultraGroupBox20;
        private UltraButton uBtnSaveAsDraft;
        private UltraButton uBtnCancelVegetableExp;
        private UltraButton uBtnAddVegetableExp;
        private UltraButton uBtnCancelMarketExp;
        private UltraButton uBtnAddMarketExp;
        /// <summary>
        /// Each UltraComboEditor keeps its own item list and selection. Filling or clearing one
        /// does not affect any other combo declared in this class.
        /// </summary>
        private UltraComboEditor uCmbTypePaddy;
        private UltraGroupBox ultraGroupBox6;
        private UltraComboEditor uCmbTypeWheat;
        private UltraButton uBtnCancelWheat;
        private UltraButton uBtnAddWheat;
        private UltraLabel ultraLabel28;
        private UltraTextEditor uTxtApproxVolumeWheat;
        private UltraLabel ultraLabel29;
        private UltraTextEditor uTxtCompaniesOfferWheat;
        private UltraLabel ultraLabel30;
        private UltraTextEditor uTxtKeyVarietyWheat;
        private UltraLabel ultraLabel31;
        private UltraGroupBox ultraGroupBox12;
        private UltraComboEditor uCmbTypeMaize;
        /// <summary>
        /// One of several UltraGrid fields. Each grid has its own DataSource and committed edits,
        /// so binding or refreshing one leaves the others as they are.
        /// </summary>
        private UltraGrid ugMaize;
        private UltraButton uBtnCancelMaize;
        private UltraButton uBtnAddMaize;
        private UltraLabel ultraLabel66;
        private UltraTextEditor uTxtApproxVolumeMaize;
        private UltraLabel ultraLabel67;
        private UltraTextEditor uTxtCompaniesOfferMaize;
        private UltraLabel ultraLabel68;
        private UltraTextEditor uTxtKeyVarietyMaize;
        private UltraLabel ultraLabel69;
        private UltraGroupBox ultraGroupBox11;
        private UltraComboEditor uCmbTypeMustard;
        private UltraButton uBtnCancelMustard;
        private UltraButton uBtnAddMustard;
        private UltraLabel ultraLabel58;
        private UltraTextEditor uTxtApproxVolumeMustard;
        private UltraLabel ultraLabel63;
        private UltraTextEditor uTxtCompaniesOfferMustard;
        private UltraLabel ultraLabel64;
        private UltraTextEditor uTxtKeyVarietyMustard;
        private UltraLabel ultraLabel65;
        private UltraTabPageControl ultraTabPageControl12;
        private UltraTextEditor uTxtPreferredTransporterOrCourier;
        private UltraLabel ultraLabel79;
        private UltraGroupBox ultraGroupBox15;
        /// <summary>
        /// A drop-down whose selected item may be null. As with the other combos, code should check
        /// for null before using the choice.
        /// </summary>
        private UltraComboEditor uCmbProducts;
        /// <summary>
        /// Like the other grids, rows edited here are only committed to the bound source once the
        /// active cell is left or UpdateData is called.
        /// </summary>
        private UltraGrid ugCommingYearSalesPlan;
        private UltraButton uBtnCancelSalesPlan;
        private UltraButton uBtnAddSalesPlan;
        private UltraLabel ultraLabel80;
        private UltraTextEditor uTxtQuantityYear2;
        private UltraLabel ultraLabel81;
        private UltraTextEditor uTxtQuantityYear1;
        private UltraLabel ultraLabel82;
        private UltraGroupBox ultraGroupBox13;
        private UltraGrid ugCompaniesInArea;
        private UltraButton uBtnCancelCompaniesInArea;
        private UltraButton uBtnAddCompaniesInArea;
        private UltraLabel ultraLabel70;
        private UltraTextEditor uTxtSalesTeamSizeCompaniesInArea;
        private UltraLabel ultraLabel71;
        private UltraTextEditor uTxtApproxTurnoverCompaniesInArea;
        private UltraLabel ultraLabel72;
        private UltraTextEditor uTxtKeyProductsCompaniesInArea;
        private UltraLabel ultraLabel73;
        private UltraTextEditor uTxtCompanyCompaniesInArea;
        private UltraLabel ultraLabel74;
        private UltraTextEditor uTxtModeOfWorkCompaniesInArea;
        private UltraTextEditor uTxtAreaOfOperation;
        private UltraLabel ultraLabel163;
        private UltraTextEditor uTxtSuggestion;
        private UltraLabel ultraLabel165;
        private UltraLabel ultraLabel144;
        /// <summary>
        /// These option sets each hold their own selection and start with none, so a reader must
        /// treat CheckedIndex -1 as "not answered".
        /// </summary>
        private UltraOptionSet uOptRepresentativeSignatureOnPage1;
        private UltraOptionSet uOptFilledupPage3MandetoryFields;
        private UltraOptionSet uOptFilledupPage6MandetoryFields;
        private UltraOptionSet uOptFilledupPage2MandetoryFields;
        private UltraOptionSet uOptFilledupPage4MandetoryFields;
        private UltraOptionSet uOptFilledupPage1MandetoryFields;
        private UltraLabel ultraLabel171;
        private UltraLabel ultraLabel168;
        private UltraLabel ultraLabel170;
        private UltraLabel ultraLabel167;
        private UltraLabel ultraLabel169;
        private UltraLabel ultraLabel166;
        private UltraLabel ultraLabel172;
        private UltraTextEditor uTxtSeedLicenseFile;
        private UltraOptionSet uOptSeedLicenseSignedAndStamped;
        private UltraOptionSet uOptSeedLicenseRenewalAppCollected;
        private UltraOptionSet uOptIsSeedLicenseValidFromDate;
        private UltraOptionSet uOptSeedLicenseTalliesWithIDProof;
        private UltraLabel ultraLabel138;
        private UltraLabel ultraLabel136;
        private UltraLabel ultraLabel135;
        private UltraLabel ultraLabel137;
        private UltraLabel ultraLabel134;
        private UltraLabel ultraLabel133;
        private UltraOptionSet uOptRepresentativeSignatureOnPage6;
        private UltraOptionSet uOptRepresentativePhotographOnPage1;
        private UltraLabel ultraLabel124;
        private UltraLabel ultraLabel173;
        private UltraTextEditor uTxtAuthorizedPersonPhoto;
        private UltraGrid ugMustard;
        private UltraGrid ugWheat;
        private UltraGrid ugPaddy;
        private UltraGrid ugFieldcropsExp;
        /// <summary>
        /// The three combo editors declared together are separate controls. A selection in one
        /// places no restriction on the others unless handlers tie them together.
        /// </summary>
        private UltraComboEditor uCmbJNR;
        private UltraComboEditor uCmbSNR;
        private UltraComboEditor uCmbGIC;
        private UltraLabel ultraLabel174;
        private UltraLabel ultraLabel5;
        private UltraLabel ultraLabel175;
        private UltraTextEditor uTxtFullFormFile;
        private UltraLabel ultraLabel176;
        private UltraLabel ultraLabel177;
        private UltraTextEditor uTxtSeedsLicenseRenewalFile;
        private UltraLabel ultraLabel179;
        private UltraLabel ultraLabel178;
        private UltraOptionSet uOptIDProofSignedAndStamped;
        private UltraOptionSet uOptSeedsLicenseRenewalApplied;
        private UltraLabel ultraLabel181;
        private UltraLabel ultraLabel180;
        /// <summary>
        /// The buttons declared near the end react only once handlers are attached to their Click
        /// events, like the other buttons in this class.
        /// </summary>
        private UltraButton uBtnHelp;
        private UltraTextEditor uTxtBankNameOfBlankCheque;
        private UltraLabel ultraLabel182;
        private UltraButton uBtnRejectionReason;
        private UltraLabel ultraLabel183;
        private UltraTextEditor uTxtRequesterJustification;
        private UltraLabel ultraLabel184;
        /// <summary>
        /// A second UltraMaskedEdit with its own input mask, separate from the one declared
        /// earlier. Its entry has to be read and converted on its own, with the same care for
        /// partly filled input.
        /// </summary>
        private UltraMaskedEdit uTxtDOB;
        private UltraLabel ultraLabel185;

        #endregion
    }
}
