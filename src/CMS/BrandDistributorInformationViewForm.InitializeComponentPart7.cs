/*
 * Builds read-only Yes/No checklists; View File labels share one handler, differing only in Tag.
 */
namespace CMS
{
    public partial class BrandDistributorInformationViewForm : BaseForm
    {


        void InitializeComponentPart7()
        {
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
            Infragistics.Win.Appearance appearance43 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance44 = new Infragistics.Win.Appearance();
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
            Infragistics.Win.ValueListItem valueListItem82 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem83 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem84 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem85 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem86 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem87 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem88 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance45 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance46 = new Infragistics.Win.Appearance();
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

            valueListItem50.DataValue = "Yes";
            valueListItem50.DisplayText = "Yes";
            valueListItem51.DataValue = "No";
            valueListItem51.DisplayText = "No";
            this.uOptAddressProofTalliesWIthPAN.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem50,
            valueListItem51});
            this.uOptAddressProofTalliesWIthPAN.ItemSpacingHorizontal = 10;
            this.uOptAddressProofTalliesWIthPAN.Location = new System.Drawing.Point(356, 193);
            this.uOptAddressProofTalliesWIthPAN.Name = "uOptAddressProofTalliesWIthPAN";
            this.uOptAddressProofTalliesWIthPAN.Size = new System.Drawing.Size(90, 17);
            this.uOptAddressProofTalliesWIthPAN.TabIndex = 7;
            //
            // uOptAddressProofTalliesWithIDProof
            //
            this.uOptAddressProofTalliesWithIDProof.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptAddressProofTalliesWithIDProof.Enabled = false;
            valueListItem52.DataValue = "Yes";
            valueListItem52.DisplayText = "Yes";
            valueListItem53.DataValue = "No";
            valueListItem53.DisplayText = "No";
            this.uOptAddressProofTalliesWithIDProof.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem52,
            valueListItem53});
            this.uOptAddressProofTalliesWithIDProof.ItemSpacingHorizontal = 10;
            this.uOptAddressProofTalliesWithIDProof.Location = new System.Drawing.Point(356, 171);
            this.uOptAddressProofTalliesWithIDProof.Name = "uOptAddressProofTalliesWithIDProof";
            this.uOptAddressProofTalliesWithIDProof.Size = new System.Drawing.Size(90, 17);
            this.uOptAddressProofTalliesWithIDProof.TabIndex = 6;
            //
            // uOptAddressProofType
            //
            this.uOptAddressProofType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem54.DataValue = "Aadhar Card";
            valueListItem54.DisplayText = "Aadhar Card";
            valueListItem55.DataValue = "Passport";
            valueListItem55.DisplayText = "Passport";
            this.uOptAddressProofType.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem54,
            valueListItem55});
            this.uOptAddressProofType.ItemSpacingHorizontal = 10;
            this.uOptAddressProofType.Location = new System.Drawing.Point(45, 146);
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
            this.ultraLabel115.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel115.Location = new System.Drawing.Point(28, 121);
            this.ultraLabel115.Name = "ultraLabel115";
            this.ultraLabel115.Size = new System.Drawing.Size(186, 16);
            this.ultraLabel115.TabIndex = 92;
            this.ultraLabel115.Text = "Signed copy of Address Proof";
            //
            // uOptIDProofSignedAndStamped
            //
            this.uOptIDProofSignedAndStamped.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptIDProofSignedAndStamped.Enabled = false;
            valueListItem56.DataValue = "Yes";
            valueListItem56.DisplayText = "Yes";
            valueListItem57.DataValue = "No";
            valueListItem57.DisplayText = "No";
            this.uOptIDProofSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem56,
            valueListItem57});
            this.uOptIDProofSignedAndStamped.ItemSpacingHorizontal = 10;
            this.uOptIDProofSignedAndStamped.Location = new System.Drawing.Point(356, 99);
            this.uOptIDProofSignedAndStamped.Name = "uOptIDProofSignedAndStamped";
            this.uOptIDProofSignedAndStamped.Size = new System.Drawing.Size(90, 17);
            this.uOptIDProofSignedAndStamped.TabIndex = 3;
            //
            // uOptIDProofTalliesWIthPAN
            //
            this.uOptIDProofTalliesWIthPAN.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptIDProofTalliesWIthPAN.Enabled = false;
            valueListItem58.DataValue = "Yes";
            valueListItem58.DisplayText = "Yes";
            valueListItem59.DataValue = "No";
            valueListItem59.DisplayText = "No";
            this.uOptIDProofTalliesWIthPAN.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem58,
            valueListItem59});
            this.uOptIDProofTalliesWIthPAN.ItemSpacingHorizontal = 10;
            this.uOptIDProofTalliesWIthPAN.Location = new System.Drawing.Point(356, 74);
            this.uOptIDProofTalliesWIthPAN.Name = "uOptIDProofTalliesWIthPAN";
            this.uOptIDProofTalliesWIthPAN.Size = new System.Drawing.Size(90, 17);
            this.uOptIDProofTalliesWIthPAN.TabIndex = 2;
            //
            // uOptIDProofType
            //
            this.uOptIDProofType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem60.DataValue = "Aadhar Card";
            valueListItem60.DisplayText = "Aadhar Card";
            valueListItem61.DataValue = "Passport";
            valueListItem61.DisplayText = "Passport";
            valueListItem62.DataValue = "Driving License";
            valueListItem62.DisplayText = "Driving License";
            this.uOptIDProofType.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem60,
            valueListItem61,
            valueListItem62});
            this.uOptIDProofType.ItemSpacingHorizontal = 10;
            this.uOptIDProofType.Location = new System.Drawing.Point(46, 47);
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
            this.ultraLabel111.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel111.Location = new System.Drawing.Point(28, 23);
            this.ultraLabel111.Name = "ultraLabel111";
            this.ultraLabel111.Size = new System.Drawing.Size(57, 16);
            this.ultraLabel111.TabIndex = 83;
            this.ultraLabel111.Text = "ID Proof";
            //
            // ultraTabPageControl3
            //
            this.ultraTabPageControl3.Controls.Add(this.uGrpBoxSELRADEX);
            this.ultraTabPageControl3.Controls.Add(this.uGrpBoxELVOVEL);
            this.ultraTabPageControl3.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabPageControl3.Name = "ultraTabPageControl3";
            this.ultraTabPageControl3.Size = new System.Drawing.Size(992, 448);
            //
            // uGrpBoxSELRADEX
            //
            this.uGrpBoxSELRADEX.Controls.Add(this.ultraLabel44);
            this.uGrpBoxSELRADEX.Controls.Add(this.ultraLabel45);
            this.uGrpBoxSELRADEX.Controls.Add(this.ultraLabel4);
            this.uGrpBoxSELRADEX.Controls.Add(this.ublSeperator);
            this.uGrpBoxSELRADEX.Controls.Add(this.ultraLabel176);
            this.uGrpBoxSELRADEX.Controls.Add(this.uTxtSELRADEXBankNameOfBlankCheque);
            this.uGrpBoxSELRADEX.Controls.Add(this.ultraLabel182);
            this.uGrpBoxSELRADEX.Controls.Add(this.uOptSELRADEXBlankChequeIsNoCrossed);
            this.uGrpBoxSELRADEX.Controls.Add(this.uOptSELRADEXBlankChequeContainsNoDate);
            this.uGrpBoxSELRADEX.Controls.Add(this.uOptSELRADEXBlankChequeValidSignature);
            this.uGrpBoxSELRADEX.Controls.Add(this.uOptSELRADEXBlankChequeNonCooperativeBank);
            this.uGrpBoxSELRADEX.Controls.Add(this.uOptSELRADEXBlankCheque3Leaf);
            this.uGrpBoxSELRADEX.Controls.Add(this.ultraLabel149);
            this.uGrpBoxSELRADEX.Controls.Add(this.ultraLabel148);
            this.uGrpBoxSELRADEX.Controls.Add(this.ultraLabel146);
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
            this.uGrpBoxSELRADEX.Text = "Contoso Holdings";
            //
            // ultraLabel44
            //
            appearance43.ForeColor = System.Drawing.Color.Blue;
            this.ultraLabel44.Appearance = appearance43;
            this.ultraLabel44.AutoSize = true;
            this.ultraLabel44.Cursor = System.Windows.Forms.Cursors.Hand;
            this.ultraLabel44.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel44.Location = new System.Drawing.Point(311, 377);
            this.ultraLabel44.Name = "ultraLabel44";
            this.ultraLabel44.Size = new System.Drawing.Size(89, 16);
            this.ultraLabel44.TabIndex = 125;
            this.ultraLabel44.Tag = "SELRADEX_FULL_FORM";
            this.ultraLabel44.Text = "View File";
            this.ultraLabel44.Click += new System.EventHandler(this.ulblViewImage_Click);
            //
            // ultraLabel45
            //
            appearance44.ForeColor = System.Drawing.Color.Blue;
            this.ultraLabel45.Appearance = appearance44;
            this.ultraLabel45.AutoSize = true;
            this.ultraLabel45.Cursor = System.Windows.Forms.Cursors.Hand;
            this.ultraLabel45.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel45.Location = new System.Drawing.Point(311, 204);
            this.ultraLabel45.Name = "ultraLabel45";
            this.ultraLabel45.Size = new System.Drawing.Size(89, 16);
            this.ultraLabel45.TabIndex = 124;
            this.ultraLabel45.Tag = "SELRADEX_BLANK_CHEQUE";
            this.ultraLabel45.Text = "View File";
            this.ultraLabel45.Click += new System.EventHandler(this.ulblViewImage_Click);
			//
            // ultraLabel4
            //
            this.ultraLabel4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft;
            this.ultraLabel4.Location = new System.Drawing.Point(17, 196);
            this.ultraLabel4.Name = "ultraLabel4";
            this.ultraLabel4.Size = new System.Drawing.Size(451, 1);
            this.ultraLabel4.TabIndex = 123;
            //
            // ublSeperator
            //
            this.ublSeperator.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft;
            this.ublSeperator.Location = new System.Drawing.Point(16, 366);
            this.ublSeperator.Name = "ublSeperator";
            this.ublSeperator.Size = new System.Drawing.Size(451, 1);
            this.ublSeperator.TabIndex = 122;
            //
            // ultraLabel176
            //
            this.ultraLabel176.AutoSize = true;
            this.ultraLabel176.Location = new System.Drawing.Point(15, 377);
            this.ultraLabel176.Name = "ultraLabel176";
            this.ultraLabel176.Size = new System.Drawing.Size(129, 16);
            this.ultraLabel176.TabIndex = 120;
            this.ultraLabel176.Text = "Upload Complete Form";
            //
            // uTxtSELRADEXBankNameOfBlankCheque
            //
            this.uTxtSELRADEXBankNameOfBlankCheque.Location = new System.Drawing.Point(311, 245);
            this.uTxtSELRADEXBankNameOfBlankCheque.Name = "uTxtSELRADEXBankNameOfBlankCheque";
            this.uTxtSELRADEXBankNameOfBlankCheque.ReadOnly = true;
            this.uTxtSELRADEXBankNameOfBlankCheque.Size = new System.Drawing.Size(156, 23);
            this.uTxtSELRADEXBankNameOfBlankCheque.TabIndex = 10;
            //
            // ultraLabel182
            //
            this.ultraLabel182.AutoSize = true;
            this.ultraLabel182.Location = new System.Drawing.Point(32, 249);
            this.ultraLabel182.Name = "ultraLabel182";
            this.ultraLabel182.Size = new System.Drawing.Size(141, 16);
            this.ultraLabel182.TabIndex = 118;
            this.ultraLabel182.Text = "Bank Name of 3 cheques";
            //
            // uOptSELRADEXBlankChequeIsNoCrossed
            //
            this.uOptSELRADEXBlankChequeIsNoCrossed.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptSELRADEXBlankChequeIsNoCrossed.Enabled = false;
            valueListItem63.DataValue = "Yes";
            valueListItem63.DisplayText = "Yes";
            valueListItem64.DataValue = "No";
            valueListItem64.DisplayText = "No";
            this.uOptSELRADEXBlankChequeIsNoCrossed.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem63,
            valueListItem64});
            this.uOptSELRADEXBlankChequeIsNoCrossed.ItemSpacingHorizontal = 10;
            this.uOptSELRADEXBlankChequeIsNoCrossed.Location = new System.Drawing.Point(381, 341);
            this.uOptSELRADEXBlankChequeIsNoCrossed.Name = "uOptSELRADEXBlankChequeIsNoCrossed";
            this.uOptSELRADEXBlankChequeIsNoCrossed.Size = new System.Drawing.Size(90, 17);
            this.uOptSELRADEXBlankChequeIsNoCrossed.TabIndex = 14;
            //
            // uOptSELRADEXBlankChequeContainsNoDate
            //
            this.uOptSELRADEXBlankChequeContainsNoDate.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptSELRADEXBlankChequeContainsNoDate.Enabled = false;
            valueListItem65.DataValue = "Yes";
            valueListItem65.DisplayText = "Yes";
            valueListItem66.DataValue = "No";
            valueListItem66.DisplayText = "No";
            this.uOptSELRADEXBlankChequeContainsNoDate.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem65,
            valueListItem66});
            this.uOptSELRADEXBlankChequeContainsNoDate.ItemSpacingHorizontal = 10;
            this.uOptSELRADEXBlankChequeContainsNoDate.Location = new System.Drawing.Point(381, 319);
            this.uOptSELRADEXBlankChequeContainsNoDate.Name = "uOptSELRADEXBlankChequeContainsNoDate";
            this.uOptSELRADEXBlankChequeContainsNoDate.Size = new System.Drawing.Size(90, 17);
            this.uOptSELRADEXBlankChequeContainsNoDate.TabIndex = 13;
            //
            // uOptSELRADEXBlankChequeValidSignature
            //
            this.uOptSELRADEXBlankChequeValidSignature.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptSELRADEXBlankChequeValidSignature.Enabled = false;
            valueListItem67.DataValue = "Yes";
            valueListItem67.DisplayText = "Yes";
            valueListItem68.DataValue = "No";
            valueListItem68.DisplayText = "No";
            this.uOptSELRADEXBlankChequeValidSignature.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem67,
            valueListItem68});
            this.uOptSELRADEXBlankChequeValidSignature.ItemSpacingHorizontal = 10;
            this.uOptSELRADEXBlankChequeValidSignature.Location = new System.Drawing.Point(381, 296);
            this.uOptSELRADEXBlankChequeValidSignature.Name = "uOptSELRADEXBlankChequeValidSignature";
            this.uOptSELRADEXBlankChequeValidSignature.Size = new System.Drawing.Size(90, 17);
            this.uOptSELRADEXBlankChequeValidSignature.TabIndex = 12;
            //
            // uOptSELRADEXBlankChequeNonCooperativeBank
            //
            this.uOptSELRADEXBlankChequeNonCooperativeBank.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptSELRADEXBlankChequeNonCooperativeBank.Enabled = false;
            valueListItem69.DataValue = "Yes";
            valueListItem69.DisplayText = "Yes";
            valueListItem70.DataValue = "No";
            valueListItem70.DisplayText = "No";
            this.uOptSELRADEXBlankChequeNonCooperativeBank.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem69,
            valueListItem70});
            this.uOptSELRADEXBlankChequeNonCooperativeBank.ItemSpacingHorizontal = 10;
            this.uOptSELRADEXBlankChequeNonCooperativeBank.Location = new System.Drawing.Point(381, 271);
            this.uOptSELRADEXBlankChequeNonCooperativeBank.Name = "uOptSELRADEXBlankChequeNonCooperativeBank";
            this.uOptSELRADEXBlankChequeNonCooperativeBank.Size = new System.Drawing.Size(90, 17);
            this.uOptSELRADEXBlankChequeNonCooperativeBank.TabIndex = 11;
            //
            // uOptSELRADEXBlankCheque3Leaf
            //
            this.uOptSELRADEXBlankCheque3Leaf.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptSELRADEXBlankCheque3Leaf.Enabled = false;
            valueListItem71.DataValue = "Yes";
            valueListItem71.DisplayText = "Yes";
            valueListItem72.DataValue = "No";
            valueListItem72.DisplayText = "No";
            this.uOptSELRADEXBlankCheque3Leaf.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem71,
            valueListItem72});
            this.uOptSELRADEXBlankCheque3Leaf.ItemSpacingHorizontal = 10;
            this.uOptSELRADEXBlankCheque3Leaf.Location = new System.Drawing.Point(381, 226);
            this.uOptSELRADEXBlankCheque3Leaf.Name = "uOptSELRADEXBlankCheque3Leaf";
            this.uOptSELRADEXBlankCheque3Leaf.Size = new System.Drawing.Size(90, 17);
            this.uOptSELRADEXBlankCheque3Leaf.TabIndex = 9;
            //
            // ultraLabel149
            //
            this.ultraLabel149.AutoSize = true;
            this.ultraLabel149.Location = new System.Drawing.Point(32, 341);
            this.ultraLabel149.Name = "ultraLabel149";
            this.ultraLabel149.Size = new System.Drawing.Size(81, 16);
            this.ultraLabel149.TabIndex = 105;
            this.ultraLabel149.Text = "Is not crossed";
            //
            // ultraLabel148
            //
            this.ultraLabel148.AutoSize = true;
            this.ultraLabel148.Location = new System.Drawing.Point(32, 319);
            this.ultraLabel148.Name = "ultraLabel148";
            this.ultraLabel148.Size = new System.Drawing.Size(97, 16);
            this.ultraLabel148.TabIndex = 106;
            this.ultraLabel148.Text = "Contains no date";
            //
            // ultraLabel146
            //
            this.ultraLabel146.AutoSize = true;
            this.ultraLabel146.Location = new System.Drawing.Point(32, 297);
            this.ultraLabel146.Name = "ultraLabel146";
            this.ultraLabel146.Size = new System.Drawing.Size(292, 16);
            this.ultraLabel146.TabIndex = 107;
            this.ultraLabel146.Text = "Contains valid signature of representative and stamp";
            //
            // ultraLabel141
            //
            this.ultraLabel141.AutoSize = true;
            this.ultraLabel141.Location = new System.Drawing.Point(32, 272);
            this.ultraLabel141.Name = "ultraLabel141";
            this.ultraLabel141.Size = new System.Drawing.Size(164, 16);
            this.ultraLabel141.TabIndex = 109;
            this.ultraLabel141.Text = "Not of any cooperative banks";
            //
            // ultraLabel140
            //
            this.ultraLabel140.AutoSize = true;
            this.ultraLabel140.Location = new System.Drawing.Point(32, 227);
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
            this.uOptSELRADEXRepresentativeSignatureOnPage6.Enabled = false;
            valueListItem73.DataValue = "Yes";
            valueListItem73.DisplayText = "Yes";
            valueListItem74.DataValue = "No";
            valueListItem74.DisplayText = "No";
            this.uOptSELRADEXRepresentativeSignatureOnPage6.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem73,
            valueListItem74});
            this.uOptSELRADEXRepresentativeSignatureOnPage6.ItemSpacingHorizontal = 10;
            this.uOptSELRADEXRepresentativeSignatureOnPage6.Location = new System.Drawing.Point(311, 173);
            this.uOptSELRADEXRepresentativeSignatureOnPage6.Name = "uOptSELRADEXRepresentativeSignatureOnPage6";
            this.uOptSELRADEXRepresentativeSignatureOnPage6.Size = new System.Drawing.Size(90, 17);
            this.uOptSELRADEXRepresentativeSignatureOnPage6.TabIndex = 7;
            //
            // uOptSELRADEXRepresentativePhotographOnPage1
            //
            this.uOptSELRADEXRepresentativePhotographOnPage1.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptSELRADEXRepresentativePhotographOnPage1.Enabled = false;
            valueListItem75.DataValue = "Yes";
            valueListItem75.DisplayText = "Yes";
            valueListItem76.DataValue = "No";
            valueListItem76.DisplayText = "No";
            this.uOptSELRADEXRepresentativePhotographOnPage1.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem75,
            valueListItem76});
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
            this.uOptSELRADEXRepresentativeSignatureOnPage1.Enabled = false;
            valueListItem77.DataValue = "Yes";
            valueListItem77.DisplayText = "Yes";
            valueListItem78.DataValue = "No";
            valueListItem78.DisplayText = "No";
            this.uOptSELRADEXRepresentativeSignatureOnPage1.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem77,
            valueListItem78});
            this.uOptSELRADEXRepresentativeSignatureOnPage1.ItemSpacingHorizontal = 10;
            this.uOptSELRADEXRepresentativeSignatureOnPage1.Location = new System.Drawing.Point(311, 131);
            this.uOptSELRADEXRepresentativeSignatureOnPage1.Name = "uOptSELRADEXRepresentativeSignatureOnPage1";
            this.uOptSELRADEXRepresentativeSignatureOnPage1.Size = new System.Drawing.Size(90, 17);
            this.uOptSELRADEXRepresentativeSignatureOnPage1.TabIndex = 5;
            //
            // uOptSELRADEXFilledupPage3MandetoryFields
            //
            this.uOptSELRADEXFilledupPage3MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptSELRADEXFilledupPage3MandetoryFields.Enabled = false;
            valueListItem79.DataValue = "Yes";
            valueListItem79.DisplayText = "Yes";
            valueListItem80.DataValue = "No";
            valueListItem80.DisplayText = "No";
            this.uOptSELRADEXFilledupPage3MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem79,
            valueListItem80});
            this.uOptSELRADEXFilledupPage3MandetoryFields.ItemSpacingHorizontal = 10;
            this.uOptSELRADEXFilledupPage3MandetoryFields.Location = new System.Drawing.Point(311, 65);
            this.uOptSELRADEXFilledupPage3MandetoryFields.Name = "uOptSELRADEXFilledupPage3MandetoryFields";
            this.uOptSELRADEXFilledupPage3MandetoryFields.Size = new System.Drawing.Size(90, 17);
            this.uOptSELRADEXFilledupPage3MandetoryFields.TabIndex = 2;
            //
            // uOptSELRADEXFilledupPage6MandetoryFields
            //
            this.uOptSELRADEXFilledupPage6MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptSELRADEXFilledupPage6MandetoryFields.Enabled = false;
            valueListItem81.DataValue = "Yes";
            valueListItem81.DisplayText = "Yes";
            valueListItem82.DataValue = "No";
            valueListItem82.DisplayText = "No";
            this.uOptSELRADEXFilledupPage6MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem81,
            valueListItem82});
            this.uOptSELRADEXFilledupPage6MandetoryFields.ItemSpacingHorizontal = 10;
            this.uOptSELRADEXFilledupPage6MandetoryFields.Location = new System.Drawing.Point(311, 108);
            this.uOptSELRADEXFilledupPage6MandetoryFields.Name = "uOptSELRADEXFilledupPage6MandetoryFields";
            this.uOptSELRADEXFilledupPage6MandetoryFields.Size = new System.Drawing.Size(90, 17);
            this.uOptSELRADEXFilledupPage6MandetoryFields.TabIndex = 4;
            //
            // uOptSELRADEXFilledupPage2MandetoryFields
            //
            this.uOptSELRADEXFilledupPage2MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptSELRADEXFilledupPage2MandetoryFields.Enabled = false;
            valueListItem83.DataValue = "Yes";
            valueListItem83.DisplayText = "Yes";
            valueListItem84.DataValue = "No";
            valueListItem84.DisplayText = "No";
            this.uOptSELRADEXFilledupPage2MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem83,
            valueListItem84});
            this.uOptSELRADEXFilledupPage2MandetoryFields.ItemSpacingHorizontal = 10;
            this.uOptSELRADEXFilledupPage2MandetoryFields.Location = new System.Drawing.Point(311, 42);
            this.uOptSELRADEXFilledupPage2MandetoryFields.Name = "uOptSELRADEXFilledupPage2MandetoryFields";
            this.uOptSELRADEXFilledupPage2MandetoryFields.Size = new System.Drawing.Size(90, 17);
            this.uOptSELRADEXFilledupPage2MandetoryFields.TabIndex = 1;
            //
            // uOptSELRADEXFilledupPage4MandetoryFields
            //
            this.uOptSELRADEXFilledupPage4MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptSELRADEXFilledupPage4MandetoryFields.Enabled = false;
            valueListItem85.DataValue = "Yes";
            valueListItem85.DisplayText = "Yes";
            valueListItem86.DataValue = "No";
            valueListItem86.DisplayText = "No";
            this.uOptSELRADEXFilledupPage4MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem85,
            valueListItem86});
            this.uOptSELRADEXFilledupPage4MandetoryFields.ItemSpacingHorizontal = 10;
            this.uOptSELRADEXFilledupPage4MandetoryFields.Location = new System.Drawing.Point(311, 86);
            this.uOptSELRADEXFilledupPage4MandetoryFields.Name = "uOptSELRADEXFilledupPage4MandetoryFields";
            this.uOptSELRADEXFilledupPage4MandetoryFields.Size = new System.Drawing.Size(90, 17);
            this.uOptSELRADEXFilledupPage4MandetoryFields.TabIndex = 3;
            //
            // uOptSELRADEXFilledupPage1MandetoryFields
            //
            this.uOptSELRADEXFilledupPage1MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptSELRADEXFilledupPage1MandetoryFields.Enabled = false;
            valueListItem87.DataValue = "Yes";
            valueListItem87.DisplayText = "Yes";
            valueListItem88.DataValue = "No";
            valueListItem88.DisplayText = "No";
            this.uOptSELRADEXFilledupPage1MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem87,
            valueListItem88});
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
            this.uGrpBoxELVOVEL.Controls.Add(this.ultraLabel47);
            this.uGrpBoxELVOVEL.Controls.Add(this.ultraLabel48);
            this.uGrpBoxELVOVEL.Controls.Add(this.ultraLabel184);
            this.uGrpBoxELVOVEL.Controls.Add(this.ultraLabel183);
            this.uGrpBoxELVOVEL.Controls.Add(this.ultraLabel177);
            this.uGrpBoxELVOVEL.Controls.Add(this.uTxtELVOVELBankNameOfBlankCheque);
            this.uGrpBoxELVOVEL.Controls.Add(this.ultraLabel142);
            this.uGrpBoxELVOVEL.Controls.Add(this.uOptELVOVELBlankChequeIsNoCrossed);
            this.uGrpBoxELVOVEL.Controls.Add(this.uOptELVOVELBlankChequeContainsNoDate);
            this.uGrpBoxELVOVEL.Controls.Add(this.uOptELVOVELBlankChequeValidSignature);
            this.uGrpBoxELVOVEL.Controls.Add(this.uOptELVOVELBlankChequeNonCooperativeBank);
            this.uGrpBoxELVOVEL.Controls.Add(this.uOptELVOVELBlankCheque3Leaf);
            this.uGrpBoxELVOVEL.Controls.Add(this.ultraLabel144);
            this.uGrpBoxELVOVEL.Controls.Add(this.ultraLabel151);
            this.uGrpBoxELVOVEL.Controls.Add(this.ultraLabel160);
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
            this.uGrpBoxELVOVEL.Text = "Fabrikam Partners";
            //
            // ultraLabel47
            //
            appearance45.ForeColor = System.Drawing.Color.Blue;
            this.ultraLabel47.Appearance = appearance45;
            this.ultraLabel47.AutoSize = true;
            this.ultraLabel47.Cursor = System.Windows.Forms.Cursors.Hand;
            this.ultraLabel47.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel47.Location = new System.Drawing.Point(312, 377);
            this.ultraLabel47.Name = "ultraLabel47";
            this.ultraLabel47.Size = new System.Drawing.Size(89, 16);
            this.ultraLabel47.TabIndex = 157;
            this.ultraLabel47.Tag = "ELVOVEL_FULL_FORM";
            this.ultraLabel47.Text = "View File";
            this.ultraLabel47.Click += new System.EventHandler(this.ulblViewImage_Click);
            //
            // ultraLabel48
            //
            appearance46.ForeColor = System.Drawing.Color.Blue;
            this.ultraLabel48.Appearance = appearance46;
            this.ultraLabel48.AutoSize = true;
            this.ultraLabel48.Cursor = System.Windows.Forms.Cursors.Hand;
            this.ultraLabel48.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel48.Location = new System.Drawing.Point(312, 205);
            this.ultraLabel48.Name = "ultraLabel48";
            this.ultraLabel48.Size = new System.Drawing.Size(89, 16);
            this.ultraLabel48.TabIndex = 156;
            this.ultraLabel48.Tag = "ELVOVEL_BLANK_CHEQUE";
            this.ultraLabel48.Text = "View File";
            this.ultraLabel48.Click += new System.EventHandler(this.ulblViewImage_Click);
			//
            // ultraLabel184
            //
            this.ultraLabel184.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft;
            this.ultraLabel184.Location = new System.Drawing.Point(16, 366);
            this.ultraLabel184.Name = "ultraLabel184";
            this.ultraLabel184.Size = new System.Drawing.Size(451, 1);
            this.ultraLabel184.TabIndex = 155;
            //
            // ultraLabel183
            //
            this.ultraLabel183.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.InsetSoft;
            this.ultraLabel183.Location = new System.Drawing.Point(16, 197);
            this.ultraLabel183.Name = "ultraLabel183";
            this.ultraLabel183.Size = new System.Drawing.Size(451, 1);
            this.ultraLabel183.TabIndex = 154;
            //
            // ultraLabel177
            //
            this.ultraLabel177.AutoSize = true;
            this.ultraLabel177.Location = new System.Drawing.Point(16, 377);
            this.ultraLabel177.Name = "ultraLabel177";
            this.ultraLabel177.Size = new System.Drawing.Size(129, 16);
            this.ultraLabel177.TabIndex = 152;
            this.ultraLabel177.Text = "Upload Complete Form";
            //
            // uTxtELVOVELBankNameOfBlankCheque
            //
            this.uTxtELVOVELBankNameOfBlankCheque.Location = new System.Drawing.Point(312, 244);
            this.uTxtELVOVELBankNameOfBlankCheque.Name = "uTxtELVOVELBankNameOfBlankCheque";
            this.uTxtELVOVELBankNameOfBlankCheque.ReadOnly = true;
            this.uTxtELVOVELBankNameOfBlankCheque.Size = new System.Drawing.Size(153, 23);
            this.uTxtELVOVELBankNameOfBlankCheque.TabIndex = 10;
            //
            // ultraLabel142
            //
            this.ultraLabel142.AutoSize = true;
            this.ultraLabel142.Location = new System.Drawing.Point(33, 249);
            this.ultraLabel142.Name = "ultraLabel142";
            this.ultraLabel142.Size = new System.Drawing.Size(141, 16);
            this.ultraLabel142.TabIndex = 150;
            this.ultraLabel142.Text = "Bank Name of 3 cheques";
            //
            // uOptELVOVELBlankChequeIsNoCrossed
            //
            this.uOptELVOVELBlankChequeIsNoCrossed.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptELVOVELBlankChequeIsNoCrossed.Enabled = false;
            valueListItem89.DataValue = "Yes";
            valueListItem89.DisplayText = "Yes";
            valueListItem90.DataValue = "No";
            valueListItem90.DisplayText = "No";
            this.uOptELVOVELBlankChequeIsNoCrossed.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem89,
            valueListItem90});
            this.uOptELVOVELBlankChequeIsNoCrossed.ItemSpacingHorizontal = 10;
            this.uOptELVOVELBlankChequeIsNoCrossed.Location = new System.Drawing.Point(379, 340);
            this.uOptELVOVELBlankChequeIsNoCrossed.Name = "uOptELVOVELBlankChequeIsNoCrossed";
            this.uOptELVOVELBlankChequeIsNoCrossed.Size = new System.Drawing.Size(90, 17);
            this.uOptELVOVELBlankChequeIsNoCrossed.TabIndex = 14;
            //
            // uOptELVOVELBlankChequeContainsNoDate
            //
            this.uOptELVOVELBlankChequeContainsNoDate.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptELVOVELBlankChequeContainsNoDate.Enabled = false;
            valueListItem91.DataValue = "Yes";
            valueListItem91.DisplayText = "Yes";
            valueListItem92.DataValue = "No";
            valueListItem92.DisplayText = "No";
            this.uOptELVOVELBlankChequeContainsNoDate.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem91,
            valueListItem92});
            this.uOptELVOVELBlankChequeContainsNoDate.ItemSpacingHorizontal = 10;
            this.uOptELVOVELBlankChequeContainsNoDate.Location = new System.Drawing.Point(379, 318);
            this.uOptELVOVELBlankChequeContainsNoDate.Name = "uOptELVOVELBlankChequeContainsNoDate";
            this.uOptELVOVELBlankChequeContainsNoDate.Size = new System.Drawing.Size(90, 17);
            this.uOptELVOVELBlankChequeContainsNoDate.TabIndex = 13;
            //
            // uOptELVOVELBlankChequeValidSignature
            //
            this.uOptELVOVELBlankChequeValidSignature.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptELVOVELBlankChequeValidSignature.Enabled = false;
            valueListItem93.DataValue = "Yes";
            valueListItem93.DisplayText = "Yes";
            valueListItem94.DataValue = "No";
            valueListItem94.DisplayText = "No";
            this.uOptELVOVELBlankChequeValidSignature.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem93,
            valueListItem94});
            this.uOptELVOVELBlankChequeValidSignature.ItemSpacingHorizontal = 10;
            this.uOptELVOVELBlankChequeValidSignature.Location = new System.Drawing.Point(379, 295);
            this.uOptELVOVELBlankChequeValidSignature.Name = "uOptELVOVELBlankChequeValidSignature";
            this.uOptELVOVELBlankChequeValidSignature.Size = new System.Drawing.Size(90, 17);
            this.uOptELVOVELBlankChequeValidSignature.TabIndex = 12;
            //
            // uOptELVOVELBlankChequeNonCooperativeBank
            //
            this.uOptELVOVELBlankChequeNonCooperativeBank.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptELVOVELBlankChequeNonCooperativeBank.Enabled = false;
            valueListItem95.DataValue = "Yes";
            valueListItem95.DisplayText = "Yes";
            valueListItem96.DataValue = "No";
            valueListItem96.DisplayText = "No";
            this.uOptELVOVELBlankChequeNonCooperativeBank.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem95,
            valueListItem96});
            this.uOptELVOVELBlankChequeNonCooperativeBank.ItemSpacingHorizontal = 10;
            this.uOptELVOVELBlankChequeNonCooperativeBank.Location = new System.Drawing.Point(379, 270);
            this.uOptELVOVELBlankChequeNonCooperativeBank.Name = "uOptELVOVELBlankChequeNonCooperativeBank";
            this.uOptELVOVELBlankChequeNonCooperativeBank.Size = new System.Drawing.Size(90, 17);
            this.uOptELVOVELBlankChequeNonCooperativeBank.TabIndex = 11;
            //
            // uOptELVOVELBlankCheque3Leaf
            //
            this.uOptELVOVELBlankCheque3Leaf.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptELVOVELBlankCheque3Leaf.Enabled = false;
            valueListItem97.DataValue = "Yes";
            valueListItem97.DisplayText = "Yes";
            valueListItem98.DataValue = "No";
            valueListItem98.DisplayText = "No";
            this.uOptELVOVELBlankCheque3Leaf.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem97,
            valueListItem98});
            this.uOptELVOVELBlankCheque3Leaf.ItemSpacingHorizontal = 10;
            this.uOptELVOVELBlankCheque3Leaf.Location = new System.Drawing.Point(379, 225);
            this.uOptELVOVELBlankCheque3Leaf.Name = "uOptELVOVELBlankCheque3Leaf";
            this.uOptELVOVELBlankCheque3Leaf.Size = new System.Drawing.Size(90, 17);
            this.uOptELVOVELBlankCheque3Leaf.TabIndex = 9;
            //
            // ultraLabel144
            //
            this.ultraLabel144.AutoSize = true;
            this.ultraLabel144.Location = new System.Drawing.Point(33, 341);
        }
    }
}
