namespace CMS
{
    public partial class ApprovedDistributorshipEditorForm : BaseForm
    {
        #region Windows Form Designer generated code

        private void InitializeComponent() {
            Infragistics.Win.Appearance appearance26 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance31 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem1 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem2 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem3 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem4 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance51 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem13 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem14 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem15 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem16 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem17 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem18 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem19 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem20 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance52 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance55 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem23 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem24 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem25 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem26 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance4 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance15 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem31 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem32 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem33 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance57 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance58 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem34 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem35 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem36 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem38 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem39 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance24 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance36 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance38 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem44 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem45 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton1 = new Infragistics.Win.UltraWinEditors.EditorButton("Browse");
            Infragistics.Win.UltraWinEditors.EditorButton editorButton2 = new Infragistics.Win.UltraWinEditors.EditorButton("Remove");
            Infragistics.Win.ValueListItem valueListItem5 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem6 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem7 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem8 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem9 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem10 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem11 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem12 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance54 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance59 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance60 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance61 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance75 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem46 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem53 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem54 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance30 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance43 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance10 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance18 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance62 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance72 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance73 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance76 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance17 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance66 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance65 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance84 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance85 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance69 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance68 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance67 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance47 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance63 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance71 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance74 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance37 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab1 = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab2 = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab3 = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab6 = new Infragistics.Win.UltraWinTabControl.UltraTab();
            ultraTabPageControl1 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
            this.lblUpload = new Infragistics.Win.Misc.UltraLabel();
            this.ultraGroupBox2 = new Infragistics.Win.Misc.UltraGroupBox();
            this.uTxtRepresentativeName = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uOptRepresentativeType = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.ultraGroupBox3 = new Infragistics.Win.Misc.UltraGroupBox();
            this.uOptNatureOfEntity = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.ultraLabel13 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtOtherNatureOfEntity = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraGroupBox1 = new Infragistics.Win.Misc.UltraGroupBox();
            this.uTxtPostalAddressPIN = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel11 = new Infragistics.Win.Misc.UltraLabel();
            this.uCmbPostalAddressState = new Infragistics.Win.UltraWinEditors.UltraComboEditor();
            this.ultraLabel10 = new Infragistics.Win.Misc.UltraLabel();
            this.uCmbPostalAddressDistrict = new Infragistics.Win.UltraWinEditors.UltraComboEditor();
            this.ultraLabel9 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtPostalAddressPO = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel8 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtPostalAddressStreet = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel7 = new Infragistics.Win.Misc.UltraLabel();
            this.uOptTypeOfLocation = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.ultraLabel6 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtOrganizationName = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel1 = new Infragistics.Win.Misc.UltraLabel();
            ultraTabPageControl5 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
            this.ultraLabel175 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel174 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel5 = new Infragistics.Win.Misc.UltraLabel();
            this.uCmbJNR = new Infragistics.Win.UltraWinEditors.UltraComboEditor();
            this.uCmbSNR = new Infragistics.Win.UltraWinEditors.UltraComboEditor();
            this.uCmbGIC = new Infragistics.Win.UltraWinEditors.UltraComboEditor();
            this.uTxtPANNo = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uOptHasRegisteredGST = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uOptHasCompositeGST = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uTxtGSTNo = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraGroupBox5 = new Infragistics.Win.Misc.UltraGroupBox();
            this.uOptSeedsLicenseRenewalApplied = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.ultraLabel181 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtSeedLicenseIssuedBy = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel27 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel26 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtSeedLicenseValidUpto = new Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit();
            this.uTxtSeedLicenseNo = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel25 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel24 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel23 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel22 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel21 = new Infragistics.Win.Misc.UltraLabel();
            this.uOptCommunicationMode = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.ultraLabel20 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraGroupBox4 = new Infragistics.Win.Misc.UltraGroupBox();
            this.ultraLabel19 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtEmail = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel18 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtWhatsAppNo = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel17 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtMobileNo = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel16 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtResidenceNo = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel15 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtOfficeNo = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            ultraTabPageControl2 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
            this.uTxtAreaOfOperation = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel163 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtPreferredTransporterOrCourier = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel79 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraGroupBox20 = new Infragistics.Win.Misc.UltraGroupBox();
            this.ultraPanel1 = new Infragistics.Win.Misc.UltraPanel();
            this.ultraLabel180 = new Infragistics.Win.Misc.UltraLabel();
            this.uBtnAuthorizedPersonPhotoRemove = new Infragistics.Win.Misc.UltraButton();
            this.uBtnAuthorizedPersonPhotoBrowse = new Infragistics.Win.Misc.UltraButton();
            this.uPicAuthorizedPersonPhoto = new Infragistics.Win.UltraWinEditors.UltraPictureBox();
            this.uOptAuthorizedPersonRelationship = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.ultraLabel32 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel34 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtAuthorizedPersonPhoto = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uTxtAuthorizedPersonName = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uOptAuthorizedPersonGender = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.ultraLabel33 = new Infragistics.Win.Misc.UltraLabel();
            ultraTabPageControl4 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
            this.ultraLabel144 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtBlankChequeFile = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uOptBlankCheque3Leaf = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.ultraLabel143 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel140 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel139 = new Infragistics.Win.Misc.UltraLabel();
            this.uOptHasCCODBankFacility = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.uOptPaidThrough = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.ultraLabel93 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtChequeNo = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel94 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel92 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtSecurityDeposite = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uTxtCCODLimitInLakhs = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel91 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtCCODBranchNameWithAddress = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel90 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtCCODBankName = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel89 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel88 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraGroupBox16 = new Infragistics.Win.Misc.UltraGroupBox();
            this.uOptPrimaryAccountType = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.ultraLabel87 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtPrimaryAccountNo = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel86 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtPrimaryIFSCode = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel85 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtPrimaryBankName = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel84 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtPrimaryBranchNameWithAddress = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel83 = new Infragistics.Win.Misc.UltraLabel();
            this.uPanelBottom = new Infragistics.Win.Misc.UltraPanel();
            this.uBtnSaveAsDraft = new Infragistics.Win.Misc.UltraButton();
            this.uBtnLast = new Infragistics.Win.Misc.UltraButton();
            this.uBtnNext = new Infragistics.Win.Misc.UltraButton();
            this.uBtnPrevious = new Infragistics.Win.Misc.UltraButton();
            this.uBtnFirst = new Infragistics.Win.Misc.UltraButton();
            this.uBtnClose = new Infragistics.Win.Misc.UltraButton();
            this.panelBody = new Infragistics.Win.Misc.UltraPanel();
            this.uTabControlDistributorship = new Infragistics.Win.UltraWinTabControl.UltraTabControl();
            this.ultraTabSharedControlsPage1 = new Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage();
            ultraTabPageControl1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox2)).BeginInit();
            this.ultraGroupBox2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtRepresentativeName)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptRepresentativeType)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox3)).BeginInit();
            this.ultraGroupBox3.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uOptNatureOfEntity)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtOtherNatureOfEntity)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox1)).BeginInit();
            this.ultraGroupBox1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressPIN)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbPostalAddressState)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbPostalAddressDistrict)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressPO)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressStreet)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptTypeOfLocation)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtOrganizationName)).BeginInit();
            ultraTabPageControl5.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbJNR)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbSNR)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbGIC)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPANNo)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptHasRegisteredGST)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptHasCompositeGST)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtGSTNo)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox5)).BeginInit();
            this.ultraGroupBox5.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSeedsLicenseRenewalApplied)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtSeedLicenseIssuedBy)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtSeedLicenseNo)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptCommunicationMode)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox4)).BeginInit();
            this.ultraGroupBox4.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtEmail)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtWhatsAppNo)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtMobileNo)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtResidenceNo)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtOfficeNo)).BeginInit();
            ultraTabPageControl2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtAreaOfOperation)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPreferredTransporterOrCourier)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox20)).BeginInit();
            this.ultraGroupBox20.SuspendLayout();
            this.ultraPanel1.ClientArea.SuspendLayout();
            this.ultraPanel1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uOptAuthorizedPersonRelationship)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtAuthorizedPersonPhoto)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtAuthorizedPersonName)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptAuthorizedPersonGender)).BeginInit();
            ultraTabPageControl4.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtBlankChequeFile)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptBlankCheque3Leaf)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptHasCCODBankFacility)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptPaidThrough)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtChequeNo)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtSecurityDeposite)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtCCODLimitInLakhs)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtCCODBranchNameWithAddress)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtCCODBankName)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox16)).BeginInit();
            this.ultraGroupBox16.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uOptPrimaryAccountType)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryAccountNo)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryIFSCode)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryBankName)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryBranchNameWithAddress)).BeginInit();
            this.uPanelBottom.ClientArea.SuspendLayout();
            this.uPanelBottom.SuspendLayout();
            this.panelBody.ClientArea.SuspendLayout();
            this.panelBody.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTabControlDistributorship)).BeginInit();
            this.uTabControlDistributorship.SuspendLayout();
            this.SuspendLayout();
            // 
            // ultraTabPageControl1
            // 
            ultraTabPageControl1.Controls.Add(this.lblUpload);
            ultraTabPageControl1.Controls.Add(this.ultraGroupBox2);
            ultraTabPageControl1.Controls.Add(this.ultraGroupBox3);
            ultraTabPageControl1.Controls.Add(this.ultraGroupBox1);
            ultraTabPageControl1.Controls.Add(this.uTxtOrganizationName);
            ultraTabPageControl1.Controls.Add(this.ultraLabel1);
            ultraTabPageControl1.Location = new System.Drawing.Point(-10000, -10000);
            ultraTabPageControl1.Name = "ultraTabPageControl1";
            ultraTabPageControl1.Size = new System.Drawing.Size(531, 446);
            // 
            // lblUpload
            // 
            appearance26.BackColor = System.Drawing.Color.Transparent;
            this.lblUpload.Appearance = appearance26;
            this.lblUpload.AutoSize = true;
            this.lblUpload.Font = new System.Drawing.Font("Tahoma", 9F);
            this.lblUpload.Location = new System.Drawing.Point(8, 29);
            this.lblUpload.Name = "lblUpload";
            this.lblUpload.Size = new System.Drawing.Size(167, 16);
            this.lblUpload.TabIndex = 2;
            this.lblUpload.Text = "1) Name of the Organization*";
            // 
            // ultraGroupBox2
            // 
            this.ultraGroupBox2.Controls.Add(this.uTxtRepresentativeName);
            this.ultraGroupBox2.Controls.Add(this.uOptRepresentativeType);
            this.ultraGroupBox2.Location = new System.Drawing.Point(228, 218);
            this.ultraGroupBox2.Name = "ultraGroupBox2";
            this.ultraGroupBox2.Size = new System.Drawing.Size(235, 149);
            this.ultraGroupBox2.TabIndex = 16;
            this.ultraGroupBox2.Text = "4) Name of Representative*";
            // 
            // uTxtRepresentativeName
            // 
            this.uTxtRepresentativeName.Location = new System.Drawing.Point(22, 21);
            this.uTxtRepresentativeName.Name = "uTxtRepresentativeName";
            this.uTxtRepresentativeName.Size = new System.Drawing.Size(198, 23);
            this.uTxtRepresentativeName.TabIndex = 13;
            // 
            // uOptRepresentativeType
            // 
            this.uOptRepresentativeType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem1.DataValue = "Proprietor";
            valueListItem1.DisplayText = "Proprietor";
            valueListItem2.DataValue = "Managing Partner";
            valueListItem2.DisplayText = "Managing Partner";
            valueListItem3.DataValue = "Director";
            valueListItem3.DisplayText = "Director";
            appearance51.TextHAlignAsString = "Left";
            valueListItem4.Appearance = appearance51;
            valueListItem4.DataValue = "Authorised Signatory";
            valueListItem4.DisplayText = "Authorised Signatory";
            this.uOptRepresentativeType.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem1,
            valueListItem2,
            valueListItem3,
            valueListItem4});
            this.uOptRepresentativeType.ItemSpacingHorizontal = 10;
            this.uOptRepresentativeType.ItemSpacingVertical = 3;
            this.uOptRepresentativeType.Location = new System.Drawing.Point(22, 50);
            this.uOptRepresentativeType.Name = "uOptRepresentativeType";
            this.uOptRepresentativeType.Size = new System.Drawing.Size(133, 84);
            this.uOptRepresentativeType.TabIndex = 12;
            // 
            // ultraGroupBox3
            // 
            this.ultraGroupBox3.Controls.Add(this.uOptNatureOfEntity);
            this.ultraGroupBox3.Controls.Add(this.ultraLabel13);
            this.ultraGroupBox3.Controls.Add(this.uTxtOtherNatureOfEntity);
            this.ultraGroupBox3.Location = new System.Drawing.Point(6, 216);
            this.ultraGroupBox3.Name = "ultraGroupBox3";
            this.ultraGroupBox3.Size = new System.Drawing.Size(210, 151);
            this.ultraGroupBox3.TabIndex = 15;
            this.ultraGroupBox3.Text = "3) Nature of the Entity*";
            // 
            // uOptNatureOfEntity
            // 
            this.uOptNatureOfEntity.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem13.DataValue = "Sole Proprietorship";
            valueListItem13.DisplayText = "Sole Proprietorship";
            valueListItem14.DataValue = "Partnership";
            valueListItem14.DisplayText = "Partnership";
            valueListItem15.DataValue = "Private Limited Co.";
            valueListItem15.DisplayText = "Private Limited Co.";
            appearance52.TextHAlignAsString = "Left";
            valueListItem16.Appearance = appearance52;
            valueListItem16.DataValue = "Cooperative/Society";
            valueListItem16.DisplayText = "Cooperative/Society";
            valueListItem17.DataValue = "Others";
            valueListItem17.DisplayText = "Others";
            this.uOptNatureOfEntity.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem13,
            valueListItem14,
            valueListItem15,
            valueListItem16,
            valueListItem17});
            this.uOptNatureOfEntity.ItemSpacingHorizontal = 10;
            this.uOptNatureOfEntity.ItemSpacingVertical = 3;
            this.uOptNatureOfEntity.Location = new System.Drawing.Point(14, 21);
            this.uOptNatureOfEntity.Name = "uOptNatureOfEntity";
            this.uOptNatureOfEntity.Size = new System.Drawing.Size(133, 95);
            this.uOptNatureOfEntity.TabIndex = 6;
            // 
            // ultraLabel13
            // 
            this.ultraLabel13.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel13.Location = new System.Drawing.Point(8, 125);
            this.ultraLabel13.Name = "ultraLabel13";
            this.ultraLabel13.Size = new System.Drawing.Size(50, 17);
            this.ultraLabel13.TabIndex = 9;
            this.ultraLabel13.Text = "Specify";
            // 
            // uTxtOtherNatureOfEntity
            // 
            this.uTxtOtherNatureOfEntity.Location = new System.Drawing.Point(59, 121);
            this.uTxtOtherNatureOfEntity.Name = "uTxtOtherNatureOfEntity";
            this.uTxtOtherNatureOfEntity.Size = new System.Drawing.Size(139, 23);
            this.uTxtOtherNatureOfEntity.TabIndex = 10;
            // 
            // ultraGroupBox1
            // 
            this.ultraGroupBox1.Controls.Add(this.uTxtPostalAddressPIN);
            this.ultraGroupBox1.Controls.Add(this.ultraLabel11);
            this.ultraGroupBox1.Controls.Add(this.uCmbPostalAddressState);
            this.ultraGroupBox1.Controls.Add(this.ultraLabel10);
            this.ultraGroupBox1.Controls.Add(this.uCmbPostalAddressDistrict);
            this.ultraGroupBox1.Controls.Add(this.ultraLabel9);
            this.ultraGroupBox1.Controls.Add(this.uTxtPostalAddressPO);
            this.ultraGroupBox1.Controls.Add(this.ultraLabel8);
            this.ultraGroupBox1.Controls.Add(this.uTxtPostalAddressStreet);
            this.ultraGroupBox1.Controls.Add(this.ultraLabel7);
            this.ultraGroupBox1.Controls.Add(this.uOptTypeOfLocation);
            this.ultraGroupBox1.Controls.Add(this.ultraLabel6);
            this.ultraGroupBox1.Location = new System.Drawing.Point(4, 54);
            this.ultraGroupBox1.Name = "ultraGroupBox1";
            this.ultraGroupBox1.Size = new System.Drawing.Size(520, 156);
            this.ultraGroupBox1.TabIndex = 4;
            this.ultraGroupBox1.Text = "2) Full Postal Address for correspondence*";
            // 
            // uTxtPostalAddressPIN
            // 
            this.uTxtPostalAddressPIN.Location = new System.Drawing.Point(313, 124);
            this.uTxtPostalAddressPIN.MaxLength = 6;
            this.uTxtPostalAddressPIN.Name = "uTxtPostalAddressPIN";
            this.uTxtPostalAddressPIN.Size = new System.Drawing.Size(198, 23);
            this.uTxtPostalAddressPIN.TabIndex = 15;
            // 
            // ultraLabel11
            // 
            this.ultraLabel11.AutoSize = true;
            this.ultraLabel11.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel11.Location = new System.Drawing.Point(277, 128);
            this.ultraLabel11.Name = "ultraLabel11";
            this.ultraLabel11.Size = new System.Drawing.Size(29, 16);
            this.ultraLabel11.TabIndex = 14;
            this.ultraLabel11.Text = "PIN: ";
            // 
            // uCmbPostalAddressState
            // 
            this.uCmbPostalAddressState.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList;
            this.uCmbPostalAddressState.Location = new System.Drawing.Point(53, 124);
            this.uCmbPostalAddressState.Name = "uCmbPostalAddressState";
            this.uCmbPostalAddressState.Size = new System.Drawing.Size(198, 23);
            this.uCmbPostalAddressState.TabIndex = 13;
            // 
            // ultraLabel10
            // 
            this.ultraLabel10.AutoSize = true;
            this.ultraLabel10.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel10.Location = new System.Drawing.Point(6, 128);
            this.ultraLabel10.Name = "ultraLabel10";
            this.ultraLabel10.Size = new System.Drawing.Size(37, 16);
            this.ultraLabel10.TabIndex = 12;
            this.ultraLabel10.Text = "State: ";
            // 
            // uCmbPostalAddressDistrict
            // 
            this.uCmbPostalAddressDistrict.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList;
            this.uCmbPostalAddressDistrict.Location = new System.Drawing.Point(324, 95);
            this.uCmbPostalAddressDistrict.Name = "uCmbPostalAddressDistrict";
            this.uCmbPostalAddressDistrict.Size = new System.Drawing.Size(187, 23);
            this.uCmbPostalAddressDistrict.TabIndex = 11;
            this.uCmbPostalAddressDistrict.ValueChanged += new System.EventHandler(this.uCmbPostalAddressDistrict_ValueChanged);
            // 
            // ultraLabel9
            // 
            this.ultraLabel9.AutoSize = true;
            this.ultraLabel9.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel9.Location = new System.Drawing.Point(266, 99);
            this.ultraLabel9.Name = "ultraLabel9";
            this.ultraLabel9.Size = new System.Drawing.Size(47, 16);
            this.ultraLabel9.TabIndex = 9;
            this.ultraLabel9.Text = "District: ";
            // 
            // uTxtPostalAddressPO
            // 
            this.uTxtPostalAddressPO.Location = new System.Drawing.Point(53, 95);
            this.uTxtPostalAddressPO.Name = "uTxtPostalAddressPO";
            this.uTxtPostalAddressPO.Size = new System.Drawing.Size(198, 23);
            this.uTxtPostalAddressPO.TabIndex = 8;
            // 
            // ultraLabel8
            // 
            this.ultraLabel8.AutoSize = true;
            this.ultraLabel8.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel8.Location = new System.Drawing.Point(6, 99);
            this.ultraLabel8.Name = "ultraLabel8";
            this.ultraLabel8.Size = new System.Drawing.Size(32, 16);
            this.ultraLabel8.TabIndex = 7;
            this.ultraLabel8.Text = "P.O.: ";
            // 
            // uTxtPostalAddressStreet
            // 
            this.uTxtPostalAddressStreet.Location = new System.Drawing.Point(92, 44);
            this.uTxtPostalAddressStreet.Multiline = true;
            this.uTxtPostalAddressStreet.Name = "uTxtPostalAddressStreet";
            this.uTxtPostalAddressStreet.Size = new System.Drawing.Size(419, 46);
            this.uTxtPostalAddressStreet.TabIndex = 6;
            // 
            // ultraLabel7
            // 
            this.ultraLabel7.AutoSize = true;
            this.ultraLabel7.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel7.Location = new System.Drawing.Point(6, 44);
            this.ultraLabel7.Name = "ultraLabel7";
            this.ultraLabel7.Size = new System.Drawing.Size(77, 16);
            this.ultraLabel7.TabIndex = 5;
            this.ultraLabel7.Text = "Street Name: ";
            // 
            // uOptTypeOfLocation
            // 
            this.uOptTypeOfLocation.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem23.DataValue = "Office";
            valueListItem23.DisplayText = "Office";
            valueListItem24.DataValue = "Shop";
            valueListItem24.DisplayText = "Shop";
            valueListItem25.DataValue = "Godown";
            valueListItem25.DisplayText = "Godown";
            appearance55.TextHAlignAsString = "Left";
            valueListItem26.Appearance = appearance55;
            valueListItem26.DataValue = "Residence";
            valueListItem26.DisplayText = "Residence";
            this.uOptTypeOfLocation.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem23,
            valueListItem24,
            valueListItem25,
            valueListItem26});
            this.uOptTypeOfLocation.ItemSpacingHorizontal = 10;
            this.uOptTypeOfLocation.Location = new System.Drawing.Point(121, 21);
            this.uOptTypeOfLocation.Name = "uOptTypeOfLocation";
            this.uOptTypeOfLocation.Size = new System.Drawing.Size(289, 17);
            this.uOptTypeOfLocation.TabIndex = 4;
            // 
            // ultraLabel6
            // 
            this.ultraLabel6.AutoSize = true;
            this.ultraLabel6.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel6.Location = new System.Drawing.Point(6, 21);
            this.ultraLabel6.Name = "ultraLabel6";
            this.ultraLabel6.Size = new System.Drawing.Size(100, 16);
            this.ultraLabel6.TabIndex = 3;
            this.ultraLabel6.Text = "Type of Location:";
            // 
            // uTxtOrganizationName
            // 
            this.uTxtOrganizationName.Location = new System.Drawing.Point(181, 25);
            this.uTxtOrganizationName.Name = "uTxtOrganizationName";
            this.uTxtOrganizationName.Size = new System.Drawing.Size(334, 23);
            this.uTxtOrganizationName.TabIndex = 3;
            // 
            // ultraLabel1
            // 
            appearance31.TextHAlignAsString = "Center";
            this.ultraLabel1.Appearance = appearance31;
            this.ultraLabel1.Dock = System.Windows.Forms.DockStyle.Top;
            this.ultraLabel1.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold);
            this.ultraLabel1.Location = new System.Drawing.Point(0, 0);
            this.ultraLabel1.Name = "ultraLabel1";
            this.ultraLabel1.Size = new System.Drawing.Size(531, 23);
            this.ultraLabel1.TabIndex = 1;
            this.ultraLabel1.Text = "PART A: Basic Information of Applicant";
            // 
            // ultraTabPageControl5
            // 
            ultraTabPageControl5.Controls.Add(this.ultraLabel175);
            ultraTabPageControl5.Controls.Add(this.ultraLabel174);
            ultraTabPageControl5.Controls.Add(this.ultraLabel5);
            ultraTabPageControl5.Controls.Add(this.uCmbJNR);
            ultraTabPageControl5.Controls.Add(this.uCmbSNR);
            ultraTabPageControl5.Controls.Add(this.uCmbGIC);
            ultraTabPageControl5.Controls.Add(this.uTxtPANNo);
            ultraTabPageControl5.Controls.Add(this.uOptHasRegisteredGST);
            ultraTabPageControl5.Controls.Add(this.uOptHasCompositeGST);
            ultraTabPageControl5.Controls.Add(this.uTxtGSTNo);
            ultraTabPageControl5.Controls.Add(this.ultraGroupBox5);
            ultraTabPageControl5.Controls.Add(this.ultraLabel24);
            ultraTabPageControl5.Controls.Add(this.ultraLabel23);
            ultraTabPageControl5.Controls.Add(this.ultraLabel22);
            ultraTabPageControl5.Controls.Add(this.ultraLabel21);
            ultraTabPageControl5.Controls.Add(this.uOptCommunicationMode);
            ultraTabPageControl5.Controls.Add(this.ultraLabel20);
            ultraTabPageControl5.Controls.Add(this.ultraGroupBox4);
            ultraTabPageControl5.Location = new System.Drawing.Point(-10000, -10000);
            ultraTabPageControl5.Name = "ultraTabPageControl5";
            ultraTabPageControl5.Size = new System.Drawing.Size(531, 446);
            // 
            // ultraLabel175
            // 
            this.ultraLabel175.AutoSize = true;
            this.ultraLabel175.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel175.Location = new System.Drawing.Point(353, 374);
            this.ultraLabel175.Name = "ultraLabel175";
            this.ultraLabel175.Size = new System.Drawing.Size(37, 16);
            this.ultraLabel175.TabIndex = 50;
            this.ultraLabel175.Text = "Junior";
            // 
            // ultraLabel174
            // 
            this.ultraLabel174.AutoSize = true;
            this.ultraLabel174.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel174.Location = new System.Drawing.Point(179, 374);
            this.ultraLabel174.Name = "ultraLabel174";
            this.ultraLabel174.Size = new System.Drawing.Size(39, 16);
            this.ultraLabel174.TabIndex = 49;
            this.ultraLabel174.Text = "Senior";
            // 
            // ultraLabel5
            // 
            this.ultraLabel5.AutoSize = true;
            this.ultraLabel5.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel5.Location = new System.Drawing.Point(8, 375);
            this.ultraLabel5.Name = "ultraLabel5";
            this.ultraLabel5.Size = new System.Drawing.Size(90, 16);
            this.ultraLabel5.TabIndex = 48;
            this.ultraLabel5.Text = "Group Incharge";
            // 
            // uCmbJNR
            // 
            this.uCmbJNR.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList;
            this.uCmbJNR.Location = new System.Drawing.Point(351, 396);
            this.uCmbJNR.Name = "uCmbJNR";
            this.uCmbJNR.Size = new System.Drawing.Size(160, 23);
            this.uCmbJNR.TabIndex = 47;
            // 
            // uCmbSNR
            // 
            this.uCmbSNR.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList;
            this.uCmbSNR.Location = new System.Drawing.Point(179, 396);
            this.uCmbSNR.Name = "uCmbSNR";
            this.uCmbSNR.Size = new System.Drawing.Size(160, 23);
            this.uCmbSNR.TabIndex = 46;
            this.uCmbSNR.ValueChanged += new System.EventHandler(this.uCmbSNR_ValueChanged);
            // 
            // uCmbGIC
            // 
            this.uCmbGIC.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList;
            this.uCmbGIC.Location = new System.Drawing.Point(8, 396);
            this.uCmbGIC.Name = "uCmbGIC";
            this.uCmbGIC.Size = new System.Drawing.Size(160, 23);
            this.uCmbGIC.TabIndex = 45;
            this.uCmbGIC.ValueChanged += new System.EventHandler(this.uCmbGIC_ValueChanged);
            // 
            // uTxtPANNo
            // 
            this.uTxtPANNo.Location = new System.Drawing.Point(238, 172);
            this.uTxtPANNo.Name = "uTxtPANNo";
            this.uTxtPANNo.ReadOnly = true;
            this.uTxtPANNo.Size = new System.Drawing.Size(273, 23);
            this.uTxtPANNo.TabIndex = 44;
            // 
            // uOptHasRegisteredGST
            // 
            this.uOptHasRegisteredGST.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem31.DataValue = "Yes";
            valueListItem31.DisplayText = "Yes";
            valueListItem32.DataValue = "No";
            valueListItem32.DisplayText = "No";
            this.uOptHasRegisteredGST.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem31,
            valueListItem32});
            this.uOptHasRegisteredGST.ItemSpacingHorizontal = 10;
            this.uOptHasRegisteredGST.Location = new System.Drawing.Point(249, 199);
            this.uOptHasRegisteredGST.Name = "uOptHasRegisteredGST";
            this.uOptHasRegisteredGST.Size = new System.Drawing.Size(110, 17);
            this.uOptHasRegisteredGST.TabIndex = 43;
            // 
            // uOptHasCompositeGST
            // 
            this.uOptHasCompositeGST.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem33.DataValue = "Yes";
            valueListItem33.DisplayText = "Yes";
            valueListItem34.DataValue = "No";
            valueListItem34.DisplayText = "No";
            this.uOptHasCompositeGST.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem33,
            valueListItem34});
            this.uOptHasCompositeGST.ItemSpacingHorizontal = 10;
            this.uOptHasCompositeGST.Location = new System.Drawing.Point(401, 225);
            this.uOptHasCompositeGST.Name = "uOptHasCompositeGST";
            this.uOptHasCompositeGST.Size = new System.Drawing.Size(110, 17);
            this.uOptHasCompositeGST.TabIndex = 42;
            // 
            // uTxtGSTNo
            // 
            this.uTxtGSTNo.Location = new System.Drawing.Point(86, 247);
            this.uTxtGSTNo.Name = "uTxtGSTNo";
            this.uTxtGSTNo.Size = new System.Drawing.Size(426, 23);
            this.uTxtGSTNo.TabIndex = 41;
            // 
            // ultraGroupBox5
            // 
            this.ultraGroupBox5.Controls.Add(this.uOptSeedsLicenseRenewalApplied);
            this.ultraGroupBox5.Controls.Add(this.ultraLabel181);
            this.ultraGroupBox5.Controls.Add(this.uTxtSeedLicenseIssuedBy);
            this.ultraGroupBox5.Controls.Add(this.ultraLabel27);
            this.ultraGroupBox5.Controls.Add(this.ultraLabel26);
            this.ultraGroupBox5.Controls.Add(this.uTxtSeedLicenseValidUpto);
            this.ultraGroupBox5.Controls.Add(this.uTxtSeedLicenseNo);
            this.ultraGroupBox5.Controls.Add(this.ultraLabel25);
            this.ultraGroupBox5.Location = new System.Drawing.Point(8, 276);
            this.ultraGroupBox5.Name = "ultraGroupBox5";
            this.ultraGroupBox5.Size = new System.Drawing.Size(509, 93);
            this.ultraGroupBox5.TabIndex = 40;
            this.ultraGroupBox5.Text = "11) Seeds";
            // 
            // uOptSeedsLicenseRenewalApplied
            // 
            this.uOptSeedsLicenseRenewalApplied.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem5.DataValue = "Yes";
            valueListItem5.DisplayText = "Yes";
            valueListItem6.DataValue = "No";
            valueListItem6.DisplayText = "No";
            this.uOptSeedsLicenseRenewalApplied.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem5,
            valueListItem6});
            this.uOptSeedsLicenseRenewalApplied.ItemSpacingHorizontal = 10;
            this.uOptSeedsLicenseRenewalApplied.Location = new System.Drawing.Point(401, 54);
            this.uOptSeedsLicenseRenewalApplied.Name = "uOptSeedsLicenseRenewalApplied";
            this.uOptSeedsLicenseRenewalApplied.Size = new System.Drawing.Size(90, 17);
            this.uOptSeedsLicenseRenewalApplied.TabIndex = 80;
            // 
            // ultraLabel181
            // 
            this.ultraLabel181.Location = new System.Drawing.Point(256, 51);
            this.ultraLabel181.Name = "ultraLabel181";
            this.ultraLabel181.Size = new System.Drawing.Size(122, 27);
            this.ultraLabel181.TabIndex = 79;
            this.ultraLabel181.Text = "Has the party applied for renewal";
            // 
            // uTxtSeedLicenseIssuedBy
            // 
            this.uTxtSeedLicenseIssuedBy.Location = new System.Drawing.Point(84, 51);
            this.uTxtSeedLicenseIssuedBy.Name = "uTxtSeedLicenseIssuedBy";
            this.uTxtSeedLicenseIssuedBy.Size = new System.Drawing.Size(160, 23);
            this.uTxtSeedLicenseIssuedBy.TabIndex = 14;
            // 
            // ultraLabel27
            // 
            this.ultraLabel27.AutoSize = true;
            this.ultraLabel27.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel27.Location = new System.Drawing.Point(6, 55);
            this.ultraLabel27.Name = "ultraLabel27";
            this.ultraLabel27.Size = new System.Drawing.Size(62, 16);
            this.ultraLabel27.TabIndex = 13;
            this.ultraLabel27.Text = "Issued By: ";
            // 
            // ultraLabel26
            // 
            this.ultraLabel26.AutoSize = true;
            this.ultraLabel26.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel26.Location = new System.Drawing.Point(256, 24);
            this.ultraLabel26.Name = "ultraLabel26";
            this.ultraLabel26.Size = new System.Drawing.Size(72, 16);
            this.ultraLabel26.TabIndex = 12;
            this.ultraLabel26.Text = "Valid Upto*:";
            // 
            // uTxtSeedLicenseValidUpto
            // 
            this.uTxtSeedLicenseValidUpto.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.uTxtSeedLicenseValidUpto.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.String;
            this.uTxtSeedLicenseValidUpto.InputMask = "##/##/####";
            this.uTxtSeedLicenseValidUpto.Location = new System.Drawing.Point(334, 20);
            this.uTxtSeedLicenseValidUpto.Name = "uTxtSeedLicenseValidUpto";
            this.uTxtSeedLicenseValidUpto.Size = new System.Drawing.Size(157, 22);
            this.uTxtSeedLicenseValidUpto.TabIndex = 11;
            this.uTxtSeedLicenseValidUpto.Text = "__/__/____";
            // 
            // uTxtSeedLicenseNo
            // 
            this.uTxtSeedLicenseNo.Location = new System.Drawing.Point(84, 20);
            this.uTxtSeedLicenseNo.Name = "uTxtSeedLicenseNo";
            this.uTxtSeedLicenseNo.Size = new System.Drawing.Size(160, 23);
            this.uTxtSeedLicenseNo.TabIndex = 10;
            // 
            // ultraLabel25
            // 
            this.ultraLabel25.AutoSize = true;
            this.ultraLabel25.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel25.Location = new System.Drawing.Point(6, 24);
            this.ultraLabel25.Name = "ultraLabel25";
            this.ultraLabel25.Size = new System.Drawing.Size(75, 16);
            this.ultraLabel25.TabIndex = 9;
            this.ultraLabel25.Text = "Licence No*:";
            // 
            // ultraLabel24
            // 
            appearance18.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel24.Appearance = appearance18;
            this.ultraLabel24.AutoSize = true;
            this.ultraLabel24.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel24.Location = new System.Drawing.Point(8, 251);
            this.ultraLabel24.Name = "ultraLabel24";
            this.ultraLabel24.Size = new System.Drawing.Size(72, 16);
            this.ultraLabel24.TabIndex = 39;
            this.ultraLabel24.Text = "10) GST No: ";
            // 
            // ultraLabel23
            // 
            appearance59.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel23.Appearance = appearance59;
            this.ultraLabel23.AutoSize = true;
            this.ultraLabel23.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel23.Location = new System.Drawing.Point(8, 226);
            this.ultraLabel23.Name = "ultraLabel23";
            this.ultraLabel23.Size = new System.Drawing.Size(387, 16);
            this.ultraLabel23.TabIndex = 38;
            this.ultraLabel23.Text = "9) If yes, is the applicant registered under Composite Scheme of GST:";
            // 
            // ultraLabel22
            // 
            appearance60.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel22.Appearance = appearance60;
            this.ultraLabel22.AutoSize = true;
            this.ultraLabel22.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel22.Location = new System.Drawing.Point(8, 201);
            this.ultraLabel22.Name = "ultraLabel22";
            this.ultraLabel22.Size = new System.Drawing.Size(235, 16);
            this.ultraLabel22.TabIndex = 37;
            this.ultraLabel22.Text = "8) Is the applicant registered under GST*: ";
            // 
            // ultraLabel21
            // 
            appearance61.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel21.Appearance = appearance61;
            this.ultraLabel21.AutoSize = true;
            this.ultraLabel21.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel21.Location = new System.Drawing.Point(8, 176);
            this.ultraLabel21.Name = "ultraLabel21";
            this.ultraLabel21.Size = new System.Drawing.Size(224, 16);
            this.ultraLabel21.TabIndex = 36;
            this.ultraLabel21.Text = "7) Income Tax Permanent Account No*: ";
            // 
            // uOptCommunicationMode
            // 
            this.uOptCommunicationMode.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem44.DataValue = "Email";
            valueListItem44.DisplayText = "Email";
            valueListItem45.DataValue = "Phone";
            valueListItem45.DisplayText = "Phone";
            valueListItem46.DataValue = "WhatsApp";
            valueListItem46.DisplayText = "WhatsApp";
            this.uOptCommunicationMode.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem44,
            valueListItem45,
            valueListItem46});
            this.uOptCommunicationMode.ItemSpacingHorizontal = 10;
            this.uOptCommunicationMode.Location = new System.Drawing.Point(226, 150);
            this.uOptCommunicationMode.Name = "uOptCommunicationMode";
            this.uOptCommunicationMode.Size = new System.Drawing.Size(225, 17);
            this.uOptCommunicationMode.TabIndex = 22;
            // 
            // ultraLabel20
            // 
            appearance62.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel20.Appearance = appearance62;
            this.ultraLabel20.AutoSize = true;
            this.ultraLabel20.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel20.Location = new System.Drawing.Point(8, 150);
            this.ultraLabel20.Name = "ultraLabel20";
            this.ultraLabel20.Size = new System.Drawing.Size(210, 16);
            this.ultraLabel20.TabIndex = 21;
            this.ultraLabel20.Text = "6) Preferred mode of communication: ";
            // 
            // ultraGroupBox4
            // 
            this.ultraGroupBox4.Controls.Add(this.ultraLabel19);
            this.ultraGroupBox4.Controls.Add(this.uTxtEmail);
            this.ultraGroupBox4.Controls.Add(this.ultraLabel18);
            this.ultraGroupBox4.Controls.Add(this.uTxtWhatsAppNo);
            this.ultraGroupBox4.Controls.Add(this.ultraLabel17);
            this.ultraGroupBox4.Controls.Add(this.uTxtMobileNo);
            this.ultraGroupBox4.Controls.Add(this.ultraLabel16);
            this.ultraGroupBox4.Controls.Add(this.uTxtResidenceNo);
            this.ultraGroupBox4.Controls.Add(this.ultraLabel15);
            this.ultraGroupBox4.Controls.Add(this.uTxtOfficeNo);
            this.ultraGroupBox4.Location = new System.Drawing.Point(8, 3);
            this.ultraGroupBox4.Name = "ultraGroupBox4";
            this.ultraGroupBox4.Size = new System.Drawing.Size(461, 143);
            this.ultraGroupBox4.TabIndex = 20;
            this.ultraGroupBox4.Text = "5) Contact No(s)";
            // 
            // ultraLabel19
            // 
            this.ultraLabel19.AutoSize = true;
            this.ultraLabel19.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel19.Location = new System.Drawing.Point(13, 114);
            this.ultraLabel19.Name = "ultraLabel19";
            this.ultraLabel19.Size = new System.Drawing.Size(62, 16);
            this.ultraLabel19.TabIndex = 17;
            this.ultraLabel19.Text = "Email ID*: ";
            // 
            // uTxtEmail
            // 
            this.uTxtEmail.Location = new System.Drawing.Point(88, 110);
            this.uTxtEmail.Name = "uTxtEmail";
            this.uTxtEmail.Size = new System.Drawing.Size(361, 23);
            this.uTxtEmail.TabIndex = 18;
            // 
            // ultraLabel18
            // 
            this.ultraLabel18.AutoSize = true;
            this.ultraLabel18.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel18.Location = new System.Drawing.Point(228, 85);
            this.ultraLabel18.Name = "ultraLabel18";
            this.ultraLabel18.Size = new System.Drawing.Size(83, 16);
            this.ultraLabel18.TabIndex = 16;
            this.ultraLabel18.Text = "WhatsApp No:";
            // 
            // uTxtWhatsAppNo
            // 
            this.uTxtWhatsAppNo.Location = new System.Drawing.Point(317, 81);
            this.uTxtWhatsAppNo.MaxLength = 10;
            this.uTxtWhatsAppNo.Name = "uTxtWhatsAppNo";
            this.uTxtWhatsAppNo.Size = new System.Drawing.Size(132, 23);
            this.uTxtWhatsAppNo.TabIndex = 15;
            // 
            // ultraLabel17
            // 
            this.ultraLabel17.AutoSize = true;
            this.ultraLabel17.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel17.Location = new System.Drawing.Point(12, 85);
            this.ultraLabel17.Name = "ultraLabel17";
            this.ultraLabel17.Size = new System.Drawing.Size(70, 16);
            this.ultraLabel17.TabIndex = 13;
            this.ultraLabel17.Text = "Mobile No*:";
            // 
            // uTxtMobileNo
            // 
            this.uTxtMobileNo.Location = new System.Drawing.Point(88, 81);
            this.uTxtMobileNo.MaxLength = 10;
            this.uTxtMobileNo.Name = "uTxtMobileNo";
            this.uTxtMobileNo.Size = new System.Drawing.Size(132, 23);
            this.uTxtMobileNo.TabIndex = 14;
            // 
            // ultraLabel16
            // 
            this.ultraLabel16.AutoSize = true;
            this.ultraLabel16.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel16.Location = new System.Drawing.Point(12, 56);
            this.ultraLabel16.Name = "ultraLabel16";
            this.ultraLabel16.Size = new System.Drawing.Size(185, 16);
            this.ultraLabel16.TabIndex = 11;
            this.ultraLabel16.Text = "Residence Landline: (STD Code): ";
            // 
            // uTxtResidenceNo
            // 
            this.uTxtResidenceNo.Location = new System.Drawing.Point(215, 52);
            this.uTxtResidenceNo.MaxLength = 11;
            this.uTxtResidenceNo.Name = "uTxtResidenceNo";
            this.uTxtResidenceNo.Size = new System.Drawing.Size(234, 23);
            this.uTxtResidenceNo.TabIndex = 12;
            // 
            // ultraLabel15
            // 
            this.ultraLabel15.AutoSize = true;
            this.ultraLabel15.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel15.Location = new System.Drawing.Point(12, 27);
            this.ultraLabel15.Name = "ultraLabel15";
            this.ultraLabel15.Size = new System.Drawing.Size(197, 16);
            this.ultraLabel15.TabIndex = 9;
            this.ultraLabel15.Text = "Ofﬁce /Shop Landline: (STD Code): ";
            // 
            // uTxtOfficeNo
            // 
            this.uTxtOfficeNo.Location = new System.Drawing.Point(215, 23);
            this.uTxtOfficeNo.MaxLength = 11;
            this.uTxtOfficeNo.Name = "uTxtOfficeNo";
            this.uTxtOfficeNo.Size = new System.Drawing.Size(234, 23);
            this.uTxtOfficeNo.TabIndex = 10;
            // 
            // ultraTabPageControl2
            // 
            ultraTabPageControl2.Controls.Add(this.uTxtAreaOfOperation);
            ultraTabPageControl2.Controls.Add(this.ultraLabel163);
            ultraTabPageControl2.Controls.Add(this.uTxtPreferredTransporterOrCourier);
            ultraTabPageControl2.Controls.Add(this.ultraLabel79);
            ultraTabPageControl2.Controls.Add(this.ultraGroupBox20);
            ultraTabPageControl2.Location = new System.Drawing.Point(-10000, -10000);
            ultraTabPageControl2.Name = "ultraTabPageControl2";
            ultraTabPageControl2.Size = new System.Drawing.Size(531, 446);
            // 
            // uTxtAreaOfOperation
            // 
            this.uTxtAreaOfOperation.Location = new System.Drawing.Point(24, 263);
            this.uTxtAreaOfOperation.Multiline = true;
            this.uTxtAreaOfOperation.Name = "uTxtAreaOfOperation";
            this.uTxtAreaOfOperation.Size = new System.Drawing.Size(502, 38);
            this.uTxtAreaOfOperation.TabIndex = 75;
            // 
            // ultraLabel163
            // 
            appearance4.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel163.Appearance = appearance4;
            this.ultraLabel163.AutoSize = true;
            this.ultraLabel163.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel163.Location = new System.Drawing.Point(4, 241);
            this.ultraLabel163.Name = "ultraLabel163";
            this.ultraLabel163.Size = new System.Drawing.Size(453, 16);
            this.ultraLabel163.TabIndex = 74;
            this.ultraLabel163.Text = "25) What is the area for which you seek our Distributorship (Area Of Operation)*?";
            // 
            // uTxtPreferredTransporterOrCourier
            // 
            this.uTxtPreferredTransporterOrCourier.Location = new System.Drawing.Point(24, 337);
            this.uTxtPreferredTransporterOrCourier.Multiline = true;
            this.uTxtPreferredTransporterOrCourier.Name = "uTxtPreferredTransporterOrCourier";
            this.uTxtPreferredTransporterOrCourier.Size = new System.Drawing.Size(502, 38);
            this.uTxtPreferredTransporterOrCourier.TabIndex = 73;
            // 
            // ultraLabel79
            // 
            appearance15.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel79.Appearance = appearance15;
            this.ultraLabel79.AutoSize = true;
            this.ultraLabel79.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel79.Location = new System.Drawing.Point(4, 315);
            this.ultraLabel79.Name = "ultraLabel79";
            this.ultraLabel79.Size = new System.Drawing.Size(267, 16);
            this.ultraLabel79.TabIndex = 72;
            this.ultraLabel79.Text = "26) Name your preferred Transporter / Courier*";
            // 
            // ultraGroupBox20
            // 
            this.ultraGroupBox20.Controls.Add(this.ultraPanel1);
            this.ultraGroupBox20.Controls.Add(this.uOptAuthorizedPersonRelationship);
            this.ultraGroupBox20.Controls.Add(this.ultraLabel32);
            this.ultraGroupBox20.Controls.Add(this.ultraLabel34);
            this.ultraGroupBox20.Controls.Add(this.uTxtAuthorizedPersonPhoto);
            this.ultraGroupBox20.Controls.Add(this.uTxtAuthorizedPersonName);
            this.ultraGroupBox20.Controls.Add(this.uOptAuthorizedPersonGender);
            this.ultraGroupBox20.Controls.Add(this.ultraLabel33);
            this.ultraGroupBox20.Location = new System.Drawing.Point(4, 6);
            this.ultraGroupBox20.Name = "ultraGroupBox20";
            this.ultraGroupBox20.Size = new System.Drawing.Size(522, 229);
            this.ultraGroupBox20.TabIndex = 56;
            this.ultraGroupBox20.Text = "Signature and Photograph of Person Authorized to Represent the Applicant";
            // 
            // ultraPanel1
            // 
            this.ultraPanel1.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            // 
            // ultraPanel1.ClientArea
            // 
            this.ultraPanel1.ClientArea.Controls.Add(this.ultraLabel180);
            this.ultraPanel1.ClientArea.Controls.Add(this.uBtnAuthorizedPersonPhotoRemove);
            this.ultraPanel1.ClientArea.Controls.Add(this.uBtnAuthorizedPersonPhotoBrowse);
            this.ultraPanel1.ClientArea.Controls.Add(this.uPicAuthorizedPersonPhoto);
            this.ultraPanel1.Location = new System.Drawing.Point(6, 21);
            this.ultraPanel1.Name = "ultraPanel1";
            this.ultraPanel1.Size = new System.Drawing.Size(158, 203);
            this.ultraPanel1.TabIndex = 48;
            // 
            // ultraLabel180
            // 
            appearance63.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel180.Appearance = appearance63;
            this.ultraLabel180.AutoSize = true;
            this.ultraLabel180.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel180.Location = new System.Drawing.Point(3, 3);
            this.ultraLabel180.Name = "ultraLabel180";
            this.ultraLabel180.Size = new System.Drawing.Size(145, 16);
            this.ultraLabel180.TabIndex = 52;
            this.ultraLabel180.Text = "Authorized Person Photo*";
            // 
            // uBtnAuthorizedPersonPhotoRemove
            // 
            appearance71.Image = CMS.Properties.Resources.Delete;
            this.uBtnAuthorizedPersonPhotoRemove.Appearance = appearance71;
            this.uBtnAuthorizedPersonPhotoRemove.Location = new System.Drawing.Point(78, 170);
            this.uBtnAuthorizedPersonPhotoRemove.Name = "uBtnAuthorizedPersonPhotoRemove";
            this.uBtnAuthorizedPersonPhotoRemove.Size = new System.Drawing.Size(75, 30);
            this.uBtnAuthorizedPersonPhotoRemove.TabIndex = 33;
            this.uBtnAuthorizedPersonPhotoRemove.Text = "Remove";
            this.uBtnAuthorizedPersonPhotoRemove.Click += new System.EventHandler(this.uBtnAuthorizedPersonPhotoRemove_Click);
            // 
            // uBtnAuthorizedPersonPhotoBrowse
            // 
            appearance74.Image = CMS.Properties.Resources.open_folder;
            this.uBtnAuthorizedPersonPhotoBrowse.Appearance = appearance74;
            this.uBtnAuthorizedPersonPhotoBrowse.Location = new System.Drawing.Point(3, 170);
            this.uBtnAuthorizedPersonPhotoBrowse.Name = "uBtnAuthorizedPersonPhotoBrowse";
            this.uBtnAuthorizedPersonPhotoBrowse.Size = new System.Drawing.Size(75, 30);
            this.uBtnAuthorizedPersonPhotoBrowse.TabIndex = 32;
            this.uBtnAuthorizedPersonPhotoBrowse.Text = "Browse";
            this.uBtnAuthorizedPersonPhotoBrowse.Click += new System.EventHandler(this.uBtnAuthorizedPersonPhotoBrowse_Click);
            // 
            // uPicAuthorizedPersonPhoto
            // 
            this.uPicAuthorizedPersonPhoto.BackColor = System.Drawing.SystemColors.Control;
            this.uPicAuthorizedPersonPhoto.BorderShadowColor = System.Drawing.Color.Black;
            this.uPicAuthorizedPersonPhoto.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.uPicAuthorizedPersonPhoto.Location = new System.Drawing.Point(3, 20);
            this.uPicAuthorizedPersonPhoto.Name = "uPicAuthorizedPersonPhoto";
            this.uPicAuthorizedPersonPhoto.Size = new System.Drawing.Size(150, 150);
            this.uPicAuthorizedPersonPhoto.TabIndex = 31;
            // 
            // uOptAuthorizedPersonRelationship
            // 
            this.uOptAuthorizedPersonRelationship.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem53.DataValue = "Owner";
            valueListItem53.DisplayText = "Owner";
            valueListItem54.DataValue = "Partner";
            valueListItem54.DisplayText = "Partner";
            valueListItem38.DataValue = "Director";
            valueListItem38.DisplayText = "Director";
            valueListItem39.DataValue = "Others";
            valueListItem39.DisplayText = "Others";
            this.uOptAuthorizedPersonRelationship.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem53,
            valueListItem54,
            valueListItem38,
            valueListItem39});
            this.uOptAuthorizedPersonRelationship.ItemSpacingHorizontal = 10;
            this.uOptAuthorizedPersonRelationship.Location = new System.Drawing.Point(231, 105);
            this.uOptAuthorizedPersonRelationship.Name = "uOptAuthorizedPersonRelationship";
            this.uOptAuthorizedPersonRelationship.Size = new System.Drawing.Size(281, 17);
            this.uOptAuthorizedPersonRelationship.TabIndex = 54;
            // 
            // ultraLabel32
            // 
            appearance24.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel32.Appearance = appearance24;
            this.ultraLabel32.AutoSize = true;
            this.ultraLabel32.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel32.Location = new System.Drawing.Point(170, 28);
            this.ultraLabel32.Name = "ultraLabel32";
            this.ultraLabel32.Size = new System.Drawing.Size(47, 16);
            this.ultraLabel32.TabIndex = 49;
            this.ultraLabel32.Text = "Name*: ";
            // 
            // ultraLabel34
            // 
            appearance36.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel34.Appearance = appearance36;
            this.ultraLabel34.AutoSize = true;
            this.ultraLabel34.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel34.Location = new System.Drawing.Point(170, 83);
            this.ultraLabel34.Name = "ultraLabel34";
            this.ultraLabel34.Size = new System.Drawing.Size(161, 16);
            this.ultraLabel34.TabIndex = 53;
            this.ultraLabel34.Text = "Relationship with applicant*: ";
            // 
            // uTxtAuthorizedPersonPhoto
            // 
            this.uTxtAuthorizedPersonPhoto.Location = new System.Drawing.Point(168, 200);
            this.uTxtAuthorizedPersonPhoto.Name = "uTxtAuthorizedPersonPhoto";
            this.uTxtAuthorizedPersonPhoto.Size = new System.Drawing.Size(335, 23);
            this.uTxtAuthorizedPersonPhoto.TabIndex = 50;
            this.uTxtAuthorizedPersonPhoto.Visible = false;
            // 
            // uTxtAuthorizedPersonName
            // 
            this.uTxtAuthorizedPersonName.Location = new System.Drawing.Point(231, 24);
            this.uTxtAuthorizedPersonName.Name = "uTxtAuthorizedPersonName";
            this.uTxtAuthorizedPersonName.Size = new System.Drawing.Size(274, 23);
            this.uTxtAuthorizedPersonName.TabIndex = 50;
            // 
            // uOptAuthorizedPersonGender
            // 
            this.uOptAuthorizedPersonGender.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem7.DataValue = "Male";
            valueListItem7.DisplayText = "Male";
            valueListItem8.DataValue = "Female";
            valueListItem8.DisplayText = "Female";
            this.uOptAuthorizedPersonGender.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem7,
            valueListItem8});
            this.uOptAuthorizedPersonGender.ItemSpacingHorizontal = 10;
            this.uOptAuthorizedPersonGender.Location = new System.Drawing.Point(231, 55);
            this.uOptAuthorizedPersonGender.Name = "uOptAuthorizedPersonGender";
            this.uOptAuthorizedPersonGender.Size = new System.Drawing.Size(129, 17);
            this.uOptAuthorizedPersonGender.TabIndex = 52;
            // 
            // ultraLabel33
            // 
            appearance38.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel33.Appearance = appearance38;
            this.ultraLabel33.AutoSize = true;
            this.ultraLabel33.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel33.Location = new System.Drawing.Point(170, 55);
            this.ultraLabel33.Name = "ultraLabel33";
            this.ultraLabel33.Size = new System.Drawing.Size(55, 16);
            this.ultraLabel33.TabIndex = 51;
            this.ultraLabel33.Text = "Gender*: ";
            // 
            // ultraTabPageControl4
            // 
            ultraTabPageControl4.Controls.Add(this.ultraLabel144);
            ultraTabPageControl4.Controls.Add(this.uTxtBlankChequeFile);
            ultraTabPageControl4.Controls.Add(this.uOptBlankCheque3Leaf);
            ultraTabPageControl4.Controls.Add(this.ultraLabel143);
            ultraTabPageControl4.Controls.Add(this.ultraLabel140);
            ultraTabPageControl4.Controls.Add(this.ultraLabel139);
            ultraTabPageControl4.Controls.Add(this.uOptHasCCODBankFacility);
            ultraTabPageControl4.Controls.Add(this.uOptPaidThrough);
            ultraTabPageControl4.Controls.Add(this.ultraLabel93);
            ultraTabPageControl4.Controls.Add(this.uTxtChequeNo);
            ultraTabPageControl4.Controls.Add(this.ultraLabel94);
            ultraTabPageControl4.Controls.Add(this.ultraLabel92);
            ultraTabPageControl4.Controls.Add(this.uTxtSecurityDeposite);
            ultraTabPageControl4.Controls.Add(this.uTxtCCODLimitInLakhs);
            ultraTabPageControl4.Controls.Add(this.ultraLabel91);
            ultraTabPageControl4.Controls.Add(this.uTxtCCODBranchNameWithAddress);
            ultraTabPageControl4.Controls.Add(this.ultraLabel90);
            ultraTabPageControl4.Controls.Add(this.uTxtCCODBankName);
            ultraTabPageControl4.Controls.Add(this.ultraLabel89);
            ultraTabPageControl4.Controls.Add(this.ultraLabel88);
            ultraTabPageControl4.Controls.Add(this.ultraGroupBox16);
            ultraTabPageControl4.Location = new System.Drawing.Point(0, 0);
            ultraTabPageControl4.Name = "ultraTabPageControl4";
            ultraTabPageControl4.Size = new System.Drawing.Size(531, 446);
            // 
            // ultraLabel144
            // 
            this.ultraLabel144.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ultraLabel144.Location = new System.Drawing.Point(6, 367);
            this.ultraLabel144.Name = "ultraLabel144";
            this.ultraLabel144.Size = new System.Drawing.Size(475, 2);
            this.ultraLabel144.TabIndex = 85;
            // 
            // uTxtBlankChequeFile
            // 
            appearance72.Image = CMS.Properties.Resources.open_folder;
            editorButton1.Appearance = appearance72;
            editorButton1.Key = "Browse";
            appearance73.Image = CMS.Properties.Resources.Reject;
            editorButton2.Appearance = appearance73;
            editorButton2.Key = "Remove";
            this.uTxtBlankChequeFile.ButtonsRight.Add(editorButton1);
            this.uTxtBlankChequeFile.ButtonsRight.Add(editorButton2);
            this.uTxtBlankChequeFile.Location = new System.Drawing.Point(76, 394);
            this.uTxtBlankChequeFile.Name = "uTxtBlankChequeFile";
            this.uTxtBlankChequeFile.ReadOnly = true;
            this.uTxtBlankChequeFile.Size = new System.Drawing.Size(295, 23);
            this.uTxtBlankChequeFile.TabIndex = 84;
            this.uTxtBlankChequeFile.Tag = "BLANK_CHEQUE";
            this.uTxtBlankChequeFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);
            // 
            // uOptBlankCheque3Leaf
            // 
            this.uOptBlankCheque3Leaf.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem18.DataValue = "Yes";
            valueListItem18.DisplayText = "Yes";
            valueListItem19.DataValue = "No";
            valueListItem19.DisplayText = "No";
            this.uOptBlankCheque3Leaf.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem18,
            valueListItem19});
            this.uOptBlankCheque3Leaf.ItemSpacingHorizontal = 10;
            this.uOptBlankCheque3Leaf.Location = new System.Drawing.Point(108, 421);
            this.uOptBlankCheque3Leaf.Name = "uOptBlankCheque3Leaf";
            this.uOptBlankCheque3Leaf.Size = new System.Drawing.Size(90, 17);
            this.uOptBlankCheque3Leaf.TabIndex = 83;
            // 
            // ultraLabel143
            // 
            this.ultraLabel143.AutoSize = true;
            this.ultraLabel143.Location = new System.Drawing.Point(27, 398);
            this.ultraLabel143.Name = "ultraLabel143";
            this.ultraLabel143.Size = new System.Drawing.Size(42, 16);
            this.ultraLabel143.TabIndex = 80;
            this.ultraLabel143.Text = "Upload";
            // 
            // ultraLabel140
            // 
            this.ultraLabel140.AutoSize = true;
            this.ultraLabel140.Location = new System.Drawing.Point(27, 422);
            this.ultraLabel140.Name = "ultraLabel140";
            this.ultraLabel140.Size = new System.Drawing.Size(60, 16);
            this.ultraLabel140.TabIndex = 81;
            this.ultraLabel140.Text = "3 cheques";
            // 
            // ultraLabel139
            // 
            this.ultraLabel139.AutoSize = true;
            this.ultraLabel139.Location = new System.Drawing.Point(10, 374);
            this.ultraLabel139.Name = "ultraLabel139";
            this.ultraLabel139.Size = new System.Drawing.Size(85, 16);
            this.ultraLabel139.TabIndex = 82;
            this.ultraLabel139.Text = "Blank Cheques";
            // 
            // uOptHasCCODBankFacility
            // 
            this.uOptHasCCODBankFacility.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem9.DataValue = "Yes";
            valueListItem9.DisplayText = "Yes";
            valueListItem10.DataValue = "No";
            valueListItem10.DisplayText = "No";
            this.uOptHasCCODBankFacility.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem9,
            valueListItem10});
            this.uOptHasCCODBankFacility.ItemSpacingHorizontal = 10;
            this.uOptHasCCODBankFacility.Location = new System.Drawing.Point(349, 174);
            this.uOptHasCCODBankFacility.Name = "uOptHasCCODBankFacility";
            this.uOptHasCCODBankFacility.Size = new System.Drawing.Size(101, 17);
            this.uOptHasCCODBankFacility.TabIndex = 77;
            // 
            // uOptPaidThrough
            // 
            this.uOptPaidThrough.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem35.DataValue = "Cheque";
            valueListItem35.DisplayText = "Cheque";
            valueListItem36.DataValue = "RTGS";
            valueListItem36.DisplayText = "RTGS";
            this.uOptPaidThrough.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem35,
            valueListItem36});
            this.uOptPaidThrough.ItemSpacingHorizontal = 10;
            this.uOptPaidThrough.Location = new System.Drawing.Point(108, 344);
            this.uOptPaidThrough.Name = "uOptPaidThrough";
            this.uOptPaidThrough.Size = new System.Drawing.Size(126, 17);
            this.uOptPaidThrough.TabIndex = 77;
            // 
            // ultraLabel93
            // 
            appearance66.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel93.Appearance = appearance66;
            this.ultraLabel93.AutoSize = true;
            this.ultraLabel93.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel93.Location = new System.Drawing.Point(29, 344);
            this.ultraLabel93.Name = "ultraLabel93";
            this.ultraLabel93.Size = new System.Drawing.Size(74, 16);
            this.ultraLabel93.TabIndex = 79;
            this.ultraLabel93.Text = "paid through";
            // 
            // uTxtChequeNo
            // 
            this.uTxtChequeNo.Location = new System.Drawing.Point(311, 340);
            this.uTxtChequeNo.Name = "uTxtChequeNo";
            this.uTxtChequeNo.Size = new System.Drawing.Size(68, 23);
            this.uTxtChequeNo.TabIndex = 75;
            // 
            // ultraLabel94
            // 
            appearance65.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel94.Appearance = appearance65;
            this.ultraLabel94.AutoSize = true;
            this.ultraLabel94.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel94.Location = new System.Drawing.Point(241, 344);
            this.ultraLabel94.Name = "ultraLabel94";
            this.ultraLabel94.Size = new System.Drawing.Size(64, 16);
            this.ultraLabel94.TabIndex = 74;
            this.ultraLabel94.Text = "Cheque No";
            // 
            // ultraLabel92
            // 
            appearance85.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel92.Appearance = appearance85;
            this.ultraLabel92.AutoSize = true;
            this.ultraLabel92.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel92.Location = new System.Drawing.Point(10, 317);
            this.ultraLabel92.Name = "ultraLabel92";
            this.ultraLabel92.Size = new System.Drawing.Size(157, 16);
            this.ultraLabel92.TabIndex = 79;
            this.ultraLabel92.Text = "30) Security Deposit* of Rs.";
            // 
            // uTxtSecurityDeposite
            // 
            this.uTxtSecurityDeposite.Location = new System.Drawing.Point(205, 313);
            this.uTxtSecurityDeposite.Name = "uTxtSecurityDeposite";
            this.uTxtSecurityDeposite.Size = new System.Drawing.Size(130, 23);
            this.uTxtSecurityDeposite.TabIndex = 78;
            // 
            // uTxtCCODLimitInLakhs
            // 
            this.uTxtCCODLimitInLakhs.Location = new System.Drawing.Point(205, 285);
            this.uTxtCCODLimitInLakhs.Name = "uTxtCCODLimitInLakhs";
            this.uTxtCCODLimitInLakhs.Size = new System.Drawing.Size(130, 23);
            this.uTxtCCODLimitInLakhs.TabIndex = 78;
            // 
            // ultraLabel91
            // 
            appearance84.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel91.Appearance = appearance84;
            this.ultraLabel91.AutoSize = true;
            this.ultraLabel91.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel91.Location = new System.Drawing.Point(10, 289);
            this.ultraLabel91.Name = "ultraLabel91";
            this.ultraLabel91.Size = new System.Drawing.Size(189, 16);
            this.ultraLabel91.TabIndex = 77;
            this.ultraLabel91.Text = "CC/OD Limit (Approx. in Rs lakhs)";
            // 
            // uTxtCCODBranchNameWithAddress
            // 
            this.uTxtCCODBranchNameWithAddress.Location = new System.Drawing.Point(51, 242);
            this.uTxtCCODBranchNameWithAddress.Multiline = true;
            this.uTxtCCODBranchNameWithAddress.Name = "uTxtCCODBranchNameWithAddress";
            this.uTxtCCODBranchNameWithAddress.Size = new System.Drawing.Size(421, 38);
            this.uTxtCCODBranchNameWithAddress.TabIndex = 76;
            // 
            // ultraLabel90
            // 
            appearance69.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel90.Appearance = appearance69;
            this.ultraLabel90.AutoSize = true;
            this.ultraLabel90.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel90.Location = new System.Drawing.Point(10, 223);
            this.ultraLabel90.Name = "ultraLabel90";
            this.ultraLabel90.Size = new System.Drawing.Size(151, 16);
            this.ultraLabel90.TabIndex = 75;
            this.ultraLabel90.Text = "Name && Address of Branch";
            // 
            // uTxtCCODBankName
            // 
            this.uTxtCCODBankName.Location = new System.Drawing.Point(158, 195);
            this.uTxtCCODBankName.Name = "uTxtCCODBankName";
            this.uTxtCCODBankName.Size = new System.Drawing.Size(314, 23);
            this.uTxtCCODBankName.TabIndex = 74;
            // 
            // ultraLabel89
            // 
            appearance68.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel89.Appearance = appearance68;
            this.ultraLabel89.AutoSize = true;
            this.ultraLabel89.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel89.Location = new System.Drawing.Point(10, 198);
            this.ultraLabel89.Name = "ultraLabel89";
            this.ultraLabel89.Size = new System.Drawing.Size(142, 16);
            this.ultraLabel89.TabIndex = 73;
            this.ultraLabel89.Text = "If Yes, Name of the Bank";
            // 
            // ultraLabel88
            // 
            appearance67.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel88.Appearance = appearance67;
            this.ultraLabel88.AutoSize = true;
            this.ultraLabel88.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel88.Location = new System.Drawing.Point(10, 174);
            this.ultraLabel88.Name = "ultraLabel88";
            this.ultraLabel88.Size = new System.Drawing.Size(333, 16);
            this.ultraLabel88.TabIndex = 71;
            this.ultraLabel88.Text = "29) Does the applicant have CC/OD facility from any bank*? ";
            // 
            // ultraGroupBox16
            // 
            this.ultraGroupBox16.Controls.Add(this.uOptPrimaryAccountType);
            this.ultraGroupBox16.Controls.Add(this.ultraLabel87);
            this.ultraGroupBox16.Controls.Add(this.uTxtPrimaryAccountNo);
            this.ultraGroupBox16.Controls.Add(this.ultraLabel86);
            this.ultraGroupBox16.Controls.Add(this.uTxtPrimaryIFSCode);
            this.ultraGroupBox16.Controls.Add(this.ultraLabel85);
            this.ultraGroupBox16.Controls.Add(this.uTxtPrimaryBankName);
            this.ultraGroupBox16.Controls.Add(this.ultraLabel84);
            this.ultraGroupBox16.Controls.Add(this.uTxtPrimaryBranchNameWithAddress);
            this.ultraGroupBox16.Controls.Add(this.ultraLabel83);
            this.ultraGroupBox16.Location = new System.Drawing.Point(6, 6);
            this.ultraGroupBox16.Name = "ultraGroupBox16";
            this.ultraGroupBox16.Size = new System.Drawing.Size(475, 164);
            this.ultraGroupBox16.TabIndex = 4;
            this.ultraGroupBox16.Text = "28) Primary Bank Account of Business*";
            // 
            // uOptPrimaryAccountType
            // 
            this.uOptPrimaryAccountType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem11.DataValue = "Savings";
            valueListItem11.DisplayText = "Savings";
            valueListItem12.DataValue = "Current";
            valueListItem12.DisplayText = "Current";
            valueListItem20.DataValue = "OD";
            valueListItem20.DisplayText = "OD";
            this.uOptPrimaryAccountType.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem11,
            valueListItem12,
            valueListItem20});
            this.uOptPrimaryAccountType.ItemSpacingHorizontal = 10;
            this.uOptPrimaryAccountType.Location = new System.Drawing.Point(115, 139);
            this.uOptPrimaryAccountType.Name = "uOptPrimaryAccountType";
            this.uOptPrimaryAccountType.Size = new System.Drawing.Size(186, 17);
            this.uOptPrimaryAccountType.TabIndex = 77;
            // 
            // ultraLabel87
            // 
            appearance37.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel87.Appearance = appearance37;
            this.ultraLabel87.AutoSize = true;
            this.ultraLabel87.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel87.Location = new System.Drawing.Point(6, 139);
            this.ultraLabel87.Name = "ultraLabel87";
            this.ultraLabel87.Size = new System.Drawing.Size(93, 16);
            this.ultraLabel87.TabIndex = 76;
            this.ultraLabel87.Text = "Type of Account";
            // 
            // uTxtPrimaryAccountNo
            // 
            this.uTxtPrimaryAccountNo.Location = new System.Drawing.Point(331, 110);
            this.uTxtPrimaryAccountNo.Name = "uTxtPrimaryAccountNo";
            this.uTxtPrimaryAccountNo.Size = new System.Drawing.Size(137, 23);
            this.uTxtPrimaryAccountNo.TabIndex = 75;
            // 
            // ultraLabel86
            // 
            appearance30.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel86.Appearance = appearance30;
            this.ultraLabel86.AutoSize = true;
            this.ultraLabel86.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel86.Location = new System.Drawing.Point(258, 113);
            this.ultraLabel86.Name = "ultraLabel86";
            this.ultraLabel86.Size = new System.Drawing.Size(67, 16);
            this.ultraLabel86.TabIndex = 74;
            this.ultraLabel86.Text = "Account No";
            // 
            // uTxtPrimaryIFSCode
            // 
            this.uTxtPrimaryIFSCode.Location = new System.Drawing.Point(122, 109);
            this.uTxtPrimaryIFSCode.Name = "uTxtPrimaryIFSCode";
            this.uTxtPrimaryIFSCode.Size = new System.Drawing.Size(130, 23);
            this.uTxtPrimaryIFSCode.TabIndex = 73;
            // 
            // ultraLabel85
            // 
            appearance10.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel85.Appearance = appearance10;
            this.ultraLabel85.AutoSize = true;
            this.ultraLabel85.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel85.Location = new System.Drawing.Point(6, 112);
            this.ultraLabel85.Name = "ultraLabel85";
            this.ultraLabel85.Size = new System.Drawing.Size(110, 16);
            this.ultraLabel85.TabIndex = 72;
            this.ultraLabel85.Text = "IFS Code of Branch";
            // 
            // uTxtPrimaryBankName
            // 
            this.uTxtPrimaryBankName.Location = new System.Drawing.Point(122, 18);
            this.uTxtPrimaryBankName.Name = "uTxtPrimaryBankName";
            this.uTxtPrimaryBankName.Size = new System.Drawing.Size(346, 23);
            this.uTxtPrimaryBankName.TabIndex = 71;
            // 
            // ultraLabel84
            // 
            appearance17.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel84.Appearance = appearance17;
            this.ultraLabel84.AutoSize = true;
            this.ultraLabel84.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel84.Location = new System.Drawing.Point(6, 21);
            this.ultraLabel84.Name = "ultraLabel84";
            this.ultraLabel84.Size = new System.Drawing.Size(103, 16);
            this.ultraLabel84.TabIndex = 70;
            this.ultraLabel84.Text = "Name of the Bank";
            // 
            // uTxtPrimaryBranchNameWithAddress
            // 
            this.uTxtPrimaryBranchNameWithAddress.Location = new System.Drawing.Point(47, 66);
            this.uTxtPrimaryBranchNameWithAddress.Multiline = true;
            this.uTxtPrimaryBranchNameWithAddress.Name = "uTxtPrimaryBranchNameWithAddress";
            this.uTxtPrimaryBranchNameWithAddress.Size = new System.Drawing.Size(421, 38);
            this.uTxtPrimaryBranchNameWithAddress.TabIndex = 69;
            // 
            // ultraLabel83
            // 
            appearance76.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel83.Appearance = appearance76;
            this.ultraLabel83.AutoSize = true;
            this.ultraLabel83.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel83.Location = new System.Drawing.Point(6, 47);
            this.ultraLabel83.Name = "ultraLabel83";
            this.ultraLabel83.Size = new System.Drawing.Size(151, 16);
            this.ultraLabel83.TabIndex = 68;
            this.ultraLabel83.Text = "Name && Address of Branch";
            // 
            // uPanelBottom
            // 
            // 
            // uPanelBottom.ClientArea
            // 
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnSaveAsDraft);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnLast);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnNext);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnPrevious);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnFirst);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnClose);
            this.uPanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.uPanelBottom.Location = new System.Drawing.Point(4, 472);
            this.uPanelBottom.Name = "uPanelBottom";
            this.uPanelBottom.Size = new System.Drawing.Size(531, 30);
            this.uPanelBottom.TabIndex = 16;
            // 
            // uBtnSaveAsDraft
            // 
            appearance75.Image = CMS.Properties.Resources.Save;
            this.uBtnSaveAsDraft.Appearance = appearance75;
            this.uBtnSaveAsDraft.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnSaveAsDraft.Location = new System.Drawing.Point(381, 0);
            this.uBtnSaveAsDraft.Name = "uBtnSaveAsDraft";
            this.uBtnSaveAsDraft.Size = new System.Drawing.Size(75, 30);
            this.uBtnSaveAsDraft.TabIndex = 6;
            this.uBtnSaveAsDraft.Text = "Save";
            this.uBtnSaveAsDraft.Click += new System.EventHandler(this.uBtnSave_Click);
            // 
            // uBtnLast
            // 
            appearance57.Image = CMS.Properties.Resources.last;
            appearance57.ImageHAlign = Infragistics.Win.HAlign.Right;
            this.uBtnLast.Appearance = appearance57;
            this.uBtnLast.Dock = System.Windows.Forms.DockStyle.Left;
            this.uBtnLast.Location = new System.Drawing.Point(230, 0);
            this.uBtnLast.Name = "uBtnLast";
            this.uBtnLast.Size = new System.Drawing.Size(75, 30);
            this.uBtnLast.TabIndex = 3;
            this.uBtnLast.Text = "Last";
            this.uBtnLast.Click += new System.EventHandler(this.uBtnLast_Click);
            // 
            // uBtnNext
            // 
            appearance58.Image = CMS.Properties.Resources.next;
            appearance58.ImageHAlign = Infragistics.Win.HAlign.Right;
            this.uBtnNext.Appearance = appearance58;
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
            appearance43.Image = CMS.Properties.Resources.previous;
            this.uBtnPrevious.Appearance = appearance43;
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
            appearance47.Image = CMS.Properties.Resources.first;
            this.uBtnFirst.Appearance = appearance47;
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
            appearance54.Image = CMS.Properties.Resources.close;
            this.uBtnClose.Appearance = appearance54;
            this.uBtnClose.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnClose.Location = new System.Drawing.Point(456, 0);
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
            this.panelBody.Size = new System.Drawing.Size(531, 446);
            this.panelBody.TabIndex = 17;
            // 
            // uTabControlDistributorship
            // 
            this.uTabControlDistributorship.Controls.Add(this.ultraTabSharedControlsPage1);
            this.uTabControlDistributorship.Controls.Add(ultraTabPageControl1);
            this.uTabControlDistributorship.Controls.Add(ultraTabPageControl2);
            this.uTabControlDistributorship.Controls.Add(ultraTabPageControl4);
            this.uTabControlDistributorship.Controls.Add(ultraTabPageControl5);
            this.uTabControlDistributorship.Dock = System.Windows.Forms.DockStyle.Fill;
            this.uTabControlDistributorship.Location = new System.Drawing.Point(0, 0);
            this.uTabControlDistributorship.Name = "uTabControlDistributorship";
            this.uTabControlDistributorship.SharedControlsPage = this.ultraTabSharedControlsPage1;
            this.uTabControlDistributorship.Size = new System.Drawing.Size(531, 446);
            this.uTabControlDistributorship.Style = Infragistics.Win.UltraWinTabControl.UltraTabControlStyle.ButtonSharp;
            this.uTabControlDistributorship.TabIndex = 0;
            ultraTab1.TabPage = ultraTabPageControl1;
            ultraTab1.Text = "Part-A";
            ultraTab6.TabPage = ultraTabPageControl5;
            ultraTab6.Text = "Part-A2";
            ultraTab2.TabPage = ultraTabPageControl2;
            ultraTab2.Text = "Part-B";
            ultraTab3.TabPage = ultraTabPageControl4;
            ultraTab3.Text = "Part-D1";
            this.uTabControlDistributorship.Tabs.AddRange(new Infragistics.Win.UltraWinTabControl.UltraTab[] {
            ultraTab1,
            ultraTab6,
            ultraTab2,
            ultraTab3});
            this.uTabControlDistributorship.SelectedTabChanged += new Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventHandler(this.uTabControlDistributorship_SelectedTabChanged);
            // 
            // ultraTabSharedControlsPage1
            // 
            this.ultraTabSharedControlsPage1.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabSharedControlsPage1.Name = "ultraTabSharedControlsPage1";
            this.ultraTabSharedControlsPage1.Size = new System.Drawing.Size(531, 446);
            // 
            // VerifiedDistributorshipEditorForm
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(7F, 14F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(539, 506);
            this.Controls.Add(this.panelBody);
            this.Controls.Add(this.uPanelBottom);
            this.Name = "VerifiedDistributorshipEditorForm";
            this.Text = "Modify Distributorship";
            this.Load += new System.EventHandler(this.ApprovedDistributorshipEditorForm_Load);
            this.Controls.SetChildIndex(this.uPanelBottom, 0);
            this.Controls.SetChildIndex(this.panelBody, 0);
            ultraTabPageControl1.ResumeLayout(false);
            ultraTabPageControl1.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox2)).EndInit();
            this.ultraGroupBox2.ResumeLayout(false);
            this.ultraGroupBox2.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtRepresentativeName)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptRepresentativeType)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox3)).EndInit();
            this.ultraGroupBox3.ResumeLayout(false);
            this.ultraGroupBox3.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uOptNatureOfEntity)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtOtherNatureOfEntity)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox1)).EndInit();
            this.ultraGroupBox1.ResumeLayout(false);
            this.ultraGroupBox1.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressPIN)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbPostalAddressState)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbPostalAddressDistrict)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressPO)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressStreet)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptTypeOfLocation)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtOrganizationName)).EndInit();
            ultraTabPageControl5.ResumeLayout(false);
            ultraTabPageControl5.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbJNR)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbSNR)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbGIC)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPANNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptHasRegisteredGST)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptHasCompositeGST)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtGSTNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox5)).EndInit();
            this.ultraGroupBox5.ResumeLayout(false);
            this.ultraGroupBox5.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSeedsLicenseRenewalApplied)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtSeedLicenseIssuedBy)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtSeedLicenseNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptCommunicationMode)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox4)).EndInit();
            this.ultraGroupBox4.ResumeLayout(false);
            this.ultraGroupBox4.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtEmail)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtWhatsAppNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtMobileNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtResidenceNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtOfficeNo)).EndInit();
            ultraTabPageControl2.ResumeLayout(false);
            ultraTabPageControl2.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtAreaOfOperation)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPreferredTransporterOrCourier)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox20)).EndInit();
            this.ultraGroupBox20.ResumeLayout(false);
            this.ultraGroupBox20.PerformLayout();
            this.ultraPanel1.ClientArea.ResumeLayout(false);
            this.ultraPanel1.ClientArea.PerformLayout();
            this.ultraPanel1.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.uOptAuthorizedPersonRelationship)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtAuthorizedPersonPhoto)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtAuthorizedPersonName)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptAuthorizedPersonGender)).EndInit();
            ultraTabPageControl4.ResumeLayout(false);
            ultraTabPageControl4.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtBlankChequeFile)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptBlankCheque3Leaf)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptHasCCODBankFacility)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptPaidThrough)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtChequeNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtSecurityDeposite)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtCCODLimitInLakhs)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtCCODBranchNameWithAddress)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtCCODBankName)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox16)).EndInit();
            this.ultraGroupBox16.ResumeLayout(false);
            this.ultraGroupBox16.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uOptPrimaryAccountType)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryAccountNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryIFSCode)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryBankName)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryBranchNameWithAddress)).EndInit();
            this.uPanelBottom.ClientArea.ResumeLayout(false);
            this.uPanelBottom.ResumeLayout(false);
            this.panelBody.ClientArea.ResumeLayout(false);
            this.panelBody.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.uTabControlDistributorship)).EndInit();
            this.uTabControlDistributorship.ResumeLayout(false);
            this.ResumeLayout(false);

        }

        #endregion
    }
}
