namespace CMS
{
    partial class BrandDistributorshipEditorForm
    {
        private void InitializeComponentPart8()
        {
            Infragistics.Win.ValueListItem valueListItem1 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem2 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton1 = new Infragistics.Win.UltraWinEditors.EditorButton("Browse");
            Infragistics.Win.Appearance appearance3 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton2 = new Infragistics.Win.UltraWinEditors.EditorButton("Remove");
            Infragistics.Win.Appearance appearance125 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem3 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem4 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem5 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem6 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem7 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem8 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem9 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem10 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton3 = new Infragistics.Win.UltraWinEditors.EditorButton("Browse");
            Infragistics.Win.Appearance appearance126 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton4 = new Infragistics.Win.UltraWinEditors.EditorButton("Remove");
            Infragistics.Win.Appearance appearance127 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem11 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem12 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem13 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem14 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem15 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem16 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem17 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem18 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton5 = new Infragistics.Win.UltraWinEditors.EditorButton("Browse");
            Infragistics.Win.Appearance appearance128 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton6 = new Infragistics.Win.UltraWinEditors.EditorButton("Remove");
            Infragistics.Win.Appearance appearance129 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem19 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem20 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem21 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem22 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton7 = new Infragistics.Win.UltraWinEditors.EditorButton("Browse");
            Infragistics.Win.Appearance appearance130 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton8 = new Infragistics.Win.UltraWinEditors.EditorButton("Remove");
            Infragistics.Win.Appearance appearance131 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem23 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem24 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem25 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem26 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton9 = new Infragistics.Win.UltraWinEditors.EditorButton("Browse");
            Infragistics.Win.Appearance appearance132 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton10 = new Infragistics.Win.UltraWinEditors.EditorButton("Remove");
            Infragistics.Win.Appearance appearance133 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem27 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem28 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem29 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem30 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem31 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem32 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem33 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem34 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton11 = new Infragistics.Win.UltraWinEditors.EditorButton("Browse");
            Infragistics.Win.Appearance appearance134 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton12 = new Infragistics.Win.UltraWinEditors.EditorButton("Remove");
            Infragistics.Win.Appearance appearance135 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem35 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem36 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem37 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem38 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem39 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem40 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem41 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton13 = new Infragistics.Win.UltraWinEditors.EditorButton("Browse");
            Infragistics.Win.Appearance appearance136 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton14 = new Infragistics.Win.UltraWinEditors.EditorButton("Remove");
            Infragistics.Win.Appearance appearance137 = new Infragistics.Win.Appearance();
            this.ultraLabel178.TabIndex = 139;
            this.ultraLabel178.Text = "Renewal Pesticide License";

            // uTxtSecurityDepositeAmount
            // 
            this.uTxtSecurityDepositeAmount.Location = new System.Drawing.Point(725, 386);
            this.uTxtSecurityDepositeAmount.Name = "uTxtSecurityDepositeAmount";
            this.uTxtSecurityDepositeAmount.Size = new System.Drawing.Size(217, 23);
            this.uTxtSecurityDepositeAmount.TabIndex = 27;
            // 
            // uOptSecurityDepositeCollected
            // 
            this.uOptSecurityDepositeCollected.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem1.DataValue = "Yes";
            valueListItem1.DisplayText = "Yes";
            valueListItem2.DataValue = "No";
            valueListItem2.DisplayText = "No";
            this.uOptSecurityDepositeCollected.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem1,
            valueListItem2});
            this.uOptSecurityDepositeCollected.ItemSpacingHorizontal = 10;
            this.uOptSecurityDepositeCollected.Location = new System.Drawing.Point(859, 363);
            this.uOptSecurityDepositeCollected.Name = "uOptSecurityDepositeCollected";
            this.uOptSecurityDepositeCollected.Size = new System.Drawing.Size(90, 17);
            this.uOptSecurityDepositeCollected.TabIndex = 26;

            // 
            // ultraLabel154
            // 
            this.ultraLabel154.AutoSize = true;
            this.ultraLabel154.Location = new System.Drawing.Point(506, 390);
            this.ultraLabel154.Name = "ultraLabel154";
            this.ultraLabel154.Size = new System.Drawing.Size(200, 16);
            this.ultraLabel154.TabIndex = 134;
            this.ultraLabel154.Text = "Security Deposit Amount (Min. 10K)";
            // 
            // ultraLabel150
            // 
            this.ultraLabel150.AutoSize = true;
            this.ultraLabel150.Location = new System.Drawing.Point(489, 364);
            this.ultraLabel150.Name = "ultraLabel150";
            this.ultraLabel150.Size = new System.Drawing.Size(198, 16);
            this.ultraLabel150.TabIndex = 135;
            this.ultraLabel150.Text = "Security Deposit has been collected";

