/*
 * Lays out the read-only bank and document-check controls; each "View File" label's Tag names the
 * document for one shared click handler.
 */
namespace CMS
{
    public partial class BrandDistributorInformationViewForm : BaseForm
    {
        /// <summary>
        /// Each label gets a new appearance object, so labels never share styling.
        /// </summary>
        private void InitializeComponentPart6()
        {
            Infragistics.Win.Appearance appearance491 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem20 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem21 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem22 = new Infragistics.Win.ValueListItem();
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
            this.ultraLabel91.Name = "ultraLabel91";
            this.ultraLabel91.Size = new System.Drawing.Size(189, 16);
            this.ultraLabel91.TabIndex = 133;
            this.ultraLabel91.Text = "CC/OD Limit (Approx. in Rs lakhs)";
            // 
            // uTxtCCODBranchNameWithAddress
            // 
            this.uTxtCCODBranchNameWithAddress.Location = new System.Drawing.Point(78, 290);
            this.uTxtCCODBranchNameWithAddress.Multiline = true;
            this.uTxtCCODBranchNameWithAddress.Name = "uTxtCCODBranchNameWithAddress";
            this.uTxtCCODBranchNameWithAddress.ReadOnly = true;
            this.uTxtCCODBranchNameWithAddress.Size = new System.Drawing.Size(377, 38);
            this.uTxtCCODBranchNameWithAddress.TabIndex = 3;
            // 
            // ultraLabel90
            // 
            appearance491.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel90.Appearance = appearance491;
            this.ultraLabel90.AutoSize = true;
            this.ultraLabel90.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel90.Location = new System.Drawing.Point(37, 271);
            this.ultraLabel90.Name = "ultraLabel90";
            this.ultraLabel90.Size = new System.Drawing.Size(151, 16);
            this.ultraLabel90.TabIndex = 129;
            this.ultraLabel90.Text = "Name && Address of Branch";
            // 
            // uTxtCCODBankName
            // 
            this.uTxtCCODBankName.Location = new System.Drawing.Point(185, 242);
            this.uTxtCCODBankName.Name = "uTxtCCODBankName";
            this.uTxtCCODBankName.ReadOnly = true;
            this.uTxtCCODBankName.Size = new System.Drawing.Size(270, 23);
            this.uTxtCCODBankName.TabIndex = 2;
            // 
            // ultraLabel89
            // 
            appearance491 = new Infragistics.Win.Appearance();
            appearance491.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel89.Appearance = appearance491;
            this.ultraLabel89.AutoSize = true;
            this.ultraLabel89.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel89.Location = new System.Drawing.Point(37, 245);
            this.ultraLabel89.Name = "ultraLabel89";
            this.ultraLabel89.Size = new System.Drawing.Size(142, 16);
            this.ultraLabel89.TabIndex = 125;
            this.ultraLabel89.Text = "If Yes, Name of the Bank";
            // 
            // ultraLabel88
            // 
            appearance491 = new Infragistics.Win.Appearance();
            appearance491.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel88.Appearance = appearance491;
            this.ultraLabel88.AutoSize = true;
            this.ultraLabel88.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel88.Location = new System.Drawing.Point(12, 219);
            this.ultraLabel88.Name = "ultraLabel88";
            this.ultraLabel88.Size = new System.Drawing.Size(311, 16);
            this.ultraLabel88.TabIndex = 124;
            this.ultraLabel88.Text = "Does the applicant have CC/OD facility from any bank*? ";
            // 
            // ultraGroupBox17
            // 
            this.ultraGroupBox17.Controls.Add(this.uOptPrimaryAccountType);
            this.ultraGroupBox17.Controls.Add(this.ultraLabel87);
            this.ultraGroupBox17.Controls.Add(this.uTxtPrimaryAccountNo);
            this.ultraGroupBox17.Controls.Add(this.ultraLabel86);
            this.ultraGroupBox17.Controls.Add(this.uTxtPrimaryIFSCode);
            this.ultraGroupBox17.Controls.Add(this.ultraLabel85);
            this.ultraGroupBox17.Controls.Add(this.uTxtPrimaryBankName);
            this.ultraGroupBox17.Controls.Add(this.ultraLabel84);
            this.ultraGroupBox17.Controls.Add(this.uTxtPrimaryBranchNameWithAddress);
            this.ultraGroupBox17.Controls.Add(this.ultraLabel83);
            this.ultraGroupBox17.Location = new System.Drawing.Point(6, 21);
            this.ultraGroupBox17.Name = "ultraGroupBox17";
            this.ultraGroupBox17.Size = new System.Drawing.Size(455, 190);
            this.ultraGroupBox17.TabIndex = 0;
            this.ultraGroupBox17.Text = "Primary Bank Account of Business*";
            // 
            // uOptPrimaryAccountType
            // 
            this.uOptPrimaryAccountType.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.uOptPrimaryAccountType.Enabled = false;
            valueListItem20.DataValue = "Savings";
            valueListItem20.DisplayText = "Savings";
            valueListItem21.DataValue = "Current";
            valueListItem21.DisplayText = "Current";
            valueListItem22.DataValue = "OD";
            valueListItem22.DisplayText = "OD";
            this.uOptPrimaryAccountType.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem20,
            valueListItem21,
            valueListItem22});
            this.uOptPrimaryAccountType.ItemSpacingHorizontal = 10;
            this.uOptPrimaryAccountType.Location = new System.Drawing.Point(115, 167);
            this.uOptPrimaryAccountType.Name = "uOptPrimaryAccountType";
            this.uOptPrimaryAccountType.Size = new System.Drawing.Size(186, 17);
            this.uOptPrimaryAccountType.TabIndex = 4;
            // 
            // ultraLabel87
            // 
            appearance491 = new Infragistics.Win.Appearance();
            appearance491.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel87.Appearance = appearance491;
            this.ultraLabel87.AutoSize = true;
            this.ultraLabel87.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel87.Location = new System.Drawing.Point(6, 167);
            this.ultraLabel87.Name = "ultraLabel87";
            this.ultraLabel87.Size = new System.Drawing.Size(93, 16);
            this.ultraLabel87.TabIndex = 76;
            this.ultraLabel87.Text = "Type of Account";
            // 
            // uTxtPrimaryAccountNo
            // 
            this.uTxtPrimaryAccountNo.Location = new System.Drawing.Point(122, 109);
            this.uTxtPrimaryAccountNo.Name = "uTxtPrimaryAccountNo";
            this.uTxtPrimaryAccountNo.ReadOnly = true;
            this.uTxtPrimaryAccountNo.Size = new System.Drawing.Size(195, 23);
            this.uTxtPrimaryAccountNo.TabIndex = 2;
            // 
            // ultraLabel86
            // 
            appearance491 = new Infragistics.Win.Appearance();
            appearance491.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel86.Appearance = appearance491;
            this.ultraLabel86.AutoSize = true;
            this.ultraLabel86.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel86.Location = new System.Drawing.Point(7, 113);
            this.ultraLabel86.Name = "ultraLabel86";
            this.ultraLabel86.Size = new System.Drawing.Size(67, 16);
            this.ultraLabel86.TabIndex = 74;
            this.ultraLabel86.Text = "Account No";
            // 
            // uTxtPrimaryIFSCode
            // 
            this.uTxtPrimaryIFSCode.Location = new System.Drawing.Point(122, 138);
            this.uTxtPrimaryIFSCode.Name = "uTxtPrimaryIFSCode";
            this.uTxtPrimaryIFSCode.ReadOnly = true;
            this.uTxtPrimaryIFSCode.Size = new System.Drawing.Size(195, 23);
            this.uTxtPrimaryIFSCode.TabIndex = 3;
            // 
            // ultraLabel85
            // 
            appearance491 = new Infragistics.Win.Appearance();
            appearance491.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel85.Appearance = appearance491;
            this.ultraLabel85.AutoSize = true;
            this.ultraLabel85.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel85.Location = new System.Drawing.Point(7, 141);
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
            this.uTxtPrimaryBankName.Size = new System.Drawing.Size(327, 23);
            this.uTxtPrimaryBankName.TabIndex = 0;
            // 
            // ultraLabel84
            // 
            appearance491 = new Infragistics.Win.Appearance();
            appearance491.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel84.Appearance = appearance491;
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
            this.uTxtPrimaryBranchNameWithAddress.Size = new System.Drawing.Size(402, 38);
            this.uTxtPrimaryBranchNameWithAddress.TabIndex = 1;
            // 
            // ultraLabel83
            // 
            appearance491 = new Infragistics.Win.Appearance();
            appearance491.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel83.Appearance = appearance491;
            this.ultraLabel83.AutoSize = true;
            this.ultraLabel83.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel83.Location = new System.Drawing.Point(6, 47);
            this.ultraLabel83.Name = "ultraLabel83";
            this.ultraLabel83.Size = new System.Drawing.Size(151, 16);
            this.ultraLabel83.TabIndex = 68;
            this.ultraLabel83.Text = "Name && Address of Branch";
            // 
            // ultraTabPageControl2
            // 
            this.ultraTabPageControl2.Controls.Add(this.ultraGroupBox21);
            this.ultraTabPageControl2.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabPageControl2.Name = "ultraTabPageControl2";
            this.ultraTabPageControl2.Size = new System.Drawing.Size(992, 448);
            // 
            // ultraGroupBox21
            // 
            this.ultraGroupBox21.Controls.Add(this.ultraLabel41);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel42);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel43);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel38);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel39);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel40);
            this.ultraGroupBox21.Controls.Add(this.ulblIDProofView);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel178);
            this.ultraGroupBox21.Controls.Add(this.uTxtSecurityDepositeAmount);
            this.ultraGroupBox21.Controls.Add(this.uOptSecurityDepositeCollected);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel154);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel150);
            this.ultraGroupBox21.Controls.Add(this.uOptBankStatementSignedAndStamped);
            this.ultraGroupBox21.Controls.Add(this.uOptBankStatementSignificantTransaction);
            this.ultraGroupBox21.Controls.Add(this.uOptBankStatementForLast3Months);
            this.ultraGroupBox21.Controls.Add(this.uOptBankStatementTalliesWithIDProof);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel145);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel147);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel157);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel159);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel164);
            this.ultraGroupBox21.Controls.Add(this.uOptPesticideLicenseSignedAndStamped);
            this.ultraGroupBox21.Controls.Add(this.uOptPesticideLicenseRenewalAppCollected);
            this.ultraGroupBox21.Controls.Add(this.uOptIsPesticideLicenseValidFromDate);
            this.ultraGroupBox21.Controls.Add(this.uOptPesticideLicenseTalliesWithIDProof);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel138);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel136);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel137);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel134);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel133);
            this.ultraGroupBox21.Controls.Add(this.uOptGSTCertificateSignedAndStamped);
            this.ultraGroupBox21.Controls.Add(this.uOptGSTCertificateTalliesWithIDProof);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel130);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel128);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel127);
            this.ultraGroupBox21.Controls.Add(this.uOptPANSignedAndStamped);
            this.ultraGroupBox21.Controls.Add(this.uOptPANTalliesWithIDProof);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel123);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel121);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel120);
            this.ultraGroupBox21.Controls.Add(this.uOptAddressProofSignedAndStamped);
            this.ultraGroupBox21.Controls.Add(this.uOptAddressProofTalliesWIthPAN);
            this.ultraGroupBox21.Controls.Add(this.uOptAddressProofTalliesWithIDProof);
            this.ultraGroupBox21.Controls.Add(this.uOptAddressProofType);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel118);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel119);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel116);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel115);
            this.ultraGroupBox21.Controls.Add(this.uOptIDProofSignedAndStamped);
            this.ultraGroupBox21.Controls.Add(this.uOptIDProofTalliesWIthPAN);
            this.ultraGroupBox21.Controls.Add(this.uOptIDProofType);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel113);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel112);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel111);
            this.ultraGroupBox21.Location = new System.Drawing.Point(6, 6);
            this.ultraGroupBox21.Name = "ultraGroupBox21";
            this.ultraGroupBox21.Size = new System.Drawing.Size(978, 436);
            this.ultraGroupBox21.TabIndex = 0;
            this.ultraGroupBox21.Text = "Document Information";
            // 
            // ultraLabel41
            // 
            appearance491 = new Infragistics.Win.Appearance();
            appearance491.ForeColor = System.Drawing.Color.Blue;
            this.ultraLabel41.Appearance = appearance491;
            this.ultraLabel41.AutoSize = true;
            this.ultraLabel41.Cursor = System.Windows.Forms.Cursors.Hand;
            this.ultraLabel41.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel41.Location = new System.Drawing.Point(853, 172);
            this.ultraLabel41.Name = "ultraLabel41";
            this.ultraLabel41.Size = new System.Drawing.Size(89, 16);
            this.ultraLabel41.TabIndex = 146;
            this.ultraLabel41.Tag = "BANK_STATEMENT";
            this.ultraLabel41.Text = "View File";
            this.ultraLabel41.Click += new System.EventHandler(this.ulblViewImage_Click);
            // 
            // ultraLabel42
            // 
            appearance491 = new Infragistics.Win.Appearance();
            appearance491.ForeColor = System.Drawing.Color.Blue;
            this.ultraLabel42.Appearance = appearance491;
            this.ultraLabel42.AutoSize = true;
            this.ultraLabel42.Cursor = System.Windows.Forms.Cursors.Hand;
            this.ultraLabel42.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel42.Location = new System.Drawing.Point(853, 147);
            this.ultraLabel42.Name = "ultraLabel42";
            this.ultraLabel42.Size = new System.Drawing.Size(89, 16);
            this.ultraLabel42.TabIndex = 145;
            this.ultraLabel42.Tag = "PESTICIDE_LICENSE_RENEWAL";
            this.ultraLabel42.Text = "View File";
            this.ultraLabel42.Click += new System.EventHandler(this.ulblViewImage_Click);
            // 
            // ultraLabel43
            // 
            appearance491 = new Infragistics.Win.Appearance();
            appearance491.ForeColor = System.Drawing.Color.Blue;
            this.ultraLabel43.Appearance = appearance491;
            this.ultraLabel43.AutoSize = true;
            this.ultraLabel43.Cursor = System.Windows.Forms.Cursors.Hand;
            this.ultraLabel43.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel43.Location = new System.Drawing.Point(853, 23);
            this.ultraLabel43.Name = "ultraLabel43";
            this.ultraLabel43.Size = new System.Drawing.Size(89, 16);
            this.ultraLabel43.TabIndex = 144;
            this.ultraLabel43.Tag = "PESTICIDE_LICENSE";
            this.ultraLabel43.Text = "View File";
            this.ultraLabel43.Click += new System.EventHandler(this.ulblViewImage_Click);
            // 
            // ultraLabel38
            // 
            appearance491 = new Infragistics.Win.Appearance();
            appearance491.ForeColor = System.Drawing.Color.Blue;
            this.ultraLabel38.Appearance = appearance491;
            this.ultraLabel38.AutoSize = true;
            this.ultraLabel38.Cursor = System.Windows.Forms.Cursors.Hand;
            this.ultraLabel38.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel38.Location = new System.Drawing.Point(347, 311);
            this.ultraLabel38.Name = "ultraLabel38";
            this.ultraLabel38.Size = new System.Drawing.Size(89, 16);
            this.ultraLabel38.TabIndex = 143;
            this.ultraLabel38.Tag = "GST_CERTIFICATE";
            this.ultraLabel38.Text = "View File";
            this.ultraLabel38.Click += new System.EventHandler(this.ulblViewImage_Click);
            // 
            // ultraLabel39
            // 
            appearance491 = new Infragistics.Win.Appearance();
            appearance491.ForeColor = System.Drawing.Color.Blue;
            this.ultraLabel39.Appearance = appearance491;
            this.ultraLabel39.AutoSize = true;
            this.ultraLabel39.Cursor = System.Windows.Forms.Cursors.Hand;
            this.ultraLabel39.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel39.Location = new System.Drawing.Point(347, 238);
            this.ultraLabel39.Name = "ultraLabel39";
            this.ultraLabel39.Size = new System.Drawing.Size(89, 16);
            this.ultraLabel39.TabIndex = 142;
            this.ultraLabel39.Tag = "PAN";
            this.ultraLabel39.Text = "View File";
            this.ultraLabel39.Click += new System.EventHandler(this.ulblViewImage_Click);
            // 
            // ultraLabel40
            // 
            appearance491 = new Infragistics.Win.Appearance();
            appearance491.ForeColor = System.Drawing.Color.Blue;
            this.ultraLabel40.Appearance = appearance491;
            this.ultraLabel40.AutoSize = true;
            this.ultraLabel40.Cursor = System.Windows.Forms.Cursors.Hand;
            this.ultraLabel40.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel40.Location = new System.Drawing.Point(347, 121);
            this.ultraLabel40.Name = "ultraLabel40";
            this.ultraLabel40.Size = new System.Drawing.Size(89, 16);
            this.ultraLabel40.TabIndex = 141;
            this.ultraLabel40.Tag = "ADDRESS_PROOF";
            this.ultraLabel40.Text = "View File";
            this.ultraLabel40.Click += new System.EventHandler(this.ulblViewImage_Click);
            // 
            // ulblIDProofView
            // 
            appearance491 = new Infragistics.Win.Appearance();
            appearance491.ForeColor = System.Drawing.Color.Blue;
            this.ulblIDProofView.Appearance = appearance491;
            this.ulblIDProofView.AutoSize = true;
            this.ulblIDProofView.Cursor = System.Windows.Forms.Cursors.Hand;
            this.ulblIDProofView.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ulblIDProofView.Location = new System.Drawing.Point(347, 23);
            this.ulblIDProofView.Name = "ulblIDProofView";
            this.ulblIDProofView.Size = new System.Drawing.Size(89, 16);
            this.ulblIDProofView.TabIndex = 140;
            this.ulblIDProofView.Tag = "ID_PROOF";
            this.ulblIDProofView.Text = "View File";
            this.ulblIDProofView.Click += new System.EventHandler(this.ulblViewImage_Click);
            // 
            // ultraLabel178
            // 
            this.ultraLabel178.AutoSize = true;
            this.ultraLabel178.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel178.Location = new System.Drawing.Point(489, 147);
            this.ultraLabel178.Name = "ultraLabel178";
            this.ultraLabel178.Size = new System.Drawing.Size(168, 16);
            this.ultraLabel178.TabIndex = 139;
            this.ultraLabel178.Text = "Renewal Pesticide License";
            // 
            // uTxtSecurityDepositeAmount
            // 
            this.uTxtSecurityDepositeAmount.Location = new System.Drawing.Point(725, 333);
            this.uTxtSecurityDepositeAmount.Name = "uTxtSecurityDepositeAmount";
            this.uTxtSecurityDepositeAmount.ReadOnly = true;
            this.uTxtSecurityDepositeAmount.Size = new System.Drawing.Size(217, 23);
            this.uTxtSecurityDepositeAmount.TabIndex = 27;
            // 
            // uOptSecurityDepositeCollected
            // 
            this.uOptSecurityDepositeCollected.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.uOptSecurityDepositeCollected.Enabled = false;
            valueListItem25.DataValue = "Yes";
            valueListItem25.DisplayText = "Yes";
            valueListItem26.DataValue = "No";
            valueListItem26.DisplayText = "No";
            this.uOptSecurityDepositeCollected.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem25,
            valueListItem26});
            this.uOptSecurityDepositeCollected.ItemSpacingHorizontal = 10;
            this.uOptSecurityDepositeCollected.Location = new System.Drawing.Point(859, 310);
            this.uOptSecurityDepositeCollected.Name = "uOptSecurityDepositeCollected";
            this.uOptSecurityDepositeCollected.Size = new System.Drawing.Size(90, 17);
            this.uOptSecurityDepositeCollected.TabIndex = 26;
            // 
            // ultraLabel154
            // 
            this.ultraLabel154.AutoSize = true;
            this.ultraLabel154.Location = new System.Drawing.Point(506, 337);
            this.ultraLabel154.Name = "ultraLabel154";
            this.ultraLabel154.Size = new System.Drawing.Size(200, 16);
            this.ultraLabel154.TabIndex = 134;
            this.ultraLabel154.Text = "Security Deposit Amount (Min. 10K)";
            // 
            // ultraLabel150
            // 
            this.ultraLabel150.AutoSize = true;
            this.ultraLabel150.Location = new System.Drawing.Point(489, 311);
            this.ultraLabel150.Name = "ultraLabel150";
            this.ultraLabel150.Size = new System.Drawing.Size(198, 16);
            this.ultraLabel150.TabIndex = 135;
            this.ultraLabel150.Text = "Security Deposit has been collected";
            // 
            // uOptBankStatementSignedAndStamped
            // 
            this.uOptBankStatementSignedAndStamped.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.uOptBankStatementSignedAndStamped.Enabled = false;
            valueListItem27.DataValue = "Yes";
            valueListItem27.DisplayText = "Yes";
            valueListItem28.DataValue = "No";
            valueListItem28.DisplayText = "No";
            this.uOptBankStatementSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem27,
            valueListItem28});
            this.uOptBankStatementSignedAndStamped.ItemSpacingHorizontal = 10;
            this.uOptBankStatementSignedAndStamped.Location = new System.Drawing.Point(860, 266);
            this.uOptBankStatementSignedAndStamped.Name = "uOptBankStatementSignedAndStamped";
            this.uOptBankStatementSignedAndStamped.Size = new System.Drawing.Size(90, 17);
            this.uOptBankStatementSignedAndStamped.TabIndex = 25;
            // 
            // uOptBankStatementSignificantTransaction
            // 
            this.uOptBankStatementSignificantTransaction.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.uOptBankStatementSignificantTransaction.Enabled = false;
            valueListItem29.DataValue = "Yes";
            valueListItem29.DisplayText = "Yes";
            valueListItem30.DataValue = "No";
            valueListItem30.DisplayText = "No";
            this.uOptBankStatementSignificantTransaction.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem29,
            valueListItem30});
            this.uOptBankStatementSignificantTransaction.ItemSpacingHorizontal = 10;
            this.uOptBankStatementSignificantTransaction.Location = new System.Drawing.Point(860, 240);
            this.uOptBankStatementSignificantTransaction.Name = "uOptBankStatementSignificantTransaction";
            this.uOptBankStatementSignificantTransaction.Size = new System.Drawing.Size(90, 17);
            this.uOptBankStatementSignificantTransaction.TabIndex = 24;
            // 
            // uOptBankStatementForLast3Months
            // 
            this.uOptBankStatementForLast3Months.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.uOptBankStatementForLast3Months.Enabled = false;
            valueListItem31.DataValue = "Yes";
            valueListItem31.DisplayText = "Yes";
            valueListItem32.DataValue = "No";
            valueListItem32.DisplayText = "No";
            this.uOptBankStatementForLast3Months.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem31,
            valueListItem32});
            this.uOptBankStatementForLast3Months.ItemSpacingHorizontal = 10;
            this.uOptBankStatementForLast3Months.Location = new System.Drawing.Point(860, 215);
            this.uOptBankStatementForLast3Months.Name = "uOptBankStatementForLast3Months";
            this.uOptBankStatementForLast3Months.Size = new System.Drawing.Size(90, 17);
            this.uOptBankStatementForLast3Months.TabIndex = 23;
            // 
            // uOptBankStatementTalliesWithIDProof
            // 
            this.uOptBankStatementTalliesWithIDProof.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.uOptBankStatementTalliesWithIDProof.Enabled = false;
            valueListItem33.DataValue = "Yes";
            valueListItem33.DisplayText = "Yes";
            valueListItem34.DataValue = "No";
            valueListItem34.DisplayText = "No";
            this.uOptBankStatementTalliesWithIDProof.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem33,
            valueListItem34});
            this.uOptBankStatementTalliesWithIDProof.ItemSpacingHorizontal = 10;
            this.uOptBankStatementTalliesWithIDProof.Location = new System.Drawing.Point(860, 193);
            this.uOptBankStatementTalliesWithIDProof.Name = "uOptBankStatementTalliesWithIDProof";
            this.uOptBankStatementTalliesWithIDProof.Size = new System.Drawing.Size(90, 17);
            this.uOptBankStatementTalliesWithIDProof.TabIndex = 22;
            // 
            // ultraLabel145
            // 
            this.ultraLabel145.AutoSize = true;
            this.ultraLabel145.Location = new System.Drawing.Point(507, 266);
            this.ultraLabel145.Name = "ultraLabel145";
            this.ultraLabel145.Size = new System.Drawing.Size(116, 16);
            this.ultraLabel145.TabIndex = 123;
            this.ultraLabel145.Text = "Signed and stamped";
            // 
            // ultraLabel147
            // 
            this.ultraLabel147.AutoSize = true;
            this.ultraLabel147.Location = new System.Drawing.Point(508, 241);
            this.ultraLabel147.Name = "ultraLabel147";
            this.ultraLabel147.Size = new System.Drawing.Size(343, 16);
            this.ultraLabel147.TabIndex = 124;
            this.ultraLabel147.Text = "Primary bank account of business with signiﬁcant transactions";
            // 
            // ultraLabel157
            // 
            this.ultraLabel157.AutoSize = true;
            this.ultraLabel157.Location = new System.Drawing.Point(507, 216);
            this.ultraLabel157.Name = "ultraLabel157";
            this.ultraLabel157.Size = new System.Drawing.Size(148, 16);
            this.ultraLabel157.TabIndex = 126;
            this.ultraLabel157.Text = "Period is for last 3 months";
            // 
            // ultraLabel159
            // 
            this.ultraLabel159.AutoSize = true;
            this.ultraLabel159.Location = new System.Drawing.Point(507, 194);
            this.ultraLabel159.Name = "ultraLabel159";
            this.ultraLabel159.Size = new System.Drawing.Size(211, 16);
            this.ultraLabel159.TabIndex = 127;
            this.ultraLabel159.Text = "Name on account tallies with ID Proof";
            // 
            // ultraLabel164
            // 
            this.ultraLabel164.AutoSize = true;
            this.ultraLabel164.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel164.Location = new System.Drawing.Point(489, 172);
            this.ultraLabel164.Name = "ultraLabel164";
            this.ultraLabel164.Size = new System.Drawing.Size(315, 16);
            this.ultraLabel164.TabIndex = 128;
            this.ultraLabel164.Text = "Statement of primary bank account(s) of business";
            // 
            // uOptPesticideLicenseSignedAndStamped
            // 
            this.uOptPesticideLicenseSignedAndStamped.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.uOptPesticideLicenseSignedAndStamped.Enabled = false;
            valueListItem35.DataValue = "Yes";
            valueListItem35.DisplayText = "Yes";
            valueListItem36.DataValue = "No";
            valueListItem36.DisplayText = "No";
            this.uOptPesticideLicenseSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem35,
            valueListItem36});
            this.uOptPesticideLicenseSignedAndStamped.ItemSpacingHorizontal = 10;
            this.uOptPesticideLicenseSignedAndStamped.Location = new System.Drawing.Point(859, 120);
            this.uOptPesticideLicenseSignedAndStamped.Name = "uOptPesticideLicenseSignedAndStamped";
            this.uOptPesticideLicenseSignedAndStamped.Size = new System.Drawing.Size(90, 17);
            this.uOptPesticideLicenseSignedAndStamped.TabIndex = 19;
            // 
            // uOptPesticideLicenseRenewalAppCollected
            // 
            this.uOptPesticideLicenseRenewalAppCollected.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.uOptPesticideLicenseRenewalAppCollected.Enabled = false;
            valueListItem37.DataValue = "Yes";
            valueListItem37.DisplayText = "Yes";
            valueListItem38.DataValue = "No";
            valueListItem38.DisplayText = "No";
            this.uOptPesticideLicenseRenewalAppCollected.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem37,
            valueListItem38});
            this.uOptPesticideLicenseRenewalAppCollected.ItemSpacingHorizontal = 10;
            this.uOptPesticideLicenseRenewalAppCollected.Location = new System.Drawing.Point(859, 94);
            this.uOptPesticideLicenseRenewalAppCollected.Name = "uOptPesticideLicenseRenewalAppCollected";
            this.uOptPesticideLicenseRenewalAppCollected.Size = new System.Drawing.Size(90, 17);
            this.uOptPesticideLicenseRenewalAppCollected.TabIndex = 18;
            // 
            // uOptIsPesticideLicenseValidFromDate
            // 
            this.uOptIsPesticideLicenseValidFromDate.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.uOptIsPesticideLicenseValidFromDate.Enabled = false;
            valueListItem39.DataValue = "Yes";
            valueListItem39.DisplayText = "Yes";
            valueListItem40.DataValue = "No";
            valueListItem40.DisplayText = "No";
            this.uOptIsPesticideLicenseValidFromDate.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem39,
            valueListItem40});
            this.uOptIsPesticideLicenseValidFromDate.ItemSpacingHorizontal = 10;
            this.uOptIsPesticideLicenseValidFromDate.Location = new System.Drawing.Point(859, 69);
            this.uOptIsPesticideLicenseValidFromDate.Name = "uOptIsPesticideLicenseValidFromDate";
            this.uOptIsPesticideLicenseValidFromDate.Size = new System.Drawing.Size(90, 17);
            this.uOptIsPesticideLicenseValidFromDate.TabIndex = 17;
            // 
            // uOptPesticideLicenseTalliesWithIDProof
            // 
            this.uOptPesticideLicenseTalliesWithIDProof.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.uOptPesticideLicenseTalliesWithIDProof.Enabled = false;
            valueListItem41.DataValue = "Yes";
            valueListItem41.DisplayText = "Yes";
            valueListItem42.DataValue = "No";
            valueListItem42.DisplayText = "No";
            this.uOptPesticideLicenseTalliesWithIDProof.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem41,
            valueListItem42});
            this.uOptPesticideLicenseTalliesWithIDProof.ItemSpacingHorizontal = 10;
            this.uOptPesticideLicenseTalliesWithIDProof.Location = new System.Drawing.Point(859, 47);
            this.uOptPesticideLicenseTalliesWithIDProof.Name = "uOptPesticideLicenseTalliesWithIDProof";
            this.uOptPesticideLicenseTalliesWithIDProof.Size = new System.Drawing.Size(90, 17);
            this.uOptPesticideLicenseTalliesWithIDProof.TabIndex = 16;
            // 
            // ultraLabel138
            // 
            this.ultraLabel138.AutoSize = true;
            this.ultraLabel138.Location = new System.Drawing.Point(506, 120);
            this.ultraLabel138.Name = "ultraLabel138";
            this.ultraLabel138.Size = new System.Drawing.Size(116, 16);
            this.ultraLabel138.TabIndex = 112;
            this.ultraLabel138.Text = "Signed and stamped";
            // 
            // ultraLabel136
            // 
            this.ultraLabel136.AutoSize = true;
            this.ultraLabel136.Location = new System.Drawing.Point(507, 95);
            this.ultraLabel136.Name = "ultraLabel136";
            this.ultraLabel136.Size = new System.Drawing.Size(318, 16);
            this.ultraLabel136.TabIndex = 113;
            this.ultraLabel136.Text = "If not, proof of application for renewal has been collected";
            // 
            // ultraLabel137
            // 
            this.ultraLabel137.AutoSize = true;
            this.ultraLabel137.Location = new System.Drawing.Point(506, 70);
            this.ultraLabel137.Name = "ultraLabel137";
            this.ultraLabel137.Size = new System.Drawing.Size(196, 16);
            this.ultraLabel137.TabIndex = 115;
            this.ultraLabel137.Text = "License is valid on the date of form";
            // 
            // ultraLabel134
            // 
            this.ultraLabel134.AutoSize = true;
            this.ultraLabel134.Location = new System.Drawing.Point(506, 48);
            this.ultraLabel134.Name = "ultraLabel134";
            this.ultraLabel134.Size = new System.Drawing.Size(205, 16);
            this.ultraLabel134.TabIndex = 116;
            this.ultraLabel134.Text = "Name on license tallies with ID Proof";
            // 
            // ultraLabel133
            // 
            this.ultraLabel133.AutoSize = true;
            this.ultraLabel133.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel133.Location = new System.Drawing.Point(489, 23);
            this.ultraLabel133.Name = "ultraLabel133";
            this.ultraLabel133.Size = new System.Drawing.Size(205, 16);
            this.ultraLabel133.TabIndex = 117;
            this.ultraLabel133.Text = "Signed copy of Pesticide License";
            // 
            // uOptGSTCertificateSignedAndStamped
            // 
            this.uOptGSTCertificateSignedAndStamped.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.uOptGSTCertificateSignedAndStamped.Enabled = false;
            valueListItem43.DataValue = "Yes";
            valueListItem43.DisplayText = "Yes";
            valueListItem44.DataValue = "No";
            valueListItem44.DisplayText = "No";
            this.uOptGSTCertificateSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem43,
            valueListItem44});
            this.uOptGSTCertificateSignedAndStamped.ItemSpacingHorizontal = 10;
            this.uOptGSTCertificateSignedAndStamped.Location = new System.Drawing.Point(357, 363);
            this.uOptGSTCertificateSignedAndStamped.Name = "uOptGSTCertificateSignedAndStamped";
            this.uOptGSTCertificateSignedAndStamped.Size = new System.Drawing.Size(90, 17);
            this.uOptGSTCertificateSignedAndStamped.TabIndex = 14;
            // 
            // uOptGSTCertificateTalliesWithIDProof
            // 
            this.uOptGSTCertificateTalliesWithIDProof.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.uOptGSTCertificateTalliesWithIDProof.Enabled = false;
            valueListItem45.DataValue = "Yes";
            valueListItem45.DisplayText = "Yes";
            valueListItem46.DataValue = "No";
            valueListItem46.DisplayText = "No";
            this.uOptGSTCertificateTalliesWithIDProof.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem45,
            valueListItem46});
            this.uOptGSTCertificateTalliesWithIDProof.ItemSpacingHorizontal = 10;
            this.uOptGSTCertificateTalliesWithIDProof.Location = new System.Drawing.Point(357, 338);
            this.uOptGSTCertificateTalliesWithIDProof.Name = "uOptGSTCertificateTalliesWithIDProof";
            this.uOptGSTCertificateTalliesWithIDProof.Size = new System.Drawing.Size(90, 17);
            this.uOptGSTCertificateTalliesWithIDProof.TabIndex = 13;
            // 
            // ultraLabel130
            // 
            this.ultraLabel130.AutoSize = true;
            this.ultraLabel130.Location = new System.Drawing.Point(45, 362);
            this.ultraLabel130.Name = "ultraLabel130";
            this.ultraLabel130.Size = new System.Drawing.Size(116, 16);
            this.ultraLabel130.TabIndex = 105;
            this.ultraLabel130.Text = "Signed and stamped";
            // 
            // ultraLabel128
            // 
            this.ultraLabel128.AutoSize = true;
            this.ultraLabel128.Location = new System.Drawing.Point(45, 338);
            this.ultraLabel128.Name = "ultraLabel128";
            this.ultraLabel128.Size = new System.Drawing.Size(223, 16);
            this.ultraLabel128.TabIndex = 107;
            this.ultraLabel128.Text = "Name on Certiﬁcate tallies with ID Proof";
            // 
            // ultraLabel127
            // 
            this.ultraLabel127.AutoSize = true;
            this.ultraLabel127.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel127.Location = new System.Drawing.Point(28, 311);
            this.ultraLabel127.Name = "ultraLabel127";
            this.ultraLabel127.Size = new System.Drawing.Size(282, 16);
            this.ultraLabel127.TabIndex = 108;
            this.ultraLabel127.Text = "Signed copy of GST Certiﬁcate (if applicable)";
            // 
            // uOptPANSignedAndStamped
            // 
            this.uOptPANSignedAndStamped.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.uOptPANSignedAndStamped.Enabled = false;
            valueListItem47.DataValue = "Yes";
            valueListItem47.DisplayText = "Yes";
            valueListItem48.DataValue = "No";
            valueListItem48.DisplayText = "No";
            this.uOptPANSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem47,
            valueListItem48});
            this.uOptPANSignedAndStamped.ItemSpacingHorizontal = 10;
            this.uOptPANSignedAndStamped.Location = new System.Drawing.Point(356, 289);
            this.uOptPANSignedAndStamped.Name = "uOptPANSignedAndStamped";
            this.uOptPANSignedAndStamped.Size = new System.Drawing.Size(90, 17);
            this.uOptPANSignedAndStamped.TabIndex = 11;
            // 
            // uOptPANTalliesWithIDProof
            // 
            this.uOptPANTalliesWithIDProof.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.uOptPANTalliesWithIDProof.Enabled = false;
            valueListItem49.DataValue = "Yes";
            valueListItem49.DisplayText = "Yes";
            valueListItem50.DataValue = "No";
            valueListItem50.DisplayText = "No";
            this.uOptPANTalliesWithIDProof.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem49,
            valueListItem50});
            this.uOptPANTalliesWithIDProof.ItemSpacingHorizontal = 10;
            this.uOptPANTalliesWithIDProof.Location = new System.Drawing.Point(356, 264);
            this.uOptPANTalliesWithIDProof.Name = "uOptPANTalliesWithIDProof";
            this.uOptPANTalliesWithIDProof.Size = new System.Drawing.Size(90, 17);
            this.uOptPANTalliesWithIDProof.TabIndex = 10;
            // 
            // ultraLabel123
            // 
            this.ultraLabel123.AutoSize = true;
            this.ultraLabel123.Location = new System.Drawing.Point(46, 289);
            this.ultraLabel123.Name = "ultraLabel123";
            this.ultraLabel123.Size = new System.Drawing.Size(116, 16);
            this.ultraLabel123.TabIndex = 98;
            this.ultraLabel123.Text = "Signed and stamped";
            // 
            // ultraLabel121
            // 
            this.ultraLabel121.AutoSize = true;
            this.ultraLabel121.Location = new System.Drawing.Point(46, 265);
            this.ultraLabel121.Name = "ultraLabel121";
            this.ultraLabel121.Size = new System.Drawing.Size(191, 16);
            this.ultraLabel121.TabIndex = 100;
            this.ultraLabel121.Text = "Name on PAN tallies with ID proof";
            // 
            // ultraLabel120
            // 
            this.ultraLabel120.AutoSize = true;
            this.ultraLabel120.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel120.Location = new System.Drawing.Point(28, 238);
            this.ultraLabel120.Name = "ultraLabel120";
            this.ultraLabel120.Size = new System.Drawing.Size(125, 16);
            this.ultraLabel120.TabIndex = 101;
            this.ultraLabel120.Text = "Signed copy of PAN";
            // 
            // uOptAddressProofSignedAndStamped
            // 
            this.uOptAddressProofSignedAndStamped.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.uOptAddressProofSignedAndStamped.Enabled = false;
            valueListItem51.DataValue = "Yes";
            valueListItem51.DisplayText = "Yes";
            valueListItem52.DataValue = "No";
            valueListItem52.DisplayText = "No";
            this.uOptAddressProofSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem51,
            valueListItem52});
            this.uOptAddressProofSignedAndStamped.ItemSpacingHorizontal = 10;
            this.uOptAddressProofSignedAndStamped.Location = new System.Drawing.Point(356, 216);
            this.uOptAddressProofSignedAndStamped.Name = "uOptAddressProofSignedAndStamped";
            this.uOptAddressProofSignedAndStamped.Size = new System.Drawing.Size(90, 17);
            this.uOptAddressProofSignedAndStamped.TabIndex = 8;
            // 
            // uOptAddressProofTalliesWIthPAN
            // 
            this.uOptAddressProofTalliesWIthPAN.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.uOptAddressProofTalliesWIthPAN.Enabled = false;
        }
    }
}
