namespace CMS
{
      public partial class DistributorInformationViewForm : BaseForm
      {
            private void InitializeComponentPart8()
            {
                  Infragistics.Win.ValueListItem valueListItem40 = new Infragistics.Win.ValueListItem();
                  Infragistics.Win.ValueListItem valueListItem41 = new Infragistics.Win.ValueListItem();
                  Infragistics.Win.ValueListItem valueListItem42 = new Infragistics.Win.ValueListItem();
                  Infragistics.Win.ValueListItem valueListItem43 = new Infragistics.Win.ValueListItem();
                  Infragistics.Win.UltraWinEditors.EditorButton editorButton87 = new Infragistics.Win.UltraWinEditors.EditorButton("Browse");
                  Infragistics.Win.Appearance appearance1 = new Infragistics.Win.Appearance();
                  Infragistics.Win.UltraWinEditors.EditorButton editorButton88 = new Infragistics.Win.UltraWinEditors.EditorButton("Remove");
                  Infragistics.Win.Appearance appearance2 = new Infragistics.Win.Appearance();
                  Infragistics.Win.UltraWinEditors.EditorButton editorButton89 = new Infragistics.Win.UltraWinEditors.EditorButton("Browse");
                  Infragistics.Win.Appearance appearance3 = new Infragistics.Win.Appearance();
                  Infragistics.Win.UltraWinEditors.EditorButton editorButton90 = new Infragistics.Win.UltraWinEditors.EditorButton("Remove");
                  Infragistics.Win.Appearance appearance4 = new Infragistics.Win.Appearance();
                  Infragistics.Win.UltraWinEditors.EditorButton editorButton91 = new Infragistics.Win.UltraWinEditors.EditorButton("Browse");
                  Infragistics.Win.Appearance appearance5 = new Infragistics.Win.Appearance();
                  Infragistics.Win.UltraWinEditors.EditorButton editorButton92 = new Infragistics.Win.UltraWinEditors.EditorButton("Remove");
                  Infragistics.Win.Appearance appearance6 = new Infragistics.Win.Appearance();
                  Infragistics.Win.UltraWinEditors.EditorButton editorButton93 = new Infragistics.Win.UltraWinEditors.EditorButton("Browse");
                  Infragistics.Win.Appearance appearance7 = new Infragistics.Win.Appearance();
                  Infragistics.Win.UltraWinEditors.EditorButton editorButton94 = new Infragistics.Win.UltraWinEditors.EditorButton("Remove");
                  Infragistics.Win.Appearance appearance8 = new Infragistics.Win.Appearance();
                  Infragistics.Win.UltraWinEditors.EditorButton editorButton95 = new Infragistics.Win.UltraWinEditors.EditorButton("Browse");
                  Infragistics.Win.Appearance appearance9 = new Infragistics.Win.Appearance();
                  Infragistics.Win.UltraWinEditors.EditorButton editorButton96 = new Infragistics.Win.UltraWinEditors.EditorButton("Remove");
                  Infragistics.Win.Appearance appearance10 = new Infragistics.Win.Appearance();
                  Infragistics.Win.UltraWinEditors.EditorButton editorButton97 = new Infragistics.Win.UltraWinEditors.EditorButton("Browse");
                  Infragistics.Win.Appearance appearance11 = new Infragistics.Win.Appearance();
                  Infragistics.Win.UltraWinEditors.EditorButton editorButton98 = new Infragistics.Win.UltraWinEditors.EditorButton("Remove");
                  Infragistics.Win.Appearance appearance12 = new Infragistics.Win.Appearance();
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
                  Infragistics.Win.Appearance appearance13 = new Infragistics.Win.Appearance();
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
                  this.ultraGroupBox18.Controls.Add(this.uOptIDProofSignedAndStamped);
                  this.ultraGroupBox18.Controls.Add(this.uOptIDProofTalliesWIthPAN);
                  this.ultraGroupBox18.Controls.Add(this.uOptAddressProofType);
                  this.ultraGroupBox18.Controls.Add(this.uOptIDProofType);
                  this.ultraGroupBox18.Controls.Add(this.ultraLabel171);
                  this.ultraGroupBox18.Controls.Add(this.ultraLabel168);
                  this.ultraGroupBox18.Controls.Add(this.ultraLabel118);
                  this.ultraGroupBox18.Controls.Add(this.ultraLabel123);
                  this.ultraGroupBox18.Controls.Add(this.ultraLabel130);
                  this.ultraGroupBox18.Controls.Add(this.ultraLabel113);
                  this.ultraGroupBox18.Controls.Add(this.ultraLabel122);
                  this.ultraGroupBox18.Controls.Add(this.ultraLabel117);
                  this.ultraGroupBox18.Controls.Add(this.ultraLabel179);
                  this.ultraGroupBox18.Controls.Add(this.ultraLabel129);
                  this.ultraGroupBox18.Controls.Add(this.ultraLabel114);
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
                  this.ultraGroupBox18.Controls.Add(this.ultraLabel178);
                  this.ultraGroupBox18.Controls.Add(this.ultraLabel127);
                  this.ultraGroupBox18.Controls.Add(this.ultraLabel111);
                  this.ultraGroupBox18.Location = new System.Drawing.Point(4, 32);
                  this.ultraGroupBox18.Name = "ultraGroupBox18";
                  this.ultraGroupBox18.Size = new System.Drawing.Size(866, 382);
                  this.ultraGroupBox18.TabIndex = 5;
                  this.ultraGroupBox18.Text = "Checklist for Sales Team Member Opening Distributorship (1/2)";
                  // 
                  // ultraLabel177
                  // 
                  this.ultraLabel177.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid;
                  this.ultraLabel177.Location = new System.Drawing.Point(7, 309);
                  this.ultraLabel177.Name = "ultraLabel177";
                  this.ultraLabel177.Size = new System.Drawing.Size(399, 2);
                  this.ultraLabel177.TabIndex = 87;
                  // 
                  // uOptRepresentativeSignatureOnPage6
                  // 
                  this.uOptRepresentativeSignatureOnPage6.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
                  valueListItem40.DataValue = "Yes";
                  valueListItem40.DisplayText = "Yes";
                  valueListItem41.DataValue = "No";
                  valueListItem41.DisplayText = "No";
                  this.uOptRepresentativeSignatureOnPage6.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem40,
            valueListItem41});
                  this.uOptRepresentativeSignatureOnPage6.ItemSpacingHorizontal = 10;
                  this.uOptRepresentativeSignatureOnPage6.Location = new System.Drawing.Point(303, 176);
                  this.uOptRepresentativeSignatureOnPage6.Name = "uOptRepresentativeSignatureOnPage6";
                  this.uOptRepresentativeSignatureOnPage6.Size = new System.Drawing.Size(90, 17);
                  this.uOptRepresentativeSignatureOnPage6.TabIndex = 85;
                  // 
                  // uOptRepresentativePhotographOnPage1
                  // 
                  this.uOptRepresentativePhotographOnPage1.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
                  valueListItem42.DataValue = "Yes";
                  valueListItem42.DisplayText = "Yes";
                  valueListItem43.DataValue = "No";
                  valueListItem43.DisplayText = "No";
                  this.uOptRepresentativePhotographOnPage1.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem42,
            valueListItem43});
                  this.uOptRepresentativePhotographOnPage1.ItemSpacingHorizontal = 10;
                  this.uOptRepresentativePhotographOnPage1.Location = new System.Drawing.Point(303, 153);
                  this.uOptRepresentativePhotographOnPage1.Name = "uOptRepresentativePhotographOnPage1";
                  this.uOptRepresentativePhotographOnPage1.Size = new System.Drawing.Size(90, 17);
                  this.uOptRepresentativePhotographOnPage1.TabIndex = 86;
                  // 
                  // ultraLabel124
                  // 
                  this.ultraLabel124.AutoSize = true;
                  this.ultraLabel124.Location = new System.Drawing.Point(7, 176);
                  this.ultraLabel124.Name = "ultraLabel124";
                  this.ultraLabel124.Size = new System.Drawing.Size(249, 16);
                  this.ultraLabel124.TabIndex = 83;
                  this.ultraLabel124.Text = "Signature of representative added on Page 6";
                  // 
                  // ultraLabel173
                  // 
                  this.ultraLabel173.AutoSize = true;
                  this.ultraLabel173.Location = new System.Drawing.Point(7, 154);
                  this.ultraLabel173.Name = "ultraLabel173";
                  this.ultraLabel173.Size = new System.Drawing.Size(262, 16);
                  this.ultraLabel173.TabIndex = 84;
                  this.ultraLabel173.Text = "Photograph of representative afﬁxed on Page 1";
                  // 
                  // ultraLabel144
                  // 
                  this.ultraLabel144.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid;
                  this.ultraLabel144.Location = new System.Drawing.Point(419, 148);
                  this.ultraLabel144.Name = "ultraLabel144";
                  this.ultraLabel144.Size = new System.Drawing.Size(435, 2);
                  this.ultraLabel144.TabIndex = 82;
                  // 
                  // ultraLabel126
                  // 
                  this.ultraLabel126.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid;
                  this.ultraLabel126.Location = new System.Drawing.Point(412, 22);
                  this.ultraLabel126.Name = "ultraLabel126";
                  this.ultraLabel126.Size = new System.Drawing.Size(2, 350);
                  this.ultraLabel126.TabIndex = 81;
                  // 
                  // ultraLabel125
                  // 
                  this.ultraLabel125.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid;
                  this.ultraLabel125.Location = new System.Drawing.Point(7, 201);
                  this.ultraLabel125.Name = "ultraLabel125";
                  this.ultraLabel125.Size = new System.Drawing.Size(399, 2);
                  this.ultraLabel125.TabIndex = 80;
                  // 
                  // ultraLabel131
                  // 
                  this.ultraLabel131.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid;
                  this.ultraLabel131.Location = new System.Drawing.Point(419, 255);
                  this.ultraLabel131.Name = "ultraLabel131";
                  this.ultraLabel131.Size = new System.Drawing.Size(435, 2);
                  this.ultraLabel131.TabIndex = 80;
                  // 
                  // uTxtPANFile
                  // 
                  appearance1.Image = global::CMS.Properties.Resources.open_folder;
                  editorButton87.Appearance = appearance1;
                  editorButton87.Key = "Browse";
                  appearance2.Image = global::CMS.Properties.Resources.Reject;
                  editorButton88.Appearance = appearance2;
                  editorButton88.Key = "Remove";
                  this.uTxtPANFile.ButtonsRight.Add(editorButton87);
                  this.uTxtPANFile.ButtonsRight.Add(editorButton88);
                  this.uTxtPANFile.Location = new System.Drawing.Point(488, 176);
                  this.uTxtPANFile.Name = "uTxtPANFile";
                  this.uTxtPANFile.ReadOnly = true;
                  this.uTxtPANFile.Size = new System.Drawing.Size(295, 23);
                  this.uTxtPANFile.TabIndex = 79;
                  this.uTxtPANFile.Tag = "PAN";
                  this.uTxtPANFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);
                  // 
                  // uTxtAddressProofFile
                  // 
                  appearance3.Image = global::CMS.Properties.Resources.open_folder;
                  editorButton89.Appearance = appearance3;
                  editorButton89.Key = "Browse";
                  appearance4.Image = global::CMS.Properties.Resources.Reject;
                  editorButton90.Appearance = appearance4;
                  editorButton90.Key = "Remove";
                  this.uTxtAddressProofFile.ButtonsRight.Add(editorButton89);
                  this.uTxtAddressProofFile.ButtonsRight.Add(editorButton90);
                  this.uTxtAddressProofFile.Location = new System.Drawing.Point(487, 44);
                  this.uTxtAddressProofFile.Name = "uTxtAddressProofFile";
                  this.uTxtAddressProofFile.ReadOnly = true;
                  this.uTxtAddressProofFile.Size = new System.Drawing.Size(295, 23);
                  this.uTxtAddressProofFile.TabIndex = 79;
                  this.uTxtAddressProofFile.Tag = "ADDRESS_PROOF";
                  this.uTxtAddressProofFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);
                  // 
                  // uTxtGSTCertificateFile
                  // 
                  appearance5.Image = global::CMS.Properties.Resources.open_folder;
                  editorButton91.Appearance = appearance5;
                  editorButton91.Key = "Browse";
                  appearance6.Image = global::CMS.Properties.Resources.Reject;
                  editorButton92.Appearance = appearance6;
                  editorButton92.Key = "Remove";
                  this.uTxtGSTCertificateFile.ButtonsRight.Add(editorButton91);
                  this.uTxtGSTCertificateFile.ButtonsRight.Add(editorButton92);
                  this.uTxtGSTCertificateFile.Location = new System.Drawing.Point(485, 283);
                  this.uTxtGSTCertificateFile.Name = "uTxtGSTCertificateFile";
                  this.uTxtGSTCertificateFile.ReadOnly = true;
                  this.uTxtGSTCertificateFile.Size = new System.Drawing.Size(295, 23);
                  this.uTxtGSTCertificateFile.TabIndex = 79;
                  this.uTxtGSTCertificateFile.Tag = "GST_CERTIFICATE";
                  this.uTxtGSTCertificateFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);
                  // 
                  // uTxtSeedsLicenseRenewalFile
                  // 
                  appearance7.Image = global::CMS.Properties.Resources.open_folder;
                  editorButton93.Appearance = appearance7;
                  editorButton93.Key = "Browse";
                  appearance8.Image = global::CMS.Properties.Resources.Reject;
                  editorButton94.Appearance = appearance8;
                  editorButton94.Key = "Remove";
                  this.uTxtSeedsLicenseRenewalFile.ButtonsRight.Add(editorButton93);
                  this.uTxtSeedsLicenseRenewalFile.ButtonsRight.Add(editorButton94);
                  this.uTxtSeedsLicenseRenewalFile.Location = new System.Drawing.Point(72, 342);
                  this.uTxtSeedsLicenseRenewalFile.Name = "uTxtSeedsLicenseRenewalFile";
                  this.uTxtSeedsLicenseRenewalFile.ReadOnly = true;
                  this.uTxtSeedsLicenseRenewalFile.Size = new System.Drawing.Size(295, 23);
                  this.uTxtSeedsLicenseRenewalFile.TabIndex = 79;
                  this.uTxtSeedsLicenseRenewalFile.Tag = "SEEDS_LICENSE_RENEWAL";
                  this.uTxtSeedsLicenseRenewalFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);
                  // 
                  // uTxtIDProofFile
                  // 
                  appearance9.Image = global::CMS.Properties.Resources.open_folder;
                  editorButton95.Appearance = appearance9;
                  editorButton95.Key = "Browse";
                  appearance10.Image = global::CMS.Properties.Resources.Reject;
                  editorButton96.Appearance = appearance10;
                  editorButton96.Key = "Remove";
                  this.uTxtIDProofFile.ButtonsRight.Add(editorButton95);
                  this.uTxtIDProofFile.ButtonsRight.Add(editorButton96);
                  this.uTxtIDProofFile.Location = new System.Drawing.Point(72, 231);
                  this.uTxtIDProofFile.Name = "uTxtIDProofFile";
                  this.uTxtIDProofFile.ReadOnly = true;
                  this.uTxtIDProofFile.Size = new System.Drawing.Size(295, 23);
                  this.uTxtIDProofFile.TabIndex = 79;
                  this.uTxtIDProofFile.Tag = "ID_PROOF";
                  this.uTxtIDProofFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);
                  // 
                  // uOptPANSignedAndStamped
                  // 
                  this.uOptPANSignedAndStamped.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
                  valueListItem44.DataValue = "Yes";
                  valueListItem44.DisplayText = "Yes";
                  valueListItem45.DataValue = "No";
                  valueListItem45.DisplayText = "No";
                  this.uOptPANSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem44,
            valueListItem45});
                  this.uOptPANSignedAndStamped.ItemSpacingHorizontal = 10;
                  this.uOptPANSignedAndStamped.Location = new System.Drawing.Point(748, 229);
                  this.uOptPANSignedAndStamped.Name = "uOptPANSignedAndStamped";
                  this.uOptPANSignedAndStamped.Size = new System.Drawing.Size(90, 17);
                  this.uOptPANSignedAndStamped.TabIndex = 78;
                  // 
                  // uOptGSTCertificateSignedAndStamped
                  // 
                  this.uOptGSTCertificateSignedAndStamped.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
                  valueListItem46.DataValue = "Yes";
                  valueListItem46.DisplayText = "Yes";
                  valueListItem47.DataValue = "No";
                  valueListItem47.DisplayText = "No";
                  this.uOptGSTCertificateSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem46,
            valueListItem47});
                  this.uOptGSTCertificateSignedAndStamped.ItemSpacingHorizontal = 10;
                  this.uOptGSTCertificateSignedAndStamped.Location = new System.Drawing.Point(748, 336);
                  this.uOptGSTCertificateSignedAndStamped.Name = "uOptGSTCertificateSignedAndStamped";
                  this.uOptGSTCertificateSignedAndStamped.Size = new System.Drawing.Size(90, 17);
                  this.uOptGSTCertificateSignedAndStamped.TabIndex = 78;
                  // 
                  // uOptRepresentativeSignatureOnPage1
                  // 
                  this.uOptRepresentativeSignatureOnPage1.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
                  valueListItem48.DataValue = "Yes";
                  valueListItem48.DisplayText = "Yes";
                  valueListItem49.DataValue = "No";
                  valueListItem49.DisplayText = "No";
                  this.uOptRepresentativeSignatureOnPage1.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem48,
            valueListItem49});
                  this.uOptRepresentativeSignatureOnPage1.ItemSpacingHorizontal = 10;
                  this.uOptRepresentativeSignatureOnPage1.Location = new System.Drawing.Point(303, 134);
                  this.uOptRepresentativeSignatureOnPage1.Name = "uOptRepresentativeSignatureOnPage1";
                  this.uOptRepresentativeSignatureOnPage1.Size = new System.Drawing.Size(90, 17);
                  this.uOptRepresentativeSignatureOnPage1.TabIndex = 78;
                  // 
                  // uOptFilledupPage3MandetoryFields
                  // 
                  this.uOptFilledupPage3MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
                  valueListItem50.DataValue = "Yes";
                  valueListItem50.DisplayText = "Yes";
                  valueListItem51.DataValue = "No";
                  valueListItem51.DisplayText = "No";
                  this.uOptFilledupPage3MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem50,
            valueListItem51});
                  this.uOptFilledupPage3MandetoryFields.ItemSpacingHorizontal = 10;
                  this.uOptFilledupPage3MandetoryFields.Location = new System.Drawing.Point(303, 68);
                  this.uOptFilledupPage3MandetoryFields.Name = "uOptFilledupPage3MandetoryFields";
                  this.uOptFilledupPage3MandetoryFields.Size = new System.Drawing.Size(90, 17);
                  this.uOptFilledupPage3MandetoryFields.TabIndex = 78;
                  // 
                  // uOptAddressProofSignedAndStamped
                  // 
                  this.uOptAddressProofSignedAndStamped.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
                  valueListItem52.DataValue = "Yes";
                  valueListItem52.DisplayText = "Yes";
                  valueListItem53.DataValue = "No";
                  valueListItem53.DisplayText = "No";
                  this.uOptAddressProofSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem52,
            valueListItem53});
                  this.uOptAddressProofSignedAndStamped.ItemSpacingHorizontal = 10;
                  this.uOptAddressProofSignedAndStamped.Location = new System.Drawing.Point(748, 119);
                  this.uOptAddressProofSignedAndStamped.Name = "uOptAddressProofSignedAndStamped";
                  this.uOptAddressProofSignedAndStamped.Size = new System.Drawing.Size(90, 17);
                  this.uOptAddressProofSignedAndStamped.TabIndex = 78;
                  // 
                  // uOptFilledupPage6MandetoryFields
                  // 
                  this.uOptFilledupPage6MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
                  valueListItem54.DataValue = "Yes";
                  valueListItem54.DisplayText = "Yes";
                  valueListItem55.DataValue = "No";
                  valueListItem55.DisplayText = "No";
                  this.uOptFilledupPage6MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem54,
            valueListItem55});
                  this.uOptFilledupPage6MandetoryFields.ItemSpacingHorizontal = 10;
                  this.uOptFilledupPage6MandetoryFields.Location = new System.Drawing.Point(303, 111);
                  this.uOptFilledupPage6MandetoryFields.Name = "uOptFilledupPage6MandetoryFields";
                  this.uOptFilledupPage6MandetoryFields.Size = new System.Drawing.Size(90, 17);
                  this.uOptFilledupPage6MandetoryFields.TabIndex = 78;
                  // 
                  // uOptFilledupPage2MandetoryFields
                  // 
                  this.uOptFilledupPage2MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
                  valueListItem56.DataValue = "Yes";
                  valueListItem56.DisplayText = "Yes";
                  valueListItem57.DataValue = "No";
                  valueListItem57.DisplayText = "No";
                  this.uOptFilledupPage2MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem56,
            valueListItem57});
                  this.uOptFilledupPage2MandetoryFields.ItemSpacingHorizontal = 10;
                  this.uOptFilledupPage2MandetoryFields.Location = new System.Drawing.Point(303, 45);
                  this.uOptFilledupPage2MandetoryFields.Name = "uOptFilledupPage2MandetoryFields";
                  this.uOptFilledupPage2MandetoryFields.Size = new System.Drawing.Size(90, 17);
                  this.uOptFilledupPage2MandetoryFields.TabIndex = 78;
                  // 
                  // uOptAddressProofTalliesWIthPAN
                  // 
                  this.uOptAddressProofTalliesWIthPAN.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
                  valueListItem58.DataValue = "Yes";
                  valueListItem58.DisplayText = "Yes";
                  valueListItem59.DataValue = "No";
                  valueListItem59.DisplayText = "No";
                  this.uOptAddressProofTalliesWIthPAN.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem58,
            valueListItem59});
                  this.uOptAddressProofTalliesWIthPAN.ItemSpacingHorizontal = 10;
                  this.uOptAddressProofTalliesWIthPAN.Location = new System.Drawing.Point(748, 96);
                  this.uOptAddressProofTalliesWIthPAN.Name = "uOptAddressProofTalliesWIthPAN";
                  this.uOptAddressProofTalliesWIthPAN.Size = new System.Drawing.Size(90, 17);
                  this.uOptAddressProofTalliesWIthPAN.TabIndex = 78;
                  // 
                  // uOptFilledupPage4MandetoryFields
                  // 
                  this.uOptFilledupPage4MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
                  valueListItem60.DataValue = "Yes";
                  valueListItem60.DisplayText = "Yes";
                  valueListItem61.DataValue = "No";
                  valueListItem61.DisplayText = "No";
                  this.uOptFilledupPage4MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem60,
            valueListItem61});
                  this.uOptFilledupPage4MandetoryFields.ItemSpacingHorizontal = 10;
                  this.uOptFilledupPage4MandetoryFields.Location = new System.Drawing.Point(303, 89);
                  this.uOptFilledupPage4MandetoryFields.Name = "uOptFilledupPage4MandetoryFields";
                  this.uOptFilledupPage4MandetoryFields.Size = new System.Drawing.Size(90, 17);
                  this.uOptFilledupPage4MandetoryFields.TabIndex = 78;
                  // 
                  // uOptFilledupPage1MandetoryFields
                  // 
                  this.uOptFilledupPage1MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
                  valueListItem62.DataValue = "Yes";
                  valueListItem62.DisplayText = "Yes";
                  valueListItem63.DataValue = "No";
                  valueListItem63.DisplayText = "No";
                  this.uOptFilledupPage1MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem62,
            valueListItem63});
                  this.uOptFilledupPage1MandetoryFields.ItemSpacingHorizontal = 10;
                  this.uOptFilledupPage1MandetoryFields.Location = new System.Drawing.Point(303, 23);
                  this.uOptFilledupPage1MandetoryFields.Name = "uOptFilledupPage1MandetoryFields";
                  this.uOptFilledupPage1MandetoryFields.Size = new System.Drawing.Size(90, 17);
                  this.uOptFilledupPage1MandetoryFields.TabIndex = 78;
                  // 
                  // uOptAddressProofTalliesWithIDProof
                  // 
                  this.uOptAddressProofTalliesWithIDProof.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
                  valueListItem64.DataValue = "Yes";
                  valueListItem64.DisplayText = "Yes";
                  valueListItem65.DataValue = "No";
                  valueListItem65.DisplayText = "No";
                  this.uOptAddressProofTalliesWithIDProof.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem64,
            valueListItem65});
                  this.uOptAddressProofTalliesWithIDProof.ItemSpacingHorizontal = 10;
                  this.uOptAddressProofTalliesWithIDProof.Location = new System.Drawing.Point(748, 74);
                  this.uOptAddressProofTalliesWithIDProof.Name = "uOptAddressProofTalliesWithIDProof";
                  this.uOptAddressProofTalliesWithIDProof.Size = new System.Drawing.Size(90, 17);
                  this.uOptAddressProofTalliesWithIDProof.TabIndex = 78;
                  // 
                  // uOptPANTalliesWithIDProof
                  // 
                  this.uOptPANTalliesWithIDProof.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
                  valueListItem66.DataValue = "Yes";
                  valueListItem66.DisplayText = "Yes";
                  valueListItem67.DataValue = "No";
                  valueListItem67.DisplayText = "No";
                  this.uOptPANTalliesWithIDProof.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem66,
            valueListItem67});
                  this.uOptPANTalliesWithIDProof.ItemSpacingHorizontal = 10;
                  this.uOptPANTalliesWithIDProof.Location = new System.Drawing.Point(748, 204);
                  this.uOptPANTalliesWithIDProof.Name = "uOptPANTalliesWithIDProof";
                  this.uOptPANTalliesWithIDProof.Size = new System.Drawing.Size(90, 17);
                  this.uOptPANTalliesWithIDProof.TabIndex = 78;
                  // 
                  // uOptGSTCertificateTalliesWithIDProof
                  // 
                  this.uOptGSTCertificateTalliesWithIDProof.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
                  valueListItem68.DataValue = "Yes";
                  valueListItem68.DisplayText = "Yes";
                  valueListItem69.DataValue = "No";
                  valueListItem69.DisplayText = "No";
                  this.uOptGSTCertificateTalliesWithIDProof.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem68,
            valueListItem69});
                  this.uOptGSTCertificateTalliesWithIDProof.ItemSpacingHorizontal = 10;
                  this.uOptGSTCertificateTalliesWithIDProof.Location = new System.Drawing.Point(748, 311);
                  this.uOptGSTCertificateTalliesWithIDProof.Name = "uOptGSTCertificateTalliesWithIDProof";
                  this.uOptGSTCertificateTalliesWithIDProof.Size = new System.Drawing.Size(90, 17);
                  this.uOptGSTCertificateTalliesWithIDProof.TabIndex = 78;
                  // 
                  // uOptIDProofSignedAndStamped
                  // 
                  this.uOptIDProofSignedAndStamped.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
                  valueListItem70.DataValue = "Yes";
                  valueListItem70.DisplayText = "Yes";
                  valueListItem71.DataValue = "No";
                  valueListItem71.DisplayText = "No";
                  this.uOptIDProofSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem70,
            valueListItem71});
                  this.uOptIDProofSignedAndStamped.ItemSpacingHorizontal = 10;
                  this.uOptIDProofSignedAndStamped.Location = new System.Drawing.Point(307, 287);
                  this.uOptIDProofSignedAndStamped.Name = "uOptIDProofSignedAndStamped";
                  this.uOptIDProofSignedAndStamped.Size = new System.Drawing.Size(90, 17);
                  this.uOptIDProofSignedAndStamped.TabIndex = 78;
                  // 
                  // uOptIDProofTalliesWIthPAN
                  // 
                  this.uOptIDProofTalliesWIthPAN.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
                  valueListItem72.DataValue = "Yes";
                  valueListItem72.DisplayText = "Yes";
                  valueListItem73.DataValue = "No";
                  valueListItem73.DisplayText = "No";
                  this.uOptIDProofTalliesWIthPAN.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem72,
            valueListItem73});
                  this.uOptIDProofTalliesWIthPAN.ItemSpacingHorizontal = 10;
                  this.uOptIDProofTalliesWIthPAN.Location = new System.Drawing.Point(307, 262);
                  this.uOptIDProofTalliesWIthPAN.Name = "uOptIDProofTalliesWIthPAN";
                  this.uOptIDProofTalliesWIthPAN.Size = new System.Drawing.Size(90, 17);
                  this.uOptIDProofTalliesWIthPAN.TabIndex = 78;
                  // 
                  // uOptAddressProofType
                  // 
                  this.uOptAddressProofType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
                  valueListItem74.DataValue = "Aadhar Card";
                  valueListItem74.DisplayText = "Aadhar Card";
                  valueListItem75.DataValue = "Passport";
                  valueListItem75.DisplayText = "Passport";
                  this.uOptAddressProofType.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem74,
            valueListItem75});
                  this.uOptAddressProofType.ItemSpacingHorizontal = 10;
                  this.uOptAddressProofType.Location = new System.Drawing.Point(605, 24);
                  this.uOptAddressProofType.Name = "uOptAddressProofType";
                  this.uOptAddressProofType.Size = new System.Drawing.Size(178, 17);
                  this.uOptAddressProofType.TabIndex = 78;
                  // 
                  // uOptIDProofType
                  // 
                  this.uOptIDProofType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
                  valueListItem76.DataValue = "Aadhar Card";
                  valueListItem76.DisplayText = "Aadhar Card";
                  valueListItem77.DataValue = "Passport";
                  valueListItem77.DisplayText = "Passport";
                  valueListItem78.DataValue = "Driving License";
                  valueListItem78.DisplayText = "Driving License";
                  this.uOptIDProofType.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem76,
            valueListItem77,
            valueListItem78});
                  this.uOptIDProofType.ItemSpacingHorizontal = 10;
                  this.uOptIDProofType.Location = new System.Drawing.Point(83, 211);
                  this.uOptIDProofType.Name = "uOptIDProofType";
                  this.uOptIDProofType.Size = new System.Drawing.Size(284, 17);
                  this.uOptIDProofType.TabIndex = 78;
                  // 
                  // ultraLabel171
                  // 
                  this.ultraLabel171.AutoSize = true;
                  this.ultraLabel171.Location = new System.Drawing.Point(7, 134);
                  this.ultraLabel171.Name = "ultraLabel171";
                  this.ultraLabel171.Size = new System.Drawing.Size(249, 16);
                  this.ultraLabel171.TabIndex = 0;
                  this.ultraLabel171.Text = "Signature of representative added on Page 1";
                  // 
                  // ultraLabel168
                  // 
                  this.ultraLabel168.AutoSize = true;
                  this.ultraLabel168.Location = new System.Drawing.Point(7, 68);
                  this.ultraLabel168.Name = "ultraLabel168";
                  this.ultraLabel168.Size = new System.Drawing.Size(211, 16);
                  this.ultraLabel168.TabIndex = 0;
                  this.ultraLabel168.Text = "2 Mandatory ﬁelds on Page 3 ﬁlled up";
                  // 
                  // ultraLabel118
                  // 
                  this.ultraLabel118.AutoSize = true;
                  this.ultraLabel118.Location = new System.Drawing.Point(437, 119);
                  this.ultraLabel118.Name = "ultraLabel118";
                  this.ultraLabel118.Size = new System.Drawing.Size(116, 16);
                  this.ultraLabel118.TabIndex = 0;
                  this.ultraLabel118.Text = "Signed and stamped";
                  // 
                  // ultraLabel123
                  // 
                  this.ultraLabel123.AutoSize = true;
                  this.ultraLabel123.Location = new System.Drawing.Point(438, 229);
                  this.ultraLabel123.Name = "ultraLabel123";
                  this.ultraLabel123.Size = new System.Drawing.Size(116, 16);
                  this.ultraLabel123.TabIndex = 0;
                  this.ultraLabel123.Text = "Signed and stamped";
                  // 
                  // ultraLabel130
                  // 
                  this.ultraLabel130.AutoSize = true;
                  this.ultraLabel130.Location = new System.Drawing.Point(436, 335);
                  this.ultraLabel130.Name = "ultraLabel130";
                  this.ultraLabel130.Size = new System.Drawing.Size(116, 16);
                  this.ultraLabel130.TabIndex = 0;
                  this.ultraLabel130.Text = "Signed and stamped";
                  // 
                  // ultraLabel113
                  // 
                  this.ultraLabel113.AutoSize = true;
                  this.ultraLabel113.Location = new System.Drawing.Point(23, 287);
                  this.ultraLabel113.Name = "ultraLabel113";
                  this.ultraLabel113.Size = new System.Drawing.Size(116, 16);
                  this.ultraLabel113.TabIndex = 0;
                  this.ultraLabel113.Text = "Signed and stamped";
                  // 
                  // ultraLabel122
                  // 
                  this.ultraLabel122.AutoSize = true;
                  this.ultraLabel122.Location = new System.Drawing.Point(438, 180);
                  this.ultraLabel122.Name = "ultraLabel122";
                  this.ultraLabel122.Size = new System.Drawing.Size(42, 16);
                  this.ultraLabel122.TabIndex = 0;
                  this.ultraLabel122.Text = "Upload";
                  // 
                  // ultraLabel117
                  // 
                  this.ultraLabel117.AutoSize = true;
                  this.ultraLabel117.Location = new System.Drawing.Point(437, 48);
                  this.ultraLabel117.Name = "ultraLabel117";
                  this.ultraLabel117.Size = new System.Drawing.Size(42, 16);
                  this.ultraLabel117.TabIndex = 0;
                  this.ultraLabel117.Text = "Upload";
                  // 
                  // ultraLabel179
                  // 
                  this.ultraLabel179.AutoSize = true;
                  this.ultraLabel179.Location = new System.Drawing.Point(23, 346);
                  this.ultraLabel179.Name = "ultraLabel179";
                  this.ultraLabel179.Size = new System.Drawing.Size(42, 16);
                  this.ultraLabel179.TabIndex = 0;
                  this.ultraLabel179.Text = "Upload";
                  // 
                  // ultraLabel129
                  // 
                  this.ultraLabel129.AutoSize = true;
                  this.ultraLabel129.Location = new System.Drawing.Point(437, 286);
                  this.ultraLabel129.Name = "ultraLabel129";
                  this.ultraLabel129.Size = new System.Drawing.Size(42, 16);
                  this.ultraLabel129.TabIndex = 0;
                  this.ultraLabel129.Text = "Upload";
                  // 
                  // ultraLabel114
                  // 
                  this.ultraLabel114.AutoSize = true;
                  this.ultraLabel114.Location = new System.Drawing.Point(23, 235);
                  this.ultraLabel114.Name = "ultraLabel114";
                  this.ultraLabel114.Size = new System.Drawing.Size(42, 16);
                  this.ultraLabel114.TabIndex = 0;
                  this.ultraLabel114.Text = "Upload";
                  // 
                  // ultraLabel170
                  // 
                  this.ultraLabel170.AutoSize = true;
                  this.ultraLabel170.Location = new System.Drawing.Point(7, 112);
                  this.ultraLabel170.Name = "ultraLabel170";
                  this.ultraLabel170.Size = new System.Drawing.Size(211, 16);
                  this.ultraLabel170.TabIndex = 0;
                  this.ultraLabel170.Text = "4 Mandatory ﬁelds on Page 6 ﬁlled up";
                  // 
                  // ultraLabel167
                  // 
                  this.ultraLabel167.AutoSize = true;
                  this.ultraLabel167.Location = new System.Drawing.Point(7, 46);
                  this.ultraLabel167.Name = "ultraLabel167";
                  this.ultraLabel167.Size = new System.Drawing.Size(211, 16);
                  this.ultraLabel167.TabIndex = 0;
                  this.ultraLabel167.Text = "4 Mandatory ﬁelds on Page 2 ﬁlled up";
                  // 
                  // ultraLabel119
                  // 
                  this.ultraLabel119.AutoSize = true;
                  this.ultraLabel119.Location = new System.Drawing.Point(437, 97);
                  this.ultraLabel119.Name = "ultraLabel119";
                  this.ultraLabel119.Size = new System.Drawing.Size(284, 16);
                  this.ultraLabel119.TabIndex = 0;
                  this.ultraLabel119.Text = "Address on address proof tallies with PAN / License";
                  // 
                  // ultraLabel169
                  // 
                  this.ultraLabel169.AutoSize = true;
                  this.ultraLabel169.Location = new System.Drawing.Point(7, 90);
                  this.ultraLabel169.Name = "ultraLabel169";
                  this.ultraLabel169.Size = new System.Drawing.Size(211, 16);
                  this.ultraLabel169.TabIndex = 0;
                  this.ultraLabel169.Text = "6 Mandatory ﬁelds on Page 4 ﬁlled up";
                  // 
                  // ultraLabel166
                  // 
                  this.ultraLabel166.AutoSize = true;
                  this.ultraLabel166.Location = new System.Drawing.Point(7, 24);
                  this.ultraLabel166.Name = "ultraLabel166";
                  this.ultraLabel166.Size = new System.Drawing.Size(217, 16);
                  this.ultraLabel166.TabIndex = 0;
                  this.ultraLabel166.Text = "14 Mandatory ﬁelds on Page 1 ﬁlled up";
                  // 
                  // ultraLabel116
                  // 
                  this.ultraLabel116.AutoSize = true;
                  this.ultraLabel116.Location = new System.Drawing.Point(437, 75);
                  this.ultraLabel116.Name = "ultraLabel116";
                  this.ultraLabel116.Size = new System.Drawing.Size(243, 16);
                  this.ultraLabel116.TabIndex = 0;
                  this.ultraLabel116.Text = "Name on address proof tallies with ID Proof";
                  // 
                  // ultraLabel121
                  // 
                  this.ultraLabel121.AutoSize = true;
                  this.ultraLabel121.Location = new System.Drawing.Point(438, 205);
                  this.ultraLabel121.Name = "ultraLabel121";
                  this.ultraLabel121.Size = new System.Drawing.Size(191, 16);
                  this.ultraLabel121.TabIndex = 0;
                  this.ultraLabel121.Text = "Name on PAN tallies with ID proof";
                  // 
                  // ultraLabel128
                  // 
                  this.ultraLabel128.AutoSize = true;
                  this.ultraLabel128.Location = new System.Drawing.Point(436, 311);
                  this.ultraLabel128.Name = "ultraLabel128";
                  this.ultraLabel128.Size = new System.Drawing.Size(223, 16);
                  this.ultraLabel128.TabIndex = 0;
                  this.ultraLabel128.Text = "Name on Certiﬁcate tallies with ID Proof";
                  // 
                  // ultraLabel112
                  // 
                  this.ultraLabel112.AutoSize = true;
                  this.ultraLabel112.Location = new System.Drawing.Point(23, 263);
                  this.ultraLabel112.Name = "ultraLabel112";
                  this.ultraLabel112.Size = new System.Drawing.Size(191, 16);
                  this.ultraLabel112.TabIndex = 0;
                  this.ultraLabel112.Text = "Name on ID proof tallies with PAN";
                  // 
                  // ultraLabel115
                  // 
                  this.ultraLabel115.AutoSize = true;
                  this.ultraLabel115.Location = new System.Drawing.Point(420, 24);
                  this.ultraLabel115.Name = "ultraLabel115";
                  this.ultraLabel115.Size = new System.Drawing.Size(164, 16);
                  this.ultraLabel115.TabIndex = 0;
                  this.ultraLabel115.Text = "Signed copy of Address Proof";
                  // 
                  // ultraLabel120
                  // 
                  this.ultraLabel120.AutoSize = true;
                  this.ultraLabel120.Location = new System.Drawing.Point(420, 156);
                  this.ultraLabel120.Name = "ultraLabel120";
                  this.ultraLabel120.Size = new System.Drawing.Size(111, 16);
                  this.ultraLabel120.TabIndex = 0;
                  this.ultraLabel120.Text = "Signed copy of PAN";
                  // 
                  // ultraLabel178
                  // 
                  this.ultraLabel178.AutoSize = true;
                  this.ultraLabel178.Location = new System.Drawing.Point(6, 320);
                  this.ultraLabel178.Name = "ultraLabel178";
                  this.ultraLabel178.Size = new System.Drawing.Size(131, 16);
                  this.ultraLabel178.TabIndex = 0;
                  this.ultraLabel178.Text = "Renewal Seeds License";
                  // 
                  // ultraLabel127
                  // 
                  this.ultraLabel127.AutoSize = true;
                  this.ultraLabel127.Location = new System.Drawing.Point(419, 263);
                  this.ultraLabel127.Name = "ultraLabel127";
                  this.ultraLabel127.Size = new System.Drawing.Size(248, 16);
                  this.ultraLabel127.TabIndex = 0;
                  this.ultraLabel127.Text = "Signed copy of GST Certiﬁcate (if applicable)";
                  // 
                  // ultraLabel111
                  // 
                  this.ultraLabel111.AutoSize = true;
                  this.ultraLabel111.Location = new System.Drawing.Point(6, 211);
                  this.ultraLabel111.Name = "ultraLabel111";
                  this.ultraLabel111.Size = new System.Drawing.Size(50, 16);
                  this.ultraLabel111.TabIndex = 0;
                  this.ultraLabel111.Text = "ID Proof";
                  // 
                  // ultraLabel110
                  // 
                  appearance13.TextHAlignAs = Infragistics.Win.HAlign.Center;
                  this.ultraLabel110.Appearance = appearance13;
                  this.ultraLabel110.Dock = System.Windows.Forms.DockStyle.Top;
                  this.ultraLabel110.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
                  this.ultraLabel110.Location = new System.Drawing.Point(0, 0);
                  this.ultraLabel110.Name = "ultraLabel110";
                  this.ultraLabel110.Size = new System.Drawing.Size(1012, 20);
                  this.ultraLabel110.TabIndex = 4;
                  this.ultraLabel110.Text = "For Internal Use";
                  // 
                  // ultraTabPageControl11
                  // 
                  this.ultraTabPageControl11.Controls.Add(this.ultraGroupBox19);
                  this.ultraTabPageControl11.Location = new System.Drawing.Point(-10000, -10000);
                  this.ultraTabPageControl11.Name = "ultraTabPageControl11";
                  this.ultraTabPageControl11.Size = new System.Drawing.Size(1012, 470);
                  // 
                  // ultraGroupBox19
                  // 
                  this.ultraGroupBox19.Controls.Add(this.uTxtRequesterJustification);
                  this.ultraGroupBox19.Controls.Add(this.ultraLabel184);
                  this.ultraGroupBox19.Controls.Add(this.uTxtFullFormFile);
                  this.ultraGroupBox19.Controls.Add(this.ultraLabel183);
                  this.ultraGroupBox19.Controls.Add(this.ultraLabel176);
                  this.ultraGroupBox19.Controls.Add(this.uTxtBankNameOfBlankCheque);
                  this.ultraGroupBox19.Controls.Add(this.ultraLabel182);
                  this.ultraGroupBox19.Controls.Add(this.ultraLabel172);
                  this.ultraGroupBox19.Controls.Add(this.uTxtSeedLicenseFile);
                  this.ultraGroupBox19.Controls.Add(this.uOptSeedLicenseSignedAndStamped);
                  this.ultraGroupBox19.Controls.Add(this.uOptSeedLicenseRenewalAppCollected);
                  this.ultraGroupBox19.Controls.Add(this.uOptIsSeedLicenseValidFromDate);
                  this.ultraGroupBox19.Controls.Add(this.uOptSeedLicenseTalliesWithIDProof);
                  this.ultraGroupBox19.Controls.Add(this.ultraLabel138);
                  this.ultraGroupBox19.Controls.Add(this.ultraLabel136);
                  this.ultraGroupBox19.Controls.Add(this.ultraLabel135);
                  this.ultraGroupBox19.Controls.Add(this.ultraLabel137);
                  this.ultraGroupBox19.Controls.Add(this.ultraLabel134);
                  this.ultraGroupBox19.Controls.Add(this.ultraLabel133);
                  this.ultraGroupBox19.Controls.Add(this.uTxtRequiredCreditLimit);
                  this.ultraGroupBox19.Controls.Add(this.uTxtNearestDistributorsDistance);
                  this.ultraGroupBox19.Controls.Add(this.uTxtProposedBusinessVolume);
                  this.ultraGroupBox19.Controls.Add(this.uTxtNearestDistributorsName);
                  this.ultraGroupBox19.Controls.Add(this.uTxtSecurityDepositeAmount);
                  this.ultraGroupBox19.Controls.Add(this.ultraLabel132);
                  this.ultraGroupBox19.Controls.Add(this.ultraLabel151);
                  this.ultraGroupBox19.Controls.Add(this.ultraLabel160);
                  this.ultraGroupBox19.Controls.Add(this.ultraLabel142);
                  this.ultraGroupBox19.Controls.Add(this.uTxtBlankChequeFile);
                  this.ultraGroupBox19.Controls.Add(this.uTxtBankStatementFile);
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
            }
      }
}
