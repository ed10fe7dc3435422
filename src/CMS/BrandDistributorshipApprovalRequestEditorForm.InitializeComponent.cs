/*
 * Builds the approve/reject screen for a brand distributorship request as a six-page tab control,
 * with two docked button bars below it. The pages are basic details, two document checklists, one
 * cheque-and-form checklist each for SELRADEX and ELVOVEL, and a credit-limit page. Almost every
 * text box is read-only, and most checklist items are Yes/No option sets whose DataValue and
 * DisplayText are the same string. Every "View File" link label feeds one click handler,
 * ulblViewImage_Click, and tells it which document is meant by a Tag string. Each control gets
 * BeginInit and SuspendLayout before its properties are set, and EndInit and ResumeLayout only
 * after every child has been added and placed.
 */
using CMS.Properties;
namespace CMS
{
    partial class BrandDistributorshipApprovalRequestEditorForm
    {
        #region Windows Form Designer generated code

        /// <summary>
        /// Required method for Designer support - do not modify
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent()
        {
            Infragistics.Win.Appearance appearance13 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem35 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem36 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem37 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem38 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance14 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance134 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance136 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance138 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance137 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance133 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance132 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance135 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem39 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem40 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem41 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem42 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem43 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem44 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem45 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem46 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem47 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem48 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem49 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem50 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem51 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem52 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem53 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem54 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem55 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem56 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem57 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem58 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem59 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem60 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem61 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance139 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance140 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance141 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem62 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem63 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem64 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem65 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem66 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem67 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem68 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem69 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem70 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem71 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem72 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem73 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem74 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem75 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem76 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem77 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem78 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem79 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance142 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance143 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem80 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem81 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem82 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem83 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem84 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem105 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem85 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem86 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem87 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem88 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem89 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem90 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem91 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem92 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem93 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem94 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem95 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem96 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem97 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem98 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem99 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem100 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem101 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem102 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem103 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem104 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance144 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance21 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem1 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem2 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem3 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem4 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem5 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem6 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem7 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem8 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem9 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem10 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem11 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem12 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem13 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem14 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem15 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem16 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem17 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem18 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem19 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem20 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem21 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem22 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem23 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem24 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem25 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem26 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance145 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance146 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance148 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance149 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab2 = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab7 = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab3 = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab4 = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab5 = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab6 = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.Appearance appearance147 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance150 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance151 = new Infragistics.Win.Appearance();
            this.uTabPageCtrlBasicInfo = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
            this.ultraGroupBox3 = new Infragistics.Win.Misc.UltraGroupBox();
            this.uCmbCompany = new Infragistics.Win.UltraWinEditors.UltraComboEditor();
            this.uChkIsReinstatement = new Infragistics.Win.UltraWinEditors.UltraCheckEditor();
            this.ultraLabel10 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtPANNo = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uTxtNearestDistributorsDistance = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uTxtNearestDistributorsName = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uOptExistingNetworkEffect = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uOptExistingDistributorOfEvsaroSeeds = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.ultraLabel158 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel156 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel155 = new Infragistics.Win.Misc.UltraLabel();
            this.ulblExistingDistributorOfEvsaroSeeds = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel5 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel6 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel7 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtJunior = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uTxtSenior = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uTxtGIC = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel9 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtOrganizationName = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uTabPageCtrlBusinessInfo = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
            this.ultraGroupBox1 = new Infragistics.Win.Misc.UltraGroupBox();
            this.ultraLabel16 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel15 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel13 = new Infragistics.Win.Misc.UltraLabel();
            this.ulblIDProofView = new Infragistics.Win.Misc.UltraLabel();
            this.uOptGSTCertificateSignedAndStamped = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uOptGSTCertificateTalliesWithIDProof = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.ultraLabel130 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel128 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel127 = new Infragistics.Win.Misc.UltraLabel();
            this.uOptPANSignedAndStamped = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uOptPANTalliesWithIDProof = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.ultraLabel123 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel121 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel120 = new Infragistics.Win.Misc.UltraLabel();
            this.uOptAddressProofSignedAndStamped = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uOptAddressProofTalliesWIthPAN = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uOptAddressProofTalliesWithIDProof = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uOptAddressProofType = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.ultraLabel118 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel119 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel116 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel115 = new Infragistics.Win.Misc.UltraLabel();
            this.uOptIDProofSignedAndStamped = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uOptIDProofTalliesWIthPAN = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uOptIDProofType = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.ultraLabel113 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel112 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel111 = new Infragistics.Win.Misc.UltraLabel();
            this.uTabPageCtrlCompanyInfo1 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
            this.ultraGroupBox2 = new Infragistics.Win.Misc.UltraGroupBox();
            this.ultraLabel19 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel18 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel17 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel178 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtSecurityDepositeAmount = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uOptSecurityDepositeCollected = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.ultraLabel154 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel150 = new Infragistics.Win.Misc.UltraLabel();
            this.uOptBankStatementSignedAndStamped = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uOptBankStatementSignificantTransaction = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uOptBankStatementForLast3Months = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uOptBankStatementTalliesWithIDProof = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.ultraLabel145 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel147 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel157 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel159 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel164 = new Infragistics.Win.Misc.UltraLabel();
            this.uOptPesticideLicenseSignedAndStamped = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uOptPesticideLicenseRenewalAppCollected = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uOptIsPesticideLicenseValidFromDate = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uOptPesticideLicenseTalliesWithIDProof = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.ultraLabel138 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel136 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel137 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel134 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel133 = new Infragistics.Win.Misc.UltraLabel();
            this.uTabPageCtrlCompanyInfo2 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
            this.ultraGroupBox23 = new Infragistics.Win.Misc.UltraGroupBox();
            this.ultraLabel23 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel20 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel4 = new Infragistics.Win.Misc.UltraLabel();
            this.ublSeperator = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel176 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtSELRADEXBankNameOfBlankCheque = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel182 = new Infragistics.Win.Misc.UltraLabel();
            this.uOptSELRADEXBlankChequeIsNoCrossed = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uOptSELRADEXBlankChequeContainsNoDate = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uOptSELRADEXBlankChequeValidSignature = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uOptSELRADEXBlankChequeNonCooperativeBank = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uOptSELRADEXBlankCheque3Leaf = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.ultraLabel149 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel148 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel146 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel141 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel140 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel139 = new Infragistics.Win.Misc.UltraLabel();
            this.uOptSELRADEXRepresentativeSignatureOnPage6 = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uOptSELRADEXRepresentativePhotographOnPage1 = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.ultraLabel124 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel173 = new Infragistics.Win.Misc.UltraLabel();
            this.uOptSELRADEXRepresentativeSignatureOnPage1 = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uOptSELRADEXFilledupPage3MandetoryFields = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uOptSELRADEXFilledupPage6MandetoryFields = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uOptSELRADEXFilledupPage2MandetoryFields = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uOptSELRADEXFilledupPage4MandetoryFields = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uOptSELRADEXFilledupPage1MandetoryFields = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.ultraLabel171 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel168 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel170 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel167 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel169 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel166 = new Infragistics.Win.Misc.UltraLabel();
            this.uTabPageCtrlCompanyInfo3 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
            this.ultraGroupBox22 = new Infragistics.Win.Misc.UltraGroupBox();
            this.ultraLabel22 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel21 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel184 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel183 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel177 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtELVOVELBankNameOfBlankCheque = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel142 = new Infragistics.Win.Misc.UltraLabel();
            this.uOptELVOVELBlankChequeIsNoCrossed = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uOptELVOVELBlankChequeContainsNoDate = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uOptELVOVELBlankChequeValidSignature = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uOptELVOVELBlankChequeNonCooperativeBank = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uOptELVOVELBlankCheque3Leaf = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.ultraLabel144 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel151 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel160 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel162 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel163 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel172 = new Infragistics.Win.Misc.UltraLabel();
            this.uOptELVOVELRepresentativeSignatureOnPage6 = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uOptELVOVELRepresentativePhotographOnPage1 = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.ultraLabel12 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel14 = new Infragistics.Win.Misc.UltraLabel();
            this.uOptELVOVELRepresentativeSignatureOnPage1 = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uOptELVOVELFilledupPage3MandetoryFields = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uOptELVOVELFilledupPage6MandetoryFields = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uOptELVOVELFilledupPage2MandetoryFields = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uOptELVOVELFilledupPage4MandetoryFields = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uOptELVOVELFilledupPage1MandetoryFields = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.ultraLabel31 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel110 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel125 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel126 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel131 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel132 = new Infragistics.Win.Misc.UltraLabel();
            this.uTabPageCtrlCompanyInfo4 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
            this.ultraGroupBox19 = new Infragistics.Win.Misc.UltraGroupBox();
            this.uTxtVerifierJustification = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel1 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtRequesterJustification = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel11 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtApprovedCreditLimit = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel8 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtRequiredCreditLimit = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uTxtProposedBusinessVolume = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel2 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel3 = new Infragistics.Win.Misc.UltraLabel();
            this.uPanelBottom = new Infragistics.Win.Misc.UltraPanel();
            this.uBtnLast = new Infragistics.Win.Misc.UltraButton();
            this.uBtnNext = new Infragistics.Win.Misc.UltraButton();
            this.uBtnPrevious = new Infragistics.Win.Misc.UltraButton();
            this.uBtnFirst = new Infragistics.Win.Misc.UltraButton();
            this.uTabCtrlDistributorship = new Infragistics.Win.UltraWinTabControl.UltraTabControl();
            this.ultraTabSharedControlsPage1 = new Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage();
            this.ultraPanel1 = new Infragistics.Win.Misc.UltraPanel();
            this.uBtnViewDetails = new Infragistics.Win.Misc.UltraButton();
            this.uBtnApprove = new Infragistics.Win.Misc.UltraButton();
            this.uBtnReject = new Infragistics.Win.Misc.UltraButton();
            this.uBtnClose = new Infragistics.Win.Misc.UltraButton();
            this.uTabPageCtrlBasicInfo.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox3)).BeginInit();
            this.ultraGroupBox3.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbCompany)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uChkIsReinstatement)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPANNo)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtNearestDistributorsDistance)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtNearestDistributorsName)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptExistingNetworkEffect)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptExistingDistributorOfEvsaroSeeds)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtJunior)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtSenior)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtGIC)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtOrganizationName)).BeginInit();
            this.uTabPageCtrlBusinessInfo.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox1)).BeginInit();
            this.ultraGroupBox1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uOptGSTCertificateSignedAndStamped)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptGSTCertificateTalliesWithIDProof)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptPANSignedAndStamped)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptPANTalliesWithIDProof)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptAddressProofSignedAndStamped)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptAddressProofTalliesWIthPAN)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptAddressProofTalliesWithIDProof)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptAddressProofType)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptIDProofSignedAndStamped)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptIDProofTalliesWIthPAN)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptIDProofType)).BeginInit();
            this.uTabPageCtrlCompanyInfo1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox2)).BeginInit();
            this.ultraGroupBox2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtSecurityDepositeAmount)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSecurityDepositeCollected)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptBankStatementSignedAndStamped)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptBankStatementSignificantTransaction)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptBankStatementForLast3Months)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptBankStatementTalliesWithIDProof)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptPesticideLicenseSignedAndStamped)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptPesticideLicenseRenewalAppCollected)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptIsPesticideLicenseValidFromDate)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptPesticideLicenseTalliesWithIDProof)).BeginInit();
            this.uTabPageCtrlCompanyInfo2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox23)).BeginInit();
            this.ultraGroupBox23.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtSELRADEXBankNameOfBlankCheque)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSELRADEXBlankChequeIsNoCrossed)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSELRADEXBlankChequeContainsNoDate)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSELRADEXBlankChequeValidSignature)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSELRADEXBlankChequeNonCooperativeBank)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSELRADEXBlankCheque3Leaf)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSELRADEXRepresentativeSignatureOnPage6)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSELRADEXRepresentativePhotographOnPage1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSELRADEXRepresentativeSignatureOnPage1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSELRADEXFilledupPage3MandetoryFields)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSELRADEXFilledupPage6MandetoryFields)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSELRADEXFilledupPage2MandetoryFields)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSELRADEXFilledupPage4MandetoryFields)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSELRADEXFilledupPage1MandetoryFields)).BeginInit();
            this.uTabPageCtrlCompanyInfo3.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox22)).BeginInit();
            this.ultraGroupBox22.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtELVOVELBankNameOfBlankCheque)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELBlankChequeIsNoCrossed)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELBlankChequeContainsNoDate)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELBlankChequeValidSignature)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELBlankChequeNonCooperativeBank)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELBlankCheque3Leaf)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELRepresentativeSignatureOnPage6)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELRepresentativePhotographOnPage1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELRepresentativeSignatureOnPage1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELFilledupPage3MandetoryFields)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELFilledupPage6MandetoryFields)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELFilledupPage2MandetoryFields)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELFilledupPage4MandetoryFields)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELFilledupPage1MandetoryFields)).BeginInit();
            this.uTabPageCtrlCompanyInfo4.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox19)).BeginInit();
            this.ultraGroupBox19.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtVerifierJustification)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtRequesterJustification)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtApprovedCreditLimit)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtRequiredCreditLimit)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtProposedBusinessVolume)).BeginInit();
            this.uPanelBottom.ClientArea.SuspendLayout();
            this.uPanelBottom.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTabCtrlDistributorship)).BeginInit();
            this.uTabCtrlDistributorship.SuspendLayout();
            this.ultraPanel1.ClientArea.SuspendLayout();
            this.ultraPanel1.SuspendLayout();
            this.SuspendLayout();
            // 
            // uTabPageCtrlBasicInfo
            // 
            this.uTabPageCtrlBasicInfo.Controls.Add(this.ultraGroupBox3);
            this.uTabPageCtrlBasicInfo.Location = new System.Drawing.Point(0, 0);
            this.uTabPageCtrlBasicInfo.Name = "uTabPageCtrlBasicInfo";
            this.uTabPageCtrlBasicInfo.Size = new System.Drawing.Size(492, 449);
            // 
            // ultraGroupBox3
            // 
            this.ultraGroupBox3.Controls.Add(this.uCmbCompany);
            this.ultraGroupBox3.Controls.Add(this.uChkIsReinstatement);
            this.ultraGroupBox3.Controls.Add(this.ultraLabel10);
            this.ultraGroupBox3.Controls.Add(this.uTxtPANNo);
            this.ultraGroupBox3.Controls.Add(this.uTxtNearestDistributorsDistance);
            this.ultraGroupBox3.Controls.Add(this.uTxtNearestDistributorsName);
            this.ultraGroupBox3.Controls.Add(this.uOptExistingNetworkEffect);
            this.ultraGroupBox3.Controls.Add(this.uOptExistingDistributorOfEvsaroSeeds);
            this.ultraGroupBox3.Controls.Add(this.ultraLabel158);
            this.ultraGroupBox3.Controls.Add(this.ultraLabel156);
            this.ultraGroupBox3.Controls.Add(this.ultraLabel155);
            this.ultraGroupBox3.Controls.Add(this.ulblExistingDistributorOfEvsaroSeeds);
            this.ultraGroupBox3.Controls.Add(this.ultraLabel5);
            this.ultraGroupBox3.Controls.Add(this.ultraLabel6);
            this.ultraGroupBox3.Controls.Add(this.ultraLabel7);
            this.ultraGroupBox3.Controls.Add(this.uTxtJunior);
            this.ultraGroupBox3.Controls.Add(this.uTxtSenior);
            this.ultraGroupBox3.Controls.Add(this.uTxtGIC);
            this.ultraGroupBox3.Controls.Add(this.ultraLabel9);
            this.ultraGroupBox3.Controls.Add(this.uTxtOrganizationName);
            this.ultraGroupBox3.Location = new System.Drawing.Point(6, 6);
            this.ultraGroupBox3.Name = "ultraGroupBox3";
            this.ultraGroupBox3.Size = new System.Drawing.Size(480, 436);
            this.ultraGroupBox3.TabIndex = 0;
            this.ultraGroupBox3.Text = "Basic Information";
            // 
            // uCmbCompany
            // 
            this.uCmbCompany.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown;
            this.uCmbCompany.Location = new System.Drawing.Point(136, 308);
            this.uCmbCompany.Name = "uCmbCompany";
            this.uCmbCompany.ReadOnly = true;
            this.uCmbCompany.Size = new System.Drawing.Size(265, 23);
            this.uCmbCompany.TabIndex = 93;
            this.uCmbCompany.Visible = false;
            // 
            // uChkIsReinstatement
            // 
            this.uChkIsReinstatement.Location = new System.Drawing.Point(6, 310);
            this.uChkIsReinstatement.Name = "uChkIsReinstatement";
            this.uChkIsReinstatement.Size = new System.Drawing.Size(120, 20);
            this.uChkIsReinstatement.TabIndex = 92;
            this.uChkIsReinstatement.Text = "Is Reinstatement?";
            this.uChkIsReinstatement.Visible = false;
            // 
            // ultraLabel10
            // 
            appearance13.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel10.Appearance = appearance13;
            this.ultraLabel10.AutoSize = true;
            this.ultraLabel10.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel10.Location = new System.Drawing.Point(20, 51);
            this.ultraLabel10.Name = "ultraLabel10";
            this.ultraLabel10.Size = new System.Drawing.Size(50, 16);
            this.ultraLabel10.TabIndex = 91;
            this.ultraLabel10.Text = "PAN No:";
            // 
            // uTxtPANNo
            // 
            this.uTxtPANNo.Location = new System.Drawing.Point(120, 47);
            this.uTxtPANNo.Name = "uTxtPANNo";
            this.uTxtPANNo.ReadOnly = true;
            this.uTxtPANNo.Size = new System.Drawing.Size(286, 23);
            this.uTxtPANNo.TabIndex = 1;
            // 
            // uTxtNearestDistributorsDistance
            // 
            this.uTxtNearestDistributorsDistance.Location = new System.Drawing.Point(136, 280);
            this.uTxtNearestDistributorsDistance.Name = "uTxtNearestDistributorsDistance";
            this.uTxtNearestDistributorsDistance.ReadOnly = true;
            this.uTxtNearestDistributorsDistance.Size = new System.Drawing.Size(322, 23);
            this.uTxtNearestDistributorsDistance.TabIndex = 8;
            // 
            // uTxtNearestDistributorsName
            // 
            this.uTxtNearestDistributorsName.Location = new System.Drawing.Point(136, 237);
            this.uTxtNearestDistributorsName.Name = "uTxtNearestDistributorsName";
            this.uTxtNearestDistributorsName.ReadOnly = true;
            this.uTxtNearestDistributorsName.Size = new System.Drawing.Size(322, 23);
            this.uTxtNearestDistributorsName.TabIndex = 7;
            // 
            // uOptExistingNetworkEffect
            // 
            this.uOptExistingNetworkEffect.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem35.DataValue = "Yes";
            valueListItem35.DisplayText = "Yes";
            valueListItem36.DataValue = "No";
            valueListItem36.DisplayText = "No";
            this.uOptExistingNetworkEffect.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem35,
            valueListItem36});
            this.uOptExistingNetworkEffect.ItemSpacingHorizontal = 10;
            this.uOptExistingNetworkEffect.Location = new System.Drawing.Point(369, 195);
            this.uOptExistingNetworkEffect.Name = "uOptExistingNetworkEffect";
            this.uOptExistingNetworkEffect.Size = new System.Drawing.Size(90, 17);
            this.uOptExistingNetworkEffect.TabIndex = 6;
            // 
            // uOptExistingDistributorOfEvsaroSeeds
            // 
            this.uOptExistingDistributorOfEvsaroSeeds.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptExistingDistributorOfEvsaroSeeds.Enabled = false;
            valueListItem37.DataValue = "Yes";
            valueListItem37.DisplayText = "Yes";
            valueListItem38.DataValue = "No";
            valueListItem38.DisplayText = "No";
            this.uOptExistingDistributorOfEvsaroSeeds.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem37,
            valueListItem38});
            this.uOptExistingDistributorOfEvsaroSeeds.ItemSpacingHorizontal = 10;
            this.uOptExistingDistributorOfEvsaroSeeds.Location = new System.Drawing.Point(369, 174);
            this.uOptExistingDistributorOfEvsaroSeeds.Name = "uOptExistingDistributorOfEvsaroSeeds";
            this.uOptExistingDistributorOfEvsaroSeeds.Size = new System.Drawing.Size(90, 17);
            this.uOptExistingDistributorOfEvsaroSeeds.TabIndex = 5;
            // 
            // ultraLabel158
            // 
            this.ultraLabel158.AutoSize = true;
            this.ultraLabel158.Location = new System.Drawing.Point(30, 264);
            this.ultraLabel158.Name = "ultraLabel158";
            this.ultraLabel158.Size = new System.Drawing.Size(215, 16);
            this.ultraLabel158.TabIndex = 83;
            this.ultraLabel158.Text = "Distance from the nearest distributors:";
            // 
            // ultraLabel156
            // 
            this.ultraLabel156.AutoSize = true;
            this.ultraLabel156.Location = new System.Drawing.Point(30, 215);
            this.ultraLabel156.Name = "ultraLabel156";
            this.ultraLabel156.Size = new System.Drawing.Size(306, 16);
            this.ultraLabel156.TabIndex = 84;
            this.ultraLabel156.Text = "Name of the nearest distributors (can be more than 1):";
            // 
            // ultraLabel155
            // 
            this.ultraLabel155.AutoSize = true;
            this.ultraLabel155.Location = new System.Drawing.Point(6, 195);
            this.ultraLabel155.Name = "ultraLabel155";
            this.ultraLabel155.Size = new System.Drawing.Size(148, 16);
            this.ultraLabel155.TabIndex = 85;
            this.ultraLabel155.Text = "Effect on Existing Network";
            // 
            // ulblExistingDistributorOfEvsaroSeeds
            // 
            this.ulblExistingDistributorOfEvsaroSeeds.AutoSize = true;
            this.ulblExistingDistributorOfEvsaroSeeds.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ulblExistingDistributorOfEvsaroSeeds.Location = new System.Drawing.Point(6, 173);
            this.ulblExistingDistributorOfEvsaroSeeds.Name = "ulblExistingDistributorOfEvsaroSeeds";
            this.ulblExistingDistributorOfEvsaroSeeds.Size = new System.Drawing.Size(331, 16);
            this.ulblExistingDistributorOfEvsaroSeeds.TabIndex = 86;
            this.ulblExistingDistributorOfEvsaroSeeds.Text = "Existing Distributor of SELRADEX Seeds && Biotech/ Evsaro Seeds";
            // 
            // ultraLabel5
            // 
            appearance14.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel5.Appearance = appearance14;
            this.ultraLabel5.AutoSize = true;
            this.ultraLabel5.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel5.Location = new System.Drawing.Point(20, 138);
            this.ultraLabel5.Name = "ultraLabel5";
            this.ultraLabel5.Size = new System.Drawing.Size(42, 16);
            this.ultraLabel5.TabIndex = 10;
            this.ultraLabel5.Text = "Junior: ";
            // 
            // ultraLabel6
            // 
            appearance134.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel6.Appearance = appearance134;
            this.ultraLabel6.AutoSize = true;
            this.ultraLabel6.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel6.Location = new System.Drawing.Point(20, 109);
            this.ultraLabel6.Name = "ultraLabel6";
            this.ultraLabel6.Size = new System.Drawing.Size(43, 16);
            this.ultraLabel6.TabIndex = 11;
            this.ultraLabel6.Text = "Senior: ";
            // 
            // ultraLabel7
            // 
            appearance136.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel7.Appearance = appearance136;
            this.ultraLabel7.AutoSize = true;
            this.ultraLabel7.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel7.Location = new System.Drawing.Point(20, 80);
            this.ultraLabel7.Name = "ultraLabel7";
            this.ultraLabel7.Size = new System.Drawing.Size(94, 16);
            this.ultraLabel7.TabIndex = 12;
            this.ultraLabel7.Text = "Group Incharge: ";
            // 
            // uTxtJunior
            // 
            this.uTxtJunior.Location = new System.Drawing.Point(120, 134);
            this.uTxtJunior.Name = "uTxtJunior";
            this.uTxtJunior.ReadOnly = true;
            this.uTxtJunior.Size = new System.Drawing.Size(286, 23);
            this.uTxtJunior.TabIndex = 4;
            // 
            // uTxtSenior
            // 
            this.uTxtSenior.Location = new System.Drawing.Point(120, 105);
            this.uTxtSenior.Name = "uTxtSenior";
            this.uTxtSenior.ReadOnly = true;
            this.uTxtSenior.Size = new System.Drawing.Size(286, 23);
            this.uTxtSenior.TabIndex = 3;
            // 
            // uTxtGIC
            // 
            this.uTxtGIC.Location = new System.Drawing.Point(120, 76);
            this.uTxtGIC.Name = "uTxtGIC";
            this.uTxtGIC.ReadOnly = true;
            this.uTxtGIC.Size = new System.Drawing.Size(286, 23);
            this.uTxtGIC.TabIndex = 2;
            // 
            // ultraLabel9
            // 
            appearance138.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel9.Appearance = appearance138;
            this.ultraLabel9.AutoSize = true;
            this.ultraLabel9.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel9.Location = new System.Drawing.Point(20, 21);
            this.ultraLabel9.Name = "ultraLabel9";
            this.ultraLabel9.Size = new System.Drawing.Size(72, 16);
            this.ultraLabel9.TabIndex = 8;
            this.ultraLabel9.Text = "Party Name: ";
            // 
            // uTxtOrganizationName
            // 
            this.uTxtOrganizationName.Location = new System.Drawing.Point(120, 17);
            this.uTxtOrganizationName.Name = "uTxtOrganizationName";
            this.uTxtOrganizationName.ReadOnly = true;
            this.uTxtOrganizationName.Size = new System.Drawing.Size(286, 23);
            this.uTxtOrganizationName.TabIndex = 0;
            // 
            // uTabPageCtrlBusinessInfo
            // 
            this.uTabPageCtrlBusinessInfo.Controls.Add(this.ultraGroupBox1);
            this.uTabPageCtrlBusinessInfo.Location = new System.Drawing.Point(-10000, -10000);
            this.uTabPageCtrlBusinessInfo.Name = "uTabPageCtrlBusinessInfo";
            this.uTabPageCtrlBusinessInfo.Size = new System.Drawing.Size(492, 449);
            // 
            // ultraGroupBox1
            // 
            this.ultraGroupBox1.Controls.Add(this.ultraLabel16);
            this.ultraGroupBox1.Controls.Add(this.ultraLabel15);
            this.ultraGroupBox1.Controls.Add(this.ultraLabel13);
            this.ultraGroupBox1.Controls.Add(this.ulblIDProofView);
            this.ultraGroupBox1.Controls.Add(this.uOptGSTCertificateSignedAndStamped);
            this.ultraGroupBox1.Controls.Add(this.uOptGSTCertificateTalliesWithIDProof);
            this.ultraGroupBox1.Controls.Add(this.ultraLabel130);
            this.ultraGroupBox1.Controls.Add(this.ultraLabel128);
            this.ultraGroupBox1.Controls.Add(this.ultraLabel127);
            this.ultraGroupBox1.Controls.Add(this.uOptPANSignedAndStamped);
            this.ultraGroupBox1.Controls.Add(this.uOptPANTalliesWithIDProof);
            this.ultraGroupBox1.Controls.Add(this.ultraLabel123);
            this.ultraGroupBox1.Controls.Add(this.ultraLabel121);
            this.ultraGroupBox1.Controls.Add(this.ultraLabel120);
            this.ultraGroupBox1.Controls.Add(this.uOptAddressProofSignedAndStamped);
            this.ultraGroupBox1.Controls.Add(this.uOptAddressProofTalliesWIthPAN);
            this.ultraGroupBox1.Controls.Add(this.uOptAddressProofTalliesWithIDProof);
            this.ultraGroupBox1.Controls.Add(this.uOptAddressProofType);
            this.ultraGroupBox1.Controls.Add(this.ultraLabel118);
            this.ultraGroupBox1.Controls.Add(this.ultraLabel119);
            this.ultraGroupBox1.Controls.Add(this.ultraLabel116);
            this.ultraGroupBox1.Controls.Add(this.ultraLabel115);
            this.ultraGroupBox1.Controls.Add(this.uOptIDProofSignedAndStamped);
            this.ultraGroupBox1.Controls.Add(this.uOptIDProofTalliesWIthPAN);
            this.ultraGroupBox1.Controls.Add(this.uOptIDProofType);
            this.ultraGroupBox1.Controls.Add(this.ultraLabel113);
            this.ultraGroupBox1.Controls.Add(this.ultraLabel112);
            this.ultraGroupBox1.Controls.Add(this.ultraLabel111);
            this.ultraGroupBox1.Location = new System.Drawing.Point(6, 6);
            this.ultraGroupBox1.Name = "ultraGroupBox1";
            this.ultraGroupBox1.Size = new System.Drawing.Size(480, 436);
            this.ultraGroupBox1.TabIndex = 0;
            this.ultraGroupBox1.Text = "Checklist for Sales Team Member Opening Distributorship (1/2)";
            // 
            // ultraLabel16
            // 
            appearance137.ForeColor = System.Drawing.Color.Blue;
            this.ultraLabel16.Appearance = appearance137;
            this.ultraLabel16.AutoSize = true;
            this.ultraLabel16.Cursor = System.Windows.Forms.Cursors.Hand;
            this.ultraLabel16.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel16.Location = new System.Drawing.Point(382, 305);
            this.ultraLabel16.Name = "ultraLabel16";
            this.ultraLabel16.Size = new System.Drawing.Size(53, 16);
            this.ultraLabel16.TabIndex = 12;
            this.ultraLabel16.Tag = "GST_CERTIFICATE";
            this.ultraLabel16.Text = "View File";
            this.ultraLabel16.Click += new System.EventHandler(this.ulblViewImage_Click);
            // 
            // ultraLabel15
            // 
            appearance133.ForeColor = System.Drawing.Color.Blue;
            this.ultraLabel15.Appearance = appearance133;
            this.ultraLabel15.AutoSize = true;
            this.ultraLabel15.Cursor = System.Windows.Forms.Cursors.Hand;
            this.ultraLabel15.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel15.Location = new System.Drawing.Point(382, 216);
            this.ultraLabel15.Name = "ultraLabel15";
            this.ultraLabel15.Size = new System.Drawing.Size(53, 16);
            this.ultraLabel15.TabIndex = 9;
            this.ultraLabel15.Tag = "PAN";
            this.ultraLabel15.Text = "View File";
            this.ultraLabel15.Click += new System.EventHandler(this.ulblViewImage_Click);
            // 
            // ultraLabel13
            // 
            appearance132.ForeColor = System.Drawing.Color.Blue;
            this.ultraLabel13.Appearance = appearance132;
            this.ultraLabel13.AutoSize = true;
            this.ultraLabel13.Cursor = System.Windows.Forms.Cursors.Hand;
            this.ultraLabel13.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel13.Location = new System.Drawing.Point(382, 114);
            this.ultraLabel13.Name = "ultraLabel13";
            this.ultraLabel13.Size = new System.Drawing.Size(53, 16);
            this.ultraLabel13.TabIndex = 5;
            this.ultraLabel13.Tag = "ADDRESS_PROOF";
            this.ultraLabel13.Text = "View File";
            this.ultraLabel13.Click += new System.EventHandler(this.ulblViewImage_Click);
            // 
            // ulblIDProofView
            // 
            appearance135.ForeColor = System.Drawing.Color.Blue;
            this.ulblIDProofView.Appearance = appearance135;
            this.ulblIDProofView.AutoSize = true;
            this.ulblIDProofView.Cursor = System.Windows.Forms.Cursors.Hand;
            this.ulblIDProofView.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ulblIDProofView.Location = new System.Drawing.Point(382, 30);
            this.ulblIDProofView.Name = "ulblIDProofView";
            this.ulblIDProofView.Size = new System.Drawing.Size(53, 16);
            this.ulblIDProofView.TabIndex = 1;
            this.ulblIDProofView.Tag = "ID_PROOF";
            this.ulblIDProofView.Text = "View File";
            this.ulblIDProofView.Click += new System.EventHandler(this.ulblViewImage_Click);
            // 
            // uOptGSTCertificateSignedAndStamped
            // 
            this.uOptGSTCertificateSignedAndStamped.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem39.DataValue = "Yes";
            valueListItem39.DisplayText = "Yes";
            valueListItem40.DataValue = "No";
            valueListItem40.DisplayText = "No";
            this.uOptGSTCertificateSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem39,
            valueListItem40});
            this.uOptGSTCertificateSignedAndStamped.ItemSpacingHorizontal = 10;
            this.uOptGSTCertificateSignedAndStamped.Location = new System.Drawing.Point(348, 352);
            this.uOptGSTCertificateSignedAndStamped.Name = "uOptGSTCertificateSignedAndStamped";
            this.uOptGSTCertificateSignedAndStamped.Size = new System.Drawing.Size(90, 17);
            this.uOptGSTCertificateSignedAndStamped.TabIndex = 14;
            // 
            // uOptGSTCertificateTalliesWithIDProof
            // 
            this.uOptGSTCertificateTalliesWithIDProof.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem41.DataValue = "Yes";
            valueListItem41.DisplayText = "Yes";
            valueListItem42.DataValue = "No";
            valueListItem42.DisplayText = "No";
            this.uOptGSTCertificateTalliesWithIDProof.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem41,
            valueListItem42});
            this.uOptGSTCertificateTalliesWithIDProof.ItemSpacingHorizontal = 10;
            this.uOptGSTCertificateTalliesWithIDProof.Location = new System.Drawing.Point(348, 327);
            this.uOptGSTCertificateTalliesWithIDProof.Name = "uOptGSTCertificateTalliesWithIDProof";
            this.uOptGSTCertificateTalliesWithIDProof.Size = new System.Drawing.Size(90, 17);
            this.uOptGSTCertificateTalliesWithIDProof.TabIndex = 13;
            // 
            // ultraLabel130
            // 
            this.ultraLabel130.AutoSize = true;
            this.ultraLabel130.Location = new System.Drawing.Point(36, 351);
            this.ultraLabel130.Name = "ultraLabel130";
            this.ultraLabel130.Size = new System.Drawing.Size(116, 16);
            this.ultraLabel130.TabIndex = 137;
            this.ultraLabel130.Text = "Signed and stamped";
            // 
            // ultraLabel128
            // 
            this.ultraLabel128.AutoSize = true;
            this.ultraLabel128.Location = new System.Drawing.Point(36, 327);
            this.ultraLabel128.Name = "ultraLabel128";
            this.ultraLabel128.Size = new System.Drawing.Size(223, 16);
            this.ultraLabel128.TabIndex = 139;
            this.ultraLabel128.Text = "Name on Certiﬁcate tallies with ID Proof";
            // 
            // ultraLabel127
            // 
            this.ultraLabel127.AutoSize = true;
            this.ultraLabel127.Location = new System.Drawing.Point(19, 305);
            this.ultraLabel127.Name = "ultraLabel127";
            this.ultraLabel127.Size = new System.Drawing.Size(248, 16);
            this.ultraLabel127.TabIndex = 140;
            this.ultraLabel127.Text = "Signed copy of GST Certiﬁcate (if applicable)";
            // 
            // uOptPANSignedAndStamped
            // 
            this.uOptPANSignedAndStamped.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem43.DataValue = "Yes";
            valueListItem43.DisplayText = "Yes";
            valueListItem44.DataValue = "No";
            valueListItem44.DisplayText = "No";
            this.uOptPANSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem43,
            valueListItem44});
            this.uOptPANSignedAndStamped.ItemSpacingHorizontal = 10;
            this.uOptPANSignedAndStamped.Location = new System.Drawing.Point(346, 262);
            this.uOptPANSignedAndStamped.Name = "uOptPANSignedAndStamped";
            this.uOptPANSignedAndStamped.Size = new System.Drawing.Size(90, 17);
            this.uOptPANSignedAndStamped.TabIndex = 11;
            // 
            // uOptPANTalliesWithIDProof
            // 
            this.uOptPANTalliesWithIDProof.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem45.DataValue = "Yes";
            valueListItem45.DisplayText = "Yes";
            valueListItem46.DataValue = "No";
            valueListItem46.DisplayText = "No";
            this.uOptPANTalliesWithIDProof.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem45,
            valueListItem46});
            this.uOptPANTalliesWithIDProof.ItemSpacingHorizontal = 10;
            this.uOptPANTalliesWithIDProof.Location = new System.Drawing.Point(346, 237);
            this.uOptPANTalliesWithIDProof.Name = "uOptPANTalliesWithIDProof";
            this.uOptPANTalliesWithIDProof.Size = new System.Drawing.Size(90, 17);
            this.uOptPANTalliesWithIDProof.TabIndex = 10;
            // 
            // ultraLabel123
            // 
            this.ultraLabel123.AutoSize = true;
            this.ultraLabel123.Location = new System.Drawing.Point(36, 262);
            this.ultraLabel123.Name = "ultraLabel123";
            this.ultraLabel123.Size = new System.Drawing.Size(116, 16);
            this.ultraLabel123.TabIndex = 133;
            this.ultraLabel123.Text = "Signed and stamped";
            // 
            // ultraLabel121
            // 
            this.ultraLabel121.AutoSize = true;
            this.ultraLabel121.Location = new System.Drawing.Point(36, 238);
            this.ultraLabel121.Name = "ultraLabel121";
            this.ultraLabel121.Size = new System.Drawing.Size(191, 16);
            this.ultraLabel121.TabIndex = 135;
            this.ultraLabel121.Text = "Name on PAN tallies with ID proof";
            // 
            // ultraLabel120
            // 
            this.ultraLabel120.AutoSize = true;
            this.ultraLabel120.Location = new System.Drawing.Point(19, 216);
            this.ultraLabel120.Name = "ultraLabel120";
            this.ultraLabel120.Size = new System.Drawing.Size(111, 16);
            this.ultraLabel120.TabIndex = 136;
            this.ultraLabel120.Text = "Signed copy of PAN";
            // 
            // uOptAddressProofSignedAndStamped
            // 
            this.uOptAddressProofSignedAndStamped.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem47.DataValue = "Yes";
            valueListItem47.DisplayText = "Yes";
            valueListItem48.DataValue = "No";
            valueListItem48.DisplayText = "No";
            this.uOptAddressProofSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem47,
            valueListItem48});
            this.uOptAddressProofSignedAndStamped.ItemSpacingHorizontal = 10;
            this.uOptAddressProofSignedAndStamped.Location = new System.Drawing.Point(347, 181);
            this.uOptAddressProofSignedAndStamped.Name = "uOptAddressProofSignedAndStamped";
            this.uOptAddressProofSignedAndStamped.Size = new System.Drawing.Size(90, 17);
            this.uOptAddressProofSignedAndStamped.TabIndex = 8;
            // 
            // uOptAddressProofTalliesWIthPAN
            // 
            this.uOptAddressProofTalliesWIthPAN.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem49.DataValue = "Yes";
            valueListItem49.DisplayText = "Yes";
            valueListItem50.DataValue = "No";
            valueListItem50.DisplayText = "No";
            this.uOptAddressProofTalliesWIthPAN.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem49,
            valueListItem50});
            this.uOptAddressProofTalliesWIthPAN.ItemSpacingHorizontal = 10;
            this.uOptAddressProofTalliesWIthPAN.Location = new System.Drawing.Point(347, 158);
            this.uOptAddressProofTalliesWIthPAN.Name = "uOptAddressProofTalliesWIthPAN";
            this.uOptAddressProofTalliesWIthPAN.Size = new System.Drawing.Size(90, 17);
            this.uOptAddressProofTalliesWIthPAN.TabIndex = 7;
            // 
            // uOptAddressProofTalliesWithIDProof
            // 
            this.uOptAddressProofTalliesWithIDProof.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem51.DataValue = "Yes";
            valueListItem51.DisplayText = "Yes";
            valueListItem52.DataValue = "No";
            valueListItem52.DisplayText = "No";
            this.uOptAddressProofTalliesWithIDProof.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem51,
            valueListItem52});
            this.uOptAddressProofTalliesWithIDProof.ItemSpacingHorizontal = 10;
            this.uOptAddressProofTalliesWithIDProof.Location = new System.Drawing.Point(347, 136);
            this.uOptAddressProofTalliesWithIDProof.Name = "uOptAddressProofTalliesWithIDProof";
            this.uOptAddressProofTalliesWithIDProof.Size = new System.Drawing.Size(90, 17);
            this.uOptAddressProofTalliesWithIDProof.TabIndex = 6;
            // 
            // uOptAddressProofType
            // 
            this.uOptAddressProofType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem53.DataValue = "Aadhar Card";
            valueListItem53.DisplayText = "Aadhar Card";
            valueListItem54.DataValue = "Passport";
            valueListItem54.DisplayText = "Passport";
            this.uOptAddressProofType.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem53,
            valueListItem54});
            this.uOptAddressProofType.ItemSpacingHorizontal = 10;
            this.uOptAddressProofType.Location = new System.Drawing.Point(204, 114);
            this.uOptAddressProofType.Name = "uOptAddressProofType";
            this.uOptAddressProofType.Size = new System.Drawing.Size(178, 17);
            this.uOptAddressProofType.TabIndex = 4;
            // 
            // ultraLabel118
            // 
            this.ultraLabel118.AutoSize = true;
            this.ultraLabel118.Location = new System.Drawing.Point(36, 181);
            this.ultraLabel118.Name = "ultraLabel118";
            this.ultraLabel118.Size = new System.Drawing.Size(116, 16);
            this.ultraLabel118.TabIndex = 128;
            this.ultraLabel118.Text = "Signed and stamped";
            // 
            // ultraLabel119
            // 
            this.ultraLabel119.AutoSize = true;
            this.ultraLabel119.Location = new System.Drawing.Point(36, 159);
            this.ultraLabel119.Name = "ultraLabel119";
            this.ultraLabel119.Size = new System.Drawing.Size(284, 16);
            this.ultraLabel119.TabIndex = 130;
            this.ultraLabel119.Text = "Address on address proof tallies with PAN / License";
            // 
            // ultraLabel116
            // 
            this.ultraLabel116.AutoSize = true;
            this.ultraLabel116.Location = new System.Drawing.Point(36, 137);
            this.ultraLabel116.Name = "ultraLabel116";
            this.ultraLabel116.Size = new System.Drawing.Size(243, 16);
            this.ultraLabel116.TabIndex = 131;
            this.ultraLabel116.Text = "Name on address proof tallies with ID Proof";
            // 
            // ultraLabel115
            // 
            this.ultraLabel115.AutoSize = true;
            this.ultraLabel115.Location = new System.Drawing.Point(19, 114);
            this.ultraLabel115.Name = "ultraLabel115";
            this.ultraLabel115.Size = new System.Drawing.Size(164, 16);
            this.ultraLabel115.TabIndex = 132;
            this.ultraLabel115.Text = "Signed copy of Address Proof";
            // 
            // uOptIDProofSignedAndStamped
            // 
            this.uOptIDProofSignedAndStamped.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem55.DataValue = "Yes";
            valueListItem55.DisplayText = "Yes";
            valueListItem56.DataValue = "No";
            valueListItem56.DisplayText = "No";
            this.uOptIDProofSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem55,
            valueListItem56});
            this.uOptIDProofSignedAndStamped.ItemSpacingHorizontal = 10;
            this.uOptIDProofSignedAndStamped.Location = new System.Drawing.Point(347, 78);
            this.uOptIDProofSignedAndStamped.Name = "uOptIDProofSignedAndStamped";
            this.uOptIDProofSignedAndStamped.Size = new System.Drawing.Size(90, 17);
            this.uOptIDProofSignedAndStamped.TabIndex = 3;
            // 
            // uOptIDProofTalliesWIthPAN
            // 
            this.uOptIDProofTalliesWIthPAN.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem57.DataValue = "Yes";
            valueListItem57.DisplayText = "Yes";
            valueListItem58.DataValue = "No";
            valueListItem58.DisplayText = "No";
            this.uOptIDProofTalliesWIthPAN.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem57,
            valueListItem58});
            this.uOptIDProofTalliesWIthPAN.ItemSpacingHorizontal = 10;
            this.uOptIDProofTalliesWIthPAN.Location = new System.Drawing.Point(347, 53);
            this.uOptIDProofTalliesWIthPAN.Name = "uOptIDProofTalliesWIthPAN";
            this.uOptIDProofTalliesWIthPAN.Size = new System.Drawing.Size(90, 17);
            this.uOptIDProofTalliesWIthPAN.TabIndex = 2;
            // 
            // uOptIDProofType
            // 
            this.uOptIDProofType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem59.DataValue = "Aadhar Card";
            valueListItem59.DisplayText = "Aadhar Card";
            valueListItem60.DataValue = "Passport";
            valueListItem60.DisplayText = "Passport";
            valueListItem61.DataValue = "Driving License";
            valueListItem61.DisplayText = "Driving License";
            this.uOptIDProofType.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem59,
            valueListItem60,
            valueListItem61});
            this.uOptIDProofType.ItemSpacingHorizontal = 10;
            this.uOptIDProofType.Location = new System.Drawing.Point(96, 30);
            this.uOptIDProofType.Name = "uOptIDProofType";
            this.uOptIDProofType.Size = new System.Drawing.Size(284, 17);
            this.uOptIDProofType.TabIndex = 0;
            // 
            // ultraLabel113
            // 
            this.ultraLabel113.AutoSize = true;
            this.ultraLabel113.Location = new System.Drawing.Point(36, 78);
            this.ultraLabel113.Name = "ultraLabel113";
            this.ultraLabel113.Size = new System.Drawing.Size(116, 16);
            this.ultraLabel113.TabIndex = 124;
            this.ultraLabel113.Text = "Signed and stamped";
            // 
            // ultraLabel112
            // 
            this.ultraLabel112.AutoSize = true;
            this.ultraLabel112.Location = new System.Drawing.Point(36, 54);
            this.ultraLabel112.Name = "ultraLabel112";
            this.ultraLabel112.Size = new System.Drawing.Size(191, 16);
            this.ultraLabel112.TabIndex = 126;
            this.ultraLabel112.Text = "Name on ID proof tallies with PAN";
            // 
            // ultraLabel111
            // 
            this.ultraLabel111.AutoSize = true;
            this.ultraLabel111.Location = new System.Drawing.Point(19, 30);
            this.ultraLabel111.Name = "ultraLabel111";
            this.ultraLabel111.Size = new System.Drawing.Size(50, 16);
            this.ultraLabel111.TabIndex = 127;
            this.ultraLabel111.Text = "ID Proof";
            // 
            // uTabPageCtrlCompanyInfo1
            // 
            this.uTabPageCtrlCompanyInfo1.Controls.Add(this.ultraGroupBox2);
            this.uTabPageCtrlCompanyInfo1.Location = new System.Drawing.Point(-10000, -10000);
            this.uTabPageCtrlCompanyInfo1.Name = "uTabPageCtrlCompanyInfo1";
            this.uTabPageCtrlCompanyInfo1.Size = new System.Drawing.Size(492, 449);
            // 
            // ultraGroupBox2
            // 
            this.ultraGroupBox2.Controls.Add(this.ultraLabel19);
            this.ultraGroupBox2.Controls.Add(this.ultraLabel18);
            this.ultraGroupBox2.Controls.Add(this.ultraLabel17);
            this.ultraGroupBox2.Controls.Add(this.ultraLabel178);
            this.ultraGroupBox2.Controls.Add(this.uTxtSecurityDepositeAmount);
            this.ultraGroupBox2.Controls.Add(this.uOptSecurityDepositeCollected);
            this.ultraGroupBox2.Controls.Add(this.ultraLabel154);
            this.ultraGroupBox2.Controls.Add(this.ultraLabel150);
            this.ultraGroupBox2.Controls.Add(this.uOptBankStatementSignedAndStamped);
            this.ultraGroupBox2.Controls.Add(this.uOptBankStatementSignificantTransaction);
            this.ultraGroupBox2.Controls.Add(this.uOptBankStatementForLast3Months);
            this.ultraGroupBox2.Controls.Add(this.uOptBankStatementTalliesWithIDProof);
            this.ultraGroupBox2.Controls.Add(this.ultraLabel145);
            this.ultraGroupBox2.Controls.Add(this.ultraLabel147);
            this.ultraGroupBox2.Controls.Add(this.ultraLabel157);
            this.ultraGroupBox2.Controls.Add(this.ultraLabel159);
            this.ultraGroupBox2.Controls.Add(this.ultraLabel164);
            this.ultraGroupBox2.Controls.Add(this.uOptPesticideLicenseSignedAndStamped);
            this.ultraGroupBox2.Controls.Add(this.uOptPesticideLicenseRenewalAppCollected);
            this.ultraGroupBox2.Controls.Add(this.uOptIsPesticideLicenseValidFromDate);
            this.ultraGroupBox2.Controls.Add(this.uOptPesticideLicenseTalliesWithIDProof);
            this.ultraGroupBox2.Controls.Add(this.ultraLabel138);
            this.ultraGroupBox2.Controls.Add(this.ultraLabel136);
            this.ultraGroupBox2.Controls.Add(this.ultraLabel137);
            this.ultraGroupBox2.Controls.Add(this.ultraLabel134);
            this.ultraGroupBox2.Controls.Add(this.ultraLabel133);
            this.ultraGroupBox2.Location = new System.Drawing.Point(6, 6);
            this.ultraGroupBox2.Name = "ultraGroupBox2";
            this.ultraGroupBox2.Size = new System.Drawing.Size(480, 436);
            this.ultraGroupBox2.TabIndex = 0;
            this.ultraGroupBox2.Text = "Checklist for Sales Team Member Opening Distributorship (2/2)";
            // 
            // ultraLabel19
            // 
            appearance139.ForeColor = System.Drawing.Color.Blue;
            this.ultraLabel19.Appearance = appearance139;
            this.ultraLabel19.AutoSize = true;
            this.ultraLabel19.Cursor = System.Windows.Forms.Cursors.Hand;
            this.ultraLabel19.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel19.Location = new System.Drawing.Point(374, 208);
            this.ultraLabel19.Name = "ultraLabel19";
            this.ultraLabel19.Size = new System.Drawing.Size(53, 16);
            this.ultraLabel19.TabIndex = 6;
            this.ultraLabel19.Tag = "BANK_STATEMENT";
            this.ultraLabel19.Text = "View File";
            this.ultraLabel19.Click += new System.EventHandler(this.ulblViewImage_Click);
            // 
            // ultraLabel18
            // 
            appearance140.ForeColor = System.Drawing.Color.Blue;
            this.ultraLabel18.Appearance = appearance140;
            this.ultraLabel18.AutoSize = true;
            this.ultraLabel18.Cursor = System.Windows.Forms.Cursors.Hand;
            this.ultraLabel18.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel18.Location = new System.Drawing.Point(374, 167);
            this.ultraLabel18.Name = "ultraLabel18";
            this.ultraLabel18.Size = new System.Drawing.Size(53, 16);
            this.ultraLabel18.TabIndex = 5;
            this.ultraLabel18.Tag = "PESTICIDE_LICENSE_RENEWAL";
            this.ultraLabel18.Text = "View File";
            this.ultraLabel18.Click += new System.EventHandler(this.ulblViewImage_Click);
            // 
            // ultraLabel17
            // 
            appearance141.ForeColor = System.Drawing.Color.Blue;
            this.ultraLabel17.Appearance = appearance141;
            this.ultraLabel17.AutoSize = true;
            this.ultraLabel17.Cursor = System.Windows.Forms.Cursors.Hand;
            this.ultraLabel17.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel17.Location = new System.Drawing.Point(374, 31);
            this.ultraLabel17.Name = "ultraLabel17";
            this.ultraLabel17.Size = new System.Drawing.Size(53, 16);
            this.ultraLabel17.TabIndex = 0;
            this.ultraLabel17.Tag = "PESTICIDE_LICENSE";
            this.ultraLabel17.Text = "View File";
            this.ultraLabel17.Click += new System.EventHandler(this.ulblViewImage_Click);
            // 
            // ultraLabel178
            // 
            this.ultraLabel178.AutoSize = true;
            this.ultraLabel178.Location = new System.Drawing.Point(10, 167);
            this.ultraLabel178.Name = "ultraLabel178";
            this.ultraLabel178.Size = new System.Drawing.Size(146, 16);
            this.ultraLabel178.TabIndex = 168;
            this.ultraLabel178.Text = "Renewal Pesticide License";
            // 
            // uTxtSecurityDepositeAmount
            // 
            this.uTxtSecurityDepositeAmount.Location = new System.Drawing.Point(246, 375);
            this.uTxtSecurityDepositeAmount.Name = "uTxtSecurityDepositeAmount";
            this.uTxtSecurityDepositeAmount.ReadOnly = true;
            this.uTxtSecurityDepositeAmount.Size = new System.Drawing.Size(217, 23);
            this.uTxtSecurityDepositeAmount.TabIndex = 12;
            // 
            // uOptSecurityDepositeCollected
            // 
            this.uOptSecurityDepositeCollected.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem62.DataValue = "Yes";
            valueListItem62.DisplayText = "Yes";
            valueListItem63.DataValue = "No";
            valueListItem63.DisplayText = "No";
            this.uOptSecurityDepositeCollected.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem62,
            valueListItem63});
            this.uOptSecurityDepositeCollected.ItemSpacingHorizontal = 10;
            this.uOptSecurityDepositeCollected.Location = new System.Drawing.Point(380, 352);
            this.uOptSecurityDepositeCollected.Name = "uOptSecurityDepositeCollected";
            this.uOptSecurityDepositeCollected.Size = new System.Drawing.Size(90, 17);
            this.uOptSecurityDepositeCollected.TabIndex = 11;
            // 
            // ultraLabel154
            // 
            this.ultraLabel154.AutoSize = true;
            this.ultraLabel154.Location = new System.Drawing.Point(27, 379);
            this.ultraLabel154.Name = "ultraLabel154";
            this.ultraLabel154.Size = new System.Drawing.Size(200, 16);
            this.ultraLabel154.TabIndex = 165;
            this.ultraLabel154.Text = "Security Deposit Amount (Min. 10K)";
            // 
            // ultraLabel150
            // 
            this.ultraLabel150.AutoSize = true;
            this.ultraLabel150.Location = new System.Drawing.Point(10, 353);
            this.ultraLabel150.Name = "ultraLabel150";
            this.ultraLabel150.Size = new System.Drawing.Size(198, 16);
            this.ultraLabel150.TabIndex = 166;
            this.ultraLabel150.Text = "Security Deposit has been collected";
            // 
            // uOptBankStatementSignedAndStamped
            // 
            this.uOptBankStatementSignedAndStamped.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem64.DataValue = "Yes";
            valueListItem64.DisplayText = "Yes";
            valueListItem65.DataValue = "No";
            valueListItem65.DisplayText = "No";
            this.uOptBankStatementSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem64,
            valueListItem65});
            this.uOptBankStatementSignedAndStamped.ItemSpacingHorizontal = 10;
            this.uOptBankStatementSignedAndStamped.Location = new System.Drawing.Point(380, 302);
            this.uOptBankStatementSignedAndStamped.Name = "uOptBankStatementSignedAndStamped";
            this.uOptBankStatementSignedAndStamped.Size = new System.Drawing.Size(90, 17);
            this.uOptBankStatementSignedAndStamped.TabIndex = 10;
            // 
            // uOptBankStatementSignificantTransaction
            // 
            this.uOptBankStatementSignificantTransaction.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem66.DataValue = "Yes";
            valueListItem66.DisplayText = "Yes";
            valueListItem67.DataValue = "No";
            valueListItem67.DisplayText = "No";
            this.uOptBankStatementSignificantTransaction.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem66,
            valueListItem67});
            this.uOptBankStatementSignificantTransaction.ItemSpacingHorizontal = 10;
            this.uOptBankStatementSignificantTransaction.Location = new System.Drawing.Point(380, 276);
            this.uOptBankStatementSignificantTransaction.Name = "uOptBankStatementSignificantTransaction";
            this.uOptBankStatementSignificantTransaction.Size = new System.Drawing.Size(90, 17);
            this.uOptBankStatementSignificantTransaction.TabIndex = 9;
            // 
            // uOptBankStatementForLast3Months
            // 
            this.uOptBankStatementForLast3Months.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem68.DataValue = "Yes";
            valueListItem68.DisplayText = "Yes";
            valueListItem69.DataValue = "No";
            valueListItem69.DisplayText = "No";
            this.uOptBankStatementForLast3Months.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem68,
            valueListItem69});
            this.uOptBankStatementForLast3Months.ItemSpacingHorizontal = 10;
            this.uOptBankStatementForLast3Months.Location = new System.Drawing.Point(380, 251);
            this.uOptBankStatementForLast3Months.Name = "uOptBankStatementForLast3Months";
            this.uOptBankStatementForLast3Months.Size = new System.Drawing.Size(90, 17);
            this.uOptBankStatementForLast3Months.TabIndex = 8;
            // 
            // uOptBankStatementTalliesWithIDProof
            // 
            this.uOptBankStatementTalliesWithIDProof.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem70.DataValue = "Yes";
            valueListItem70.DisplayText = "Yes";
            valueListItem71.DataValue = "No";
            valueListItem71.DisplayText = "No";
            this.uOptBankStatementTalliesWithIDProof.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem70,
            valueListItem71});
            this.uOptBankStatementTalliesWithIDProof.ItemSpacingHorizontal = 10;
            this.uOptBankStatementTalliesWithIDProof.Location = new System.Drawing.Point(380, 229);
            this.uOptBankStatementTalliesWithIDProof.Name = "uOptBankStatementTalliesWithIDProof";
            this.uOptBankStatementTalliesWithIDProof.Size = new System.Drawing.Size(90, 17);
            this.uOptBankStatementTalliesWithIDProof.TabIndex = 7;
            // 
            // ultraLabel145
            // 
            this.ultraLabel145.AutoSize = true;
            this.ultraLabel145.Location = new System.Drawing.Point(27, 302);
            this.ultraLabel145.Name = "ultraLabel145";
            this.ultraLabel145.Size = new System.Drawing.Size(116, 16);
            this.ultraLabel145.TabIndex = 159;
            this.ultraLabel145.Text = "Signed and stamped";
            // 
            // ultraLabel147
            // 
            this.ultraLabel147.AutoSize = true;
            this.ultraLabel147.Location = new System.Drawing.Point(28, 277);
            this.ultraLabel147.Name = "ultraLabel147";
            this.ultraLabel147.Size = new System.Drawing.Size(343, 16);
            this.ultraLabel147.TabIndex = 160;
            this.ultraLabel147.Text = "Primary bank account of business with signiﬁcant transactions";
            // 
            // ultraLabel157
            // 
            this.ultraLabel157.AutoSize = true;
            this.ultraLabel157.Location = new System.Drawing.Point(27, 252);
            this.ultraLabel157.Name = "ultraLabel157";
            this.ultraLabel157.Size = new System.Drawing.Size(148, 16);
            this.ultraLabel157.TabIndex = 162;
            this.ultraLabel157.Text = "Period is for last 3 months";
            // 
            // ultraLabel159
            // 
            this.ultraLabel159.AutoSize = true;
            this.ultraLabel159.Location = new System.Drawing.Point(27, 230);
            this.ultraLabel159.Name = "ultraLabel159";
            this.ultraLabel159.Size = new System.Drawing.Size(211, 16);
            this.ultraLabel159.TabIndex = 163;
            this.ultraLabel159.Text = "Name on account tallies with ID Proof";
            // 
            // ultraLabel164
            // 
            this.ultraLabel164.AutoSize = true;
            this.ultraLabel164.Location = new System.Drawing.Point(10, 208);
            this.ultraLabel164.Name = "ultraLabel164";
            this.ultraLabel164.Size = new System.Drawing.Size(277, 16);
            this.ultraLabel164.TabIndex = 164;
            this.ultraLabel164.Text = "Statement of primary bank account(s) of business";
            // 
            // uOptPesticideLicenseSignedAndStamped
            // 
            this.uOptPesticideLicenseSignedAndStamped.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem72.DataValue = "Yes";
            valueListItem72.DisplayText = "Yes";
            valueListItem73.DataValue = "No";
            valueListItem73.DisplayText = "No";
            this.uOptPesticideLicenseSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem72,
            valueListItem73});
            this.uOptPesticideLicenseSignedAndStamped.ItemSpacingHorizontal = 10;
            this.uOptPesticideLicenseSignedAndStamped.Location = new System.Drawing.Point(380, 125);
            this.uOptPesticideLicenseSignedAndStamped.Name = "uOptPesticideLicenseSignedAndStamped";
            this.uOptPesticideLicenseSignedAndStamped.Size = new System.Drawing.Size(90, 17);
            this.uOptPesticideLicenseSignedAndStamped.TabIndex = 4;
            // 
            // uOptPesticideLicenseRenewalAppCollected
            // 
            this.uOptPesticideLicenseRenewalAppCollected.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem74.DataValue = "Yes";
            valueListItem74.DisplayText = "Yes";
            valueListItem75.DataValue = "No";
            valueListItem75.DisplayText = "No";
            this.uOptPesticideLicenseRenewalAppCollected.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem74,
            valueListItem75});
            this.uOptPesticideLicenseRenewalAppCollected.ItemSpacingHorizontal = 10;
            this.uOptPesticideLicenseRenewalAppCollected.Location = new System.Drawing.Point(380, 99);
            this.uOptPesticideLicenseRenewalAppCollected.Name = "uOptPesticideLicenseRenewalAppCollected";
            this.uOptPesticideLicenseRenewalAppCollected.Size = new System.Drawing.Size(90, 17);
            this.uOptPesticideLicenseRenewalAppCollected.TabIndex = 3;
            // 
            // uOptIsPesticideLicenseValidFromDate
            // 
            this.uOptIsPesticideLicenseValidFromDate.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem76.DataValue = "Yes";
            valueListItem76.DisplayText = "Yes";
            valueListItem77.DataValue = "No";
            valueListItem77.DisplayText = "No";
            this.uOptIsPesticideLicenseValidFromDate.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem76,
            valueListItem77});
            this.uOptIsPesticideLicenseValidFromDate.ItemSpacingHorizontal = 10;
            this.uOptIsPesticideLicenseValidFromDate.Location = new System.Drawing.Point(380, 74);
            this.uOptIsPesticideLicenseValidFromDate.Name = "uOptIsPesticideLicenseValidFromDate";
            this.uOptIsPesticideLicenseValidFromDate.Size = new System.Drawing.Size(90, 17);
            this.uOptIsPesticideLicenseValidFromDate.TabIndex = 2;
            // 
            // uOptPesticideLicenseTalliesWithIDProof
            // 
            this.uOptPesticideLicenseTalliesWithIDProof.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem78.DataValue = "Yes";
            valueListItem78.DisplayText = "Yes";
            valueListItem79.DataValue = "No";
            valueListItem79.DisplayText = "No";
            this.uOptPesticideLicenseTalliesWithIDProof.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem78,
            valueListItem79});
            this.uOptPesticideLicenseTalliesWithIDProof.ItemSpacingHorizontal = 10;
            this.uOptPesticideLicenseTalliesWithIDProof.Location = new System.Drawing.Point(380, 52);
            this.uOptPesticideLicenseTalliesWithIDProof.Name = "uOptPesticideLicenseTalliesWithIDProof";
            this.uOptPesticideLicenseTalliesWithIDProof.Size = new System.Drawing.Size(90, 17);
            this.uOptPesticideLicenseTalliesWithIDProof.TabIndex = 1;
            // 
            // ultraLabel138
            // 
            this.ultraLabel138.AutoSize = true;
            this.ultraLabel138.Location = new System.Drawing.Point(27, 125);
            this.ultraLabel138.Name = "ultraLabel138";
            this.ultraLabel138.Size = new System.Drawing.Size(116, 16);
            this.ultraLabel138.TabIndex = 153;
            this.ultraLabel138.Text = "Signed and stamped";
            // 
            // ultraLabel136
            // 
            this.ultraLabel136.AutoSize = true;
            this.ultraLabel136.Location = new System.Drawing.Point(28, 100);
            this.ultraLabel136.Name = "ultraLabel136";
            this.ultraLabel136.Size = new System.Drawing.Size(318, 16);
            this.ultraLabel136.TabIndex = 154;
            this.ultraLabel136.Text = "If not, proof of application for renewal has been collected";
            // 
            // ultraLabel137
            // 
            this.ultraLabel137.AutoSize = true;
            this.ultraLabel137.Location = new System.Drawing.Point(27, 75);
            this.ultraLabel137.Name = "ultraLabel137";
            this.ultraLabel137.Size = new System.Drawing.Size(196, 16);
            this.ultraLabel137.TabIndex = 156;
            this.ultraLabel137.Text = "License is valid on the date of form";
            // 
            // ultraLabel134
            // 
            this.ultraLabel134.AutoSize = true;
            this.ultraLabel134.Location = new System.Drawing.Point(27, 53);
            this.ultraLabel134.Name = "ultraLabel134";
            this.ultraLabel134.Size = new System.Drawing.Size(205, 16);
            this.ultraLabel134.TabIndex = 157;
            this.ultraLabel134.Text = "Name on license tallies with ID Proof";
            // 
            // ultraLabel133
            // 
            this.ultraLabel133.AutoSize = true;
            this.ultraLabel133.Location = new System.Drawing.Point(10, 31);
            this.ultraLabel133.Name = "ultraLabel133";
            this.ultraLabel133.Size = new System.Drawing.Size(181, 16);
            this.ultraLabel133.TabIndex = 158;
            this.ultraLabel133.Text = "Signed copy of Pesticide License";
            // 
            // uTabPageCtrlCompanyInfo2
            // 
            this.uTabPageCtrlCompanyInfo2.Controls.Add(this.ultraGroupBox23);
            this.uTabPageCtrlCompanyInfo2.Location = new System.Drawing.Point(-10000, -10000);
            this.uTabPageCtrlCompanyInfo2.Name = "uTabPageCtrlCompanyInfo2";
            this.uTabPageCtrlCompanyInfo2.Size = new System.Drawing.Size(492, 449);
            // 
            // ultraGroupBox23
            // 
            this.ultraGroupBox23.Controls.Add(this.ultraLabel23);
            this.ultraGroupBox23.Controls.Add(this.ultraLabel20);
            this.ultraGroupBox23.Controls.Add(this.ultraLabel4);
            this.ultraGroupBox23.Controls.Add(this.ublSeperator);
            this.ultraGroupBox23.Controls.Add(this.ultraLabel176);
            this.ultraGroupBox23.Controls.Add(this.uTxtSELRADEXBankNameOfBlankCheque);
            this.ultraGroupBox23.Controls.Add(this.ultraLabel182);
            this.ultraGroupBox23.Controls.Add(this.uOptSELRADEXBlankChequeIsNoCrossed);
            this.ultraGroupBox23.Controls.Add(this.uOptSELRADEXBlankChequeContainsNoDate);
            this.ultraGroupBox23.Controls.Add(this.uOptSELRADEXBlankChequeValidSignature);
            this.ultraGroupBox23.Controls.Add(this.uOptSELRADEXBlankChequeNonCooperativeBank);
            this.ultraGroupBox23.Controls.Add(this.uOptSELRADEXBlankCheque3Leaf);
            this.ultraGroupBox23.Controls.Add(this.ultraLabel149);
            this.ultraGroupBox23.Controls.Add(this.ultraLabel148);
            this.ultraGroupBox23.Controls.Add(this.ultraLabel146);
            this.ultraGroupBox23.Controls.Add(this.ultraLabel141);
            this.ultraGroupBox23.Controls.Add(this.ultraLabel140);
            this.ultraGroupBox23.Controls.Add(this.ultraLabel139);
            this.ultraGroupBox23.Controls.Add(this.uOptSELRADEXRepresentativeSignatureOnPage6);
            this.ultraGroupBox23.Controls.Add(this.uOptSELRADEXRepresentativePhotographOnPage1);
            this.ultraGroupBox23.Controls.Add(this.ultraLabel124);
            this.ultraGroupBox23.Controls.Add(this.ultraLabel173);
            this.ultraGroupBox23.Controls.Add(this.uOptSELRADEXRepresentativeSignatureOnPage1);
            this.ultraGroupBox23.Controls.Add(this.uOptSELRADEXFilledupPage3MandetoryFields);
            this.ultraGroupBox23.Controls.Add(this.uOptSELRADEXFilledupPage6MandetoryFields);
            this.ultraGroupBox23.Controls.Add(this.uOptSELRADEXFilledupPage2MandetoryFields);
            this.ultraGroupBox23.Controls.Add(this.uOptSELRADEXFilledupPage4MandetoryFields);
            this.ultraGroupBox23.Controls.Add(this.uOptSELRADEXFilledupPage1MandetoryFields);
            this.ultraGroupBox23.Controls.Add(this.ultraLabel171);
            this.ultraGroupBox23.Controls.Add(this.ultraLabel168);
            this.ultraGroupBox23.Controls.Add(this.ultraLabel170);
            this.ultraGroupBox23.Controls.Add(this.ultraLabel167);
            this.ultraGroupBox23.Controls.Add(this.ultraLabel169);
            this.ultraGroupBox23.Controls.Add(this.ultraLabel166);
            this.ultraGroupBox23.Location = new System.Drawing.Point(6, 6);
            this.ultraGroupBox23.Name = "ultraGroupBox23";
            this.ultraGroupBox23.Size = new System.Drawing.Size(480, 436);
            this.ultraGroupBox23.TabIndex = 0;
            this.ultraGroupBox23.Text = "Northfield Farm Supplies";
            // 
            // ultraLabel23
            // 
            appearance142.ForeColor = System.Drawing.Color.Blue;
            this.ultraLabel23.Appearance = appearance142;
            this.ultraLabel23.AutoSize = true;
            this.ultraLabel23.Cursor = System.Windows.Forms.Cursors.Hand;
            this.ultraLabel23.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel23.Location = new System.Drawing.Point(374, 402);
            this.ultraLabel23.Name = "ultraLabel23";
            this.ultraLabel23.Size = new System.Drawing.Size(53, 16);
            this.ultraLabel23.TabIndex = 15;
            this.ultraLabel23.Tag = "SELRADEX_FULL_FORM";
            this.ultraLabel23.Text = "View File";
            this.ultraLabel23.Click += new System.EventHandler(this.ulblViewImage_Click);
            // 
            // ultraLabel20
            // 
            appearance143.ForeColor = System.Drawing.Color.Blue;
            this.ultraLabel20.Appearance = appearance143;
            this.ultraLabel20.AutoSize = true;
            this.ultraLabel20.Cursor = System.Windows.Forms.Cursors.Hand;
            this.ultraLabel20.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel20.Location = new System.Drawing.Point(374, 212);
            this.ultraLabel20.Name = "ultraLabel20";
            this.ultraLabel20.Size = new System.Drawing.Size(53, 16);
            this.ultraLabel20.TabIndex = 8;
            this.ultraLabel20.Tag = "SELRADEX_BLANK_CHEQUE";
            this.ultraLabel20.Text = "View File";
            this.ultraLabel20.Click += new System.EventHandler(this.ulblViewImage_Click);
            // 
            // ultraLabel4
            // 
            this.ultraLabel4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft;
            this.ultraLabel4.Location = new System.Drawing.Point(17, 201);
            this.ultraLabel4.Name = "ultraLabel4";
            this.ultraLabel4.Size = new System.Drawing.Size(451, 1);
            this.ultraLabel4.TabIndex = 123;
            // 
            // ublSeperator
            // 
            this.ublSeperator.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft;
            this.ublSeperator.Location = new System.Drawing.Point(16, 391);
            this.ublSeperator.Name = "ublSeperator";
            this.ublSeperator.Size = new System.Drawing.Size(451, 1);
            this.ublSeperator.TabIndex = 122;
            // 
            // ultraLabel176
            // 
            this.ultraLabel176.AutoSize = true;
            this.ultraLabel176.Location = new System.Drawing.Point(15, 402);
            this.ultraLabel176.Name = "ultraLabel176";
            this.ultraLabel176.Size = new System.Drawing.Size(129, 16);
            this.ultraLabel176.TabIndex = 120;
            this.ultraLabel176.Text = "Upload Complete Form";
            // 
            // uTxtSELRADEXBankNameOfBlankCheque
            // 
            this.uTxtSELRADEXBankNameOfBlankCheque.Location = new System.Drawing.Point(305, 253);
            this.uTxtSELRADEXBankNameOfBlankCheque.Name = "uTxtSELRADEXBankNameOfBlankCheque";
            this.uTxtSELRADEXBankNameOfBlankCheque.ReadOnly = true;
            this.uTxtSELRADEXBankNameOfBlankCheque.Size = new System.Drawing.Size(158, 23);
            this.uTxtSELRADEXBankNameOfBlankCheque.TabIndex = 10;
            // 
            // ultraLabel182
            // 
            this.ultraLabel182.AutoSize = true;
            this.ultraLabel182.Location = new System.Drawing.Point(28, 257);
            this.ultraLabel182.Name = "ultraLabel182";
            this.ultraLabel182.Size = new System.Drawing.Size(141, 16);
            this.ultraLabel182.TabIndex = 118;
            this.ultraLabel182.Text = "Bank Name of 3 cheques";
            // 
            // uOptSELRADEXBlankChequeIsNoCrossed
            // 
            this.uOptSELRADEXBlankChequeIsNoCrossed.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem80.DataValue = "Yes";
            valueListItem80.DisplayText = "Yes";
            valueListItem81.DataValue = "No";
            valueListItem81.DisplayText = "No";
            this.uOptSELRADEXBlankChequeIsNoCrossed.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem80,
            valueListItem81});
            this.uOptSELRADEXBlankChequeIsNoCrossed.ItemSpacingHorizontal = 10;
            this.uOptSELRADEXBlankChequeIsNoCrossed.Location = new System.Drawing.Point(377, 349);
            this.uOptSELRADEXBlankChequeIsNoCrossed.Name = "uOptSELRADEXBlankChequeIsNoCrossed";
            this.uOptSELRADEXBlankChequeIsNoCrossed.Size = new System.Drawing.Size(90, 17);
            this.uOptSELRADEXBlankChequeIsNoCrossed.TabIndex = 14;
            // 
            // uOptSELRADEXBlankChequeContainsNoDate
            // 
            this.uOptSELRADEXBlankChequeContainsNoDate.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem82.DataValue = "Yes";
            valueListItem82.DisplayText = "Yes";
            valueListItem83.DataValue = "No";
            valueListItem83.DisplayText = "No";
            this.uOptSELRADEXBlankChequeContainsNoDate.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem82,
            valueListItem83});
            this.uOptSELRADEXBlankChequeContainsNoDate.ItemSpacingHorizontal = 10;
            this.uOptSELRADEXBlankChequeContainsNoDate.Location = new System.Drawing.Point(377, 327);
            this.uOptSELRADEXBlankChequeContainsNoDate.Name = "uOptSELRADEXBlankChequeContainsNoDate";
            this.uOptSELRADEXBlankChequeContainsNoDate.Size = new System.Drawing.Size(90, 17);
            this.uOptSELRADEXBlankChequeContainsNoDate.TabIndex = 13;
            // 
            // uOptSELRADEXBlankChequeValidSignature
            // 
            this.uOptSELRADEXBlankChequeValidSignature.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem84.DataValue = "Yes";
            valueListItem84.DisplayText = "Yes";
            valueListItem105.DataValue = "No";
            valueListItem105.DisplayText = "No";
            this.uOptSELRADEXBlankChequeValidSignature.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem84,
            valueListItem105});
            this.uOptSELRADEXBlankChequeValidSignature.ItemSpacingHorizontal = 10;
            this.uOptSELRADEXBlankChequeValidSignature.Location = new System.Drawing.Point(377, 304);
            this.uOptSELRADEXBlankChequeValidSignature.Name = "uOptSELRADEXBlankChequeValidSignature";
            this.uOptSELRADEXBlankChequeValidSignature.Size = new System.Drawing.Size(90, 17);
            this.uOptSELRADEXBlankChequeValidSignature.TabIndex = 12;
            // 
            // uOptSELRADEXBlankChequeNonCooperativeBank
            // 
            this.uOptSELRADEXBlankChequeNonCooperativeBank.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem85.DataValue = "Yes";
            valueListItem85.DisplayText = "Yes";
            valueListItem86.DataValue = "No";
            valueListItem86.DisplayText = "No";
            this.uOptSELRADEXBlankChequeNonCooperativeBank.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem85,
            valueListItem86});
            this.uOptSELRADEXBlankChequeNonCooperativeBank.ItemSpacingHorizontal = 10;
            this.uOptSELRADEXBlankChequeNonCooperativeBank.Location = new System.Drawing.Point(377, 279);
            this.uOptSELRADEXBlankChequeNonCooperativeBank.Name = "uOptSELRADEXBlankChequeNonCooperativeBank";
            this.uOptSELRADEXBlankChequeNonCooperativeBank.Size = new System.Drawing.Size(90, 17);
            this.uOptSELRADEXBlankChequeNonCooperativeBank.TabIndex = 11;
            // 
            // uOptSELRADEXBlankCheque3Leaf
            // 
            this.uOptSELRADEXBlankCheque3Leaf.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem87.DataValue = "Yes";
            valueListItem87.DisplayText = "Yes";
            valueListItem88.DataValue = "No";
            valueListItem88.DisplayText = "No";
            this.uOptSELRADEXBlankCheque3Leaf.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem87,
            valueListItem88});
            this.uOptSELRADEXBlankCheque3Leaf.ItemSpacingHorizontal = 10;
            this.uOptSELRADEXBlankCheque3Leaf.Location = new System.Drawing.Point(377, 234);
            this.uOptSELRADEXBlankCheque3Leaf.Name = "uOptSELRADEXBlankCheque3Leaf";
            this.uOptSELRADEXBlankCheque3Leaf.Size = new System.Drawing.Size(90, 17);
            this.uOptSELRADEXBlankCheque3Leaf.TabIndex = 9;
            // 
            // ultraLabel149
            // 
            this.ultraLabel149.AutoSize = true;
            this.ultraLabel149.Location = new System.Drawing.Point(28, 349);
            this.ultraLabel149.Name = "ultraLabel149";
            this.ultraLabel149.Size = new System.Drawing.Size(81, 16);
            this.ultraLabel149.TabIndex = 105;
            this.ultraLabel149.Text = "Is not crossed";
            // 
            // ultraLabel148
            // 
            this.ultraLabel148.AutoSize = true;
            this.ultraLabel148.Location = new System.Drawing.Point(28, 327);
            this.ultraLabel148.Name = "ultraLabel148";
            this.ultraLabel148.Size = new System.Drawing.Size(97, 16);
            this.ultraLabel148.TabIndex = 106;
            this.ultraLabel148.Text = "Contains no date";
            // 
            // ultraLabel146
            // 
            this.ultraLabel146.AutoSize = true;
            this.ultraLabel146.Location = new System.Drawing.Point(28, 305);
            this.ultraLabel146.Name = "ultraLabel146";
            this.ultraLabel146.Size = new System.Drawing.Size(292, 16);
            this.ultraLabel146.TabIndex = 107;
            this.ultraLabel146.Text = "Contains valid signature of representative and stamp";
            // 
            // ultraLabel141
            // 
            this.ultraLabel141.AutoSize = true;
            this.ultraLabel141.Location = new System.Drawing.Point(28, 280);
            this.ultraLabel141.Name = "ultraLabel141";
            this.ultraLabel141.Size = new System.Drawing.Size(164, 16);
            this.ultraLabel141.TabIndex = 109;
            this.ultraLabel141.Text = "Not of any cooperative banks";
            // 
            // ultraLabel140
            // 
            this.ultraLabel140.AutoSize = true;
            this.ultraLabel140.Location = new System.Drawing.Point(28, 235);
            this.ultraLabel140.Name = "ultraLabel140";
            this.ultraLabel140.Size = new System.Drawing.Size(60, 16);
            this.ultraLabel140.TabIndex = 110;
            this.ultraLabel140.Text = "3 cheques";
            // 
            // ultraLabel139
            // 
            this.ultraLabel139.AutoSize = true;
            this.ultraLabel139.Location = new System.Drawing.Point(15, 212);
            this.ultraLabel139.Name = "ultraLabel139";
            this.ultraLabel139.Size = new System.Drawing.Size(85, 16);
            this.ultraLabel139.TabIndex = 111;
            this.ultraLabel139.Text = "Blank Cheques";
            // 
            // uOptSELRADEXRepresentativeSignatureOnPage6
            // 
            this.uOptSELRADEXRepresentativeSignatureOnPage6.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem89.DataValue = "Yes";
            valueListItem89.DisplayText = "Yes";
            valueListItem90.DataValue = "No";
            valueListItem90.DisplayText = "No";
            this.uOptSELRADEXRepresentativeSignatureOnPage6.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem89,
            valueListItem90});
            this.uOptSELRADEXRepresentativeSignatureOnPage6.ItemSpacingHorizontal = 10;
            this.uOptSELRADEXRepresentativeSignatureOnPage6.Location = new System.Drawing.Point(311, 175);
            this.uOptSELRADEXRepresentativeSignatureOnPage6.Name = "uOptSELRADEXRepresentativeSignatureOnPage6";
            this.uOptSELRADEXRepresentativeSignatureOnPage6.Size = new System.Drawing.Size(90, 17);
            this.uOptSELRADEXRepresentativeSignatureOnPage6.TabIndex = 7;
            // 
            // uOptSELRADEXRepresentativePhotographOnPage1
            // 
            this.uOptSELRADEXRepresentativePhotographOnPage1.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem91.DataValue = "Yes";
            valueListItem91.DisplayText = "Yes";
            valueListItem92.DataValue = "No";
            valueListItem92.DisplayText = "No";
            this.uOptSELRADEXRepresentativePhotographOnPage1.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem91,
            valueListItem92});
            this.uOptSELRADEXRepresentativePhotographOnPage1.ItemSpacingHorizontal = 10;
            this.uOptSELRADEXRepresentativePhotographOnPage1.Location = new System.Drawing.Point(311, 152);
            this.uOptSELRADEXRepresentativePhotographOnPage1.Name = "uOptSELRADEXRepresentativePhotographOnPage1";
            this.uOptSELRADEXRepresentativePhotographOnPage1.Size = new System.Drawing.Size(90, 17);
            this.uOptSELRADEXRepresentativePhotographOnPage1.TabIndex = 6;
            // 
            // ultraLabel124
            // 
            this.ultraLabel124.AutoSize = true;
            this.ultraLabel124.Location = new System.Drawing.Point(15, 175);
            this.ultraLabel124.Name = "ultraLabel124";
            this.ultraLabel124.Size = new System.Drawing.Size(249, 16);
            this.ultraLabel124.TabIndex = 99;
            this.ultraLabel124.Text = "Signature of representative added on Page 6";
            // 
            // ultraLabel173
            // 
            this.ultraLabel173.AutoSize = true;
            this.ultraLabel173.Location = new System.Drawing.Point(15, 153);
            this.ultraLabel173.Name = "ultraLabel173";
            this.ultraLabel173.Size = new System.Drawing.Size(262, 16);
            this.ultraLabel173.TabIndex = 100;
            this.ultraLabel173.Text = "Photograph of representative afﬁxed on Page 1";
            // 
            // uOptSELRADEXRepresentativeSignatureOnPage1
            // 
            this.uOptSELRADEXRepresentativeSignatureOnPage1.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem93.DataValue = "Yes";
            valueListItem93.DisplayText = "Yes";
            valueListItem94.DataValue = "No";
            valueListItem94.DisplayText = "No";
            this.uOptSELRADEXRepresentativeSignatureOnPage1.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem93,
            valueListItem94});
            this.uOptSELRADEXRepresentativeSignatureOnPage1.ItemSpacingHorizontal = 10;
            this.uOptSELRADEXRepresentativeSignatureOnPage1.Location = new System.Drawing.Point(311, 131);
            this.uOptSELRADEXRepresentativeSignatureOnPage1.Name = "uOptSELRADEXRepresentativeSignatureOnPage1";
            this.uOptSELRADEXRepresentativeSignatureOnPage1.Size = new System.Drawing.Size(90, 17);
            this.uOptSELRADEXRepresentativeSignatureOnPage1.TabIndex = 5;
            // 
            // uOptSELRADEXFilledupPage3MandetoryFields
            // 
            this.uOptSELRADEXFilledupPage3MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem95.DataValue = "Yes";
            valueListItem95.DisplayText = "Yes";
            valueListItem96.DataValue = "No";
            valueListItem96.DisplayText = "No";
            this.uOptSELRADEXFilledupPage3MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem95,
            valueListItem96});
            this.uOptSELRADEXFilledupPage3MandetoryFields.ItemSpacingHorizontal = 10;
            this.uOptSELRADEXFilledupPage3MandetoryFields.Location = new System.Drawing.Point(311, 65);
            this.uOptSELRADEXFilledupPage3MandetoryFields.Name = "uOptSELRADEXFilledupPage3MandetoryFields";
            this.uOptSELRADEXFilledupPage3MandetoryFields.Size = new System.Drawing.Size(90, 17);
            this.uOptSELRADEXFilledupPage3MandetoryFields.TabIndex = 2;
            // 
            // uOptSELRADEXFilledupPage6MandetoryFields
            // 
            this.uOptSELRADEXFilledupPage6MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem97.DataValue = "Yes";
            valueListItem97.DisplayText = "Yes";
            valueListItem98.DataValue = "No";
            valueListItem98.DisplayText = "No";
            this.uOptSELRADEXFilledupPage6MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem97,
            valueListItem98});
            this.uOptSELRADEXFilledupPage6MandetoryFields.ItemSpacingHorizontal = 10;
            this.uOptSELRADEXFilledupPage6MandetoryFields.Location = new System.Drawing.Point(311, 108);
            this.uOptSELRADEXFilledupPage6MandetoryFields.Name = "uOptSELRADEXFilledupPage6MandetoryFields";
            this.uOptSELRADEXFilledupPage6MandetoryFields.Size = new System.Drawing.Size(90, 17);
            this.uOptSELRADEXFilledupPage6MandetoryFields.TabIndex = 4;
            // 
            // uOptSELRADEXFilledupPage2MandetoryFields
            // 
            this.uOptSELRADEXFilledupPage2MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem99.DataValue = "Yes";
            valueListItem99.DisplayText = "Yes";
            valueListItem100.DataValue = "No";
            valueListItem100.DisplayText = "No";
            this.uOptSELRADEXFilledupPage2MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem99,
            valueListItem100});
            this.uOptSELRADEXFilledupPage2MandetoryFields.ItemSpacingHorizontal = 10;
            this.uOptSELRADEXFilledupPage2MandetoryFields.Location = new System.Drawing.Point(311, 42);
            this.uOptSELRADEXFilledupPage2MandetoryFields.Name = "uOptSELRADEXFilledupPage2MandetoryFields";
            this.uOptSELRADEXFilledupPage2MandetoryFields.Size = new System.Drawing.Size(90, 17);
            this.uOptSELRADEXFilledupPage2MandetoryFields.TabIndex = 1;
            // 
            // uOptSELRADEXFilledupPage4MandetoryFields
            // 
            this.uOptSELRADEXFilledupPage4MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem101.DataValue = "Yes";
            valueListItem101.DisplayText = "Yes";
            valueListItem102.DataValue = "No";
            valueListItem102.DisplayText = "No";
            this.uOptSELRADEXFilledupPage4MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem101,
            valueListItem102});
            this.uOptSELRADEXFilledupPage4MandetoryFields.ItemSpacingHorizontal = 10;
            this.uOptSELRADEXFilledupPage4MandetoryFields.Location = new System.Drawing.Point(311, 86);
            this.uOptSELRADEXFilledupPage4MandetoryFields.Name = "uOptSELRADEXFilledupPage4MandetoryFields";
            this.uOptSELRADEXFilledupPage4MandetoryFields.Size = new System.Drawing.Size(90, 17);
            this.uOptSELRADEXFilledupPage4MandetoryFields.TabIndex = 3;
            // 
            // uOptSELRADEXFilledupPage1MandetoryFields
            // 
            this.uOptSELRADEXFilledupPage1MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem103.DataValue = "Yes";
            valueListItem103.DisplayText = "Yes";
            valueListItem104.DataValue = "No";
            valueListItem104.DisplayText = "No";
            this.uOptSELRADEXFilledupPage1MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem103,
            valueListItem104});
            this.uOptSELRADEXFilledupPage1MandetoryFields.ItemSpacingHorizontal = 10;
            this.uOptSELRADEXFilledupPage1MandetoryFields.Location = new System.Drawing.Point(311, 20);
            this.uOptSELRADEXFilledupPage1MandetoryFields.Name = "uOptSELRADEXFilledupPage1MandetoryFields";
            this.uOptSELRADEXFilledupPage1MandetoryFields.Size = new System.Drawing.Size(90, 17);
            this.uOptSELRADEXFilledupPage1MandetoryFields.TabIndex = 0;
            // 
            // ultraLabel171
            // 
            this.ultraLabel171.AutoSize = true;
            this.ultraLabel171.Location = new System.Drawing.Point(15, 131);
            this.ultraLabel171.Name = "ultraLabel171";
            this.ultraLabel171.Size = new System.Drawing.Size(249, 16);
            this.ultraLabel171.TabIndex = 87;
            this.ultraLabel171.Text = "Signature of representative added on Page 1";
            // 
            // ultraLabel168
            // 
            this.ultraLabel168.AutoSize = true;
            this.ultraLabel168.Location = new System.Drawing.Point(15, 65);
            this.ultraLabel168.Name = "ultraLabel168";
            this.ultraLabel168.Size = new System.Drawing.Size(211, 16);
            this.ultraLabel168.TabIndex = 88;
            this.ultraLabel168.Text = "2 Mandatory ﬁelds on Page 3 ﬁlled up";
            // 
            // ultraLabel170
            // 
            this.ultraLabel170.AutoSize = true;
            this.ultraLabel170.Location = new System.Drawing.Point(15, 109);
            this.ultraLabel170.Name = "ultraLabel170";
            this.ultraLabel170.Size = new System.Drawing.Size(211, 16);
            this.ultraLabel170.TabIndex = 89;
            this.ultraLabel170.Text = "4 Mandatory ﬁelds on Page 6 ﬁlled up";
            // 
            // ultraLabel167
            // 
            this.ultraLabel167.AutoSize = true;
            this.ultraLabel167.Location = new System.Drawing.Point(15, 43);
            this.ultraLabel167.Name = "ultraLabel167";
            this.ultraLabel167.Size = new System.Drawing.Size(211, 16);
            this.ultraLabel167.TabIndex = 90;
            this.ultraLabel167.Text = "4 Mandatory ﬁelds on Page 2 ﬁlled up";
            // 
            // ultraLabel169
            // 
            this.ultraLabel169.AutoSize = true;
            this.ultraLabel169.Location = new System.Drawing.Point(15, 87);
            this.ultraLabel169.Name = "ultraLabel169";
            this.ultraLabel169.Size = new System.Drawing.Size(211, 16);
            this.ultraLabel169.TabIndex = 91;
            this.ultraLabel169.Text = "6 Mandatory ﬁelds on Page 4 ﬁlled up";
            // 
            // ultraLabel166
            // 
            this.ultraLabel166.AutoSize = true;
            this.ultraLabel166.Location = new System.Drawing.Point(15, 21);
            this.ultraLabel166.Name = "ultraLabel166";
            this.ultraLabel166.Size = new System.Drawing.Size(217, 16);
            this.ultraLabel166.TabIndex = 92;
            this.ultraLabel166.Text = "14 Mandatory ﬁelds on Page 1 ﬁlled up";
            // 
            // uTabPageCtrlCompanyInfo3
            // 
            this.uTabPageCtrlCompanyInfo3.Controls.Add(this.ultraGroupBox22);
            this.uTabPageCtrlCompanyInfo3.Location = new System.Drawing.Point(-10000, -10000);
            this.uTabPageCtrlCompanyInfo3.Name = "uTabPageCtrlCompanyInfo3";
            this.uTabPageCtrlCompanyInfo3.Size = new System.Drawing.Size(492, 449);
            // 
            // ultraGroupBox22
            // 
            this.ultraGroupBox22.Controls.Add(this.ultraLabel22);
            this.ultraGroupBox22.Controls.Add(this.ultraLabel21);
            this.ultraGroupBox22.Controls.Add(this.ultraLabel184);
            this.ultraGroupBox22.Controls.Add(this.ultraLabel183);
            this.ultraGroupBox22.Controls.Add(this.ultraLabel177);
            this.ultraGroupBox22.Controls.Add(this.uTxtELVOVELBankNameOfBlankCheque);
            this.ultraGroupBox22.Controls.Add(this.ultraLabel142);
            this.ultraGroupBox22.Controls.Add(this.uOptELVOVELBlankChequeIsNoCrossed);
            this.ultraGroupBox22.Controls.Add(this.uOptELVOVELBlankChequeContainsNoDate);
            this.ultraGroupBox22.Controls.Add(this.uOptELVOVELBlankChequeValidSignature);
            this.ultraGroupBox22.Controls.Add(this.uOptELVOVELBlankChequeNonCooperativeBank);
            this.ultraGroupBox22.Controls.Add(this.uOptELVOVELBlankCheque3Leaf);
            this.ultraGroupBox22.Controls.Add(this.ultraLabel144);
            this.ultraGroupBox22.Controls.Add(this.ultraLabel151);
            this.ultraGroupBox22.Controls.Add(this.ultraLabel160);
            this.ultraGroupBox22.Controls.Add(this.ultraLabel162);
            this.ultraGroupBox22.Controls.Add(this.ultraLabel163);
            this.ultraGroupBox22.Controls.Add(this.ultraLabel172);
            this.ultraGroupBox22.Controls.Add(this.uOptELVOVELRepresentativeSignatureOnPage6);
            this.ultraGroupBox22.Controls.Add(this.uOptELVOVELRepresentativePhotographOnPage1);
            this.ultraGroupBox22.Controls.Add(this.ultraLabel12);
            this.ultraGroupBox22.Controls.Add(this.ultraLabel14);
            this.ultraGroupBox22.Controls.Add(this.uOptELVOVELRepresentativeSignatureOnPage1);
            this.ultraGroupBox22.Controls.Add(this.uOptELVOVELFilledupPage3MandetoryFields);
            this.ultraGroupBox22.Controls.Add(this.uOptELVOVELFilledupPage6MandetoryFields);
            this.ultraGroupBox22.Controls.Add(this.uOptELVOVELFilledupPage2MandetoryFields);
            this.ultraGroupBox22.Controls.Add(this.uOptELVOVELFilledupPage4MandetoryFields);
            this.ultraGroupBox22.Controls.Add(this.uOptELVOVELFilledupPage1MandetoryFields);
            this.ultraGroupBox22.Controls.Add(this.ultraLabel31);
            this.ultraGroupBox22.Controls.Add(this.ultraLabel110);
            this.ultraGroupBox22.Controls.Add(this.ultraLabel125);
            this.ultraGroupBox22.Controls.Add(this.ultraLabel126);
            this.ultraGroupBox22.Controls.Add(this.ultraLabel131);
            this.ultraGroupBox22.Controls.Add(this.ultraLabel132);
            this.ultraGroupBox22.Location = new System.Drawing.Point(6, 6);
            this.ultraGroupBox22.Name = "ultraGroupBox22";
            this.ultraGroupBox22.Size = new System.Drawing.Size(480, 436);
            this.ultraGroupBox22.TabIndex = 0;
            this.ultraGroupBox22.Text = "Northfield Plant Care Company";
            // 
            // ultraLabel22
            // 
            appearance144.ForeColor = System.Drawing.Color.Blue;
            this.ultraLabel22.Appearance = appearance144;
            this.ultraLabel22.AutoSize = true;
            this.ultraLabel22.Cursor = System.Windows.Forms.Cursors.Hand;
            this.ultraLabel22.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel22.Location = new System.Drawing.Point(378, 403);
            this.ultraLabel22.Name = "ultraLabel22";
            this.ultraLabel22.Size = new System.Drawing.Size(53, 16);
            this.ultraLabel22.TabIndex = 15;
            this.ultraLabel22.Tag = "ELVOVEL_FULL_FORM";
            this.ultraLabel22.Text = "View File";
            this.ultraLabel22.Click += new System.EventHandler(this.ulblViewImage_Click);
            // 
            // ultraLabel21
            // 
            appearance21.ForeColor = System.Drawing.Color.Blue;
            this.ultraLabel21.Appearance = appearance21;
            this.ultraLabel21.AutoSize = true;
            this.ultraLabel21.Cursor = System.Windows.Forms.Cursors.Hand;
            this.ultraLabel21.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel21.Location = new System.Drawing.Point(378, 218);
            this.ultraLabel21.Name = "ultraLabel21";
            this.ultraLabel21.Size = new System.Drawing.Size(53, 16);
            this.ultraLabel21.TabIndex = 8;
            this.ultraLabel21.Tag = "ELVOVEL_BLANK_CHEQUE";
            this.ultraLabel21.Text = "View File";
            this.ultraLabel21.Click += new System.EventHandler(this.ulblViewImage_Click);
            // 
            // ultraLabel184
            // 
            this.ultraLabel184.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft;
            this.ultraLabel184.Location = new System.Drawing.Point(16, 392);
            this.ultraLabel184.Name = "ultraLabel184";
            this.ultraLabel184.Size = new System.Drawing.Size(451, 1);
            this.ultraLabel184.TabIndex = 155;
            // 
            // ultraLabel183
            // 
            this.ultraLabel183.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft;
            this.ultraLabel183.Location = new System.Drawing.Point(16, 202);
            this.ultraLabel183.Name = "ultraLabel183";
            this.ultraLabel183.Size = new System.Drawing.Size(451, 1);
            this.ultraLabel183.TabIndex = 154;
            // 
            // ultraLabel177
            // 
            this.ultraLabel177.AutoSize = true;
            this.ultraLabel177.Location = new System.Drawing.Point(16, 403);
            this.ultraLabel177.Name = "ultraLabel177";
            this.ultraLabel177.Size = new System.Drawing.Size(129, 16);
            this.ultraLabel177.TabIndex = 152;
            this.ultraLabel177.Text = "Upload Complete Form";
            // 
            // uTxtELVOVELBankNameOfBlankCheque
            // 
            this.uTxtELVOVELBankNameOfBlankCheque.Location = new System.Drawing.Point(310, 259);
            this.uTxtELVOVELBankNameOfBlankCheque.Name = "uTxtELVOVELBankNameOfBlankCheque";
            this.uTxtELVOVELBankNameOfBlankCheque.ReadOnly = true;
            this.uTxtELVOVELBankNameOfBlankCheque.Size = new System.Drawing.Size(158, 23);
            this.uTxtELVOVELBankNameOfBlankCheque.TabIndex = 10;
            // 
            // ultraLabel142
            // 
            this.ultraLabel142.AutoSize = true;
            this.ultraLabel142.Location = new System.Drawing.Point(36, 264);
            this.ultraLabel142.Name = "ultraLabel142";
            this.ultraLabel142.Size = new System.Drawing.Size(141, 16);
            this.ultraLabel142.TabIndex = 150;
            this.ultraLabel142.Text = "Bank Name of 3 cheques";
            // 
            // uOptELVOVELBlankChequeIsNoCrossed
            // 
            this.uOptELVOVELBlankChequeIsNoCrossed.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem1.DataValue = "Yes";
            valueListItem1.DisplayText = "Yes";
            valueListItem2.DataValue = "No";
            valueListItem2.DisplayText = "No";
            this.uOptELVOVELBlankChequeIsNoCrossed.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem1,
            valueListItem2});
            this.uOptELVOVELBlankChequeIsNoCrossed.ItemSpacingHorizontal = 10;
            this.uOptELVOVELBlankChequeIsNoCrossed.Location = new System.Drawing.Point(382, 355);
            this.uOptELVOVELBlankChequeIsNoCrossed.Name = "uOptELVOVELBlankChequeIsNoCrossed";
            this.uOptELVOVELBlankChequeIsNoCrossed.Size = new System.Drawing.Size(90, 17);
            this.uOptELVOVELBlankChequeIsNoCrossed.TabIndex = 14;
            // 
            // uOptELVOVELBlankChequeContainsNoDate
            // 
            this.uOptELVOVELBlankChequeContainsNoDate.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem3.DataValue = "Yes";
            valueListItem3.DisplayText = "Yes";
            valueListItem4.DataValue = "No";
            valueListItem4.DisplayText = "No";
            this.uOptELVOVELBlankChequeContainsNoDate.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem3,
            valueListItem4});
            this.uOptELVOVELBlankChequeContainsNoDate.ItemSpacingHorizontal = 10;
            this.uOptELVOVELBlankChequeContainsNoDate.Location = new System.Drawing.Point(382, 333);
            this.uOptELVOVELBlankChequeContainsNoDate.Name = "uOptELVOVELBlankChequeContainsNoDate";
            this.uOptELVOVELBlankChequeContainsNoDate.Size = new System.Drawing.Size(90, 17);
            this.uOptELVOVELBlankChequeContainsNoDate.TabIndex = 13;
            // 
            // uOptELVOVELBlankChequeValidSignature
            // 
            this.uOptELVOVELBlankChequeValidSignature.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem5.DataValue = "Yes";
            valueListItem5.DisplayText = "Yes";
            valueListItem6.DataValue = "No";
            valueListItem6.DisplayText = "No";
            this.uOptELVOVELBlankChequeValidSignature.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem5,
            valueListItem6});
            this.uOptELVOVELBlankChequeValidSignature.ItemSpacingHorizontal = 10;
            this.uOptELVOVELBlankChequeValidSignature.Location = new System.Drawing.Point(382, 310);
            this.uOptELVOVELBlankChequeValidSignature.Name = "uOptELVOVELBlankChequeValidSignature";
            this.uOptELVOVELBlankChequeValidSignature.Size = new System.Drawing.Size(90, 17);
            this.uOptELVOVELBlankChequeValidSignature.TabIndex = 12;
            // 
            // uOptELVOVELBlankChequeNonCooperativeBank
            // 
            this.uOptELVOVELBlankChequeNonCooperativeBank.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem7.DataValue = "Yes";
            valueListItem7.DisplayText = "Yes";
            valueListItem8.DataValue = "No";
            valueListItem8.DisplayText = "No";
            this.uOptELVOVELBlankChequeNonCooperativeBank.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem7,
            valueListItem8});
            this.uOptELVOVELBlankChequeNonCooperativeBank.ItemSpacingHorizontal = 10;
            this.uOptELVOVELBlankChequeNonCooperativeBank.Location = new System.Drawing.Point(382, 285);
            this.uOptELVOVELBlankChequeNonCooperativeBank.Name = "uOptELVOVELBlankChequeNonCooperativeBank";
            this.uOptELVOVELBlankChequeNonCooperativeBank.Size = new System.Drawing.Size(90, 17);
            this.uOptELVOVELBlankChequeNonCooperativeBank.TabIndex = 11;
            // 
            // uOptELVOVELBlankCheque3Leaf
            // 
            this.uOptELVOVELBlankCheque3Leaf.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem9.DataValue = "Yes";
            valueListItem9.DisplayText = "Yes";
            valueListItem10.DataValue = "No";
            valueListItem10.DisplayText = "No";
            this.uOptELVOVELBlankCheque3Leaf.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem9,
            valueListItem10});
            this.uOptELVOVELBlankCheque3Leaf.ItemSpacingHorizontal = 10;
            this.uOptELVOVELBlankCheque3Leaf.Location = new System.Drawing.Point(382, 240);
            this.uOptELVOVELBlankCheque3Leaf.Name = "uOptELVOVELBlankCheque3Leaf";
            this.uOptELVOVELBlankCheque3Leaf.Size = new System.Drawing.Size(90, 17);
            this.uOptELVOVELBlankCheque3Leaf.TabIndex = 9;
            // 
            // ultraLabel144
            // 
            this.ultraLabel144.AutoSize = true;
            this.ultraLabel144.Location = new System.Drawing.Point(36, 356);
            this.ultraLabel144.Name = "ultraLabel144";
            this.ultraLabel144.Size = new System.Drawing.Size(81, 16);
            this.ultraLabel144.TabIndex = 137;
            this.ultraLabel144.Text = "Is not crossed";
            // 
            // ultraLabel151
            // 
            this.ultraLabel151.AutoSize = true;
            this.ultraLabel151.Location = new System.Drawing.Point(36, 334);
            this.ultraLabel151.Name = "ultraLabel151";
            this.ultraLabel151.Size = new System.Drawing.Size(97, 16);
            this.ultraLabel151.TabIndex = 138;
            this.ultraLabel151.Text = "Contains no date";
            // 
            // ultraLabel160
            // 
            this.ultraLabel160.AutoSize = true;
            this.ultraLabel160.Location = new System.Drawing.Point(36, 312);
            this.ultraLabel160.Name = "ultraLabel160";
            this.ultraLabel160.Size = new System.Drawing.Size(292, 16);
            this.ultraLabel160.TabIndex = 139;
            this.ultraLabel160.Text = "Contains valid signature of representative and stamp";
            // 
            // ultraLabel162
            // 
            this.ultraLabel162.AutoSize = true;
            this.ultraLabel162.Location = new System.Drawing.Point(36, 287);
            this.ultraLabel162.Name = "ultraLabel162";
            this.ultraLabel162.Size = new System.Drawing.Size(164, 16);
            this.ultraLabel162.TabIndex = 141;
            this.ultraLabel162.Text = "Not of any cooperative banks";
            // 
            // ultraLabel163
            // 
            this.ultraLabel163.AutoSize = true;
            this.ultraLabel163.Location = new System.Drawing.Point(36, 242);
            this.ultraLabel163.Name = "ultraLabel163";
            this.ultraLabel163.Size = new System.Drawing.Size(60, 16);
            this.ultraLabel163.TabIndex = 142;
            this.ultraLabel163.Text = "3 cheques";
            // 
            // ultraLabel172
            // 
            this.ultraLabel172.AutoSize = true;
            this.ultraLabel172.Location = new System.Drawing.Point(16, 218);
            this.ultraLabel172.Name = "ultraLabel172";
            this.ultraLabel172.Size = new System.Drawing.Size(85, 16);
            this.ultraLabel172.TabIndex = 143;
            this.ultraLabel172.Text = "Blank Cheques";
            // 
            // uOptELVOVELRepresentativeSignatureOnPage6
            // 
            this.uOptELVOVELRepresentativeSignatureOnPage6.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem11.DataValue = "Yes";
            valueListItem11.DisplayText = "Yes";
            valueListItem12.DataValue = "No";
            valueListItem12.DisplayText = "No";
            this.uOptELVOVELRepresentativeSignatureOnPage6.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem11,
            valueListItem12});
            this.uOptELVOVELRepresentativeSignatureOnPage6.ItemSpacingHorizontal = 10;
            this.uOptELVOVELRepresentativeSignatureOnPage6.Location = new System.Drawing.Point(312, 174);
            this.uOptELVOVELRepresentativeSignatureOnPage6.Name = "uOptELVOVELRepresentativeSignatureOnPage6";
            this.uOptELVOVELRepresentativeSignatureOnPage6.Size = new System.Drawing.Size(90, 17);
            this.uOptELVOVELRepresentativeSignatureOnPage6.TabIndex = 7;
            // 
            // uOptELVOVELRepresentativePhotographOnPage1
            // 
            this.uOptELVOVELRepresentativePhotographOnPage1.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem13.DataValue = "Yes";
            valueListItem13.DisplayText = "Yes";
            valueListItem14.DataValue = "No";
            valueListItem14.DisplayText = "No";
            this.uOptELVOVELRepresentativePhotographOnPage1.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem13,
            valueListItem14});
            this.uOptELVOVELRepresentativePhotographOnPage1.ItemSpacingHorizontal = 10;
            this.uOptELVOVELRepresentativePhotographOnPage1.Location = new System.Drawing.Point(312, 152);
            this.uOptELVOVELRepresentativePhotographOnPage1.Name = "uOptELVOVELRepresentativePhotographOnPage1";
            this.uOptELVOVELRepresentativePhotographOnPage1.Size = new System.Drawing.Size(90, 17);
            this.uOptELVOVELRepresentativePhotographOnPage1.TabIndex = 6;
            // 
            // ultraLabel12
            // 
            this.ultraLabel12.AutoSize = true;
            this.ultraLabel12.Location = new System.Drawing.Point(16, 174);
            this.ultraLabel12.Name = "ultraLabel12";
            this.ultraLabel12.Size = new System.Drawing.Size(249, 16);
            this.ultraLabel12.TabIndex = 133;
            this.ultraLabel12.Text = "Signature of representative added on Page 6";
            // 
            // ultraLabel14
            // 
            this.ultraLabel14.AutoSize = true;
            this.ultraLabel14.Location = new System.Drawing.Point(16, 152);
            this.ultraLabel14.Name = "ultraLabel14";
            this.ultraLabel14.Size = new System.Drawing.Size(262, 16);
            this.ultraLabel14.TabIndex = 134;
            this.ultraLabel14.Text = "Photograph of representative afﬁxed on Page 1";
            // 
            // uOptELVOVELRepresentativeSignatureOnPage1
            // 
            this.uOptELVOVELRepresentativeSignatureOnPage1.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem15.DataValue = "Yes";
            valueListItem15.DisplayText = "Yes";
            valueListItem16.DataValue = "No";
            valueListItem16.DisplayText = "No";
            this.uOptELVOVELRepresentativeSignatureOnPage1.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem15,
            valueListItem16});
            this.uOptELVOVELRepresentativeSignatureOnPage1.ItemSpacingHorizontal = 10;
            this.uOptELVOVELRepresentativeSignatureOnPage1.Location = new System.Drawing.Point(312, 132);
            this.uOptELVOVELRepresentativeSignatureOnPage1.Name = "uOptELVOVELRepresentativeSignatureOnPage1";
            this.uOptELVOVELRepresentativeSignatureOnPage1.Size = new System.Drawing.Size(90, 17);
            this.uOptELVOVELRepresentativeSignatureOnPage1.TabIndex = 5;
            // 
            // uOptELVOVELFilledupPage3MandetoryFields
            // 
            this.uOptELVOVELFilledupPage3MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem17.DataValue = "Yes";
            valueListItem17.DisplayText = "Yes";
            valueListItem18.DataValue = "No";
            valueListItem18.DisplayText = "No";
            this.uOptELVOVELFilledupPage3MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem17,
            valueListItem18});
            this.uOptELVOVELFilledupPage3MandetoryFields.ItemSpacingHorizontal = 10;
            this.uOptELVOVELFilledupPage3MandetoryFields.Location = new System.Drawing.Point(312, 66);
            this.uOptELVOVELFilledupPage3MandetoryFields.Name = "uOptELVOVELFilledupPage3MandetoryFields";
            this.uOptELVOVELFilledupPage3MandetoryFields.Size = new System.Drawing.Size(90, 17);
            this.uOptELVOVELFilledupPage3MandetoryFields.TabIndex = 2;
            // 
            // uOptELVOVELFilledupPage6MandetoryFields
            // 
            this.uOptELVOVELFilledupPage6MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem19.DataValue = "Yes";
            valueListItem19.DisplayText = "Yes";
            valueListItem20.DataValue = "No";
            valueListItem20.DisplayText = "No";
            this.uOptELVOVELFilledupPage6MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem19,
            valueListItem20});
            this.uOptELVOVELFilledupPage6MandetoryFields.ItemSpacingHorizontal = 10;
            this.uOptELVOVELFilledupPage6MandetoryFields.Location = new System.Drawing.Point(312, 110);
            this.uOptELVOVELFilledupPage6MandetoryFields.Name = "uOptELVOVELFilledupPage6MandetoryFields";
            this.uOptELVOVELFilledupPage6MandetoryFields.Size = new System.Drawing.Size(90, 17);
            this.uOptELVOVELFilledupPage6MandetoryFields.TabIndex = 4;
            // 
            // uOptELVOVELFilledupPage2MandetoryFields
            // 
            this.uOptELVOVELFilledupPage2MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem21.DataValue = "Yes";
            valueListItem21.DisplayText = "Yes";
            valueListItem22.DataValue = "No";
            valueListItem22.DisplayText = "No";
            this.uOptELVOVELFilledupPage2MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem21,
            valueListItem22});
            this.uOptELVOVELFilledupPage2MandetoryFields.ItemSpacingHorizontal = 10;
            this.uOptELVOVELFilledupPage2MandetoryFields.Location = new System.Drawing.Point(312, 44);
            this.uOptELVOVELFilledupPage2MandetoryFields.Name = "uOptELVOVELFilledupPage2MandetoryFields";
            this.uOptELVOVELFilledupPage2MandetoryFields.Size = new System.Drawing.Size(90, 17);
            this.uOptELVOVELFilledupPage2MandetoryFields.TabIndex = 1;
            // 
            // uOptELVOVELFilledupPage4MandetoryFields
            // 
            this.uOptELVOVELFilledupPage4MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem23.DataValue = "Yes";
            valueListItem23.DisplayText = "Yes";
            valueListItem24.DataValue = "No";
            valueListItem24.DisplayText = "No";
            this.uOptELVOVELFilledupPage4MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem23,
            valueListItem24});
            this.uOptELVOVELFilledupPage4MandetoryFields.ItemSpacingHorizontal = 10;
            this.uOptELVOVELFilledupPage4MandetoryFields.Location = new System.Drawing.Point(312, 88);
            this.uOptELVOVELFilledupPage4MandetoryFields.Name = "uOptELVOVELFilledupPage4MandetoryFields";
            this.uOptELVOVELFilledupPage4MandetoryFields.Size = new System.Drawing.Size(90, 17);
            this.uOptELVOVELFilledupPage4MandetoryFields.TabIndex = 3;
            // 
            // uOptELVOVELFilledupPage1MandetoryFields
            // 
            this.uOptELVOVELFilledupPage1MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem25.DataValue = "Yes";
            valueListItem25.DisplayText = "Yes";
            valueListItem26.DataValue = "No";
            valueListItem26.DisplayText = "No";
            this.uOptELVOVELFilledupPage1MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem25,
            valueListItem26});
            this.uOptELVOVELFilledupPage1MandetoryFields.ItemSpacingHorizontal = 10;
            this.uOptELVOVELFilledupPage1MandetoryFields.Location = new System.Drawing.Point(312, 20);
            this.uOptELVOVELFilledupPage1MandetoryFields.Name = "uOptELVOVELFilledupPage1MandetoryFields";
            this.uOptELVOVELFilledupPage1MandetoryFields.Size = new System.Drawing.Size(90, 17);
            this.uOptELVOVELFilledupPage1MandetoryFields.TabIndex = 0;
            // 
            // ultraLabel31
            // 
            this.ultraLabel31.AutoSize = true;
            this.ultraLabel31.Location = new System.Drawing.Point(16, 132);
            this.ultraLabel31.Name = "ultraLabel31";
            this.ultraLabel31.Size = new System.Drawing.Size(249, 16);
            this.ultraLabel31.TabIndex = 121;
            this.ultraLabel31.Text = "Signature of representative added on Page 1";
            // 
            // ultraLabel110
            // 
            this.ultraLabel110.AutoSize = true;
            this.ultraLabel110.Location = new System.Drawing.Point(16, 66);
            this.ultraLabel110.Name = "ultraLabel110";
            this.ultraLabel110.Size = new System.Drawing.Size(211, 16);
            this.ultraLabel110.TabIndex = 122;
            this.ultraLabel110.Text = "2 Mandatory ﬁelds on Page 3 ﬁlled up";
            // 
            // ultraLabel125
            // 
            this.ultraLabel125.AutoSize = true;
            this.ultraLabel125.Location = new System.Drawing.Point(16, 110);
            this.ultraLabel125.Name = "ultraLabel125";
            this.ultraLabel125.Size = new System.Drawing.Size(211, 16);
            this.ultraLabel125.TabIndex = 123;
            this.ultraLabel125.Text = "4 Mandatory ﬁelds on Page 6 ﬁlled up";
            // 
            // ultraLabel126
            // 
            this.ultraLabel126.AutoSize = true;
            this.ultraLabel126.Location = new System.Drawing.Point(16, 44);
            this.ultraLabel126.Name = "ultraLabel126";
            this.ultraLabel126.Size = new System.Drawing.Size(211, 16);
            this.ultraLabel126.TabIndex = 124;
            this.ultraLabel126.Text = "4 Mandatory ﬁelds on Page 2 ﬁlled up";
            // 
            // ultraLabel131
            // 
            this.ultraLabel131.AutoSize = true;
            this.ultraLabel131.Location = new System.Drawing.Point(16, 88);
            this.ultraLabel131.Name = "ultraLabel131";
            this.ultraLabel131.Size = new System.Drawing.Size(211, 16);
            this.ultraLabel131.TabIndex = 125;
            this.ultraLabel131.Text = "6 Mandatory ﬁelds on Page 4 ﬁlled up";
            // 
            // ultraLabel132
            // 
            this.ultraLabel132.AutoSize = true;
            this.ultraLabel132.Location = new System.Drawing.Point(16, 21);
            this.ultraLabel132.Name = "ultraLabel132";
            this.ultraLabel132.Size = new System.Drawing.Size(217, 16);
            this.ultraLabel132.TabIndex = 126;
            this.ultraLabel132.Text = "14 Mandatory ﬁelds on Page 1 ﬁlled up";
            // 
            // uTabPageCtrlCompanyInfo4
            // 
            this.uTabPageCtrlCompanyInfo4.Controls.Add(this.ultraGroupBox19);
            this.uTabPageCtrlCompanyInfo4.Location = new System.Drawing.Point(-10000, -10000);
            this.uTabPageCtrlCompanyInfo4.Name = "uTabPageCtrlCompanyInfo4";
            this.uTabPageCtrlCompanyInfo4.Size = new System.Drawing.Size(492, 449);
            // 
            // ultraGroupBox19
            // 
            this.ultraGroupBox19.Controls.Add(this.uTxtVerifierJustification);
            this.ultraGroupBox19.Controls.Add(this.ultraLabel1);
            this.ultraGroupBox19.Controls.Add(this.uTxtRequesterJustification);
            this.ultraGroupBox19.Controls.Add(this.ultraLabel11);
            this.ultraGroupBox19.Controls.Add(this.uTxtApprovedCreditLimit);
            this.ultraGroupBox19.Controls.Add(this.ultraLabel8);
            this.ultraGroupBox19.Controls.Add(this.uTxtRequiredCreditLimit);
            this.ultraGroupBox19.Controls.Add(this.uTxtProposedBusinessVolume);
            this.ultraGroupBox19.Controls.Add(this.ultraLabel2);
            this.ultraGroupBox19.Controls.Add(this.ultraLabel3);
            this.ultraGroupBox19.Location = new System.Drawing.Point(6, 6);
            this.ultraGroupBox19.Name = "ultraGroupBox19";
            this.ultraGroupBox19.Size = new System.Drawing.Size(480, 268);
            this.ultraGroupBox19.TabIndex = 1;
            this.ultraGroupBox19.Text = "Creditlimit Information";
            // 
            // uTxtVerifierJustification
            // 
            this.uTxtVerifierJustification.Location = new System.Drawing.Point(57, 203);
            this.uTxtVerifierJustification.Multiline = true;
            this.uTxtVerifierJustification.Name = "uTxtVerifierJustification";
            this.uTxtVerifierJustification.Size = new System.Drawing.Size(406, 50);
            this.uTxtVerifierJustification.TabIndex = 118;
            // 
            // ultraLabel1
            // 
            this.ultraLabel1.AutoSize = true;
            this.ultraLabel1.Location = new System.Drawing.Point(11, 181);
            this.ultraLabel1.Name = "ultraLabel1";
            this.ultraLabel1.Size = new System.Drawing.Size(122, 16);
            this.ultraLabel1.TabIndex = 117;
            this.ultraLabel1.Text = "Approver Justification";
            // 
            // uTxtRequesterJustification
            // 
            this.uTxtRequesterJustification.Location = new System.Drawing.Point(57, 125);
            this.uTxtRequesterJustification.Multiline = true;
            this.uTxtRequesterJustification.Name = "uTxtRequesterJustification";
            this.uTxtRequesterJustification.ReadOnly = true;
            this.uTxtRequesterJustification.Size = new System.Drawing.Size(406, 50);
            this.uTxtRequesterJustification.TabIndex = 116;
            // 
            // ultraLabel11
            // 
            this.ultraLabel11.AutoSize = true;
            this.ultraLabel11.Location = new System.Drawing.Point(11, 103);
            this.ultraLabel11.Name = "ultraLabel11";
            this.ultraLabel11.Size = new System.Drawing.Size(127, 16);
            this.ultraLabel11.TabIndex = 115;
            this.ultraLabel11.Text = "Requester Justification";
            // 
            // uTxtApprovedCreditLimit
            // 
            this.uTxtApprovedCreditLimit.Location = new System.Drawing.Point(306, 74);
            this.uTxtApprovedCreditLimit.Name = "uTxtApprovedCreditLimit";
            this.uTxtApprovedCreditLimit.Size = new System.Drawing.Size(158, 23);
            this.uTxtApprovedCreditLimit.TabIndex = 114;
            // 
            // ultraLabel8
            // 
            this.ultraLabel8.AutoSize = true;
            this.ultraLabel8.Location = new System.Drawing.Point(246, 54);
            this.ultraLabel8.Name = "ultraLabel8";
            this.ultraLabel8.Size = new System.Drawing.Size(163, 16);
            this.ultraLabel8.TabIndex = 113;
            this.ultraLabel8.Text = "Credit Limit Approved (in Rs)";
            // 
            // uTxtRequiredCreditLimit
            // 
            this.uTxtRequiredCreditLimit.Location = new System.Drawing.Point(57, 74);
            this.uTxtRequiredCreditLimit.Name = "uTxtRequiredCreditLimit";
            this.uTxtRequiredCreditLimit.ReadOnly = true;
            this.uTxtRequiredCreditLimit.Size = new System.Drawing.Size(158, 23);
            this.uTxtRequiredCreditLimit.TabIndex = 111;
            // 
            // uTxtProposedBusinessVolume
            // 
            this.uTxtProposedBusinessVolume.Location = new System.Drawing.Point(305, 22);
            this.uTxtProposedBusinessVolume.Name = "uTxtProposedBusinessVolume";
            this.uTxtProposedBusinessVolume.ReadOnly = true;
            this.uTxtProposedBusinessVolume.Size = new System.Drawing.Size(158, 23);
            this.uTxtProposedBusinessVolume.TabIndex = 112;
            // 
            // ultraLabel2
            // 
            this.ultraLabel2.AutoSize = true;
            this.ultraLabel2.Location = new System.Drawing.Point(11, 54);
            this.ultraLabel2.Name = "ultraLabel2";
            this.ultraLabel2.Size = new System.Drawing.Size(159, 16);
            this.ultraLabel2.TabIndex = 109;
            this.ultraLabel2.Text = "Credit Limit Required (in Rs)";
            // 
            // ultraLabel3
            // 
            this.ultraLabel3.AutoSize = true;
            this.ultraLabel3.Location = new System.Drawing.Point(11, 25);
            this.ultraLabel3.Name = "ultraLabel3";
            this.ultraLabel3.Size = new System.Drawing.Size(250, 16);
            this.ultraLabel3.TabIndex = 110;
            this.ultraLabel3.Text = "Proposed Business Volume for this FY (in Rs)";
            // 
            // uPanelBottom
            // 
            // 
            // uPanelBottom.ClientArea
            // 
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnLast);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnNext);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnPrevious);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnFirst);
            this.uPanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.uPanelBottom.Location = new System.Drawing.Point(4, 476);
            this.uPanelBottom.Name = "uPanelBottom";
            this.uPanelBottom.Size = new System.Drawing.Size(492, 30);
            this.uPanelBottom.TabIndex = 1;
            // 
            // uBtnLast
            // 
            appearance145.Image = Resources.last;
            appearance145.ImageHAlign = Infragistics.Win.HAlign.Right;
            this.uBtnLast.Appearance = appearance145;
            this.uBtnLast.Dock = System.Windows.Forms.DockStyle.Left;
            this.uBtnLast.Location = new System.Drawing.Point(230, 0);
            this.uBtnLast.Name = "uBtnLast";
            this.uBtnLast.Size = new System.Drawing.Size(76, 30);
            this.uBtnLast.TabIndex = 3;
            this.uBtnLast.Text = "Last";
            this.uBtnLast.Click += new System.EventHandler(this.uBtnLast_Click);
            // 
            // uBtnNext
            // 
            appearance146.Image = Resources.next;
            appearance146.ImageHAlign = Infragistics.Win.HAlign.Right;
            this.uBtnNext.Appearance = appearance146;
            this.uBtnNext.Dock = System.Windows.Forms.DockStyle.Left;
            this.uBtnNext.Location = new System.Drawing.Point(155, 0);
            this.uBtnNext.Name = "uBtnNext";
            this.uBtnNext.Size = new System.Drawing.Size(75, 30);
            this.uBtnNext.TabIndex = 2;
            this.uBtnNext.Text = "Next";
            this.uBtnNext.Click += new System.EventHandler(this.uBtnNext_Click);
            // 
            // uBtnPrevious
            // 
            appearance148.Image = Resources.previous;
            this.uBtnPrevious.Appearance = appearance148;
            this.uBtnPrevious.Dock = System.Windows.Forms.DockStyle.Left;
            this.uBtnPrevious.Location = new System.Drawing.Point(75, 0);
            this.uBtnPrevious.Name = "uBtnPrevious";
            this.uBtnPrevious.Size = new System.Drawing.Size(80, 30);
            this.uBtnPrevious.TabIndex = 1;
            this.uBtnPrevious.Text = "Previous";
            this.uBtnPrevious.Click += new System.EventHandler(this.uBtnPrevious_Click);
            // 
            // uBtnFirst
            // 
            appearance149.Image = Resources.first;
            this.uBtnFirst.Appearance = appearance149;
            this.uBtnFirst.Dock = System.Windows.Forms.DockStyle.Left;
            this.uBtnFirst.Location = new System.Drawing.Point(0, 0);
            this.uBtnFirst.Name = "uBtnFirst";
            this.uBtnFirst.Size = new System.Drawing.Size(75, 30);
            this.uBtnFirst.TabIndex = 0;
            this.uBtnFirst.Text = "First";
            this.uBtnFirst.Click += new System.EventHandler(this.uBtnFirst_Click);
            // 
            // uTabCtrlDistributorship
            // 
            this.uTabCtrlDistributorship.Controls.Add(this.uTabPageCtrlBasicInfo);
            this.uTabCtrlDistributorship.Controls.Add(this.ultraTabSharedControlsPage1);
            this.uTabCtrlDistributorship.Controls.Add(this.uTabPageCtrlBusinessInfo);
            this.uTabCtrlDistributorship.Controls.Add(this.uTabPageCtrlCompanyInfo1);
            this.uTabCtrlDistributorship.Controls.Add(this.uTabPageCtrlCompanyInfo2);
            this.uTabCtrlDistributorship.Controls.Add(this.uTabPageCtrlCompanyInfo3);
            this.uTabCtrlDistributorship.Controls.Add(this.uTabPageCtrlCompanyInfo4);
            this.uTabCtrlDistributorship.Dock = System.Windows.Forms.DockStyle.Fill;
            this.uTabCtrlDistributorship.Location = new System.Drawing.Point(4, 27);
            this.uTabCtrlDistributorship.Name = "uTabCtrlDistributorship";
            this.uTabCtrlDistributorship.SharedControlsPage = this.ultraTabSharedControlsPage1;
            this.uTabCtrlDistributorship.Size = new System.Drawing.Size(492, 449);
            this.uTabCtrlDistributorship.Style = Infragistics.Win.UltraWinTabControl.UltraTabControlStyle.Wizard;
            this.uTabCtrlDistributorship.TabIndex = 0;
            ultraTab2.TabPage = this.uTabPageCtrlBasicInfo;
            ultraTab2.Text = "BasicInfo";
            ultraTab7.TabPage = this.uTabPageCtrlBusinessInfo;
            ultraTab7.Text = "DocumentInfo-01";
            ultraTab3.TabPage = this.uTabPageCtrlCompanyInfo1;
            ultraTab3.Text = "DocumentInfo-02";
            ultraTab4.TabPage = this.uTabPageCtrlCompanyInfo2;
            ultraTab4.Text = "SELRADEX";
            ultraTab5.TabPage = this.uTabPageCtrlCompanyInfo3;
            ultraTab5.Text = "ELVOVEL";
            ultraTab6.TabPage = this.uTabPageCtrlCompanyInfo4;
            ultraTab6.Text = "CreditlimitInfo";
            this.uTabCtrlDistributorship.Tabs.AddRange(new Infragistics.Win.UltraWinTabControl.UltraTab[] {
            ultraTab2,
            ultraTab7,
            ultraTab3,
            ultraTab4,
            ultraTab5,
            ultraTab6});
            this.uTabCtrlDistributorship.SelectedTabChanged += new Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventHandler(this.uTabCtrlDistributorship_SelectedTabChanged);
            // 
            // ultraTabSharedControlsPage1
            // 
            this.ultraTabSharedControlsPage1.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabSharedControlsPage1.Name = "ultraTabSharedControlsPage1";
            this.ultraTabSharedControlsPage1.Size = new System.Drawing.Size(492, 449);
            // 
            // ultraPanel1
            // 
            // 
            // ultraPanel1.ClientArea
            // 
            this.ultraPanel1.ClientArea.Controls.Add(this.uBtnViewDetails);
            this.ultraPanel1.ClientArea.Controls.Add(this.uBtnApprove);
            this.ultraPanel1.ClientArea.Controls.Add(this.uBtnReject);
            this.ultraPanel1.ClientArea.Controls.Add(this.uBtnClose);
            this.ultraPanel1.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.ultraPanel1.Location = new System.Drawing.Point(4, 506);
            this.ultraPanel1.Name = "ultraPanel1";
            this.ultraPanel1.Size = new System.Drawing.Size(492, 30);
            this.ultraPanel1.TabIndex = 2;
            // 
            // uBtnViewDetails
            // 
            this.uBtnViewDetails.Dock = System.Windows.Forms.DockStyle.Left;
            this.uBtnViewDetails.Location = new System.Drawing.Point(0, 0);
            this.uBtnViewDetails.Name = "uBtnViewDetails";
            this.uBtnViewDetails.Size = new System.Drawing.Size(105, 30);
            this.uBtnViewDetails.TabIndex = 0;
            this.uBtnViewDetails.Text = "View Details";
            this.uBtnViewDetails.Click += new System.EventHandler(this.uBtnViewDetails_Click);
            // 
            // uBtnApprove
            // 
            appearance147.Image = Resources.Approve;
            this.uBtnApprove.Appearance = appearance147;
            this.uBtnApprove.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnApprove.Location = new System.Drawing.Point(267, 0);
            this.uBtnApprove.Name = "uBtnApprove";
            this.uBtnApprove.Size = new System.Drawing.Size(75, 30);
            this.uBtnApprove.TabIndex = 1;
            this.uBtnApprove.Text = "Approve";
            this.uBtnApprove.Click += new System.EventHandler(this.uBtnApprove_Click);
            // 
            // uBtnReject
            // 
            appearance150.Image = Resources.Reject;
            this.uBtnReject.Appearance = appearance150;
            this.uBtnReject.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnReject.Location = new System.Drawing.Point(342, 0);
            this.uBtnReject.Name = "uBtnReject";
            this.uBtnReject.Size = new System.Drawing.Size(75, 30);
            this.uBtnReject.TabIndex = 2;
            this.uBtnReject.Text = "Reject";
            this.uBtnReject.Click += new System.EventHandler(this.uBtnReject_Click);
            // 
            // uBtnClose
            // 
            appearance151.Image = Resources.close;
            this.uBtnClose.Appearance = appearance151;
            this.uBtnClose.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnClose.Location = new System.Drawing.Point(417, 0);
            this.uBtnClose.Name = "uBtnClose";
            this.uBtnClose.Size = new System.Drawing.Size(75, 30);
            this.uBtnClose.TabIndex = 3;
            this.uBtnClose.Text = "Close";
            // 
            // BrandDistributorshipApprovalRequestEditorForm
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(7F, 14F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(500, 540);
            this.Controls.Add(this.uTabCtrlDistributorship);
            this.Controls.Add(this.uPanelBottom);
            this.Controls.Add(this.ultraPanel1);
            this.Name = "BrandDistributorshipApprovalRequestEditorForm";
            this.Text = "Approve/Reject Distributorship (Brand)";
            this.Load += new System.EventHandler(this.BrandDistributorshipApprovalRequestEditorForm_Load);
            this.Controls.SetChildIndex(this.ultraPanel1, 0);
            this.Controls.SetChildIndex(this.uPanelBottom, 0);
            this.Controls.SetChildIndex(this.uTabCtrlDistributorship, 0);
            this.uTabPageCtrlBasicInfo.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox3)).EndInit();
            this.ultraGroupBox3.ResumeLayout(false);
            this.ultraGroupBox3.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbCompany)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uChkIsReinstatement)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPANNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtNearestDistributorsDistance)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtNearestDistributorsName)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptExistingNetworkEffect)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptExistingDistributorOfEvsaroSeeds)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtJunior)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtSenior)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtGIC)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtOrganizationName)).EndInit();
            this.uTabPageCtrlBusinessInfo.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox1)).EndInit();
            this.ultraGroupBox1.ResumeLayout(false);
            this.ultraGroupBox1.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uOptGSTCertificateSignedAndStamped)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptGSTCertificateTalliesWithIDProof)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptPANSignedAndStamped)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptPANTalliesWithIDProof)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptAddressProofSignedAndStamped)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptAddressProofTalliesWIthPAN)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptAddressProofTalliesWithIDProof)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptAddressProofType)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptIDProofSignedAndStamped)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptIDProofTalliesWIthPAN)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptIDProofType)).EndInit();
            this.uTabPageCtrlCompanyInfo1.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox2)).EndInit();
            this.ultraGroupBox2.ResumeLayout(false);
            this.ultraGroupBox2.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtSecurityDepositeAmount)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSecurityDepositeCollected)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptBankStatementSignedAndStamped)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptBankStatementSignificantTransaction)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptBankStatementForLast3Months)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptBankStatementTalliesWithIDProof)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptPesticideLicenseSignedAndStamped)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptPesticideLicenseRenewalAppCollected)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptIsPesticideLicenseValidFromDate)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptPesticideLicenseTalliesWithIDProof)).EndInit();
            this.uTabPageCtrlCompanyInfo2.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox23)).EndInit();
            this.ultraGroupBox23.ResumeLayout(false);
            this.ultraGroupBox23.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtSELRADEXBankNameOfBlankCheque)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSELRADEXBlankChequeIsNoCrossed)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSELRADEXBlankChequeContainsNoDate)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSELRADEXBlankChequeValidSignature)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSELRADEXBlankChequeNonCooperativeBank)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSELRADEXBlankCheque3Leaf)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSELRADEXRepresentativeSignatureOnPage6)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSELRADEXRepresentativePhotographOnPage1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSELRADEXRepresentativeSignatureOnPage1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSELRADEXFilledupPage3MandetoryFields)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSELRADEXFilledupPage6MandetoryFields)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSELRADEXFilledupPage2MandetoryFields)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSELRADEXFilledupPage4MandetoryFields)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSELRADEXFilledupPage1MandetoryFields)).EndInit();
            this.uTabPageCtrlCompanyInfo3.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox22)).EndInit();
            this.ultraGroupBox22.ResumeLayout(false);
            this.ultraGroupBox22.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtELVOVELBankNameOfBlankCheque)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELBlankChequeIsNoCrossed)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELBlankChequeContainsNoDate)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELBlankChequeValidSignature)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELBlankChequeNonCooperativeBank)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELBlankCheque3Leaf)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELRepresentativeSignatureOnPage6)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELRepresentativePhotographOnPage1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELRepresentativeSignatureOnPage1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELFilledupPage3MandetoryFields)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELFilledupPage6MandetoryFields)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELFilledupPage2MandetoryFields)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELFilledupPage4MandetoryFields)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELFilledupPage1MandetoryFields)).EndInit();
            this.uTabPageCtrlCompanyInfo4.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox19)).EndInit();
            this.ultraGroupBox19.ResumeLayout(false);
            this.ultraGroupBox19.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtVerifierJustification)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtRequesterJustification)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtApprovedCreditLimit)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtRequiredCreditLimit)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtProposedBusinessVolume)).EndInit();
            this.uPanelBottom.ClientArea.ResumeLayout(false);
            this.uPanelBottom.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.uTabCtrlDistributorship)).EndInit();
            this.uTabCtrlDistributorship.ResumeLayout(false);
            this.ultraPanel1.ClientArea.ResumeLayout(false);
            this.ultraPanel1.ResumeLayout(false);
            this.ResumeLayout(false);

        }

        #endregion

        /// <summary>
        /// The first tab page is the only one placed at (0,0); the other pages start at
        /// (-10000,-10000), off-screen, until the tab control brings the selected page into view.
        /// </summary>
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl uTabPageCtrlBasicInfo;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox3;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl uTabPageCtrlBusinessInfo;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox1;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl uTabPageCtrlCompanyInfo1;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox2;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl uTabPageCtrlCompanyInfo2;
        /// <summary>
        /// Action bar docked at the bottom, below uPanelBottom. SetChildIndex moves the tab
        /// control, uPanelBottom and this panel each to index 0 in turn, so this panel ends at
        /// index 2 and is docked first. That gives it y=506 to 536 in the 540-high client area,
        /// puts uPanelBottom at 476 to 506, and lets the tab control fill down to 476.
        /// </summary>
        private Infragistics.Win.Misc.UltraPanel ultraPanel1;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtJunior;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtSenior;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtGIC;
        private Infragistics.Win.Misc.UltraLabel ultraLabel9;
        /// <summary>
        /// Shown beside the "Party Name:" label; like the other basic-info text boxes, it is
        /// read-only, so only code can fill it.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtOrganizationName;
        private Infragistics.Win.Misc.UltraLabel ultraLabel6;
        private Infragistics.Win.Misc.UltraLabel ultraLabel5;
        private Infragistics.Win.Misc.UltraLabel ultraLabel7;
        private Infragistics.Win.Misc.UltraLabel ultraLabel13;
        private Infragistics.Win.Misc.UltraLabel ultraLabel17;
        private Infragistics.Win.Misc.UltraLabel ultraLabel15;
        private Infragistics.Win.Misc.UltraLabel ultraLabel16;
        private Infragistics.Win.Misc.UltraLabel ultraLabel19;
        private Infragistics.Win.Misc.UltraLabel ultraLabel18;
        private Infragistics.Win.Misc.UltraLabel ultraLabel10;
        /// <summary>
        /// Read-only, with TabIndex 1, placed between the party name and the Group Incharge box.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPANNo;
        /// <summary>
        /// Each "View File" label, this one included, is blue, underlined and shows a hand cursor,
        /// and sends Click to ulblViewImage_Click. Its Tag ("ID_PROOF" here; others use "PAN",
        /// "BANK_STATEMENT", "ELVOVEL_FULL_FORM" and so on) is the only setting that differs
        /// between them, so a changed Tag changes what the shared handler sees.
        /// </summary>
        private Infragistics.Win.Misc.UltraLabel ulblIDProofView;
        /// <summary>
        /// Docked left in ultraPanel1, while Approve, Reject and Close are docked right in that
        /// order. That puts Approve at x=267, Reject at 342 and Close at 417 across the 492-wide
        /// panel.
        /// </summary>
        private Infragistics.Win.Misc.UltraButton uBtnViewDetails;
        private Infragistics.Win.Misc.UltraButton uBtnApprove;
        private Infragistics.Win.Misc.UltraButton uBtnReject;
        private Infragistics.Win.Misc.UltraButton uBtnClose;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtNearestDistributorsDistance;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtNearestDistributorsName;
        /// <summary>
        /// Its items carry the strings "Yes" and "No" as both DataValue and DisplayText, so code
        /// reading the selected value gets those strings, not a bool.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptExistingNetworkEffect;
        /// <summary>
        /// The only option set created with Enabled = false, so the user cannot change it even
        /// though its items match the other Yes/No sets.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptExistingDistributorOfEvsaroSeeds;
        private Infragistics.Win.Misc.UltraLabel ultraLabel158;
        private Infragistics.Win.Misc.UltraLabel ultraLabel156;
        private Infragistics.Win.Misc.UltraLabel ultraLabel155;
        private Infragistics.Win.Misc.UltraLabel ulblExistingDistributorOfEvsaroSeeds;
        private Infragistics.Win.Misc.UltraLabel ultraLabel118;
        private Infragistics.Win.Misc.UltraLabel ultraLabel119;
        private Infragistics.Win.Misc.UltraLabel ultraLabel116;
        private Infragistics.Win.Misc.UltraLabel ultraLabel115;
        private Infragistics.Win.Misc.UltraLabel ultraLabel113;
        private Infragistics.Win.Misc.UltraLabel ultraLabel112;
        private Infragistics.Win.Misc.UltraLabel ultraLabel111;
        private Infragistics.Win.Misc.UltraLabel ultraLabel138;
        private Infragistics.Win.Misc.UltraLabel ultraLabel136;
        private Infragistics.Win.Misc.UltraLabel ultraLabel137;
        private Infragistics.Win.Misc.UltraLabel ultraLabel134;
        private Infragistics.Win.Misc.UltraLabel ultraLabel133;
        private Infragistics.Win.Misc.UltraLabel ultraLabel123;
        private Infragistics.Win.Misc.UltraLabel ultraLabel121;
        private Infragistics.Win.Misc.UltraLabel ultraLabel120;
        private Infragistics.Win.Misc.UltraLabel ultraLabel31;
        private Infragistics.Win.Misc.UltraLabel ultraLabel110;
        private Infragistics.Win.Misc.UltraLabel ultraLabel125;
        private Infragistics.Win.Misc.UltraLabel ultraLabel126;
        private Infragistics.Win.Misc.UltraLabel ultraLabel131;
        private Infragistics.Win.Misc.UltraLabel ultraLabel132;
        private Infragistics.Win.Misc.UltraLabel ultraLabel130;
        private Infragistics.Win.Misc.UltraLabel ultraLabel128;
        private Infragistics.Win.Misc.UltraLabel ultraLabel127;
        /// <summary>
        /// Holds the page-navigation buttons, each docked left in order First, Previous, Next,
        /// Last. Their widths 75, 80, 75 and 76 give the x positions 0, 75, 155 and 230.
        /// </summary>
        private Infragistics.Win.Misc.UltraPanel uPanelBottom;
        private Infragistics.Win.Misc.UltraButton uBtnLast;
        private Infragistics.Win.Misc.UltraButton uBtnNext;
        private Infragistics.Win.Misc.UltraButton uBtnPrevious;
        private Infragistics.Win.Misc.UltraButton uBtnFirst;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptGSTCertificateTalliesWithIDProof;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptPANTalliesWithIDProof;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptAddressProofTalliesWithIDProof;
        /// <summary>
        /// Offers only "Aadhar Card" and "Passport", while uOptIDProofType adds "Driving License"
        /// as a third item; code that maps stored values to items must match these exact strings.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptAddressProofType;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptIDProofTalliesWIthPAN;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptIDProofType;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptGSTCertificateSignedAndStamped;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptPANSignedAndStamped;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptAddressProofSignedAndStamped;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptAddressProofTalliesWIthPAN;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptIDProofSignedAndStamped;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl uTabPageCtrlCompanyInfo3;
        /// <summary>
        /// Group box on the SELRADEX page. It holds the same set of checks as ultraGroupBox22 on
        /// the ELVOVEL page, but the coordinates differ slightly, so a layout change has to be made
        /// on both pages by hand.
        /// </summary>
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox23;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl uTabPageCtrlCompanyInfo4;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox19;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox22;
        private Infragistics.Win.Misc.UltraLabel ultraLabel149;
        private Infragistics.Win.Misc.UltraLabel ultraLabel148;
        private Infragistics.Win.Misc.UltraLabel ultraLabel146;
        private Infragistics.Win.Misc.UltraLabel ultraLabel141;
        private Infragistics.Win.Misc.UltraLabel ultraLabel140;
        private Infragistics.Win.Misc.UltraLabel ultraLabel139;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptSELRADEXRepresentativeSignatureOnPage6;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptSELRADEXRepresentativePhotographOnPage1;
        private Infragistics.Win.Misc.UltraLabel ultraLabel124;
        private Infragistics.Win.Misc.UltraLabel ultraLabel173;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptSELRADEXRepresentativeSignatureOnPage1;
        /// <summary>
        /// The five "filled up" option sets take TabIndex 0 to 4 in page order 1, 2, 3, 4, 6. Their
        /// labels give the counts 14, 4, 2, 6 and 4 mandatory fields; the code itself checks none
        /// of these counts.
        /// </summary>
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
        /// A read-only bank name for the blank cheques, given TabIndex 10 between the "3 cheques"
        /// and "cooperative bank" option sets.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtSELRADEXBankNameOfBlankCheque;
        private Infragistics.Win.Misc.UltraLabel ultraLabel182;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptSELRADEXBlankChequeIsNoCrossed;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptSELRADEXBlankChequeContainsNoDate;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptSELRADEXBlankChequeValidSignature;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptSELRADEXBlankChequeNonCooperativeBank;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptSELRADEXBlankCheque3Leaf;
        private Infragistics.Win.Misc.UltraLabel ultraLabel176;
        private Infragistics.Win.Misc.UltraLabel ultraLabel20;
        private Infragistics.Win.Misc.UltraLabel ultraLabel4;
        /// <summary>
        /// A label 451 wide and 1 high with an InsetSoft inner border, used as a divider line. It
        /// sits at y=391, above the complete-form link; ultraLabel4 draws the same line at y=201,
        /// above the cheque section.
        /// </summary>
        private Infragistics.Win.Misc.UltraLabel ublSeperator;
        private Infragistics.Win.Misc.UltraLabel ultraLabel23;
        private Infragistics.Win.Misc.UltraLabel ultraLabel22;
        private Infragistics.Win.Misc.UltraLabel ultraLabel21;
        private Infragistics.Win.Misc.UltraLabel ultraLabel184;
        private Infragistics.Win.Misc.UltraLabel ultraLabel183;
        private Infragistics.Win.Misc.UltraLabel ultraLabel177;
        /// <summary>
        /// The ELVOVEL counterpart of uTxtSELRADEXBankNameOfBlankCheque, also read-only.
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
        /// <summary>
        /// Read-only. The nearby label mentions a minimum amount, but no mask or limit is set on
        /// this editor.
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
        private Infragistics.Win.Misc.UltraLabel ultraLabel178;
        private Infragistics.Win.Misc.UltraLabel ultraLabel3;
        private Infragistics.Win.Misc.UltraLabel ultraLabel11;
        /// <summary>
        /// One of only two text editors on the form left editable. It is a plain text editor with
        /// no numeric mask, so whatever is typed arrives as text.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtApprovedCreditLimit;
        private Infragistics.Win.Misc.UltraLabel ultraLabel8;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtRequiredCreditLimit;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtProposedBusinessVolume;
        private Infragistics.Win.Misc.UltraLabel ultraLabel2;
        private Infragistics.Win.Misc.UltraLabel ultraLabel1;
        /// <summary>
        /// Multiline and editable, shown under the "Approver Justification" label. Beside it,
        /// uTxtRequesterJustification has the same size and is read-only.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtVerifierJustification;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtRequesterJustification;
        /// <summary>
        /// Uses Wizard style and holds the six tabs, added in page order: BasicInfo,
        /// DocumentInfo-01, DocumentInfo-02, SELRADEX, ELVOVEL, CreditlimitInfo.
        /// ultraTabSharedControlsPage1 is assigned as its SharedControlsPage, and
        /// SelectedTabChanged goes to uTabCtrlDistributorship_SelectedTabChanged.
        /// </summary>
        private Infragistics.Win.UltraWinTabControl.UltraTabControl uTabCtrlDistributorship;
        private Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage ultraTabSharedControlsPage1;
        /// <summary>
        /// Created with Visible = false, so it only shows if code sets Visible.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraCheckEditor uChkIsReinstatement;
        /// <summary>
        /// Hidden, read-only and given no items here, so any list it shows must be filled by code.
        /// </summary>
        private Infragistics.Win.UltraWinEditors.UltraComboEditor uCmbCompany;
    }
}
