namespace CMS
{
    public partial class DistributorInformationViewForm : BaseForm
    {
        private void InitializeComponentPart8()
        {
            Infragistics.Win.ValueListItem valueListItem143 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem144 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem145 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem146 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton1 = new Infragistics.Win.UltraWinEditors.EditorButton("Browse");
            Infragistics.Win.Appearance appearance134 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton2 = new Infragistics.Win.UltraWinEditors.EditorButton("Remove");
            Infragistics.Win.Appearance appearance135 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton3 = new Infragistics.Win.UltraWinEditors.EditorButton("Browse");
            Infragistics.Win.Appearance appearance136 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton4 = new Infragistics.Win.UltraWinEditors.EditorButton("Remove");
            Infragistics.Win.Appearance appearance137 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton5 = new Infragistics.Win.UltraWinEditors.EditorButton("Browse");
            Infragistics.Win.Appearance appearance138 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton6 = new Infragistics.Win.UltraWinEditors.EditorButton("Remove");
            Infragistics.Win.Appearance appearance139 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton7 = new Infragistics.Win.UltraWinEditors.EditorButton("Browse");
            Infragistics.Win.Appearance appearance140 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton8 = new Infragistics.Win.UltraWinEditors.EditorButton("Remove");
            Infragistics.Win.Appearance appearance141 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton9 = new Infragistics.Win.UltraWinEditors.EditorButton("Browse");
            Infragistics.Win.Appearance appearance142 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton10 = new Infragistics.Win.UltraWinEditors.EditorButton("Remove");
            Infragistics.Win.Appearance appearance143 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem147 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem148 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem149 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem150 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem151 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem152 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem153 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem154 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem155 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem156 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem157 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem158 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem159 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem160 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem161 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem162 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem163 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem164 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem165 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem166 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem167 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem168 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem169 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem170 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem171 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem172 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem173 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem174 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem175 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem176 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem177 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem178 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem179 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem180 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem181 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem182 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem183 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance144 = new Infragistics.Win.Appearance();

            ultraGroupBox18.Controls.Add(this.uOptRepresentativeSignatureOnPage1);
            ultraGroupBox18.Controls.Add(this.uOptFilledupPage3MandetoryFields);
            ultraGroupBox18.Controls.Add(this.uOptAddressProofSignedAndStamped);
            ultraGroupBox18.Controls.Add(this.uOptFilledupPage6MandetoryFields);
            ultraGroupBox18.Controls.Add(this.uOptFilledupPage2MandetoryFields);
            ultraGroupBox18.Controls.Add(this.uOptAddressProofTalliesWIthPAN);
            ultraGroupBox18.Controls.Add(this.uOptFilledupPage4MandetoryFields);
            ultraGroupBox18.Controls.Add(this.uOptFilledupPage1MandetoryFields);
            ultraGroupBox18.Controls.Add(this.uOptAddressProofTalliesWithIDProof);
            ultraGroupBox18.Controls.Add(this.uOptPANTalliesWithIDProof);
            ultraGroupBox18.Controls.Add(this.uOptGSTCertificateTalliesWithIDProof);
            ultraGroupBox18.Controls.Add(this.uOptIDProofSignedAndStamped);
            ultraGroupBox18.Controls.Add(this.uOptIDProofTalliesWIthPAN);
            ultraGroupBox18.Controls.Add(this.uOptAddressProofType);
            ultraGroupBox18.Controls.Add(this.uOptIDProofType);
            ultraGroupBox18.Controls.Add(this.ultraLabel171);
            ultraGroupBox18.Controls.Add(this.ultraLabel168);
            ultraGroupBox18.Controls.Add(this.ultraLabel118);
            ultraGroupBox18.Controls.Add(this.ultraLabel123);
            ultraGroupBox18.Controls.Add(this.ultraLabel130);
            ultraGroupBox18.Controls.Add(this.ultraLabel113);
            ultraGroupBox18.Controls.Add(this.ultraLabel122);
            ultraGroupBox18.Controls.Add(this.ultraLabel117);
            ultraGroupBox18.Controls.Add(this.ultraLabel179);
            ultraGroupBox18.Controls.Add(this.ultraLabel129);
            ultraGroupBox18.Controls.Add(this.ultraLabel114);
            ultraGroupBox18.Controls.Add(this.ultraLabel170);
            ultraGroupBox18.Controls.Add(this.ultraLabel167);
            ultraGroupBox18.Controls.Add(this.ultraLabel119);
            ultraGroupBox18.Controls.Add(this.ultraLabel169);
            ultraGroupBox18.Controls.Add(this.ultraLabel166);
            ultraGroupBox18.Controls.Add(this.ultraLabel116);
            ultraGroupBox18.Controls.Add(this.ultraLabel121);
            ultraGroupBox18.Controls.Add(this.ultraLabel128);
            ultraGroupBox18.Controls.Add(this.ultraLabel112);
            ultraGroupBox18.Controls.Add(this.ultraLabel115);
            ultraGroupBox18.Controls.Add(this.ultraLabel120);
            ultraGroupBox18.Controls.Add(this.ultraLabel178);
            ultraGroupBox18.Controls.Add(this.ultraLabel127);
            ultraGroupBox18.Controls.Add(this.ultraLabel111);
            ultraGroupBox18.Location = new System.Drawing.Point(4, 32);
            ultraGroupBox18.Name = "ultraGroupBox18";
            ultraGroupBox18.Size = new System.Drawing.Size(866, 382);
            ultraGroupBox18.TabIndex = 5;
            ultraGroupBox18.Text = "Checklist for Sales Team Member Opening Distributorship (1/2)";

			ultraLabel177.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid;
			ultraLabel177.Location = new System.Drawing.Point(7, 309);
			ultraLabel177.Name = "ultraLabel177";
			ultraLabel177.Size = new System.Drawing.Size(399, 2);
			ultraLabel177.TabIndex = 87;


			uOptRepresentativeSignatureOnPage6.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem143.DataValue = "Yes";
			valueListItem143.DisplayText = "Yes";
			valueListItem144.DataValue = "No";
			valueListItem144.DisplayText = "No";
			this.uOptRepresentativeSignatureOnPage6.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem143,
            valueListItem144});
			this.uOptRepresentativeSignatureOnPage6.ItemSpacingHorizontal = 10;
			this.uOptRepresentativeSignatureOnPage6.Location = new System.Drawing.Point(303, 176);
			this.uOptRepresentativeSignatureOnPage6.Name = "uOptRepresentativeSignatureOnPage6";
			this.uOptRepresentativeSignatureOnPage6.Size = new System.Drawing.Size(90, 17);
			this.uOptRepresentativeSignatureOnPage6.TabIndex = 85;
			

			
			uOptRepresentativePhotographOnPage1.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem145.DataValue = "Yes";
			valueListItem145.DisplayText = "Yes";
			valueListItem146.DataValue = "No";
			valueListItem146.DisplayText = "No";
			this.uOptRepresentativePhotographOnPage1.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem145,
            valueListItem146});
			this.uOptRepresentativePhotographOnPage1.ItemSpacingHorizontal = 10;
			this.uOptRepresentativePhotographOnPage1.Location = new System.Drawing.Point(303, 153);
			this.uOptRepresentativePhotographOnPage1.Name = "uOptRepresentativePhotographOnPage1";
			this.uOptRepresentativePhotographOnPage1.Size = new System.Drawing.Size(90, 17);
			this.uOptRepresentativePhotographOnPage1.TabIndex = 86;
			
			this.ultraLabel124.AutoSize = true;
			this.ultraLabel124.Location = new System.Drawing.Point(7, 176);
			this.ultraLabel124.Name = "ultraLabel124";
			this.ultraLabel124.Size = new System.Drawing.Size(249, 16);
			this.ultraLabel124.TabIndex = 83;
			this.ultraLabel124.Text = "Signature of representative added on Page 6";

			this.ultraLabel173.AutoSize = true;
			this.ultraLabel173.Location = new System.Drawing.Point(7, 154);
			this.ultraLabel173.Name = "ultraLabel173";
			this.ultraLabel173.Size = new System.Drawing.Size(262, 16);
			this.ultraLabel173.TabIndex = 84;
			this.ultraLabel173.Text = "Photograph of representative afﬁxed on Page 1";

			ultraLabel144.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid;
			ultraLabel144.Location = new System.Drawing.Point(419, 148);
			ultraLabel144.Name = "ultraLabel144";
			ultraLabel144.Size = new System.Drawing.Size(435, 2);
			ultraLabel144.TabIndex = 82;

			ultraLabel126.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid;
			ultraLabel126.Location = new System.Drawing.Point(412, 22);
			ultraLabel126.Name = "ultraLabel126";
			ultraLabel126.Size = new System.Drawing.Size(2, 350);
			ultraLabel126.TabIndex = 81;

			ultraLabel125.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid;
			ultraLabel125.Location = new System.Drawing.Point(7, 201);
			ultraLabel125.Name = "ultraLabel125";
			ultraLabel125.Size = new System.Drawing.Size(399, 2);
			ultraLabel125.TabIndex = 80;



			ultraLabel131.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid;
			ultraLabel131.Location = new System.Drawing.Point(419, 255);
			ultraLabel131.Name = "ultraLabel131";
			ultraLabel131.Size = new System.Drawing.Size(435, 2);
			ultraLabel131.TabIndex = 80;

			
			editorButton1.Appearance = appearance134;
			editorButton1.Appearance.Image = global::CMS.Properties.Resources.open_folder;
			editorButton1.Key = "Browse";

			editorButton2.Appearance = appearance135;
			editorButton2.Appearance.Image = global::CMS.Properties.Resources.Reject;
			editorButton2.Key = "Remove";

			this.uTxtPANFile.ButtonsRight.Add(editorButton1);
			this.uTxtPANFile.ButtonsRight.Add(editorButton2);
			this.uTxtPANFile.Location = new System.Drawing.Point(488, 176);
			this.uTxtPANFile.Name = "uTxtPANFile";
			this.uTxtPANFile.ReadOnly = true;
			this.uTxtPANFile.Size = new System.Drawing.Size(295, 23);
			this.uTxtPANFile.TabIndex = 79;
			this.uTxtPANFile.Tag = "PAN";
			this.uTxtPANFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);


			editorButton3.Appearance = appearance136;
			editorButton3.Appearance.Image = global::CMS.Properties.Resources.open_folder;
			editorButton3.Key = "Browse";

			editorButton4.Appearance = appearance137;
			editorButton4.Appearance.Image = global::CMS.Properties.Resources.Reject;
			editorButton4.Key = "Remove";

			this.uTxtAddressProofFile.ButtonsRight.Add(editorButton3);
			this.uTxtAddressProofFile.ButtonsRight.Add(editorButton4);
			this.uTxtAddressProofFile.Location = new System.Drawing.Point(487, 44);
			this.uTxtAddressProofFile.Name = "uTxtAddressProofFile";
			this.uTxtAddressProofFile.ReadOnly = true;
			this.uTxtAddressProofFile.Size = new System.Drawing.Size(295, 23);
			this.uTxtAddressProofFile.TabIndex = 79;
			this.uTxtAddressProofFile.Tag = "ADDRESS_PROOF";
			this.uTxtAddressProofFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);

			editorButton5.Appearance = appearance138;
			editorButton5.Appearance.Image = global::CMS.Properties.Resources.open_folder;
			editorButton5.Key = "Browse";

			editorButton6.Appearance = appearance139;
			editorButton6.Appearance.Image = global::CMS.Properties.Resources.Reject;
			editorButton6.Key = "Remove";

			this.uTxtGSTCertificateFile.ButtonsRight.Add(editorButton5);
			this.uTxtGSTCertificateFile.ButtonsRight.Add(editorButton6);
			this.uTxtGSTCertificateFile.Location = new System.Drawing.Point(485, 283);
			this.uTxtGSTCertificateFile.Name = "uTxtGSTCertificateFile";
			this.uTxtGSTCertificateFile.ReadOnly = true;
			this.uTxtGSTCertificateFile.Size = new System.Drawing.Size(295, 23);
			this.uTxtGSTCertificateFile.TabIndex = 79;
			this.uTxtGSTCertificateFile.Tag = "GST_CERTIFICATE";
			this.uTxtGSTCertificateFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);


			editorButton7.Appearance = appearance140;
			editorButton7.Appearance.Image = global::CMS.Properties.Resources.open_folder;
			editorButton7.Key = "Browse";

			editorButton8.Appearance = appearance141;
			editorButton8.Appearance.Image = global::CMS.Properties.Resources.Reject;
			editorButton8.Key = "Remove";

			this.uTxtSeedsLicenseRenewalFile.ButtonsRight.Add(editorButton7);
			this.uTxtSeedsLicenseRenewalFile.ButtonsRight.Add(editorButton8);
			this.uTxtSeedsLicenseRenewalFile.Location = new System.Drawing.Point(72, 342);
			this.uTxtSeedsLicenseRenewalFile.Name = "uTxtSeedsLicenseRenewalFile";
			this.uTxtSeedsLicenseRenewalFile.ReadOnly = true;
			this.uTxtSeedsLicenseRenewalFile.Size = new System.Drawing.Size(295, 23);
			this.uTxtSeedsLicenseRenewalFile.TabIndex = 79;
			this.uTxtSeedsLicenseRenewalFile.Tag = "SEEDS_LICENSE_RENEWAL";
			this.uTxtSeedsLicenseRenewalFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);


			editorButton9.Appearance = appearance142;
			editorButton9.Appearance.Image = global::CMS.Properties.Resources.open_folder;
			editorButton9.Key = "Browse";

			editorButton10.Appearance = appearance143;
			editorButton10.Appearance.Image = global::CMS.Properties.Resources.Reject;
			editorButton10.Key = "Remove";

			this.uTxtIDProofFile.ButtonsRight.Add(editorButton9);
			this.uTxtIDProofFile.ButtonsRight.Add(editorButton10);
			this.uTxtIDProofFile.Location = new System.Drawing.Point(72, 231);
			this.uTxtIDProofFile.Name = "uTxtIDProofFile";
			this.uTxtIDProofFile.ReadOnly = true;
			this.uTxtIDProofFile.Size = new System.Drawing.Size(295, 23);
			this.uTxtIDProofFile.TabIndex = 79;
			this.uTxtIDProofFile.Tag = "ID_PROOF";
			this.uTxtIDProofFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);


			uOptPANSignedAndStamped.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem147.DataValue = "Yes";
			valueListItem147.DisplayText = "Yes";
			valueListItem148.DataValue = "No";
			valueListItem148.DisplayText = "No";
			this.uOptPANSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem147,
            valueListItem148});
			this.uOptPANSignedAndStamped.ItemSpacingHorizontal = 10;
			this.uOptPANSignedAndStamped.Location = new System.Drawing.Point(748, 229);
			this.uOptPANSignedAndStamped.Name = "uOptPANSignedAndStamped";
			this.uOptPANSignedAndStamped.Size = new System.Drawing.Size(90, 17);
			this.uOptPANSignedAndStamped.TabIndex = 78;
			

			
			uOptGSTCertificateSignedAndStamped.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem149.DataValue = "Yes";
			valueListItem149.DisplayText = "Yes";
			valueListItem150.DataValue = "No";
			valueListItem150.DisplayText = "No";
			this.uOptGSTCertificateSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem149,
            valueListItem150});
			this.uOptGSTCertificateSignedAndStamped.ItemSpacingHorizontal = 10;
			this.uOptGSTCertificateSignedAndStamped.Location = new System.Drawing.Point(748, 336);
			this.uOptGSTCertificateSignedAndStamped.Name = "uOptGSTCertificateSignedAndStamped";
			this.uOptGSTCertificateSignedAndStamped.Size = new System.Drawing.Size(90, 17);
			this.uOptGSTCertificateSignedAndStamped.TabIndex = 78;
			

			
			uOptRepresentativeSignatureOnPage1.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem151.DataValue = "Yes";
			valueListItem151.DisplayText = "Yes";
			valueListItem152.DataValue = "No";
			valueListItem152.DisplayText = "No";
			this.uOptRepresentativeSignatureOnPage1.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem151,
            valueListItem152});
			this.uOptRepresentativeSignatureOnPage1.ItemSpacingHorizontal = 10;
			this.uOptRepresentativeSignatureOnPage1.Location = new System.Drawing.Point(303, 134);
			this.uOptRepresentativeSignatureOnPage1.Name = "uOptRepresentativeSignatureOnPage1";
			this.uOptRepresentativeSignatureOnPage1.Size = new System.Drawing.Size(90, 17);
			this.uOptRepresentativeSignatureOnPage1.TabIndex = 78;
			

			
			uOptFilledupPage3MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem153.DataValue = "Yes";
			valueListItem153.DisplayText = "Yes";
			valueListItem154.DataValue = "No";
			valueListItem154.DisplayText = "No";
			this.uOptFilledupPage3MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem153,
            valueListItem154});
			this.uOptFilledupPage3MandetoryFields.ItemSpacingHorizontal = 10;
			this.uOptFilledupPage3MandetoryFields.Location = new System.Drawing.Point(303, 68);
			this.uOptFilledupPage3MandetoryFields.Name = "uOptFilledupPage3MandetoryFields";
			this.uOptFilledupPage3MandetoryFields.Size = new System.Drawing.Size(90, 17);
			this.uOptFilledupPage3MandetoryFields.TabIndex = 78;
			

			
			uOptAddressProofSignedAndStamped.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem155.DataValue = "Yes";
			valueListItem155.DisplayText = "Yes";
			valueListItem156.DataValue = "No";
			valueListItem156.DisplayText = "No";
			this.uOptAddressProofSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem155,
            valueListItem156});
			this.uOptAddressProofSignedAndStamped.ItemSpacingHorizontal = 10;
			this.uOptAddressProofSignedAndStamped.Location = new System.Drawing.Point(748, 119);
			this.uOptAddressProofSignedAndStamped.Name = "uOptAddressProofSignedAndStamped";
			this.uOptAddressProofSignedAndStamped.Size = new System.Drawing.Size(90, 17);
			this.uOptAddressProofSignedAndStamped.TabIndex = 78;
			

			
			uOptFilledupPage6MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem157.DataValue = "Yes";
			valueListItem157.DisplayText = "Yes";
			valueListItem158.DataValue = "No";
			valueListItem158.DisplayText = "No";
			this.uOptFilledupPage6MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem157,
            valueListItem158});
			this.uOptFilledupPage6MandetoryFields.ItemSpacingHorizontal = 10;
			this.uOptFilledupPage6MandetoryFields.Location = new System.Drawing.Point(303, 111);
			this.uOptFilledupPage6MandetoryFields.Name = "uOptFilledupPage6MandetoryFields";
			this.uOptFilledupPage6MandetoryFields.Size = new System.Drawing.Size(90, 17);
			this.uOptFilledupPage6MandetoryFields.TabIndex = 78;
			

			
			uOptFilledupPage2MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem159.DataValue = "Yes";
			valueListItem159.DisplayText = "Yes";
			valueListItem160.DataValue = "No";
			valueListItem160.DisplayText = "No";
			this.uOptFilledupPage2MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem159,
            valueListItem160});
			this.uOptFilledupPage2MandetoryFields.ItemSpacingHorizontal = 10;
			this.uOptFilledupPage2MandetoryFields.Location = new System.Drawing.Point(303, 45);
			this.uOptFilledupPage2MandetoryFields.Name = "uOptFilledupPage2MandetoryFields";
			this.uOptFilledupPage2MandetoryFields.Size = new System.Drawing.Size(90, 17);
			this.uOptFilledupPage2MandetoryFields.TabIndex = 78;
			

			
			uOptAddressProofTalliesWIthPAN.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem161.DataValue = "Yes";
			valueListItem161.DisplayText = "Yes";
			valueListItem162.DataValue = "No";
			valueListItem162.DisplayText = "No";
			this.uOptAddressProofTalliesWIthPAN.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem161,
            valueListItem162});
			this.uOptAddressProofTalliesWIthPAN.ItemSpacingHorizontal = 10;
			this.uOptAddressProofTalliesWIthPAN.Location = new System.Drawing.Point(748, 96);
			this.uOptAddressProofTalliesWIthPAN.Name = "uOptAddressProofTalliesWIthPAN";
			this.uOptAddressProofTalliesWIthPAN.Size = new System.Drawing.Size(90, 17);
			this.uOptAddressProofTalliesWIthPAN.TabIndex = 78;
			

			
			uOptFilledupPage4MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem163.DataValue = "Yes";
			valueListItem163.DisplayText = "Yes";
			valueListItem164.DataValue = "No";
			valueListItem164.DisplayText = "No";
			this.uOptFilledupPage4MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem163,
            valueListItem164});
			this.uOptFilledupPage4MandetoryFields.ItemSpacingHorizontal = 10;
			this.uOptFilledupPage4MandetoryFields.Location = new System.Drawing.Point(303, 89);
			this.uOptFilledupPage4MandetoryFields.Name = "uOptFilledupPage4MandetoryFields";
			this.uOptFilledupPage4MandetoryFields.Size = new System.Drawing.Size(90, 17);
			this.uOptFilledupPage4MandetoryFields.TabIndex = 78;
			

			
			uOptFilledupPage1MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem165.DataValue = "Yes";
			valueListItem165.DisplayText = "Yes";
			valueListItem166.DataValue = "No";
			valueListItem166.DisplayText = "No";
			this.uOptFilledupPage1MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem165,
            valueListItem166});
			this.uOptFilledupPage1MandetoryFields.ItemSpacingHorizontal = 10;
			this.uOptFilledupPage1MandetoryFields.Location = new System.Drawing.Point(303, 23);
			this.uOptFilledupPage1MandetoryFields.Name = "uOptFilledupPage1MandetoryFields";
			this.uOptFilledupPage1MandetoryFields.Size = new System.Drawing.Size(90, 17);
			this.uOptFilledupPage1MandetoryFields.TabIndex = 78;
			

			
			uOptAddressProofTalliesWithIDProof.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem167.DataValue = "Yes";
			valueListItem167.DisplayText = "Yes";
			valueListItem168.DataValue = "No";
			valueListItem168.DisplayText = "No";
			this.uOptAddressProofTalliesWithIDProof.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem167,
            valueListItem168});
			this.uOptAddressProofTalliesWithIDProof.ItemSpacingHorizontal = 10;
			this.uOptAddressProofTalliesWithIDProof.Location = new System.Drawing.Point(748, 74);
			this.uOptAddressProofTalliesWithIDProof.Name = "uOptAddressProofTalliesWithIDProof";
			this.uOptAddressProofTalliesWithIDProof.Size = new System.Drawing.Size(90, 17);
			this.uOptAddressProofTalliesWithIDProof.TabIndex = 78;
			

			
			uOptPANTalliesWithIDProof.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem169.DataValue = "Yes";
			valueListItem169.DisplayText = "Yes";
			valueListItem170.DataValue = "No";
			valueListItem170.DisplayText = "No";
			this.uOptPANTalliesWithIDProof.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem169,
            valueListItem170});
			this.uOptPANTalliesWithIDProof.ItemSpacingHorizontal = 10;
			this.uOptPANTalliesWithIDProof.Location = new System.Drawing.Point(748, 204);
			this.uOptPANTalliesWithIDProof.Name = "uOptPANTalliesWithIDProof";
			this.uOptPANTalliesWithIDProof.Size = new System.Drawing.Size(90, 17);
			this.uOptPANTalliesWithIDProof.TabIndex = 78;
			

			
			uOptGSTCertificateTalliesWithIDProof.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem171.DataValue = "Yes";
			valueListItem171.DisplayText = "Yes";
			valueListItem172.DataValue = "No";
			valueListItem172.DisplayText = "No";
			this.uOptGSTCertificateTalliesWithIDProof.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem171,
            valueListItem172});
			this.uOptGSTCertificateTalliesWithIDProof.ItemSpacingHorizontal = 10;
			this.uOptGSTCertificateTalliesWithIDProof.Location = new System.Drawing.Point(748, 311);
			this.uOptGSTCertificateTalliesWithIDProof.Name = "uOptGSTCertificateTalliesWithIDProof";
			this.uOptGSTCertificateTalliesWithIDProof.Size = new System.Drawing.Size(90, 17);
			this.uOptGSTCertificateTalliesWithIDProof.TabIndex = 78;
			

			
			uOptIDProofSignedAndStamped.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem173.DataValue = "Yes";
			valueListItem173.DisplayText = "Yes";
			valueListItem174.DataValue = "No";
			valueListItem174.DisplayText = "No";
			this.uOptIDProofSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem173,
            valueListItem174});
			this.uOptIDProofSignedAndStamped.ItemSpacingHorizontal = 10;
			this.uOptIDProofSignedAndStamped.Location = new System.Drawing.Point(307, 287);
			this.uOptIDProofSignedAndStamped.Name = "uOptIDProofSignedAndStamped";
			this.uOptIDProofSignedAndStamped.Size = new System.Drawing.Size(90, 17);
			this.uOptIDProofSignedAndStamped.TabIndex = 78;
			

			
			uOptIDProofTalliesWIthPAN.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem175.DataValue = "Yes";
			valueListItem175.DisplayText = "Yes";
			valueListItem176.DataValue = "No";
			valueListItem176.DisplayText = "No";
			this.uOptIDProofTalliesWIthPAN.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem175,
            valueListItem176});
			this.uOptIDProofTalliesWIthPAN.ItemSpacingHorizontal = 10;
			this.uOptIDProofTalliesWIthPAN.Location = new System.Drawing.Point(307, 262);
			this.uOptIDProofTalliesWIthPAN.Name = "uOptIDProofTalliesWIthPAN";
			this.uOptIDProofTalliesWIthPAN.Size = new System.Drawing.Size(90, 17);
			this.uOptIDProofTalliesWIthPAN.TabIndex = 78;
			

			
			uOptAddressProofType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem177.DataValue = "Aadhar Card";
			valueListItem177.DisplayText = "Aadhar Card";
			valueListItem178.DataValue = "Passport";
			valueListItem178.DisplayText = "Passport";
			this.uOptAddressProofType.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem177,
            valueListItem178});
			this.uOptAddressProofType.ItemSpacingHorizontal = 10;
			this.uOptAddressProofType.Location = new System.Drawing.Point(605, 24);
			this.uOptAddressProofType.Name = "uOptAddressProofType";
			this.uOptAddressProofType.Size = new System.Drawing.Size(178, 17);
			this.uOptAddressProofType.TabIndex = 78;
			

			
			uOptIDProofType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
			valueListItem179.DataValue = "Aadhar Card";
			valueListItem179.DisplayText = "Aadhar Card";
			valueListItem180.DataValue = "Passport";
			valueListItem180.DisplayText = "Passport";
			valueListItem181.DataValue = "Driving License";
			valueListItem181.DisplayText = "Driving License";
			this.uOptIDProofType.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem179,
            valueListItem180,
            valueListItem181});
			this.uOptIDProofType.ItemSpacingHorizontal = 10;
			this.uOptIDProofType.Location = new System.Drawing.Point(83, 211);
			this.uOptIDProofType.Name = "uOptIDProofType";
			this.uOptIDProofType.Size = new System.Drawing.Size(284, 17);
			this.uOptIDProofType.TabIndex = 78;
			

			this.ultraLabel171.AutoSize = true;
			this.ultraLabel171.Location = new System.Drawing.Point(7, 134);
			this.ultraLabel171.Name = "ultraLabel171";
			this.ultraLabel171.Size = new System.Drawing.Size(249, 16);
			this.ultraLabel171.TabIndex = 0;
			this.ultraLabel171.Text = "Signature of representative added on Page 1";

			this.ultraLabel168.AutoSize = true;
			this.ultraLabel168.Location = new System.Drawing.Point(7, 68);
			this.ultraLabel168.Name = "ultraLabel168";
			this.ultraLabel168.Size = new System.Drawing.Size(211, 16);
			this.ultraLabel168.TabIndex = 0;
			this.ultraLabel168.Text = "2 Mandatory ﬁelds on Page 3 ﬁlled up";

			this.ultraLabel118.AutoSize = true;
			this.ultraLabel118.Location = new System.Drawing.Point(437, 119);
			this.ultraLabel118.Name = "ultraLabel118";
			this.ultraLabel118.Size = new System.Drawing.Size(116, 16);
			this.ultraLabel118.TabIndex = 0;
			this.ultraLabel118.Text = "Signed and stamped";

			this.ultraLabel123.AutoSize = true;
			this.ultraLabel123.Location = new System.Drawing.Point(438, 229);
			this.ultraLabel123.Name = "ultraLabel123";
			this.ultraLabel123.Size = new System.Drawing.Size(116, 16);
			this.ultraLabel123.TabIndex = 0;
			this.ultraLabel123.Text = "Signed and stamped";

			this.ultraLabel130.AutoSize = true;
			this.ultraLabel130.Location = new System.Drawing.Point(436, 335);
			this.ultraLabel130.Name = "ultraLabel130";
			this.ultraLabel130.Size = new System.Drawing.Size(116, 16);
			this.ultraLabel130.TabIndex = 0;
			this.ultraLabel130.Text = "Signed and stamped";

			this.ultraLabel113.AutoSize = true;
			this.ultraLabel113.Location = new System.Drawing.Point(23, 287);
			this.ultraLabel113.Name = "ultraLabel113";
			this.ultraLabel113.Size = new System.Drawing.Size(116, 16);
			this.ultraLabel113.TabIndex = 0;
			this.ultraLabel113.Text = "Signed and stamped";

			this.ultraLabel122.AutoSize = true;
			this.ultraLabel122.Location = new System.Drawing.Point(438, 180);
			this.ultraLabel122.Name = "ultraLabel122";
			this.ultraLabel122.Size = new System.Drawing.Size(42, 16);
			this.ultraLabel122.TabIndex = 0;
			this.ultraLabel122.Text = "Upload";

			this.ultraLabel117.AutoSize = true;
			this.ultraLabel117.Location = new System.Drawing.Point(437, 48);
			this.ultraLabel117.Name = "ultraLabel117";
			this.ultraLabel117.Size = new System.Drawing.Size(42, 16);
			this.ultraLabel117.TabIndex = 0;
			this.ultraLabel117.Text = "Upload";

			this.ultraLabel179.AutoSize = true;
			this.ultraLabel179.Location = new System.Drawing.Point(23, 346);
			this.ultraLabel179.Name = "ultraLabel179";
			this.ultraLabel179.Size = new System.Drawing.Size(42, 16);
			this.ultraLabel179.TabIndex = 0;
			this.ultraLabel179.Text = "Upload";

			this.ultraLabel129.AutoSize = true;
			this.ultraLabel129.Location = new System.Drawing.Point(437, 286);
			this.ultraLabel129.Name = "ultraLabel129";
			this.ultraLabel129.Size = new System.Drawing.Size(42, 16);
			this.ultraLabel129.TabIndex = 0;
			this.ultraLabel129.Text = "Upload";

			this.ultraLabel114.AutoSize = true;
			this.ultraLabel114.Location = new System.Drawing.Point(23, 235);
			this.ultraLabel114.Name = "ultraLabel114";
			this.ultraLabel114.Size = new System.Drawing.Size(42, 16);
			this.ultraLabel114.TabIndex = 0;
			this.ultraLabel114.Text = "Upload";

			this.ultraLabel170.AutoSize = true;
			this.ultraLabel170.Location = new System.Drawing.Point(7, 112);
			this.ultraLabel170.Name = "ultraLabel170";
			this.ultraLabel170.Size = new System.Drawing.Size(211, 16);
			this.ultraLabel170.TabIndex = 0;
			this.ultraLabel170.Text = "4 Mandatory ﬁelds on Page 6 ﬁlled up";

			this.ultraLabel167.AutoSize = true;
			this.ultraLabel167.Location = new System.Drawing.Point(7, 46);
			this.ultraLabel167.Name = "ultraLabel167";
			this.ultraLabel167.Size = new System.Drawing.Size(211, 16);
			this.ultraLabel167.TabIndex = 0;
			this.ultraLabel167.Text = "4 Mandatory ﬁelds on Page 2 ﬁlled up";

			this.ultraLabel119.AutoSize = true;
			this.ultraLabel119.Location = new System.Drawing.Point(437, 97);
			this.ultraLabel119.Name = "ultraLabel119";
			this.ultraLabel119.Size = new System.Drawing.Size(284, 16);
			this.ultraLabel119.TabIndex = 0;
			this.ultraLabel119.Text = "Address on address proof tallies with PAN / License";

			this.ultraLabel169.AutoSize = true;
			this.ultraLabel169.Location = new System.Drawing.Point(7, 90);
			this.ultraLabel169.Name = "ultraLabel169";
			this.ultraLabel169.Size = new System.Drawing.Size(211, 16);
			this.ultraLabel169.TabIndex = 0;
			this.ultraLabel169.Text = "6 Mandatory ﬁelds on Page 4 ﬁlled up";

			this.ultraLabel166.AutoSize = true;
			this.ultraLabel166.Location = new System.Drawing.Point(7, 24);
			this.ultraLabel166.Name = "ultraLabel166";
			this.ultraLabel166.Size = new System.Drawing.Size(217, 16);
			this.ultraLabel166.TabIndex = 0;
			this.ultraLabel166.Text = "14 Mandatory ﬁelds on Page 1 ﬁlled up";

			this.ultraLabel116.AutoSize = true;
			this.ultraLabel116.Location = new System.Drawing.Point(437, 75);
			this.ultraLabel116.Name = "ultraLabel116";
			this.ultraLabel116.Size = new System.Drawing.Size(243, 16);
			this.ultraLabel116.TabIndex = 0;
			this.ultraLabel116.Text = "Name on address proof tallies with ID Proof";

			this.ultraLabel121.AutoSize = true;
			this.ultraLabel121.Location = new System.Drawing.Point(438, 205);
			this.ultraLabel121.Name = "ultraLabel121";
			this.ultraLabel121.Size = new System.Drawing.Size(191, 16);
			this.ultraLabel121.TabIndex = 0;
			this.ultraLabel121.Text = "Name on PAN tallies with ID proof";

			this.ultraLabel128.AutoSize = true;
			this.ultraLabel128.Location = new System.Drawing.Point(436, 311);
			this.ultraLabel128.Name = "ultraLabel128";
			this.ultraLabel128.Size = new System.Drawing.Size(223, 16);
			this.ultraLabel128.TabIndex = 0;
			this.ultraLabel128.Text = "Name on Certiﬁcate tallies with ID Proof";

			this.ultraLabel112.AutoSize = true;
			this.ultraLabel112.Location = new System.Drawing.Point(23, 263);
			this.ultraLabel112.Name = "ultraLabel112";
			this.ultraLabel112.Size = new System.Drawing.Size(191, 16);
			this.ultraLabel112.TabIndex = 0;
			this.ultraLabel112.Text = "Name on ID proof tallies with PAN";

			this.ultraLabel115.AutoSize = true;
			this.ultraLabel115.Location = new System.Drawing.Point(420, 24);
			this.ultraLabel115.Name = "ultraLabel115";
			this.ultraLabel115.Size = new System.Drawing.Size(164, 16);
			this.ultraLabel115.TabIndex = 0;
			this.ultraLabel115.Text = "Signed copy of Address Proof";

			this.ultraLabel120.AutoSize = true;
			this.ultraLabel120.Location = new System.Drawing.Point(420, 156);
			this.ultraLabel120.Name = "ultraLabel120";
			this.ultraLabel120.Size = new System.Drawing.Size(111, 16);
			this.ultraLabel120.TabIndex = 0;
			this.ultraLabel120.Text = "Signed copy of PAN";

			this.ultraLabel178.AutoSize = true;
			this.ultraLabel178.Location = new System.Drawing.Point(6, 320);
			this.ultraLabel178.Name = "ultraLabel178";
			this.ultraLabel178.Size = new System.Drawing.Size(131, 16);
			this.ultraLabel178.TabIndex = 0;
			this.ultraLabel178.Text = "Renewal Seeds License";

			this.ultraLabel127.AutoSize = true;
			this.ultraLabel127.Location = new System.Drawing.Point(419, 263);
			this.ultraLabel127.Name = "ultraLabel127";
			this.ultraLabel127.Size = new System.Drawing.Size(248, 16);
			this.ultraLabel127.TabIndex = 0;
			this.ultraLabel127.Text = "Signed copy of GST Certiﬁcate (if applicable)";

			this.ultraLabel111.AutoSize = true;
			this.ultraLabel111.Location = new System.Drawing.Point(6, 211);
			this.ultraLabel111.Name = "ultraLabel111";
			this.ultraLabel111.Size = new System.Drawing.Size(50, 16);
			this.ultraLabel111.TabIndex = 0;
			this.ultraLabel111.Text = "ID Proof";

			this.ultraLabel110.Appearance = appearance144;
			this.ultraLabel110.Appearance.TextHAlignAsString = "Center";
			this.ultraLabel110.Dock = System.Windows.Forms.DockStyle.Top;
			this.ultraLabel110.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.ultraLabel110.Location = new System.Drawing.Point(0, 0);
			this.ultraLabel110.Name = "ultraLabel110";
			this.ultraLabel110.Size = new System.Drawing.Size(1012, 20);
			this.ultraLabel110.TabIndex = 4;
			this.ultraLabel110.Text = "For Internal Use";

			

			ultraTabPageControl11.Controls.Add(ultraGroupBox19);
			ultraTabPageControl11.Location = new System.Drawing.Point(-10000, -10000);
			ultraTabPageControl11.Name = "ultraTabPageControl11";
			ultraTabPageControl11.Size = new System.Drawing.Size(1012, 470);

			ultraGroupBox19.Controls.Add(this.uTxtRequesterJustification);
			ultraGroupBox19.Controls.Add(this.ultraLabel184);
			ultraGroupBox19.Controls.Add(this.uTxtFullFormFile);
			ultraGroupBox19.Controls.Add(this.ultraLabel183);
			ultraGroupBox19.Controls.Add(this.ultraLabel176);
			ultraGroupBox19.Controls.Add(this.uTxtBankNameOfBlankCheque);
			ultraGroupBox19.Controls.Add(this.ultraLabel182);
			ultraGroupBox19.Controls.Add(this.ultraLabel172);
			ultraGroupBox19.Controls.Add(this.uTxtSeedLicenseFile);
			ultraGroupBox19.Controls.Add(this.uOptSeedLicenseSignedAndStamped);
			ultraGroupBox19.Controls.Add(this.uOptSeedLicenseRenewalAppCollected);
			ultraGroupBox19.Controls.Add(this.uOptIsSeedLicenseValidFromDate);
			ultraGroupBox19.Controls.Add(this.uOptSeedLicenseTalliesWithIDProof);
			ultraGroupBox19.Controls.Add(this.ultraLabel138);
			ultraGroupBox19.Controls.Add(this.ultraLabel136);
			ultraGroupBox19.Controls.Add(this.ultraLabel135);
			ultraGroupBox19.Controls.Add(this.ultraLabel137);
			ultraGroupBox19.Controls.Add(this.ultraLabel134);
			ultraGroupBox19.Controls.Add(this.ultraLabel133);
			ultraGroupBox19.Controls.Add(this.uTxtRequiredCreditLimit);
			ultraGroupBox19.Controls.Add(this.uTxtNearestDistributorsDistance);
			ultraGroupBox19.Controls.Add(this.uTxtProposedBusinessVolume);
			ultraGroupBox19.Controls.Add(this.uTxtNearestDistributorsName);
			ultraGroupBox19.Controls.Add(this.uTxtSecurityDepositeAmount);
			ultraGroupBox19.Controls.Add(this.ultraLabel132);
			ultraGroupBox19.Controls.Add(this.ultraLabel151);
			ultraGroupBox19.Controls.Add(this.ultraLabel160);
			ultraGroupBox19.Controls.Add(this.ultraLabel142);
			ultraGroupBox19.Controls.Add(this.uTxtBlankChequeFile);
			ultraGroupBox19.Controls.Add(this.uTxtBankStatementFile);
			ultraGroupBox19.Controls.Add(this.uOptExistingNetworkEffect);
			ultraGroupBox19.Controls.Add(this.uOptExistingDistributorOfSELRADEX);
			ultraGroupBox19.Controls.Add(this.uOptSecurityDepositeCollected);
			ultraGroupBox19.Controls.Add(this.uOptBlankChequeIsNoCrossed);
			ultraGroupBox19.Controls.Add(this.uOptBlankChequeContainsNoDate);
			ultraGroupBox19.Controls.Add(this.uOptBankStatementSignedAndStamped);
			ultraGroupBox19.Controls.Add(this.uOptBlankChequeValidSignature);
			ultraGroupBox19.Controls.Add(this.uOptBankStatementSignificantTransaction);
			ultraGroupBox19.Controls.Add(this.uOptBlankChequeNonCooperativeBank);
			ultraGroupBox19.Controls.Add(this.uOptBankStatementForLast3Months);
			ultraGroupBox19.Controls.Add(this.uOptBlankCheque3Leaf);
		}
	}
}
