namespace CMS
{
    partial class NonBrandApprovedDistributorshipEditorForm
    {
        private System.ComponentModel.IContainer components = null;

        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Windows Form Designer generated code

        private void InitializeComponent()
        {
            Infragistics.Win.Appearance appearance1 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance2 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance3 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance4 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton1 = new Infragistics.Win.UltraWinEditors.EditorButton("Browse");
            Infragistics.Win.Appearance appearance5 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton2 = new Infragistics.Win.UltraWinEditors.EditorButton("Remove");
            Infragistics.Win.Appearance appearance6 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance7 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance8 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem1 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem2 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem3 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance9 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance10 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance11 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance12 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance13 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance14 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance15 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance16 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance17 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance18 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance19 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab1 = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab2 = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton3 = new Infragistics.Win.UltraWinEditors.EditorButton("Browse");
            Infragistics.Win.Appearance appearance20 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton4 = new Infragistics.Win.UltraWinEditors.EditorButton("Remove");
            Infragistics.Win.Appearance appearance21 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton5 = new Infragistics.Win.UltraWinEditors.EditorButton("Browse");
            Infragistics.Win.Appearance appearance22 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton6 = new Infragistics.Win.UltraWinEditors.EditorButton("Remove");
            Infragistics.Win.Appearance appearance23 = new Infragistics.Win.Appearance();
            this.ultraTabPageControl1 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
            this.ultraGroupBox4 = new Infragistics.Win.Misc.UltraGroupBox();
            this.ultraLabel19 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtEmail = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel17 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtMobileNo = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel16 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtRepresentativeType = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel15 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtRepresentativeName = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraGroupBox2 = new Infragistics.Win.Misc.UltraGroupBox();
            this.uTxtPlantAddressPIN = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel1 = new Infragistics.Win.Misc.UltraLabel();
            this.uCmbPlantAddressState = new Infragistics.Win.UltraWinEditors.UltraComboEditor();
            this.ultraLabel2 = new Infragistics.Win.Misc.UltraLabel();
            this.uCmbPlantAddressDistrict = new Infragistics.Win.UltraWinEditors.UltraComboEditor();
            this.ultraLabel3 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtPlantAddressPO = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel4 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtPlantAddressStreet = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel6 = new Infragistics.Win.Misc.UltraLabel();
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
            this.ultraGroupBox5 = new Infragistics.Win.Misc.UltraGroupBox();
            this.ultraLabel175 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel174 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel5 = new Infragistics.Win.Misc.UltraLabel();
            this.uCmbJNR = new Infragistics.Win.UltraWinEditors.UltraComboEditor();
            this.uCmbSNR = new Infragistics.Win.UltraWinEditors.UltraComboEditor();
            this.uCmbGIC = new Infragistics.Win.UltraWinEditors.UltraComboEditor();
            this.lblUpload = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtOrganizationName = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraTabPageControl2 = new Infragistics.Win.UltraWinTabControl.UltraTabPageControl();
            this.ultraGroupBox3 = new Infragistics.Win.Misc.UltraGroupBox();
            this.ultraLabel18 = new Infragistics.Win.Misc.UltraLabel();
            this.ulblGSTCertificateView = new Infragistics.Win.Misc.UltraLabel();
            this.ulblPANView = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtBlankChequeFile = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel143 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel139 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel127 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel120 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtPANNo = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uTxtGSTNo = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel24 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel21 = new Infragistics.Win.Misc.UltraLabel();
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
            this.uBtnSave = new Infragistics.Win.Misc.UltraButton();
            this.uBtnLast = new Infragistics.Win.Misc.UltraButton();
            this.uBtnNext = new Infragistics.Win.Misc.UltraButton();
            this.uBtnPrevious = new Infragistics.Win.Misc.UltraButton();
            this.uBtnFirst = new Infragistics.Win.Misc.UltraButton();
            this.uBtnClose = new Infragistics.Win.Misc.UltraButton();
            this.uTabCtrlDistributorship = new Infragistics.Win.UltraWinTabControl.UltraTabControl();
            this.ultraTabSharedControlsPage1 = new Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage();
            this.uTxtGSTCertificateFile = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel129 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtPANFile = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel122 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel131 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel12 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraTabPageControl1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox4)).BeginInit();
            this.ultraGroupBox4.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtEmail)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtMobileNo)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtRepresentativeType)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtRepresentativeName)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox2)).BeginInit();
            this.ultraGroupBox2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPlantAddressPIN)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbPlantAddressState)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbPlantAddressDistrict)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPlantAddressPO)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPlantAddressStreet)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox1)).BeginInit();
            this.ultraGroupBox1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressPIN)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbPostalAddressState)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbPostalAddressDistrict)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressPO)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressStreet)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox5)).BeginInit();
            this.ultraGroupBox5.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbJNR)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbSNR)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbGIC)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtOrganizationName)).BeginInit();
            this.ultraTabPageControl2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox3)).BeginInit();
            this.ultraGroupBox3.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtBlankChequeFile)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPANNo)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtGSTNo)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox16)).BeginInit();
            this.ultraGroupBox16.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uOptPrimaryAccountType)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryAccountNo)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryIFSCode)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryBankName)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryBranchNameWithAddress)).BeginInit();
            this.uPanelBottom.ClientArea.SuspendLayout();
            this.uPanelBottom.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTabCtrlDistributorship)).BeginInit();
            this.uTabCtrlDistributorship.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtGSTCertificateFile)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPANFile)).BeginInit();
            this.SuspendLayout();
            // 
            // ultraTabPageControl1
            // 
            this.ultraTabPageControl1.Controls.Add(this.ultraGroupBox4);
            this.ultraTabPageControl1.Controls.Add(this.ultraGroupBox2);
            this.ultraTabPageControl1.Controls.Add(this.ultraGroupBox1);
            this.ultraTabPageControl1.Controls.Add(this.ultraGroupBox5);
            this.ultraTabPageControl1.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabPageControl1.Name = "ultraTabPageControl1";
            this.ultraTabPageControl1.Size = new System.Drawing.Size(952, 295);
            // 
            // ultraGroupBox4
            // 
            this.ultraGroupBox4.Controls.Add(this.ultraLabel19);
            this.ultraGroupBox4.Controls.Add(this.uTxtEmail);
            this.ultraGroupBox4.Controls.Add(this.ultraLabel17);
            this.ultraGroupBox4.Controls.Add(this.uTxtMobileNo);
            this.ultraGroupBox4.Controls.Add(this.ultraLabel16);
            this.ultraGroupBox4.Controls.Add(this.uTxtRepresentativeType);
            this.ultraGroupBox4.Controls.Add(this.ultraLabel15);
            this.ultraGroupBox4.Controls.Add(this.uTxtRepresentativeName);
            this.ultraGroupBox4.Location = new System.Drawing.Point(479, 6);
            this.ultraGroupBox4.Name = "ultraGroupBox4";
            this.ultraGroupBox4.Size = new System.Drawing.Size(464, 140);
            this.ultraGroupBox4.TabIndex = 1;
            this.ultraGroupBox4.Text = "Contact Person";
            // 
            // ultraLabel19
            // 
            this.ultraLabel19.AutoSize = true;
            this.ultraLabel19.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel19.Location = new System.Drawing.Point(233, 83);
            this.ultraLabel19.Name = "ultraLabel19";
            this.ultraLabel19.Size = new System.Drawing.Size(62, 16);
            this.ultraLabel19.TabIndex = 17;
            this.ultraLabel19.Text = "Email ID*: ";
            // 
            // uTxtEmail
            // 
            this.uTxtEmail.Location = new System.Drawing.Point(245, 102);
            this.uTxtEmail.Name = "uTxtEmail";
            this.uTxtEmail.Size = new System.Drawing.Size(200, 23);
            this.uTxtEmail.TabIndex = 3;
            // 
            // ultraLabel17
            // 
            this.ultraLabel17.AutoSize = true;
            this.ultraLabel17.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel17.Location = new System.Drawing.Point(14, 83);
            this.ultraLabel17.Name = "ultraLabel17";
            this.ultraLabel17.Size = new System.Drawing.Size(70, 16);
            this.ultraLabel17.TabIndex = 13;
            this.ultraLabel17.Text = "Mobile No*:";
            // 
            // uTxtMobileNo
            // 
            this.uTxtMobileNo.Location = new System.Drawing.Point(27, 102);
            this.uTxtMobileNo.MaxLength = 10;
            this.uTxtMobileNo.Name = "uTxtMobileNo";
            this.uTxtMobileNo.Size = new System.Drawing.Size(200, 23);
            this.uTxtMobileNo.TabIndex = 2;
            // 
            // ultraLabel16
            // 
            this.ultraLabel16.AutoSize = true;
            this.ultraLabel16.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel16.Location = new System.Drawing.Point(233, 27);
            this.ultraLabel16.Name = "ultraLabel16";
            this.ultraLabel16.Size = new System.Drawing.Size(73, 16);
            this.ultraLabel16.TabIndex = 11;
            this.ultraLabel16.Text = "Designation:";
            // 
            // uTxtRepresentativeType
            // 
            this.uTxtRepresentativeType.Location = new System.Drawing.Point(245, 46);
            this.uTxtRepresentativeType.MaxLength = 11;
            this.uTxtRepresentativeType.Name = "uTxtRepresentativeType";
            this.uTxtRepresentativeType.Size = new System.Drawing.Size(197, 23);
            this.uTxtRepresentativeType.TabIndex = 1;
            // 
            // ultraLabel15
            // 
            this.ultraLabel15.AutoSize = true;
            this.ultraLabel15.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel15.Location = new System.Drawing.Point(14, 27);
            this.ultraLabel15.Name = "ultraLabel15";
            this.ultraLabel15.Size = new System.Drawing.Size(40, 16);
            this.ultraLabel15.TabIndex = 9;
            this.ultraLabel15.Text = "Name:";
            // 
            // uTxtRepresentativeName
            // 
            this.uTxtRepresentativeName.Location = new System.Drawing.Point(27, 46);
            this.uTxtRepresentativeName.MaxLength = 11;
            this.uTxtRepresentativeName.Name = "uTxtRepresentativeName";
            this.uTxtRepresentativeName.Size = new System.Drawing.Size(200, 23);
            this.uTxtRepresentativeName.TabIndex = 0;
            // 
            // ultraGroupBox2
            // 
            this.ultraGroupBox2.Controls.Add(this.uTxtPlantAddressPIN);
            this.ultraGroupBox2.Controls.Add(this.ultraLabel1);
            this.ultraGroupBox2.Controls.Add(this.uCmbPlantAddressState);
            this.ultraGroupBox2.Controls.Add(this.ultraLabel2);
            this.ultraGroupBox2.Controls.Add(this.uCmbPlantAddressDistrict);
            this.ultraGroupBox2.Controls.Add(this.ultraLabel3);
            this.ultraGroupBox2.Controls.Add(this.uTxtPlantAddressPO);
            this.ultraGroupBox2.Controls.Add(this.ultraLabel4);
            this.ultraGroupBox2.Controls.Add(this.uTxtPlantAddressStreet);
            this.ultraGroupBox2.Controls.Add(this.ultraLabel6);
            this.ultraGroupBox2.Location = new System.Drawing.Point(479, 152);
            this.ultraGroupBox2.Name = "ultraGroupBox2";
            this.ultraGroupBox2.Size = new System.Drawing.Size(464, 134);
            this.ultraGroupBox2.TabIndex = 3;
            this.ultraGroupBox2.Text = "Plant Address *";
            // 
            // uTxtPlantAddressPIN
            // 
            this.uTxtPlantAddressPIN.Location = new System.Drawing.Point(281, 102);
            this.uTxtPlantAddressPIN.MaxLength = 6;
            this.uTxtPlantAddressPIN.Name = "uTxtPlantAddressPIN";
            this.uTxtPlantAddressPIN.Size = new System.Drawing.Size(162, 23);
            this.uTxtPlantAddressPIN.TabIndex = 4;
            // 
            // ultraLabel1
            // 
            this.ultraLabel1.AutoSize = true;
            this.ultraLabel1.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel1.Location = new System.Drawing.Point(245, 106);
            this.ultraLabel1.Name = "ultraLabel1";
            this.ultraLabel1.Size = new System.Drawing.Size(29, 16);
            this.ultraLabel1.TabIndex = 14;
            this.ultraLabel1.Text = "PIN: ";
            // 
            // uCmbPlantAddressState
            // 
            this.uCmbPlantAddressState.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList;
            this.uCmbPlantAddressState.Location = new System.Drawing.Point(54, 101);
            this.uCmbPlantAddressState.Name = "uCmbPlantAddressState";
            this.uCmbPlantAddressState.Size = new System.Drawing.Size(162, 23);
            this.uCmbPlantAddressState.TabIndex = 3;
            // 
            // ultraLabel2
            // 
            this.ultraLabel2.AutoSize = true;
            this.ultraLabel2.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel2.Location = new System.Drawing.Point(7, 105);
            this.ultraLabel2.Name = "ultraLabel2";
            this.ultraLabel2.Size = new System.Drawing.Size(37, 16);
            this.ultraLabel2.TabIndex = 12;
            this.ultraLabel2.Text = "State: ";
            // 
            // uCmbPlantAddressDistrict
            // 
            this.uCmbPlantAddressDistrict.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList;
            this.uCmbPlantAddressDistrict.Location = new System.Drawing.Point(281, 73);
            this.uCmbPlantAddressDistrict.Name = "uCmbPlantAddressDistrict";
            this.uCmbPlantAddressDistrict.Size = new System.Drawing.Size(162, 23);
            this.uCmbPlantAddressDistrict.TabIndex = 2;
            this.uCmbPlantAddressDistrict.ValueChanged += new System.EventHandler(this.uCmbPlantAddressDistrict_ValueChanged);
            // 
            // ultraLabel3
            // 
            this.ultraLabel3.AutoSize = true;
            this.ultraLabel3.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel3.Location = new System.Drawing.Point(228, 77);
            this.ultraLabel3.Name = "ultraLabel3";
            this.ultraLabel3.Size = new System.Drawing.Size(47, 16);
            this.ultraLabel3.TabIndex = 9;
            this.ultraLabel3.Text = "District: ";
            // 
            // uTxtPlantAddressPO
            // 
            this.uTxtPlantAddressPO.Location = new System.Drawing.Point(54, 72);
            this.uTxtPlantAddressPO.Name = "uTxtPlantAddressPO";
            this.uTxtPlantAddressPO.Size = new System.Drawing.Size(162, 23);
            this.uTxtPlantAddressPO.TabIndex = 1;
            // 
            // ultraLabel4
            // 
            this.ultraLabel4.AutoSize = true;
            this.ultraLabel4.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel4.Location = new System.Drawing.Point(7, 76);
            this.ultraLabel4.Name = "ultraLabel4";
            this.ultraLabel4.Size = new System.Drawing.Size(32, 16);
            this.ultraLabel4.TabIndex = 7;
            this.ultraLabel4.Text = "P.O.: ";
            // 
            // uTxtPlantAddressStreet
            // 
            this.uTxtPlantAddressStreet.Location = new System.Drawing.Point(93, 21);
            this.uTxtPlantAddressStreet.Multiline = true;
            this.uTxtPlantAddressStreet.Name = "uTxtPlantAddressStreet";
            this.uTxtPlantAddressStreet.Size = new System.Drawing.Size(350, 46);
            this.uTxtPlantAddressStreet.TabIndex = 0;
            // 
            // ultraLabel6
            // 
            this.ultraLabel6.AutoSize = true;
            this.ultraLabel6.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel6.Location = new System.Drawing.Point(7, 21);
            this.ultraLabel6.Name = "ultraLabel6";
            this.ultraLabel6.Size = new System.Drawing.Size(77, 16);
            this.ultraLabel6.TabIndex = 5;
            this.ultraLabel6.Text = "Street Name: ";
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
            this.ultraGroupBox1.Location = new System.Drawing.Point(8, 152);
            this.ultraGroupBox1.Name = "ultraGroupBox1";
            this.ultraGroupBox1.Size = new System.Drawing.Size(464, 134);
            this.ultraGroupBox1.TabIndex = 2;
            this.ultraGroupBox1.Text = "Communication Address *";
            // 
            // uTxtPostalAddressPIN
            // 
            this.uTxtPostalAddressPIN.Location = new System.Drawing.Point(281, 102);
            this.uTxtPostalAddressPIN.MaxLength = 6;
            this.uTxtPostalAddressPIN.Name = "uTxtPostalAddressPIN";
            this.uTxtPostalAddressPIN.Size = new System.Drawing.Size(162, 23);
            this.uTxtPostalAddressPIN.TabIndex = 4;
            // 
            // ultraLabel11
            // 
            this.ultraLabel11.AutoSize = true;
            this.ultraLabel11.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel11.Location = new System.Drawing.Point(245, 106);
            this.ultraLabel11.Name = "ultraLabel11";
            this.ultraLabel11.Size = new System.Drawing.Size(29, 16);
            this.ultraLabel11.TabIndex = 14;
            this.ultraLabel11.Text = "PIN: ";
            // 
            // uCmbPostalAddressState
            // 
            this.uCmbPostalAddressState.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList;
            this.uCmbPostalAddressState.Location = new System.Drawing.Point(54, 101);
            this.uCmbPostalAddressState.Name = "uCmbPostalAddressState";
            this.uCmbPostalAddressState.Size = new System.Drawing.Size(162, 23);
            this.uCmbPostalAddressState.TabIndex = 3;
            // 
            // ultraLabel10
            // 
            this.ultraLabel10.AutoSize = true;
            this.ultraLabel10.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel10.Location = new System.Drawing.Point(7, 105);
            this.ultraLabel10.Name = "ultraLabel10";
            this.ultraLabel10.Size = new System.Drawing.Size(37, 16);
            this.ultraLabel10.TabIndex = 12;
            this.ultraLabel10.Text = "State: ";
            // 
            // uCmbPostalAddressDistrict
            // 
            this.uCmbPostalAddressDistrict.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList;
            this.uCmbPostalAddressDistrict.Location = new System.Drawing.Point(281, 73);
            this.uCmbPostalAddressDistrict.Name = "uCmbPostalAddressDistrict";
            this.uCmbPostalAddressDistrict.Size = new System.Drawing.Size(162, 23);
            this.uCmbPostalAddressDistrict.TabIndex = 2;
            this.uCmbPostalAddressDistrict.ValueChanged += new System.EventHandler(this.uCmbPostalAddressDistrict_ValueChanged);
            // 
            // ultraLabel9
            // 
            this.ultraLabel9.AutoSize = true;
            this.ultraLabel9.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel9.Location = new System.Drawing.Point(228, 77);
            this.ultraLabel9.Name = "ultraLabel9";
            this.ultraLabel9.Size = new System.Drawing.Size(47, 16);
            this.ultraLabel9.TabIndex = 9;
            this.ultraLabel9.Text = "District: ";
            // 
            // uTxtPostalAddressPO
            // 
            this.uTxtPostalAddressPO.Location = new System.Drawing.Point(54, 72);
            this.uTxtPostalAddressPO.Name = "uTxtPostalAddressPO";
            this.uTxtPostalAddressPO.Size = new System.Drawing.Size(162, 23);
            this.uTxtPostalAddressPO.TabIndex = 1;
            // 
            // ultraLabel8
            // 
            this.ultraLabel8.AutoSize = true;
            this.ultraLabel8.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel8.Location = new System.Drawing.Point(7, 76);
            this.ultraLabel8.Name = "ultraLabel8";
            this.ultraLabel8.Size = new System.Drawing.Size(32, 16);
            this.ultraLabel8.TabIndex = 7;
            this.ultraLabel8.Text = "P.O.: ";
            // 
            // uTxtPostalAddressStreet
            // 
            this.uTxtPostalAddressStreet.Location = new System.Drawing.Point(93, 21);
            this.uTxtPostalAddressStreet.Multiline = true;
            this.uTxtPostalAddressStreet.Name = "uTxtPostalAddressStreet";
            this.uTxtPostalAddressStreet.Size = new System.Drawing.Size(350, 46);
            this.uTxtPostalAddressStreet.TabIndex = 0;
            // 
            // ultraLabel7
            // 
            this.ultraLabel7.AutoSize = true;
            this.ultraLabel7.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel7.Location = new System.Drawing.Point(7, 21);
            this.ultraLabel7.Name = "ultraLabel7";
            this.ultraLabel7.Size = new System.Drawing.Size(77, 16);
            this.ultraLabel7.TabIndex = 5;
            this.ultraLabel7.Text = "Street Name: ";
            // 
            // ultraGroupBox5
            // 
            this.ultraGroupBox5.Controls.Add(this.ultraLabel175);
            this.ultraGroupBox5.Controls.Add(this.ultraLabel174);
            this.ultraGroupBox5.Controls.Add(this.ultraLabel5);
            this.ultraGroupBox5.Controls.Add(this.uCmbJNR);
            this.ultraGroupBox5.Controls.Add(this.uCmbSNR);
            this.ultraGroupBox5.Controls.Add(this.uCmbGIC);
            this.ultraGroupBox5.Controls.Add(this.lblUpload);
            this.ultraGroupBox5.Controls.Add(this.uTxtOrganizationName);
            this.ultraGroupBox5.Location = new System.Drawing.Point(8, 6);
            this.ultraGroupBox5.Name = "ultraGroupBox5";
            this.ultraGroupBox5.Size = new System.Drawing.Size(464, 140);
            this.ultraGroupBox5.TabIndex = 0;
            this.ultraGroupBox5.Text = "Baisc Information";
            // 
            // ultraLabel175
            // 
            this.ultraLabel175.AutoSize = true;
            this.ultraLabel175.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel175.Location = new System.Drawing.Point(7, 110);
            this.ultraLabel175.Name = "ultraLabel175";
            this.ultraLabel175.Size = new System.Drawing.Size(93, 16);
            this.ultraLabel175.TabIndex = 57;
            this.ultraLabel175.Text = "Junior Executive";
            // 
            // ultraLabel174
            // 
            this.ultraLabel174.AutoSize = true;
            this.ultraLabel174.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel174.Location = new System.Drawing.Point(5, 81);
            this.ultraLabel174.Name = "ultraLabel174";
            this.ultraLabel174.Size = new System.Drawing.Size(94, 16);
            this.ultraLabel174.TabIndex = 56;
            this.ultraLabel174.Text = "Senior Executive";
            // 
            // ultraLabel5
            // 
            this.ultraLabel5.AutoSize = true;
            this.ultraLabel5.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel5.Location = new System.Drawing.Point(7, 52);
            this.ultraLabel5.Name = "ultraLabel5";
            this.ultraLabel5.Size = new System.Drawing.Size(90, 16);
            this.ultraLabel5.TabIndex = 55;
            this.ultraLabel5.Text = "Group Incharge";
            // 
            // uCmbJNR
            // 
            this.uCmbJNR.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList;
            this.uCmbJNR.Location = new System.Drawing.Point(164, 106);
            this.uCmbJNR.Name = "uCmbJNR";
            this.uCmbJNR.ReadOnly = true;
            this.uCmbJNR.Size = new System.Drawing.Size(233, 23);
            this.uCmbJNR.TabIndex = 3;
            // 
            // uCmbSNR
            // 
            this.uCmbSNR.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList;
            this.uCmbSNR.Location = new System.Drawing.Point(164, 77);
            this.uCmbSNR.Name = "uCmbSNR";
            this.uCmbSNR.ReadOnly = true;
            this.uCmbSNR.Size = new System.Drawing.Size(233, 23);
            this.uCmbSNR.TabIndex = 2;
            this.uCmbSNR.ValueChanged += new System.EventHandler(this.uCmbSNR_ValueChanged);
            // 
            // uCmbGIC
            // 
            this.uCmbGIC.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList;
            this.uCmbGIC.Location = new System.Drawing.Point(164, 48);
            this.uCmbGIC.Name = "uCmbGIC";
            this.uCmbGIC.ReadOnly = true;
            this.uCmbGIC.Size = new System.Drawing.Size(233, 23);
            this.uCmbGIC.TabIndex = 1;
            this.uCmbGIC.ValueChanged += new System.EventHandler(this.uCmbGIC_ValueChanged);
            // 
            // lblUpload
            // 
            appearance1.BackColor = System.Drawing.Color.Transparent;
            this.lblUpload.Appearance = appearance1;
            this.lblUpload.AutoSize = true;
            this.lblUpload.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblUpload.Location = new System.Drawing.Point(7, 23);
            this.lblUpload.Name = "lblUpload";
            this.lblUpload.Size = new System.Drawing.Size(151, 16);
            this.lblUpload.TabIndex = 39;
            this.lblUpload.Text = "Name of the Organization*";
            // 
            // uTxtOrganizationName
            // 
            this.uTxtOrganizationName.Location = new System.Drawing.Point(164, 19);
            this.uTxtOrganizationName.Name = "uTxtOrganizationName";
            this.uTxtOrganizationName.ReadOnly = true;
            this.uTxtOrganizationName.Size = new System.Drawing.Size(279, 23);
            this.uTxtOrganizationName.TabIndex = 0;
            // 
            // ultraTabPageControl2
            // 
            this.ultraTabPageControl2.Controls.Add(this.ultraGroupBox3);
            this.ultraTabPageControl2.Controls.Add(this.ultraGroupBox16);
            this.ultraTabPageControl2.Location = new System.Drawing.Point(0, 0);
            this.ultraTabPageControl2.Name = "ultraTabPageControl2";
            this.ultraTabPageControl2.Size = new System.Drawing.Size(952, 295);
            // 
            // ultraGroupBox3
            // 
            this.ultraGroupBox3.Controls.Add(this.ultraLabel12);
            this.ultraGroupBox3.Controls.Add(this.ultraLabel131);
            this.ultraGroupBox3.Controls.Add(this.uTxtGSTCertificateFile);
            this.ultraGroupBox3.Controls.Add(this.ultraLabel18);
            this.ultraGroupBox3.Controls.Add(this.uTxtPANFile);
            this.ultraGroupBox3.Controls.Add(this.ultraLabel122);
            this.ultraGroupBox3.Controls.Add(this.ulblGSTCertificateView);
            this.ultraGroupBox3.Controls.Add(this.ultraLabel129);
            this.ultraGroupBox3.Controls.Add(this.ulblPANView);
            this.ultraGroupBox3.Controls.Add(this.uTxtBlankChequeFile);
            this.ultraGroupBox3.Controls.Add(this.ultraLabel143);
            this.ultraGroupBox3.Controls.Add(this.ultraLabel139);
            this.ultraGroupBox3.Controls.Add(this.ultraLabel127);
            this.ultraGroupBox3.Controls.Add(this.ultraLabel120);
            this.ultraGroupBox3.Controls.Add(this.uTxtPANNo);
            this.ultraGroupBox3.Controls.Add(this.uTxtGSTNo);
            this.ultraGroupBox3.Controls.Add(this.ultraLabel24);
            this.ultraGroupBox3.Controls.Add(this.ultraLabel21);
            this.ultraGroupBox3.Location = new System.Drawing.Point(8, 6);
            this.ultraGroupBox3.Name = "ultraGroupBox3";
            this.ultraGroupBox3.Size = new System.Drawing.Size(445, 269);
            this.ultraGroupBox3.TabIndex = 0;
            this.ultraGroupBox3.Text = "Document Information";
            // 
            // ultraLabel18
            // 
            appearance2.ForeColor = System.Drawing.Color.Blue;
            this.ultraLabel18.Appearance = appearance2;
            this.ultraLabel18.AutoSize = true;
            this.ultraLabel18.Cursor = System.Windows.Forms.Cursors.Hand;
            this.ultraLabel18.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel18.Location = new System.Drawing.Point(232, 206);
            this.ultraLabel18.Name = "ultraLabel18";
            this.ultraLabel18.Size = new System.Drawing.Size(53, 16);
            this.ultraLabel18.TabIndex = 6;
            this.ultraLabel18.Tag = "NB_CANCELLED_CHEQUE";
            this.ultraLabel18.Text = "View File";
            this.ultraLabel18.Click += new System.EventHandler(this.ulblViewImage_Click);
            // 
            // ulblGSTCertificateView
            // 
            appearance3.ForeColor = System.Drawing.Color.Blue;
            this.ulblGSTCertificateView.Appearance = appearance3;
            this.ulblGSTCertificateView.AutoSize = true;
            this.ulblGSTCertificateView.Cursor = System.Windows.Forms.Cursors.Hand;
            this.ulblGSTCertificateView.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ulblGSTCertificateView.Location = new System.Drawing.Point(232, 146);
            this.ulblGSTCertificateView.Name = "ulblGSTCertificateView";
            this.ulblGSTCertificateView.Size = new System.Drawing.Size(53, 16);
            this.ulblGSTCertificateView.TabIndex = 4;
            this.ulblGSTCertificateView.Tag = "GST_CERTIFICATE";
            this.ulblGSTCertificateView.Text = "View File";
            this.ulblGSTCertificateView.Click += new System.EventHandler(this.ulblViewImage_Click);
            // 
            // ulblPANView
            // 
            appearance4.ForeColor = System.Drawing.Color.Blue;
            this.ulblPANView.Appearance = appearance4;
            this.ulblPANView.AutoSize = true;
            this.ulblPANView.Cursor = System.Windows.Forms.Cursors.Hand;
            this.ulblPANView.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ulblPANView.Location = new System.Drawing.Point(232, 50);
            this.ulblPANView.Name = "ulblPANView";
            this.ulblPANView.Size = new System.Drawing.Size(53, 16);
            this.ulblPANView.TabIndex = 1;
            this.ulblPANView.Tag = "PAN";
            this.ulblPANView.Text = "View File";
            this.ulblPANView.Click += new System.EventHandler(this.ulblViewImage_Click);
            // 
            // uTxtBlankChequeFile
            // 
            appearance5.Image = global::CMS.Properties.Resources.open_folder;
            editorButton1.Appearance = appearance5;
            editorButton1.Key = "Browse";
            appearance6.Image = global::CMS.Properties.Resources.Reject;
            editorButton2.Appearance = appearance6;
            editorButton2.Key = "Remove";
            this.uTxtBlankChequeFile.ButtonsRight.Add(editorButton1);
            this.uTxtBlankChequeFile.ButtonsRight.Add(editorButton2);
            this.uTxtBlankChequeFile.Location = new System.Drawing.Point(124, 228);
            this.uTxtBlankChequeFile.Name = "uTxtBlankChequeFile";
            this.uTxtBlankChequeFile.ReadOnly = true;
            this.uTxtBlankChequeFile.Size = new System.Drawing.Size(197, 23);
            this.uTxtBlankChequeFile.TabIndex = 7;
            this.uTxtBlankChequeFile.Tag = "NB_CANCELLED_CHEQUE";
            this.uTxtBlankChequeFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);
            // 
            // ultraLabel143
            // 
            this.ultraLabel143.AutoSize = true;
            this.ultraLabel143.Location = new System.Drawing.Point(75, 232);
            this.ultraLabel143.Name = "ultraLabel143";
            this.ultraLabel143.Size = new System.Drawing.Size(42, 16);
            this.ultraLabel143.TabIndex = 129;
            this.ultraLabel143.Text = "Upload";
            // 
            // ultraLabel139
            // 
            this.ultraLabel139.AutoSize = true;
            this.ultraLabel139.Location = new System.Drawing.Point(15, 206);
            this.ultraLabel139.Name = "ultraLabel139";
            this.ultraLabel139.Size = new System.Drawing.Size(132, 16);
            this.ultraLabel139.TabIndex = 130;
            this.ultraLabel139.Text = "Cancel Cheque of Party";
            // 
            // ultraLabel127
            // 
            this.ultraLabel127.AutoSize = true;
            this.ultraLabel127.Location = new System.Drawing.Point(15, 146);
            this.ultraLabel127.Name = "ultraLabel127";
            this.ultraLabel127.Size = new System.Drawing.Size(170, 16);
            this.ultraLabel127.TabIndex = 127;
            this.ultraLabel127.Text = "Signed copy of GST Certiﬁcate";
            // 
            // ultraLabel120
            // 
            this.ultraLabel120.AutoSize = true;
            this.ultraLabel120.Location = new System.Drawing.Point(15, 50);
            this.ultraLabel120.Name = "ultraLabel120";
            this.ultraLabel120.Size = new System.Drawing.Size(111, 16);
            this.ultraLabel120.TabIndex = 124;
            this.ultraLabel120.Text = "Signed copy of PAN";
            // 
            // uTxtPANNo
            // 
            this.uTxtPANNo.Location = new System.Drawing.Point(123, 21);
            this.uTxtPANNo.MaxLength = 10;
            this.uTxtPANNo.Name = "uTxtPANNo";
            this.uTxtPANNo.ReadOnly = true;
            this.uTxtPANNo.Size = new System.Drawing.Size(198, 23);
            this.uTxtPANNo.TabIndex = 0;
            // 
            // uTxtGSTNo
            // 
            this.uTxtGSTNo.Location = new System.Drawing.Point(122, 117);
            this.uTxtGSTNo.Name = "uTxtGSTNo";
            this.uTxtGSTNo.ReadOnly = true;
            this.uTxtGSTNo.Size = new System.Drawing.Size(198, 23);
            this.uTxtGSTNo.TabIndex = 3;
            // 
            // ultraLabel24
            // 
            appearance7.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel24.Appearance = appearance7;
            this.ultraLabel24.AutoSize = true;
            this.ultraLabel24.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel24.Location = new System.Drawing.Point(50, 121);
            this.ultraLabel24.Name = "ultraLabel24";
            this.ultraLabel24.Size = new System.Drawing.Size(57, 16);
            this.ultraLabel24.TabIndex = 120;
            this.ultraLabel24.Text = "GST No*: ";
            // 
            // ultraLabel21
            // 
            appearance8.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel21.Appearance = appearance8;
            this.ultraLabel21.AutoSize = true;
            this.ultraLabel21.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel21.Location = new System.Drawing.Point(51, 25);
            this.ultraLabel21.Name = "ultraLabel21";
            this.ultraLabel21.Size = new System.Drawing.Size(57, 16);
            this.ultraLabel21.TabIndex = 119;
            this.ultraLabel21.Text = "PAN No*: ";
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
            this.ultraGroupBox16.Location = new System.Drawing.Point(464, 6);
            this.ultraGroupBox16.Name = "ultraGroupBox16";
            this.ultraGroupBox16.Size = new System.Drawing.Size(475, 173);
            this.ultraGroupBox16.TabIndex = 1;
            this.ultraGroupBox16.Text = "Primary Bank Account of Business*";
            // 
            // uOptPrimaryAccountType
            // 
            this.uOptPrimaryAccountType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem1.DataValue = "Savings";
            valueListItem1.DisplayText = "Savings";
            valueListItem2.DataValue = "Current";
            valueListItem2.DisplayText = "Current";
            valueListItem3.DataValue = "OD";
            valueListItem3.DisplayText = "OD";
            this.uOptPrimaryAccountType.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem1,
            valueListItem2,
            valueListItem3});
            this.uOptPrimaryAccountType.ItemSpacingHorizontal = 10;
            this.uOptPrimaryAccountType.Location = new System.Drawing.Point(115, 145);
            this.uOptPrimaryAccountType.Name = "uOptPrimaryAccountType";
            this.uOptPrimaryAccountType.Size = new System.Drawing.Size(186, 17);
            this.uOptPrimaryAccountType.TabIndex = 4;
            // 
            // ultraLabel87
            // 
            appearance9.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel87.Appearance = appearance9;
            this.ultraLabel87.AutoSize = true;
            this.ultraLabel87.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel87.Location = new System.Drawing.Point(6, 145);
            this.ultraLabel87.Name = "ultraLabel87";
            this.ultraLabel87.Size = new System.Drawing.Size(93, 16);
            this.ultraLabel87.TabIndex = 76;
            this.ultraLabel87.Text = "Type of Account";
            // 
            // uTxtPrimaryAccountNo
            // 
            this.uTxtPrimaryAccountNo.Location = new System.Drawing.Point(329, 110);
            this.uTxtPrimaryAccountNo.Name = "uTxtPrimaryAccountNo";
            this.uTxtPrimaryAccountNo.Size = new System.Drawing.Size(137, 23);
            this.uTxtPrimaryAccountNo.TabIndex = 3;
            // 
            // ultraLabel86
            // 
            appearance10.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel86.Appearance = appearance10;
            this.ultraLabel86.AutoSize = true;
            this.ultraLabel86.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel86.Location = new System.Drawing.Point(256, 113);
            this.ultraLabel86.Name = "ultraLabel86";
            this.ultraLabel86.Size = new System.Drawing.Size(67, 16);
            this.ultraLabel86.TabIndex = 74;
            this.ultraLabel86.Text = "Account No";
            // 
            // uTxtPrimaryIFSCode
            // 
            this.uTxtPrimaryIFSCode.Location = new System.Drawing.Point(122, 110);
            this.uTxtPrimaryIFSCode.Name = "uTxtPrimaryIFSCode";
            this.uTxtPrimaryIFSCode.Size = new System.Drawing.Size(130, 23);
            this.uTxtPrimaryIFSCode.TabIndex = 2;
            // 
            // ultraLabel85
            // 
            appearance11.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel85.Appearance = appearance11;
            this.ultraLabel85.AutoSize = true;
            this.ultraLabel85.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel85.Location = new System.Drawing.Point(6, 113);
            this.ultraLabel85.Name = "ultraLabel85";
            this.ultraLabel85.Size = new System.Drawing.Size(110, 16);
            this.ultraLabel85.TabIndex = 72;
            this.ultraLabel85.Text = "IFS Code of Branch";
            // 
            // uTxtPrimaryBankName
            // 
            this.uTxtPrimaryBankName.Location = new System.Drawing.Point(122, 18);
            this.uTxtPrimaryBankName.Name = "uTxtPrimaryBankName";
            this.uTxtPrimaryBankName.Size = new System.Drawing.Size(344, 23);
            this.uTxtPrimaryBankName.TabIndex = 0;
            // 
            // ultraLabel84
            // 
            appearance12.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel84.Appearance = appearance12;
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
            this.uTxtPrimaryBranchNameWithAddress.Size = new System.Drawing.Size(419, 38);
            this.uTxtPrimaryBranchNameWithAddress.TabIndex = 1;
            // 
            // ultraLabel83
            // 
            appearance13.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel83.Appearance = appearance13;
            this.ultraLabel83.AutoSize = true;
            this.ultraLabel83.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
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
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnSave);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnLast);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnNext);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnPrevious);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnFirst);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnClose);
            this.uPanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.uPanelBottom.Location = new System.Drawing.Point(4, 322);
            this.uPanelBottom.Name = "uPanelBottom";
            this.uPanelBottom.Size = new System.Drawing.Size(952, 30);
            this.uPanelBottom.TabIndex = 1;
            // 
            // uBtnSave
            // 
            appearance14.Image = global::CMS.Properties.Resources.Save;
            this.uBtnSave.Appearance = appearance14;
            this.uBtnSave.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnSave.Location = new System.Drawing.Point(802, 0);
            this.uBtnSave.Name = "uBtnSave";
            this.uBtnSave.Size = new System.Drawing.Size(75, 30);
            this.uBtnSave.TabIndex = 6;
            this.uBtnSave.Text = "Save";
            this.uBtnSave.Click += new System.EventHandler(this.uBtnSave_Click);
            // 
            // uBtnLast
            // 
            appearance15.Image = global::CMS.Properties.Resources.last;
            appearance15.ImageHAlign = Infragistics.Win.HAlign.Right;
            this.uBtnLast.Appearance = appearance15;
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
            appearance16.Image = global::CMS.Properties.Resources.next;
            appearance16.ImageHAlign = Infragistics.Win.HAlign.Right;
            this.uBtnNext.Appearance = appearance16;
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
            appearance17.Image = global::CMS.Properties.Resources.previous;
            this.uBtnPrevious.Appearance = appearance17;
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
            appearance18.Image = global::CMS.Properties.Resources.first;
            this.uBtnFirst.Appearance = appearance18;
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
            appearance19.Image = global::CMS.Properties.Resources.close;
            this.uBtnClose.Appearance = appearance19;
            this.uBtnClose.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnClose.Location = new System.Drawing.Point(877, 0);
            this.uBtnClose.Name = "uBtnClose";
            this.uBtnClose.Size = new System.Drawing.Size(75, 30);
            this.uBtnClose.TabIndex = 8;
            this.uBtnClose.Text = "Close";
            // 
            // uTabCtrlDistributorship
            // 
            this.uTabCtrlDistributorship.Controls.Add(this.ultraTabSharedControlsPage1);
            this.uTabCtrlDistributorship.Controls.Add(this.ultraTabPageControl1);
            this.uTabCtrlDistributorship.Controls.Add(this.ultraTabPageControl2);
            this.uTabCtrlDistributorship.Dock = System.Windows.Forms.DockStyle.Fill;
            this.uTabCtrlDistributorship.Location = new System.Drawing.Point(4, 27);
            this.uTabCtrlDistributorship.Name = "uTabCtrlDistributorship";
            this.uTabCtrlDistributorship.SharedControlsPage = this.ultraTabSharedControlsPage1;
            this.uTabCtrlDistributorship.Size = new System.Drawing.Size(952, 295);
            this.uTabCtrlDistributorship.Style = Infragistics.Win.UltraWinTabControl.UltraTabControlStyle.Wizard;
            this.uTabCtrlDistributorship.TabIndex = 0;
            ultraTab1.TabPage = this.ultraTabPageControl1;
            ultraTab1.Text = "BasicInfo";
            ultraTab2.TabPage = this.ultraTabPageControl2;
            ultraTab2.Text = "BankingInfo";
            this.uTabCtrlDistributorship.Tabs.AddRange(new Infragistics.Win.UltraWinTabControl.UltraTab[] {
            ultraTab1,
            ultraTab2});
            this.uTabCtrlDistributorship.SelectedTabChanged += new Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventHandler(this.uTabCtrlDistributorship_SelectedTabChanged);
            // 
            // ultraTabSharedControlsPage1
            // 
            this.ultraTabSharedControlsPage1.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabSharedControlsPage1.Name = "ultraTabSharedControlsPage1";
            this.ultraTabSharedControlsPage1.Size = new System.Drawing.Size(952, 295);
            // 
            // uTxtGSTCertificateFile
            // 
            appearance20.Image = global::CMS.Properties.Resources.open_folder;
            editorButton3.Appearance = appearance20;
            editorButton3.Key = "Browse";
            appearance21.Image = global::CMS.Properties.Resources.Reject;
            editorButton4.Appearance = appearance21;
            editorButton4.Key = "Remove";
            this.uTxtGSTCertificateFile.ButtonsRight.Add(editorButton3);
            this.uTxtGSTCertificateFile.ButtonsRight.Add(editorButton4);
            this.uTxtGSTCertificateFile.Location = new System.Drawing.Point(122, 168);
            this.uTxtGSTCertificateFile.Name = "uTxtGSTCertificateFile";
            this.uTxtGSTCertificateFile.ReadOnly = true;
            this.uTxtGSTCertificateFile.Size = new System.Drawing.Size(198, 23);
            this.uTxtGSTCertificateFile.TabIndex = 5;
            this.uTxtGSTCertificateFile.Tag = "GST_CERTIFICATE";
            this.uTxtGSTCertificateFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);
            // 
            // ultraLabel129
            // 
            this.ultraLabel129.AutoSize = true;
            this.ultraLabel129.Location = new System.Drawing.Point(74, 171);
            this.ultraLabel129.Name = "ultraLabel129";
            this.ultraLabel129.Size = new System.Drawing.Size(42, 16);
            this.ultraLabel129.TabIndex = 137;
            this.ultraLabel129.Text = "Upload";
            // 
            // uTxtPANFile
            // 
            appearance22.Image = global::CMS.Properties.Resources.open_folder;
            editorButton5.Appearance = appearance22;
            editorButton5.Key = "Browse";
            appearance23.Image = global::CMS.Properties.Resources.Reject;
            editorButton6.Appearance = appearance23;
            editorButton6.Key = "Remove";
            this.uTxtPANFile.ButtonsRight.Add(editorButton5);
            this.uTxtPANFile.ButtonsRight.Add(editorButton6);
            this.uTxtPANFile.Location = new System.Drawing.Point(123, 72);
            this.uTxtPANFile.Name = "uTxtPANFile";
            this.uTxtPANFile.ReadOnly = true;
            this.uTxtPANFile.Size = new System.Drawing.Size(198, 23);
            this.uTxtPANFile.TabIndex = 2;
            this.uTxtPANFile.Tag = "PAN";
            this.uTxtPANFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);
            // 
            // ultraLabel122
            // 
            this.ultraLabel122.AutoSize = true;
            this.ultraLabel122.Location = new System.Drawing.Point(75, 75);
            this.ultraLabel122.Name = "ultraLabel122";
            this.ultraLabel122.Size = new System.Drawing.Size(42, 16);
            this.ultraLabel122.TabIndex = 136;
            this.ultraLabel122.Text = "Upload";
            // 
            // ultraLabel131
            // 
            this.ultraLabel131.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Raised;
            this.ultraLabel131.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None;
            this.ultraLabel131.Location = new System.Drawing.Point(15, 103);
            this.ultraLabel131.Name = "ultraLabel131";
            this.ultraLabel131.Size = new System.Drawing.Size(383, 2);
            this.ultraLabel131.TabIndex = 138;
            // 
            // ultraLabel12
            // 
            this.ultraLabel12.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Raised;
            this.ultraLabel12.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None;
            this.ultraLabel12.Location = new System.Drawing.Point(15, 198);
            this.ultraLabel12.Name = "ultraLabel12";
            this.ultraLabel12.Size = new System.Drawing.Size(383, 2);
            this.ultraLabel12.TabIndex = 139;
            // 
            // NonBrandApprovedDistributorshipEditorForm
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(7F, 14F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(960, 356);
            this.Controls.Add(this.uTabCtrlDistributorship);
            this.Controls.Add(this.uPanelBottom);
            this.Name = "NonBrandApprovedDistributorshipEditorForm";
            this.Text = "Manage Distributorship (Non-Brand)";
            this.Load += new System.EventHandler(this.NonBrandApprovedDistributorshipEditorForm_Load);
            this.Controls.SetChildIndex(this.uPanelBottom, 0);
            this.Controls.SetChildIndex(this.uTabCtrlDistributorship, 0);
            this.ultraTabPageControl1.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox4)).EndInit();
            this.ultraGroupBox4.ResumeLayout(false);
            this.ultraGroupBox4.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtEmail)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtMobileNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtRepresentativeType)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtRepresentativeName)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox2)).EndInit();
            this.ultraGroupBox2.ResumeLayout(false);
            this.ultraGroupBox2.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPlantAddressPIN)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbPlantAddressState)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbPlantAddressDistrict)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPlantAddressPO)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPlantAddressStreet)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox1)).EndInit();
            this.ultraGroupBox1.ResumeLayout(false);
            this.ultraGroupBox1.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressPIN)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbPostalAddressState)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbPostalAddressDistrict)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressPO)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressStreet)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox5)).EndInit();
            this.ultraGroupBox5.ResumeLayout(false);
            this.ultraGroupBox5.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbJNR)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbSNR)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbGIC)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtOrganizationName)).EndInit();
            this.ultraTabPageControl2.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox3)).EndInit();
            this.ultraGroupBox3.ResumeLayout(false);
            this.ultraGroupBox3.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtBlankChequeFile)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPANNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtGSTNo)).EndInit();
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
            ((System.ComponentModel.ISupportInitialize)(this.uTabCtrlDistributorship)).EndInit();
            this.uTabCtrlDistributorship.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.uTxtGSTCertificateFile)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPANFile)).EndInit();
            this.ResumeLayout(false);

        }

        #endregion

        private Infragistics.Win.Misc.UltraPanel uPanelBottom;
        private Infragistics.Win.Misc.UltraButton uBtnSave;
        private Infragistics.Win.Misc.UltraButton uBtnLast;
        private Infragistics.Win.Misc.UltraButton uBtnNext;
        private Infragistics.Win.Misc.UltraButton uBtnPrevious;
        private Infragistics.Win.Misc.UltraButton uBtnFirst;
        private Infragistics.Win.Misc.UltraButton uBtnClose;
        private Infragistics.Win.UltraWinTabControl.UltraTabControl uTabCtrlDistributorship;
        private Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage ultraTabSharedControlsPage1;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl ultraTabPageControl1;
        private Infragistics.Win.UltraWinTabControl.UltraTabPageControl ultraTabPageControl2;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox5;
        private Infragistics.Win.Misc.UltraLabel ultraLabel175;
        private Infragistics.Win.Misc.UltraLabel ultraLabel174;
        private Infragistics.Win.Misc.UltraLabel ultraLabel5;
        private Infragistics.Win.UltraWinEditors.UltraComboEditor uCmbJNR;
        private Infragistics.Win.UltraWinEditors.UltraComboEditor uCmbSNR;
        private Infragistics.Win.UltraWinEditors.UltraComboEditor uCmbGIC;
        private Infragistics.Win.Misc.UltraLabel lblUpload;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtOrganizationName;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox1;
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
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox2;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPlantAddressPIN;
        private Infragistics.Win.Misc.UltraLabel ultraLabel1;
        private Infragistics.Win.UltraWinEditors.UltraComboEditor uCmbPlantAddressState;
        private Infragistics.Win.Misc.UltraLabel ultraLabel2;
        private Infragistics.Win.UltraWinEditors.UltraComboEditor uCmbPlantAddressDistrict;
        private Infragistics.Win.Misc.UltraLabel ultraLabel3;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPlantAddressPO;
        private Infragistics.Win.Misc.UltraLabel ultraLabel4;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPlantAddressStreet;
        private Infragistics.Win.Misc.UltraLabel ultraLabel6;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox4;
        private Infragistics.Win.Misc.UltraLabel ultraLabel19;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtEmail;
        private Infragistics.Win.Misc.UltraLabel ultraLabel17;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtMobileNo;
        private Infragistics.Win.Misc.UltraLabel ultraLabel16;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtRepresentativeType;
        private Infragistics.Win.Misc.UltraLabel ultraLabel15;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtRepresentativeName;
        private Infragistics.Win.Misc.UltraGroupBox ultraGroupBox3;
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
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtBlankChequeFile;
        private Infragistics.Win.Misc.UltraLabel ultraLabel143;
        private Infragistics.Win.Misc.UltraLabel ultraLabel139;
        private Infragistics.Win.Misc.UltraLabel ultraLabel127;
        private Infragistics.Win.Misc.UltraLabel ultraLabel120;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPANNo;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtGSTNo;
        private Infragistics.Win.Misc.UltraLabel ultraLabel24;
        private Infragistics.Win.Misc.UltraLabel ultraLabel21;
        private Infragistics.Win.Misc.UltraLabel ultraLabel18;
        private Infragistics.Win.Misc.UltraLabel ulblGSTCertificateView;
        private Infragistics.Win.Misc.UltraLabel ulblPANView;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtGSTCertificateFile;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtPANFile;
        private Infragistics.Win.Misc.UltraLabel ultraLabel122;
        private Infragistics.Win.Misc.UltraLabel ultraLabel129;
        private Infragistics.Win.Misc.UltraLabel ultraLabel12;
        private Infragistics.Win.Misc.UltraLabel ultraLabel131;
    }
}
