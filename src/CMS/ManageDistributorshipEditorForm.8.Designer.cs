namespace CMS
{
    partial class ManageDistributorshipEditorForm
    {
        private void InitializeComponentPart7()
        {
            Infragistics.Win.ValueListItem valueListItem10 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem11 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem12 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem13 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem7 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem8 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem9 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem4 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem5 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem6 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem1 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem2 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem3 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem17 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem14 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem15 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem16 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem18 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem27 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem28 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem20 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem21 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem25 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem26 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem29 = new Infragistics.Win.ValueListItem();
            this.uBtnAddSalesPlan.Appearance.Image = global::CMS.Properties.Resources.Add;
            this.uBtnAddSalesPlan.Location = new System.Drawing.Point(7, 128);
            this.uBtnAddSalesPlan.Name = "uBtnAddSalesPlan";
            this.uBtnAddSalesPlan.Size = new System.Drawing.Size(75, 30);
            this.uBtnAddSalesPlan.TabIndex = 61;
            this.uBtnAddSalesPlan.Text = "Add";
            this.uBtnAddSalesPlan.Click += new System.EventHandler(this.uBtnAddSalesPlan_Click);
            // 
            // ultraLabel80
            // 
            this.ultraLabel80.Appearance.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel80.AutoSize = true;
            this.ultraLabel80.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel80.Location = new System.Drawing.Point(7, 88);
            this.ultraLabel80.Name = "ultraLabel80";
            this.ultraLabel80.Size = new System.Drawing.Size(99, 16);
            this.ultraLabel80.TabIndex = 58;
            this.ultraLabel80.Text = "Quantity (Year 2)";
            // 
            // uTxtQuantityYear2
            // 
            this.uTxtQuantityYear2.Location = new System.Drawing.Point(112, 84);
            this.uTxtQuantityYear2.Name = "uTxtQuantityYear2";
            this.uTxtQuantityYear2.Size = new System.Drawing.Size(110, 23);
            this.uTxtQuantityYear2.TabIndex = 57;
            // 
            // ultraLabel81
            // 
            this.ultraLabel81.Appearance.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel81.AutoSize = true;
            this.ultraLabel81.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel81.Location = new System.Drawing.Point(7, 57);
            this.ultraLabel81.Name = "ultraLabel81";
            this.ultraLabel81.Size = new System.Drawing.Size(99, 16);
            this.ultraLabel81.TabIndex = 56;
            this.ultraLabel81.Text = "Quantity (Year 1)";
            // 
            // uTxtQuantityYear1
            // 
            this.uTxtQuantityYear1.Location = new System.Drawing.Point(112, 53);
            this.uTxtQuantityYear1.Name = "uTxtQuantityYear1";
            this.uTxtQuantityYear1.Size = new System.Drawing.Size(110, 23);
            this.uTxtQuantityYear1.TabIndex = 55;
            // 
            // ultraLabel82
            // 
            this.ultraLabel82.Appearance.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel82.AutoSize = true;
            this.ultraLabel82.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel82.Location = new System.Drawing.Point(6, 27);
            this.ultraLabel82.Name = "ultraLabel82";
            this.ultraLabel82.Size = new System.Drawing.Size(52, 16);
            this.ultraLabel82.TabIndex = 54;
            this.ultraLabel82.Text = "Products";
            // 
            // ultraTabPageControl4
            // 
            this.ultraTabPageControl4.Controls.Add(this.ultraGroupBox17);
            this.ultraTabPageControl4.Controls.Add(this.uOptUsedFor4Wheelers);
            this.ultraTabPageControl4.Controls.Add(this.uOptUsedFor2Wheelers);
            this.ultraTabPageControl4.Controls.Add(this.uOptHas4Wheelers);
            this.ultraTabPageControl4.Controls.Add(this.uOptHas2Wheelers);
            this.ultraTabPageControl4.Controls.Add(this.uOptHasCCODBankFacility);
            this.ultraTabPageControl4.Controls.Add(this.uOptPaidThrough);
            this.ultraTabPageControl4.Controls.Add(this.ultraLabel107);
            this.ultraTabPageControl4.Controls.Add(this.ultraLabel104);
            this.ultraTabPageControl4.Controls.Add(this.ultraLabel93);
            this.ultraTabPageControl4.Controls.Add(this.uTxtChequeNo);
            this.ultraTabPageControl4.Controls.Add(this.ultraLabel94);
            this.ultraTabPageControl4.Controls.Add(this.ultraLabel92);
            this.ultraTabPageControl4.Controls.Add(this.uTxtSecurityDeposite);
            this.ultraTabPageControl4.Controls.Add(this.uTxtCCODLimitInLakhs);
            this.ultraTabPageControl4.Controls.Add(this.uTxtGodownAddress);
            this.ultraTabPageControl4.Controls.Add(this.uTxtOfficeAddress);
            this.ultraTabPageControl4.Controls.Add(this.ultraLabel100);
            this.ultraTabPageControl4.Controls.Add(this.ultraLabel91);
            this.ultraTabPageControl4.Controls.Add(this.ultraLabel97);
            this.ultraTabPageControl4.Controls.Add(this.uTxtCCODBranchNameWithAddress);
            this.ultraTabPageControl4.Controls.Add(this.uTxtApproxGodownSize);
            this.ultraTabPageControl4.Controls.Add(this.ultraLabel90);
            this.ultraTabPageControl4.Controls.Add(this.uTxtNoOf4Wheelers);
            this.ultraTabPageControl4.Controls.Add(this.uTxtNoOf2Wheelers);
            this.ultraTabPageControl4.Controls.Add(this.uTxtNumberOfEmployees);
            this.ultraTabPageControl4.Controls.Add(this.uTxtApproxOfficeSize);
            this.ultraTabPageControl4.Controls.Add(this.ultraLabel99);
            this.ultraTabPageControl4.Controls.Add(this.uTxtCCODBankName);
            this.ultraTabPageControl4.Controls.Add(this.ultraLabel96);
            this.ultraTabPageControl4.Controls.Add(this.ultraLabel106);
            this.ultraTabPageControl4.Controls.Add(this.ultraLabel103);
            this.ultraTabPageControl4.Controls.Add(this.ultraLabel89);
            this.ultraTabPageControl4.Controls.Add(this.uOptIsGodownOwnedByDistributor);
            this.ultraTabPageControl4.Controls.Add(this.uOptIsOfficeOwnedByDistributor);
            this.ultraTabPageControl4.Controls.Add(this.ultraLabel101);
            this.ultraTabPageControl4.Controls.Add(this.ultraLabel98);
            this.ultraTabPageControl4.Controls.Add(this.ultraLabel105);
            this.ultraTabPageControl4.Controls.Add(this.ultraLabel95);
            this.ultraTabPageControl4.Controls.Add(this.ultraLabel102);
            this.ultraTabPageControl4.Controls.Add(this.ultraLabel88);
            this.ultraTabPageControl4.Controls.Add(this.ultraGroupBox16);
            this.ultraTabPageControl4.Controls.Add(this.ultraLabel4);
            this.ultraTabPageControl4.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabPageControl4.Name = "ultraTabPageControl4";
            this.ultraTabPageControl4.Size = new System.Drawing.Size(1012, 469);
            // 
            // ultraGroupBox17
            // 
            this.ultraGroupBox17.Controls.Add(this.ultraLabel109);
            this.ultraGroupBox17.Controls.Add(this.uOptHasHouseProperty);
            this.ultraGroupBox17.Controls.Add(this.ultraLabel108);
            this.ultraGroupBox17.Controls.Add(this.uOptHasLandPercel);
            this.ultraGroupBox17.Location = new System.Drawing.Point(485, 338);
            this.ultraGroupBox17.Name = "ultraGroupBox17";
            this.ultraGroupBox17.Size = new System.Drawing.Size(496, 74);
            this.ultraGroupBox17.TabIndex = 80;
            this.ultraGroupBox17.Text = "36) Brief details of property owned by the applicant*:";
            // 
            // ultraLabel109
            // 
            this.ultraLabel109.Appearance.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel109.AutoSize = true;
            this.ultraLabel109.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel109.Location = new System.Drawing.Point(18, 46);
            this.ultraLabel109.Name = "ultraLabel109";
            this.ultraLabel109.Size = new System.Drawing.Size(248, 16);
            this.ultraLabel109.TabIndex = 71;
            this.ultraLabel109.Text = "Does the applicant own any house property?";
            // 
            // uOptHasHouseProperty
            // 
            this.uOptHasHouseProperty.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            valueListItem10.DataValue = "Yes";
            valueListItem10.DisplayText = "Yes";
            valueListItem11.DataValue = "No";
            valueListItem11.DisplayText = "No";
            this.uOptHasHouseProperty.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem10,
            valueListItem11});
            this.uOptHasHouseProperty.ItemSpacingHorizontal = 10;
            this.uOptHasHouseProperty.Location = new System.Drawing.Point(284, 46);
            this.uOptHasHouseProperty.Name = "uOptHasHouseProperty";
            this.uOptHasHouseProperty.Size = new System.Drawing.Size(101, 17);
            this.uOptHasHouseProperty.TabIndex = 77;
            // 
            // ultraLabel108
            // 
            this.ultraLabel108.Appearance.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel108.AutoSize = true;
            this.ultraLabel108.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel108.Location = new System.Drawing.Point(18, 24);
            this.ultraLabel108.Name = "ultraLabel108";
            this.ultraLabel108.Size = new System.Drawing.Size(231, 16);
            this.ultraLabel108.TabIndex = 71;
            this.ultraLabel108.Text = "Does the applicant own any land parcels?";
            // 
            // uOptHasLandPercel
            // 
            this.uOptHasLandPercel.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            valueListItem12.DataValue = "Yes";
            valueListItem12.DisplayText = "Yes";
            valueListItem13.DataValue = "No";
            valueListItem13.DisplayText = "No";
            this.uOptHasLandPercel.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem12,
            valueListItem13});
            this.uOptHasLandPercel.ItemSpacingHorizontal = 10;
            this.uOptHasLandPercel.Location = new System.Drawing.Point(284, 24);
            this.uOptHasLandPercel.Name = "uOptHasLandPercel";
            this.uOptHasLandPercel.Size = new System.Drawing.Size(101, 17);
            this.uOptHasLandPercel.TabIndex = 77;
            // 
            // uOptUsedFor4Wheelers
            // 
            this.uOptUsedFor4Wheelers.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            valueListItem7.DataValue = "Business";
            valueListItem7.DisplayText = "Business";
            valueListItem8.DataValue = "Personal";
            valueListItem8.DisplayText = "Personal";
            valueListItem9.DataValue = "Both";
            valueListItem9.DisplayText = "Both";
            this.uOptUsedFor4Wheelers.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem7,
            valueListItem8,
            valueListItem9});
            this.uOptUsedFor4Wheelers.ItemSpacingHorizontal = 10;
            this.uOptUsedFor4Wheelers.Location = new System.Drawing.Point(785, 311);
            this.uOptUsedFor4Wheelers.Name = "uOptUsedFor4Wheelers";
            this.uOptUsedFor4Wheelers.Size = new System.Drawing.Size(219, 17);
            this.uOptUsedFor4Wheelers.TabIndex = 77;
            // 
            // uOptUsedFor2Wheelers
            // 
            this.uOptUsedFor2Wheelers.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            valueListItem4.DataValue = "Business";
            valueListItem4.DisplayText = "Business";
            valueListItem5.DataValue = "Personal";
            valueListItem5.DisplayText = "Personal";
            valueListItem6.DataValue = "Both";
            valueListItem6.DisplayText = "Both";
            this.uOptUsedFor2Wheelers.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem4,
            valueListItem5,
            valueListItem6});
            this.uOptUsedFor2Wheelers.ItemSpacingHorizontal = 10;
            this.uOptUsedFor2Wheelers.Location = new System.Drawing.Point(785, 260);
            this.uOptUsedFor2Wheelers.Name = "uOptUsedFor2Wheelers";
            this.uOptUsedFor2Wheelers.Size = new System.Drawing.Size(219, 17);
            this.uOptUsedFor2Wheelers.TabIndex = 77;
            // 
            // uOptHas4Wheelers
            // 
            this.uOptHas4Wheelers.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            valueListItem1.DataValue = "Yes";
            valueListItem1.DisplayText = "Yes";
            valueListItem2.DataValue = "No";
            valueListItem2.DisplayText = "No";
            this.uOptHas4Wheelers.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem1,
            valueListItem2});
            this.uOptHas4Wheelers.ItemSpacingHorizontal = 10;
            this.uOptHas4Wheelers.Location = new System.Drawing.Point(751, 286);
            this.uOptHas4Wheelers.Name = "uOptHas4Wheelers";
            this.uOptHas4Wheelers.Size = new System.Drawing.Size(101, 17);
            this.uOptHas4Wheelers.TabIndex = 77;
            // 
            // uOptHas2Wheelers
            // 
            this.uOptHas2Wheelers.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            valueListItem3.DataValue = "Yes";
            valueListItem3.DisplayText = "Yes";
            valueListItem17.DataValue = "No";
            valueListItem17.DisplayText = "No";
            this.uOptHas2Wheelers.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem3,
            valueListItem17});
            this.uOptHas2Wheelers.ItemSpacingHorizontal = 10;
            this.uOptHas2Wheelers.Location = new System.Drawing.Point(751, 237);
            this.uOptHas2Wheelers.Name = "uOptHas2Wheelers";
            this.uOptHas2Wheelers.Size = new System.Drawing.Size(101, 17);
            this.uOptHas2Wheelers.TabIndex = 77;
            // 
            // uOptHasCCODBankFacility
            // 
            this.uOptHasCCODBankFacility.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            valueListItem14.DataValue = "Yes";
            valueListItem14.DisplayText = "Yes";
            valueListItem15.DataValue = "No";
            valueListItem15.DisplayText = "No";
            this.uOptHasCCODBankFacility.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem14,
            valueListItem15});
            this.uOptHasCCODBankFacility.ItemSpacingHorizontal = 10;
            this.uOptHasCCODBankFacility.Location = new System.Drawing.Point(349, 198);
            this.uOptHasCCODBankFacility.Name = "uOptHasCCODBankFacility";
            this.uOptHasCCODBankFacility.Size = new System.Drawing.Size(101, 17);
            this.uOptHasCCODBankFacility.TabIndex = 77;
            // 
            // uOptPaidThrough
            // 
            this.uOptPaidThrough.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            valueListItem16.DataValue = "Cheque";
            valueListItem16.DisplayText = "Cheque";
            valueListItem18.DataValue = "RTGS";
            valueListItem18.DisplayText = "RTGS";
            this.uOptPaidThrough.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem16,
            valueListItem18});
            this.uOptPaidThrough.ItemSpacingHorizontal = 10;
            this.uOptPaidThrough.Location = new System.Drawing.Point(108, 373);
            this.uOptPaidThrough.Name = "uOptPaidThrough";
            this.uOptPaidThrough.Size = new System.Drawing.Size(126, 17);
            this.uOptPaidThrough.TabIndex = 77;
            // 
            // ultraLabel107
            // 
            this.ultraLabel107.Appearance.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel107.AutoSize = true;
            this.ultraLabel107.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel107.Location = new System.Drawing.Point(730, 311);
            this.ultraLabel107.Name = "ultraLabel107";
            this.ultraLabel107.Size = new System.Drawing.Size(49, 16);
            this.ultraLabel107.TabIndex = 79;
            this.ultraLabel107.Text = "used for";
            // 
            // ultraLabel104
            // 
            this.ultraLabel104.Appearance.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel104.AutoSize = true;
            this.ultraLabel104.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel104.Location = new System.Drawing.Point(730, 262);
            this.ultraLabel104.Name = "ultraLabel104";
            this.ultraLabel104.Size = new System.Drawing.Size(49, 16);
            this.ultraLabel104.TabIndex = 79;
            this.ultraLabel104.Text = "used for";
            // 
            // ultraLabel93
            // 
            this.ultraLabel93.Appearance.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel93.AutoSize = true;
            this.ultraLabel93.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel93.Location = new System.Drawing.Point(29, 373);
            this.ultraLabel93.Name = "ultraLabel93";
            this.ultraLabel93.Size = new System.Drawing.Size(74, 16);
            this.ultraLabel93.TabIndex = 79;
            this.ultraLabel93.Text = "paid through";
            // 
            // uTxtChequeNo
            // 
            this.uTxtChequeNo.Location = new System.Drawing.Point(311, 369);
            this.uTxtChequeNo.Name = "uTxtChequeNo";
            this.uTxtChequeNo.Size = new System.Drawing.Size(68, 23);
            this.uTxtChequeNo.TabIndex = 75;
            // 
            // ultraLabel94
            // 
            this.ultraLabel94.Appearance.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel94.AutoSize = true;
            this.ultraLabel94.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel94.Location = new System.Drawing.Point(241, 373);
            this.ultraLabel94.Name = "ultraLabel94";
            this.ultraLabel94.Size = new System.Drawing.Size(64, 16);
            this.ultraLabel94.TabIndex = 74;
            this.ultraLabel94.Text = "Cheque No";
            // 
            // ultraLabel92
            // 
            this.ultraLabel92.Appearance.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel92.AutoSize = true;
            this.ultraLabel92.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel92.Location = new System.Drawing.Point(10, 346);
            this.ultraLabel92.Name = "ultraLabel92";
            this.ultraLabel92.Size = new System.Drawing.Size(157, 16);
            this.ultraLabel92.TabIndex = 79;
            this.ultraLabel92.Text = "30) Security Deposit* of Rs.";
            // 
            // uTxtSecurityDeposite
            // 
            this.uTxtSecurityDeposite.Location = new System.Drawing.Point(175, 342);
            this.uTxtSecurityDeposite.Name = "uTxtSecurityDeposite";
            this.uTxtSecurityDeposite.Size = new System.Drawing.Size(112, 23);
            this.uTxtSecurityDeposite.TabIndex = 78;
            // 
            // uTxtCCODLimitInLakhs
            // 
            this.uTxtCCODLimitInLakhs.Location = new System.Drawing.Point(205, 313);
            this.uTxtCCODLimitInLakhs.Name = "uTxtCCODLimitInLakhs";
            this.uTxtCCODLimitInLakhs.Size = new System.Drawing.Size(130, 23);
            this.uTxtCCODLimitInLakhs.TabIndex = 78;
            // 
            // uTxtGodownAddress
            // 
            this.uTxtGodownAddress.Location = new System.Drawing.Point(559, 167);
            this.uTxtGodownAddress.Multiline = true;
            this.uTxtGodownAddress.Name = "uTxtGodownAddress";
            this.uTxtGodownAddress.Size = new System.Drawing.Size(355, 38);
            this.uTxtGodownAddress.TabIndex = 69;
            // 
            // uTxtOfficeAddress
            // 
            this.uTxtOfficeAddress.Location = new System.Drawing.Point(559, 75);
            this.uTxtOfficeAddress.Multiline = true;
            this.uTxtOfficeAddress.Name = "uTxtOfficeAddress";
            this.uTxtOfficeAddress.Size = new System.Drawing.Size(355, 38);
            this.uTxtOfficeAddress.TabIndex = 69;
            // 
            // ultraLabel100
            // 
            this.ultraLabel100.Appearance.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel100.AutoSize = true;
            this.ultraLabel100.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel100.Location = new System.Drawing.Point(485, 167);
            this.ultraLabel100.Name = "ultraLabel100";
            this.ultraLabel100.Size = new System.Drawing.Size(48, 16);
            this.ultraLabel100.TabIndex = 68;
            this.ultraLabel100.Text = "Address";
            // 
            // ultraLabel91
            // 
            this.ultraLabel91.Appearance.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel91.AutoSize = true;
            this.ultraLabel91.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel91.Location = new System.Drawing.Point(10, 317);
            this.ultraLabel91.Name = "ultraLabel91";
            this.ultraLabel91.Size = new System.Drawing.Size(189, 16);
            this.ultraLabel91.TabIndex = 77;
            this.ultraLabel91.Text = "CC/OD Limit (Approx. in Rs lakhs)";
            // 
            // ultraLabel97
            // 
            this.ultraLabel97.Appearance.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel97.AutoSize = true;
            this.ultraLabel97.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel97.Location = new System.Drawing.Point(485, 75);
            this.ultraLabel97.Name = "ultraLabel97";
            this.ultraLabel97.Size = new System.Drawing.Size(48, 16);
            this.ultraLabel97.TabIndex = 68;
            this.ultraLabel97.Text = "Address";
            // 
            // uTxtCCODBranchNameWithAddress
            // 
            this.uTxtCCODBranchNameWithAddress.Location = new System.Drawing.Point(51, 269);
            this.uTxtCCODBranchNameWithAddress.Multiline = true;
            this.uTxtCCODBranchNameWithAddress.Name = "uTxtCCODBranchNameWithAddress";
            this.uTxtCCODBranchNameWithAddress.Size = new System.Drawing.Size(421, 38);
            this.uTxtCCODBranchNameWithAddress.TabIndex = 76;
            // 
            // uTxtApproxGodownSize
            // 
            this.uTxtApproxGodownSize.Location = new System.Drawing.Point(600, 141);
            this.uTxtApproxGodownSize.Name = "uTxtApproxGodownSize";
            this.uTxtApproxGodownSize.Size = new System.Drawing.Size(314, 23);
            this.uTxtApproxGodownSize.TabIndex = 74;
            // 
            // ultraLabel90
            // 
            this.ultraLabel90.Appearance.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel90.AutoSize = true;
            this.ultraLabel90.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel90.Location = new System.Drawing.Point(10, 250);
            this.ultraLabel90.Name = "ultraLabel90";
            this.ultraLabel90.Size = new System.Drawing.Size(151, 16);
            this.ultraLabel90.TabIndex = 75;
            this.ultraLabel90.Text = "Name && Address of Branch";
            // 
            // uTxtNoOf4Wheelers
            // 
            this.uTxtNoOf4Wheelers.Location = new System.Drawing.Point(668, 307);
            this.uTxtNoOf4Wheelers.Name = "uTxtNoOf4Wheelers";
            this.uTxtNoOf4Wheelers.Size = new System.Drawing.Size(59, 23);
            this.uTxtNoOf4Wheelers.TabIndex = 74;
            // 
            // uTxtNoOf2Wheelers
            // 
            this.uTxtNoOf2Wheelers.Location = new System.Drawing.Point(668, 258);
            this.uTxtNoOf2Wheelers.Name = "uTxtNoOf2Wheelers";
            this.uTxtNoOf2Wheelers.Size = new System.Drawing.Size(59, 23);
            this.uTxtNoOf2Wheelers.TabIndex = 74;
            // 
            // uTxtNumberOfEmployees
            // 
            this.uTxtNumberOfEmployees.Location = new System.Drawing.Point(751, 208);
            this.uTxtNumberOfEmployees.Name = "uTxtNumberOfEmployees";
            this.uTxtNumberOfEmployees.Size = new System.Drawing.Size(163, 23);
            this.uTxtNumberOfEmployees.TabIndex = 74;
            // 
            // uTxtApproxOfficeSize
            // 
            this.uTxtApproxOfficeSize.Location = new System.Drawing.Point(600, 49);
            this.uTxtApproxOfficeSize.Name = "uTxtApproxOfficeSize";
            this.uTxtApproxOfficeSize.Size = new System.Drawing.Size(314, 23);
            this.uTxtApproxOfficeSize.TabIndex = 74;
            // 
            // ultraLabel99
            // 
            this.ultraLabel99.Appearance.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel99.AutoSize = true;
            this.ultraLabel99.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel99.Location = new System.Drawing.Point(485, 145);
            this.ultraLabel99.Name = "ultraLabel99";
            this.ultraLabel99.Size = new System.Drawing.Size(109, 16);
            this.ultraLabel99.TabIndex = 73;
            this.ultraLabel99.Text = "If Yes, approx. size";
            // 
            // uTxtCCODBankName
            // 
            this.uTxtCCODBankName.Location = new System.Drawing.Point(158, 221);
            this.uTxtCCODBankName.Name = "uTxtCCODBankName";
            this.uTxtCCODBankName.Size = new System.Drawing.Size(314, 23);
            this.uTxtCCODBankName.TabIndex = 74;
            // 
            // ultraLabel96
            // 
            this.ultraLabel96.Appearance.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel96.AutoSize = true;
            this.ultraLabel96.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel96.Location = new System.Drawing.Point(485, 53);
            this.ultraLabel96.Name = "ultraLabel96";
            this.ultraLabel96.Size = new System.Drawing.Size(109, 16);
            this.ultraLabel96.TabIndex = 73;
            this.ultraLabel96.Text = "If Yes, approx. size";
            // 
            // ultraLabel106
            // 
            this.ultraLabel106.Appearance.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel106.AutoSize = true;
            this.ultraLabel106.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel106.Location = new System.Drawing.Point(485, 311);
            this.ultraLabel106.Name = "ultraLabel106";
            this.ultraLabel106.Size = new System.Drawing.Size(177, 16);
            this.ultraLabel106.TabIndex = 73;
            this.ultraLabel106.Text = "If Yes, Number of such vehicles";
            // 
            // ultraLabel103
            // 
            this.ultraLabel103.Appearance.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel103.AutoSize = true;
            this.ultraLabel103.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel103.Location = new System.Drawing.Point(485, 262);
            this.ultraLabel103.Name = "ultraLabel103";
            this.ultraLabel103.Size = new System.Drawing.Size(177, 16);
            this.ultraLabel103.TabIndex = 73;
            this.ultraLabel103.Text = "If Yes, Number of such vehicles";
            // 
            // ultraLabel89
            // 
            this.ultraLabel89.Appearance.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel89.AutoSize = true;
            this.ultraLabel89.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel89.Location = new System.Drawing.Point(10, 224);
            this.ultraLabel89.Name = "ultraLabel89";
            this.ultraLabel89.Size = new System.Drawing.Size(142, 16);
            this.ultraLabel89.TabIndex = 73;
            this.ultraLabel89.Text = "If Yes, Name of the Bank";
            // 
            // uOptIsGodownOwnedByDistributor
            // 
            this.uOptIsGodownOwnedByDistributor.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            valueListItem27.DataValue = "Yes";
            valueListItem27.DisplayText = "Yes";
            valueListItem28.DataValue = "No";
            valueListItem28.DisplayText = "No";
            this.uOptIsGodownOwnedByDistributor.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem27,
            valueListItem28});
            this.uOptIsGodownOwnedByDistributor.ItemSpacingHorizontal = 10;
            this.uOptIsGodownOwnedByDistributor.Location = new System.Drawing.Point(882, 118);
            this.uOptIsGodownOwnedByDistributor.Name = "uOptIsGodownOwnedByDistributor";
            this.uOptIsGodownOwnedByDistributor.Size = new System.Drawing.Size(99, 17);
            this.uOptIsGodownOwnedByDistributor.TabIndex = 72;
            // 
            // uOptIsOfficeOwnedByDistributor
            // 
            this.uOptIsOfficeOwnedByDistributor.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            valueListItem20.DataValue = "Yes";
            valueListItem20.DisplayText = "Yes";
            valueListItem21.DataValue = "No";
            valueListItem21.DisplayText = "No";
            this.uOptIsOfficeOwnedByDistributor.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem20,
            valueListItem21});
            this.uOptIsOfficeOwnedByDistributor.ItemSpacingHorizontal = 10;
            this.uOptIsOfficeOwnedByDistributor.Location = new System.Drawing.Point(905, 29);
            this.uOptIsOfficeOwnedByDistributor.Name = "uOptIsOfficeOwnedByDistributor";
            this.uOptIsOfficeOwnedByDistributor.Size = new System.Drawing.Size(99, 17);
            this.uOptIsOfficeOwnedByDistributor.TabIndex = 72;
            // 
            // ultraLabel101
            // 
            this.ultraLabel101.Appearance.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel101.AutoSize = true;
            this.ultraLabel101.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel101.Location = new System.Drawing.Point(485, 212);
            this.ultraLabel101.Name = "ultraLabel101";
            this.ultraLabel101.Size = new System.Drawing.Size(260, 16);
            this.ultraLabel101.TabIndex = 71;
            this.ultraLabel101.Text = "33) Number of staff employed by the applicant";
            // 
            // ultraLabel98
            // 
            this.ultraLabel98.Appearance.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel98.AutoSize = true;
            this.ultraLabel98.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel98.Location = new System.Drawing.Point(485, 119);
            this.ultraLabel98.Name = "ultraLabel98";
            this.ultraLabel98.Size = new System.Drawing.Size(391, 16);
            this.ultraLabel98.TabIndex = 71;
            this.ultraLabel98.Text = "32) Is the Godown used by the Distributor, owned by the Distributor*?";
            // 
            // ultraLabel105
            // 
            this.ultraLabel105.Appearance.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel105.AutoSize = true;
            this.ultraLabel105.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel105.Location = new System.Drawing.Point(485, 286);
            this.ultraLabel105.Name = "ultraLabel105";
            this.ultraLabel105.Size = new System.Drawing.Size(242, 16);
            this.ultraLabel105.TabIndex = 71;
            this.ultraLabel105.Text = "35) Does the applicant own any 4-wheeler?";
            // 
            // ultraLabel95
            // 
            this.ultraLabel95.Appearance.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel95.AutoSize = true;
            this.ultraLabel95.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel95.Location = new System.Drawing.Point(485, 29);
            this.ultraLabel95.Name = "ultraLabel95";
            this.ultraLabel95.Size = new System.Drawing.Size(414, 16);
            this.ultraLabel95.TabIndex = 71;
            this.ultraLabel95.Text = "31) Is the Ofﬁce/ Shop used by the Distributor, owned by the Distributor*? ";
            // 
            // ultraLabel102
            // 
            this.ultraLabel102.Appearance.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel102.AutoSize = true;
            this.ultraLabel102.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel102.Location = new System.Drawing.Point(485, 237);
            this.ultraLabel102.Name = "ultraLabel102";
            this.ultraLabel102.Size = new System.Drawing.Size(242, 16);
            this.ultraLabel102.TabIndex = 71;
            this.ultraLabel102.Text = "34) Does the applicant own any 2-wheeler?";
            // 
            // ultraLabel88
            // 
            this.ultraLabel88.Appearance.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel88.AutoSize = true;
            this.ultraLabel88.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel88.Location = new System.Drawing.Point(10, 198);
            this.ultraLabel88.Name = "ultraLabel88";
            this.ultraLabel88.Size = new System.Drawing.Size(333, 16);
            this.ultraLabel88.TabIndex = 71;
            this.ultraLabel88.Text = "29) Does the applicant have CC/OD facility from any bank*? ";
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
            this.ultraGroupBox16.Location = new System.Drawing.Point(4, 28);
            this.ultraGroupBox16.Name = "ultraGroupBox16";
            this.ultraGroupBox16.Size = new System.Drawing.Size(475, 164);
            this.ultraGroupBox16.TabIndex = 4;
            this.ultraGroupBox16.Text = "28) Primary Bank Account of Business*";
            // 
            // uOptPrimaryAccountType
            // 
            this.uOptPrimaryAccountType.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            valueListItem25.DataValue = "Savings";
            valueListItem25.DisplayText = "Savings";
            valueListItem26.DataValue = "Current";
            valueListItem26.DisplayText = "Current";
            valueListItem29.DataValue = "OD";
            valueListItem29.DisplayText = "OD";
            this.uOptPrimaryAccountType.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem25,
            valueListItem26,
            valueListItem29});
            this.uOptPrimaryAccountType.ItemSpacingHorizontal = 10;
            this.uOptPrimaryAccountType.Location = new System.Drawing.Point(115, 139);
            this.uOptPrimaryAccountType.Name = "uOptPrimaryAccountType";
            this.uOptPrimaryAccountType.Size = new System.Drawing.Size(186, 17);
            this.uOptPrimaryAccountType.TabIndex = 77;
            // 
            // ultraLabel87
            // 
            this.ultraLabel87.Appearance.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel87.AutoSize = true;
            this.ultraLabel87.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel87.Location = new System.Drawing.Point(6, 139);
            this.ultraLabel87.Name = "ultraLabel87";
            this.ultraLabel87.Size = new System.Drawing.Size(93, 16);
            this.ultraLabel87.TabIndex = 76;
            this.ultraLabel87.Text = "Type of Account";
            // 
            // uTxtPrimaryAccountNo
            // 
            this.uTxtPrimaryAccountNo.Location = new System.Drawing.Point(331, 110);
            this.uTxtPrimaryAccountNo.Name = "uTxtPrimaryAccountNo";
            this.uTxtPrimaryAccountNo.Size = new System.Drawing.Size(137, 23);
            this.uTxtPrimaryAccountNo.TabIndex = 75;
            // 
            // ultraLabel86
            // 
            this.ultraLabel86.Appearance.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel86.AutoSize = true;
            this.ultraLabel86.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel86.Location = new System.Drawing.Point(258, 113);
            this.ultraLabel86.Name = "ultraLabel86";
            this.ultraLabel86.Size = new System.Drawing.Size(67, 16);
            this.ultraLabel86.TabIndex = 74;
            this.ultraLabel86.Text = "Account No";
            // 
            // uTxtPrimaryIFSCode
            // 
            this.uTxtPrimaryIFSCode.Location = new System.Drawing.Point(122, 109);
            this.uTxtPrimaryIFSCode.Name = "uTxtPrimaryIFSCode";
            this.uTxtPrimaryIFSCode.Size = new System.Drawing.Size(130, 23);
            this.uTxtPrimaryIFSCode.TabIndex = 73;
            // 
            // ultraLabel85
            // 
            this.ultraLabel85.Appearance.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel85.AutoSize = true;
            this.ultraLabel85.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel85.Location = new System.Drawing.Point(6, 112);
            this.ultraLabel85.Name = "ultraLabel85";
            this.ultraLabel85.Size = new System.Drawing.Size(110, 16);
            this.ultraLabel85.TabIndex = 72;
            this.ultraLabel85.Text = "IFS Code of Branch";
            // 
            // uTxtPrimaryBankName
            // 
            this.uTxtPrimaryBankName.Location = new System.Drawing.Point(122, 18);
            this.uTxtPrimaryBankName.Name = "uTxtPrimaryBankName";
            this.uTxtPrimaryBankName.Size = new System.Drawing.Size(346, 23);
            this.uTxtPrimaryBankName.TabIndex = 71;
            // 
            // ultraLabel84
            // 
            this.ultraLabel84.Appearance.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel84.AutoSize = true;
            this.ultraLabel84.Font = new System.Drawing.Font("Tahoma", 9F);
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
            this.uTxtPrimaryBranchNameWithAddress.Size = new System.Drawing.Size(421, 38);
            this.uTxtPrimaryBranchNameWithAddress.TabIndex = 69;
            // 
            // ultraLabel83
            // 
            this.ultraLabel83.Appearance.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel83.AutoSize = true;
            this.ultraLabel83.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel83.Location = new System.Drawing.Point(6, 47);
            this.ultraLabel83.Name = "ultraLabel83";
            this.ultraLabel83.Size = new System.Drawing.Size(151, 16);
            this.ultraLabel83.TabIndex = 68;
            this.ultraLabel83.Text = "Name && Address of Branch";
            // 
            // ultraLabel4
            // 
            this.ultraLabel4.Appearance.TextHAlignAsString = "Center";
            this.ultraLabel4.Dock = System.Windows.Forms.DockStyle.Top;
            this.ultraLabel4.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold);
            this.ultraLabel4.Location = new System.Drawing.Point(0, 0);
            this.ultraLabel4.Name = "ultraLabel4";
            this.ultraLabel4.Size = new System.Drawing.Size(1012, 23);
            this.ultraLabel4.TabIndex = 3;
            this.ultraLabel4.Text = "PART D: FINANCIAL INFORMATION OF APPLICANT";
            // 
            // ultraTabPageControl10
            // 
            this.ultraTabPageControl10.Controls.Add(this.ultraGroupBox18);
            this.ultraTabPageControl10.Controls.Add(this.ultraLabel110);
            this.ultraTabPageControl10.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabPageControl10.Name = "ultraTabPageControl10";
            this.ultraTabPageControl10.Size = new System.Drawing.Size(1012, 469);
            // 
            // ultraGroupBox18
            // 
            this.ultraGroupBox18.Controls.Add(this.ultraLabel177);
        }
    }
}