            // uTxtBankStatementFile
            // 
            appearance3.Image = global::CMS.Properties.Resources.open_folder;
            editorButton1.Appearance = appearance3;
            editorButton1.Key = "Browse";
            appearance125.Image = global::CMS.Properties.Resources.Reject;
            editorButton2.Appearance = appearance125;
            editorButton2.Key = "Remove";
            this.uTxtBankStatementFile.ButtonsRight.Add(editorButton1);
            this.uTxtBankStatementFile.ButtonsRight.Add(editorButton2);
            this.uTxtBankStatementFile.Location = new System.Drawing.Point(555, 237);
            this.uTxtBankStatementFile.Name = "uTxtBankStatementFile";
            this.uTxtBankStatementFile.ReadOnly = true;
            this.uTxtBankStatementFile.Size = new System.Drawing.Size(295, 23);
            this.uTxtBankStatementFile.TabIndex = 21;
            this.uTxtBankStatementFile.Tag = "BANK_STATEMENT";
            this.uTxtBankStatementFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);

            // 
            // uOptBankStatementSignedAndStamped
            // 
            this.uOptBankStatementSignedAndStamped.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem3.DataValue = "Yes";
            valueListItem3.DisplayText = "Yes";
            valueListItem4.DataValue = "No";
            valueListItem4.DisplayText = "No";
            this.uOptBankStatementSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem3,
            valueListItem4});
            this.uOptBankStatementSignedAndStamped.ItemSpacingHorizontal = 10;
            this.uOptBankStatementSignedAndStamped.Location = new System.Drawing.Point(859, 337);
            this.uOptBankStatementSignedAndStamped.Name = "uOptBankStatementSignedAndStamped";
            this.uOptBankStatementSignedAndStamped.Size = new System.Drawing.Size(90, 17);
            this.uOptBankStatementSignedAndStamped.TabIndex = 25;
            // 
            // uOptBankStatementSignificantTransaction
            // 
            this.uOptBankStatementSignificantTransaction.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem5.DataValue = "Yes";
            valueListItem5.DisplayText = "Yes";
            valueListItem6.DataValue = "No";
            valueListItem6.DisplayText = "No";
            this.uOptBankStatementSignificantTransaction.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem5,
            valueListItem6});
            this.uOptBankStatementSignificantTransaction.ItemSpacingHorizontal = 10;
            this.uOptBankStatementSignificantTransaction.Location = new System.Drawing.Point(859, 311);
            this.uOptBankStatementSignificantTransaction.Name = "uOptBankStatementSignificantTransaction";
            this.uOptBankStatementSignificantTransaction.Size = new System.Drawing.Size(90, 17);
            this.uOptBankStatementSignificantTransaction.TabIndex = 24;
            // 
            // uOptBankStatementForLast3Months
            // 
            this.uOptBankStatementForLast3Months.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem7.DataValue = "Yes";
            valueListItem7.DisplayText = "Yes";
            valueListItem8.DataValue = "No";
            valueListItem8.DisplayText = "No";
            this.uOptBankStatementForLast3Months.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem7,
            valueListItem8});
            this.uOptBankStatementForLast3Months.ItemSpacingHorizontal = 10;
            this.uOptBankStatementForLast3Months.Location = new System.Drawing.Point(859, 286);
            this.uOptBankStatementForLast3Months.Name = "uOptBankStatementForLast3Months";
            this.uOptBankStatementForLast3Months.Size = new System.Drawing.Size(90, 17);
            this.uOptBankStatementForLast3Months.TabIndex = 23;
            // 
            // uOptBankStatementTalliesWithIDProof
            // 
            this.uOptBankStatementTalliesWithIDProof.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem9.DataValue = "Yes";
            valueListItem9.DisplayText = "Yes";
            valueListItem10.DataValue = "No";
            valueListItem10.DisplayText = "No";
            this.uOptBankStatementTalliesWithIDProof.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem9,
            valueListItem10});
            this.uOptBankStatementTalliesWithIDProof.ItemSpacingHorizontal = 10;
            this.uOptBankStatementTalliesWithIDProof.Location = new System.Drawing.Point(859, 264);
            this.uOptBankStatementTalliesWithIDProof.Name = "uOptBankStatementTalliesWithIDProof";
            this.uOptBankStatementTalliesWithIDProof.Size = new System.Drawing.Size(90, 17);
            this.uOptBankStatementTalliesWithIDProof.TabIndex = 22;
            // 
            // ultraLabel145
            // 
            this.ultraLabel145.AutoSize = true;
            this.ultraLabel145.Location = new System.Drawing.Point(506, 337);
            this.ultraLabel145.Name = "ultraLabel145";
            this.ultraLabel145.Size = new System.Drawing.Size(116, 16);
            this.ultraLabel145.TabIndex = 123;
            this.ultraLabel145.Text = "Signed and stamped";
            // 
            // ultraLabel147
            // 
            this.ultraLabel147.AutoSize = true;
            this.ultraLabel147.Location = new System.Drawing.Point(507, 312);
            this.ultraLabel147.Name = "ultraLabel147";
            this.ultraLabel147.Size = new System.Drawing.Size(343, 16);
            this.ultraLabel147.TabIndex = 124;
            this.ultraLabel147.Text = "Primary bank account of business with signiﬁcant transactions";
            // 
            // ultraLabel152
            // 
            this.ultraLabel152.AutoSize = true;
            this.ultraLabel152.Location = new System.Drawing.Point(506, 241);
            this.ultraLabel152.Name = "ultraLabel152";
            this.ultraLabel152.Size = new System.Drawing.Size(42, 16);
            this.ultraLabel152.TabIndex = 125;
            this.ultraLabel152.Text = "Upload";
            // 
            // ultraLabel157
            // 
            this.ultraLabel157.AutoSize = true;
            this.ultraLabel157.Location = new System.Drawing.Point(506, 287);
            this.ultraLabel157.Name = "ultraLabel157";
            this.ultraLabel157.Size = new System.Drawing.Size(148, 16);
            this.ultraLabel157.TabIndex = 126;
            this.ultraLabel157.Text = "Period is for last 3 months";
            // 
            // ultraLabel159
            // 
            this.ultraLabel159.AutoSize = true;
            this.ultraLabel159.Location = new System.Drawing.Point(506, 265);
            this.ultraLabel159.Name = "ultraLabel159";
            this.ultraLabel159.Size = new System.Drawing.Size(211, 16);
            this.ultraLabel159.TabIndex = 127;
            this.ultraLabel159.Text = "Name on account tallies with ID Proof";
            // 
            // ultraLabel164
            // 
            this.ultraLabel164.AutoSize = true;
            this.ultraLabel164.Location = new System.Drawing.Point(489, 217);
            this.ultraLabel164.Name = "ultraLabel164";
            this.ultraLabel164.Size = new System.Drawing.Size(277, 16);
            this.ultraLabel164.TabIndex = 128;
            this.ultraLabel164.Text = "Statement of primary bank account(s) of business";

            // uTxtPesticideLicenseFile
            // 
            appearance126.Image = global::CMS.Properties.Resources.open_folder;
            editorButton3.Appearance = appearance126;
            editorButton3.Key = "Browse";
            appearance127.Image = global::CMS.Properties.Resources.Reject;
            editorButton4.Appearance = appearance127;
            editorButton4.Key = "Remove";
            this.uTxtPesticideLicenseFile.ButtonsRight.Add(editorButton3);
            this.uTxtPesticideLicenseFile.ButtonsRight.Add(editorButton4);
            this.uTxtPesticideLicenseFile.Location = new System.Drawing.Point(555, 43);
            this.uTxtPesticideLicenseFile.Name = "uTxtPesticideLicenseFile";
            this.uTxtPesticideLicenseFile.ReadOnly = true;
            this.uTxtPesticideLicenseFile.Size = new System.Drawing.Size(295, 23);
            this.uTxtPesticideLicenseFile.TabIndex = 15;
            this.uTxtPesticideLicenseFile.Tag = "PESTICIDE_LICENSE";
            this.uTxtPesticideLicenseFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);
            // 
            // uOptPesticideLicenseSignedAndStamped
            // 
            this.uOptPesticideLicenseSignedAndStamped.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem11.DataValue = "Yes";
            valueListItem11.DisplayText = "Yes";
            valueListItem12.DataValue = "No";
            valueListItem12.DisplayText = "No";
            this.uOptPesticideLicenseSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem11,
            valueListItem12});
            this.uOptPesticideLicenseSignedAndStamped.ItemSpacingHorizontal = 10;
            this.uOptPesticideLicenseSignedAndStamped.Location = new System.Drawing.Point(859, 143);
            this.uOptPesticideLicenseSignedAndStamped.Name = "uOptPesticideLicenseSignedAndStamped";
            this.uOptPesticideLicenseSignedAndStamped.Size = new System.Drawing.Size(90, 17);
            this.uOptPesticideLicenseSignedAndStamped.TabIndex = 19;
            // 
            // uOptPesticideLicenseRenewalAppCollected
            // 
            this.uOptPesticideLicenseRenewalAppCollected.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem13.DataValue = "Yes";
            valueListItem13.DisplayText = "Yes";
            valueListItem14.DataValue = "No";
            valueListItem14.DisplayText = "No";
            this.uOptPesticideLicenseRenewalAppCollected.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem13,
            valueListItem14});
            this.uOptPesticideLicenseRenewalAppCollected.ItemSpacingHorizontal = 10;
            this.uOptPesticideLicenseRenewalAppCollected.Location = new System.Drawing.Point(859, 117);
            this.uOptPesticideLicenseRenewalAppCollected.Name = "uOptPesticideLicenseRenewalAppCollected";
            this.uOptPesticideLicenseRenewalAppCollected.Size = new System.Drawing.Size(90, 17);
            this.uOptPesticideLicenseRenewalAppCollected.TabIndex = 18;
            // 
            // uOptIsPesticideLicenseValidFromDate
            // 
            this.uOptIsPesticideLicenseValidFromDate.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem15.DataValue = "Yes";
            valueListItem15.DisplayText = "Yes";
            valueListItem16.DataValue = "No";
            valueListItem16.DisplayText = "No";
            this.uOptIsPesticideLicenseValidFromDate.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem15,
            valueListItem16});
            this.uOptIsPesticideLicenseValidFromDate.ItemSpacingHorizontal = 10;
            this.uOptIsPesticideLicenseValidFromDate.Location = new System.Drawing.Point(859, 92);
            this.uOptIsPesticideLicenseValidFromDate.Name = "uOptIsPesticideLicenseValidFromDate";
            this.uOptIsPesticideLicenseValidFromDate.Size = new System.Drawing.Size(90, 17);
            this.uOptIsPesticideLicenseValidFromDate.TabIndex = 17;
            // 
            // uOptPesticideLicenseTalliesWithIDProof
            // 
            this.uOptPesticideLicenseTalliesWithIDProof.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem17.DataValue = "Yes";
            valueListItem17.DisplayText = "Yes";
            valueListItem18.DataValue = "No";
            valueListItem18.DisplayText = "No";
            this.uOptPesticideLicenseTalliesWithIDProof.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem17,
            valueListItem18});
            this.uOptPesticideLicenseTalliesWithIDProof.ItemSpacingHorizontal = 10;
            this.uOptPesticideLicenseTalliesWithIDProof.Location = new System.Drawing.Point(859, 70);
            this.uOptPesticideLicenseTalliesWithIDProof.Name = "uOptPesticideLicenseTalliesWithIDProof";
            this.uOptPesticideLicenseTalliesWithIDProof.Size = new System.Drawing.Size(90, 17);
            this.uOptPesticideLicenseTalliesWithIDProof.TabIndex = 16;
            // 
            // ultraLabel138
            // 
            this.ultraLabel138.AutoSize = true;
            this.ultraLabel138.Location = new System.Drawing.Point(506, 143);
            this.ultraLabel138.Name = "ultraLabel138";
            this.ultraLabel138.Size = new System.Drawing.Size(116, 16);
            this.ultraLabel138.TabIndex = 112;
            this.ultraLabel138.Text = "Signed and stamped";
            // 
            // ultraLabel136
            // 
            this.ultraLabel136.AutoSize = true;
            this.ultraLabel136.Location = new System.Drawing.Point(507, 118);
            this.ultraLabel136.Name = "ultraLabel136";
            this.ultraLabel136.Size = new System.Drawing.Size(318, 16);
            this.ultraLabel136.TabIndex = 113;
            this.ultraLabel136.Text = "If not, proof of application for renewal has been collected";
            // 
            // ultraLabel135
            // 
            this.ultraLabel135.AutoSize = true;
            this.ultraLabel135.Location = new System.Drawing.Point(506, 46);
            this.ultraLabel135.Name = "ultraLabel135";
            this.ultraLabel135.Size = new System.Drawing.Size(42, 16);
            this.ultraLabel135.TabIndex = 114;
            this.ultraLabel135.Text = "Upload";
            // 
            // ultraLabel137
            // 
            this.ultraLabel137.AutoSize = true;
            this.ultraLabel137.Location = new System.Drawing.Point(506, 93);
            this.ultraLabel137.Name = "ultraLabel137";
            this.ultraLabel137.Size = new System.Drawing.Size(196, 16);
            this.ultraLabel137.TabIndex = 115;
            this.ultraLabel137.Text = "License is valid on the date of form";
            // 
            // ultraLabel134
            // 
            this.ultraLabel134.AutoSize = true;
            this.ultraLabel134.Location = new System.Drawing.Point(506, 71);
            this.ultraLabel134.Name = "ultraLabel134";
            this.ultraLabel134.Size = new System.Drawing.Size(205, 16);
            this.ultraLabel134.TabIndex = 116;
            this.ultraLabel134.Text = "Name on license tallies with ID Proof";
            // 
            // ultraLabel133
            // 
            this.ultraLabel133.AutoSize = true;
            this.ultraLabel133.Location = new System.Drawing.Point(489, 23);
            this.ultraLabel133.Name = "ultraLabel133";
            this.ultraLabel133.Size = new System.Drawing.Size(181, 16);
            this.ultraLabel133.TabIndex = 117;
            this.ultraLabel133.Text = "Signed copy of Pesticide License";
            // 
            // uTxtGSTCertificateFile
            // 
            appearance128.Image = global::CMS.Properties.Resources.open_folder;
            editorButton5.Appearance = appearance128;
            editorButton5.Key = "Browse";
            appearance129.Image = global::CMS.Properties.Resources.Reject;
            editorButton6.Appearance = appearance129;
            editorButton6.Key = "Remove";
            this.uTxtGSTCertificateFile.ButtonsRight.Add(editorButton5);
            this.uTxtGSTCertificateFile.ButtonsRight.Add(editorButton6);
            this.uTxtGSTCertificateFile.Location = new System.Drawing.Point(94, 353);
            this.uTxtGSTCertificateFile.Name = "uTxtGSTCertificateFile";
            this.uTxtGSTCertificateFile.ReadOnly = true;
            this.uTxtGSTCertificateFile.Size = new System.Drawing.Size(295, 23);
            this.uTxtGSTCertificateFile.TabIndex = 12;
            this.uTxtGSTCertificateFile.Tag = "GST_CERTIFICATE";
            this.uTxtGSTCertificateFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);
            // 
            // uOptGSTCertificateSignedAndStamped
            // 
            this.uOptGSTCertificateSignedAndStamped.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem19.DataValue = "Yes";
            valueListItem19.DisplayText = "Yes";
            valueListItem20.DataValue = "No";
            valueListItem20.DisplayText = "No";
            this.uOptGSTCertificateSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem19,
            valueListItem20});
            this.uOptGSTCertificateSignedAndStamped.ItemSpacingHorizontal = 10;
            this.uOptGSTCertificateSignedAndStamped.Location = new System.Drawing.Point(357, 406);
            this.uOptGSTCertificateSignedAndStamped.Name = "uOptGSTCertificateSignedAndStamped";
            this.uOptGSTCertificateSignedAndStamped.Size = new System.Drawing.Size(90, 17);
            this.uOptGSTCertificateSignedAndStamped.TabIndex = 14;
            // 
            // uOptGSTCertificateTalliesWithIDProof
            // 
            this.uOptGSTCertificateTalliesWithIDProof.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem21.DataValue = "Yes";
            valueListItem21.DisplayText = "Yes";
            valueListItem22.DataValue = "No";
            valueListItem22.DisplayText = "No";
            this.uOptGSTCertificateTalliesWithIDProof.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem21,
            valueListItem22});
            this.uOptGSTCertificateTalliesWithIDProof.ItemSpacingHorizontal = 10;
            this.uOptGSTCertificateTalliesWithIDProof.Location = new System.Drawing.Point(357, 381);
            this.uOptGSTCertificateTalliesWithIDProof.Name = "uOptGSTCertificateTalliesWithIDProof";
            this.uOptGSTCertificateTalliesWithIDProof.Size = new System.Drawing.Size(90, 17);
            this.uOptGSTCertificateTalliesWithIDProof.TabIndex = 13;
            // 
            // ultraLabel130
            // 
            this.ultraLabel130.AutoSize = true;
            this.ultraLabel130.Location = new System.Drawing.Point(45, 405);
            this.ultraLabel130.Name = "ultraLabel130";
            this.ultraLabel130.Size = new System.Drawing.Size(116, 16);
            this.ultraLabel130.TabIndex = 105;
            this.ultraLabel130.Text = "Signed and stamped";
            // 
            // ultraLabel129
            // 
            this.ultraLabel129.AutoSize = true;
            this.ultraLabel129.Location = new System.Drawing.Point(46, 356);
            this.ultraLabel129.Name = "ultraLabel129";
            this.ultraLabel129.Size = new System.Drawing.Size(42, 16);
            this.ultraLabel129.TabIndex = 106;
            this.ultraLabel129.Text = "Upload";
            // 
            // ultraLabel128
            // 
            this.ultraLabel128.AutoSize = true;
            this.ultraLabel128.Location = new System.Drawing.Point(45, 381);
            this.ultraLabel128.Name = "ultraLabel128";
            this.ultraLabel128.Size = new System.Drawing.Size(223, 16);
            this.ultraLabel128.TabIndex = 107;
            this.ultraLabel128.Text = "Name on Certiﬁcate tallies with ID Proof";
            // 
            // ultraLabel127
            // 
            this.ultraLabel127.AutoSize = true;
            this.ultraLabel127.Location = new System.Drawing.Point(28, 333);
            this.ultraLabel127.Name = "ultraLabel127";
            this.ultraLabel127.Size = new System.Drawing.Size(248, 16);
            this.ultraLabel127.TabIndex = 108;
            this.ultraLabel127.Text = "Signed copy of GST Certiﬁcate (if applicable)";
            // 
            // uTxtPANFile
            // 
            appearance130.Image = global::CMS.Properties.Resources.open_folder;
            editorButton7.Appearance = appearance130;
            editorButton7.Key = "Browse";
            appearance131.Image = global::CMS.Properties.Resources.Reject;
            editorButton8.Appearance = appearance131;
            editorButton8.Key = "Remove";
            this.uTxtPANFile.ButtonsRight.Add(editorButton7);
            this.uTxtPANFile.ButtonsRight.Add(editorButton8);
            this.uTxtPANFile.Location = new System.Drawing.Point(96, 258);
            this.uTxtPANFile.Name = "uTxtPANFile";
            this.uTxtPANFile.ReadOnly = true;
            this.uTxtPANFile.Size = new System.Drawing.Size(295, 23);
            this.uTxtPANFile.TabIndex = 9;
            this.uTxtPANFile.Tag = "PAN";
            this.uTxtPANFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);
            // 
            // uOptPANSignedAndStamped
            // 
            this.uOptPANSignedAndStamped.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem23.DataValue = "Yes";
            valueListItem23.DisplayText = "Yes";
            valueListItem24.DataValue = "No";
            valueListItem24.DisplayText = "No";
            this.uOptPANSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem23,
            valueListItem24});
            this.uOptPANSignedAndStamped.ItemSpacingHorizontal = 10;
            this.uOptPANSignedAndStamped.Location = new System.Drawing.Point(356, 311);
            this.uOptPANSignedAndStamped.Name = "uOptPANSignedAndStamped";
            this.uOptPANSignedAndStamped.Size = new System.Drawing.Size(90, 17);
            this.uOptPANSignedAndStamped.TabIndex = 11;
            // 
            // uOptPANTalliesWithIDProof
            // 
            this.uOptPANTalliesWithIDProof.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem25.DataValue = "Yes";
            valueListItem25.DisplayText = "Yes";
            valueListItem26.DataValue = "No";
            valueListItem26.DisplayText = "No";
            this.uOptPANTalliesWithIDProof.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem25,
            valueListItem26});
            this.uOptPANTalliesWithIDProof.ItemSpacingHorizontal = 10;
            this.uOptPANTalliesWithIDProof.Location = new System.Drawing.Point(356, 286);
            this.uOptPANTalliesWithIDProof.Name = "uOptPANTalliesWithIDProof";
            this.uOptPANTalliesWithIDProof.Size = new System.Drawing.Size(90, 17);
            this.uOptPANTalliesWithIDProof.TabIndex = 10;
            // 
            // ultraLabel123
            // 
            this.ultraLabel123.AutoSize = true;
            this.ultraLabel123.Location = new System.Drawing.Point(46, 311);
            this.ultraLabel123.Name = "ultraLabel123";
            this.ultraLabel123.Size = new System.Drawing.Size(116, 16);
            this.ultraLabel123.TabIndex = 98;
            this.ultraLabel123.Text = "Signed and stamped";
            // 
            // ultraLabel122
            // 
            this.ultraLabel122.AutoSize = true;
            this.ultraLabel122.Location = new System.Drawing.Point(46, 262);
            this.ultraLabel122.Name = "ultraLabel122";
            this.ultraLabel122.Size = new System.Drawing.Size(42, 16);
            this.ultraLabel122.TabIndex = 99;
            this.ultraLabel122.Text = "Upload";
            // 
            // ultraLabel121
            // 
            this.ultraLabel121.AutoSize = true;
            this.ultraLabel121.Location = new System.Drawing.Point(46, 287);
            this.ultraLabel121.Name = "ultraLabel121";
            this.ultraLabel121.Size = new System.Drawing.Size(191, 16);
            this.ultraLabel121.TabIndex = 100;
            this.ultraLabel121.Text = "Name on PAN tallies with ID proof";
            // 
            // ultraLabel120
            // 
            this.ultraLabel120.AutoSize = true;
            this.ultraLabel120.Location = new System.Drawing.Point(28, 238);
            this.ultraLabel120.Name = "ultraLabel120";
            this.ultraLabel120.Size = new System.Drawing.Size(111, 16);
            this.ultraLabel120.TabIndex = 101;
            this.ultraLabel120.Text = "Signed copy of PAN";
            // 
            // uTxtAddressProofFile
            // 
            appearance132.Image = global::CMS.Properties.Resources.open_folder;
            editorButton9.Appearance = appearance132;
            editorButton9.Key = "Browse";
            appearance133.Image = global::CMS.Properties.Resources.Reject;
            editorButton10.Appearance = appearance133;
            editorButton10.Key = "Remove";
            this.uTxtAddressProofFile.ButtonsRight.Add(editorButton9);
            this.uTxtAddressProofFile.ButtonsRight.Add(editorButton10);
            this.uTxtAddressProofFile.Location = new System.Drawing.Point(95, 141);
            this.uTxtAddressProofFile.Name = "uTxtAddressProofFile";
            this.uTxtAddressProofFile.ReadOnly = true;
            this.uTxtAddressProofFile.Size = new System.Drawing.Size(295, 23);
            this.uTxtAddressProofFile.TabIndex = 5;
            this.uTxtAddressProofFile.Tag = "ADDRESS_PROOF";
            this.uTxtAddressProofFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);
            // 
            // uOptAddressProofSignedAndStamped
            // 
            this.uOptAddressProofSignedAndStamped.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem27.DataValue = "Yes";
            valueListItem27.DisplayText = "Yes";
            valueListItem28.DataValue = "No";
            valueListItem28.DisplayText = "No";
            this.uOptAddressProofSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem27,
            valueListItem28});
            this.uOptAddressProofSignedAndStamped.ItemSpacingHorizontal = 10;
            this.uOptAddressProofSignedAndStamped.Location = new System.Drawing.Point(356, 216);
            this.uOptAddressProofSignedAndStamped.Name = "uOptAddressProofSignedAndStamped";
            this.uOptAddressProofSignedAndStamped.Size = new System.Drawing.Size(90, 17);
            this.uOptAddressProofSignedAndStamped.TabIndex = 8;
            // 
            // uOptAddressProofTalliesWIthPAN
            // 
            this.uOptAddressProofTalliesWIthPAN.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem29.DataValue = "Yes";
            valueListItem29.DisplayText = "Yes";
            valueListItem30.DataValue = "No";
            valueListItem30.DisplayText = "No";
            this.uOptAddressProofTalliesWIthPAN.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem29,
            valueListItem30});
            this.uOptAddressProofTalliesWIthPAN.ItemSpacingHorizontal = 10;
            this.uOptAddressProofTalliesWIthPAN.Location = new System.Drawing.Point(356, 193);
            this.uOptAddressProofTalliesWIthPAN.Name = "uOptAddressProofTalliesWIthPAN";
            this.uOptAddressProofTalliesWIthPAN.Size = new System.Drawing.Size(90, 17);
            this.uOptAddressProofTalliesWIthPAN.TabIndex = 7;
            // 
            // uOptAddressProofTalliesWithIDProof
            // 
            this.uOptAddressProofTalliesWithIDProof.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem31.DataValue = "Yes";
            valueListItem31.DisplayText = "Yes";
            valueListItem32.DataValue = "No";
            valueListItem32.DisplayText = "No";
            this.uOptAddressProofTalliesWithIDProof.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem31,
            valueListItem32});
            this.uOptAddressProofTalliesWithIDProof.ItemSpacingHorizontal = 10;
            this.uOptAddressProofTalliesWithIDProof.Location = new System.Drawing.Point(356, 171);
            this.uOptAddressProofTalliesWithIDProof.Name = "uOptAddressProofTalliesWithIDProof";
            this.uOptAddressProofTalliesWithIDProof.Size = new System.Drawing.Size(90, 17);
            this.uOptAddressProofTalliesWithIDProof.TabIndex = 6;
            // 
            // uOptAddressProofType
            // 
            this.uOptAddressProofType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem33.DataValue = "Aadhar Card";
            valueListItem33.DisplayText = "Aadhar Card";
            valueListItem34.DataValue = "Passport";
            valueListItem34.DisplayText = "Passport";
            this.uOptAddressProofType.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem33,
            valueListItem34});
            this.uOptAddressProofType.ItemSpacingHorizontal = 10;
            this.uOptAddressProofType.Location = new System.Drawing.Point(213, 121);
            this.uOptAddressProofType.Name = "uOptAddressProofType";
            this.uOptAddressProofType.Size = new System.Drawing.Size(178, 17);
            this.uOptAddressProofType.TabIndex = 4;
            // 
            // ultraLabel118
            // 
            this.ultraLabel118.AutoSize = true;
            this.ultraLabel118.Location = new System.Drawing.Point(45, 216);
            this.ultraLabel118.Name = "ultraLabel118";
            this.ultraLabel118.Size = new System.Drawing.Size(116, 16);
            this.ultraLabel118.TabIndex = 88;
            this.ultraLabel118.Text = "Signed and stamped";
            // 
            // ultraLabel117
            // 
            this.ultraLabel117.AutoSize = true;
            this.ultraLabel117.Location = new System.Drawing.Point(45, 145);
            this.ultraLabel117.Name = "ultraLabel117";
            this.ultraLabel117.Size = new System.Drawing.Size(42, 16);
            this.ultraLabel117.TabIndex = 89;
            this.ultraLabel117.Text = "Upload";
            // 
            // ultraLabel119
            // 
            this.ultraLabel119.AutoSize = true;
            this.ultraLabel119.Location = new System.Drawing.Point(45, 194);
            this.ultraLabel119.Name = "ultraLabel119";
            this.ultraLabel119.Size = new System.Drawing.Size(284, 16);
            this.ultraLabel119.TabIndex = 90;
            this.ultraLabel119.Text = "Address on address proof tallies with PAN / License";
            // 
            // ultraLabel116
            // 
            this.ultraLabel116.AutoSize = true;
            this.ultraLabel116.Location = new System.Drawing.Point(45, 172);
            this.ultraLabel116.Name = "ultraLabel116";
            this.ultraLabel116.Size = new System.Drawing.Size(243, 16);
            this.ultraLabel116.TabIndex = 91;
            this.ultraLabel116.Text = "Name on address proof tallies with ID Proof";
            // 
            // ultraLabel115
            // 
            this.ultraLabel115.AutoSize = true;
            this.ultraLabel115.Location = new System.Drawing.Point(28, 121);
            this.ultraLabel115.Name = "ultraLabel115";
            this.ultraLabel115.Size = new System.Drawing.Size(164, 16);
            this.ultraLabel115.TabIndex = 92;
            this.ultraLabel115.Text = "Signed copy of Address Proof";
            // 
            // uTxtIDProofFile
            // 
            appearance134.Image = global::CMS.Properties.Resources.open_folder;
            editorButton11.Appearance = appearance134;
            editorButton11.Key = "Browse";
            appearance135.Image = global::CMS.Properties.Resources.Reject;
            editorButton12.Appearance = appearance135;
            editorButton12.Key = "Remove";
            this.uTxtIDProofFile.ButtonsRight.Add(editorButton11);
            this.uTxtIDProofFile.ButtonsRight.Add(editorButton12);
            this.uTxtIDProofFile.Location = new System.Drawing.Point(94, 43);
            this.uTxtIDProofFile.Name = "uTxtIDProofFile";
            this.uTxtIDProofFile.ReadOnly = true;
            this.uTxtIDProofFile.Size = new System.Drawing.Size(295, 23);
            this.uTxtIDProofFile.TabIndex = 1;
            this.uTxtIDProofFile.Tag = "ID_PROOF";
            this.uTxtIDProofFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);
            // 
            // uOptIDProofSignedAndStamped
            // 
            this.uOptIDProofSignedAndStamped.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem35.DataValue = "Yes";
            valueListItem35.DisplayText = "Yes";
            valueListItem36.DataValue = "No";
            valueListItem36.DisplayText = "No";
            this.uOptIDProofSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem35,
            valueListItem36});
            this.uOptIDProofSignedAndStamped.ItemSpacingHorizontal = 10;
            this.uOptIDProofSignedAndStamped.Location = new System.Drawing.Point(356, 99);
            this.uOptIDProofSignedAndStamped.Name = "uOptIDProofSignedAndStamped";
            this.uOptIDProofSignedAndStamped.Size = new System.Drawing.Size(90, 17);
            this.uOptIDProofSignedAndStamped.TabIndex = 3;
            // 
            // uOptIDProofTalliesWIthPAN
            // 
            this.uOptIDProofTalliesWIthPAN.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem37.DataValue = "Yes";
            valueListItem37.DisplayText = "Yes";
            valueListItem38.DataValue = "No";
            valueListItem38.DisplayText = "No";
            this.uOptIDProofTalliesWIthPAN.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem37,
            valueListItem38});
            this.uOptIDProofTalliesWIthPAN.ItemSpacingHorizontal = 10;
            this.uOptIDProofTalliesWIthPAN.Location = new System.Drawing.Point(356, 74);
            this.uOptIDProofTalliesWIthPAN.Name = "uOptIDProofTalliesWIthPAN";
            this.uOptIDProofTalliesWIthPAN.Size = new System.Drawing.Size(90, 17);
            this.uOptIDProofTalliesWIthPAN.TabIndex = 2;
            // 
            // uOptIDProofType
            // 
            this.uOptIDProofType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem39.DataValue = "Aadhar Card";
            valueListItem39.DisplayText = "Aadhar Card";
            valueListItem40.DataValue = "Passport";
            valueListItem40.DisplayText = "Passport";
            valueListItem41.DataValue = "Driving License";
            valueListItem41.DisplayText = "Driving License";
            this.uOptIDProofType.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem39,
            valueListItem40,
            valueListItem41});
            this.uOptIDProofType.ItemSpacingHorizontal = 10;
            this.uOptIDProofType.Location = new System.Drawing.Point(105, 23);
            this.uOptIDProofType.Name = "uOptIDProofType";
            this.uOptIDProofType.Size = new System.Drawing.Size(284, 17);
            this.uOptIDProofType.TabIndex = 0;
            // 
            // ultraLabel113
            // 
            this.ultraLabel113.AutoSize = true;
            this.ultraLabel113.Location = new System.Drawing.Point(45, 99);
            this.ultraLabel113.Name = "ultraLabel113";
            this.ultraLabel113.Size = new System.Drawing.Size(116, 16);
            this.ultraLabel113.TabIndex = 80;
            this.ultraLabel113.Text = "Signed and stamped";
            // 
            // ultraLabel114
            // 
            this.ultraLabel114.AutoSize = true;
            this.ultraLabel114.Location = new System.Drawing.Point(45, 47);
            this.ultraLabel114.Name = "ultraLabel114";
            this.ultraLabel114.Size = new System.Drawing.Size(42, 16);
            this.ultraLabel114.TabIndex = 81;
            this.ultraLabel114.Text = "Upload";
            // 
            // ultraLabel112
            // 
            this.ultraLabel112.AutoSize = true;
            this.ultraLabel112.Location = new System.Drawing.Point(45, 75);
            this.ultraLabel112.Name = "ultraLabel112";
            this.ultraLabel112.Size = new System.Drawing.Size(191, 16);
            this.ultraLabel112.TabIndex = 82;
            this.ultraLabel112.Text = "Name on ID proof tallies with PAN";
            // 
            // ultraLabel111
            // 
            this.ultraLabel111.AutoSize = true;
            this.ultraLabel111.Location = new System.Drawing.Point(28, 23);
            this.ultraLabel111.Name = "ultraLabel111";
            this.ultraLabel111.Size = new System.Drawing.Size(50, 16);
            this.ultraLabel111.TabIndex = 83;
            this.ultraLabel111.Text = "ID Proof";
            this.ultraTabPageControl3.Controls.Add(this.uGrpBoxSELRADEX);
            this.ultraTabPageControl3.Controls.Add(this.uGrpBoxELVOVEL);
            this.ultraTabPageControl3.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabPageControl3.Name = "ultraTabPageControl3";
            this.ultraTabPageControl3.Size = new System.Drawing.Size(992, 448);
            //
            // uGrpBoxSELRADEX
            // 
            this.uGrpBoxSELRADEX.Controls.Add(this.ultraLabel4);
            this.uGrpBoxSELRADEX.Controls.Add(this.ublSeperator);
            this.uGrpBoxSELRADEX.Controls.Add(this.uTxtSELRADEXFullFormFile);
            this.uGrpBoxSELRADEX.Controls.Add(this.ultraLabel176);
            this.uGrpBoxSELRADEX.Controls.Add(this.uTxtSELRADEXBankNameOfBlankCheque);
            this.uGrpBoxSELRADEX.Controls.Add(this.ultraLabel182);
            this.uGrpBoxSELRADEX.Controls.Add(this.uTxtSELRADEXBlankChequeFile);
            this.uGrpBoxSELRADEX.Controls.Add(this.uOptSELRADEXBlankChequeIsNoCrossed);
            this.uGrpBoxSELRADEX.Controls.Add(this.uOptSELRADEXBlankChequeContainsNoDate);
            this.uGrpBoxSELRADEX.Controls.Add(this.uOptSELRADEXBlankChequeValidSignature);
            this.uGrpBoxSELRADEX.Controls.Add(this.uOptSELRADEXBlankChequeNonCooperativeBank);
            this.uGrpBoxSELRADEX.Controls.Add(this.uOptSELRADEXBlankCheque3Leaf);
            this.uGrpBoxSELRADEX.Controls.Add(this.ultraLabel149);
            this.uGrpBoxSELRADEX.Controls.Add(this.ultraLabel148);
            this.uGrpBoxSELRADEX.Controls.Add(this.ultraLabel146);
            this.uGrpBoxSELRADEX.Controls.Add(this.ultraLabel143);
            this.uGrpBoxSELRADEX.Controls.Add(this.ultraLabel141);
            this.uGrpBoxSELRADEX.Controls.Add(this.ultraLabel140);
            this.uGrpBoxSELRADEX.Controls.Add(this.ultraLabel139);
            this.uGrpBoxSELRADEX.Controls.Add(this.uOptSELRADEXRepresentativeSignatureOnPage6);
            this.uGrpBoxSELRADEX.Controls.Add(this.uOptSELRADEXRepresentativePhotographOnPage1);
            this.uGrpBoxSELRADEX.Controls.Add(this.ultraLabel124);
            this.uGrpBoxSELRADEX.Controls.Add(this.ultraLabel173);
            this.uGrpBoxSELRADEX.Controls.Add(this.uOptSELRADEXRepresentativeSignatureOnPage1);
            this.uGrpBoxSELRADEX.Controls.Add(this.uOptSELRADEXFilledupPage3MandetoryFields);
            this.uGrpBoxSELRADEX.Controls.Add(this.uOptSELRADEXFilledupPage6MandetoryFields);
            this.uGrpBoxSELRADEX.Controls.Add(this.uOptSELRADEXFilledupPage2MandetoryFields);
            this.uGrpBoxSELRADEX.Controls.Add(this.uOptSELRADEXFilledupPage4MandetoryFields);
            this.uGrpBoxSELRADEX.Controls.Add(this.uOptSELRADEXFilledupPage1MandetoryFields);
            this.uGrpBoxSELRADEX.Controls.Add(this.ultraLabel171);
            this.uGrpBoxSELRADEX.Controls.Add(this.ultraLabel168);
            this.uGrpBoxSELRADEX.Controls.Add(this.ultraLabel170);
            this.uGrpBoxSELRADEX.Controls.Add(this.ultraLabel167);
            this.uGrpBoxSELRADEX.Controls.Add(this.ultraLabel169);
            this.uGrpBoxSELRADEX.Controls.Add(this.ultraLabel166);
            this.uGrpBoxSELRADEX.Location = new System.Drawing.Point(7, 7);
            this.uGrpBoxSELRADEX.Name = "uGrpBoxSELRADEX";
            this.uGrpBoxSELRADEX.Size = new System.Drawing.Size(486, 436);
            this.uGrpBoxSELRADEX.TabIndex = 0;
            this.uGrpBoxSELRADEX.Text = "Harborview Farm Supply Co.";
            // ultraLabel4
            this.ultraLabel4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft;
            this.ultraLabel4.Location = new System.Drawing.Point(17, 196);
            this.ultraLabel4.Name = "ultraLabel4";
            this.ultraLabel4.Size = new System.Drawing.Size(451, 1);
            this.ultraLabel4.TabIndex = 123;
            // ublSeperator
            this.ublSeperator.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft;
            this.ublSeperator.Location = new System.Drawing.Point(16, 391);
            this.ublSeperator.Name = "ublSeperator";
            this.ublSeperator.Size = new System.Drawing.Size(451, 1);
            this.ublSeperator.TabIndex = 122;
            // uTxtSELRADEXFullFormFile
            appearance136.Image = global::CMS.Properties.Resources.open_folder;
            editorButton13.Appearance = appearance136;
            editorButton13.Key = "Browse";
            appearance137.Image = global::CMS.Properties.Resources.Reject;
            editorButton14.Appearance = appearance137;
            editorButton14.Key = "Remove";
            this.uTxtSELRADEXFullFormFile.ButtonsRight.Add(editorButton13);
            this.uTxtSELRADEXFullFormFile.ButtonsRight.Add(editorButton14);
            this.uTxtSELRADEXFullFormFile.Location = new System.Drawing.Point(157, 399);
            this.uTxtSELRADEXFullFormFile.Name = "uTxtSELRADEXFullFormFile";
            this.uTxtSELRADEXFullFormFile.ReadOnly = true;
            this.uTxtSELRADEXFullFormFile.Size = new System.Drawing.Size(310, 23);
            this.uTxtSELRADEXFullFormFile.TabIndex = 15;
        }
    }
}
