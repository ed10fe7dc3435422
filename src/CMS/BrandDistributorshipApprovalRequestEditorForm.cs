/*
 * Holds the state of the brand distributorship approval request editor: a list of
 * UACI.ServerData.CMSFile objects and the Infragistics controls that make up the form. The
 * constructor in the other half of this partial class first loads the style library stream into
 * StyleManager and enables visual styles, and only then calls InitializeComponent. After that call
 * it attaches Accept_Only_Numeric to the KeyPress event of uTxtApprovedCreditLimit. That field
 * must therefore be non-null once InitializeComponent returns, or the subscription throws a
 * NullReferenceException.
 */
using System.Collections.Generic;
using System.Windows.Forms;

using Infragistics.Win;
using Infragistics.Win.AppStyling;
using Infragistics.Win.Misc;
using Infragistics.Win.UltraWinEditors;
using Infragistics.Win.UltraWinToolbars;
using Infragistics.Win.UltraWinGrid;

namespace CMS
{
	public partial class BrandDistributorshipApprovalRequestEditorForm : BaseForm
	{
		#region Instance Variables

		/// <summary>
		/// Field initializers run before the constructor body, so this list already exists, empty,
		/// when StyleManager.Load and InitializeComponent run. Code can add to it or enumerate it
		/// without a null check unless the field is reassigned.
		/// </summary>
		private List<UACI.ServerData.CMSFile> lCMSFile = new List<UACI.ServerData.CMSFile>();
		/// <summary>
		/// The four buttons that follow are named for first, previous, next and last. This part of
		/// the class attaches no handlers to them, and the constructor shown wires none either.
		/// </summary>
		private Infragistics.Win.Misc.UltraPanel uPanelBottom;
		private Infragistics.Win.Misc.UltraButton uBtnLast;
		private Infragistics.Win.Misc.UltraButton uBtnNext;
		private Infragistics.Win.Misc.UltraButton uBtnPrevious;
		private Infragistics.Win.Misc.UltraButton uBtnFirst;
		/// <summary>
		/// The tab control uses two kinds of page. Controls placed on the
		/// UltraTabSharedControlsPage appear on every tab of uTabCtrlDistributorship, while each
		/// UltraTabPageControl holds the controls of a single tab. Here there are six page
		/// controls: basic info, business info and four company info pages.
		/// </summary>
		private Infragistics.Win.UltraWinTabControl.UltraTabControl uTabCtrlDistributorship;
		private Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage ultraTabSharedControlsPage1;
		private Infragistics.Win.UltraWinTabControl.UltraTabPageControl uTabPageCtrlBasicInfo;
		private Infragistics.Win.UltraWinTabControl.UltraTabPageControl uTabPageCtrlBusinessInfo;
		private Infragistics.Win.UltraWinTabControl.UltraTabPageControl uTabPageCtrlCompanyInfo1;
		private Infragistics.Win.UltraWinTabControl.UltraTabPageControl uTabPageCtrlCompanyInfo2;
		private Infragistics.Win.UltraWinTabControl.UltraTabPageControl uTabPageCtrlCompanyInfo3;
		private Infragistics.Win.UltraWinTabControl.UltraTabPageControl uTabPageCtrlCompanyInfo4;
		/// <summary>
		/// The option sets in this group are named for ID proof, address proof, PAN and GST
		/// certificate checks. An UltraOptionSet shows a fixed list of items and lets at most one
		/// be checked. Its CheckedIndex is -1 while nothing is checked, so code that reads one must
		/// handle that case before using the chosen item.
		/// </summary>
		private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox1;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptGSTCertificateSignedAndStamped;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptGSTCertificateTalliesWithIDProof;
		private Infragistics.Win.Misc.UltraLabel ultraLabel130;
		private Infragistics.Win.Misc.UltraLabel ultraLabel128;
		private Infragistics.Win.Misc.UltraLabel ultraLabel127;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptPANSignedAndStamped;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptPANTalliesWithIDProof;
		private Infragistics.Win.Misc.UltraLabel ultraLabel123;
		private Infragistics.Win.Misc.UltraLabel ultraLabel121;
		private Infragistics.Win.Misc.UltraLabel ultraLabel120;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptAddressProofSignedAndStamped;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptAddressProofTalliesWIthPAN;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptAddressProofTalliesWithIDProof;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptAddressProofType;
		private Infragistics.Win.Misc.UltraLabel ultraLabel118;
		private Infragistics.Win.Misc.UltraLabel ultraLabel119;
		private Infragistics.Win.Misc.UltraLabel ultraLabel116;
		private Infragistics.Win.Misc.UltraLabel ultraLabel115;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptIDProofSignedAndStamped;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptIDProofTalliesWIthPAN;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptIDProofType;
		private Infragistics.Win.Misc.UltraLabel ultraLabel113;
		private Infragistics.Win.Misc.UltraLabel ultraLabel112;
		private Infragistics.Win.Misc.UltraLabel ultraLabel111;
		/// <summary>
		/// This group mixes option sets named for the pesticide license and the bank statement with
		/// the security deposit fields.
		/// </summary>
		private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox2;
		private Infragistics.Win.Misc.UltraLabel ultraLabel178;
		/// <summary>
		/// This is a plain UltraTextEditor. Unlike uTxtApprovedCreditLimit, the constructor does
		/// not attach Accept_Only_Numeric to it, so any text can be typed here.
		/// </summary>
		private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtSecurityDepositeAmount;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptSecurityDepositeCollected;
		private Infragistics.Win.Misc.UltraLabel ultraLabel154;
		private Infragistics.Win.Misc.UltraLabel ultraLabel150;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptBankStatementSignedAndStamped;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptBankStatementSignificantTransaction;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptBankStatementForLast3Months;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptBankStatementTalliesWithIDProof;
		private Infragistics.Win.Misc.UltraLabel ultraLabel145;
		private Infragistics.Win.Misc.UltraLabel ultraLabel147;
		private Infragistics.Win.Misc.UltraLabel ultraLabel157;
		private Infragistics.Win.Misc.UltraLabel ultraLabel159;
		private Infragistics.Win.Misc.UltraLabel ultraLabel164;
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
		/// The UACI-prefixed controls start here, and ultraGroupBox22 below begins their ELVOVEL
		/// counterparts. Each side declares the same fourteen controls: a bank-name text editor,
		/// five blank-cheque option sets, signature-on-page-6, photograph-on-page-1 and
		/// signature-on-page-1 option sets, and five page-field option sets.
		/// </summary>
		private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox23;
		private Infragistics.Win.Misc.UltraLabel ultraLabel4;
		private Infragistics.Win.Misc.UltraLabel ublSeperator;
		private Infragistics.Win.Misc.UltraLabel ultraLabel176;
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
		/// <summary>
		/// Each ELVOVEL field in this group has a UACI field with the same suffix, for example
		/// uOptELVOVELBlankCheque3Leaf and uOptUACIBlankCheque3Leaf. The two groups keep that
		/// one-to-one shape only if both are changed together.
		/// </summary>
		private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox22;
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
		/// This group holds the justification text editors and the credit and business-volume text
		/// editors.
		/// </summary>
		private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox19;
		private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtVerifierJustification;
		private Infragistics.Win.Misc.UltraLabel ultraLabel1;
		private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtRequesterJustification;
		private Infragistics.Win.Misc.UltraLabel ultraLabel11;
		/// <summary>
		/// Of all the text editors declared here, this is the only one the constructor wires to
		/// Accept_Only_Numeric. It does so through a cast to System.Windows.Forms.Control, so the
		/// handler is subscribed to the base Control KeyPress event. uTxtRequiredCreditLimit and
		/// uTxtProposedBusinessVolume are declared right next to it but get no such handler, so
		/// they accept any keystroke.
		/// </summary>
		private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtApprovedCreditLimit;
		private Infragistics.Win.Misc.UltraLabel ultraLabel8;
		private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtRequiredCreditLimit;
		private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtProposedBusinessVolume;
		private Infragistics.Win.Misc.UltraLabel ultraLabel2;
		private Infragistics.Win.Misc.UltraLabel ultraLabel3;
		/// <summary>
		/// This group holds the organization detail text editors, including uTxtJunior, uTxtSenior,
		/// uTxtGIC, uTxtOrganizationName and uTxtPANNo.
		/// </summary>
		private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox3;
		private Infragistics.Win.Misc.UltraLabel ultraLabel5;
		private Infragistics.Win.Misc.UltraLabel ultraLabel6;
		private Infragistics.Win.Misc.UltraLabel ultraLabel7;
		private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtJunior;
		private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtSenior;
		private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtGIC;
		private Infragistics.Win.Misc.UltraLabel ultraLabel9;
		private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtOrganizationName;
		private Infragistics.Win.Misc.UltraLabel ultraLabel10;
		private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPANNo;
		private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtNearestDistributorsDistance;
		private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtNearestDistributorsName;
		/// <summary>
		/// Both option sets are named for existing distribution questions. Only
		/// ulblExistingDistributorOfEvsaroSeeds among the nearby labels carries a descriptive name,
		/// while the others are numbered.
		/// </summary>
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptExistingNetworkEffect;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptExistingDistributorOfEvsaroSeeds;
		private Infragistics.Win.Misc.UltraLabel ultraLabel158;
		private Infragistics.Win.Misc.UltraLabel ultraLabel156;
		private Infragistics.Win.Misc.UltraLabel ultraLabel155;
		private Infragistics.Win.Misc.UltraLabel ulblExistingDistributorOfEvsaroSeeds;
		/// <summary>
		/// Named for view details, approve, reject and close. As with the navigation buttons, no
		/// Click handler is attached in the constructor shown.
		/// </summary>
		private Infragistics.Win.Misc.UltraPanel ultraPanel1;
		private Infragistics.Win.Misc.UltraButton uBtnViewDetails;
		private Infragistics.Win.Misc.UltraButton uBtnApprove;
		private Infragistics.Win.Misc.UltraButton uBtnReject;
		private Infragistics.Win.Misc.UltraButton uBtnClose;
		private Infragistics.Win.Misc.UltraLabel ultraLabel13;
		private Infragistics.Win.Misc.UltraLabel ulblIDProofView;
		private Infragistics.Win.Misc.UltraLabel ultraLabel15;
		private Infragistics.Win.Misc.UltraLabel ultraLabel16;
		private Infragistics.Win.Misc.UltraLabel ultraLabel19;
		private Infragistics.Win.Misc.UltraLabel ultraLabel18;
		private Infragistics.Win.Misc.UltraLabel ultraLabel17;
		private Infragistics.Win.Misc.UltraLabel ultraLabel20;
		private Infragistics.Win.Misc.UltraLabel ultraLabel21;
		private Infragistics.Win.Misc.UltraLabel ultraLabel22;
		private Infragistics.Win.Misc.UltraLabel ultraLabel23;
		/// <summary>
		/// These two are declared with short type names, which the using directive for
		/// Infragistics.Win.UltraWinEditors resolves. Most other fields spell out the full
		/// namespace, but both forms name the same types.
		/// </summary>
		private UltraCheckEditor uChkIsReinstatement;
		private UltraComboEditor uCmbCompany;

		#endregion ;
	}
}
