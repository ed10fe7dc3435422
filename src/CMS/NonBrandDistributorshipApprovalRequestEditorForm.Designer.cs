namespace CMS
{
    partial class NonBrandDistributorshipApprovalRequestEditorForm
    {
        /// <summary>
        /// Required designer variable.
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        private Infragistics.Win.Misc.UltraPanel uPanelBottom;
        private Infragistics.Win.Misc.UltraButton uBtnClose;
        private Infragistics.Win.Misc.UltraButton uBtnReject;
        private Infragistics.Win.Misc.UltraButton uBtnApprove;
        private Infragistics.Win.Misc.UltraLabel ultraLabel4;
        private Infragistics.Win.Misc.UltraLabel ultraLabel3;
        private Infragistics.Win.Misc.UltraLabel ultraLabel2;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtJunior;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtSenior;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtGIC;
        private Infragistics.Win.Misc.UltraLabel ultraLabel5;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtOrganizationName;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox2;
        private Infragistics.Win.Misc.UltraLabel ultraLabel19;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtEmail;
        private Infragistics.Win.Misc.UltraLabel ultraLabel17;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtMobileNo;
        private Infragistics.Win.Misc.UltraLabel ultraLabel1;
        private Infragistics.Win.Misc.UltraLabel ultraLabel6;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtDesignation;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtRepresentativeName;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox1;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPostalAddressPIN;
        private Infragistics.Win.Misc.UltraLabel ultraLabel11;
        private Infragistics.Win.Misc.UltraLabel ultraLabel10;
        private Infragistics.Win.Misc.UltraLabel ultraLabel9;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPostalAddressPO;
        private Infragistics.Win.Misc.UltraLabel ultraLabel8;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPostalAddressStreet;
        private Infragistics.Win.Misc.UltraLabel ultraLabel7;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox3;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPlantAddressPIN;
        private Infragistics.Win.Misc.UltraLabel ultraLabel12;
        private Infragistics.Win.Misc.UltraLabel ultraLabel13;
        private Infragistics.Win.Misc.UltraLabel ultraLabel14;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPlantAddressPO;
        private Infragistics.Win.Misc.UltraLabel ultraLabel15;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPlantAddressStreet;
        private Infragistics.Win.Misc.UltraLabel ultraLabel16;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox16;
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
        private Infragistics.Win.Misc.UltraLabel ulblGSTCertificateView;
        private Infragistics.Win.Misc.UltraLabel ulblPANView;
        private Infragistics.Win.Misc.UltraLabel ultraLabel131;
        private Infragistics.Win.Misc.UltraLabel ultraLabel120;
        private Infragistics.Win.Misc.UltraLabel ultraLabel127;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPANNo;
        private Infragistics.Win.Misc.UltraLabel ultraLabel21;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtGSTNo;
        private Infragistics.Win.Misc.UltraLabel ultraLabel24;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPostalAddressDistrict;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPostalAddressState;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPlantAddressDistrict;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPlantAddressState;
        private Infragistics.Win.Misc.UltraLabel ultraLabel139;
        private Infragistics.Win.Misc.UltraLabel ultraLabel18;
        private Infragistics.Win.UltraWinTabControl.UltraTabControl uTabCtrlDistributorship;
        private Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage ultraTabSharedControlsPage1;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl ultraTabPageControl1;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl ultraTabPageControl2;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl ultraTabPageControl3;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl ultraTabPageControl4;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl ultraTabPageControl5;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox4;
        private Infragistics.Win.Misc.UltraLabel ultraLabel20;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox5;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox19;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtVerifierJustification;
        private Infragistics.Win.Misc.UltraLabel ultraLabel22;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtRequesterJustification;
        private Infragistics.Win.Misc.UltraLabel ultraLabel23;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtApprovedCreditLimit;
        private Infragistics.Win.Misc.UltraLabel ultraLabel25;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtRequiredCreditLimit;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtProposedBusinessVolume;
        private Infragistics.Win.Misc.UltraLabel ultraLabel26;
        private Infragistics.Win.Misc.UltraLabel ultraLabel27;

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
            Infragistics.Win.Appearance appearance87 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance85 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance120 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance127 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance139 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance21 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance6 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance8 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance9 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem13 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem14 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem15 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance473 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance448 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance71 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance72 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance77 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance78 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance3 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance11 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance12 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance13 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance4 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab1 = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.Appearance appearance5 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab5 = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.Appearance appearance7 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab6 = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.Appearance appearance10 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab7 = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.Appearance appearance1 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab8 = new Infragistics.Win.UltraWinTabControl.UltraTab();
            this.ultraTabPageControl1 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
            this.ultraGroupBox2 = new Infragistics.Win.Misc.UltraGroupBox();
            this.ultraLabel19 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtEmail = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel17 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtMobileNo = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel1 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel6 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtDesignation = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uTxtRepresentativeName = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraGroupBox5 = new Infragistics.Win.Misc.UltraGroupBox();
            this.ultraLabel5 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel4 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtOrganizationName = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel3 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtGIC = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel2 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtSenior = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uTxtJunior = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraTabPageControl2 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
            this.ultraGroupBox1 = new Infragistics.Win.Misc.UltraGroupBox();
            this.uTxtPostalAddressDistrict = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uTxtPostalAddressPIN = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel11 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel10 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel9 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtPostalAddressState = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uTxtPostalAddressPO = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel8 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtPostalAddressStreet = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel7 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraGroupBox3 = new Infragistics.Win.Misc.UltraGroupBox();
            this.uTxtPlantAddressDistrict = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uTxtPlantAddressPIN = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel12 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel13 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtPlantAddressState = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel14 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtPlantAddressPO = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel15 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtPlantAddressStreet = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel16 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraTabPageControl3 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
            this.ultraGroupBox4 = new Infragistics.Win.Misc.UltraGroupBox();
            this.ultraLabel20 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel120 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel18 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel139 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel21 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel127 = new Infragistics.Win.Misc.UltraLabel();
            this.ulblGSTCertificateView = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtGSTNo = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uTxtPANNo = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel131 = new Infragistics.Win.Misc.UltraLabel();
            this.ulblPANView = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel24 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraTabPageControl4 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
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
            this.ultraTabPageControl5 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
            this.ultraGroupBox19 = new Infragistics.Win.Misc.UltraGroupBox();
            this.uTxtVerifierJustification = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel22 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtRequesterJustification = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel23 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtApprovedCreditLimit = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel25 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtRequiredCreditLimit = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uTxtProposedBusinessVolume = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel26 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel27 = new Infragistics.Win.Misc.UltraLabel();
            this.uPanelBottom = new Infragistics.Win.Misc.UltraPanel();
            this.uBtnApprove = new Infragistics.Win.Misc.UltraButton();
            this.uBtnReject = new Infragistics.Win.Misc.UltraButton();
            this.uBtnClose = new Infragistics.Win.Misc.UltraButton();
            this.uTabCtrlDistributorship = new Infragistics.Win.UltraWinTabControl.UltraTabControl();
            this.ultraTabSharedControlsPage1 = new Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage();
            this.ultraTabPageControl1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox2)).BeginInit();
            this.ultraGroupBox2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtEmail)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtMobileNo)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtDesignation)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtRepresentativeName)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox5)).BeginInit();
            this.ultraGroupBox5.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtOrganizationName)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtGIC)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtSenior)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtJunior)).BeginInit();
            this.ultraTabPageControl2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox1)).BeginInit();
            this.ultraGroupBox1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressDistrict)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressPIN)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressState)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressPO)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressStreet)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox3)).BeginInit();
            this.ultraGroupBox3.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPlantAddressDistrict)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPlantAddressPIN)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPlantAddressState)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPlantAddressPO)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPlantAddressStreet)).BeginInit();
            this.ultraTabPageControl3.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox4)).BeginInit();
            this.ultraGroupBox4.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtGSTNo)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPANNo)).BeginInit();
            this.ultraTabPageControl4.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox16)).BeginInit();
            this.ultraGroupBox16.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uOptPrimaryAccountType)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryAccountNo)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryIFSCode)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryBankName)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryBranchNameWithAddress)).BeginInit();
            this.ultraTabPageControl5.SuspendLayout();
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
            this.SuspendLayout();
            // 
            // ultraTabPageControl1
            // 
            this.ultraTabPageControl1.Controls.Add(this.ultraGroupBox5);
            this.ultraTabPageControl1.Controls.Add(this.ultraGroupBox2);
            this.ultraTabPageControl1.Location = new System.Drawing.Point(137, 1);
            this.ultraTabPageControl1.Name = "ultraTabPageControl1";
            this.ultraTabPageControl1.Size = new System.Drawing.Size(497, 310);
            // 
            // ultraGroupBox2
            // 
            this.ultraGroupBox2.Controls.Add(this.ultraLabel19);
            this.ultraGroupBox2.Controls.Add(this.uTxtEmail);
            this.ultraGroupBox2.Controls.Add(this.ultraLabel17);
            this.ultraGroupBox2.Controls.Add(this.uTxtMobileNo);
            this.ultraGroupBox2.Controls.Add(this.ultraLabel1);
            this.ultraGroupBox2.Controls.Add(this.ultraLabel6);
            this.ultraGroupBox2.Controls.Add(this.uTxtDesignation);
            this.ultraGroupBox2.Controls.Add(this.uTxtRepresentativeName);
            this.ultraGroupBox2.Location = new System.Drawing.Point(15, 146);
            this.ultraGroupBox2.Name = "ultraGroupBox2";
            this.ultraGroupBox2.Size = new System.Drawing.Size(423, 149);
            this.ultraGroupBox2.TabIndex = 1;
            this.ultraGroupBox2.Text = "Contact Person";
            // 
            // ultraLabel19
            // 
            this.ultraLabel19.AutoSize = true;
            this.ultraLabel19.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel19.Location = new System.Drawing.Point(10, 116);
            this.ultraLabel19.Name = "ultraLabel19";
            this.ultraLabel19.Size = new System.Drawing.Size(62, 16);
            this.ultraLabel19.TabIndex = 36;
            this.ultraLabel19.Text = "Email ID*: ";
            // 
            // uTxtEmail
            // 
            this.uTxtEmail.Location = new System.Drawing.Point(95, 112);
            this.uTxtEmail.Name = "uTxtEmail";
            this.uTxtEmail.ReadOnly = true;
            this.uTxtEmail.Size = new System.Drawing.Size(271, 23);
            this.uTxtEmail.TabIndex = 3;
            // 
            // ultraLabel17
            // 
            this.ultraLabel17.AutoSize = true;
            this.ultraLabel17.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel17.Location = new System.Drawing.Point(10, 85);
            this.ultraLabel17.Name = "ultraLabel17";
            this.ultraLabel17.Size = new System.Drawing.Size(70, 16);
            this.ultraLabel17.TabIndex = 34;
            this.ultraLabel17.Text = "Mobile No*:";
            // 
            // uTxtMobileNo
            // 
            this.uTxtMobileNo.Location = new System.Drawing.Point(95, 81);
            this.uTxtMobileNo.MaxLength = 10;
            this.uTxtMobileNo.Name = "uTxtMobileNo";
            this.uTxtMobileNo.ReadOnly = true;
            this.uTxtMobileNo.Size = new System.Drawing.Size(271, 23);
            this.uTxtMobileNo.TabIndex = 2;
            // 
            // ultraLabel1
            // 
            appearance87.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel1.Appearance = appearance87;
            this.ultraLabel1.AutoSize = true;
            this.ultraLabel1.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel1.Location = new System.Drawing.Point(10, 54);
            this.ultraLabel1.Name = "ultraLabel1";
            this.ultraLabel1.Size = new System.Drawing.Size(68, 16);
            this.ultraLabel1.TabIndex = 33;
            this.ultraLabel1.Text = "Designation";
            // 
            // ultraLabel6
            // 
            appearance85.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel6.Appearance = appearance85;
            this.ultraLabel6.AutoSize = true;
            this.ultraLabel6.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel6.Location = new System.Drawing.Point(10, 25);
            this.ultraLabel6.Name = "ultraLabel6";
            this.ultraLabel6.Size = new System.Drawing.Size(36, 16);
            this.ultraLabel6.TabIndex = 33;
            this.ultraLabel6.Text = "Name ";
            // 
            // uTxtDesignation
            // 
            this.uTxtDesignation.Location = new System.Drawing.Point(95, 50);
            this.uTxtDesignation.Name = "uTxtDesignation";
            this.uTxtDesignation.ReadOnly = true;
            this.uTxtDesignation.Size = new System.Drawing.Size(271, 23);
            this.uTxtDesignation.TabIndex = 1;
            // 
            // uTxtRepresentativeName
            // 
            this.uTxtRepresentativeName.Location = new System.Drawing.Point(95, 21);
            this.uTxtRepresentativeName.Name = "uTxtRepresentativeName";
            this.uTxtRepresentativeName.ReadOnly = true;
            this.uTxtRepresentativeName.Size = new System.Drawing.Size(271, 23);
            this.uTxtRepresentativeName.TabIndex = 0;
            // 
            // ultraGroupBox5
            // 
            this.ultraGroupBox5.Controls.Add(this.ultraLabel5);
            this.ultraGroupBox5.Controls.Add(this.ultraLabel4);
            this.ultraGroupBox5.Controls.Add(this.uTxtOrganizationName);
            this.ultraGroupBox5.Controls.Add(this.ultraLabel3);
            this.ultraGroupBox5.Controls.Add(this.uTxtGIC);
            this.ultraGroupBox5.Controls.Add(this.ultraLabel2);
            this.ultraGroupBox5.Controls.Add(this.uTxtSenior);
            this.ultraGroupBox5.Controls.Add(this.uTxtJunior);
            this.ultraGroupBox5.Location = new System.Drawing.Point(15, 5);
            this.ultraGroupBox5.Name = "ultraGroupBox5";
            this.ultraGroupBox5.Size = new System.Drawing.Size(423, 137);
            this.ultraGroupBox5.TabIndex = 0;
            this.ultraGroupBox5.Text = "Basic Information";
            // 
            // ultraLabel5
            // 
            appearance473.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel5.Appearance = appearance473;
            this.ultraLabel5.AutoSize = true;
            this.ultraLabel5.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel5.Location = new System.Drawing.Point(17, 21);
            this.ultraLabel5.Name = "ultraLabel5";
            this.ultraLabel5.Size = new System.Drawing.Size(72, 16);
            this.ultraLabel5.TabIndex = 8;
            this.ultraLabel5.Text = "Party Name: ";
            // 
            // ultraLabel4
            // 
            appearance448.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel4.Appearance = appearance448;
            this.ultraLabel4.AutoSize = true;
            this.ultraLabel4.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel4.Location = new System.Drawing.Point(17, 108);
            this.ultraLabel4.Name = "ultraLabel4";
            this.ultraLabel4.Size = new System.Drawing.Size(42, 16);
            this.ultraLabel4.TabIndex = 10;
            this.ultraLabel4.Text = "Junior: ";
            // 
            // uTxtOrganizationName
            // 
            this.uTxtOrganizationName.Location = new System.Drawing.Point(117, 17);
            this.uTxtOrganizationName.Name = "uTxtOrganizationName";
            this.uTxtOrganizationName.ReadOnly = true;
            this.uTxtOrganizationName.Size = new System.Drawing.Size(286, 23);
            this.uTxtOrganizationName.TabIndex = 0;
            // 
            // ultraLabel3
            // 
            appearance6.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel3.Appearance = appearance6;
            this.ultraLabel3.AutoSize = true;
            this.ultraLabel3.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel3.Location = new System.Drawing.Point(17, 79);
            this.ultraLabel3.Name = "ultraLabel3";
            this.ultraLabel3.Size = new System.Drawing.Size(43, 16);
            this.ultraLabel3.TabIndex = 11;
            this.ultraLabel3.Text = "Senior: ";
            // 
            // uTxtGIC
            // 
            this.uTxtGIC.Location = new System.Drawing.Point(117, 46);
            this.uTxtGIC.Name = "uTxtGIC";
            this.uTxtGIC.ReadOnly = true;
            this.uTxtGIC.Size = new System.Drawing.Size(286, 23);
            this.uTxtGIC.TabIndex = 1;
            // 
            // ultraLabel2
            // 
            appearance8.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel2.Appearance = appearance8;
            this.ultraLabel2.AutoSize = true;
            this.ultraLabel2.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel2.Location = new System.Drawing.Point(17, 50);
            this.ultraLabel2.Name = "ultraLabel2";
            this.ultraLabel2.Size = new System.Drawing.Size(94, 16);
            this.ultraLabel2.TabIndex = 12;
            this.ultraLabel2.Text = "Group Incharge: ";
            // 
            // uTxtSenior
            // 
            this.uTxtSenior.Location = new System.Drawing.Point(117, 75);
            this.uTxtSenior.Name = "uTxtSenior";
            this.uTxtSenior.ReadOnly = true;
            this.uTxtSenior.Size = new System.Drawing.Size(286, 23);
            this.uTxtSenior.TabIndex = 2;
            // 
            // uTxtJunior
            // 
            this.uTxtJunior.Location = new System.Drawing.Point(117, 104);
            this.uTxtJunior.Name = "uTxtJunior";
            this.uTxtJunior.ReadOnly = true;
            this.uTxtJunior.Size = new System.Drawing.Size(286, 23);
            this.uTxtJunior.TabIndex = 3;
            // 
            // ultraTabPageControl2
            // 
            this.ultraTabPageControl2.Controls.Add(this.ultraGroupBox1);
            this.ultraTabPageControl2.Controls.Add(this.ultraGroupBox3);
            this.ultraTabPageControl2.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabPageControl2.Name = "ultraTabPageControl2";
            this.ultraTabPageControl2.Size = new System.Drawing.Size(497, 310);
            // 
            // ultraGroupBox1
            // 
            this.ultraGroupBox1.Controls.Add(this.uTxtPostalAddressDistrict);
            this.ultraGroupBox1.Controls.Add(this.uTxtPostalAddressPIN);
            this.ultraGroupBox1.Controls.Add(this.ultraLabel11);
            this.ultraGroupBox1.Controls.Add(this.ultraLabel10);
            this.ultraGroupBox1.Controls.Add(this.ultraLabel9);
            this.ultraGroupBox1.Controls.Add(this.uTxtPostalAddressState);
            this.ultraGroupBox1.Controls.Add(this.uTxtPostalAddressPO);
            this.ultraGroupBox1.Controls.Add(this.ultraLabel8);
            this.ultraGroupBox1.Controls.Add(this.uTxtPostalAddressStreet);
            this.ultraGroupBox1.Controls.Add(this.ultraLabel7);
            this.ultraGroupBox1.Location = new System.Drawing.Point(15, 5);
            this.ultraGroupBox1.Name = "ultraGroupBox1";
            this.ultraGroupBox1.Size = new System.Drawing.Size(478, 139);
            this.ultraGroupBox1.TabIndex = 0;
            this.ultraGroupBox1.Text = "Communication Address *";
            // 
            // uTxtPostalAddressDistrict
            // 
            this.uTxtPostalAddressDistrict.Location = new System.Drawing.Point(290, 78);
            this.uTxtPostalAddressDistrict.MaxLength = 6;
            this.uTxtPostalAddressDistrict.Name = "uTxtPostalAddressDistrict";
            this.uTxtPostalAddressDistrict.ReadOnly = true;
            this.uTxtPostalAddressDistrict.Size = new System.Drawing.Size(175, 23);
            this.uTxtPostalAddressDistrict.TabIndex = 2;
            // 
            // uTxtPostalAddressPIN
            // 
            this.uTxtPostalAddressPIN.Location = new System.Drawing.Point(290, 107);
            this.uTxtPostalAddressPIN.MaxLength = 6;
            this.uTxtPostalAddressPIN.Name = "uTxtPostalAddressPIN";
            this.uTxtPostalAddressPIN.ReadOnly = true;
            this.uTxtPostalAddressPIN.Size = new System.Drawing.Size(175, 23);
            this.uTxtPostalAddressPIN.TabIndex = 4;
            // 
            // ultraLabel11
            // 
            this.ultraLabel11.AutoSize = true;
            this.ultraLabel11.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel11.Location = new System.Drawing.Point(254, 111);
            this.ultraLabel11.Name = "ultraLabel11";
            this.ultraLabel11.Size = new System.Drawing.Size(29, 16);
            this.ultraLabel11.TabIndex = 14;
            this.ultraLabel11.Text = "PIN: ";
            // 
            // ultraLabel10
            // 
            this.ultraLabel10.AutoSize = true;
            this.ultraLabel10.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel10.Location = new System.Drawing.Point(9, 111);
            this.ultraLabel10.Name = "ultraLabel10";
            this.ultraLabel10.Size = new System.Drawing.Size(37, 16);
            this.ultraLabel10.TabIndex = 12;
            this.ultraLabel10.Text = "State: ";
            // 
            // ultraLabel9
            // 
            this.ultraLabel9.AutoSize = true;
            this.ultraLabel9.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel9.Location = new System.Drawing.Point(237, 82);
            this.ultraLabel9.Name = "ultraLabel9";
            this.ultraLabel9.Size = new System.Drawing.Size(47, 16);
            this.ultraLabel9.TabIndex = 9;
            this.ultraLabel9.Text = "District: ";
            // 
            // uTxtPostalAddressState
            // 
            this.uTxtPostalAddressState.Location = new System.Drawing.Point(56, 107);
            this.uTxtPostalAddressState.Name = "uTxtPostalAddressState";
            this.uTxtPostalAddressState.ReadOnly = true;
            this.uTxtPostalAddressState.Size = new System.Drawing.Size(175, 23);
            this.uTxtPostalAddressState.TabIndex = 3;
            // 
            // uTxtPostalAddressPO
            // 
            this.uTxtPostalAddressPO.Location = new System.Drawing.Point(56, 78);
            this.uTxtPostalAddressPO.Name = "uTxtPostalAddressPO";
            this.uTxtPostalAddressPO.ReadOnly = true;
            this.uTxtPostalAddressPO.Size = new System.Drawing.Size(175, 23);
            this.uTxtPostalAddressPO.TabIndex = 1;
            // 
            // ultraLabel8
            // 
            this.ultraLabel8.AutoSize = true;
            this.ultraLabel8.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel8.Location = new System.Drawing.Point(9, 82);
            this.ultraLabel8.Name = "ultraLabel8";
            this.ultraLabel8.Size = new System.Drawing.Size(32, 16);
            this.ultraLabel8.TabIndex = 7;
            this.ultraLabel8.Text = "P.O.: ";
            // 
            // uTxtPostalAddressStreet
            // 
            this.uTxtPostalAddressStreet.Location = new System.Drawing.Point(95, 27);
            this.uTxtPostalAddressStreet.Multiline = true;
            this.uTxtPostalAddressStreet.Name = "uTxtPostalAddressStreet";
            this.uTxtPostalAddressStreet.ReadOnly = true;
            this.uTxtPostalAddressStreet.Size = new System.Drawing.Size(370, 46);
            this.uTxtPostalAddressStreet.TabIndex = 0;
            // 
            // ultraLabel7
            // 
            this.ultraLabel7.AutoSize = true;
            this.ultraLabel7.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel7.Location = new System.Drawing.Point(9, 27);
            this.ultraLabel7.Name = "ultraLabel7";
            this.ultraLabel7.Size = new System.Drawing.Size(77, 16);
            this.ultraLabel7.TabIndex = 5;
            this.ultraLabel7.Text = "Street Name: ";
            // 
            // ultraGroupBox3
            // 
            this.ultraGroupBox3.Controls.Add(this.uTxtPlantAddressDistrict);
            this.ultraGroupBox3.Controls.Add(this.uTxtPlantAddressPIN);
            this.ultraGroupBox3.Controls.Add(this.ultraLabel12);
            this.ultraGroupBox3.Controls.Add(this.ultraLabel13);
            this.ultraGroupBox3.Controls.Add(this.uTxtPlantAddressState);
            this.ultraGroupBox3.Controls.Add(this.ultraLabel14);
            this.ultraGroupBox3.Controls.Add(this.uTxtPlantAddressPO);
            this.ultraGroupBox3.Controls.Add(this.ultraLabel15);
            this.ultraGroupBox3.Controls.Add(this.uTxtPlantAddressStreet);
            this.ultraGroupBox3.Controls.Add(this.ultraLabel16);
            this.ultraGroupBox3.Location = new System.Drawing.Point(15, 147);
            this.ultraGroupBox3.Name = "ultraGroupBox3";
            this.ultraGroupBox3.Size = new System.Drawing.Size(478, 149);
            this.ultraGroupBox3.TabIndex = 1;
            this.ultraGroupBox3.Text = "Plant Address *";
            // 
            // uTxtPlantAddressDistrict
            // 
            this.uTxtPlantAddressDistrict.Location = new System.Drawing.Point(290, 78);
            this.uTxtPlantAddressDistrict.MaxLength = 6;
            this.uTxtPlantAddressDistrict.Name = "uTxtPlantAddressDistrict";
            this.uTxtPlantAddressDistrict.ReadOnly = true;
            this.uTxtPlantAddressDistrict.Size = new System.Drawing.Size(175, 23);
            this.uTxtPlantAddressDistrict.TabIndex = 2;
            // 
            // uTxtPlantAddressPIN
            // 
            this.uTxtPlantAddressPIN.Location = new System.Drawing.Point(290, 107);
            this.uTxtPlantAddressPIN.MaxLength = 6;
            this.uTxtPlantAddressPIN.Name = "uTxtPlantAddressPIN";
            this.uTxtPlantAddressPIN.ReadOnly = true;
            this.uTxtPlantAddressPIN.Size = new System.Drawing.Size(175, 23);
            this.uTxtPlantAddressPIN.TabIndex = 4;
            // 
            // ultraLabel12
            // 
            this.ultraLabel12.AutoSize = true;
            this.ultraLabel12.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel12.Location = new System.Drawing.Point(254, 111);
            this.ultraLabel12.Name = "ultraLabel12";
            this.ultraLabel12.Size = new System.Drawing.Size(29, 16);
            this.ultraLabel12.TabIndex = 14;
            this.ultraLabel12.Text = "PIN: ";
            // 
            // ultraLabel13
            // 
            this.ultraLabel13.AutoSize = true;
            this.ultraLabel13.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel13.Location = new System.Drawing.Point(9, 111);
            this.ultraLabel13.Name = "ultraLabel13";
            this.ultraLabel13.Size = new System.Drawing.Size(37, 16);
            this.ultraLabel13.TabIndex = 12;
            this.ultraLabel13.Text = "State: ";
            // 
            // uTxtPlantAddressState
            // 
            this.uTxtPlantAddressState.Location = new System.Drawing.Point(56, 107);
            this.uTxtPlantAddressState.Name = "uTxtPlantAddressState";
            this.uTxtPlantAddressState.ReadOnly = true;
            this.uTxtPlantAddressState.Size = new System.Drawing.Size(175, 23);
            this.uTxtPlantAddressState.TabIndex = 3;
            // 
            // ultraLabel14
            // 
            this.ultraLabel14.AutoSize = true;
            this.ultraLabel14.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel14.Location = new System.Drawing.Point(236, 82);
            this.ultraLabel14.Name = "ultraLabel14";
            this.ultraLabel14.Size = new System.Drawing.Size(47, 16);
            this.ultraLabel14.TabIndex = 9;
            this.ultraLabel14.Text = "District: ";
            // 
            // uTxtPlantAddressPO
            // 
            this.uTxtPlantAddressPO.Location = new System.Drawing.Point(56, 78);
            this.uTxtPlantAddressPO.Name = "uTxtPlantAddressPO";
            this.uTxtPlantAddressPO.ReadOnly = true;
            this.uTxtPlantAddressPO.Size = new System.Drawing.Size(175, 23);
            this.uTxtPlantAddressPO.TabIndex = 1;
            // 
            // ultraLabel15
            // 
            this.ultraLabel15.AutoSize = true;
            this.ultraLabel15.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel15.Location = new System.Drawing.Point(9, 82);
            this.ultraLabel15.Name = "ultraLabel15";
            this.ultraLabel15.Size = new System.Drawing.Size(32, 16);
            this.ultraLabel15.TabIndex = 7;
            this.ultraLabel15.Text = "P.O.: ";
            // 
            // uTxtPlantAddressStreet
            // 
            this.uTxtPlantAddressStreet.Location = new System.Drawing.Point(95, 27);
            this.uTxtPlantAddressStreet.Multiline = true;
            this.uTxtPlantAddressStreet.Name = "uTxtPlantAddressStreet";
            this.uTxtPlantAddressStreet.ReadOnly = true;
            this.uTxtPlantAddressStreet.Size = new System.Drawing.Size(370, 46);
            this.uTxtPlantAddressStreet.TabIndex = 0;
            // 
            // ultraLabel16
            // 
            this.ultraLabel16.AutoSize = true;
            this.ultraLabel16.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel16.Location = new System.Drawing.Point(9, 27);
            this.ultraLabel16.Name = "ultraLabel16";
            this.ultraLabel16.Size = new System.Drawing.Size(77, 16);
            this.ultraLabel16.TabIndex = 5;
            this.ultraLabel16.Text = "Street Name: ";
            // 
            // ultraTabPageControl3
            // 
            this.ultraTabPageControl3.Controls.Add(this.ultraGroupBox4);
            this.ultraTabPageControl3.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabPageControl3.Name = "ultraTabPageControl3";
            this.ultraTabPageControl3.Size = new System.Drawing.Size(497, 310);
            // 
            // ultraGroupBox4
            // 
            this.ultraGroupBox4.Controls.Add(this.ultraLabel20);
            this.ultraGroupBox4.Controls.Add(this.ultraLabel120);
            this.ultraGroupBox4.Controls.Add(this.ultraLabel18);
            this.ultraGroupBox4.Controls.Add(this.ultraLabel139);
            this.ultraGroupBox4.Controls.Add(this.ultraLabel21);
            this.ultraGroupBox4.Controls.Add(this.ultraLabel127);
            this.ultraGroupBox4.Controls.Add(this.ulblGSTCertificateView);
            this.ultraGroupBox4.Controls.Add(this.uTxtGSTNo);
            this.ultraGroupBox4.Controls.Add(this.uTxtPANNo);
            this.ultraGroupBox4.Controls.Add(this.ultraLabel131);
            this.ultraGroupBox4.Controls.Add(this.ulblPANView);
            this.ultraGroupBox4.Controls.Add(this.ultraLabel24);
            this.ultraGroupBox4.Location = new System.Drawing.Point(15, 5);
            this.ultraGroupBox4.Name = "ultraGroupBox4";
            this.ultraGroupBox4.Size = new System.Drawing.Size(465, 184);
            this.ultraGroupBox4.TabIndex = 0;
            this.ultraGroupBox4.Text = "Document Information";
            // 
            // ultraLabel20
            // 
            this.ultraLabel20.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Raised;
            this.ultraLabel20.Location = new System.Drawing.Point(15, 138);
            this.ultraLabel20.Name = "ultraLabel20";
            this.ultraLabel20.Size = new System.Drawing.Size(383, 2);
            this.ultraLabel20.TabIndex = 130;
            // 
            // ultraLabel120
            // 
            this.ultraLabel120.AutoSize = true;
            this.ultraLabel120.Location = new System.Drawing.Point(15, 21);
            this.ultraLabel120.Name = "ultraLabel120";
            this.ultraLabel120.Size = new System.Drawing.Size(111, 16);
            this.ultraLabel120.TabIndex = 115;
            this.ultraLabel120.Text = "Signed copy of PAN";
            // 
            // ultraLabel18
            // 
            appearance120.ForeColor = System.Drawing.Color.Blue;
            this.ultraLabel18.Appearance = appearance120;
            this.ultraLabel18.AutoSize = true;
            this.ultraLabel18.Cursor = System.Windows.Forms.Cursors.Hand;
            this.ultraLabel18.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel18.Location = new System.Drawing.Point(291, 155);
            this.ultraLabel18.Name = "ultraLabel18";
            this.ultraLabel18.Size = new System.Drawing.Size(53, 16);
            this.ultraLabel18.TabIndex = 4;
            this.ultraLabel18.Tag = "NB_CANCEL_CHEQUE";
            this.ultraLabel18.Text = "View File";
            this.ultraLabel18.Click += new System.EventHandler(this.ulblViewImage_Click);
            // 
            // ultraLabel139
            // 
            this.ultraLabel139.AutoSize = true;
            this.ultraLabel139.Location = new System.Drawing.Point(15, 155);
            this.ultraLabel139.Name = "ultraLabel139";
            this.ultraLabel139.Size = new System.Drawing.Size(132, 16);
            this.ultraLabel139.TabIndex = 129;
            this.ultraLabel139.Text = "Cancel Cheque of Party";
            // 
            // ultraLabel21
            // 
            appearance9.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel21.Appearance = appearance9;
            this.ultraLabel21.AutoSize = true;
            this.ultraLabel21.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel21.Location = new System.Drawing.Point(15, 47);
            this.ultraLabel21.Name = "ultraLabel21";
            this.ultraLabel21.Size = new System.Drawing.Size(125, 16);
            this.ultraLabel21.TabIndex = 125;
            this.ultraLabel21.Text = "Income Tax PAN No*: ";
            // 
            // ultraLabel127
            // 
            this.ultraLabel127.AutoSize = true;
            this.ultraLabel127.Location = new System.Drawing.Point(15, 86);
            this.ultraLabel127.Name = "ultraLabel127";
            this.ultraLabel127.Size = new System.Drawing.Size(248, 16);
            this.ultraLabel127.TabIndex = 116;
            this.ultraLabel127.Text = "Signed copy of GST Certiﬁcate (if applicable)";
            // 
            // ulblGSTCertificateView
            // 
            appearance127.ForeColor = System.Drawing.Color.Blue;
            this.ulblGSTCertificateView.Appearance = appearance127;
            this.ulblGSTCertificateView.AutoSize = true;
            this.ulblGSTCertificateView.Cursor = System.Windows.Forms.Cursors.Hand;
            this.ulblGSTCertificateView.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ulblGSTCertificateView.Location = new System.Drawing.Point(292, 86);
            this.ulblGSTCertificateView.Name = "ulblGSTCertificateView";
            this.ulblGSTCertificateView.Size = new System.Drawing.Size(53, 16);
            this.ulblGSTCertificateView.TabIndex = 2;
            this.ulblGSTCertificateView.Tag = "GST_CERTIFICATE";
            this.ulblGSTCertificateView.Text = "View File";
            this.ulblGSTCertificateView.Click += new System.EventHandler(this.ulblViewImage_Click);
            // 
            // uTxtGSTNo
            // 
            this.uTxtGSTNo.Location = new System.Drawing.Point(183, 108);
            this.uTxtGSTNo.Name = "uTxtGSTNo";
            this.uTxtGSTNo.ReadOnly = true;
            this.uTxtGSTNo.Size = new System.Drawing.Size(198, 23);
            this.uTxtGSTNo.TabIndex = 3;
            // 
            // uTxtPANNo
            // 
            this.uTxtPANNo.Location = new System.Drawing.Point(183, 43);
            this.uTxtPANNo.Name = "uTxtPANNo";
            this.uTxtPANNo.ReadOnly = true;
            this.uTxtPANNo.Size = new System.Drawing.Size(198, 23);
            this.uTxtPANNo.TabIndex = 1;
            // 
            // ultraLabel131
            // 
            this.ultraLabel131.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Raised;
            this.ultraLabel131.Location = new System.Drawing.Point(15, 72);
            this.ultraLabel131.Name = "ultraLabel131";
            this.ultraLabel131.Size = new System.Drawing.Size(383, 2);
            this.ultraLabel131.TabIndex = 121;
            // 
            // ulblPANView
            // 
            appearance139.ForeColor = System.Drawing.Color.Blue;
            this.ulblPANView.Appearance = appearance139;
            this.ulblPANView.AutoSize = true;
            this.ulblPANView.Cursor = System.Windows.Forms.Cursors.Hand;
            this.ulblPANView.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ulblPANView.Location = new System.Drawing.Point(291, 21);
            this.ulblPANView.Name = "ulblPANView";
            this.ulblPANView.Size = new System.Drawing.Size(53, 16);
            this.ulblPANView.TabIndex = 0;
            this.ulblPANView.Tag = "PAN";
            this.ulblPANView.Text = "View File";
            this.ulblPANView.Click += new System.EventHandler(this.ulblViewImage_Click);
            // 
            // ultraLabel24
            // 
            appearance21.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel24.Appearance = appearance21;
            this.ultraLabel24.AutoSize = true;
            this.ultraLabel24.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel24.Location = new System.Drawing.Point(83, 112);
            this.ultraLabel24.Name = "ultraLabel24";
            this.ultraLabel24.Size = new System.Drawing.Size(57, 16);
            this.ultraLabel24.TabIndex = 127;
            this.ultraLabel24.Text = "GST No*: ";
            // 
            // ultraTabPageControl4
            // 
            this.ultraTabPageControl4.Controls.Add(this.ultraGroupBox16);
            this.ultraTabPageControl4.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabPageControl4.Name = "ultraTabPageControl4";
            this.ultraTabPageControl4.Size = new System.Drawing.Size(497, 310);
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
            this.ultraGroupBox16.Location = new System.Drawing.Point(15, 5);
            this.ultraGroupBox16.Name = "ultraGroupBox16";
            this.ultraGroupBox16.Size = new System.Drawing.Size(472, 212);
            this.ultraGroupBox16.TabIndex = 0;
            this.ultraGroupBox16.Text = "Primary Bank Account of Business*";
            // 
            // uOptPrimaryAccountType
            // 
            this.uOptPrimaryAccountType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptPrimaryAccountType.Enabled = false;
            valueListItem13.DataValue = "Savings";
            valueListItem13.DisplayText = "Savings";
            valueListItem14.DataValue = "Current";
            valueListItem14.DisplayText = "Current";
            valueListItem15.DataValue = "OD";
            valueListItem15.DisplayText = "OD";
            this.uOptPrimaryAccountType.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem13,
            valueListItem14,
            valueListItem15});
            this.uOptPrimaryAccountType.ItemSpacingHorizontal = 10;
            this.uOptPrimaryAccountType.Location = new System.Drawing.Point(122, 185);
            this.uOptPrimaryAccountType.Name = "uOptPrimaryAccountType";
            this.uOptPrimaryAccountType.Size = new System.Drawing.Size(186, 17);
            this.uOptPrimaryAccountType.TabIndex = 4;
            // 
            // ultraLabel87
            // 
            appearance71.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel87.Appearance = appearance71;
            this.ultraLabel87.AutoSize = true;
            this.ultraLabel87.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel87.Location = new System.Drawing.Point(23, 185);
            this.ultraLabel87.Name = "ultraLabel87";
            this.ultraLabel87.Size = new System.Drawing.Size(93, 16);
            this.ultraLabel87.TabIndex = 76;
            this.ultraLabel87.Text = "Type of Account";
            // 
            // uTxtPrimaryAccountNo
            // 
            this.uTxtPrimaryAccountNo.Location = new System.Drawing.Point(122, 147);
            this.uTxtPrimaryAccountNo.Name = "uTxtPrimaryAccountNo";
            this.uTxtPrimaryAccountNo.ReadOnly = true;
            this.uTxtPrimaryAccountNo.Size = new System.Drawing.Size(219, 23);
            this.uTxtPrimaryAccountNo.TabIndex = 3;
            // 
            // ultraLabel86
            // 
            appearance72.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel86.Appearance = appearance72;
            this.ultraLabel86.AutoSize = true;
            this.ultraLabel86.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel86.Location = new System.Drawing.Point(49, 150);
            this.ultraLabel86.Name = "ultraLabel86";
            this.ultraLabel86.Size = new System.Drawing.Size(67, 16);
            this.ultraLabel86.TabIndex = 74;
            this.ultraLabel86.Text = "Account No";
            // 
            // uTxtPrimaryIFSCode
            // 
            this.uTxtPrimaryIFSCode.Location = new System.Drawing.Point(122, 113);
            this.uTxtPrimaryIFSCode.Name = "uTxtPrimaryIFSCode";
            this.uTxtPrimaryIFSCode.ReadOnly = true;
            this.uTxtPrimaryIFSCode.Size = new System.Drawing.Size(219, 23);
            this.uTxtPrimaryIFSCode.TabIndex = 2;
            // 
            // ultraLabel85
            // 
            appearance77.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel85.Appearance = appearance77;
            this.ultraLabel85.AutoSize = true;
            this.ultraLabel85.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel85.Location = new System.Drawing.Point(6, 116);
            this.ultraLabel85.Name = "ultraLabel85";
            this.ultraLabel85.Size = new System.Drawing.Size(110, 16);
            this.ultraLabel85.TabIndex = 72;
            this.ultraLabel85.Text = "IFS Code of Branch";
            // 
            // uTxtPrimaryBankName
            // 
            this.uTxtPrimaryBankName.Location = new System.Drawing.Point(122, 18);
            this.uTxtPrimaryBankName.Name = "uTxtPrimaryBankName";
            this.uTxtPrimaryBankName.ReadOnly = true;
            this.uTxtPrimaryBankName.Size = new System.Drawing.Size(339, 23);
            this.uTxtPrimaryBankName.TabIndex = 0;
            // 
            // ultraLabel84
            // 
            appearance78.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel84.Appearance = appearance78;
            this.ultraLabel84.AutoSize = true;
            this.ultraLabel84.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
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
            this.uTxtPrimaryBranchNameWithAddress.ReadOnly = true;
            this.uTxtPrimaryBranchNameWithAddress.Size = new System.Drawing.Size(414, 38);
            this.uTxtPrimaryBranchNameWithAddress.TabIndex = 1;
            // 
            // ultraLabel83
            // 
            appearance3.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel83.Appearance = appearance3;
            this.ultraLabel83.AutoSize = true;
            this.ultraLabel83.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel83.Location = new System.Drawing.Point(6, 47);
            this.ultraLabel83.Name = "ultraLabel83";
            this.ultraLabel83.Size = new System.Drawing.Size(151, 16);
            this.ultraLabel83.TabIndex = 68;
            this.ultraLabel83.Text = "Name && Address of Branch";
            // 
            // ultraTabPageControl5
            // 
            this.ultraTabPageControl5.Controls.Add(this.ultraGroupBox19);
            this.ultraTabPageControl5.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabPageControl5.Name = "ultraTabPageControl5";
            this.ultraTabPageControl5.Size = new System.Drawing.Size(497, 310);
            // 
            // ultraGroupBox19
            // 
            this.ultraGroupBox19.Controls.Add(this.uTxtVerifierJustification);
            this.ultraGroupBox19.Controls.Add(this.ultraLabel22);
            this.ultraGroupBox19.Controls.Add(this.uTxtRequesterJustification);
            this.ultraGroupBox19.Controls.Add(this.ultraLabel23);
            this.ultraGroupBox19.Controls.Add(this.uTxtApprovedCreditLimit);
            this.ultraGroupBox19.Controls.Add(this.ultraLabel25);
            this.ultraGroupBox19.Controls.Add(this.uTxtRequiredCreditLimit);
            this.ultraGroupBox19.Controls.Add(this.uTxtProposedBusinessVolume);
            this.ultraGroupBox19.Controls.Add(this.ultraLabel26);
            this.ultraGroupBox19.Controls.Add(this.ultraLabel27);
            this.ultraGroupBox19.Location = new System.Drawing.Point(15, 5);
            this.ultraGroupBox19.Name = "ultraGroupBox19";
            this.ultraGroupBox19.Size = new System.Drawing.Size(474, 268);
            this.ultraGroupBox19.TabIndex = 0;
            this.ultraGroupBox19.Text = "Creditlimit Information";
            // 
            // uTxtVerifierJustification
            // 
            this.uTxtVerifierJustification.Location = new System.Drawing.Point(57, 203);
            this.uTxtVerifierJustification.Multiline = true;
            this.uTxtVerifierJustification.Name = "uTxtVerifierJustification";
            this.uTxtVerifierJustification.Size = new System.Drawing.Size(406, 50);
            this.uTxtVerifierJustification.TabIndex = 4;
            // 
            // ultraLabel22
            // 
            this.ultraLabel22.AutoSize = true;
            this.ultraLabel22.Location = new System.Drawing.Point(11, 181);
            this.ultraLabel22.Name = "ultraLabel22";
            this.ultraLabel22.Size = new System.Drawing.Size(122, 16);
            this.ultraLabel22.TabIndex = 117;
            this.ultraLabel22.Text = "Approver Justification";
            // 
            // uTxtRequesterJustification
            // 
            this.uTxtRequesterJustification.Location = new System.Drawing.Point(57, 125);
            this.uTxtRequesterJustification.Multiline = true;
            this.uTxtRequesterJustification.Name = "uTxtRequesterJustification";
            this.uTxtRequesterJustification.ReadOnly = true;
            this.uTxtRequesterJustification.Size = new System.Drawing.Size(406, 50);
            this.uTxtRequesterJustification.TabIndex = 3;
            // 
            // ultraLabel23
            // 
            this.ultraLabel23.AutoSize = true;
            this.ultraLabel23.Location = new System.Drawing.Point(11, 103);
            this.ultraLabel23.Name = "ultraLabel23";
            this.ultraLabel23.Size = new System.Drawing.Size(127, 16);
            this.ultraLabel23.TabIndex = 115;
            this.ultraLabel23.Text = "Requester Justification";
            // 
            // uTxtApprovedCreditLimit
            // 
            this.uTxtApprovedCreditLimit.Location = new System.Drawing.Point(306, 74);
            this.uTxtApprovedCreditLimit.Name = "uTxtApprovedCreditLimit";
            this.uTxtApprovedCreditLimit.Size = new System.Drawing.Size(158, 23);
            this.uTxtApprovedCreditLimit.TabIndex = 2;
            // 
            // ultraLabel25
            // 
            this.ultraLabel25.AutoSize = true;
            this.ultraLabel25.Location = new System.Drawing.Point(246, 54);
            this.ultraLabel25.Name = "ultraLabel25";
            this.ultraLabel25.Size = new System.Drawing.Size(163, 16);
            this.ultraLabel25.TabIndex = 113;
            this.ultraLabel25.Text = "Credit Limit Approved (in Rs)";
            // 
            // uTxtRequiredCreditLimit
            // 
            this.uTxtRequiredCreditLimit.Location = new System.Drawing.Point(57, 74);
            this.uTxtRequiredCreditLimit.Name = "uTxtRequiredCreditLimit";
            this.uTxtRequiredCreditLimit.ReadOnly = true;
            this.uTxtRequiredCreditLimit.Size = new System.Drawing.Size(158, 23);
            this.uTxtRequiredCreditLimit.TabIndex = 1;
            // 
            // uTxtProposedBusinessVolume
            // 
            this.uTxtProposedBusinessVolume.Location = new System.Drawing.Point(305, 22);
            this.uTxtProposedBusinessVolume.Name = "uTxtProposedBusinessVolume";
            this.uTxtProposedBusinessVolume.ReadOnly = true;
            this.uTxtProposedBusinessVolume.Size = new System.Drawing.Size(158, 23);
            this.uTxtProposedBusinessVolume.TabIndex = 0;
            // 
            // ultraLabel26
            // 
            this.ultraLabel26.AutoSize = true;
            this.ultraLabel26.Location = new System.Drawing.Point(11, 54);
            this.ultraLabel26.Name = "ultraLabel26";
            this.ultraLabel26.Size = new System.Drawing.Size(159, 16);
            this.ultraLabel26.TabIndex = 109;
            this.ultraLabel26.Text = "Credit Limit Required (in Rs)";
            // 
            // ultraLabel27
            // 
            this.ultraLabel27.AutoSize = true;
            this.ultraLabel27.Location = new System.Drawing.Point(11, 25);
            this.ultraLabel27.Name = "ultraLabel27";
            this.ultraLabel27.Size = new System.Drawing.Size(250, 16);
            this.ultraLabel27.TabIndex = 110;
            this.ultraLabel27.Text = "Proposed Business Volume for this FY (in Rs)";
            // 
            // uPanelBottom
            // 
            // 
            // uPanelBottom.ClientArea
            // 
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnApprove);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnReject);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnClose);
            this.uPanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.uPanelBottom.Location = new System.Drawing.Point(4, 341);
            this.uPanelBottom.Name = "uPanelBottom";
            this.uPanelBottom.Size = new System.Drawing.Size(637, 30);
            this.uPanelBottom.TabIndex = 1;
            // 
            // uBtnApprove
            // 
            appearance11.Image = global::CMS.Properties.Resources.Approve;
            this.uBtnApprove.Appearance = appearance11;
            this.uBtnApprove.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnApprove.Location = new System.Drawing.Point(412, 0);
            this.uBtnApprove.Name = "uBtnApprove";
            this.uBtnApprove.Size = new System.Drawing.Size(75, 30);
            this.uBtnApprove.TabIndex = 0;
            this.uBtnApprove.Text = "Approve";
            this.uBtnApprove.Click += new System.EventHandler(this.uBtnApprove_Click);
            // 
            // uBtnReject
            // 
            appearance12.Image = global::CMS.Properties.Resources.Reject;
            this.uBtnReject.Appearance = appearance12;
            this.uBtnReject.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnReject.Location = new System.Drawing.Point(487, 0);
            this.uBtnReject.Name = "uBtnReject";
            this.uBtnReject.Size = new System.Drawing.Size(75, 30);
            this.uBtnReject.TabIndex = 1;
            this.uBtnReject.Text = "Reject";
            this.uBtnReject.Click += new System.EventHandler(this.uBtnReject_Click);
            // 
            // uBtnClose
            // 
            appearance13.Image = global::CMS.Properties.Resources.close;
            this.uBtnClose.Appearance = appearance13;
            this.uBtnClose.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnClose.Location = new System.Drawing.Point(562, 0);
            this.uBtnClose.Name = "uBtnClose";
            this.uBtnClose.Size = new System.Drawing.Size(75, 30);
            this.uBtnClose.TabIndex = 2;
            this.uBtnClose.Text = "Close";
            // 
            // uTabCtrlDistributorship
            // 
            this.uTabCtrlDistributorship.Controls.Add(this.ultraTabSharedControlsPage1);
            this.uTabCtrlDistributorship.Controls.Add(this.ultraTabPageControl1);
            this.uTabCtrlDistributorship.Controls.Add(this.ultraTabPageControl2);
            this.uTabCtrlDistributorship.Controls.Add(this.ultraTabPageControl3);
            this.uTabCtrlDistributorship.Controls.Add(this.ultraTabPageControl4);
            this.uTabCtrlDistributorship.Controls.Add(this.ultraTabPageControl5);
            this.uTabCtrlDistributorship.Dock = System.Windows.Forms.DockStyle.Fill;
            this.uTabCtrlDistributorship.Location = new System.Drawing.Point(4, 27);
            this.uTabCtrlDistributorship.Name = "uTabCtrlDistributorship";
            this.uTabCtrlDistributorship.SharedControlsPage = this.ultraTabSharedControlsPage1;
            this.uTabCtrlDistributorship.Size = new System.Drawing.Size(637, 314);
            this.uTabCtrlDistributorship.TabIndex = 0;
            this.uTabCtrlDistributorship.TabOrientation = Infragistics.Win.UltraWinTabs.TabOrientation.LeftTop;
            appearance5.TextHAlignAsString = "Left";
            ultraTab1.Appearance = appearance5;
            ultraTab1.TabPage = this.ultraTabPageControl1;
            ultraTab1.Text = "Basic Information";
            appearance7.TextHAlignAsString = "Left";
            ultraTab5.Appearance = appearance7;
            ultraTab5.TabPage = this.ultraTabPageControl2;
            ultraTab5.Text = "Address Information";
            appearance10.TextHAlignAsString = "Left";
            ultraTab6.Appearance = appearance10;
            ultraTab6.TabPage = this.ultraTabPageControl3;
            ultraTab6.Text = "Document Information";
            appearance1.TextHAlignAsString = "Left";
            ultraTab7.Appearance = appearance1;
            ultraTab7.TabPage = this.ultraTabPageControl4;
            ultraTab7.Text = "Banking Information";
            appearance4.TextHAlignAsString = "Left";
            ultraTab8.Appearance = appearance4;
            ultraTab8.TabPage = this.ultraTabPageControl5;
            ultraTab8.Text = "Creditlimit Information";
            this.uTabCtrlDistributorship.Tabs.AddRange(new Infragistics.Win.UltraWinTabControl.UltraTab[] {
            ultraTab1,
            ultraTab5,
            ultraTab6,
            ultraTab7,
            ultraTab8});
            this.uTabCtrlDistributorship.TextOrientation = Infragistics.Win.UltraWinTabs.TextOrientation.Horizontal;
            // 
            // ultraTabSharedControlsPage1
            // 
            this.ultraTabSharedControlsPage1.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabSharedControlsPage1.Name = "ultraTabSharedControlsPage1";
            this.ultraTabSharedControlsPage1.Size = new System.Drawing.Size(497, 310);
            // 
            // NonBrandDistributorshipApprovalRequestEditorForm
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(7F, 14F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(645, 375);
            this.Controls.Add(this.uTabCtrlDistributorship);
            this.Controls.Add(this.uPanelBottom);
            this.Name = "NonBrandDistributorshipApprovalRequestEditorForm";
            this.Text = "Distributorship (Non-Brand)";
            this.Load += new System.EventHandler(this.NonBrandDistributorshipApprovalRequestEditorForm_Load);
            this.Controls.SetChildIndex(this.uPanelBottom, 0);
            this.Controls.SetChildIndex(this.uTabCtrlDistributorship, 0);
            this.ultraTabPageControl1.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox2)).EndInit();
            this.ultraGroupBox2.ResumeLayout(false);
            this.ultraGroupBox2.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtEmail)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtMobileNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtDesignation)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtRepresentativeName)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox5)).EndInit();
            this.ultraGroupBox5.ResumeLayout(false);
            this.ultraGroupBox5.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtOrganizationName)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtGIC)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtSenior)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtJunior)).EndInit();
            this.ultraTabPageControl2.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox1)).EndInit();
            this.ultraGroupBox1.ResumeLayout(false);
            this.ultraGroupBox1.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressDistrict)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressPIN)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressState)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressPO)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressStreet)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox3)).EndInit();
            this.ultraGroupBox3.ResumeLayout(false);
            this.ultraGroupBox3.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPlantAddressDistrict)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPlantAddressPIN)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPlantAddressState)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPlantAddressPO)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPlantAddressStreet)).EndInit();
            this.ultraTabPageControl3.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox4)).EndInit();
            this.ultraGroupBox4.ResumeLayout(false);
            this.ultraGroupBox4.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtGSTNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPANNo)).EndInit();
            this.ultraTabPageControl4.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox16)).EndInit();
            this.ultraGroupBox16.ResumeLayout(false);
            this.ultraGroupBox16.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uOptPrimaryAccountType)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryAccountNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryIFSCode)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryBankName)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryBranchNameWithAddress)).EndInit();
            this.ultraTabPageControl5.ResumeLayout(false);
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
            this.ResumeLayout(false);
        }
        #endregion
    }
}
