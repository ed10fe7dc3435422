namespace CMS
{
    public partial class BrandDistributorshipEditorForm
    {
        private void InitializeComponentPart7()
        {
            Infragistics.Win.ValueListItem valueListItem11 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem12 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem13 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem14 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem15 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance32 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem16 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem17 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem18 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem19 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem20 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem21 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem22 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem23 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem24 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance33 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance34 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance35 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance36 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance37 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance38 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance39 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance40 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem25 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem26 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem27 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem28 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance41 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance42 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance43 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance44 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance45 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem1 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem2 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem3 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem4 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance46 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance47 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance48 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance49 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance50 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance51 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance52 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem5 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem6 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem7 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance53 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance54 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance55 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance56 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance57 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton1 = new Infragistics.Win.UltraWinEditors.EditorButton("Browse");
            Infragistics.Win.Appearance appearance1 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinEditors.EditorButton editorButton2 = new Infragistics.Win.UltraWinEditors.EditorButton("Remove");
            Infragistics.Win.Appearance appearance2 = new Infragistics.Win.Appearance();
            // 
            // uOptHasHouseProperty
            // 
            valueListItem11.DataValue = "Yes";
            valueListItem11.DisplayText = "Yes";
            valueListItem12.DataValue = "No";
            valueListItem12.DisplayText = "No";
            this.uOptHasHouseProperty.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem11,
            valueListItem12});
            this.uOptHasHouseProperty.ItemSpacingHorizontal = 10;
            this.uOptHasHouseProperty.Location = new System.Drawing.Point(290, 404);
            this.uOptHasHouseProperty.Name = "uOptHasHouseProperty";
            this.uOptHasHouseProperty.Size = new System.Drawing.Size(101, 17);
            this.uOptHasHouseProperty.TabIndex = 14;
            // 
            // uOptUsedFor4Wheelers
            // 
            this.uOptUsedFor4Wheelers.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem13.DataValue = "Business";
            valueListItem13.DisplayText = "Business";
            valueListItem14.DataValue = "Personal";
            valueListItem14.DisplayText = "Personal";
            valueListItem15.DataValue = "Both";
            valueListItem15.DisplayText = "Both";
            this.uOptUsedFor4Wheelers.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem13,
            valueListItem14,
            valueListItem15});
            this.uOptUsedFor4Wheelers.ItemSpacingHorizontal = 10;
            this.uOptUsedFor4Wheelers.Location = new System.Drawing.Point(207, 337);
            this.uOptUsedFor4Wheelers.Name = "uOptUsedFor4Wheelers";
            this.uOptUsedFor4Wheelers.Size = new System.Drawing.Size(219, 17);
            this.uOptUsedFor4Wheelers.TabIndex = 12;
            // 
            // ultraLabel108
            // 
            appearance32.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel108.Appearance = appearance32;
            this.ultraLabel108.AutoSize = true;
            this.ultraLabel108.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel108.Location = new System.Drawing.Point(24, 382);
            this.ultraLabel108.Name = "ultraLabel108";
            this.ultraLabel108.Size = new System.Drawing.Size(231, 16);
            this.ultraLabel108.TabIndex = 71;
            this.ultraLabel108.Text = "Does the applicant own any land parcels?";
            // 
            // uOptHasLandPercel
            // 
            this.uOptHasLandPercel.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem16.DataValue = "Yes";
            valueListItem16.DisplayText = "Yes";
            valueListItem17.DataValue = "No";
            valueListItem17.DisplayText = "No";
            this.uOptHasLandPercel.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem16,
            valueListItem17});
            this.uOptHasLandPercel.ItemSpacingHorizontal = 10;
            this.uOptHasLandPercel.Location = new System.Drawing.Point(290, 382);
            this.uOptHasLandPercel.Name = "uOptHasLandPercel";
            this.uOptHasLandPercel.Size = new System.Drawing.Size(101, 17);
            this.uOptHasLandPercel.TabIndex = 13;
            // 
            // uOptUsedFor2Wheelers
            // 
            this.uOptUsedFor2Wheelers.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem18.DataValue = "Business";
            valueListItem18.DisplayText = "Business";
            valueListItem19.DataValue = "Personal";
            valueListItem19.DisplayText = "Personal";
            valueListItem20.DataValue = "Both";
            valueListItem20.DisplayText = "Both";
            this.uOptUsedFor2Wheelers.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem18,
            valueListItem19,
            valueListItem20});
            this.uOptUsedFor2Wheelers.ItemSpacingHorizontal = 10;
            this.uOptUsedFor2Wheelers.Location = new System.Drawing.Point(207, 272);
            this.uOptUsedFor2Wheelers.Name = "uOptUsedFor2Wheelers";
            this.uOptUsedFor2Wheelers.Size = new System.Drawing.Size(219, 17);
            this.uOptUsedFor2Wheelers.TabIndex = 9;
            // 
            // uOptHas4Wheelers
            // 
            this.uOptHas4Wheelers.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem21.DataValue = "Yes";
            valueListItem21.DisplayText = "Yes";
            valueListItem22.DataValue = "No";
            valueListItem22.DisplayText = "No";
            this.uOptHas4Wheelers.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem21,
            valueListItem22});
            this.uOptHas4Wheelers.ItemSpacingHorizontal = 10;
            this.uOptHas4Wheelers.Location = new System.Drawing.Point(232, 293);
            this.uOptHas4Wheelers.Name = "uOptHas4Wheelers";
            this.uOptHas4Wheelers.Size = new System.Drawing.Size(101, 17);
            this.uOptHas4Wheelers.TabIndex = 10;
            // 
            // uOptHas2Wheelers
            // 
            this.uOptHas2Wheelers.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem23.DataValue = "Yes";
            valueListItem23.DisplayText = "Yes";
            valueListItem24.DataValue = "No";
            valueListItem24.DisplayText = "No";
            this.uOptHas2Wheelers.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem23,
            valueListItem24});
            this.uOptHas2Wheelers.ItemSpacingHorizontal = 10;
            this.uOptHas2Wheelers.Location = new System.Drawing.Point(232, 229);
            this.uOptHas2Wheelers.Name = "uOptHas2Wheelers";
            this.uOptHas2Wheelers.Size = new System.Drawing.Size(101, 17);
            this.uOptHas2Wheelers.TabIndex = 7;
            // 
            // ultraLabel107
            // 
            appearance33.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel107.Appearance = appearance33;
            this.ultraLabel107.AutoSize = true;
            this.ultraLabel107.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel107.Location = new System.Drawing.Point(152, 337);
            this.ultraLabel107.Name = "ultraLabel107";
            this.ultraLabel107.Size = new System.Drawing.Size(49, 16);
            this.ultraLabel107.TabIndex = 134;
            this.ultraLabel107.Text = "used for";
            // 
            // ultraLabel104
            // 
            appearance34.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel104.Appearance = appearance34;
            this.ultraLabel104.AutoSize = true;
            this.ultraLabel104.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel104.Location = new System.Drawing.Point(152, 274);
            this.ultraLabel104.Name = "ultraLabel104";
            this.ultraLabel104.Size = new System.Drawing.Size(49, 16);
            this.ultraLabel104.TabIndex = 133;
            this.ultraLabel104.Text = "used for";
            // 
            // uTxtGodownAddress
            // 
            this.uTxtGodownAddress.Location = new System.Drawing.Point(98, 156);
            this.uTxtGodownAddress.Multiline = true;
            this.uTxtGodownAddress.Name = "uTxtGodownAddress";
            this.uTxtGodownAddress.Size = new System.Drawing.Size(355, 38);
            this.uTxtGodownAddress.TabIndex = 5;
            // 
            // uTxtOfficeAddress
            // 
            this.uTxtOfficeAddress.Location = new System.Drawing.Point(98, 65);
            this.uTxtOfficeAddress.Multiline = true;
            this.uTxtOfficeAddress.Name = "uTxtOfficeAddress";
            this.uTxtOfficeAddress.Size = new System.Drawing.Size(355, 38);
            this.uTxtOfficeAddress.TabIndex = 2;
            // 
            // ultraLabel100
            // 
            appearance35.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel100.Appearance = appearance35;
            this.ultraLabel100.AutoSize = true;
            this.ultraLabel100.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel100.Location = new System.Drawing.Point(24, 156);
            this.ultraLabel100.Name = "ultraLabel100";
            this.ultraLabel100.Size = new System.Drawing.Size(48, 16);
            this.ultraLabel100.TabIndex = 109;
            this.ultraLabel100.Text = "Address";
            // 
            // ultraLabel97
            // 
            appearance36.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel97.Appearance = appearance36;
            this.ultraLabel97.AutoSize = true;
            this.ultraLabel97.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel97.Location = new System.Drawing.Point(24, 65);
            this.ultraLabel97.Name = "ultraLabel97";
            this.ultraLabel97.Size = new System.Drawing.Size(48, 16);
            this.ultraLabel97.TabIndex = 110;
            this.ultraLabel97.Text = "Address";
            // 
            // uTxtApproxGodownSize
            // 
            this.uTxtApproxGodownSize.Location = new System.Drawing.Point(139, 130);
            this.uTxtApproxGodownSize.Name = "uTxtApproxGodownSize";
            this.uTxtApproxGodownSize.Size = new System.Drawing.Size(314, 23);
            this.uTxtApproxGodownSize.TabIndex = 4;
            // 
            // uTxtNoOf4Wheelers
            // 
            this.uTxtNoOf4Wheelers.Location = new System.Drawing.Point(207, 311);
            this.uTxtNoOf4Wheelers.Name = "uTxtNoOf4Wheelers";
            this.uTxtNoOf4Wheelers.Size = new System.Drawing.Size(59, 23);
            this.uTxtNoOf4Wheelers.TabIndex = 11;
            // 
            // uTxtNoOf2Wheelers
            // 
            this.uTxtNoOf2Wheelers.Location = new System.Drawing.Point(207, 247);
            this.uTxtNoOf2Wheelers.Name = "uTxtNoOf2Wheelers";
            this.uTxtNoOf2Wheelers.Size = new System.Drawing.Size(59, 23);
            this.uTxtNoOf2Wheelers.TabIndex = 8;
            // 
            // uTxtNumberOfEmployees
            // 
            this.uTxtNumberOfEmployees.Location = new System.Drawing.Point(272, 200);
            this.uTxtNumberOfEmployees.Name = "uTxtNumberOfEmployees";
            this.uTxtNumberOfEmployees.Size = new System.Drawing.Size(163, 23);
            this.uTxtNumberOfEmployees.TabIndex = 6;
            // 
            // uTxtApproxOfficeSize
            // 
            this.uTxtApproxOfficeSize.Location = new System.Drawing.Point(139, 39);
            this.uTxtApproxOfficeSize.Name = "uTxtApproxOfficeSize";
            this.uTxtApproxOfficeSize.Size = new System.Drawing.Size(314, 23);
            this.uTxtApproxOfficeSize.TabIndex = 1;
            // 
            // ultraLabel99
            // 
            appearance37.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel99.Appearance = appearance37;
            this.ultraLabel99.AutoSize = true;
            this.ultraLabel99.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel99.Location = new System.Drawing.Point(24, 134);
            this.ultraLabel99.Name = "ultraLabel99";
            this.ultraLabel99.Size = new System.Drawing.Size(109, 16);
            this.ultraLabel99.TabIndex = 123;
            this.ultraLabel99.Text = "If Yes, approx. size";
            // 
            // ultraLabel96
            // 
            appearance38.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel96.Appearance = appearance38;
            this.ultraLabel96.AutoSize = true;
            this.ultraLabel96.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel96.Location = new System.Drawing.Point(24, 43);
            this.ultraLabel96.Name = "ultraLabel96";
            this.ultraLabel96.Size = new System.Drawing.Size(109, 16);
            this.ultraLabel96.TabIndex = 122;
            this.ultraLabel96.Text = "If Yes, approx. size";
            // 
            // ultraLabel106
            // 
            appearance39.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel106.Appearance = appearance39;
            this.ultraLabel106.AutoSize = true;
            this.ultraLabel106.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel106.Location = new System.Drawing.Point(24, 315);
            this.ultraLabel106.Name = "ultraLabel106";
            this.ultraLabel106.Size = new System.Drawing.Size(177, 16);
            this.ultraLabel106.TabIndex = 121;
            this.ultraLabel106.Text = "If Yes, Number of such vehicles";
            // 
            // ultraLabel103
            // 
            appearance40.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel103.Appearance = appearance40;
            this.ultraLabel103.AutoSize = true;
            this.ultraLabel103.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel103.Location = new System.Drawing.Point(24, 251);
            this.ultraLabel103.Name = "ultraLabel103";
            this.ultraLabel103.Size = new System.Drawing.Size(177, 16);
            this.ultraLabel103.TabIndex = 120;
            this.ultraLabel103.Text = "If Yes, Number of such vehicles";
            // 
            // uOptIsGodownOwnedByDistributor
            // 
            this.uOptIsGodownOwnedByDistributor.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem25.DataValue = "Yes";
            valueListItem25.DisplayText = "Yes";
            valueListItem26.DataValue = "No";
            valueListItem26.DisplayText = "No";
            this.uOptIsGodownOwnedByDistributor.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem25,
            valueListItem26});
            this.uOptIsGodownOwnedByDistributor.ItemSpacingHorizontal = 10;
            this.uOptIsGodownOwnedByDistributor.Location = new System.Drawing.Point(408, 108);
            this.uOptIsGodownOwnedByDistributor.Name = "uOptIsGodownOwnedByDistributor";
            this.uOptIsGodownOwnedByDistributor.Size = new System.Drawing.Size(86, 17);
            this.uOptIsGodownOwnedByDistributor.TabIndex = 3;
            // 
            // uOptIsOfficeOwnedByDistributor
            // 
            this.uOptIsOfficeOwnedByDistributor.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem27.DataValue = "Yes";
            valueListItem27.DisplayText = "Yes";
            valueListItem28.DataValue = "No";
            valueListItem28.DisplayText = "No";
            this.uOptIsOfficeOwnedByDistributor.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem27,
            valueListItem28});
            this.uOptIsOfficeOwnedByDistributor.ItemSpacingHorizontal = 10;
            this.uOptIsOfficeOwnedByDistributor.Location = new System.Drawing.Point(408, 20);
            this.uOptIsOfficeOwnedByDistributor.Name = "uOptIsOfficeOwnedByDistributor";
            this.uOptIsOfficeOwnedByDistributor.Size = new System.Drawing.Size(86, 17);
            this.uOptIsOfficeOwnedByDistributor.TabIndex = 0;
            // 
            // ultraLabel101
            // 
            appearance41.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel101.Appearance = appearance41;
            this.ultraLabel101.AutoSize = true;
            this.ultraLabel101.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel101.Location = new System.Drawing.Point(6, 204);
            this.ultraLabel101.Name = "ultraLabel101";
            this.ultraLabel101.Size = new System.Drawing.Size(238, 16);
            this.ultraLabel101.TabIndex = 116;
            this.ultraLabel101.Text = "Number of staff employed by the applicant";
            // 
            // ultraLabel98
            // 
            appearance42.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel98.Appearance = appearance42;
            this.ultraLabel98.AutoSize = true;
            this.ultraLabel98.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel98.Location = new System.Drawing.Point(6, 111);
            this.ultraLabel98.Name = "ultraLabel98";
            this.ultraLabel98.Size = new System.Drawing.Size(369, 16);
            this.ultraLabel98.TabIndex = 115;
            this.ultraLabel98.Text = "Is the Godown used by the Distributor, owned by the Distributor*?";
            // 
            // ultraLabel105
            // 
            appearance43.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel105.Appearance = appearance43;
            this.ultraLabel105.AutoSize = true;
            this.ultraLabel105.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel105.Location = new System.Drawing.Point(6, 293);
            this.ultraLabel105.Name = "ultraLabel105";
            this.ultraLabel105.Size = new System.Drawing.Size(220, 16);
            this.ultraLabel105.TabIndex = 114;
            this.ultraLabel105.Text = "Does the applicant own any 4-wheeler?";
            // 
            // ultraLabel95
            // 
            appearance44.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel95.Appearance = appearance44;
            this.ultraLabel95.AutoSize = true;
            this.ultraLabel95.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel95.Location = new System.Drawing.Point(6, 21);
            this.ultraLabel95.Name = "ultraLabel95";
            this.ultraLabel95.Size = new System.Drawing.Size(392, 16);
            this.ultraLabel95.TabIndex = 117;
            this.ultraLabel95.Text = "Is the Ofﬁce/ Shop used by the Distributor, owned by the Distributor*? ";
            // 
            // ultraLabel102
            // 
            appearance45.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel102.Appearance = appearance45;
            this.ultraLabel102.AutoSize = true;
            this.ultraLabel102.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel102.Location = new System.Drawing.Point(6, 229);
            this.ultraLabel102.Name = "ultraLabel102";
            this.ultraLabel102.Size = new System.Drawing.Size(220, 16);
            this.ultraLabel102.TabIndex = 113;
            this.ultraLabel102.Text = "Does the applicant own any 2-wheeler?";
            // 
            // ultraGroupBox16
            // 
            this.ultraGroupBox16.Controls.Add(this.uOptHasCCODBankFacility);
            this.ultraGroupBox16.Controls.Add(this.uOptPaidThrough);
            this.ultraGroupBox16.Controls.Add(this.ultraLabel93);
            this.ultraGroupBox16.Controls.Add(this.uTxtChequeNo);
            this.ultraGroupBox16.Controls.Add(this.ultraLabel94);
            this.ultraGroupBox16.Controls.Add(this.ultraLabel92);
            this.ultraGroupBox16.Controls.Add(this.uTxtSecurityDeposite);
            this.ultraGroupBox16.Controls.Add(this.uTxtCCODLimitInLakhs);
            this.ultraGroupBox16.Controls.Add(this.ultraLabel91);
            this.ultraGroupBox16.Controls.Add(this.uTxtCCODBranchNameWithAddress);
            this.ultraGroupBox16.Controls.Add(this.ultraLabel90);
            this.ultraGroupBox16.Controls.Add(this.uTxtCCODBankName);
            this.ultraGroupBox16.Controls.Add(this.ultraLabel89);
            this.ultraGroupBox16.Controls.Add(this.ultraLabel88);
            this.ultraGroupBox16.Controls.Add(this.ultraGroupBox17);
            this.ultraGroupBox16.Location = new System.Drawing.Point(8, 6);
            this.ultraGroupBox16.Name = "ultraGroupBox16";
            this.ultraGroupBox16.Size = new System.Drawing.Size(468, 436);
            this.ultraGroupBox16.TabIndex = 0;
            this.ultraGroupBox16.Text = "Banking Information";
            // 
            // uOptHasCCODBankFacility
            // 
            this.uOptHasCCODBankFacility.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem1.DataValue = "Yes";
            valueListItem1.DisplayText = "Yes";
            valueListItem2.DataValue = "No";
            valueListItem2.DisplayText = "No";
            this.uOptHasCCODBankFacility.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem1,
            valueListItem2});
            this.uOptHasCCODBankFacility.ItemSpacingHorizontal = 10;
            this.uOptHasCCODBankFacility.Location = new System.Drawing.Point(329, 218);
            this.uOptHasCCODBankFacility.Name = "uOptHasCCODBankFacility";
            this.uOptHasCCODBankFacility.Size = new System.Drawing.Size(101, 17);
            this.uOptHasCCODBankFacility.TabIndex = 1;
            // 
            // uOptPaidThrough
            // 
            this.uOptPaidThrough.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem3.DataValue = "Cheque";
            valueListItem3.DisplayText = "Cheque";
            valueListItem4.DataValue = "RTGS";
            valueListItem4.DisplayText = "RTGS";
            this.uOptPaidThrough.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem3,
            valueListItem4});
            this.uOptPaidThrough.ItemSpacingHorizontal = 10;
            this.uOptPaidThrough.Location = new System.Drawing.Point(110, 400);
            this.uOptPaidThrough.Name = "uOptPaidThrough";
            this.uOptPaidThrough.Size = new System.Drawing.Size(126, 17);
            this.uOptPaidThrough.TabIndex = 6;
            // 
            // ultraLabel93
            // 
            appearance46.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel93.Appearance = appearance46;
            this.ultraLabel93.AutoSize = true;
            this.ultraLabel93.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel93.Location = new System.Drawing.Point(31, 400);
            this.ultraLabel93.Name = "ultraLabel93";
            this.ultraLabel93.Size = new System.Drawing.Size(74, 16);
            this.ultraLabel93.TabIndex = 136;
            this.ultraLabel93.Text = "paid through";
            // 
            // uTxtChequeNo
            // 
            this.uTxtChequeNo.Location = new System.Drawing.Point(313, 396);
            this.uTxtChequeNo.MaxLength = 6;
            this.uTxtChequeNo.Name = "uTxtChequeNo";
            this.uTxtChequeNo.Size = new System.Drawing.Size(103, 23);
            this.uTxtChequeNo.TabIndex = 7;
            // 
            // ultraLabel94
            // 
            appearance47.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel94.Appearance = appearance47;
            this.ultraLabel94.AutoSize = true;
            this.ultraLabel94.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel94.Location = new System.Drawing.Point(243, 400);
            this.ultraLabel94.Name = "ultraLabel94";
            this.ultraLabel94.Size = new System.Drawing.Size(64, 16);
            this.ultraLabel94.TabIndex = 126;
            this.ultraLabel94.Text = "Cheque No";
            // 
            // ultraLabel92
            // 
            appearance48.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel92.Appearance = appearance48;
            this.ultraLabel92.AutoSize = true;
            this.ultraLabel92.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel92.Location = new System.Drawing.Point(12, 373);
            this.ultraLabel92.Name = "ultraLabel92";
            this.ultraLabel92.Size = new System.Drawing.Size(135, 16);
            this.ultraLabel92.TabIndex = 137;
            this.ultraLabel92.Text = "Security Deposit* of Rs.";
            // 
            // uTxtSecurityDeposite
            // 
            this.uTxtSecurityDeposite.Location = new System.Drawing.Point(160, 369);
            this.uTxtSecurityDeposite.Name = "uTxtSecurityDeposite";
            this.uTxtSecurityDeposite.Size = new System.Drawing.Size(112, 23);
            this.uTxtSecurityDeposite.TabIndex = 5;
            // 
            // uTxtCCODLimitInLakhs
            // 
            this.uTxtCCODLimitInLakhs.Location = new System.Drawing.Point(232, 335);
            this.uTxtCCODLimitInLakhs.Name = "uTxtCCODLimitInLakhs";
            this.uTxtCCODLimitInLakhs.Size = new System.Drawing.Size(130, 23);
            this.uTxtCCODLimitInLakhs.TabIndex = 4;
            // 
            // ultraLabel91
            // 
            appearance49.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel91.Appearance = appearance49;
            this.ultraLabel91.AutoSize = true;
            this.ultraLabel91.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel91.Location = new System.Drawing.Point(37, 339);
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
            this.uTxtCCODBranchNameWithAddress.Size = new System.Drawing.Size(377, 38);
            this.uTxtCCODBranchNameWithAddress.TabIndex = 3;
            // 
            // ultraLabel90
            // 
            appearance50.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel90.Appearance = appearance50;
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
            this.uTxtCCODBankName.Size = new System.Drawing.Size(270, 23);
            this.uTxtCCODBankName.TabIndex = 2;
            // 
            // ultraLabel89
            // 
            appearance51.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel89.Appearance = appearance51;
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
            appearance52.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel88.Appearance = appearance52;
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
            this.uOptPrimaryAccountType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem5.DataValue = "Savings";
            valueListItem5.DisplayText = "Savings";
            valueListItem6.DataValue = "Current";
            valueListItem6.DisplayText = "Current";
            valueListItem7.DataValue = "OD";
            valueListItem7.DisplayText = "OD";
            this.uOptPrimaryAccountType.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem5,
            valueListItem6,
            valueListItem7});
            this.uOptPrimaryAccountType.ItemSpacingHorizontal = 10;
            this.uOptPrimaryAccountType.Location = new System.Drawing.Point(115, 167);
            this.uOptPrimaryAccountType.Name = "uOptPrimaryAccountType";
            this.uOptPrimaryAccountType.Size = new System.Drawing.Size(186, 17);
            this.uOptPrimaryAccountType.TabIndex = 4;
            // 
            // ultraLabel87
            // 
            appearance53.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel87.Appearance = appearance53;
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
            this.uTxtPrimaryAccountNo.Size = new System.Drawing.Size(195, 23);
            this.uTxtPrimaryAccountNo.TabIndex = 2;
            // 
            // ultraLabel86
            // 
            appearance54.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel86.Appearance = appearance54;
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
            this.uTxtPrimaryIFSCode.Size = new System.Drawing.Size(195, 23);
            this.uTxtPrimaryIFSCode.TabIndex = 3;
            // 
            // ultraLabel85
            // 
            appearance55.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel85.Appearance = appearance55;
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
            this.uTxtPrimaryBankName.Size = new System.Drawing.Size(327, 23);
            this.uTxtPrimaryBankName.TabIndex = 0;
            // 
            // ultraLabel84
            // 
            appearance56.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel84.Appearance = appearance56;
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
            this.uTxtPrimaryBranchNameWithAddress.Size = new System.Drawing.Size(402, 38);
            this.uTxtPrimaryBranchNameWithAddress.TabIndex = 1;
            // 
            // ultraLabel83
            // 
            appearance57.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel83.Appearance = appearance57;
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
            this.ultraGroupBox21.Controls.Add(this.uTxtPesticideLicenseRenewalFile);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel179);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel178);
            this.ultraGroupBox21.Controls.Add(this.uTxtSecurityDepositeAmount);
            this.ultraGroupBox21.Controls.Add(this.uOptSecurityDepositeCollected);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel154);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel150);
            this.ultraGroupBox21.Controls.Add(this.uTxtBankStatementFile);
            this.ultraGroupBox21.Controls.Add(this.uOptBankStatementSignedAndStamped);
            this.ultraGroupBox21.Controls.Add(this.uOptBankStatementSignificantTransaction);
            this.ultraGroupBox21.Controls.Add(this.uOptBankStatementForLast3Months);
            this.ultraGroupBox21.Controls.Add(this.uOptBankStatementTalliesWithIDProof);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel145);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel147);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel152);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel157);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel159);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel164);
            this.ultraGroupBox21.Controls.Add(this.uTxtPesticideLicenseFile);
            this.ultraGroupBox21.Controls.Add(this.uOptPesticideLicenseSignedAndStamped);
            this.ultraGroupBox21.Controls.Add(this.uOptPesticideLicenseRenewalAppCollected);
            this.ultraGroupBox21.Controls.Add(this.uOptIsPesticideLicenseValidFromDate);
            this.ultraGroupBox21.Controls.Add(this.uOptPesticideLicenseTalliesWithIDProof);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel138);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel136);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel135);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel137);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel134);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel133);
            this.ultraGroupBox21.Controls.Add(this.uTxtGSTCertificateFile);
            this.ultraGroupBox21.Controls.Add(this.uOptGSTCertificateSignedAndStamped);
            this.ultraGroupBox21.Controls.Add(this.uOptGSTCertificateTalliesWithIDProof);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel130);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel129);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel128);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel127);
            this.ultraGroupBox21.Controls.Add(this.uTxtPANFile);
            this.ultraGroupBox21.Controls.Add(this.uOptPANSignedAndStamped);
            this.ultraGroupBox21.Controls.Add(this.uOptPANTalliesWithIDProof);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel123);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel122);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel121);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel120);
            this.ultraGroupBox21.Controls.Add(this.uTxtAddressProofFile);
            this.ultraGroupBox21.Controls.Add(this.uOptAddressProofSignedAndStamped);
            this.ultraGroupBox21.Controls.Add(this.uOptAddressProofTalliesWIthPAN);
            this.ultraGroupBox21.Controls.Add(this.uOptAddressProofTalliesWithIDProof);
            this.ultraGroupBox21.Controls.Add(this.uOptAddressProofType);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel118);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel117);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel119);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel116);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel115);
            this.ultraGroupBox21.Controls.Add(this.uTxtIDProofFile);
            this.ultraGroupBox21.Controls.Add(this.uOptIDProofSignedAndStamped);
            this.ultraGroupBox21.Controls.Add(this.uOptIDProofTalliesWIthPAN);
            this.ultraGroupBox21.Controls.Add(this.uOptIDProofType);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel113);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel114);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel112);
            this.ultraGroupBox21.Controls.Add(this.ultraLabel111);
            this.ultraGroupBox21.Location = new System.Drawing.Point(6, 6);
            this.ultraGroupBox21.Name = "ultraGroupBox21";
            this.ultraGroupBox21.Size = new System.Drawing.Size(978, 436);
            this.ultraGroupBox21.TabIndex = 0;
            this.ultraGroupBox21.Text = "Document Information";
            // 
            // uTxtPesticideLicenseRenewalFile
            // 
            appearance1.Image = global::CMS.Properties.Resources.open_folder;
            appearance2.Image = global::CMS.Properties.Resources.Reject;
            editorButton1.Appearance = appearance1;
            editorButton1.Key = "Browse";
            editorButton2.Appearance = appearance2;
            editorButton2.Key = "Remove";
            this.uTxtPesticideLicenseRenewalFile.ButtonsRight.Add(editorButton1);
            this.uTxtPesticideLicenseRenewalFile.ButtonsRight.Add(editorButton2);
            this.uTxtPesticideLicenseRenewalFile.Location = new System.Drawing.Point(555, 187);
            this.uTxtPesticideLicenseRenewalFile.Name = "uTxtPesticideLicenseRenewalFile";
            this.uTxtPesticideLicenseRenewalFile.ReadOnly = true;
            this.uTxtPesticideLicenseRenewalFile.Size = new System.Drawing.Size(295, 23);
            this.uTxtPesticideLicenseRenewalFile.TabIndex = 20;
            this.uTxtPesticideLicenseRenewalFile.Tag = "PESTICIDE_LICENSE_RENEWAL";
            this.uTxtPesticideLicenseRenewalFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);
            // 
            // ultraLabel179
            // 
            this.ultraLabel179.AutoSize = true;
            this.ultraLabel179.Location = new System.Drawing.Point(506, 191);
            this.ultraLabel179.Name = "ultraLabel179";
            this.ultraLabel179.Size = new System.Drawing.Size(42, 16);
            this.ultraLabel179.TabIndex = 138;
            this.ultraLabel179.Text = "Upload";
            // 
            // ultraLabel178
            // 
            this.ultraLabel178.AutoSize = true;
            this.ultraLabel178.Location = new System.Drawing.Point(489, 165);
            this.ultraLabel178.Name = "ultraLabel178";
            this.ultraLabel178.Size = new System.Drawing.Size(146, 16);
        }
    }
}
