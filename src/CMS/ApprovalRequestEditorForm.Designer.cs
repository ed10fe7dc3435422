namespace CMS
{
	partial class ApprovalRequestEditorForm : BaseForm
	{
		/// <summary>
		/// Required designer variable.
		/// </summary>
		private System.ComponentModel.IContainer components = null;
        private Infragistics.Win.Misc.UltraPanel uPanelBottom;
        private Infragistics.Win.Misc.UltraButton uBtnLast;
        private Infragistics.Win.Misc.UltraButton uBtnClose;
        private Infragistics.Win.Misc.UltraButton uBtnFirst;
        private Infragistics.Win.Misc.UltraButton uBtnPrevious;
        private Infragistics.Win.Misc.UltraButton uBtnNext;
		private Infragistics.Win.Misc.UltraPanel panelBody;
		private Infragistics.Win.Misc.UltraButton uBtnReject;
		private Infragistics.Win.UltraWinTabControl.UltraTabControl uTabControlDistributorship;
		private Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage ultraTabSharedControlsPage1;
		private Infragistics.Win.UltraWinTabControl.UltraTabPageControl ultraTabPageControl10;
		private Infragistics.Win.Misc.UltraLabel ultraLabel110;
		private Infragistics.Win.UltraWinTabControl.UltraTabPageControl ultraTabPageControl11;
		private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox18;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptIDProofType;
		private Infragistics.Win.Misc.UltraLabel ultraLabel111;
		private Infragistics.Win.Misc.UltraLabel ultraLabel113;
		private Infragistics.Win.Misc.UltraLabel ultraLabel112;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptPANSignedAndStamped;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptIDProofSignedAndStamped;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptAddressProofSignedAndStamped;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptAddressProofTalliesWIthPAN;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptAddressProofTalliesWithIDProof;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptPANTalliesWithIDProof;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptIDProofTalliesWIthPAN;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptAddressProofType;
		private Infragistics.Win.Misc.UltraLabel ultraLabel118;
		private Infragistics.Win.Misc.UltraLabel ultraLabel123;
		private Infragistics.Win.Misc.UltraLabel ultraLabel119;
		private Infragistics.Win.Misc.UltraLabel ultraLabel116;
		private Infragistics.Win.Misc.UltraLabel ultraLabel121;
		private Infragistics.Win.Misc.UltraLabel ultraLabel115;
		private Infragistics.Win.Misc.UltraLabel ultraLabel120;
		private Infragistics.Win.Misc.UltraLabel ultraLabel125;
		private Infragistics.Win.Misc.UltraLabel ultraLabel126;
		private Infragistics.Win.Misc.UltraLabel ultraLabel131;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptGSTCertificateSignedAndStamped;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptGSTCertificateTalliesWithIDProof;
		private Infragistics.Win.Misc.UltraLabel ultraLabel130;
		private Infragistics.Win.Misc.UltraLabel ultraLabel128;
		private Infragistics.Win.Misc.UltraLabel ultraLabel127;
		private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox19;
		private Infragistics.Win.Misc.UltraLabel ultraLabel132;
		private Infragistics.Win.Misc.UltraLabel ultraLabel151;
		private Infragistics.Win.Misc.UltraLabel ultraLabel142;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptBlankChequeIsNoCrossed;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptBlankChequeContainsNoDate;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptBankStatementSignedAndStamped;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptBlankChequeValidSignature;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptBankStatementSignificantTransaction;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptBlankChequeNonCooperativeBank;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptBankStatementForLast3Months;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptBlankCheque3Leaf;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptBankStatementTalliesWithIDProof;
		private Infragistics.Win.Misc.UltraLabel ultraLabel149;
		private Infragistics.Win.Misc.UltraLabel ultraLabel148;
		private Infragistics.Win.Misc.UltraLabel ultraLabel145;
		private Infragistics.Win.Misc.UltraLabel ultraLabel146;
		private Infragistics.Win.Misc.UltraLabel ultraLabel147;
		private Infragistics.Win.Misc.UltraLabel ultraLabel141;
		private Infragistics.Win.Misc.UltraLabel ultraLabel157;
		private Infragistics.Win.Misc.UltraLabel ultraLabel140;
		private Infragistics.Win.Misc.UltraLabel ultraLabel159;
		private Infragistics.Win.Misc.UltraLabel ultraLabel150;
		private Infragistics.Win.Misc.UltraLabel ultraLabel139;
		private Infragistics.Win.Misc.UltraLabel ultraLabel164;
		private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtSecurityDepositeAmount;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptSecurityDepositeCollected;
		private Infragistics.Win.Misc.UltraLabel ultraLabel154;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptExistingDistributorOfSELRADEX;
		private Infragistics.Win.Misc.UltraLabel ulblExistingDistributorOfSELRADEX;
		private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtNearestDistributorsDistance;
		private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtNearestDistributorsName;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptExistingNetworkEffect;
		private Infragistics.Win.Misc.UltraLabel ultraLabel158;
		private Infragistics.Win.Misc.UltraLabel ultraLabel156;
		private Infragistics.Win.Misc.UltraLabel ultraLabel155;
		private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtRequiredCreditLimit;
		private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtProposedBusinessVolume;
		private Infragistics.Win.Misc.UltraLabel ultraLabel162;
		private Infragistics.Win.Misc.UltraLabel ultraLabel161;
		private Infragistics.Win.Misc.UltraButton uBtnApprove;
		private Infragistics.Win.Misc.UltraLabel ultraLabel144;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptRepresentativeSignatureOnPage1;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptFilledupPage3MandetoryFields;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptFilledupPage6MandetoryFields;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptFilledupPage2MandetoryFields;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptFilledupPage4MandetoryFields;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptFilledupPage1MandetoryFields;
		private Infragistics.Win.Misc.UltraLabel ultraLabel171;
		private Infragistics.Win.Misc.UltraLabel ultraLabel168;
		private Infragistics.Win.Misc.UltraLabel ultraLabel170;
		private Infragistics.Win.Misc.UltraLabel ultraLabel167;
		private Infragistics.Win.Misc.UltraLabel ultraLabel169;
		private Infragistics.Win.Misc.UltraLabel ultraLabel166;
		private Infragistics.Win.Misc.UltraLabel ultraLabel172;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptRepresentativeSignatureOnPage6;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptRepresentativePhotographOnPage1;
		private Infragistics.Win.Misc.UltraLabel ultraLabel124;
		private Infragistics.Win.Misc.UltraLabel ultraLabel173;
		private Infragistics.Win.Misc.UltraLabel ultraLabel5;
		private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtOrganizationName;
		private Infragistics.Win.Misc.UltraLabel ultraLabel1;
		private Infragistics.Win.Misc.UltraLabel ultraLabel4;
		private Infragistics.Win.Misc.UltraLabel ultraLabel3;
		private Infragistics.Win.Misc.UltraLabel ultraLabel2;
		private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtJunior;
		private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtSenior;
		private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtGIC;
		private Infragistics.Win.Misc.UltraLabel ultraLabel7;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptSeedsLicenseRenewalApplied;
		private Infragistics.Win.Misc.UltraLabel ultraLabel6;
		private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtApprovedCreditLimit;
		private Infragistics.Win.Misc.UltraLabel ultraLabel8;
		private Infragistics.Win.Misc.UltraLabel ultraLabel9;
		private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtBankNameOfBlankCheque;
		private Infragistics.Win.Misc.UltraLabel ulblImage;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptSeedLicenseSignedAndStamped;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptSeedLicenseRenewalAppCollected;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptIsSeedLicenseValidFromDate;
		private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptSeedLicenseTalliesWithIDProof;
		private Infragistics.Win.Misc.UltraLabel ultraLabel138;
		private Infragistics.Win.Misc.UltraLabel ultraLabel136;
		private Infragistics.Win.Misc.UltraLabel ultraLabel137;
		private Infragistics.Win.Misc.UltraLabel ultraLabel134;
		private Infragistics.Win.Misc.UltraLabel ultraLabel133;
		private Infragistics.Win.Misc.UltraLabel ultraLabel10;
		private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtVerifierJustification;
		private Infragistics.Win.Misc.UltraLabel ultraLabel12;
		private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtRequesterJustification;
		private Infragistics.Win.Misc.UltraLabel ultraLabel11;

		/// <summary>
		/// Clean up any resources being used.
		/// </summary>
		/// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
		protected override void Dispose(bool disposing)
		{
			if (disposing && (components != null))
			{
				components.Dispose();
			}
			base.Dispose(disposing);
		}

		#region Windows Form Designer generated code
		/// <summary>
		/// Required method for Designer support - do not modify
		/// the contents of this method with the code editor.
		/// </summary>
		private void InitializeComponent()
		{
			Infragistics.Win.ValueListItem valueListItem9 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.ValueListItem valueListItem10 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.ValueListItem valueListItem11 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.ValueListItem valueListItem12 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.ValueListItem valueListItem13 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.ValueListItem valueListItem14 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.ValueListItem valueListItem15 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.ValueListItem valueListItem16 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.Appearance appearance = new Infragistics.Win.Appearance();
			Infragistics.Win.Appearance appearance25 = new Infragistics.Win.Appearance();
			Infragistics.Win.Appearance appearance26 = new Infragistics.Win.Appearance();
			Infragistics.Win.ValueListItem valueListItem17 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.ValueListItem valueListItem18 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.Appearance appearance27 = new Infragistics.Win.Appearance();
			Infragistics.Win.ValueListItem valueListItem19 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.ValueListItem valueListItem20 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.ValueListItem valueListItem21 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.ValueListItem valueListItem22 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.ValueListItem valueListItem23 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.ValueListItem valueListItem24 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.ValueListItem valueListItem25 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.ValueListItem valueListItem26 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.ValueListItem valueListItem27 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.ValueListItem valueListItem28 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.ValueListItem valueListItem29 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.ValueListItem valueListItem30 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.ValueListItem valueListItem31 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.ValueListItem valueListItem32 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.ValueListItem valueListItem33 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.ValueListItem valueListItem34 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.ValueListItem valueListItem35 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.ValueListItem valueListItem36 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.ValueListItem valueListItem37 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.ValueListItem valueListItem38 = new Infragistics.Win.ValueListItem();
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
			Infragistics.Win.ValueListItem valueListItem80 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.ValueListItem valueListItem81 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.Appearance appearance28 = new Infragistics.Win.Appearance();
			Infragistics.Win.Appearance appearance29 = new Infragistics.Win.Appearance();
			Infragistics.Win.ValueListItem valueListItem82 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.ValueListItem valueListItem83 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.ValueListItem valueListItem84 = new Infragistics.Win.ValueListItem();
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
			Infragistics.Win.ValueListItem valueListItem105 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.ValueListItem valueListItem106 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.ValueListItem valueListItem107 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.ValueListItem valueListItem108 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.ValueListItem valueListItem109 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.ValueListItem valueListItem110 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.ValueListItem valueListItem111 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.ValueListItem valueListItem112 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.ValueListItem valueListItem113 = new Infragistics.Win.ValueListItem();
			Infragistics.Win.Appearance appearance30 = new Infragistics.Win.Appearance();
			Infragistics.Win.Appearance appearance31 = new Infragistics.Win.Appearance();
			Infragistics.Win.Appearance appearance32 = new Infragistics.Win.Appearance();
			Infragistics.Win.Appearance appearance33 = new Infragistics.Win.Appearance();
			Infragistics.Win.Appearance appearance34 = new Infragistics.Win.Appearance();
			Infragistics.Win.Appearance appearance35 = new Infragistics.Win.Appearance();
			Infragistics.Win.Appearance appearance36 = new Infragistics.Win.Appearance();
			Infragistics.Win.UltraWinTabControl.UltraTab ultraTab1 = new Infragistics.Win.UltraWinTabControl.UltraTab();
			Infragistics.Win.UltraWinTabControl.UltraTab ultraTab2 = new Infragistics.Win.UltraWinTabControl.UltraTab();
			this.ultraTabPageControl10 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
			this.ultraGroupBox18 = new Infragistics.Win.Misc.UltraGroupBox();
			this.ultraLabel10 = new Infragistics.Win.Misc.UltraLabel();
			this.uOptSeedLicenseSignedAndStamped = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
			this.uOptSeedLicenseRenewalAppCollected = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
			this.uOptIsSeedLicenseValidFromDate = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
			this.uOptSeedLicenseTalliesWithIDProof = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
			this.ultraLabel138 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel136 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel137 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel134 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel133 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel4 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel3 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel2 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel1 = new Infragistics.Win.Misc.UltraLabel();
			this.uTxtJunior = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
			this.uTxtSenior = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
			this.uTxtGIC = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
			this.uOptRepresentativeSignatureOnPage6 = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
			this.ultraLabel5 = new Infragistics.Win.Misc.UltraLabel();
			this.uTxtOrganizationName = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
			this.uOptRepresentativePhotographOnPage1 = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
			this.ultraLabel124 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel173 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel144 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel126 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel125 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel131 = new Infragistics.Win.Misc.UltraLabel();
			this.uOptPANSignedAndStamped = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
			this.uOptGSTCertificateSignedAndStamped = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
			this.uOptIDProofSignedAndStamped = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
			this.uOptRepresentativeSignatureOnPage1 = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
			this.uOptFilledupPage3MandetoryFields = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
			this.uOptAddressProofSignedAndStamped = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
			this.uOptFilledupPage6MandetoryFields = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
			this.uOptFilledupPage2MandetoryFields = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
			this.uOptAddressProofTalliesWIthPAN = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
			this.uOptFilledupPage4MandetoryFields = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
			this.uOptFilledupPage1MandetoryFields = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
			this.uOptAddressProofTalliesWithIDProof = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
			this.uOptPANTalliesWithIDProof = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
			this.uOptGSTCertificateTalliesWithIDProof = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
			this.uOptIDProofTalliesWIthPAN = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
			this.uOptAddressProofType = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
			this.uOptIDProofType = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
			this.ultraLabel171 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel168 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel118 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel123 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel130 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel113 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel170 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel167 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel119 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel169 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel166 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel116 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel121 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel128 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel112 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel115 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel120 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel127 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel111 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel110 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraTabPageControl11 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
			this.ultraGroupBox19 = new Infragistics.Win.Misc.UltraGroupBox();
			this.ulblImage = new Infragistics.Win.Misc.UltraLabel();
			this.uTxtBankNameOfBlankCheque = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
			this.uTxtApprovedCreditLimit = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
			this.ultraLabel8 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel7 = new Infragistics.Win.Misc.UltraLabel();
			this.uOptSeedsLicenseRenewalApplied = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
			this.ultraLabel6 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel172 = new Infragistics.Win.Misc.UltraLabel();
			this.uTxtRequiredCreditLimit = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
			this.uTxtNearestDistributorsDistance = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
			this.uTxtProposedBusinessVolume = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
			this.uTxtNearestDistributorsName = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
			this.uTxtSecurityDepositeAmount = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
			this.ultraLabel132 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel151 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel142 = new Infragistics.Win.Misc.UltraLabel();
			this.uOptExistingNetworkEffect = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
			this.uOptExistingDistributorOfSELRADEX = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
			this.uOptSecurityDepositeCollected = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
			this.uOptBlankChequeIsNoCrossed = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
			this.uOptBlankChequeContainsNoDate = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
			this.uOptBankStatementSignedAndStamped = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
			this.uOptBlankChequeValidSignature = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
			this.uOptBankStatementSignificantTransaction = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
			this.uOptBlankChequeNonCooperativeBank = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
			this.uOptBankStatementForLast3Months = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
			this.uOptBlankCheque3Leaf = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
			this.uOptBankStatementTalliesWithIDProof = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
			this.ultraLabel162 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel158 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel149 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel161 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel156 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel148 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel145 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel146 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel147 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel141 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel157 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel9 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel140 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel159 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel154 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel155 = new Infragistics.Win.Misc.UltraLabel();
			this.ulblExistingDistributorOfSELRADEX = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel150 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel139 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraLabel164 = new Infragistics.Win.Misc.UltraLabel();
			this.uPanelBottom = new Infragistics.Win.Misc.UltraPanel();
			this.uBtnApprove = new Infragistics.Win.Misc.UltraButton();
			this.uBtnLast = new Infragistics.Win.Misc.UltraButton();
			this.uBtnReject = new Infragistics.Win.Misc.UltraButton();
			this.uBtnNext = new Infragistics.Win.Misc.UltraButton();
			this.uBtnPrevious = new Infragistics.Win.Misc.UltraButton();
			this.uBtnFirst = new Infragistics.Win.Misc.UltraButton();
			this.uBtnClose = new Infragistics.Win.Misc.UltraButton();
			this.panelBody = new Infragistics.Win.Misc.UltraPanel();
			this.uTabControlDistributorship = new Infragistics.Win.UltraWinTabControl.UltraTabControl();
			this.ultraTabSharedControlsPage1 = new Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage();
			this.uTxtVerifierJustification = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
			this.ultraLabel12 = new Infragistics.Win.Misc.UltraLabel();
			this.uTxtRequesterJustification = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
			this.ultraLabel11 = new Infragistics.Win.Misc.UltraLabel();
			this.ultraTabPageControl10.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox18)).BeginInit();
			this.ultraGroupBox18.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.uOptSeedLicenseSignedAndStamped)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptSeedLicenseRenewalAppCollected)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptIsSeedLicenseValidFromDate)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptSeedLicenseTalliesWithIDProof)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uTxtJunior)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uTxtSenior)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uTxtGIC)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptRepresentativeSignatureOnPage6)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uTxtOrganizationName)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptRepresentativePhotographOnPage1)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptPANSignedAndStamped)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptGSTCertificateSignedAndStamped)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptIDProofSignedAndStamped)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptRepresentativeSignatureOnPage1)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptFilledupPage3MandetoryFields)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptAddressProofSignedAndStamped)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptFilledupPage6MandetoryFields)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptFilledupPage2MandetoryFields)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptAddressProofTalliesWIthPAN)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptFilledupPage4MandetoryFields)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptFilledupPage1MandetoryFields)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptAddressProofTalliesWithIDProof)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptPANTalliesWithIDProof)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptGSTCertificateTalliesWithIDProof)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptIDProofTalliesWIthPAN)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptAddressProofType)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptIDProofType)).BeginInit();
			this.ultraTabPageControl11.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox19)).BeginInit();
			this.ultraGroupBox19.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.uTxtBankNameOfBlankCheque)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uTxtApprovedCreditLimit)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptSeedsLicenseRenewalApplied)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uTxtRequiredCreditLimit)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uTxtNearestDistributorsDistance)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uTxtProposedBusinessVolume)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uTxtNearestDistributorsName)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uTxtSecurityDepositeAmount)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptExistingNetworkEffect)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptExistingDistributorOfSELRADEX)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptSecurityDepositeCollected)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptBlankChequeIsNoCrossed)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptBlankChequeContainsNoDate)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptBankStatementSignedAndStamped)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptBlankChequeValidSignature)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptBankStatementSignificantTransaction)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptBlankChequeNonCooperativeBank)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptBankStatementForLast3Months)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptBlankCheque3Leaf)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptBankStatementTalliesWithIDProof)).BeginInit();
			this.uPanelBottom.ClientArea.SuspendLayout();
			this.uPanelBottom.SuspendLayout();
			this.panelBody.ClientArea.SuspendLayout();
			this.panelBody.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.uTabControlDistributorship)).BeginInit();
			this.uTabControlDistributorship.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.uTxtVerifierJustification)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.uTxtRequesterJustification)).BeginInit();
			this.SuspendLayout();
			// 
			// ultraTabPageControl10
			// 
			this.ultraTabPageControl10.Controls.Add(this.ultraGroupBox18);
			this.ultraTabPageControl10.Controls.Add(this.ultraLabel110);
			this.ultraTabPageControl10.Location = new System.Drawing.Point(-10000, -10000);
			this.ultraTabPageControl10.Name = "ultraTabPageControl10";
			this.ultraTabPageControl10.Size = new System.Drawing.Size(951, 436);
			// 
			// ultraGroupBox18
			// 
			this.ultraGroupBox18.Controls.Add(this.ultraLabel10);
			this.ultraGroupBox18.Controls.Add(this.uOptSeedLicenseSignedAndStamped);
			this.ultraGroupBox18.Controls.Add(this.uOptSeedLicenseRenewalAppCollected);
			this.ultraGroupBox18.Controls.Add(this.uOptIsSeedLicenseValidFromDate);
			this.ultraGroupBox18.Controls.Add(this.uOptSeedLicenseTalliesWithIDProof);
			this.ultraGroupBox18.Controls.Add(this.ultraLabel138);
			this.ultraGroupBox18.Controls.Add(this.ultraLabel136);
			this.ultraGroupBox18.Controls.Add(this.ultraLabel137);
			this.ultraGroupBox18.Controls.Add(this.ultraLabel134);
			this.ultraGroupBox18.Controls.Add(this.ultraLabel133);
			this.ultraGroupBox18.Controls.Add(this.ultraLabel4);
			this.ultraGroupBox18.Controls.Add(this.ultraLabel3);
			this.ultraGroupBox18.Controls.Add(this.ultraLabel2);
			this.ultraGroupBox18.Controls.Add(this.ultraLabel1);
			this.ultraGroupBox18.Controls.Add(this.uTxtJunior);
			this.ultraGroupBox18.Controls.Add(this.uTxtSenior);
			this.ultraGroupBox18.Controls.Add(this.uTxtGIC);
			this.ultraGroupBox18.Controls.Add(this.uOptRepresentativeSignatureOnPage6);
			this.ultraGroupBox18.Controls.Add(this.ultraLabel5);
			this.ultraGroupBox18.Controls.Add(this.uTxtOrganizationName);
			this.ultraGroupBox18.Controls.Add(this.uOptRepresentativePhotographOnPage1);
			this.ultraGroupBox18.Controls.Add(this.ultraLabel124);
			this.ultraGroupBox18.Controls.Add(this.ultraLabel173);
			this.ultraGroupBox18.Controls.Add(this.ultraLabel144);
			this.ultraGroupBox18.Controls.Add(this.ultraLabel126);
			this.ultraGroupBox18.Controls.Add(this.ultraLabel125);
			this.ultraGroupBox18.Controls.Add(this.ultraLabel131);
			this.ultraGroupBox18.Controls.Add(this.uOptPANSignedAndStamped);
			this.ultraGroupBox18.Controls.Add(this.uOptGSTCertificateSignedAndStamped);
			this.ultraGroupBox18.Controls.Add(this.uOptIDProofSignedAndStamped);
			this.ultraGroupBox18.Controls.Add(this.uOptRepresentativeSignatureOnPage1);
			this.ultraGroupBox18.Controls.Add(this.uOptFilledupPage3MandetoryFields);
			this.ultraGroupBox18.Controls.Add(this.uOptAddressProofSignedAndStamped);
			this.ultraGroupBox18.Controls.Add(this.uOptFilledupPage6MandetoryFields);
			this.ultraGroupBox18.Controls.Add(this.uOptFilledupPage2MandetoryFields);
			this.ultraGroupBox18.Controls.Add(this.uOptAddressProofTalliesWIthPAN);
			this.ultraGroupBox18.Controls.Add(this.uOptFilledupPage4MandetoryFields);
			this.ultraGroupBox18.Controls.Add(this.uOptFilledupPage1MandetoryFields);
			this.ultraGroupBox18.Controls.Add(this.uOptAddressProofTalliesWithIDProof);
			this.ultraGroupBox18.Controls.Add(this.uOptPANTalliesWithIDProof);
			this.ultraGroupBox18.Controls.Add(this.uOptGSTCertificateTalliesWithIDProof);
			this.ultraGroupBox18.Controls.Add(this.uOptIDProofTalliesWIthPAN);
			this.ultraGroupBox18.Controls.Add(this.uOptAddressProofType);
			this.ultraGroupBox18.Controls.Add(this.uOptIDProofType);
			this.ultraGroupBox18.Controls.Add(this.ultraLabel171);
			this.ultraGroupBox18.Controls.Add(this.ultraLabel168);
			this.ultraGroupBox18.Controls.Add(this.ultraLabel118);
			this.ultraGroupBox18.Controls.Add(this.ultraLabel123);
			this.ultraGroupBox18.Controls.Add(this.ultraLabel130);
			this.ultraGroupBox18.Controls.Add(this.ultraLabel113);
			this.ultraGroupBox18.Controls.Add(this.ultraLabel170);
			this.ultraGroupBox18.Controls.Add(this.ultraLabel167);
			this.ultraGroupBox18.Controls.Add(this.ultraLabel119);
			this.ultraGroupBox18.Controls.Add(this.ultraLabel169);
			this.ultraGroupBox18.Controls.Add(this.ultraLabel166);
			this.ultraGroupBox18.Controls.Add(this.ultraLabel116);
			this.ultraGroupBox18.Controls.Add(this.ultraLabel121);
			this.ultraGroupBox18.Controls.Add(this.ultraLabel128);
			this.ultraGroupBox18.Controls.Add(this.ultraLabel112);
			this.ultraGroupBox18.Controls.Add(this.ultraLabel115);
			this.ultraGroupBox18.Controls.Add(this.ultraLabel120);
			this.ultraGroupBox18.Controls.Add(this.ultraLabel127);
			this.ultraGroupBox18.Controls.Add(this.ultraLabel111);
			this.ultraGroupBox18.Location = new System.Drawing.Point(4, 24);
			this.ultraGroupBox18.Name = "ultraGroupBox18";
			this.ultraGroupBox18.Size = new System.Drawing.Size(887, 404);
			this.ultraGroupBox18.TabIndex = 5;
			this.ultraGroupBox18.Text = "Checklist for Sales Team Member Opening Distributorship (1/2)";
			// 
			// ultraLabel10
			// 
			this.ultraLabel10.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid;
			this.ultraLabel10.Location = new System.Drawing.Point(420, 269);
			this.ultraLabel10.Name = "ultraLabel10";
			this.ultraLabel10.Size = new System.Drawing.Size(457, 2);
			this.ultraLabel10.TabIndex = 102;
			// 
			// uOptSeedLicenseSignedAndStamped
			// 
			this.uOptSeedLicenseSignedAndStamped.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem9.DataValue = "Yes";
			valueListItem9.DisplayText = "Yes";
			valueListItem10.DataValue = "No";
			valueListItem10.DisplayText = "No";
			this.uOptSeedLicenseSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem9,
            valueListItem10});
			this.uOptSeedLicenseSignedAndStamped.ItemSpacingHorizontal = 10;
			this.uOptSeedLicenseSignedAndStamped.Location = new System.Drawing.Point(789, 373);
			this.uOptSeedLicenseSignedAndStamped.Name = "uOptSeedLicenseSignedAndStamped";
			this.uOptSeedLicenseSignedAndStamped.Size = new System.Drawing.Size(90, 17);
			this.uOptSeedLicenseSignedAndStamped.TabIndex = 98;
			// 
			// uOptSeedLicenseRenewalAppCollected
			// 
			this.uOptSeedLicenseRenewalAppCollected.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem11.DataValue = "Yes";
			valueListItem11.DisplayText = "Yes";
			valueListItem12.DataValue = "No";
			valueListItem12.DisplayText = "No";
			this.uOptSeedLicenseRenewalAppCollected.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem11,
            valueListItem12});
			this.uOptSeedLicenseRenewalAppCollected.ItemSpacingHorizontal = 10;
			this.uOptSeedLicenseRenewalAppCollected.Location = new System.Drawing.Point(789, 347);
			this.uOptSeedLicenseRenewalAppCollected.Name = "uOptSeedLicenseRenewalAppCollected";
			this.uOptSeedLicenseRenewalAppCollected.Size = new System.Drawing.Size(90, 17);
			this.uOptSeedLicenseRenewalAppCollected.TabIndex = 99;
			// 
			// uOptIsSeedLicenseValidFromDate
			// 
			this.uOptIsSeedLicenseValidFromDate.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem13.DataValue = "Yes";
			valueListItem13.DisplayText = "Yes";
			valueListItem14.DataValue = "No";
			valueListItem14.DisplayText = "No";
			this.uOptIsSeedLicenseValidFromDate.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem13,
            valueListItem14});
			this.uOptIsSeedLicenseValidFromDate.ItemSpacingHorizontal = 10;
			this.uOptIsSeedLicenseValidFromDate.Location = new System.Drawing.Point(789, 322);
			this.uOptIsSeedLicenseValidFromDate.Name = "uOptIsSeedLicenseValidFromDate";
			this.uOptIsSeedLicenseValidFromDate.Size = new System.Drawing.Size(90, 17);
			this.uOptIsSeedLicenseValidFromDate.TabIndex = 100;
			// 
			// uOptSeedLicenseTalliesWithIDProof
			// 
			this.uOptSeedLicenseTalliesWithIDProof.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem15.DataValue = "Yes";
			valueListItem15.DisplayText = "Yes";
			valueListItem16.DataValue = "No";
			valueListItem16.DisplayText = "No";
			this.uOptSeedLicenseTalliesWithIDProof.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem15,
            valueListItem16});
			this.uOptSeedLicenseTalliesWithIDProof.ItemSpacingHorizontal = 10;
			this.uOptSeedLicenseTalliesWithIDProof.Location = new System.Drawing.Point(789, 300);
			this.uOptSeedLicenseTalliesWithIDProof.Name = "uOptSeedLicenseTalliesWithIDProof";
			this.uOptSeedLicenseTalliesWithIDProof.Size = new System.Drawing.Size(90, 17);
			this.uOptSeedLicenseTalliesWithIDProof.TabIndex = 101;
			// 
			// ultraLabel138
			// 
			this.ultraLabel138.AutoSize = true;
			this.ultraLabel138.Location = new System.Drawing.Point(436, 373);
			this.ultraLabel138.Name = "ultraLabel138";
			this.ultraLabel138.Size = new System.Drawing.Size(116, 16);
			this.ultraLabel138.TabIndex = 93;
			this.ultraLabel138.Text = "Signed and stamped";
			// 
			// ultraLabel136
			// 
			this.ultraLabel136.AutoSize = true;
			this.ultraLabel136.Location = new System.Drawing.Point(437, 348);
			this.ultraLabel136.Name = "ultraLabel136";
			this.ultraLabel136.Size = new System.Drawing.Size(318, 16);
			this.ultraLabel136.TabIndex = 94;
			this.ultraLabel136.Text = "If not, proof of application for renewal has been collected";
			// 
			// ultraLabel137
			// 
			this.ultraLabel137.AutoSize = true;
			this.ultraLabel137.Location = new System.Drawing.Point(436, 323);
			this.ultraLabel137.Name = "ultraLabel137";
			this.ultraLabel137.Size = new System.Drawing.Size(196, 16);
			this.ultraLabel137.TabIndex = 95;
			this.ultraLabel137.Text = "License is valid on the date of form";
			// 
			// ultraLabel134
			// 
			this.ultraLabel134.AutoSize = true;
			this.ultraLabel134.Location = new System.Drawing.Point(436, 301);
			this.ultraLabel134.Name = "ultraLabel134";
			this.ultraLabel134.Size = new System.Drawing.Size(205, 16);
			this.ultraLabel134.TabIndex = 96;
			this.ultraLabel134.Text = "Name on license tallies with ID Proof";
			// 
			// ultraLabel133
			// 
			this.ultraLabel133.AutoSize = true;
			this.ultraLabel133.Location = new System.Drawing.Point(419, 278);
			this.ultraLabel133.Name = "ultraLabel133";
			this.ultraLabel133.Size = new System.Drawing.Size(160, 16);
			this.ultraLabel133.TabIndex = 97;
			this.ultraLabel133.Text = "Signed copy of Seed License";
			// 
			// ultraLabel4
			// 
			appearance.BackColor = System.Drawing.Color.Transparent;
			this.ultraLabel4.Appearance = appearance;
			this.ultraLabel4.AutoSize = true;
			this.ultraLabel4.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.ultraLabel4.Location = new System.Drawing.Point(7, 112);
			this.ultraLabel4.Name = "ultraLabel4";
			this.ultraLabel4.Size = new System.Drawing.Size(42, 16);
			this.ultraLabel4.TabIndex = 6;
			this.ultraLabel4.Text = "Junior: ";
			// 
			// ultraLabel3
			// 
			appearance25.BackColor = System.Drawing.Color.Transparent;
			this.ultraLabel3.Appearance = appearance25;
			this.ultraLabel3.AutoSize = true;
			this.ultraLabel3.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.ultraLabel3.Location = new System.Drawing.Point(7, 83);
			this.ultraLabel3.Name = "ultraLabel3";
			this.ultraLabel3.Size = new System.Drawing.Size(43, 16);
			this.ultraLabel3.TabIndex = 6;
			this.ultraLabel3.Text = "Senior: ";
			// 
			// ultraLabel2
			// 
			appearance26.BackColor = System.Drawing.Color.Transparent;
			this.ultraLabel2.Appearance = appearance26;
			this.ultraLabel2.AutoSize = true;
			this.ultraLabel2.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.ultraLabel2.Location = new System.Drawing.Point(7, 54);
			this.ultraLabel2.Name = "ultraLabel2";
			this.ultraLabel2.Size = new System.Drawing.Size(94, 16);
			this.ultraLabel2.TabIndex = 6;
			this.ultraLabel2.Text = "Group Incharge: ";
			// 
			// ultraLabel1
			// 
			this.ultraLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid;
			this.ultraLabel1.Location = new System.Drawing.Point(7, 322);
			this.ultraLabel1.Name = "ultraLabel1";
			this.ultraLabel1.Size = new System.Drawing.Size(397, 2);
			this.ultraLabel1.TabIndex = 87;
			// 
			// uTxtJunior
			// 
			this.uTxtJunior.Location = new System.Drawing.Point(107, 108);
			this.uTxtJunior.Name = "uTxtJunior";
			this.uTxtJunior.ReadOnly = true;
			this.uTxtJunior.Size = new System.Drawing.Size(286, 23);
			this.uTxtJunior.TabIndex = 7;
			// 
			// uTxtSenior
			// 
			this.uTxtSenior.Location = new System.Drawing.Point(107, 79);
			this.uTxtSenior.Name = "uTxtSenior";
			this.uTxtSenior.ReadOnly = true;
			this.uTxtSenior.Size = new System.Drawing.Size(286, 23);
			this.uTxtSenior.TabIndex = 7;
			// 
			// uTxtGIC
			// 
			this.uTxtGIC.Location = new System.Drawing.Point(107, 50);
			this.uTxtGIC.Name = "uTxtGIC";
			this.uTxtGIC.ReadOnly = true;
			this.uTxtGIC.Size = new System.Drawing.Size(286, 23);
			this.uTxtGIC.TabIndex = 7;
			// 
			// uOptRepresentativeSignatureOnPage6
			// 
			this.uOptRepresentativeSignatureOnPage6.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem17.DataValue = "Yes";
			valueListItem17.DisplayText = "Yes";
			valueListItem18.DataValue = "No";
			valueListItem18.DisplayText = "No";
			this.uOptRepresentativeSignatureOnPage6.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem17,
            valueListItem18});
			this.uOptRepresentativeSignatureOnPage6.ItemSpacingHorizontal = 10;
			this.uOptRepresentativeSignatureOnPage6.Location = new System.Drawing.Point(303, 300);
			this.uOptRepresentativeSignatureOnPage6.Name = "uOptRepresentativeSignatureOnPage6";
			this.uOptRepresentativeSignatureOnPage6.Size = new System.Drawing.Size(90, 17);
			this.uOptRepresentativeSignatureOnPage6.TabIndex = 85;
			// 
			// ultraLabel5
			// 
			appearance27.BackColor = System.Drawing.Color.Transparent;
			this.ultraLabel5.Appearance = appearance27;
			this.ultraLabel5.AutoSize = true;
			this.ultraLabel5.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.ultraLabel5.Location = new System.Drawing.Point(7, 25);
			this.ultraLabel5.Name = "ultraLabel5";
			this.ultraLabel5.Size = new System.Drawing.Size(72, 16);
			this.ultraLabel5.TabIndex = 4;
			this.ultraLabel5.Text = "Party Name: ";
			// 
			// uTxtOrganizationName
			// 
			this.uTxtOrganizationName.Location = new System.Drawing.Point(107, 21);
			this.uTxtOrganizationName.Name = "uTxtOrganizationName";
			this.uTxtOrganizationName.ReadOnly = true;
			this.uTxtOrganizationName.Size = new System.Drawing.Size(286, 23);
			this.uTxtOrganizationName.TabIndex = 5;
			// 
			// uOptRepresentativePhotographOnPage1
			// 
			this.uOptRepresentativePhotographOnPage1.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem19.DataValue = "Yes";
			valueListItem19.DisplayText = "Yes";
			valueListItem20.DataValue = "No";
			valueListItem20.DisplayText = "No";
			this.uOptRepresentativePhotographOnPage1.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem19,
            valueListItem20});
			this.uOptRepresentativePhotographOnPage1.ItemSpacingHorizontal = 10;
			this.uOptRepresentativePhotographOnPage1.Location = new System.Drawing.Point(303, 277);
			this.uOptRepresentativePhotographOnPage1.Name = "uOptRepresentativePhotographOnPage1";
			this.uOptRepresentativePhotographOnPage1.Size = new System.Drawing.Size(90, 17);
			this.uOptRepresentativePhotographOnPage1.TabIndex = 86;
			// 
			// ultraLabel124
			// 
			this.ultraLabel124.AutoSize = true;
			this.ultraLabel124.Location = new System.Drawing.Point(7, 300);
			this.ultraLabel124.Name = "ultraLabel124";
			this.ultraLabel124.Size = new System.Drawing.Size(249, 16);
			this.ultraLabel124.TabIndex = 83;
			this.ultraLabel124.Text = "Signature of representative added on Page 6";
			// 
			// ultraLabel173
			// 
			this.ultraLabel173.AutoSize = true;
			this.ultraLabel173.Location = new System.Drawing.Point(7, 278);
			this.ultraLabel173.Name = "ultraLabel173";
			this.ultraLabel173.Size = new System.Drawing.Size(262, 16);
			this.ultraLabel173.TabIndex = 84;
			this.ultraLabel173.Text = "Photograph of representative afﬁxed on Page 1";
			// 
			// ultraLabel144
			// 
			this.ultraLabel144.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid;
			this.ultraLabel144.Location = new System.Drawing.Point(418, 110);
			this.ultraLabel144.Name = "ultraLabel144";
			this.ultraLabel144.Size = new System.Drawing.Size(457, 2);
			this.ultraLabel144.TabIndex = 82;
			// 
			// ultraLabel126
			// 
			this.ultraLabel126.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid;
			this.ultraLabel126.Location = new System.Drawing.Point(411, 21);
			this.ultraLabel126.Name = "ultraLabel126";
			this.ultraLabel126.Size = new System.Drawing.Size(2, 372);
			this.ultraLabel126.TabIndex = 81;
			// 
			// ultraLabel125
			// 
			this.ultraLabel125.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid;
			this.ultraLabel125.Location = new System.Drawing.Point(7, 137);
			this.ultraLabel125.Name = "ultraLabel125";
			this.ultraLabel125.Size = new System.Drawing.Size(399, 2);
			this.ultraLabel125.TabIndex = 80;
			// 
			// ultraLabel131
			// 
			this.ultraLabel131.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid;
			this.ultraLabel131.Location = new System.Drawing.Point(418, 190);
			this.ultraLabel131.Name = "ultraLabel131";
			this.ultraLabel131.Size = new System.Drawing.Size(459, 2);
			this.ultraLabel131.TabIndex = 80;
			// 
			// uOptPANSignedAndStamped
			// 
			this.uOptPANSignedAndStamped.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem21.DataValue = "Yes";
			valueListItem21.DisplayText = "Yes";
			valueListItem22.DataValue = "No";
			valueListItem22.DisplayText = "No";
			this.uOptPANSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem21,
            valueListItem22});
			this.uOptPANSignedAndStamped.ItemSpacingHorizontal = 10;
			this.uOptPANSignedAndStamped.Location = new System.Drawing.Point(789, 165);
			this.uOptPANSignedAndStamped.Name = "uOptPANSignedAndStamped";
			this.uOptPANSignedAndStamped.Size = new System.Drawing.Size(90, 17);
			this.uOptPANSignedAndStamped.TabIndex = 78;
			// 
			// uOptGSTCertificateSignedAndStamped
			// 
			this.uOptGSTCertificateSignedAndStamped.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem23.DataValue = "Yes";
			valueListItem23.DisplayText = "Yes";
			valueListItem24.DataValue = "No";
			valueListItem24.DisplayText = "No";
			this.uOptGSTCertificateSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem23,
            valueListItem24});
			this.uOptGSTCertificateSignedAndStamped.ItemSpacingHorizontal = 10;
			this.uOptGSTCertificateSignedAndStamped.Location = new System.Drawing.Point(789, 245);
			this.uOptGSTCertificateSignedAndStamped.Name = "uOptGSTCertificateSignedAndStamped";
			this.uOptGSTCertificateSignedAndStamped.Size = new System.Drawing.Size(90, 17);
			this.uOptGSTCertificateSignedAndStamped.TabIndex = 78;
			// 
			// uOptIDProofSignedAndStamped
			// 
			this.uOptIDProofSignedAndStamped.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem25.DataValue = "Yes";
			valueListItem25.DisplayText = "Yes";
			valueListItem26.DataValue = "No";
			valueListItem26.DisplayText = "No";
			this.uOptIDProofSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem25,
            valueListItem26});
			this.uOptIDProofSignedAndStamped.ItemSpacingHorizontal = 10;
			this.uOptIDProofSignedAndStamped.Location = new System.Drawing.Point(308, 378);
			this.uOptIDProofSignedAndStamped.Name = "uOptIDProofSignedAndStamped";
			this.uOptIDProofSignedAndStamped.Size = new System.Drawing.Size(90, 17);
			this.uOptIDProofSignedAndStamped.TabIndex = 78;
			// 
			// uOptRepresentativeSignatureOnPage1
			// 
			this.uOptRepresentativeSignatureOnPage1.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem27.DataValue = "Yes";
			valueListItem27.DisplayText = "Yes";
			valueListItem28.DataValue = "No";
			valueListItem28.DisplayText = "No";
			this.uOptRepresentativeSignatureOnPage1.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem27,
            valueListItem28});
			this.uOptRepresentativeSignatureOnPage1.ItemSpacingHorizontal = 10;
			this.uOptRepresentativeSignatureOnPage1.Location = new System.Drawing.Point(303, 258);
			this.uOptRepresentativeSignatureOnPage1.Name = "uOptRepresentativeSignatureOnPage1";
			this.uOptRepresentativeSignatureOnPage1.Size = new System.Drawing.Size(90, 17);
			this.uOptRepresentativeSignatureOnPage1.TabIndex = 78;
			// 
			// uOptFilledupPage3MandetoryFields
			// 
			this.uOptFilledupPage3MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem29.DataValue = "Yes";
			valueListItem29.DisplayText = "Yes";
			valueListItem30.DataValue = "No";
			valueListItem30.DisplayText = "No";
			this.uOptFilledupPage3MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem29,
            valueListItem30});
			this.uOptFilledupPage3MandetoryFields.ItemSpacingHorizontal = 10;
			this.uOptFilledupPage3MandetoryFields.Location = new System.Drawing.Point(303, 192);
			this.uOptFilledupPage3MandetoryFields.Name = "uOptFilledupPage3MandetoryFields";
			this.uOptFilledupPage3MandetoryFields.Size = new System.Drawing.Size(90, 17);
			this.uOptFilledupPage3MandetoryFields.TabIndex = 78;
			// 
			// uOptAddressProofSignedAndStamped
			// 
			this.uOptAddressProofSignedAndStamped.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem31.DataValue = "Yes";
			valueListItem31.DisplayText = "Yes";
			valueListItem32.DataValue = "No";
			valueListItem32.DisplayText = "No";
			this.uOptAddressProofSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem31,
            valueListItem32});
			this.uOptAddressProofSignedAndStamped.ItemSpacingHorizontal = 10;
			this.uOptAddressProofSignedAndStamped.Location = new System.Drawing.Point(789, 89);
			this.uOptAddressProofSignedAndStamped.Name = "uOptAddressProofSignedAndStamped";
			this.uOptAddressProofSignedAndStamped.Size = new System.Drawing.Size(90, 17);
			this.uOptAddressProofSignedAndStamped.TabIndex = 78;
			// 
			// uOptFilledupPage6MandetoryFields
			// 
			this.uOptFilledupPage6MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem33.DataValue = "Yes";
			valueListItem33.DisplayText = "Yes";
			valueListItem34.DataValue = "No";
			valueListItem34.DisplayText = "No";
			this.uOptFilledupPage6MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem33,
            valueListItem34});
			this.uOptFilledupPage6MandetoryFields.ItemSpacingHorizontal = 10;
			this.uOptFilledupPage6MandetoryFields.Location = new System.Drawing.Point(303, 235);
			this.uOptFilledupPage6MandetoryFields.Name = "uOptFilledupPage6MandetoryFields";
			this.uOptFilledupPage6MandetoryFields.Size = new System.Drawing.Size(90, 17);
			this.uOptFilledupPage6MandetoryFields.TabIndex = 78;
			// 
			// uOptFilledupPage2MandetoryFields
			// 
			this.uOptFilledupPage2MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem35.DataValue = "Yes";
			valueListItem35.DisplayText = "Yes";
			valueListItem36.DataValue = "No";
			valueListItem36.DisplayText = "No";
			this.uOptFilledupPage2MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem35,
            valueListItem36});
			this.uOptFilledupPage2MandetoryFields.ItemSpacingHorizontal = 10;
			this.uOptFilledupPage2MandetoryFields.Location = new System.Drawing.Point(303, 169);
			this.uOptFilledupPage2MandetoryFields.Name = "uOptFilledupPage2MandetoryFields";
			this.uOptFilledupPage2MandetoryFields.Size = new System.Drawing.Size(90, 17);
			this.uOptFilledupPage2MandetoryFields.TabIndex = 78;
			// 
			// uOptAddressProofTalliesWIthPAN
			// 
			this.uOptAddressProofTalliesWIthPAN.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem37.DataValue = "Yes";
			valueListItem37.DisplayText = "Yes";
			valueListItem38.DataValue = "No";
			valueListItem38.DisplayText = "No";
			this.uOptAddressProofTalliesWIthPAN.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem37,
            valueListItem38});
			this.uOptAddressProofTalliesWIthPAN.ItemSpacingHorizontal = 10;
			this.uOptAddressProofTalliesWIthPAN.Location = new System.Drawing.Point(789, 66);
			this.uOptAddressProofTalliesWIthPAN.Name = "uOptAddressProofTalliesWIthPAN";
			this.uOptAddressProofTalliesWIthPAN.Size = new System.Drawing.Size(90, 17);
			this.uOptAddressProofTalliesWIthPAN.TabIndex = 78;
			// 
			// uOptFilledupPage4MandetoryFields
			// 
			this.uOptFilledupPage4MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem39.DataValue = "Yes";
			valueListItem39.DisplayText = "Yes";
			valueListItem40.DataValue = "No";
			valueListItem40.DisplayText = "No";
			this.uOptFilledupPage4MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem39,
            valueListItem40});
			this.uOptFilledupPage4MandetoryFields.ItemSpacingHorizontal = 10;
			this.uOptFilledupPage4MandetoryFields.Location = new System.Drawing.Point(303, 213);
			this.uOptFilledupPage4MandetoryFields.Name = "uOptFilledupPage4MandetoryFields";
			this.uOptFilledupPage4MandetoryFields.Size = new System.Drawing.Size(90, 17);
			this.uOptFilledupPage4MandetoryFields.TabIndex = 78;
			// 
			// uOptFilledupPage1MandetoryFields
			// 
			this.uOptFilledupPage1MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem41.DataValue = "Yes";
			valueListItem41.DisplayText = "Yes";
			valueListItem42.DataValue = "No";
			valueListItem42.DisplayText = "No";
			this.uOptFilledupPage1MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem41,
            valueListItem42});
			this.uOptFilledupPage1MandetoryFields.ItemSpacingHorizontal = 10;
			this.uOptFilledupPage1MandetoryFields.Location = new System.Drawing.Point(303, 147);
			this.uOptFilledupPage1MandetoryFields.Name = "uOptFilledupPage1MandetoryFields";
			this.uOptFilledupPage1MandetoryFields.Size = new System.Drawing.Size(90, 17);
			this.uOptFilledupPage1MandetoryFields.TabIndex = 78;
			// 
			// uOptAddressProofTalliesWithIDProof
			// 
			this.uOptAddressProofTalliesWithIDProof.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem43.DataValue = "Yes";
			valueListItem43.DisplayText = "Yes";
			valueListItem44.DataValue = "No";
			valueListItem44.DisplayText = "No";
			this.uOptAddressProofTalliesWithIDProof.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem43,
            valueListItem44});
			this.uOptAddressProofTalliesWithIDProof.ItemSpacingHorizontal = 10;
			this.uOptAddressProofTalliesWithIDProof.Location = new System.Drawing.Point(789, 44);
			this.uOptAddressProofTalliesWithIDProof.Name = "uOptAddressProofTalliesWithIDProof";
			this.uOptAddressProofTalliesWithIDProof.Size = new System.Drawing.Size(90, 17);
			this.uOptAddressProofTalliesWithIDProof.TabIndex = 78;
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
			this.uOptPANTalliesWithIDProof.Location = new System.Drawing.Point(789, 140);
			this.uOptPANTalliesWithIDProof.Name = "uOptPANTalliesWithIDProof";
			this.uOptPANTalliesWithIDProof.Size = new System.Drawing.Size(90, 17);
			this.uOptPANTalliesWithIDProof.TabIndex = 78;
			// 
			// uOptGSTCertificateTalliesWithIDProof
			// 
			this.uOptGSTCertificateTalliesWithIDProof.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem47.DataValue = "Yes";
			valueListItem47.DisplayText = "Yes";
			valueListItem48.DataValue = "No";
			valueListItem48.DisplayText = "No";
			this.uOptGSTCertificateTalliesWithIDProof.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem47,
            valueListItem48});
			this.uOptGSTCertificateTalliesWithIDProof.ItemSpacingHorizontal = 10;
			this.uOptGSTCertificateTalliesWithIDProof.Location = new System.Drawing.Point(789, 220);
			this.uOptGSTCertificateTalliesWithIDProof.Name = "uOptGSTCertificateTalliesWithIDProof";
			this.uOptGSTCertificateTalliesWithIDProof.Size = new System.Drawing.Size(90, 17);
			this.uOptGSTCertificateTalliesWithIDProof.TabIndex = 78;
			// 
			// uOptIDProofTalliesWIthPAN
			// 
			this.uOptIDProofTalliesWIthPAN.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem49.DataValue = "Yes";
			valueListItem49.DisplayText = "Yes";
			valueListItem50.DataValue = "No";
			valueListItem50.DisplayText = "No";
			this.uOptIDProofTalliesWIthPAN.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem49,
            valueListItem50});
			this.uOptIDProofTalliesWIthPAN.ItemSpacingHorizontal = 10;
			this.uOptIDProofTalliesWIthPAN.Location = new System.Drawing.Point(308, 353);
			this.uOptIDProofTalliesWIthPAN.Name = "uOptIDProofTalliesWIthPAN";
			this.uOptIDProofTalliesWIthPAN.Size = new System.Drawing.Size(90, 17);
			this.uOptIDProofTalliesWIthPAN.TabIndex = 78;
			// 
			// uOptAddressProofType
			// 
			this.uOptAddressProofType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem51.DataValue = "Aadhar Card";
			valueListItem51.DisplayText = "Aadhar Card";
			valueListItem52.DataValue = "Passport";
			valueListItem52.DisplayText = "Passport";
			this.uOptAddressProofType.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem51,
            valueListItem52});
			this.uOptAddressProofType.ItemSpacingHorizontal = 10;
			this.uOptAddressProofType.Location = new System.Drawing.Point(604, 21);
			this.uOptAddressProofType.Name = "uOptAddressProofType";
			this.uOptAddressProofType.Size = new System.Drawing.Size(178, 17);
			this.uOptAddressProofType.TabIndex = 78;
			// 
			// uOptIDProofType
			// 
			this.uOptIDProofType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem53.DataValue = "Aadhar Card";
			valueListItem53.DisplayText = "Aadhar Card";
			valueListItem54.DataValue = "Passport";
			valueListItem54.DisplayText = "Passport";
			valueListItem55.DataValue = "Driving License";
			valueListItem55.DisplayText = "Driving License";
			this.uOptIDProofType.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem53,
            valueListItem54,
            valueListItem55});
			this.uOptIDProofType.ItemSpacingHorizontal = 10;
			this.uOptIDProofType.Location = new System.Drawing.Point(84, 330);
			this.uOptIDProofType.Name = "uOptIDProofType";
			this.uOptIDProofType.Size = new System.Drawing.Size(284, 17);
			this.uOptIDProofType.TabIndex = 78;
			// 
			// ultraLabel171
			// 
			this.ultraLabel171.AutoSize = true;
			this.ultraLabel171.Location = new System.Drawing.Point(7, 258);
			this.ultraLabel171.Name = "ultraLabel171";
			this.ultraLabel171.Size = new System.Drawing.Size(249, 16);
			this.ultraLabel171.TabIndex = 0;
			this.ultraLabel171.Text = "Signature of representative added on Page 1";
			// 
			// ultraLabel168
			// 
			this.ultraLabel168.AutoSize = true;
			this.ultraLabel168.Location = new System.Drawing.Point(7, 192);
			this.ultraLabel168.Name = "ultraLabel168";
			this.ultraLabel168.Size = new System.Drawing.Size(211, 16);
			this.ultraLabel168.TabIndex = 0;
			this.ultraLabel168.Text = "2 Mandatory ﬁelds on Page 3 ﬁlled up";
			// 
			// ultraLabel118
			// 
			this.ultraLabel118.AutoSize = true;
			this.ultraLabel118.Location = new System.Drawing.Point(436, 88);
			this.ultraLabel118.Name = "ultraLabel118";
			this.ultraLabel118.Size = new System.Drawing.Size(116, 16);
			this.ultraLabel118.TabIndex = 0;
			this.ultraLabel118.Text = "Signed and stamped";
			// 
			// ultraLabel123
			// 
			this.ultraLabel123.AutoSize = true;
			this.ultraLabel123.Location = new System.Drawing.Point(437, 165);
			this.ultraLabel123.Name = "ultraLabel123";
			this.ultraLabel123.Size = new System.Drawing.Size(116, 16);
			this.ultraLabel123.TabIndex = 0;
			this.ultraLabel123.Text = "Signed and stamped";
			// 
			// ultraLabel130
			// 
			this.ultraLabel130.AutoSize = true;
			this.ultraLabel130.Location = new System.Drawing.Point(436, 244);
			this.ultraLabel130.Name = "ultraLabel130";
			this.ultraLabel130.Size = new System.Drawing.Size(116, 16);
			this.ultraLabel130.TabIndex = 0;
			this.ultraLabel130.Text = "Signed and stamped";
			// 
			// ultraLabel113
			// 
			this.ultraLabel113.AutoSize = true;
			this.ultraLabel113.Location = new System.Drawing.Point(24, 378);
			this.ultraLabel113.Name = "ultraLabel113";
			this.ultraLabel113.Size = new System.Drawing.Size(116, 16);
			this.ultraLabel113.TabIndex = 0;
			this.ultraLabel113.Text = "Signed and stamped";
			// 
			// ultraLabel170
			// 
			this.ultraLabel170.AutoSize = true;
			this.ultraLabel170.Location = new System.Drawing.Point(7, 236);
			this.ultraLabel170.Name = "ultraLabel170";
			this.ultraLabel170.Size = new System.Drawing.Size(211, 16);
			this.ultraLabel170.TabIndex = 0;
			this.ultraLabel170.Text = "4 Mandatory ﬁelds on Page 6 ﬁlled up";
			// 
			// ultraLabel167
			// 
			this.ultraLabel167.AutoSize = true;
			this.ultraLabel167.Location = new System.Drawing.Point(7, 170);
			this.ultraLabel167.Name = "ultraLabel167";
			this.ultraLabel167.Size = new System.Drawing.Size(211, 16);
			this.ultraLabel167.TabIndex = 0;
			this.ultraLabel167.Text = "4 Mandatory ﬁelds on Page 2 ﬁlled up";
			// 
			// ultraLabel119
			// 
			this.ultraLabel119.AutoSize = true;
			this.ultraLabel119.Location = new System.Drawing.Point(436, 66);
			this.ultraLabel119.Name = "ultraLabel119";
			this.ultraLabel119.Size = new System.Drawing.Size(284, 16);
			this.ultraLabel119.TabIndex = 0;
			this.ultraLabel119.Text = "Address on address proof tallies with PAN / License";
			// 
			// ultraLabel169
			// 
			this.ultraLabel169.AutoSize = true;
			this.ultraLabel169.Location = new System.Drawing.Point(7, 214);
			this.ultraLabel169.Name = "ultraLabel169";
			this.ultraLabel169.Size = new System.Drawing.Size(211, 16);
			this.ultraLabel169.TabIndex = 0;
			this.ultraLabel169.Text = "6 Mandatory ﬁelds on Page 4 ﬁlled up";
			// 
			// ultraLabel166
			// 
			this.ultraLabel166.AutoSize = true;
			this.ultraLabel166.Location = new System.Drawing.Point(7, 148);
			this.ultraLabel166.Name = "ultraLabel166";
			this.ultraLabel166.Size = new System.Drawing.Size(217, 16);
			this.ultraLabel166.TabIndex = 0;
			this.ultraLabel166.Text = "14 Mandatory ﬁelds on Page 1 ﬁlled up";
			// 
			// ultraLabel116
			// 
			this.ultraLabel116.AutoSize = true;
			this.ultraLabel116.Location = new System.Drawing.Point(436, 44);
			this.ultraLabel116.Name = "ultraLabel116";
			this.ultraLabel116.Size = new System.Drawing.Size(243, 16);
			this.ultraLabel116.TabIndex = 0;
			this.ultraLabel116.Text = "Name on address proof tallies with ID Proof";
			// 
			// ultraLabel121
			// 
			this.ultraLabel121.AutoSize = true;
			this.ultraLabel121.Location = new System.Drawing.Point(437, 141);
			this.ultraLabel121.Name = "ultraLabel121";
			this.ultraLabel121.Size = new System.Drawing.Size(191, 16);
			this.ultraLabel121.TabIndex = 0;
			this.ultraLabel121.Text = "Name on PAN tallies with ID proof";
			// 
			// ultraLabel128
			// 
			this.ultraLabel128.AutoSize = true;
			this.ultraLabel128.Location = new System.Drawing.Point(436, 220);
			this.ultraLabel128.Name = "ultraLabel128";
			this.ultraLabel128.Size = new System.Drawing.Size(223, 16);
			this.ultraLabel128.TabIndex = 0;
			this.ultraLabel128.Text = "Name on Certiﬁcate tallies with ID Proof";
			// 
			// ultraLabel112
			// 
			this.ultraLabel112.AutoSize = true;
			this.ultraLabel112.Location = new System.Drawing.Point(24, 354);
			this.ultraLabel112.Name = "ultraLabel112";
			this.ultraLabel112.Size = new System.Drawing.Size(191, 16);
			this.ultraLabel112.TabIndex = 0;
			this.ultraLabel112.Text = "Name on ID proof tallies with PAN";
			// 
			// ultraLabel115
			// 
			this.ultraLabel115.AutoSize = true;
			this.ultraLabel115.Location = new System.Drawing.Point(419, 21);
			this.ultraLabel115.Name = "ultraLabel115";
			this.ultraLabel115.Size = new System.Drawing.Size(164, 16);
			this.ultraLabel115.TabIndex = 0;
			this.ultraLabel115.Text = "Signed copy of Address Proof";
			// 
			// ultraLabel120
			// 
			this.ultraLabel120.AutoSize = true;
			this.ultraLabel120.Location = new System.Drawing.Point(419, 118);
			this.ultraLabel120.Name = "ultraLabel120";
			this.ultraLabel120.Size = new System.Drawing.Size(111, 16);
			this.ultraLabel120.TabIndex = 0;
			this.ultraLabel120.Text = "Signed copy of PAN";
			// 
			// ultraLabel127
			// 
			this.ultraLabel127.AutoSize = true;
			this.ultraLabel127.Location = new System.Drawing.Point(418, 198);
			this.ultraLabel127.Name = "ultraLabel127";
			this.ultraLabel127.Size = new System.Drawing.Size(248, 16);
			this.ultraLabel127.TabIndex = 0;
			this.ultraLabel127.Text = "Signed copy of GST Certiﬁcate (if applicable)";
			// 
			// ultraLabel111
			// 
			this.ultraLabel111.AutoSize = true;
			this.ultraLabel111.Location = new System.Drawing.Point(7, 330);
			this.ultraLabel111.Name = "ultraLabel111";
			this.ultraLabel111.Size = new System.Drawing.Size(50, 16);
			this.ultraLabel111.TabIndex = 0;
			this.ultraLabel111.Text = "ID Proof";
			// 
			// ultraLabel110
			// 
			appearance28.TextHAlignAsString = "Center";
			this.ultraLabel110.Appearance = appearance28;
			this.ultraLabel110.Dock = System.Windows.Forms.DockStyle.Top;
			this.ultraLabel110.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.ultraLabel110.Location = new System.Drawing.Point(0, 0);
			this.ultraLabel110.Name = "ultraLabel110";
			this.ultraLabel110.Size = new System.Drawing.Size(951, 20);
			this.ultraLabel110.TabIndex = 4;
			this.ultraLabel110.Text = "For Internal Use";
			// 
			// ultraTabPageControl11
			// 
			this.ultraTabPageControl11.Controls.Add(this.ultraGroupBox19);
			this.ultraTabPageControl11.Location = new System.Drawing.Point(0, 0);
			this.ultraTabPageControl11.Name = "ultraTabPageControl11";
			this.ultraTabPageControl11.Size = new System.Drawing.Size(951, 436);
			// 
			// ultraGroupBox19
			// 
			this.ultraGroupBox19.Controls.Add(this.uTxtVerifierJustification);
			this.ultraGroupBox19.Controls.Add(this.ultraLabel12);
			this.ultraGroupBox19.Controls.Add(this.uTxtRequesterJustification);
			this.ultraGroupBox19.Controls.Add(this.ultraLabel11);
			this.ultraGroupBox19.Controls.Add(this.ulblImage);
			this.ultraGroupBox19.Controls.Add(this.uTxtBankNameOfBlankCheque);
			this.ultraGroupBox19.Controls.Add(this.uTxtApprovedCreditLimit);
			this.ultraGroupBox19.Controls.Add(this.ultraLabel8);
			this.ultraGroupBox19.Controls.Add(this.ultraLabel7);
			this.ultraGroupBox19.Controls.Add(this.uOptSeedsLicenseRenewalApplied);
			this.ultraGroupBox19.Controls.Add(this.ultraLabel6);
			this.ultraGroupBox19.Controls.Add(this.ultraLabel172);
			this.ultraGroupBox19.Controls.Add(this.uTxtRequiredCreditLimit);
			this.ultraGroupBox19.Controls.Add(this.uTxtNearestDistributorsDistance);
			this.ultraGroupBox19.Controls.Add(this.uTxtProposedBusinessVolume);
			this.ultraGroupBox19.Controls.Add(this.uTxtNearestDistributorsName);
			this.ultraGroupBox19.Controls.Add(this.uTxtSecurityDepositeAmount);
			this.ultraGroupBox19.Controls.Add(this.ultraLabel132);
			this.ultraGroupBox19.Controls.Add(this.ultraLabel151);
			this.ultraGroupBox19.Controls.Add(this.ultraLabel142);
			this.ultraGroupBox19.Controls.Add(this.uOptExistingNetworkEffect);
			this.ultraGroupBox19.Controls.Add(this.uOptExistingDistributorOfSELRADEX);
			this.ultraGroupBox19.Controls.Add(this.uOptSecurityDepositeCollected);
			this.ultraGroupBox19.Controls.Add(this.uOptBlankChequeIsNoCrossed);
			this.ultraGroupBox19.Controls.Add(this.uOptBlankChequeContainsNoDate);
			this.ultraGroupBox19.Controls.Add(this.uOptBankStatementSignedAndStamped);
			this.ultraGroupBox19.Controls.Add(this.uOptBlankChequeValidSignature);
			this.ultraGroupBox19.Controls.Add(this.uOptBankStatementSignificantTransaction);
			this.ultraGroupBox19.Controls.Add(this.uOptBlankChequeNonCooperativeBank);
			this.ultraGroupBox19.Controls.Add(this.uOptBankStatementForLast3Months);
			this.ultraGroupBox19.Controls.Add(this.uOptBlankCheque3Leaf);
			this.ultraGroupBox19.Controls.Add(this.uOptBankStatementTalliesWithIDProof);
			this.ultraGroupBox19.Controls.Add(this.ultraLabel162);
			this.ultraGroupBox19.Controls.Add(this.ultraLabel158);
			this.ultraGroupBox19.Controls.Add(this.ultraLabel149);
			this.ultraGroupBox19.Controls.Add(this.ultraLabel161);
			this.ultraGroupBox19.Controls.Add(this.ultraLabel156);
			this.ultraGroupBox19.Controls.Add(this.ultraLabel148);
			this.ultraGroupBox19.Controls.Add(this.ultraLabel145);
			this.ultraGroupBox19.Controls.Add(this.ultraLabel146);
			this.ultraGroupBox19.Controls.Add(this.ultraLabel147);
			this.ultraGroupBox19.Controls.Add(this.ultraLabel141);
			this.ultraGroupBox19.Controls.Add(this.ultraLabel157);
			this.ultraGroupBox19.Controls.Add(this.ultraLabel9);
			this.ultraGroupBox19.Controls.Add(this.ultraLabel140);
			this.ultraGroupBox19.Controls.Add(this.ultraLabel159);
			this.ultraGroupBox19.Controls.Add(this.ultraLabel154);
			this.ultraGroupBox19.Controls.Add(this.ultraLabel155);
			this.ultraGroupBox19.Controls.Add(this.ulblExistingDistributorOfSELRADEX);
			this.ultraGroupBox19.Controls.Add(this.ultraLabel150);
			this.ultraGroupBox19.Controls.Add(this.ultraLabel139);
			this.ultraGroupBox19.Controls.Add(this.ultraLabel164);
			this.ultraGroupBox19.Location = new System.Drawing.Point(4, 2);
			this.ultraGroupBox19.Name = "ultraGroupBox19";
			this.ultraGroupBox19.Size = new System.Drawing.Size(942, 415);
			this.ultraGroupBox19.TabIndex = 6;
			this.ultraGroupBox19.Text = "Checklist for Sales Team Member Opening Distributorship (2/2)";
			// 
			// ulblImage
			// 
			appearance29.ForeColor = System.Drawing.Color.Blue;
			this.ulblImage.Appearance = appearance29;
			this.ulblImage.AutoSize = true;
			this.ulblImage.Cursor = System.Windows.Forms.Cursors.Hand;
			this.ulblImage.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.ulblImage.Location = new System.Drawing.Point(115, 249);
			this.ulblImage.Name = "ulblImage";
			this.ulblImage.Size = new System.Drawing.Size(69, 16);
			this.ulblImage.TabIndex = 110;
			this.ulblImage.Text = "View Image";
			this.ulblImage.Click += new System.EventHandler(this.ulblImage_Click);
			// 
			// uTxtBankNameOfBlankCheque
			// 
			this.uTxtBankNameOfBlankCheque.Location = new System.Drawing.Point(297, 290);
			this.uTxtBankNameOfBlankCheque.Name = "uTxtBankNameOfBlankCheque";
			this.uTxtBankNameOfBlankCheque.Size = new System.Drawing.Size(158, 23);
			this.uTxtBankNameOfBlankCheque.TabIndex = 100;
			// 
			// uTxtApprovedCreditLimit
			// 
			this.uTxtApprovedCreditLimit.Location = new System.Drawing.Point(772, 219);
			this.uTxtApprovedCreditLimit.Name = "uTxtApprovedCreditLimit";
			this.uTxtApprovedCreditLimit.Size = new System.Drawing.Size(158, 23);
			this.uTxtApprovedCreditLimit.TabIndex = 99;
			// 
			// ultraLabel8
			// 
			this.ultraLabel8.AutoSize = true;
			this.ultraLabel8.Location = new System.Drawing.Point(712, 199);
			this.ultraLabel8.Name = "ultraLabel8";
			this.ultraLabel8.Size = new System.Drawing.Size(163, 16);
			this.ultraLabel8.TabIndex = 98;
			this.ultraLabel8.Text = "Credit Limit Approved (in Rs)";
			// 
			// ultraLabel7
			// 
			this.ultraLabel7.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid;
			this.ultraLabel7.Location = new System.Drawing.Point(6, 207);
			this.ultraLabel7.Name = "ultraLabel7";
			this.ultraLabel7.Size = new System.Drawing.Size(453, 2);
			this.ultraLabel7.TabIndex = 97;
			// 
			// uOptSeedsLicenseRenewalApplied
			// 
			this.uOptSeedsLicenseRenewalApplied.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem56.DataValue = "Yes";
			valueListItem56.DisplayText = "Yes";
			valueListItem57.DataValue = "No";
			valueListItem57.DisplayText = "No";
			this.uOptSeedsLicenseRenewalApplied.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem56,
            valueListItem57});
			this.uOptSeedsLicenseRenewalApplied.ItemSpacingHorizontal = 10;
			this.uOptSeedsLicenseRenewalApplied.Location = new System.Drawing.Point(376, 216);
			this.uOptSeedsLicenseRenewalApplied.Name = "uOptSeedsLicenseRenewalApplied";
			this.uOptSeedsLicenseRenewalApplied.Size = new System.Drawing.Size(90, 17);
			this.uOptSeedsLicenseRenewalApplied.TabIndex = 96;
			// 
			// ultraLabel6
			// 
			this.ultraLabel6.AutoSize = true;
			this.ultraLabel6.Location = new System.Drawing.Point(6, 216);
			this.ultraLabel6.Name = "ultraLabel6";
			this.ultraLabel6.Size = new System.Drawing.Size(187, 16);
			this.ultraLabel6.TabIndex = 95;
			this.ultraLabel6.Text = "Has the party applied for renewal";
			// 
			// ultraLabel172
			// 
			this.ultraLabel172.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid;
			this.ultraLabel172.Location = new System.Drawing.Point(6, 240);
			this.ultraLabel172.Name = "ultraLabel172";
			this.ultraLabel172.Size = new System.Drawing.Size(453, 2);
			this.ultraLabel172.TabIndex = 94;
			// 
			// uTxtRequiredCreditLimit
			// 
			this.uTxtRequiredCreditLimit.Location = new System.Drawing.Point(535, 219);
			this.uTxtRequiredCreditLimit.Name = "uTxtRequiredCreditLimit";
			this.uTxtRequiredCreditLimit.ReadOnly = true;
			this.uTxtRequiredCreditLimit.Size = new System.Drawing.Size(158, 23);
			this.uTxtRequiredCreditLimit.TabIndex = 82;
			// 
			// uTxtNearestDistributorsDistance
			// 
			this.uTxtNearestDistributorsDistance.Location = new System.Drawing.Point(607, 131);
			this.uTxtNearestDistributorsDistance.Name = "uTxtNearestDistributorsDistance";
			this.uTxtNearestDistributorsDistance.Size = new System.Drawing.Size(322, 23);
			this.uTxtNearestDistributorsDistance.TabIndex = 82;
			// 
			// uTxtProposedBusinessVolume
			// 
			this.uTxtProposedBusinessVolume.Location = new System.Drawing.Point(772, 167);
			this.uTxtProposedBusinessVolume.Name = "uTxtProposedBusinessVolume";
			this.uTxtProposedBusinessVolume.ReadOnly = true;
			this.uTxtProposedBusinessVolume.Size = new System.Drawing.Size(158, 23);
			this.uTxtProposedBusinessVolume.TabIndex = 82;
			// 
			// uTxtNearestDistributorsName
			// 
			this.uTxtNearestDistributorsName.Location = new System.Drawing.Point(607, 88);
			this.uTxtNearestDistributorsName.Name = "uTxtNearestDistributorsName";
			this.uTxtNearestDistributorsName.Size = new System.Drawing.Size(322, 23);
			this.uTxtNearestDistributorsName.TabIndex = 82;
			// 
			// uTxtSecurityDepositeAmount
			// 
			this.uTxtSecurityDepositeAmount.Location = new System.Drawing.Point(242, 178);
			this.uTxtSecurityDepositeAmount.Name = "uTxtSecurityDepositeAmount";
			this.uTxtSecurityDepositeAmount.Size = new System.Drawing.Size(217, 23);
			this.uTxtSecurityDepositeAmount.TabIndex = 82;
			// 
			// ultraLabel132
			// 
			this.ultraLabel132.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid;
			this.ultraLabel132.Location = new System.Drawing.Point(470, 20);
			this.ultraLabel132.Name = "ultraLabel132";
			this.ultraLabel132.Size = new System.Drawing.Size(2, 380);
			this.ultraLabel132.TabIndex = 81;
			// 
			// ultraLabel151
			// 
			this.ultraLabel151.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid;
			this.ultraLabel151.Location = new System.Drawing.Point(477, 162);
			this.ultraLabel151.Name = "ultraLabel151";
			this.ultraLabel151.Size = new System.Drawing.Size(453, 2);
			this.ultraLabel151.TabIndex = 80;
			// 
			// ultraLabel142
			// 
			this.ultraLabel142.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid;
			this.ultraLabel142.Location = new System.Drawing.Point(6, 142);
			this.ultraLabel142.Name = "ultraLabel142";
			this.ultraLabel142.Size = new System.Drawing.Size(453, 2);
			this.ultraLabel142.TabIndex = 80;
			// 
			// uOptExistingNetworkEffect
			// 
			this.uOptExistingNetworkEffect.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem58.DataValue = "Yes";
			valueListItem58.DisplayText = "Yes";
			valueListItem59.DataValue = "No";
			valueListItem59.DisplayText = "No";
			this.uOptExistingNetworkEffect.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem58,
            valueListItem59});
			this.uOptExistingNetworkEffect.ItemSpacingHorizontal = 10;
			this.uOptExistingNetworkEffect.Location = new System.Drawing.Point(846, 45);
			this.uOptExistingNetworkEffect.Name = "uOptExistingNetworkEffect";
			this.uOptExistingNetworkEffect.Size = new System.Drawing.Size(90, 17);
			this.uOptExistingNetworkEffect.TabIndex = 78;
			// 
			// uOptExistingDistributorOfSELRADEX
			// 
			this.uOptExistingDistributorOfSELRADEX.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem60.DataValue = "Yes";
			valueListItem60.DisplayText = "Yes";
			valueListItem61.DataValue = "No";
			valueListItem61.DisplayText = "No";
			this.uOptExistingDistributorOfSELRADEX.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem60,
            valueListItem61});
			this.uOptExistingDistributorOfSELRADEX.ItemSpacingHorizontal = 10;
			this.uOptExistingDistributorOfSELRADEX.Location = new System.Drawing.Point(846, 24);
			this.uOptExistingDistributorOfSELRADEX.Name = "uOptExistingDistributorOfSELRADEX";
			this.uOptExistingDistributorOfSELRADEX.Size = new System.Drawing.Size(90, 17);
			this.uOptExistingDistributorOfSELRADEX.TabIndex = 78;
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
			this.uOptSecurityDepositeCollected.Location = new System.Drawing.Point(376, 155);
			this.uOptSecurityDepositeCollected.Name = "uOptSecurityDepositeCollected";
			this.uOptSecurityDepositeCollected.Size = new System.Drawing.Size(90, 17);
			this.uOptSecurityDepositeCollected.TabIndex = 78;
			// 
			// uOptBlankChequeIsNoCrossed
			// 
			this.uOptBlankChequeIsNoCrossed.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem64.DataValue = "Yes";
			valueListItem64.DisplayText = "Yes";
			valueListItem65.DataValue = "No";
			valueListItem65.DisplayText = "No";
			this.uOptBlankChequeIsNoCrossed.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem64,
            valueListItem65});
			this.uOptBlankChequeIsNoCrossed.ItemSpacingHorizontal = 10;
			this.uOptBlankChequeIsNoCrossed.Location = new System.Drawing.Point(372, 382);
			this.uOptBlankChequeIsNoCrossed.Name = "uOptBlankChequeIsNoCrossed";
			this.uOptBlankChequeIsNoCrossed.Size = new System.Drawing.Size(90, 17);
			this.uOptBlankChequeIsNoCrossed.TabIndex = 78;
			// 
			// uOptBlankChequeContainsNoDate
			// 
			this.uOptBlankChequeContainsNoDate.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem66.DataValue = "Yes";
			valueListItem66.DisplayText = "Yes";
			valueListItem67.DataValue = "No";
			valueListItem67.DisplayText = "No";
			this.uOptBlankChequeContainsNoDate.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem66,
            valueListItem67});
			this.uOptBlankChequeContainsNoDate.ItemSpacingHorizontal = 10;
			this.uOptBlankChequeContainsNoDate.Location = new System.Drawing.Point(372, 360);
			this.uOptBlankChequeContainsNoDate.Name = "uOptBlankChequeContainsNoDate";
			this.uOptBlankChequeContainsNoDate.Size = new System.Drawing.Size(90, 17);
			this.uOptBlankChequeContainsNoDate.TabIndex = 78;
			// 
			// uOptBankStatementSignedAndStamped
			// 
			this.uOptBankStatementSignedAndStamped.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem68.DataValue = "Yes";
			valueListItem68.DisplayText = "Yes";
			valueListItem69.DataValue = "No";
			valueListItem69.DisplayText = "No";
			this.uOptBankStatementSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem68,
            valueListItem69});
			this.uOptBankStatementSignedAndStamped.ItemSpacingHorizontal = 10;
			this.uOptBankStatementSignedAndStamped.Location = new System.Drawing.Point(376, 118);
			this.uOptBankStatementSignedAndStamped.Name = "uOptBankStatementSignedAndStamped";
			this.uOptBankStatementSignedAndStamped.Size = new System.Drawing.Size(90, 17);
			this.uOptBankStatementSignedAndStamped.TabIndex = 78;
			// 
			// uOptBlankChequeValidSignature
			// 
			this.uOptBlankChequeValidSignature.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem70.DataValue = "Yes";
			valueListItem70.DisplayText = "Yes";
			valueListItem71.DataValue = "No";
			valueListItem71.DisplayText = "No";
			this.uOptBlankChequeValidSignature.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem70,
            valueListItem71});
			this.uOptBlankChequeValidSignature.ItemSpacingHorizontal = 10;
			this.uOptBlankChequeValidSignature.Location = new System.Drawing.Point(372, 338);
			this.uOptBlankChequeValidSignature.Name = "uOptBlankChequeValidSignature";
			this.uOptBlankChequeValidSignature.Size = new System.Drawing.Size(90, 17);
			this.uOptBlankChequeValidSignature.TabIndex = 78;
			// 
			// uOptBankStatementSignificantTransaction
			// 
			this.uOptBankStatementSignificantTransaction.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem72.DataValue = "Yes";
			valueListItem72.DisplayText = "Yes";
			valueListItem73.DataValue = "No";
			valueListItem73.DisplayText = "No";
			this.uOptBankStatementSignificantTransaction.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem72,
            valueListItem73});
			this.uOptBankStatementSignificantTransaction.ItemSpacingHorizontal = 10;
			this.uOptBankStatementSignificantTransaction.Location = new System.Drawing.Point(376, 92);
			this.uOptBankStatementSignificantTransaction.Name = "uOptBankStatementSignificantTransaction";
			this.uOptBankStatementSignificantTransaction.Size = new System.Drawing.Size(90, 17);
			this.uOptBankStatementSignificantTransaction.TabIndex = 78;
			// 
			// uOptBlankChequeNonCooperativeBank
			// 
			this.uOptBlankChequeNonCooperativeBank.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem74.DataValue = "Yes";
			valueListItem74.DisplayText = "Yes";
			valueListItem75.DataValue = "No";
			valueListItem75.DisplayText = "No";
			this.uOptBlankChequeNonCooperativeBank.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem74,
            valueListItem75});
			this.uOptBlankChequeNonCooperativeBank.ItemSpacingHorizontal = 10;
			this.uOptBlankChequeNonCooperativeBank.Location = new System.Drawing.Point(372, 315);
			this.uOptBlankChequeNonCooperativeBank.Name = "uOptBlankChequeNonCooperativeBank";
			this.uOptBlankChequeNonCooperativeBank.Size = new System.Drawing.Size(90, 17);
			this.uOptBlankChequeNonCooperativeBank.TabIndex = 78;
			// 
			// uOptBankStatementForLast3Months
			// 
			this.uOptBankStatementForLast3Months.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem76.DataValue = "Yes";
			valueListItem76.DisplayText = "Yes";
			valueListItem77.DataValue = "No";
			valueListItem77.DisplayText = "No";
			this.uOptBankStatementForLast3Months.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem76,
            valueListItem77});
			this.uOptBankStatementForLast3Months.ItemSpacingHorizontal = 10;
			this.uOptBankStatementForLast3Months.Location = new System.Drawing.Point(376, 67);
			this.uOptBankStatementForLast3Months.Name = "uOptBankStatementForLast3Months";
			this.uOptBankStatementForLast3Months.Size = new System.Drawing.Size(90, 17);
			this.uOptBankStatementForLast3Months.TabIndex = 78;
			// 
			// uOptBlankCheque3Leaf
			// 
			this.uOptBlankCheque3Leaf.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem78.DataValue = "Yes";
			valueListItem78.DisplayText = "Yes";
			valueListItem79.DataValue = "No";
			valueListItem79.DisplayText = "No";
			this.uOptBlankCheque3Leaf.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem78,
            valueListItem79});
			this.uOptBlankCheque3Leaf.ItemSpacingHorizontal = 10;
			this.uOptBlankCheque3Leaf.Location = new System.Drawing.Point(369, 267);
			this.uOptBlankCheque3Leaf.Name = "uOptBlankCheque3Leaf";
			this.uOptBlankCheque3Leaf.Size = new System.Drawing.Size(90, 17);
			this.uOptBlankCheque3Leaf.TabIndex = 78;
			// 
			// uOptBankStatementTalliesWithIDProof
			// 
			this.uOptBankStatementTalliesWithIDProof.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem80.DataValue = "Yes";
			valueListItem80.DisplayText = "Yes";
			valueListItem81.DataValue = "No";
			valueListItem81.DisplayText = "No";
			this.uOptBankStatementTalliesWithIDProof.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem80,
            valueListItem81});
			this.uOptBankStatementTalliesWithIDProof.ItemSpacingHorizontal = 10;
			this.uOptBankStatementTalliesWithIDProof.Location = new System.Drawing.Point(376, 45);
			this.uOptBankStatementTalliesWithIDProof.Name = "uOptBankStatementTalliesWithIDProof";
			this.uOptBankStatementTalliesWithIDProof.Size = new System.Drawing.Size(90, 17);
			this.uOptBankStatementTalliesWithIDProof.TabIndex = 78;
			// 
			// ultraLabel162
			// 
			this.ultraLabel162.AutoSize = true;
			this.ultraLabel162.Location = new System.Drawing.Point(478, 199);
			this.ultraLabel162.Name = "ultraLabel162";
			this.ultraLabel162.Size = new System.Drawing.Size(159, 16);
			this.ultraLabel162.TabIndex = 0;
			this.ultraLabel162.Text = "Credit Limit Required (in Rs)";
			// 
			// ultraLabel158
			// 
			this.ultraLabel158.AutoSize = true;
			this.ultraLabel158.Location = new System.Drawing.Point(501, 115);
			this.ultraLabel158.Name = "ultraLabel158";
			this.ultraLabel158.Size = new System.Drawing.Size(215, 16);
			this.ultraLabel158.TabIndex = 0;
			this.ultraLabel158.Text = "Distance from the nearest distributors:";
			// 
			// ultraLabel149
			// 
			this.ultraLabel149.AutoSize = true;
			this.ultraLabel149.Location = new System.Drawing.Point(20, 382);
			this.ultraLabel149.Name = "ultraLabel149";
			this.ultraLabel149.Size = new System.Drawing.Size(81, 16);
			this.ultraLabel149.TabIndex = 0;
			this.ultraLabel149.Text = "Is not crossed";
			// 
			// ultraLabel161
			// 
			this.ultraLabel161.AutoSize = true;
			this.ultraLabel161.Location = new System.Drawing.Point(478, 170);
			this.ultraLabel161.Name = "ultraLabel161";
			this.ultraLabel161.Size = new System.Drawing.Size(285, 16);
			this.ultraLabel161.TabIndex = 0;
			this.ultraLabel161.Text = "Proposed Business Volume for this FY (in Rs Lakhs)";
			// 
			// ultraLabel156
			// 
			this.ultraLabel156.AutoSize = true;
			this.ultraLabel156.Location = new System.Drawing.Point(501, 66);
			this.ultraLabel156.Name = "ultraLabel156";
			this.ultraLabel156.Size = new System.Drawing.Size(306, 16);
			this.ultraLabel156.TabIndex = 0;
			this.ultraLabel156.Text = "Name of the nearest distributors (can be more than 1):";
			// 
			// ultraLabel148
			// 
			this.ultraLabel148.AutoSize = true;
			this.ultraLabel148.Location = new System.Drawing.Point(20, 360);
			this.ultraLabel148.Name = "ultraLabel148";
			this.ultraLabel148.Size = new System.Drawing.Size(97, 16);
			this.ultraLabel148.TabIndex = 0;
			this.ultraLabel148.Text = "Contains no date";
			// 
			// ultraLabel145
			// 
			this.ultraLabel145.AutoSize = true;
			this.ultraLabel145.Location = new System.Drawing.Point(23, 118);
			this.ultraLabel145.Name = "ultraLabel145";
			this.ultraLabel145.Size = new System.Drawing.Size(116, 16);
			this.ultraLabel145.TabIndex = 0;
			this.ultraLabel145.Text = "Signed and stamped";
			// 
			// ultraLabel146
			// 
			this.ultraLabel146.AutoSize = true;
			this.ultraLabel146.Location = new System.Drawing.Point(20, 338);
			this.ultraLabel146.Name = "ultraLabel146";
			this.ultraLabel146.Size = new System.Drawing.Size(292, 16);
			this.ultraLabel146.TabIndex = 0;
			this.ultraLabel146.Text = "Contains valid signature of representative and stamp";
			// 
			// ultraLabel147
			// 
			this.ultraLabel147.AutoSize = true;
			this.ultraLabel147.Location = new System.Drawing.Point(24, 93);
			this.ultraLabel147.Name = "ultraLabel147";
			this.ultraLabel147.Size = new System.Drawing.Size(343, 16);
			this.ultraLabel147.TabIndex = 0;
			this.ultraLabel147.Text = "Primary bank account of business with signiﬁcant transactions";
			// 
			// ultraLabel141
			// 
			this.ultraLabel141.AutoSize = true;
			this.ultraLabel141.Location = new System.Drawing.Point(20, 315);
			this.ultraLabel141.Name = "ultraLabel141";
			this.ultraLabel141.Size = new System.Drawing.Size(164, 16);
			this.ultraLabel141.TabIndex = 0;
			this.ultraLabel141.Text = "Not of any cooperative banks";
			// 
			// ultraLabel157
			// 
			this.ultraLabel157.AutoSize = true;
			this.ultraLabel157.Location = new System.Drawing.Point(23, 68);
			this.ultraLabel157.Name = "ultraLabel157";
			this.ultraLabel157.Size = new System.Drawing.Size(148, 16);
			this.ultraLabel157.TabIndex = 0;
			this.ultraLabel157.Text = "Period is for last 3 months";
			// 
			// ultraLabel9
			// 
			this.ultraLabel9.AutoSize = true;
			this.ultraLabel9.Location = new System.Drawing.Point(20, 294);
			this.ultraLabel9.Name = "ultraLabel9";
			this.ultraLabel9.Size = new System.Drawing.Size(141, 16);
			this.ultraLabel9.TabIndex = 0;
			this.ultraLabel9.Text = "Bank Name of 3 cheques";
			// 
			// ultraLabel140
			// 
			this.ultraLabel140.AutoSize = true;
			this.ultraLabel140.Location = new System.Drawing.Point(20, 271);
			this.ultraLabel140.Name = "ultraLabel140";
			this.ultraLabel140.Size = new System.Drawing.Size(60, 16);
			this.ultraLabel140.TabIndex = 0;
			this.ultraLabel140.Text = "3 cheques";
			// 
			// ultraLabel159
			// 
			this.ultraLabel159.AutoSize = true;
			this.ultraLabel159.Location = new System.Drawing.Point(23, 46);
			this.ultraLabel159.Name = "ultraLabel159";
			this.ultraLabel159.Size = new System.Drawing.Size(211, 16);
			this.ultraLabel159.TabIndex = 0;
			this.ultraLabel159.Text = "Name on account tallies with ID Proof";
			// 
			// ultraLabel154
			// 
			this.ultraLabel154.AutoSize = true;
			this.ultraLabel154.Location = new System.Drawing.Point(23, 182);
			this.ultraLabel154.Name = "ultraLabel154";
			this.ultraLabel154.Size = new System.Drawing.Size(200, 16);
			this.ultraLabel154.TabIndex = 0;
			this.ultraLabel154.Text = "Security Deposit Amount (Min. 10K)";
			// 
			// ultraLabel155
			// 
			this.ultraLabel155.AutoSize = true;
			this.ultraLabel155.Location = new System.Drawing.Point(477, 46);
			this.ultraLabel155.Name = "ultraLabel155";
			this.ultraLabel155.Size = new System.Drawing.Size(148, 16);
			this.ultraLabel155.TabIndex = 0;
			this.ultraLabel155.Text = "Effect on Existing Network";
			// 
			// ulblExistingDistributorOfSELRADEX
			// 
			this.ulblExistingDistributorOfSELRADEX.AutoSize = true;
			this.ulblExistingDistributorOfSELRADEX.Location = new System.Drawing.Point(477, 24);
			this.ulblExistingDistributorOfSELRADEX.Name = "ulblExistingDistributorOfSELRADEX";
			this.ulblExistingDistributorOfSELRADEX.Size = new System.Drawing.Size(316, 16);
			this.ulblExistingDistributorOfSELRADEX.TabIndex = 0;
			this.ulblExistingDistributorOfSELRADEX.Text = "Existing Distributor of Northfield Crop Care";
			// 
			// ultraLabel150
			// 
			this.ultraLabel150.AutoSize = true;
			this.ultraLabel150.Location = new System.Drawing.Point(6, 156);
			this.ultraLabel150.Name = "ultraLabel150";
			this.ultraLabel150.Size = new System.Drawing.Size(198, 16);
			this.ultraLabel150.TabIndex = 0;
			this.ultraLabel150.Text = "Security Deposit has been collected";
			// 
			// ultraLabel139
			// 
			this.ultraLabel139.AutoSize = true;
			this.ultraLabel139.Location = new System.Drawing.Point(6, 249);
			this.ultraLabel139.Name = "ultraLabel139";
			this.ultraLabel139.Size = new System.Drawing.Size(85, 16);
			this.ultraLabel139.TabIndex = 0;
			this.ultraLabel139.Text = "Blank Cheques";
			// 
			// ultraLabel164
			// 
			this.ultraLabel164.AutoSize = true;
			this.ultraLabel164.Location = new System.Drawing.Point(6, 24);
			this.ultraLabel164.Name = "ultraLabel164";
			this.ultraLabel164.Size = new System.Drawing.Size(277, 16);
			this.ultraLabel164.TabIndex = 0;
			this.ultraLabel164.Text = "Statement of primary bank account(s) of business";
			// 
			// uPanelBottom
			// 
			// 
			// uPanelBottom.ClientArea
			// 
			this.uPanelBottom.ClientArea.Controls.Add(this.uBtnApprove);
			this.uPanelBottom.ClientArea.Controls.Add(this.uBtnLast);
			this.uPanelBottom.ClientArea.Controls.Add(this.uBtnReject);
			this.uPanelBottom.ClientArea.Controls.Add(this.uBtnNext);
			this.uPanelBottom.ClientArea.Controls.Add(this.uBtnPrevious);
			this.uPanelBottom.ClientArea.Controls.Add(this.uBtnFirst);
			this.uPanelBottom.ClientArea.Controls.Add(this.uBtnClose);
			this.uPanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom;
			this.uPanelBottom.Location = new System.Drawing.Point(4, 462);
			this.uPanelBottom.Name = "uPanelBottom";
			this.uPanelBottom.Size = new System.Drawing.Size(951, 30);
			this.uPanelBottom.TabIndex = 16;
			// 
			// uBtnApprove
			// 
			appearance30.Image = global::CMS.Properties.Resources.Approve;
			this.uBtnApprove.Appearance = appearance30;
			this.uBtnApprove.Dock = System.Windows.Forms.DockStyle.Right;
			this.uBtnApprove.Location = new System.Drawing.Point(726, 0);
			this.uBtnApprove.Name = "uBtnApprove";
			this.uBtnApprove.Size = new System.Drawing.Size(75, 30);
			this.uBtnApprove.TabIndex = 6;
			this.uBtnApprove.Text = "Approve";
			this.uBtnApprove.Click += new System.EventHandler(this.uBtnApprove_Click);
			// 
			// uBtnLast
			// 
			appearance31.Image = global::CMS.Properties.Resources.last;
			appearance31.ImageHAlign = Infragistics.Win.HAlign.Center;
			this.uBtnLast.Appearance = appearance31;
			this.uBtnLast.Dock = System.Windows.Forms.DockStyle.Left;
			this.uBtnLast.Location = new System.Drawing.Point(230, 0);
			this.uBtnLast.Name = "uBtnLast";
			this.uBtnLast.Size = new System.Drawing.Size(75, 30);
			this.uBtnLast.TabIndex = 3;
			this.uBtnLast.Text = "Last";
			this.uBtnLast.Click += new System.EventHandler(this.uBtnLast_Click);
			// 
			// uBtnReject
			// 
			appearance32.Image = global::CMS.Properties.Resources.Reject;
			this.uBtnReject.Appearance = appearance32;
			this.uBtnReject.Dock = System.Windows.Forms.DockStyle.Right;
			this.uBtnReject.Location = new System.Drawing.Point(801, 0);
			this.uBtnReject.Name = "uBtnReject";
			this.uBtnReject.Size = new System.Drawing.Size(75, 30);
			this.uBtnReject.TabIndex = 4;
			this.uBtnReject.Text = "Reject";
			this.uBtnReject.Click += new System.EventHandler(this.uBtnReject_Click);
			// 
			// uBtnNext
			// 
			appearance33.Image = global::CMS.Properties.Resources.next;
			appearance33.ImageHAlign = Infragistics.Win.HAlign.Center;
			this.uBtnNext.Appearance = appearance33;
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
			appearance34.Image = global::CMS.Properties.Resources.previous;
			this.uBtnPrevious.Appearance = appearance34;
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
			appearance35.Image = global::CMS.Properties.Resources.first;
			this.uBtnFirst.Appearance = appearance35;
			this.uBtnFirst.Dock = System.Windows.Forms.DockStyle.Left;
			this.uBtnFirst.Location = new System.Drawing.Point(0, 0);
			this.uBtnFirst.Name = "uBtnFirst";
			this.uBtnFirst.Size = new System.Drawing.Size(75, 30);
			this.uBtnFirst.TabIndex = 0;
			this.uBtnFirst.Text = "First";
			this.uBtnFirst.Click += new System.EventHandler(this.uBtnFirst_Click);
			// 
			// uBtnClose
			// 
			appearance36.Image = global::CMS.Properties.Resources.close;
			this.uBtnClose.Appearance = appearance36;
			this.uBtnClose.Dock = System.Windows.Forms.DockStyle.Right;
			this.uBtnClose.Location = new System.Drawing.Point(876, 0);
			this.uBtnClose.Name = "uBtnClose";
			this.uBtnClose.Size = new System.Drawing.Size(75, 30);
			this.uBtnClose.TabIndex = 5;
			this.uBtnClose.Text = "Close";
			// 
			// panelBody
			// 
			// 
			// panelBody.ClientArea
			// 
			this.panelBody.ClientArea.Controls.Add(this.uTabControlDistributorship);
			this.panelBody.Dock = System.Windows.Forms.DockStyle.Fill;
			this.panelBody.Location = new System.Drawing.Point(4, 26);
			this.panelBody.Name = "panelBody";
			this.panelBody.Size = new System.Drawing.Size(951, 436);
			this.panelBody.TabIndex = 17;
			// 
			// uTabControlDistributorship
			// 
			this.uTabControlDistributorship.Controls.Add(this.ultraTabSharedControlsPage1);
			this.uTabControlDistributorship.Controls.Add(this.ultraTabPageControl10);
			this.uTabControlDistributorship.Controls.Add(this.ultraTabPageControl11);
			this.uTabControlDistributorship.Dock = System.Windows.Forms.DockStyle.Fill;
			this.uTabControlDistributorship.Location = new System.Drawing.Point(0, 0);
			this.uTabControlDistributorship.Name = "uTabControlDistributorship";
			this.uTabControlDistributorship.SharedControlsPage = this.ultraTabSharedControlsPage1;
			this.uTabControlDistributorship.Size = new System.Drawing.Size(951, 436);
			this.uTabControlDistributorship.Style = Infragistics.Win.UltraWinTabControl.UltraTabControlStyle.VisualStudio2005;
			this.uTabControlDistributorship.TabIndex = 0;
			ultraTab1.TabPage = this.ultraTabPageControl10;
			ultraTab1.Text = "Part-Internal1";
			ultraTab2.TabPage = this.ultraTabPageControl11;
			ultraTab2.Text = "Part-Internal2";
			this.uTabControlDistributorship.Tabs.AddRange(new Infragistics.Win.UltraWinTabControl.UltraTab[] {
            ultraTab1,
            ultraTab2});
			this.uTabControlDistributorship.SelectedTabChanged += new Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventHandler(this.uTabControlDistributorship_SelectedTabChanged);
			// 
			// ultraTabSharedControlsPage1
			// 
			this.ultraTabSharedControlsPage1.Location = new System.Drawing.Point(-10000, -10000);
			this.ultraTabSharedControlsPage1.Name = "ultraTabSharedControlsPage1";
			this.ultraTabSharedControlsPage1.Size = new System.Drawing.Size(951, 436);
			// 
			// uTxtVerifierJustification
			// 
			this.uTxtVerifierJustification.Location = new System.Drawing.Point(524, 349);
			this.uTxtVerifierJustification.Multiline = true;
			this.uTxtVerifierJustification.Name = "uTxtVerifierJustification";
			this.uTxtVerifierJustification.Size = new System.Drawing.Size(406, 50);
			this.uTxtVerifierJustification.TabIndex = 114;
			// 
			// ultraLabel12
			// 
			this.ultraLabel12.AutoSize = true;
			this.ultraLabel12.Location = new System.Drawing.Point(478, 327);
			this.ultraLabel12.Name = "ultraLabel12";
			this.ultraLabel12.Size = new System.Drawing.Size(122, 16);
			this.ultraLabel12.TabIndex = 113;
			this.ultraLabel12.Text = "Approver Justification";
			// 
			// uTxtRequesterJustification
			// 
			this.uTxtRequesterJustification.Location = new System.Drawing.Point(524, 271);
			this.uTxtRequesterJustification.Multiline = true;
			this.uTxtRequesterJustification.Name = "uTxtRequesterJustification";
			this.uTxtRequesterJustification.ReadOnly = true;
			this.uTxtRequesterJustification.Size = new System.Drawing.Size(406, 50);
			this.uTxtRequesterJustification.TabIndex = 112;
			// 
			// ultraLabel11
			// 
			this.ultraLabel11.AutoSize = true;
			this.ultraLabel11.Location = new System.Drawing.Point(478, 249);
			this.ultraLabel11.Name = "ultraLabel11";
			this.ultraLabel11.Size = new System.Drawing.Size(127, 16);
			this.ultraLabel11.TabIndex = 111;
			this.ultraLabel11.Text = "Requester Justification";
			// 
			// ApprovalRequestEditorForm
			// 
			this.AutoScaleDimensions = new System.Drawing.SizeF(7F, 14F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new System.Drawing.Size(959, 496);
			this.Controls.Add(this.panelBody);
			this.Controls.Add(this.uPanelBottom);
			this.Name = "ApprovalRequestEditorForm";
			this.Text = "Distributorship";
			this.Load += new System.EventHandler(this.ApprovalRequestEditorForm_Load);
			this.Controls.SetChildIndex(this.uPanelBottom, 0);
			this.Controls.SetChildIndex(this.panelBody, 0);
			this.ultraTabPageControl10.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox18)).EndInit();
			this.ultraGroupBox18.ResumeLayout(false);
			this.ultraGroupBox18.PerformLayout();
			((System.ComponentModel.ISupportInitialize)(this.uOptSeedLicenseSignedAndStamped)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptSeedLicenseRenewalAppCollected)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptIsSeedLicenseValidFromDate)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptSeedLicenseTalliesWithIDProof)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uTxtJunior)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uTxtSenior)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uTxtGIC)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptRepresentativeSignatureOnPage6)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uTxtOrganizationName)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptRepresentativePhotographOnPage1)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptPANSignedAndStamped)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptGSTCertificateSignedAndStamped)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptIDProofSignedAndStamped)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptRepresentativeSignatureOnPage1)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptFilledupPage3MandetoryFields)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptAddressProofSignedAndStamped)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptFilledupPage6MandetoryFields)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptFilledupPage2MandetoryFields)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptAddressProofTalliesWIthPAN)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptFilledupPage4MandetoryFields)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptFilledupPage1MandetoryFields)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptAddressProofTalliesWithIDProof)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptPANTalliesWithIDProof)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptGSTCertificateTalliesWithIDProof)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptIDProofTalliesWIthPAN)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptAddressProofType)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptIDProofType)).EndInit();
			this.ultraTabPageControl11.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox19)).EndInit();
			this.ultraGroupBox19.ResumeLayout(false);
			this.ultraGroupBox19.PerformLayout();
			((System.ComponentModel.ISupportInitialize)(this.uTxtBankNameOfBlankCheque)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uTxtApprovedCreditLimit)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptSeedsLicenseRenewalApplied)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uTxtRequiredCreditLimit)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uTxtNearestDistributorsDistance)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uTxtProposedBusinessVolume)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uTxtNearestDistributorsName)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uTxtSecurityDepositeAmount)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptExistingNetworkEffect)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptExistingDistributorOfSELRADEX)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptSecurityDepositeCollected)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptBlankChequeIsNoCrossed)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptBlankChequeContainsNoDate)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptBankStatementSignedAndStamped)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptBlankChequeValidSignature)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptBankStatementSignificantTransaction)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptBlankChequeNonCooperativeBank)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptBankStatementForLast3Months)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptBlankCheque3Leaf)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uOptBankStatementTalliesWithIDProof)).EndInit();
			this.uPanelBottom.ClientArea.ResumeLayout(false);
			this.uPanelBottom.ResumeLayout(false);
			this.panelBody.ClientArea.ResumeLayout(false);
			this.panelBody.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)(this.uTabControlDistributorship)).EndInit();
			this.uTabControlDistributorship.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)(this.uTxtVerifierJustification)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.uTxtRequesterJustification)).EndInit();
			this.ResumeLayout(false);

		}
		#endregion



	}
}
