namespace CMS
{
    partial class DistributorInformationViewForm
    {
        private void InitializeComponentPart9()
        {
            Infragistics.Win.UltraWinEditors.EditorButton editorButton183 = new Infragistics.Win.UltraWinEditors.EditorButton("Browse");
            Infragistics.Win.Appearance appearance281 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton184 = new Infragistics.Win.UltraWinEditors.EditorButton("Remove");
            Infragistics.Win.Appearance appearance282 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton185 = new Infragistics.Win.UltraWinEditors.EditorButton("Browse");
            Infragistics.Win.Appearance appearance283 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton186 = new Infragistics.Win.UltraWinEditors.EditorButton("Remove");
            Infragistics.Win.Appearance appearance284 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem89 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem90 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem91 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem92 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem93 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem94 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem95 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem96 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton187 = new Infragistics.Win.UltraWinEditors.EditorButton("Browse");
            Infragistics.Win.Appearance appearance285 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton188 = new Infragistics.Win.UltraWinEditors.EditorButton("Remove");
            Infragistics.Win.Appearance appearance286 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton189 = new Infragistics.Win.UltraWinEditors.EditorButton("Browse");
            Infragistics.Win.Appearance appearance287 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton190 = new Infragistics.Win.UltraWinEditors.EditorButton("Remove");
            Infragistics.Win.Appearance appearance288 = new Infragistics.Win.Appearance();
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
            Infragistics.Win.ValueListItem valueListItem114 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem115 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem116 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem117 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem118 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem119 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem120 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance332 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance333 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance334 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance335 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance336 = new Infragistics.Win.Appearance();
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
            this.ultraGroupBox19.Controls.Add(this.ultraLabel143);
            this.ultraGroupBox19.Controls.Add(this.ultraLabel152);
            this.ultraGroupBox19.Controls.Add(this.ultraLabel141);
            this.ultraGroupBox19.Controls.Add(this.ultraLabel157);
            this.ultraGroupBox19.Controls.Add(this.ultraLabel140);
            this.ultraGroupBox19.Controls.Add(this.ultraLabel159);
            this.ultraGroupBox19.Controls.Add(this.ultraLabel154);
            this.ultraGroupBox19.Controls.Add(this.ultraLabel155);
            this.ultraGroupBox19.Controls.Add(this.ultraLabel153);
            this.ultraGroupBox19.Controls.Add(this.ultraLabel150);
            this.ultraGroupBox19.Controls.Add(this.ultraLabel139);
            this.ultraGroupBox19.Controls.Add(this.ultraLabel164);
            this.ultraGroupBox19.Location = new System.Drawing.Point(8, 2);
            this.ultraGroupBox19.Name = "ultraGroupBox19";
            this.ultraGroupBox19.Size = new System.Drawing.Size(942, 457);
            this.ultraGroupBox19.TabIndex = 6;
            this.ultraGroupBox19.Text = "Checklist for Sales Team Member Opening Distributorship (2/2)";
            // 
            // uTxtRequesterJustification
            // 
            this.uTxtRequesterJustification.Location = new System.Drawing.Point(572, 411);
            this.uTxtRequesterJustification.Multiline = true;
            this.uTxtRequesterJustification.Name = "uTxtRequesterJustification";
            this.uTxtRequesterJustification.Size = new System.Drawing.Size(357, 37);
            this.uTxtRequesterJustification.TabIndex = 105;
            // 
            // ultraLabel184
            // 
            this.ultraLabel184.AutoSize = true;
            this.ultraLabel184.Location = new System.Drawing.Point(480, 411);
            this.ultraLabel184.Name = "ultraLabel184";
            this.ultraLabel184.Size = new System.Drawing.Size(69, 16);
            this.ultraLabel184.TabIndex = 104;
            this.ultraLabel184.Text = "Justification";
            // 
            // uTxtFullFormFile
            // 
            appearance281.Image = global::CMS.Properties.Resources.open_folder;
            editorButton183.Appearance = appearance281;
            editorButton183.Key = "Browse";
            appearance282.Image = global::CMS.Properties.Resources.Reject;
            editorButton184.Appearance = appearance282;
            editorButton184.Key = "Remove";
            this.uTxtFullFormFile.ButtonsRight.Add(editorButton183);
            this.uTxtFullFormFile.ButtonsRight.Add(editorButton184);
            this.uTxtFullFormFile.Location = new System.Drawing.Point(153, 403);
            this.uTxtFullFormFile.Name = "uTxtFullFormFile";
            this.uTxtFullFormFile.ReadOnly = true;
            this.uTxtFullFormFile.Size = new System.Drawing.Size(295, 23);
            this.uTxtFullFormFile.TabIndex = 81;
            this.uTxtFullFormFile.Tag = "FULL_FORM";
            this.uTxtFullFormFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);
            // 
            // ultraLabel183
            // 
            this.ultraLabel183.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ultraLabel183.Location = new System.Drawing.Point(7, 393);
            this.ultraLabel183.Name = "ultraLabel183";
            this.ultraLabel183.Size = new System.Drawing.Size(453, 2);
            this.ultraLabel183.TabIndex = 103;
            // 
            // ultraLabel176
            // 
            this.ultraLabel176.AutoSize = true;
            this.ultraLabel176.Location = new System.Drawing.Point(18, 407);
            this.ultraLabel176.Name = "ultraLabel176";
            this.ultraLabel176.Size = new System.Drawing.Size(129, 16);
            this.ultraLabel176.TabIndex = 80;
            this.ultraLabel176.Text = "Upload Complete Form";
            // 
            // uTxtBankNameOfBlankCheque
            // 
            this.uTxtBankNameOfBlankCheque.Location = new System.Drawing.Point(774, 85);
            this.uTxtBankNameOfBlankCheque.Name = "uTxtBankNameOfBlankCheque";
            this.uTxtBankNameOfBlankCheque.Size = new System.Drawing.Size(158, 23);
            this.uTxtBankNameOfBlankCheque.TabIndex = 102;
            // 
            // ultraLabel182
            // 
            this.ultraLabel182.AutoSize = true;
            this.ultraLabel182.Location = new System.Drawing.Point(497, 89);
            this.ultraLabel182.Name = "ultraLabel182";
            this.ultraLabel182.Size = new System.Drawing.Size(141, 16);
            this.ultraLabel182.TabIndex = 101;
            this.ultraLabel182.Text = "Bank Name of 3 cheques";
            // 
            // ultraLabel172
            // 
            this.ultraLabel172.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ultraLabel172.Location = new System.Drawing.Point(6, 175);
            this.ultraLabel172.Name = "ultraLabel172";
            this.ultraLabel172.Size = new System.Drawing.Size(453, 2);
            this.ultraLabel172.TabIndex = 94;
            // 
            // uTxtSeedLicenseFile
            // 
            appearance283.Image = global::CMS.Properties.Resources.open_folder;
            editorButton185.Appearance = appearance283;
            editorButton185.Key = "Browse";
            appearance284.Image = global::CMS.Properties.Resources.Reject;
            editorButton186.Appearance = appearance284;
            editorButton186.Key = "Remove";
            this.uTxtSeedLicenseFile.ButtonsRight.Add(editorButton185);
            this.uTxtSeedLicenseFile.ButtonsRight.Add(editorButton186);
            this.uTxtSeedLicenseFile.Location = new System.Drawing.Point(72, 46);
            this.uTxtSeedLicenseFile.Name = "uTxtSeedLicenseFile";
            this.uTxtSeedLicenseFile.ReadOnly = true;
            this.uTxtSeedLicenseFile.Size = new System.Drawing.Size(295, 23);
            this.uTxtSeedLicenseFile.TabIndex = 93;
            this.uTxtSeedLicenseFile.Tag = "SEED_LICENSE";
            this.uTxtSeedLicenseFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);
            // 
            // uOptSeedLicenseSignedAndStamped
            // 
            this.uOptSeedLicenseSignedAndStamped.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem89.DataValue = "Yes";
            valueListItem89.DisplayText = "Yes";
            valueListItem90.DataValue = "No";
            valueListItem90.DisplayText = "No";
            this.uOptSeedLicenseSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem89,
            valueListItem90});
            this.uOptSeedLicenseSignedAndStamped.ItemSpacingHorizontal = 10;
            this.uOptSeedLicenseSignedAndStamped.Location = new System.Drawing.Point(376, 146);
            this.uOptSeedLicenseSignedAndStamped.Name = "uOptSeedLicenseSignedAndStamped";
            this.uOptSeedLicenseSignedAndStamped.Size = new System.Drawing.Size(90, 17);
            this.uOptSeedLicenseSignedAndStamped.TabIndex = 89;
            // 
            // uOptSeedLicenseRenewalAppCollected
            // 
            this.uOptSeedLicenseRenewalAppCollected.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem91.DataValue = "Yes";
            valueListItem91.DisplayText = "Yes";
            valueListItem92.DataValue = "No";
            valueListItem92.DisplayText = "No";
            this.uOptSeedLicenseRenewalAppCollected.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem91,
            valueListItem92});
            this.uOptSeedLicenseRenewalAppCollected.ItemSpacingHorizontal = 10;
            this.uOptSeedLicenseRenewalAppCollected.Location = new System.Drawing.Point(376, 120);
            this.uOptSeedLicenseRenewalAppCollected.Name = "uOptSeedLicenseRenewalAppCollected";
            this.uOptSeedLicenseRenewalAppCollected.Size = new System.Drawing.Size(90, 17);
            this.uOptSeedLicenseRenewalAppCollected.TabIndex = 90;
            // 
            // uOptIsSeedLicenseValidFromDate
            // 
            this.uOptIsSeedLicenseValidFromDate.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem93.DataValue = "Yes";
            valueListItem93.DisplayText = "Yes";
            valueListItem94.DataValue = "No";
            valueListItem94.DisplayText = "No";
            this.uOptIsSeedLicenseValidFromDate.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem93,
            valueListItem94});
            this.uOptIsSeedLicenseValidFromDate.ItemSpacingHorizontal = 10;
            this.uOptIsSeedLicenseValidFromDate.Location = new System.Drawing.Point(376, 95);
            this.uOptIsSeedLicenseValidFromDate.Name = "uOptIsSeedLicenseValidFromDate";
            this.uOptIsSeedLicenseValidFromDate.Size = new System.Drawing.Size(90, 17);
            this.uOptIsSeedLicenseValidFromDate.TabIndex = 91;
            // 
            // uOptSeedLicenseTalliesWithIDProof
            // 
            this.uOptSeedLicenseTalliesWithIDProof.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem95.DataValue = "Yes";
            valueListItem95.DisplayText = "Yes";
            valueListItem96.DataValue = "No";
            valueListItem96.DisplayText = "No";
            this.uOptSeedLicenseTalliesWithIDProof.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem95,
            valueListItem96});
            this.uOptSeedLicenseTalliesWithIDProof.ItemSpacingHorizontal = 10;
            this.uOptSeedLicenseTalliesWithIDProof.Location = new System.Drawing.Point(376, 73);
            this.uOptSeedLicenseTalliesWithIDProof.Name = "uOptSeedLicenseTalliesWithIDProof";
            this.uOptSeedLicenseTalliesWithIDProof.Size = new System.Drawing.Size(90, 17);
            this.uOptSeedLicenseTalliesWithIDProof.TabIndex = 92;
            // 
            // ultraLabel138
            // 
            this.ultraLabel138.AutoSize = true;
            this.ultraLabel138.Location = new System.Drawing.Point(23, 146);
            this.ultraLabel138.Name = "ultraLabel138";
            this.ultraLabel138.Size = new System.Drawing.Size(116, 16);
            this.ultraLabel138.TabIndex = 83;
            this.ultraLabel138.Text = "Signed and stamped";
            // 
            // ultraLabel136
            // 
            this.ultraLabel136.AutoSize = true;
            this.ultraLabel136.Location = new System.Drawing.Point(20, 121);
            this.ultraLabel136.Name = "ultraLabel136";
            this.ultraLabel136.Size = new System.Drawing.Size(318, 16);
            this.ultraLabel136.TabIndex = 84;
            this.ultraLabel136.Text = "If not, proof of application for renewal has been collected";
            // 
            // ultraLabel135
            // 
            this.ultraLabel135.AutoSize = true;
            this.ultraLabel135.Location = new System.Drawing.Point(23, 49);
            this.ultraLabel135.Name = "ultraLabel135";
            this.ultraLabel135.Size = new System.Drawing.Size(42, 16);
            this.ultraLabel135.TabIndex = 85;
            this.ultraLabel135.Text = "Upload";
            // 
            // ultraLabel137
            // 
            this.ultraLabel137.AutoSize = true;
            this.ultraLabel137.Location = new System.Drawing.Point(23, 96);
            this.ultraLabel137.Name = "ultraLabel137";
            this.ultraLabel137.Size = new System.Drawing.Size(196, 16);
            this.ultraLabel137.TabIndex = 86;
            this.ultraLabel137.Text = "License is valid on the date of form";
            // 
            // ultraLabel134
            // 
            this.ultraLabel134.AutoSize = true;
            this.ultraLabel134.Location = new System.Drawing.Point(23, 74);
            this.ultraLabel134.Name = "ultraLabel134";
            this.ultraLabel134.Size = new System.Drawing.Size(205, 16);
            this.ultraLabel134.TabIndex = 87;
            this.ultraLabel134.Text = "Name on license tallies with ID Proof";
            // 
            // ultraLabel133
            // 
            this.ultraLabel133.AutoSize = true;
            this.ultraLabel133.Location = new System.Drawing.Point(6, 26);
            this.ultraLabel133.Name = "ultraLabel133";
            this.ultraLabel133.Size = new System.Drawing.Size(160, 16);
            this.ultraLabel133.TabIndex = 88;
            this.ultraLabel133.Text = "Signed copy of Seed License";
            // 
            // uTxtRequiredCreditLimit
            // 
            this.uTxtRequiredCreditLimit.Location = new System.Drawing.Point(771, 382);
            this.uTxtRequiredCreditLimit.Name = "uTxtRequiredCreditLimit";
            this.uTxtRequiredCreditLimit.Size = new System.Drawing.Size(158, 23);
            this.uTxtRequiredCreditLimit.TabIndex = 82;
            // 
            // uTxtNearestDistributorsDistance
            // 
            this.uTxtNearestDistributorsDistance.Location = new System.Drawing.Point(607, 321);
            this.uTxtNearestDistributorsDistance.Name = "uTxtNearestDistributorsDistance";
            this.uTxtNearestDistributorsDistance.Size = new System.Drawing.Size(322, 23);
            this.uTxtNearestDistributorsDistance.TabIndex = 82;
            // 
            // uTxtProposedBusinessVolume
            // 
            this.uTxtProposedBusinessVolume.Location = new System.Drawing.Point(572, 382);
            this.uTxtProposedBusinessVolume.Name = "uTxtProposedBusinessVolume";
            this.uTxtProposedBusinessVolume.Size = new System.Drawing.Size(158, 23);
            this.uTxtProposedBusinessVolume.TabIndex = 82;
            // 
            // uTxtNearestDistributorsName
            // 
            this.uTxtNearestDistributorsName.Location = new System.Drawing.Point(607, 274);
            this.uTxtNearestDistributorsName.Name = "uTxtNearestDistributorsName";
            this.uTxtNearestDistributorsName.Size = new System.Drawing.Size(322, 23);
            this.uTxtNearestDistributorsName.TabIndex = 82;
            // 
            // uTxtSecurityDepositeAmount
            // 
            this.uTxtSecurityDepositeAmount.Location = new System.Drawing.Point(242, 363);
            this.uTxtSecurityDepositeAmount.Name = "uTxtSecurityDepositeAmount";
            this.uTxtSecurityDepositeAmount.Size = new System.Drawing.Size(217, 23);
            this.uTxtSecurityDepositeAmount.TabIndex = 82;
            // 
            // ultraLabel132
            // 
            this.ultraLabel132.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ultraLabel132.Location = new System.Drawing.Point(472, 22);
            this.ultraLabel132.Name = "ultraLabel132";
            this.ultraLabel132.Size = new System.Drawing.Size(2, 425);
            this.ultraLabel132.TabIndex = 81;
            // 
            // ultraLabel151
            // 
            this.ultraLabel151.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ultraLabel151.Location = new System.Drawing.Point(480, 204);
            this.ultraLabel151.Name = "ultraLabel151";
            this.ultraLabel151.Size = new System.Drawing.Size(453, 2);
            this.ultraLabel151.TabIndex = 80;
            // 
            // ultraLabel160
            // 
            this.ultraLabel160.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ultraLabel160.Location = new System.Drawing.Point(480, 349);
            this.ultraLabel160.Name = "ultraLabel160";
            this.ultraLabel160.Size = new System.Drawing.Size(453, 2);
            this.ultraLabel160.TabIndex = 80;
            // 
            // ultraLabel142
            // 
            this.ultraLabel142.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ultraLabel142.Location = new System.Drawing.Point(6, 330);
            this.ultraLabel142.Name = "ultraLabel142";
            this.ultraLabel142.Size = new System.Drawing.Size(453, 2);
            this.ultraLabel142.TabIndex = 80;
            // 
            // uTxtBlankChequeFile
            // 
            appearance285.Image = global::CMS.Properties.Resources.open_folder;
            editorButton187.Appearance = appearance285;
            editorButton187.Key = "Browse";
            appearance286.Image = global::CMS.Properties.Resources.Reject;
            editorButton188.Appearance = appearance286;
            editorButton188.Key = "Remove";
            this.uTxtBlankChequeFile.ButtonsRight.Add(editorButton187);
            this.uTxtBlankChequeFile.ButtonsRight.Add(editorButton188);
            this.uTxtBlankChequeFile.Location = new System.Drawing.Point(546, 40);
            this.uTxtBlankChequeFile.Name = "uTxtBlankChequeFile";
            this.uTxtBlankChequeFile.ReadOnly = true;
            this.uTxtBlankChequeFile.Size = new System.Drawing.Size(295, 23);
            this.uTxtBlankChequeFile.TabIndex = 79;
            this.uTxtBlankChequeFile.Tag = "BLANK_CHEQUE";
            this.uTxtBlankChequeFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);
            // 
            // uTxtBankStatementFile
            // 
            appearance287.Image = global::CMS.Properties.Resources.open_folder;
            editorButton189.Appearance = appearance287;
            editorButton189.Key = "Browse";
            appearance288.Image = global::CMS.Properties.Resources.Reject;
            editorButton190.Appearance = appearance288;
            editorButton190.Key = "Remove";
            this.uTxtBankStatementFile.ButtonsRight.Add(editorButton189);
            this.uTxtBankStatementFile.ButtonsRight.Add(editorButton190);
            this.uTxtBankStatementFile.Location = new System.Drawing.Point(72, 206);
            this.uTxtBankStatementFile.Name = "uTxtBankStatementFile";
            this.uTxtBankStatementFile.ReadOnly = true;
            this.uTxtBankStatementFile.Size = new System.Drawing.Size(295, 23);
            this.uTxtBankStatementFile.TabIndex = 79;
            this.uTxtBankStatementFile.Tag = "BANK_STATEMENT";
            this.uTxtBankStatementFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);
            // 
            // uOptExistingNetworkEffect
            // 
            this.uOptExistingNetworkEffect.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem97.DataValue = "Yes";
            valueListItem97.DisplayText = "Yes";
            valueListItem98.DataValue = "No";
            valueListItem98.DisplayText = "No";
            this.uOptExistingNetworkEffect.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem97,
            valueListItem98});
            this.uOptExistingNetworkEffect.ItemSpacingHorizontal = 10;
            this.uOptExistingNetworkEffect.Location = new System.Drawing.Point(846, 231);
            this.uOptExistingNetworkEffect.Name = "uOptExistingNetworkEffect";
            this.uOptExistingNetworkEffect.Size = new System.Drawing.Size(90, 17);
            this.uOptExistingNetworkEffect.TabIndex = 78;
            // 
            // uOptExistingDistributorOfSELRADEX
            // 
            this.uOptExistingDistributorOfSELRADEX.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptExistingDistributorOfSELRADEX.Enabled = false;
            valueListItem99.DataValue = "Yes";
            valueListItem99.DisplayText = "Yes";
            valueListItem100.DataValue = "No";
            valueListItem100.DisplayText = "No";
            this.uOptExistingDistributorOfSELRADEX.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem99,
            valueListItem100});
            this.uOptExistingDistributorOfSELRADEX.ItemSpacingHorizontal = 10;
            this.uOptExistingDistributorOfSELRADEX.Location = new System.Drawing.Point(846, 211);
            this.uOptExistingDistributorOfSELRADEX.Name = "uOptExistingDistributorOfSELRADEX";
            this.uOptExistingDistributorOfSELRADEX.Size = new System.Drawing.Size(90, 17);
            this.uOptExistingDistributorOfSELRADEX.TabIndex = 78;
            // 
            // uOptSecurityDepositeCollected
            // 
            this.uOptSecurityDepositeCollected.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem101.DataValue = "Yes";
            valueListItem101.DisplayText = "Yes";
            valueListItem102.DataValue = "No";
            valueListItem102.DisplayText = "No";
            this.uOptSecurityDepositeCollected.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem101,
            valueListItem102});
            this.uOptSecurityDepositeCollected.ItemSpacingHorizontal = 10;
            this.uOptSecurityDepositeCollected.Location = new System.Drawing.Point(376, 340);
            this.uOptSecurityDepositeCollected.Name = "uOptSecurityDepositeCollected";
            this.uOptSecurityDepositeCollected.Size = new System.Drawing.Size(90, 17);
            this.uOptSecurityDepositeCollected.TabIndex = 78;
            // 
            // uOptBlankChequeIsNoCrossed
            // 
            this.uOptBlankChequeIsNoCrossed.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem103.DataValue = "Yes";
            valueListItem103.DisplayText = "Yes";
            valueListItem104.DataValue = "No";
            valueListItem104.DisplayText = "No";
            this.uOptBlankChequeIsNoCrossed.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem103,
            valueListItem104});
            this.uOptBlankChequeIsNoCrossed.ItemSpacingHorizontal = 10;
            this.uOptBlankChequeIsNoCrossed.Location = new System.Drawing.Point(846, 180);
            this.uOptBlankChequeIsNoCrossed.Name = "uOptBlankChequeIsNoCrossed";
            this.uOptBlankChequeIsNoCrossed.Size = new System.Drawing.Size(90, 17);
            this.uOptBlankChequeIsNoCrossed.TabIndex = 78;
            // 
            // uOptBlankChequeContainsNoDate
            // 
            this.uOptBlankChequeContainsNoDate.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem105.DataValue = "Yes";
            valueListItem105.DisplayText = "Yes";
            valueListItem106.DataValue = "No";
            valueListItem106.DisplayText = "No";
            this.uOptBlankChequeContainsNoDate.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem105,
            valueListItem106});
            this.uOptBlankChequeContainsNoDate.ItemSpacingHorizontal = 10;
            this.uOptBlankChequeContainsNoDate.Location = new System.Drawing.Point(846, 158);
            this.uOptBlankChequeContainsNoDate.Name = "uOptBlankChequeContainsNoDate";
            this.uOptBlankChequeContainsNoDate.Size = new System.Drawing.Size(90, 17);
            this.uOptBlankChequeContainsNoDate.TabIndex = 78;
            // 
            // uOptBankStatementSignedAndStamped
            // 
            this.uOptBankStatementSignedAndStamped.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem107.DataValue = "Yes";
            valueListItem107.DisplayText = "Yes";
            valueListItem108.DataValue = "No";
            valueListItem108.DisplayText = "No";
            this.uOptBankStatementSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem107,
            valueListItem108});
            this.uOptBankStatementSignedAndStamped.ItemSpacingHorizontal = 10;
            this.uOptBankStatementSignedAndStamped.Location = new System.Drawing.Point(376, 306);
            this.uOptBankStatementSignedAndStamped.Name = "uOptBankStatementSignedAndStamped";
            this.uOptBankStatementSignedAndStamped.Size = new System.Drawing.Size(90, 17);
            this.uOptBankStatementSignedAndStamped.TabIndex = 78;
            // 
            // uOptBlankChequeValidSignature
            // 
            this.uOptBlankChequeValidSignature.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem109.DataValue = "Yes";
            valueListItem109.DisplayText = "Yes";
            valueListItem110.DataValue = "No";
            valueListItem110.DisplayText = "No";
            this.uOptBlankChequeValidSignature.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem109,
            valueListItem110});
            this.uOptBlankChequeValidSignature.ItemSpacingHorizontal = 10;
            this.uOptBlankChequeValidSignature.Location = new System.Drawing.Point(846, 135);
            this.uOptBlankChequeValidSignature.Name = "uOptBlankChequeValidSignature";
            this.uOptBlankChequeValidSignature.Size = new System.Drawing.Size(90, 17);
            this.uOptBlankChequeValidSignature.TabIndex = 78;
            // 
            // uOptBankStatementSignificantTransaction
            // 
            this.uOptBankStatementSignificantTransaction.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem111.DataValue = "Yes";
            valueListItem111.DisplayText = "Yes";
            valueListItem112.DataValue = "No";
            valueListItem112.DisplayText = "No";
            this.uOptBankStatementSignificantTransaction.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem111,
            valueListItem112});
            this.uOptBankStatementSignificantTransaction.ItemSpacingHorizontal = 10;
            this.uOptBankStatementSignificantTransaction.Location = new System.Drawing.Point(376, 280);
            this.uOptBankStatementSignificantTransaction.Name = "uOptBankStatementSignificantTransaction";
            this.uOptBankStatementSignificantTransaction.Size = new System.Drawing.Size(90, 17);
            this.uOptBankStatementSignificantTransaction.TabIndex = 78;
            // 
            // uOptBlankChequeNonCooperativeBank
            // 
            this.uOptBlankChequeNonCooperativeBank.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem113.DataValue = "Yes";
            valueListItem113.DisplayText = "Yes";
            valueListItem114.DataValue = "No";
            valueListItem114.DisplayText = "No";
            this.uOptBlankChequeNonCooperativeBank.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem113,
            valueListItem114});
            this.uOptBlankChequeNonCooperativeBank.ItemSpacingHorizontal = 10;
            this.uOptBlankChequeNonCooperativeBank.Location = new System.Drawing.Point(846, 110);
            this.uOptBlankChequeNonCooperativeBank.Name = "uOptBlankChequeNonCooperativeBank";
            this.uOptBlankChequeNonCooperativeBank.Size = new System.Drawing.Size(90, 17);
            this.uOptBlankChequeNonCooperativeBank.TabIndex = 78;
            // 
            // uOptBankStatementForLast3Months
            // 
            this.uOptBankStatementForLast3Months.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem115.DataValue = "Yes";
            valueListItem115.DisplayText = "Yes";
            valueListItem116.DataValue = "No";
            valueListItem116.DisplayText = "No";
            this.uOptBankStatementForLast3Months.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem115,
            valueListItem116});
            this.uOptBankStatementForLast3Months.ItemSpacingHorizontal = 10;
            this.uOptBankStatementForLast3Months.Location = new System.Drawing.Point(376, 255);
            this.uOptBankStatementForLast3Months.Name = "uOptBankStatementForLast3Months";
            this.uOptBankStatementForLast3Months.Size = new System.Drawing.Size(90, 17);
            this.uOptBankStatementForLast3Months.TabIndex = 78;
            // 
            // uOptBlankCheque3Leaf
            // 
            this.uOptBlankCheque3Leaf.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem117.DataValue = "Yes";
            valueListItem117.DisplayText = "Yes";
            valueListItem118.DataValue = "No";
            valueListItem118.DisplayText = "No";
            this.uOptBlankCheque3Leaf.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem117,
            valueListItem118});
            this.uOptBlankCheque3Leaf.ItemSpacingHorizontal = 10;
            this.uOptBlankCheque3Leaf.Location = new System.Drawing.Point(846, 67);
            this.uOptBlankCheque3Leaf.Name = "uOptBlankCheque3Leaf";
            this.uOptBlankCheque3Leaf.Size = new System.Drawing.Size(90, 17);
            this.uOptBlankCheque3Leaf.TabIndex = 78;
            // 
            // uOptBankStatementTalliesWithIDProof
            // 
            this.uOptBankStatementTalliesWithIDProof.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem119.DataValue = "Yes";
            valueListItem119.DisplayText = "Yes";
            valueListItem120.DataValue = "No";
            valueListItem120.DisplayText = "No";
            this.uOptBankStatementTalliesWithIDProof.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem119,
            valueListItem120});
            this.uOptBankStatementTalliesWithIDProof.ItemSpacingHorizontal = 10;
            this.uOptBankStatementTalliesWithIDProof.Location = new System.Drawing.Point(376, 233);
            this.uOptBankStatementTalliesWithIDProof.Name = "uOptBankStatementTalliesWithIDProof";
            this.uOptBankStatementTalliesWithIDProof.Size = new System.Drawing.Size(90, 17);
            this.uOptBankStatementTalliesWithIDProof.TabIndex = 78;
            // 
            // ultraLabel162
            // 
            this.ultraLabel162.AutoSize = true;
            this.ultraLabel162.Location = new System.Drawing.Point(761, 360);
            this.ultraLabel162.Name = "ultraLabel162";
            this.ultraLabel162.Size = new System.Drawing.Size(159, 16);
            this.ultraLabel162.TabIndex = 0;
            this.ultraLabel162.Text = "Credit Limit Required (in Rs)";
            // 
            // ultraLabel158
            // 
            this.ultraLabel158.AutoSize = true;
            this.ultraLabel158.Location = new System.Drawing.Point(504, 302);
            this.ultraLabel158.Name = "ultraLabel158";
            this.ultraLabel158.Size = new System.Drawing.Size(215, 16);
            this.ultraLabel158.TabIndex = 0;
            this.ultraLabel158.Text = "Distance from the nearest distributors:";
            // 
            // ultraLabel149
            // 
            this.ultraLabel149.AutoSize = true;
            this.ultraLabel149.Location = new System.Drawing.Point(497, 180);
            this.ultraLabel149.Name = "ultraLabel149";
            this.ultraLabel149.Size = new System.Drawing.Size(81, 16);
            this.ultraLabel149.TabIndex = 0;
            this.ultraLabel149.Text = "Is not crossed";
            // 
            // ultraLabel161
            // 
            this.ultraLabel161.AutoSize = true;
            this.ultraLabel161.Location = new System.Drawing.Point(480, 360);
            this.ultraLabel161.Name = "ultraLabel161";
            this.ultraLabel161.Size = new System.Drawing.Size(250, 16);
            this.ultraLabel161.TabIndex = 0;
            this.ultraLabel161.Text = "Proposed Business Volume for this FY (in Rs)";
            // 
            // ultraLabel156
            // 
            this.ultraLabel156.AutoSize = true;
            this.ultraLabel156.Location = new System.Drawing.Point(504, 253);
            this.ultraLabel156.Name = "ultraLabel156";
            this.ultraLabel156.Size = new System.Drawing.Size(306, 16);
            this.ultraLabel156.TabIndex = 0;
            this.ultraLabel156.Text = "Name of the nearest distributors (can be more than 1):";
            // 
            // ultraLabel148
            // 
            this.ultraLabel148.AutoSize = true;
            this.ultraLabel148.Location = new System.Drawing.Point(497, 158);
            this.ultraLabel148.Name = "ultraLabel148";
            this.ultraLabel148.Size = new System.Drawing.Size(97, 16);
            this.ultraLabel148.TabIndex = 0;
            this.ultraLabel148.Text = "Contains no date";
            // 
            // ultraLabel145
            // 
            this.ultraLabel145.AutoSize = true;
            this.ultraLabel145.Location = new System.Drawing.Point(23, 306);
            this.ultraLabel145.Name = "ultraLabel145";
            this.ultraLabel145.Size = new System.Drawing.Size(116, 16);
            this.ultraLabel145.TabIndex = 0;
            this.ultraLabel145.Text = "Signed and stamped";
            // 
            // ultraLabel146
            // 
            this.ultraLabel146.AutoSize = true;
            this.ultraLabel146.Location = new System.Drawing.Point(497, 136);
            this.ultraLabel146.Name = "ultraLabel146";
            this.ultraLabel146.Size = new System.Drawing.Size(292, 16);
            this.ultraLabel146.TabIndex = 0;
            this.ultraLabel146.Text = "Contains valid signature of representative and stamp";
            // 
            // ultraLabel147
            // 
            this.ultraLabel147.AutoSize = true;
            this.ultraLabel147.Location = new System.Drawing.Point(24, 281);
            this.ultraLabel147.Name = "ultraLabel147";
            this.ultraLabel147.Size = new System.Drawing.Size(343, 16);
            this.ultraLabel147.TabIndex = 0;
            this.ultraLabel147.Text = "Primary bank account of business with signiﬁcant transactions";
            // 
            // ultraLabel143
            // 
            this.ultraLabel143.AutoSize = true;
            this.ultraLabel143.Location = new System.Drawing.Point(497, 44);
            this.ultraLabel143.Name = "ultraLabel143";
            this.ultraLabel143.Size = new System.Drawing.Size(42, 16);
            this.ultraLabel143.TabIndex = 0;
            this.ultraLabel143.Text = "Upload";
            // 
            // ultraLabel152
            // 
            this.ultraLabel152.AutoSize = true;
            this.ultraLabel152.Location = new System.Drawing.Point(23, 210);
            this.ultraLabel152.Name = "ultraLabel152";
            this.ultraLabel152.Size = new System.Drawing.Size(42, 16);
            this.ultraLabel152.TabIndex = 0;
            this.ultraLabel152.Text = "Upload";
            // 
            // ultraLabel141
            // 
            this.ultraLabel141.AutoSize = true;
            this.ultraLabel141.Location = new System.Drawing.Point(497, 111);
            this.ultraLabel141.Name = "ultraLabel141";
            this.ultraLabel141.Size = new System.Drawing.Size(164, 16);
            this.ultraLabel141.TabIndex = 0;
            this.ultraLabel141.Text = "Not of any cooperative banks";
            // 
            // ultraLabel157
            // 
            this.ultraLabel157.AutoSize = true;
            this.ultraLabel157.Location = new System.Drawing.Point(23, 256);
            this.ultraLabel157.Name = "ultraLabel157";
            this.ultraLabel157.Size = new System.Drawing.Size(148, 16);
            this.ultraLabel157.TabIndex = 0;
            this.ultraLabel157.Text = "Period is for last 3 months";
            // 
            // ultraLabel140
            // 
            this.ultraLabel140.AutoSize = true;
            this.ultraLabel140.Location = new System.Drawing.Point(497, 68);
            this.ultraLabel140.Name = "ultraLabel140";
            this.ultraLabel140.Size = new System.Drawing.Size(60, 16);
            this.ultraLabel140.TabIndex = 0;
            this.ultraLabel140.Text = "3 cheques";
            // 
            // ultraLabel159
            // 
            this.ultraLabel159.AutoSize = true;
            this.ultraLabel159.Location = new System.Drawing.Point(23, 234);
            this.ultraLabel159.Name = "ultraLabel159";
            this.ultraLabel159.Size = new System.Drawing.Size(211, 16);
            this.ultraLabel159.TabIndex = 0;
            this.ultraLabel159.Text = "Name on account tallies with ID Proof";
            // 
            // ultraLabel154
            // 
            this.ultraLabel154.AutoSize = true;
            this.ultraLabel154.Location = new System.Drawing.Point(23, 367);
            this.ultraLabel154.Name = "ultraLabel154";
            this.ultraLabel154.Size = new System.Drawing.Size(200, 16);
            this.ultraLabel154.TabIndex = 0;
            this.ultraLabel154.Text = "Security Deposit Amount (Min. 10K)";
            // 
            // ultraLabel155
            // 
            this.ultraLabel155.AutoSize = true;
            this.ultraLabel155.Location = new System.Drawing.Point(480, 231);
            this.ultraLabel155.Name = "ultraLabel155";
            this.ultraLabel155.Size = new System.Drawing.Size(148, 16);
            this.ultraLabel155.TabIndex = 0;
            this.ultraLabel155.Text = "Effect on Existing Network";
            // 
            // ultraLabel153
            // 
            this.ultraLabel153.AutoSize = true;
            this.ultraLabel153.Location = new System.Drawing.Point(480, 211);
            this.ultraLabel153.Name = "ultraLabel153";
            this.ultraLabel153.Size = new System.Drawing.Size(316, 16);
            this.ultraLabel153.TabIndex = 0;
            this.ultraLabel153.Text = "Existing Distributor of Fabrikam Crop Sciences";
            // 
            // ultraLabel150
            // 
            this.ultraLabel150.AutoSize = true;
            this.ultraLabel150.Location = new System.Drawing.Point(6, 341);
            this.ultraLabel150.Name = "ultraLabel150";
            this.ultraLabel150.Size = new System.Drawing.Size(198, 16);
            this.ultraLabel150.TabIndex = 0;
            this.ultraLabel150.Text = "Security Deposit has been collected";
            // 
            // ultraLabel139
            // 
            this.ultraLabel139.AutoSize = true;
            this.ultraLabel139.Location = new System.Drawing.Point(480, 20);
            this.ultraLabel139.Name = "ultraLabel139";
            this.ultraLabel139.Size = new System.Drawing.Size(85, 16);
            this.ultraLabel139.TabIndex = 0;
            this.ultraLabel139.Text = "Blank Cheques";
            // 
            // ultraLabel164
            // 
            this.ultraLabel164.AutoSize = true;
            this.ultraLabel164.Location = new System.Drawing.Point(6, 186);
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
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnLast);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnNext);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnPrevious);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnFirst);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnClose);
            this.uPanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.uPanelBottom.Location = new System.Drawing.Point(4, 496);
            this.uPanelBottom.Name = "uPanelBottom";
            this.uPanelBottom.Size = new System.Drawing.Size(1012, 30);
            this.uPanelBottom.TabIndex = 16;
            // 
            // uBtnLast
            // 
            appearance332.Image = global::CMS.Properties.Resources.last;
            appearance332.ImageHAlign = Infragistics.Win.HAlign.Right;
            this.uBtnLast.Appearance = appearance332;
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
            appearance333.Image = global::CMS.Properties.Resources.next;
            appearance333.ImageHAlign = Infragistics.Win.HAlign.Right;
            this.uBtnNext.Appearance = appearance333;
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
            appearance334.Image = global::CMS.Properties.Resources.previous;
            this.uBtnPrevious.Appearance = appearance334;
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
            appearance335.Image = global::CMS.Properties.Resources.first;
            this.uBtnFirst.Appearance = appearance335;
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
            appearance336.Image = global::CMS.Properties.Resources.close;
            this.uBtnClose.Appearance = appearance336;
            this.uBtnClose.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnClose.Location = new System.Drawing.Point(937, 0);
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
            this.panelBody.Size = new System.Drawing.Size(1012, 470);
            this.panelBody.TabIndex = 17;
            // 
            // uTabControlDistributorship
            // 
            this.uTabControlDistributorship.Controls.Add(this.ultraTabSharedControlsPage1);
            this.uTabControlDistributorship.Controls.Add(this.ultraTabPageControl1);
            this.uTabControlDistributorship.Controls.Add(this.ultraTabPageControl2);
            this.uTabControlDistributorship.Controls.Add(this.ultraTabPageControl3);
            this.uTabControlDistributorship.Controls.Add(this.ultraTabPageControl4);
            this.uTabControlDistributorship.Controls.Add(this.ultraTabPageControl5);
            this.uTabControlDistributorship.Controls.Add(this.ultraTabPageControl6);
            this.uTabControlDistributorship.Controls.Add(this.ultraTabPageControl7);
            this.uTabControlDistributorship.Controls.Add(this.ultraTabPageControl8);
            this.uTabControlDistributorship.Controls.Add(this.ultraTabPageControl9);
            this.uTabControlDistributorship.Controls.Add(this.ultraTabPageControl10);
            this.uTabControlDistributorship.Controls.Add(this.ultraTabPageControl11);
            this.uTabControlDistributorship.Controls.Add(this.ultraTabPageControl12);
            this.uTabControlDistributorship.Dock = System.Windows.Forms.DockStyle.Fill;
            this.uTabControlDistributorship.Location = new System.Drawing.Point(0, 0);
            this.uTabControlDistributorship.Name = "uTabControlDistributorship";
            this.uTabControlDistributorship.SharedControlsPage = this.ultraTabSharedControlsPage1;
            this.uTabControlDistributorship.Size = new System.Drawing.Size(1012, 470);
            this.uTabControlDistributorship.Style = Infragistics.Win.UltraWinTabControl.UltraTabControlStyle.VisualStudio2005PropertyView;
            this.uTabControlDistributorship.TabIndex = 0;
        }
    }
}
