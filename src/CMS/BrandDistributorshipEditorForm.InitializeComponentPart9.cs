namespace CMS
{
    using System.Windows.Forms;
    using Infragistics.Win;
    using Infragistics.Win.Misc;
    using Infragistics.Win.UltraWinEditors;
    using Infragistics.Win.UltraWinGrid;
    using Infragistics.Win.UltraWinTabControl;
    partial class BrandDistributorshipEditorForm
    {
        private void InitializeComponentPart9()
        {
            Infragistics.Win.UltraWinEditors.EditorButton editorButton100 = new Infragistics.Win.UltraWinEditors.EditorButton("Browse");
            Infragistics.Win.Appearance appearance161 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton101 = new Infragistics.Win.UltraWinEditors.EditorButton("Remove");
            Infragistics.Win.Appearance appearance162 = new Infragistics.Win.Appearance();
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
            Infragistics.Win.ValueListItem valueListItem27 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem28 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem29 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem30 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem31 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem32 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem33 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem34 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton102 = new Infragistics.Win.UltraWinEditors.EditorButton("Browse");
            Infragistics.Win.Appearance appearance163 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton103 = new Infragistics.Win.UltraWinEditors.EditorButton("Remove");
            Infragistics.Win.Appearance appearance164 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton104 = new Infragistics.Win.UltraWinEditors.EditorButton("Browse");
            Infragistics.Win.Appearance appearance165 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton105 = new Infragistics.Win.UltraWinEditors.EditorButton("Remove");
            Infragistics.Win.Appearance appearance166 = new Infragistics.Win.Appearance();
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
            this.uTxtSELRADEXFullFormFile.Tag = "SELRADEX_FULL_FORM";
            this.uTxtSELRADEXFullFormFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);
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
            this.uTxtSELRADEXBankNameOfBlankCheque.Location = new System.Drawing.Point(309, 270);
            this.uTxtSELRADEXBankNameOfBlankCheque.Name = "uTxtSELRADEXBankNameOfBlankCheque";
            this.uTxtSELRADEXBankNameOfBlankCheque.Size = new System.Drawing.Size(158, 23);
            this.uTxtSELRADEXBankNameOfBlankCheque.TabIndex = 10;
            // 
            // ultraLabel182
            // 
            this.ultraLabel182.AutoSize = true;
            this.ultraLabel182.Location = new System.Drawing.Point(32, 274);
            this.ultraLabel182.Name = "ultraLabel182";
            this.ultraLabel182.Size = new System.Drawing.Size(141, 16);
            this.ultraLabel182.TabIndex = 118;
            this.ultraLabel182.Text = "Bank Name of 3 cheques";
            // 
            // uTxtSELRADEXBlankChequeFile
            // 
            appearance161.Image = global::CMS.Properties.Resources.open_folder;
            editorButton100.Appearance = appearance161;
            editorButton100.Key = "Browse";
            appearance162.Image = global::CMS.Properties.Resources.Reject;
            editorButton101.Appearance = appearance162;
            editorButton101.Key = "Remove";
            this.uTxtSELRADEXBlankChequeFile.ButtonsRight.Add(editorButton100);
            this.uTxtSELRADEXBlankChequeFile.ButtonsRight.Add(editorButton101);
            this.uTxtSELRADEXBlankChequeFile.Location = new System.Drawing.Point(81, 224);
            this.uTxtSELRADEXBlankChequeFile.Name = "uTxtSELRADEXBlankChequeFile";
            this.uTxtSELRADEXBlankChequeFile.ReadOnly = true;
            this.uTxtSELRADEXBlankChequeFile.Size = new System.Drawing.Size(295, 23);
            this.uTxtSELRADEXBlankChequeFile.TabIndex = 8;
            this.uTxtSELRADEXBlankChequeFile.Tag = "SELRADEX_BLANK_CHEQUE";
            this.uTxtSELRADEXBlankChequeFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);
            // 
            // uOptSELRADEXBlankChequeIsNoCrossed
            // 
            this.uOptSELRADEXBlankChequeIsNoCrossed.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem9.DataValue = "Yes";
            valueListItem9.DisplayText = "Yes";
            valueListItem10.DataValue = "No";
            valueListItem10.DisplayText = "No";
            this.uOptSELRADEXBlankChequeIsNoCrossed.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem9,
            valueListItem10});
            this.uOptSELRADEXBlankChequeIsNoCrossed.ItemSpacingHorizontal = 10;
            this.uOptSELRADEXBlankChequeIsNoCrossed.Location = new System.Drawing.Point(381, 366);
            this.uOptSELRADEXBlankChequeIsNoCrossed.Name = "uOptSELRADEXBlankChequeIsNoCrossed";
            this.uOptSELRADEXBlankChequeIsNoCrossed.Size = new System.Drawing.Size(90, 17);
            this.uOptSELRADEXBlankChequeIsNoCrossed.TabIndex = 14;
            // 
            // uOptSELRADEXBlankChequeContainsNoDate
            // 
            this.uOptSELRADEXBlankChequeContainsNoDate.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem11.DataValue = "Yes";
            valueListItem11.DisplayText = "Yes";
            valueListItem12.DataValue = "No";
            valueListItem12.DisplayText = "No";
            this.uOptSELRADEXBlankChequeContainsNoDate.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem11,
            valueListItem12});
            this.uOptSELRADEXBlankChequeContainsNoDate.ItemSpacingHorizontal = 10;
            this.uOptSELRADEXBlankChequeContainsNoDate.Location = new System.Drawing.Point(381, 344);
            this.uOptSELRADEXBlankChequeContainsNoDate.Name = "uOptSELRADEXBlankChequeContainsNoDate";
            this.uOptSELRADEXBlankChequeContainsNoDate.Size = new System.Drawing.Size(90, 17);
            this.uOptSELRADEXBlankChequeContainsNoDate.TabIndex = 13;
            // 
            // uOptSELRADEXBlankChequeValidSignature
            // 
            this.uOptSELRADEXBlankChequeValidSignature.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem13.DataValue = "Yes";
            valueListItem13.DisplayText = "Yes";
            valueListItem14.DataValue = "No";
            valueListItem14.DisplayText = "No";
            this.uOptSELRADEXBlankChequeValidSignature.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem13,
            valueListItem14});
            this.uOptSELRADEXBlankChequeValidSignature.ItemSpacingHorizontal = 10;
            this.uOptSELRADEXBlankChequeValidSignature.Location = new System.Drawing.Point(381, 321);
            this.uOptSELRADEXBlankChequeValidSignature.Name = "uOptSELRADEXBlankChequeValidSignature";
            this.uOptSELRADEXBlankChequeValidSignature.Size = new System.Drawing.Size(90, 17);
            this.uOptSELRADEXBlankChequeValidSignature.TabIndex = 12;
            // 
            // uOptSELRADEXBlankChequeNonCooperativeBank
            // 
            this.uOptSELRADEXBlankChequeNonCooperativeBank.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem15.DataValue = "Yes";
            valueListItem15.DisplayText = "Yes";
            valueListItem16.DataValue = "No";
            valueListItem16.DisplayText = "No";
            this.uOptSELRADEXBlankChequeNonCooperativeBank.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem15,
            valueListItem16});
            this.uOptSELRADEXBlankChequeNonCooperativeBank.ItemSpacingHorizontal = 10;
            this.uOptSELRADEXBlankChequeNonCooperativeBank.Location = new System.Drawing.Point(381, 296);
            this.uOptSELRADEXBlankChequeNonCooperativeBank.Name = "uOptSELRADEXBlankChequeNonCooperativeBank";
            this.uOptSELRADEXBlankChequeNonCooperativeBank.Size = new System.Drawing.Size(90, 17);
            this.uOptSELRADEXBlankChequeNonCooperativeBank.TabIndex = 11;
            // 
            // uOptSELRADEXBlankCheque3Leaf
            // 
            this.uOptSELRADEXBlankCheque3Leaf.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem17.DataValue = "Yes";
            valueListItem17.DisplayText = "Yes";
            valueListItem18.DataValue = "No";
            valueListItem18.DisplayText = "No";
            this.uOptSELRADEXBlankCheque3Leaf.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem17,
            valueListItem18});
            this.uOptSELRADEXBlankCheque3Leaf.ItemSpacingHorizontal = 10;
            this.uOptSELRADEXBlankCheque3Leaf.Location = new System.Drawing.Point(381, 251);
            this.uOptSELRADEXBlankCheque3Leaf.Name = "uOptSELRADEXBlankCheque3Leaf";
            this.uOptSELRADEXBlankCheque3Leaf.Size = new System.Drawing.Size(90, 17);
            this.uOptSELRADEXBlankCheque3Leaf.TabIndex = 9;
            // 
            // ultraLabel149
            // 
            this.ultraLabel149.AutoSize = true;
            this.ultraLabel149.Location = new System.Drawing.Point(32, 366);
            this.ultraLabel149.Name = "ultraLabel149";
            this.ultraLabel149.Size = new System.Drawing.Size(81, 16);
            this.ultraLabel149.TabIndex = 105;
            this.ultraLabel149.Text = "Is not crossed";
            // 
            // ultraLabel148
            // 
            this.ultraLabel148.AutoSize = true;
            this.ultraLabel148.Location = new System.Drawing.Point(32, 344);
            this.ultraLabel148.Name = "ultraLabel148";
            this.ultraLabel148.Size = new System.Drawing.Size(97, 16);
            this.ultraLabel148.TabIndex = 106;
            this.ultraLabel148.Text = "Contains no date";
            // 
            // ultraLabel146
            // 
            this.ultraLabel146.AutoSize = true;
            this.ultraLabel146.Location = new System.Drawing.Point(32, 322);
            this.ultraLabel146.Name = "ultraLabel146";
            this.ultraLabel146.Size = new System.Drawing.Size(292, 16);
            this.ultraLabel146.TabIndex = 107;
            this.ultraLabel146.Text = "Contains valid signature of representative and stamp";
            // 
            // ultraLabel143
            // 
            this.ultraLabel143.AutoSize = true;
            this.ultraLabel143.Location = new System.Drawing.Point(32, 228);
            this.ultraLabel143.Name = "ultraLabel143";
            this.ultraLabel143.Size = new System.Drawing.Size(42, 16);
            this.ultraLabel143.TabIndex = 108;
            this.ultraLabel143.Text = "Upload";
            // 
            // ultraLabel141
            // 
            this.ultraLabel141.AutoSize = true;
            this.ultraLabel141.Location = new System.Drawing.Point(32, 297);
            this.ultraLabel141.Name = "ultraLabel141";
            this.ultraLabel141.Size = new System.Drawing.Size(164, 16);
            this.ultraLabel141.TabIndex = 109;
            this.ultraLabel141.Text = "Not of any cooperative banks";
            // 
            // ultraLabel140
            // 
            this.ultraLabel140.AutoSize = true;
            this.ultraLabel140.Location = new System.Drawing.Point(32, 252);
            this.ultraLabel140.Name = "ultraLabel140";
            this.ultraLabel140.Size = new System.Drawing.Size(60, 16);
            this.ultraLabel140.TabIndex = 110;
            this.ultraLabel140.Text = "3 cheques";
            // 
            // ultraLabel139
            // 
            this.ultraLabel139.AutoSize = true;
            this.ultraLabel139.Location = new System.Drawing.Point(15, 204);
            this.ultraLabel139.Name = "ultraLabel139";
            this.ultraLabel139.Size = new System.Drawing.Size(85, 16);
            this.ultraLabel139.TabIndex = 111;
            this.ultraLabel139.Text = "Blank Cheques";
            // 
            // uOptSELRADEXRepresentativeSignatureOnPage6
            // 
            this.uOptSELRADEXRepresentativeSignatureOnPage6.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem19.DataValue = "Yes";
            valueListItem19.DisplayText = "Yes";
            valueListItem20.DataValue = "No";
            valueListItem20.DisplayText = "No";
            this.uOptSELRADEXRepresentativeSignatureOnPage6.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem19,
            valueListItem20});
            this.uOptSELRADEXRepresentativeSignatureOnPage6.ItemSpacingHorizontal = 10;
            this.uOptSELRADEXRepresentativeSignatureOnPage6.Location = new System.Drawing.Point(311, 173);
            this.uOptSELRADEXRepresentativeSignatureOnPage6.Name = "uOptSELRADEXRepresentativeSignatureOnPage6";
            this.uOptSELRADEXRepresentativeSignatureOnPage6.Size = new System.Drawing.Size(90, 17);
            this.uOptSELRADEXRepresentativeSignatureOnPage6.TabIndex = 7;
            // 
            // uOptSELRADEXRepresentativePhotographOnPage1
            // 
            this.uOptSELRADEXRepresentativePhotographOnPage1.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem21.DataValue = "Yes";
            valueListItem21.DisplayText = "Yes";
            valueListItem22.DataValue = "No";
            valueListItem22.DisplayText = "No";
            this.uOptSELRADEXRepresentativePhotographOnPage1.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem21,
            valueListItem22});
            this.uOptSELRADEXRepresentativePhotographOnPage1.ItemSpacingHorizontal = 10;
            this.uOptSELRADEXRepresentativePhotographOnPage1.Location = new System.Drawing.Point(311, 150);
            this.uOptSELRADEXRepresentativePhotographOnPage1.Name = "uOptSELRADEXRepresentativePhotographOnPage1";
            this.uOptSELRADEXRepresentativePhotographOnPage1.Size = new System.Drawing.Size(90, 17);
            this.uOptSELRADEXRepresentativePhotographOnPage1.TabIndex = 6;
            // 
            // ultraLabel124
            // 
            this.ultraLabel124.AutoSize = true;
            this.ultraLabel124.Location = new System.Drawing.Point(15, 173);
            this.ultraLabel124.Name = "ultraLabel124";
            this.ultraLabel124.Size = new System.Drawing.Size(249, 16);
            this.ultraLabel124.TabIndex = 99;
            this.ultraLabel124.Text = "Signature of representative added on Page 6";
            // 
            // ultraLabel173
            // 
            this.ultraLabel173.AutoSize = true;
            this.ultraLabel173.Location = new System.Drawing.Point(15, 151);
            this.ultraLabel173.Name = "ultraLabel173";
            this.ultraLabel173.Size = new System.Drawing.Size(262, 16);
            this.ultraLabel173.TabIndex = 100;
            this.ultraLabel173.Text = "Photograph of representative afﬁxed on Page 1";
            // 
            // uOptSELRADEXRepresentativeSignatureOnPage1
            // 
            this.uOptSELRADEXRepresentativeSignatureOnPage1.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem23.DataValue = "Yes";
            valueListItem23.DisplayText = "Yes";
            valueListItem24.DataValue = "No";
            valueListItem24.DisplayText = "No";
            this.uOptSELRADEXRepresentativeSignatureOnPage1.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem23,
            valueListItem24});
            this.uOptSELRADEXRepresentativeSignatureOnPage1.ItemSpacingHorizontal = 10;
            this.uOptSELRADEXRepresentativeSignatureOnPage1.Location = new System.Drawing.Point(311, 131);
            this.uOptSELRADEXRepresentativeSignatureOnPage1.Name = "uOptSELRADEXRepresentativeSignatureOnPage1";
            this.uOptSELRADEXRepresentativeSignatureOnPage1.Size = new System.Drawing.Size(90, 17);
            this.uOptSELRADEXRepresentativeSignatureOnPage1.TabIndex = 5;
            // 
            // uOptSELRADEXFilledupPage3MandetoryFields
            // 
            this.uOptSELRADEXFilledupPage3MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem25.DataValue = "Yes";
            valueListItem25.DisplayText = "Yes";
            valueListItem26.DataValue = "No";
            valueListItem26.DisplayText = "No";
            this.uOptSELRADEXFilledupPage3MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem25,
            valueListItem26});
            this.uOptSELRADEXFilledupPage3MandetoryFields.ItemSpacingHorizontal = 10;
            this.uOptSELRADEXFilledupPage3MandetoryFields.Location = new System.Drawing.Point(311, 65);
            this.uOptSELRADEXFilledupPage3MandetoryFields.Name = "uOptSELRADEXFilledupPage3MandetoryFields";
            this.uOptSELRADEXFilledupPage3MandetoryFields.Size = new System.Drawing.Size(90, 17);
            this.uOptSELRADEXFilledupPage3MandetoryFields.TabIndex = 2;
            // 
            // uOptSELRADEXFilledupPage6MandetoryFields
            // 
            this.uOptSELRADEXFilledupPage6MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem27.DataValue = "Yes";
            valueListItem27.DisplayText = "Yes";
            valueListItem28.DataValue = "No";
            valueListItem28.DisplayText = "No";
            this.uOptSELRADEXFilledupPage6MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem27,
            valueListItem28});
            this.uOptSELRADEXFilledupPage6MandetoryFields.ItemSpacingHorizontal = 10;
            this.uOptSELRADEXFilledupPage6MandetoryFields.Location = new System.Drawing.Point(311, 108);
            this.uOptSELRADEXFilledupPage6MandetoryFields.Name = "uOptSELRADEXFilledupPage6MandetoryFields";
            this.uOptSELRADEXFilledupPage6MandetoryFields.Size = new System.Drawing.Size(90, 17);
            this.uOptSELRADEXFilledupPage6MandetoryFields.TabIndex = 4;
            // 
            // uOptSELRADEXFilledupPage2MandetoryFields
            // 
            this.uOptSELRADEXFilledupPage2MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem29.DataValue = "Yes";
            valueListItem29.DisplayText = "Yes";
            valueListItem30.DataValue = "No";
            valueListItem30.DisplayText = "No";
            this.uOptSELRADEXFilledupPage2MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem29,
            valueListItem30});
            this.uOptSELRADEXFilledupPage2MandetoryFields.ItemSpacingHorizontal = 10;
            this.uOptSELRADEXFilledupPage2MandetoryFields.Location = new System.Drawing.Point(311, 42);
            this.uOptSELRADEXFilledupPage2MandetoryFields.Name = "uOptSELRADEXFilledupPage2MandetoryFields";
            this.uOptSELRADEXFilledupPage2MandetoryFields.Size = new System.Drawing.Size(90, 17);
            this.uOptSELRADEXFilledupPage2MandetoryFields.TabIndex = 1;
            // 
            // uOptSELRADEXFilledupPage4MandetoryFields
            // 
            this.uOptSELRADEXFilledupPage4MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem31.DataValue = "Yes";
            valueListItem31.DisplayText = "Yes";
            valueListItem32.DataValue = "No";
            valueListItem32.DisplayText = "No";
            this.uOptSELRADEXFilledupPage4MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem31,
            valueListItem32});
            this.uOptSELRADEXFilledupPage4MandetoryFields.ItemSpacingHorizontal = 10;
            this.uOptSELRADEXFilledupPage4MandetoryFields.Location = new System.Drawing.Point(311, 86);
            this.uOptSELRADEXFilledupPage4MandetoryFields.Name = "uOptSELRADEXFilledupPage4MandetoryFields";
            this.uOptSELRADEXFilledupPage4MandetoryFields.Size = new System.Drawing.Size(90, 17);
            this.uOptSELRADEXFilledupPage4MandetoryFields.TabIndex = 3;
            // 
            // uOptSELRADEXFilledupPage1MandetoryFields
            // 
            this.uOptSELRADEXFilledupPage1MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem33.DataValue = "Yes";
            valueListItem33.DisplayText = "Yes";
            valueListItem34.DataValue = "No";
            valueListItem34.DisplayText = "No";
            this.uOptSELRADEXFilledupPage1MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem33,
            valueListItem34});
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
            // uGrpBoxELVOVEL
            // 
            this.uGrpBoxELVOVEL.Controls.Add(this.ultraLabel184);
            this.uGrpBoxELVOVEL.Controls.Add(this.ultraLabel183);
            this.uGrpBoxELVOVEL.Controls.Add(this.uTxtELVOVELFullFormFile);
            this.uGrpBoxELVOVEL.Controls.Add(this.ultraLabel177);
            this.uGrpBoxELVOVEL.Controls.Add(this.uTxtELVOVELBankNameOfBlankCheque);
            this.uGrpBoxELVOVEL.Controls.Add(this.ultraLabel142);
            this.uGrpBoxELVOVEL.Controls.Add(this.uTxtELVOVELBlankChequeFile);
            this.uGrpBoxELVOVEL.Controls.Add(this.uOptELVOVELBlankChequeIsNoCrossed);
            this.uGrpBoxELVOVEL.Controls.Add(this.uOptELVOVELBlankChequeContainsNoDate);
            this.uGrpBoxELVOVEL.Controls.Add(this.uOptELVOVELBlankChequeValidSignature);
            this.uGrpBoxELVOVEL.Controls.Add(this.uOptELVOVELBlankChequeNonCooperativeBank);
            this.uGrpBoxELVOVEL.Controls.Add(this.uOptELVOVELBlankCheque3Leaf);
            this.uGrpBoxELVOVEL.Controls.Add(this.ultraLabel144);
            this.uGrpBoxELVOVEL.Controls.Add(this.ultraLabel151);
            this.uGrpBoxELVOVEL.Controls.Add(this.ultraLabel160);
            this.uGrpBoxELVOVEL.Controls.Add(this.ultraLabel161);
            this.uGrpBoxELVOVEL.Controls.Add(this.ultraLabel162);
            this.uGrpBoxELVOVEL.Controls.Add(this.ultraLabel163);
            this.uGrpBoxELVOVEL.Controls.Add(this.ultraLabel172);
            this.uGrpBoxELVOVEL.Controls.Add(this.uOptELVOVELRepresentativeSignatureOnPage6);
            this.uGrpBoxELVOVEL.Controls.Add(this.uOptELVOVELRepresentativePhotographOnPage1);
            this.uGrpBoxELVOVEL.Controls.Add(this.ultraLabel12);
            this.uGrpBoxELVOVEL.Controls.Add(this.ultraLabel14);
            this.uGrpBoxELVOVEL.Controls.Add(this.uOptELVOVELRepresentativeSignatureOnPage1);
            this.uGrpBoxELVOVEL.Controls.Add(this.uOptELVOVELFilledupPage3MandetoryFields);
            this.uGrpBoxELVOVEL.Controls.Add(this.uOptELVOVELFilledupPage6MandetoryFields);
            this.uGrpBoxELVOVEL.Controls.Add(this.uOptELVOVELFilledupPage2MandetoryFields);
            this.uGrpBoxELVOVEL.Controls.Add(this.uOptELVOVELFilledupPage4MandetoryFields);
            this.uGrpBoxELVOVEL.Controls.Add(this.uOptELVOVELFilledupPage1MandetoryFields);
            this.uGrpBoxELVOVEL.Controls.Add(this.ultraLabel31);
            this.uGrpBoxELVOVEL.Controls.Add(this.ultraLabel110);
            this.uGrpBoxELVOVEL.Controls.Add(this.ultraLabel125);
            this.uGrpBoxELVOVEL.Controls.Add(this.ultraLabel126);
            this.uGrpBoxELVOVEL.Controls.Add(this.ultraLabel131);
            this.uGrpBoxELVOVEL.Controls.Add(this.ultraLabel132);
            this.uGrpBoxELVOVEL.Location = new System.Drawing.Point(499, 7);
            this.uGrpBoxELVOVEL.Name = "uGrpBoxELVOVEL";
            this.uGrpBoxELVOVEL.Size = new System.Drawing.Size(486, 436);
            this.uGrpBoxELVOVEL.TabIndex = 1;
            this.uGrpBoxELVOVEL.Text = "SELRADEX Crop Science Pvt. Ltd.";
            // 
            // ultraLabel184
            // 
            ultraLabel184.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft;
            this.ultraLabel184.Location = new System.Drawing.Point(16, 392);
            this.ultraLabel184.Name = "ultraLabel184";
            this.ultraLabel184.Size = new System.Drawing.Size(451, 1);
            this.ultraLabel184.TabIndex = 155;
            // 
            // ultraLabel183
            // 
            ultraLabel183.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft;
            this.ultraLabel183.Location = new System.Drawing.Point(16, 197);
            this.ultraLabel183.Name = "ultraLabel183";
            this.ultraLabel183.Size = new System.Drawing.Size(451, 1);
            this.ultraLabel183.TabIndex = 154;
            // 
            // uTxtELVOVELFullFormFile
            // 
            appearance163.Image = global::CMS.Properties.Resources.open_folder;
            editorButton102.Appearance = appearance163;
            editorButton102.Key = "Browse";
            appearance164.Image = global::CMS.Properties.Resources.Reject;
            editorButton103.Appearance = appearance164;
            editorButton103.Key = "Remove";
            this.uTxtELVOVELFullFormFile.ButtonsRight.Add(editorButton102);
            this.uTxtELVOVELFullFormFile.ButtonsRight.Add(editorButton103);
            this.uTxtELVOVELFullFormFile.Location = new System.Drawing.Point(190, 400);
            this.uTxtELVOVELFullFormFile.Name = "uTxtELVOVELFullFormFile";
            this.uTxtELVOVELFullFormFile.ReadOnly = true;
            this.uTxtELVOVELFullFormFile.Size = new System.Drawing.Size(282, 23);
            this.uTxtELVOVELFullFormFile.TabIndex = 15;
            this.uTxtELVOVELFullFormFile.Tag = "ELVOVEL_FULL_FORM";
            this.uTxtELVOVELFullFormFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);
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
            this.uTxtELVOVELBankNameOfBlankCheque.Location = new System.Drawing.Point(307, 270);
            this.uTxtELVOVELBankNameOfBlankCheque.Name = "uTxtELVOVELBankNameOfBlankCheque";
            this.uTxtELVOVELBankNameOfBlankCheque.Size = new System.Drawing.Size(158, 23);
            this.uTxtELVOVELBankNameOfBlankCheque.TabIndex = 10;
            // 
            // ultraLabel142
            // 
            this.ultraLabel142.AutoSize = true;
            this.ultraLabel142.Location = new System.Drawing.Point(33, 275);
            this.ultraLabel142.Name = "ultraLabel142";
            this.ultraLabel142.Size = new System.Drawing.Size(141, 16);
            this.ultraLabel142.TabIndex = 150;
            this.ultraLabel142.Text = "Bank Name of 3 cheques";
            // 
            // uTxtELVOVELBlankChequeFile
            // 
            appearance165.Image = global::CMS.Properties.Resources.open_folder;
            editorButton104.Appearance = appearance165;
            editorButton104.Key = "Browse";
            appearance166.Image = global::CMS.Properties.Resources.Reject;
            editorButton105.Appearance = appearance166;
            editorButton105.Key = "Remove";
            this.uTxtELVOVELBlankChequeFile.ButtonsRight.Add(editorButton104);
            this.uTxtELVOVELBlankChequeFile.ButtonsRight.Add(editorButton105);
            this.uTxtELVOVELBlankChequeFile.Location = new System.Drawing.Point(82, 225);
            this.uTxtELVOVELBlankChequeFile.Name = "uTxtELVOVELBlankChequeFile";
            this.uTxtELVOVELBlankChequeFile.ReadOnly = true;
            this.uTxtELVOVELBlankChequeFile.Size = new System.Drawing.Size(295, 23);
            this.uTxtELVOVELBlankChequeFile.TabIndex = 8;
            this.uTxtELVOVELBlankChequeFile.Tag = "ELVOVEL_BLANK_CHEQUE";
            this.uTxtELVOVELBlankChequeFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);
            // 
            // uOptELVOVELBlankChequeIsNoCrossed
            // 
            this.uOptELVOVELBlankChequeIsNoCrossed.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem35.DataValue = "Yes";
            valueListItem35.DisplayText = "Yes";
            valueListItem36.DataValue = "No";
            valueListItem36.DisplayText = "No";
            this.uOptELVOVELBlankChequeIsNoCrossed.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem35,
            valueListItem36});
            this.uOptELVOVELBlankChequeIsNoCrossed.ItemSpacingHorizontal = 10;
            this.uOptELVOVELBlankChequeIsNoCrossed.Location = new System.Drawing.Point(379, 366);
            this.uOptELVOVELBlankChequeIsNoCrossed.Name = "uOptELVOVELBlankChequeIsNoCrossed";
            this.uOptELVOVELBlankChequeIsNoCrossed.Size = new System.Drawing.Size(90, 17);
            this.uOptELVOVELBlankChequeIsNoCrossed.TabIndex = 14;
            // 
            // uOptELVOVELBlankChequeContainsNoDate
            // 
            this.uOptELVOVELBlankChequeContainsNoDate.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem37.DataValue = "Yes";
            valueListItem37.DisplayText = "Yes";
            valueListItem38.DataValue = "No";
            valueListItem38.DisplayText = "No";
            this.uOptELVOVELBlankChequeContainsNoDate.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem37,
            valueListItem38});
            this.uOptELVOVELBlankChequeContainsNoDate.ItemSpacingHorizontal = 10;
            this.uOptELVOVELBlankChequeContainsNoDate.Location = new System.Drawing.Point(379, 344);
            this.uOptELVOVELBlankChequeContainsNoDate.Name = "uOptELVOVELBlankChequeContainsNoDate";
            this.uOptELVOVELBlankChequeContainsNoDate.Size = new System.Drawing.Size(90, 17);
            this.uOptELVOVELBlankChequeContainsNoDate.TabIndex = 13;
            // 
            // uOptELVOVELBlankChequeValidSignature
            // 
            this.uOptELVOVELBlankChequeValidSignature.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem39.DataValue = "Yes";
            valueListItem39.DisplayText = "Yes";
            valueListItem40.DataValue = "No";
            valueListItem40.DisplayText = "No";
            this.uOptELVOVELBlankChequeValidSignature.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem39,
            valueListItem40});
            this.uOptELVOVELBlankChequeValidSignature.ItemSpacingHorizontal = 10;
            this.uOptELVOVELBlankChequeValidSignature.Location = new System.Drawing.Point(379, 321);
            this.uOptELVOVELBlankChequeValidSignature.Name = "uOptELVOVELBlankChequeValidSignature";
            this.uOptELVOVELBlankChequeValidSignature.Size = new System.Drawing.Size(90, 17);
            this.uOptELVOVELBlankChequeValidSignature.TabIndex = 12;
            // 
            // uOptELVOVELBlankChequeNonCooperativeBank
            // 
            this.uOptELVOVELBlankChequeNonCooperativeBank.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem41.DataValue = "Yes";
            valueListItem41.DisplayText = "Yes";
            valueListItem42.DataValue = "No";
            valueListItem42.DisplayText = "No";
            this.uOptELVOVELBlankChequeNonCooperativeBank.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem41,
            valueListItem42});
            this.uOptELVOVELBlankChequeNonCooperativeBank.ItemSpacingHorizontal = 10;
            this.uOptELVOVELBlankChequeNonCooperativeBank.Location = new System.Drawing.Point(379, 296);
            this.uOptELVOVELBlankChequeNonCooperativeBank.Name = "uOptELVOVELBlankChequeNonCooperativeBank";
            this.uOptELVOVELBlankChequeNonCooperativeBank.Size = new System.Drawing.Size(90, 17);
            this.uOptELVOVELBlankChequeNonCooperativeBank.TabIndex = 11;
            // 
            // uOptELVOVELBlankCheque3Leaf
            // 
            this.uOptELVOVELBlankCheque3Leaf.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem43.DataValue = "Yes";
            valueListItem43.DisplayText = "Yes";
            valueListItem44.DataValue = "No";
            valueListItem44.DisplayText = "No";
            this.uOptELVOVELBlankCheque3Leaf.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem43,
            valueListItem44});
            this.uOptELVOVELBlankCheque3Leaf.ItemSpacingHorizontal = 10;
            this.uOptELVOVELBlankCheque3Leaf.Location = new System.Drawing.Point(379, 251);
            this.uOptELVOVELBlankCheque3Leaf.Name = "uOptELVOVELBlankCheque3Leaf";
            this.uOptELVOVELBlankCheque3Leaf.Size = new System.Drawing.Size(90, 17);
            this.uOptELVOVELBlankCheque3Leaf.TabIndex = 9;
            // 
            // ultraLabel144
            // 
            this.ultraLabel144.AutoSize = true;
            this.ultraLabel144.Location = new System.Drawing.Point(33, 367);
            this.ultraLabel144.Name = "ultraLabel144";
            this.ultraLabel144.Size = new System.Drawing.Size(81, 16);
            this.ultraLabel144.TabIndex = 137;
            this.ultraLabel144.Text = "Is not crossed";
            // 
            // ultraLabel151
            // 
            this.ultraLabel151.AutoSize = true;
            this.ultraLabel151.Location = new System.Drawing.Point(33, 345);
            this.ultraLabel151.Name = "ultraLabel151";
            this.ultraLabel151.Size = new System.Drawing.Size(97, 16);
            this.ultraLabel151.TabIndex = 138;
            this.ultraLabel151.Text = "Contains no date";
            // 
            // ultraLabel160
            // 
            this.ultraLabel160.AutoSize = true;
            this.ultraLabel160.Location = new System.Drawing.Point(33, 323);
            this.ultraLabel160.Name = "ultraLabel160";
            this.ultraLabel160.Size = new System.Drawing.Size(292, 16);
            this.ultraLabel160.TabIndex = 139;
            this.ultraLabel160.Text = "Contains valid signature of representative and stamp";
            // 
            // ultraLabel161
            // 
            this.ultraLabel161.AutoSize = true;
            this.ultraLabel161.Location = new System.Drawing.Point(33, 229);
            this.ultraLabel161.Name = "ultraLabel161";
            this.ultraLabel161.Size = new System.Drawing.Size(42, 16);
            this.ultraLabel161.TabIndex = 140;
            this.ultraLabel161.Text = "Upload";
            // 
            // ultraLabel162
            // 
            this.ultraLabel162.AutoSize = true;
            this.ultraLabel162.Location = new System.Drawing.Point(33, 298);
            this.ultraLabel162.Name = "ultraLabel162";
            this.ultraLabel162.Size = new System.Drawing.Size(164, 16);
            this.ultraLabel162.TabIndex = 141;
            this.ultraLabel162.Text = "Not of any cooperative banks";
            // 
            // ultraLabel163
            // 
            this.ultraLabel163.AutoSize = true;
            this.ultraLabel163.Location = new System.Drawing.Point(33, 253);
            this.ultraLabel163.Name = "ultraLabel163";
            this.ultraLabel163.Size = new System.Drawing.Size(60, 16);
            this.ultraLabel163.TabIndex = 142;
            this.ultraLabel163.Text = "3 cheques";
            // 
            // ultraLabel172
            // 
            this.ultraLabel172.AutoSize = true;
            this.ultraLabel172.Location = new System.Drawing.Point(16, 205);
            this.ultraLabel172.Name = "ultraLabel172";
            this.ultraLabel172.Size = new System.Drawing.Size(259, 16);
            this.ultraLabel172.TabIndex = 143;
            this.ultraLabel172.Text = "Blank Cheques for SELRADEX Crop Science Pvt. Ltd.";
            // 
            // uOptELVOVELRepresentativeSignatureOnPage6
            // 
            this.uOptELVOVELRepresentativeSignatureOnPage6.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem45.DataValue = "Yes";
            valueListItem45.DisplayText = "Yes";
            valueListItem46.DataValue = "No";
            valueListItem46.DisplayText = "No";
            this.uOptELVOVELRepresentativeSignatureOnPage6.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem45,
            valueListItem46});
            this.uOptELVOVELRepresentativeSignatureOnPage6.ItemSpacingHorizontal = 10;
            this.uOptELVOVELRepresentativeSignatureOnPage6.Location = new System.Drawing.Point(312, 174);
            this.uOptELVOVELRepresentativeSignatureOnPage6.Name = "uOptELVOVELRepresentativeSignatureOnPage6";
            this.uOptELVOVELRepresentativeSignatureOnPage6.Size = new System.Drawing.Size(90, 17);
            this.uOptELVOVELRepresentativeSignatureOnPage6.TabIndex = 7;
            // 
            // uOptELVOVELRepresentativePhotographOnPage1
            // 
            this.uOptELVOVELRepresentativePhotographOnPage1.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem47.DataValue = "Yes";
            valueListItem47.DisplayText = "Yes";
            valueListItem48.DataValue = "No";
            valueListItem48.DisplayText = "No";
            this.uOptELVOVELRepresentativePhotographOnPage1.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem47,
            valueListItem48});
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
            valueListItem49.DataValue = "Yes";
            valueListItem49.DisplayText = "Yes";
            valueListItem50.DataValue = "No";
            valueListItem50.DisplayText = "No";
            this.uOptELVOVELRepresentativeSignatureOnPage1.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem49,
            valueListItem50});
            this.uOptELVOVELRepresentativeSignatureOnPage1.ItemSpacingHorizontal = 10;
            this.uOptELVOVELRepresentativeSignatureOnPage1.Location = new System.Drawing.Point(312, 132);
            this.uOptELVOVELRepresentativeSignatureOnPage1.Name = "uOptELVOVELRepresentativeSignatureOnPage1";
            this.uOptELVOVELRepresentativeSignatureOnPage1.Size = new System.Drawing.Size(90, 17);
            this.uOptELVOVELRepresentativeSignatureOnPage1.TabIndex = 5;
            // 
            // uOptELVOVELFilledupPage3MandetoryFields
            // 
            this.uOptELVOVELFilledupPage3MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem51.DataValue = "Yes";
            valueListItem51.DisplayText = "Yes";
            valueListItem52.DataValue = "No";
            valueListItem52.DisplayText = "No";
            this.uOptELVOVELFilledupPage3MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem51,
            valueListItem52});
            this.uOptELVOVELFilledupPage3MandetoryFields.ItemSpacingHorizontal = 10;
            this.uOptELVOVELFilledupPage3MandetoryFields.Location = new System.Drawing.Point(312, 66);
            this.uOptELVOVELFilledupPage3MandetoryFields.Name = "uOptELVOVELFilledupPage3MandetoryFields";
            this.uOptELVOVELFilledupPage3MandetoryFields.Size = new System.Drawing.Size(90, 17);
            this.uOptELVOVELFilledupPage3MandetoryFields.TabIndex = 2;
            // 
            // uOptELVOVELFilledupPage6MandetoryFields
            // 
            this.uOptELVOVELFilledupPage6MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem53.DataValue = "Yes";
            valueListItem53.DisplayText = "Yes";
            valueListItem54.DataValue = "No";
            valueListItem54.DisplayText = "No";
            this.uOptELVOVELFilledupPage6MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem53,
            valueListItem54});
            this.uOptELVOVELFilledupPage6MandetoryFields.ItemSpacingHorizontal = 10;
            this.uOptELVOVELFilledupPage6MandetoryFields.Location = new System.Drawing.Point(312, 110);
            this.uOptELVOVELFilledupPage6MandetoryFields.Name = "uOptELVOVELFilledupPage6MandetoryFields";
            this.uOptELVOVELFilledupPage6MandetoryFields.Size = new System.Drawing.Size(90, 17);
            this.uOptELVOVELFilledupPage6MandetoryFields.TabIndex = 4;
            // 
            // uOptELVOVELFilledupPage2MandetoryFields
            // 
            this.uOptELVOVELFilledupPage2MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem55.DataValue = "Yes";
            valueListItem55.DisplayText = "Yes";
            valueListItem56.DataValue = "No";
            valueListItem56.DisplayText = "No";
            this.uOptELVOVELFilledupPage2MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem55,
            valueListItem56});
            this.uOptELVOVELFilledupPage2MandetoryFields.ItemSpacingHorizontal = 10;
            this.uOptELVOVELFilledupPage2MandetoryFields.Location = new System.Drawing.Point(312, 44);
            this.uOptELVOVELFilledupPage2MandetoryFields.Name = "uOptELVOVELFilledupPage2MandetoryFields";
            this.uOptELVOVELFilledupPage2MandetoryFields.Size = new System.Drawing.Size(90, 17);
            this.uOptELVOVELFilledupPage2MandetoryFields.TabIndex = 1;
            // 
            // uOptELVOVELFilledupPage4MandetoryFields
            // 
            this.uOptELVOVELFilledupPage4MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem57.DataValue = "Yes";
            valueListItem57.DisplayText = "Yes";
            valueListItem58.DataValue = "No";
            valueListItem58.DisplayText = "No";
            this.uOptELVOVELFilledupPage4MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem57,
            valueListItem58});
            this.uOptELVOVELFilledupPage4MandetoryFields.ItemSpacingHorizontal = 10;
            this.uOptELVOVELFilledupPage4MandetoryFields.Location = new System.Drawing.Point(312, 88);
            this.uOptELVOVELFilledupPage4MandetoryFields.Name = "uOptELVOVELFilledupPage4MandetoryFields";
            this.uOptELVOVELFilledupPage4MandetoryFields.Size = new System.Drawing.Size(90, 17);
            this.uOptELVOVELFilledupPage4MandetoryFields.TabIndex = 3;
            // 
            // uOptELVOVELFilledupPage1MandetoryFields
            // 
            this.uOptELVOVELFilledupPage1MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem59.DataValue = "Yes";
            valueListItem59.DisplayText = "Yes";
            valueListItem60.DataValue = "No";
            valueListItem60.DisplayText = "No";
            this.uOptELVOVELFilledupPage1MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem59,
            valueListItem60});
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
        }
    }
}
