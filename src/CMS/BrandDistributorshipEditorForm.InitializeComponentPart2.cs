namespace CMS
{
    partial class BrandDistributorshipEditorForm
    {
        private void InitializeComponentPart2()
        {
            Infragistics.Win.Appearance appearance1 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem1 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem2 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem3 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem4 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance2 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem5 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem6 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem7 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem8 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance4 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem9 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance5 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem10 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem11 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem12 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem13 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance6 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem14 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem15 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem16 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance8 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance9 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance10 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance11 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance12 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem17 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem18 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem19 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem20 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance13 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance15 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem21 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem22 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance16 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem23 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem24 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem25 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem26 = new Infragistics.Win.ValueListItem();
            this.SuspendLayout();
            // 
            // uTabPageCtrlBasicInfo
            // 
            this.uTabPageCtrlBasicInfo.Controls.Add(this.ultraGroupBox5);
            this.uTabPageCtrlBasicInfo.Controls.Add(this.ultraGroupBox1);
            this.uTabPageCtrlBasicInfo.Controls.Add(this.ultraGroupBox4);
            this.uTabPageCtrlBasicInfo.Location = new System.Drawing.Point(0, 0);
            this.uTabPageCtrlBasicInfo.Name = "uTabPageCtrlBasicInfo";
            this.uTabPageCtrlBasicInfo.Size = new System.Drawing.Size(992, 448);
            // 
            // ultraGroupBox5
            // 
            this.ultraGroupBox5.Controls.Add(this.ultraLabel3);
            this.ultraGroupBox5.Controls.Add(this.uCmbCompany);
            this.ultraGroupBox5.Controls.Add(this.ultraLabel175);
            this.ultraGroupBox5.Controls.Add(this.ultraLabel174);
            this.ultraGroupBox5.Controls.Add(this.ultraLabel5);
            this.ultraGroupBox5.Controls.Add(this.uCmbJNR);
            this.ultraGroupBox5.Controls.Add(this.uCmbSNR);
            this.ultraGroupBox5.Controls.Add(this.uCmbGIC);
            this.ultraGroupBox5.Controls.Add(this.uTxtPANNo);
            this.ultraGroupBox5.Controls.Add(this.ultraLabel21);
            this.ultraGroupBox5.Controls.Add(this.uTxtRepresentativeName);
            this.ultraGroupBox5.Controls.Add(this.uOptRepresentativeType);
            this.ultraGroupBox5.Controls.Add(this.uOptNatureOfEntity);
            this.ultraGroupBox5.Controls.Add(this.ultraLabel13);
            this.ultraGroupBox5.Controls.Add(this.ultraLabel2);
            this.ultraGroupBox5.Controls.Add(this.ultraLabel1);
            this.ultraGroupBox5.Controls.Add(this.uTxtOtherNatureOfEntity);
            this.ultraGroupBox5.Controls.Add(this.lblUpload);
            this.ultraGroupBox5.Controls.Add(this.uTxtOrganizationName);
            this.ultraGroupBox5.Location = new System.Drawing.Point(12, 18);
            this.ultraGroupBox5.Name = "ultraGroupBox5";
            this.ultraGroupBox5.Size = new System.Drawing.Size(482, 359);
            this.ultraGroupBox5.TabIndex = 0;
            this.ultraGroupBox5.Text = "Baisc Information";
            // 
            // ultraLabel3
            // 
            this.ultraLabel3.AutoSize = true;
            this.ultraLabel3.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel3.Location = new System.Drawing.Point(7, 238);
            this.ultraLabel3.Name = "ultraLabel3";
            this.ultraLabel3.Size = new System.Drawing.Size(167, 16);
            this.ultraLabel3.TabIndex = 59;
            this.ultraLabel3.Text = "Registration For the Company";
            // 
            // uCmbCompany
            // 
            this.uCmbCompany.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown;
            this.uCmbCompany.Location = new System.Drawing.Point(189, 234);
            this.uCmbCompany.Name = "uCmbCompany";
            this.uCmbCompany.Size = new System.Drawing.Size(265, 23);
            this.uCmbCompany.TabIndex = 6;
            this.uCmbCompany.ValueChanged += new System.EventHandler(this.uCmbCompany_ValueChanged);
            // 
            // ultraLabel175
            // 
            this.ultraLabel175.AutoSize = true;
            this.ultraLabel175.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel175.Location = new System.Drawing.Point(60, 328);
            this.ultraLabel175.Name = "ultraLabel175";
            this.ultraLabel175.Size = new System.Drawing.Size(37, 16);
            this.ultraLabel175.TabIndex = 57;
            this.ultraLabel175.Text = "Junior";
            // 
            // ultraLabel174
            // 
            this.ultraLabel174.AutoSize = true;
            this.ultraLabel174.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel174.Location = new System.Drawing.Point(58, 299);
            this.ultraLabel174.Name = "ultraLabel174";
            this.ultraLabel174.Size = new System.Drawing.Size(39, 16);
            this.ultraLabel174.TabIndex = 56;
            this.ultraLabel174.Text = "Senior";
            // 
            // ultraLabel5
            // 
            this.ultraLabel5.AutoSize = true;
            this.ultraLabel5.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel5.Location = new System.Drawing.Point(7, 270);
            this.ultraLabel5.Name = "ultraLabel5";
            this.ultraLabel5.Size = new System.Drawing.Size(90, 16);
            this.ultraLabel5.TabIndex = 55;
            this.ultraLabel5.Text = "Group Incharge";
            // 
            // uCmbJNR
            // 
            this.uCmbJNR.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown;
            this.uCmbJNR.Location = new System.Drawing.Point(103, 324);
            this.uCmbJNR.Name = "uCmbJNR";
            this.uCmbJNR.Size = new System.Drawing.Size(233, 23);
            this.uCmbJNR.TabIndex = 9;
            // 
            // uCmbSNR
            // 
            this.uCmbSNR.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown;
            this.uCmbSNR.Location = new System.Drawing.Point(103, 295);
            this.uCmbSNR.Name = "uCmbSNR";
            this.uCmbSNR.Size = new System.Drawing.Size(233, 23);
            this.uCmbSNR.TabIndex = 8;
            this.uCmbSNR.ValueChanged += new System.EventHandler(this.uCmbSNR_ValueChanged);
            // 
            // uCmbGIC
            // 
            this.uCmbGIC.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown;
            this.uCmbGIC.Location = new System.Drawing.Point(103, 266);
            this.uCmbGIC.Name = "uCmbGIC";
            this.uCmbGIC.Size = new System.Drawing.Size(233, 23);
            this.uCmbGIC.TabIndex = 7;
            this.uCmbGIC.ValueChanged += new System.EventHandler(this.uCmbGIC_ValueChanged);
            // 
            // uTxtPANNo
            // 
            this.uTxtPANNo.Location = new System.Drawing.Point(218, 48);
            this.uTxtPANNo.MaxLength = 10;
            this.uTxtPANNo.Name = "uTxtPANNo";
            this.uTxtPANNo.Size = new System.Drawing.Size(236, 23);
            this.uTxtPANNo.TabIndex = 1;
            // 
            // ultraLabel21
            // 
            appearance1.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel21.Appearance = appearance1;
            this.ultraLabel21.AutoSize = true;
            this.ultraLabel21.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel21.Location = new System.Drawing.Point(7, 52);
            this.ultraLabel21.Name = "ultraLabel21";
            this.ultraLabel21.Size = new System.Drawing.Size(205, 16);
            this.ultraLabel21.TabIndex = 46;
            this.ultraLabel21.Text = "Income Tax Permanent Account No* ";
            // 
            // uTxtRepresentativeName
            // 
            this.uTxtRepresentativeName.Location = new System.Drawing.Point(276, 96);
            this.uTxtRepresentativeName.Name = "uTxtRepresentativeName";
            this.uTxtRepresentativeName.Size = new System.Drawing.Size(178, 23);
            this.uTxtRepresentativeName.TabIndex = 4;
            // 
            // uOptRepresentativeType
            // 
            this.uOptRepresentativeType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem1.DataValue = "Proprietor";
            valueListItem1.DisplayText = "Proprietor";
            valueListItem2.DataValue = "Managing Partner";
            valueListItem2.DisplayText = "Managing Partner";
            valueListItem3.DataValue = "Director";
            valueListItem3.DisplayText = "Director";
            appearance2.TextHAlignAsString = "Left";
            valueListItem4.Appearance = appearance2;
            valueListItem4.DataValue = "Authorised Signatory";
            valueListItem4.DisplayText = "Authorised Signatory";
            this.uOptRepresentativeType.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem1,
            valueListItem2,
            valueListItem3,
            valueListItem4});
            this.uOptRepresentativeType.ItemSpacingHorizontal = 10;
            this.uOptRepresentativeType.ItemSpacingVertical = 3;
            this.uOptRepresentativeType.Location = new System.Drawing.Point(276, 125);
            this.uOptRepresentativeType.Name = "uOptRepresentativeType";
            this.uOptRepresentativeType.Size = new System.Drawing.Size(133, 84);
            this.uOptRepresentativeType.TabIndex = 5;
            // 
            // uOptNatureOfEntity
            // 
            this.uOptNatureOfEntity.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem5.DataValue = "Sole Proprietorship";
            valueListItem5.DisplayText = "Sole Proprietorship";
            valueListItem6.DataValue = "Partnership";
            valueListItem6.DisplayText = "Partnership";
            valueListItem7.DataValue = "Private Limited Co.";
            valueListItem7.DisplayText = "Private Limited Co.";
            appearance4.TextHAlignAsString = "Left";
            valueListItem8.Appearance = appearance4;
            valueListItem8.DataValue = "Cooperative/Society";
            valueListItem8.DisplayText = "Cooperative/Society";
            valueListItem9.DataValue = "Others";
            valueListItem9.DisplayText = "Others";
            this.uOptNatureOfEntity.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem5,
            valueListItem6,
            valueListItem7,
            valueListItem8,
            valueListItem9});
            this.uOptNatureOfEntity.ItemSpacingHorizontal = 10;
            this.uOptNatureOfEntity.ItemSpacingVertical = 3;
            this.uOptNatureOfEntity.Location = new System.Drawing.Point(25, 99);
            this.uOptNatureOfEntity.Name = "uOptNatureOfEntity";
            this.uOptNatureOfEntity.Size = new System.Drawing.Size(133, 95);
            this.uOptNatureOfEntity.TabIndex = 2;
            // 
            // ultraLabel13
            // 
            this.ultraLabel13.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel13.Location = new System.Drawing.Point(19, 203);
            this.ultraLabel13.Name = "ultraLabel13";
            this.ultraLabel13.Size = new System.Drawing.Size(50, 17);
            this.ultraLabel13.TabIndex = 9;
            this.ultraLabel13.Text = "Specify";
            // 
            // ultraLabel2
            // 
            this.ultraLabel2.AutoSize = true;
            this.ultraLabel2.Location = new System.Drawing.Point(257, 77);
            this.ultraLabel2.Name = "ultraLabel2";
            this.ultraLabel2.Size = new System.Drawing.Size(142, 16);
            this.ultraLabel2.TabIndex = 41;
            this.ultraLabel2.Text = "Name of Representative*";
            // 
            // ultraLabel1
            // 
            this.ultraLabel1.AutoSize = true;
            this.ultraLabel1.Location = new System.Drawing.Point(7, 80);
            this.ultraLabel1.Name = "ultraLabel1";
            this.ultraLabel1.Size = new System.Drawing.Size(119, 16);
            this.ultraLabel1.TabIndex = 41;
            this.ultraLabel1.Text = "Nature of the Entity*";
            // 
            // uTxtOtherNatureOfEntity
            // 
            this.uTxtOtherNatureOfEntity.Location = new System.Drawing.Point(70, 199);
            this.uTxtOtherNatureOfEntity.Name = "uTxtOtherNatureOfEntity";
            this.uTxtOtherNatureOfEntity.Size = new System.Drawing.Size(139, 23);
            this.uTxtOtherNatureOfEntity.TabIndex = 3;
            // 
            // lblUpload
            // 
            appearance5.BackColor = System.Drawing.Color.Transparent;
            this.lblUpload.Appearance = appearance5;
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
            this.uTxtOrganizationName.Size = new System.Drawing.Size(290, 23);
            this.uTxtOrganizationName.TabIndex = 0;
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
            this.ultraGroupBox1.Controls.Add(this.uOptTypeOfLocation);
            this.ultraGroupBox1.Controls.Add(this.ultraLabel6);
            this.ultraGroupBox1.Location = new System.Drawing.Point(509, 221);
            this.ultraGroupBox1.Name = "ultraGroupBox1";
            this.ultraGroupBox1.Size = new System.Drawing.Size(464, 156);
            this.ultraGroupBox1.TabIndex = 2;
            this.ultraGroupBox1.Text = "Full Postal Address for Correspondence*";
            // 
            // uTxtPostalAddressPIN
            // 
            this.uTxtPostalAddressPIN.Location = new System.Drawing.Point(280, 125);
            this.uTxtPostalAddressPIN.MaxLength = 6;
            this.uTxtPostalAddressPIN.Name = "uTxtPostalAddressPIN";
            this.uTxtPostalAddressPIN.Size = new System.Drawing.Size(162, 23);
            this.uTxtPostalAddressPIN.TabIndex = 5;
            // 
            // ultraLabel11
            // 
            this.ultraLabel11.AutoSize = true;
            this.ultraLabel11.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel11.Location = new System.Drawing.Point(244, 129);
            this.ultraLabel11.Name = "ultraLabel11";
            this.ultraLabel11.Size = new System.Drawing.Size(29, 16);
            this.ultraLabel11.TabIndex = 14;
            this.ultraLabel11.Text = "PIN: ";
            // 
            // uCmbPostalAddressState
            // 
            this.uCmbPostalAddressState.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown;
            this.uCmbPostalAddressState.Location = new System.Drawing.Point(53, 124);
            this.uCmbPostalAddressState.Name = "uCmbPostalAddressState";
            this.uCmbPostalAddressState.Size = new System.Drawing.Size(162, 23);
            this.uCmbPostalAddressState.TabIndex = 4;
            // 
            // ultraLabel10
            // 
            this.ultraLabel10.AutoSize = true;
            this.ultraLabel10.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel10.Location = new System.Drawing.Point(6, 128);
            this.ultraLabel10.Name = "ultraLabel10";
            this.ultraLabel10.Size = new System.Drawing.Size(37, 16);
            this.ultraLabel10.TabIndex = 12;
            this.ultraLabel10.Text = "State: ";
            // 
            // uCmbPostalAddressDistrict
            // 
            this.uCmbPostalAddressDistrict.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown;
            this.uCmbPostalAddressDistrict.Location = new System.Drawing.Point(280, 96);
            this.uCmbPostalAddressDistrict.Name = "uCmbPostalAddressDistrict";
            this.uCmbPostalAddressDistrict.Size = new System.Drawing.Size(162, 23);
            this.uCmbPostalAddressDistrict.TabIndex = 3;
            this.uCmbPostalAddressDistrict.ValueChanged += new System.EventHandler(this.uCmbPostalAddressDistrict_ValueChanged);
            // 
            // ultraLabel9
            // 
            this.ultraLabel9.AutoSize = true;
            this.ultraLabel9.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel9.Location = new System.Drawing.Point(227, 100);
            this.ultraLabel9.Name = "ultraLabel9";
            this.ultraLabel9.Size = new System.Drawing.Size(47, 16);
            this.ultraLabel9.TabIndex = 9;
            this.ultraLabel9.Text = "District: ";
            // 
            // uTxtPostalAddressPO
            // 
            this.uTxtPostalAddressPO.Location = new System.Drawing.Point(53, 95);
            this.uTxtPostalAddressPO.Name = "uTxtPostalAddressPO";
            this.uTxtPostalAddressPO.Size = new System.Drawing.Size(162, 23);
            this.uTxtPostalAddressPO.TabIndex = 2;
            // 
            // ultraLabel8
            // 
            this.ultraLabel8.AutoSize = true;
            this.ultraLabel8.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel8.Location = new System.Drawing.Point(6, 99);
            this.ultraLabel8.Name = "ultraLabel8";
            this.ultraLabel8.Size = new System.Drawing.Size(32, 16);
            this.ultraLabel8.TabIndex = 7;
            this.ultraLabel8.Text = "P.O.: ";
            // 
            // uTxtPostalAddressStreet
            // 
            this.uTxtPostalAddressStreet.Location = new System.Drawing.Point(92, 44);
            this.uTxtPostalAddressStreet.Multiline = true;
            this.uTxtPostalAddressStreet.Name = "uTxtPostalAddressStreet";
            this.uTxtPostalAddressStreet.Size = new System.Drawing.Size(350, 46);
            this.uTxtPostalAddressStreet.TabIndex = 1;
            // 
            // ultraLabel7
            // 
            this.ultraLabel7.AutoSize = true;
            this.ultraLabel7.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel7.Location = new System.Drawing.Point(6, 44);
            this.ultraLabel7.Name = "ultraLabel7";
            this.ultraLabel7.Size = new System.Drawing.Size(77, 16);
            this.ultraLabel7.TabIndex = 5;
            this.ultraLabel7.Text = "Street Name: ";
            // 
            // uOptTypeOfLocation
            // 
            this.uOptTypeOfLocation.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem10.DataValue = "Office";
            valueListItem10.DisplayText = "Office";
            valueListItem11.DataValue = "Shop";
            valueListItem11.DisplayText = "Shop";
            valueListItem12.DataValue = "Godown";
            valueListItem12.DisplayText = "Godown";
            appearance6.TextHAlignAsString = "Left";
            valueListItem13.Appearance = appearance6;
            valueListItem13.DataValue = "Residence";
            valueListItem13.DisplayText = "Residence";
            this.uOptTypeOfLocation.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem10,
            valueListItem11,
            valueListItem12,
            valueListItem13});
            this.uOptTypeOfLocation.ItemSpacingHorizontal = 10;
            this.uOptTypeOfLocation.Location = new System.Drawing.Point(121, 21);
            this.uOptTypeOfLocation.Name = "uOptTypeOfLocation";
            this.uOptTypeOfLocation.Size = new System.Drawing.Size(289, 17);
            this.uOptTypeOfLocation.TabIndex = 0;
            // 
            // ultraLabel6
            // 
            this.ultraLabel6.AutoSize = true;
            this.ultraLabel6.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel6.Location = new System.Drawing.Point(6, 21);
            this.ultraLabel6.Name = "ultraLabel6";
            this.ultraLabel6.Size = new System.Drawing.Size(100, 16);
            this.ultraLabel6.TabIndex = 3;
            this.ultraLabel6.Text = "Type of Location:";
            // 
            // ultraGroupBox4
            // 
            this.ultraGroupBox4.Controls.Add(this.uOptCommunicationMode);
            this.ultraGroupBox4.Controls.Add(this.ultraLabel20);
            this.ultraGroupBox4.Controls.Add(this.ultraLabel19);
            this.ultraGroupBox4.Controls.Add(this.uTxtEmail);
            this.ultraGroupBox4.Controls.Add(this.ultraLabel18);
            this.ultraGroupBox4.Controls.Add(this.uTxtWhatsAppNo);
            this.ultraGroupBox4.Controls.Add(this.ultraLabel17);
            this.ultraGroupBox4.Controls.Add(this.uTxtMobileNo);
            this.ultraGroupBox4.Controls.Add(this.ultraLabel16);
            this.ultraGroupBox4.Controls.Add(this.uTxtResidenceNo);
            this.ultraGroupBox4.Controls.Add(this.ultraLabel15);
            this.ultraGroupBox4.Controls.Add(this.uTxtOfficeNo);
            this.ultraGroupBox4.Location = new System.Drawing.Point(509, 18);
            this.ultraGroupBox4.Name = "ultraGroupBox4";
            this.ultraGroupBox4.Size = new System.Drawing.Size(464, 197);
            this.ultraGroupBox4.TabIndex = 1;
            this.ultraGroupBox4.Text = "Contact Information";
            // 
            // uOptCommunicationMode
            // 
            this.uOptCommunicationMode.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem14.DataValue = "Email";
            valueListItem14.DisplayText = "Email";
            valueListItem15.DataValue = "Phone";
            valueListItem15.DisplayText = "Phone";
            valueListItem16.DataValue = "WhatsApp";
            valueListItem16.DisplayText = "WhatsApp";
            this.uOptCommunicationMode.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem14,
            valueListItem15,
            valueListItem16});
            this.uOptCommunicationMode.ItemSpacingHorizontal = 10;
            this.uOptCommunicationMode.Location = new System.Drawing.Point(234, 165);
            this.uOptCommunicationMode.Name = "uOptCommunicationMode";
            this.uOptCommunicationMode.Size = new System.Drawing.Size(208, 17);
            this.uOptCommunicationMode.TabIndex = 5;
            // 
            // ultraLabel20
            // 
            appearance8.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel20.Appearance = appearance8;
            this.ultraLabel20.AutoSize = true;
            this.ultraLabel20.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel20.Location = new System.Drawing.Point(16, 165);
            this.ultraLabel20.Name = "ultraLabel20";
            this.ultraLabel20.Size = new System.Drawing.Size(195, 16);
            this.ultraLabel20.TabIndex = 37;
            this.ultraLabel20.Text = "Preferred mode of communication: ";
            // 
            // ultraLabel19
            // 
            this.ultraLabel19.AutoSize = true;
            this.ultraLabel19.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel19.Location = new System.Drawing.Point(14, 136);
            this.ultraLabel19.Name = "ultraLabel19";
            this.ultraLabel19.Size = new System.Drawing.Size(62, 16);
            this.ultraLabel19.TabIndex = 17;
            this.ultraLabel19.Text = "Email ID*: ";
            // 
            // uTxtEmail
            // 
            this.uTxtEmail.Location = new System.Drawing.Point(82, 132);
            this.uTxtEmail.Name = "uTxtEmail";
            this.uTxtEmail.Size = new System.Drawing.Size(360, 23);
            this.uTxtEmail.TabIndex = 4;
            // 
            // ultraLabel18
            // 
            this.ultraLabel18.AutoSize = true;
            this.ultraLabel18.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel18.Location = new System.Drawing.Point(239, 83);
            this.ultraLabel18.Name = "ultraLabel18";
            this.ultraLabel18.Size = new System.Drawing.Size(83, 16);
            this.ultraLabel18.TabIndex = 16;
            this.ultraLabel18.Text = "WhatsApp No:";
            // 
            // uTxtWhatsAppNo
            // 
            this.uTxtWhatsAppNo.Location = new System.Drawing.Point(252, 102);
            this.uTxtWhatsAppNo.MaxLength = 10;
            this.uTxtWhatsAppNo.Name = "uTxtWhatsAppNo";
            this.uTxtWhatsAppNo.Size = new System.Drawing.Size(190, 23);
            this.uTxtWhatsAppNo.TabIndex = 3;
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
            this.uTxtMobileNo.Size = new System.Drawing.Size(190, 23);
            this.uTxtMobileNo.TabIndex = 2;
            // 
            // ultraLabel16
            // 
            this.ultraLabel16.AutoSize = true;
            this.ultraLabel16.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel16.Location = new System.Drawing.Point(14, 56);
            this.ultraLabel16.Name = "ultraLabel16";
            this.ultraLabel16.Size = new System.Drawing.Size(185, 16);
            this.ultraLabel16.TabIndex = 11;
            this.ultraLabel16.Text = "Residence Landline: (STD Code): ";
            // 
            // uTxtResidenceNo
            // 
            this.uTxtResidenceNo.Location = new System.Drawing.Point(217, 52);
            this.uTxtResidenceNo.MaxLength = 11;
            this.uTxtResidenceNo.Name = "uTxtResidenceNo";
            this.uTxtResidenceNo.Size = new System.Drawing.Size(225, 23);
            this.uTxtResidenceNo.TabIndex = 1;
            // 
            // ultraLabel15
            // 
            this.ultraLabel15.AutoSize = true;
            this.ultraLabel15.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel15.Location = new System.Drawing.Point(14, 27);
            this.ultraLabel15.Name = "ultraLabel15";
            this.ultraLabel15.Size = new System.Drawing.Size(197, 16);
            this.ultraLabel15.TabIndex = 9;
            this.ultraLabel15.Text = "Ofﬁce /Shop Landline: (STD Code): ";
            // 
            // uTxtOfficeNo
            // 
            this.uTxtOfficeNo.Location = new System.Drawing.Point(217, 23);
            this.uTxtOfficeNo.MaxLength = 11;
            this.uTxtOfficeNo.Name = "uTxtOfficeNo";
            this.uTxtOfficeNo.Size = new System.Drawing.Size(225, 23);
            this.uTxtOfficeNo.TabIndex = 0;
            // 
            // uTabPageCtrlBusinessInfo
            // 
            this.uTabPageCtrlBusinessInfo.Controls.Add(this.ultraGroupBox20);
            this.uTabPageCtrlBusinessInfo.Controls.Add(this.ultraGroupBox2);
            this.uTabPageCtrlBusinessInfo.Location = new System.Drawing.Point(-10000, -10000);
            this.uTabPageCtrlBusinessInfo.Name = "uTabPageCtrlBusinessInfo";
            this.uTabPageCtrlBusinessInfo.Size = new System.Drawing.Size(992, 448);
            // 
            // ultraGroupBox20
            // 
            this.ultraGroupBox20.Controls.Add(this.uTxtDOB);
            this.ultraGroupBox20.Controls.Add(this.ultraLabel165);
            this.ultraGroupBox20.Controls.Add(this.ultraPanel1);
            this.ultraGroupBox20.Controls.Add(this.uOptAuthorizedPersonRelationship);
            this.ultraGroupBox20.Controls.Add(this.ultraLabel32);
            this.ultraGroupBox20.Controls.Add(this.ultraLabel34);
            this.ultraGroupBox20.Controls.Add(this.uTxtAuthorizedPersonPhoto);
            this.ultraGroupBox20.Controls.Add(this.uTxtAuthorizedPersonName);
            this.ultraGroupBox20.Controls.Add(this.uOptAuthorizedPersonGender);
            this.ultraGroupBox20.Controls.Add(this.ultraLabel33);
            this.ultraGroupBox20.Location = new System.Drawing.Point(520, 6);
            this.ultraGroupBox20.Name = "ultraGroupBox20";
            this.ultraGroupBox20.Size = new System.Drawing.Size(464, 235);
            this.ultraGroupBox20.TabIndex = 1;
            this.ultraGroupBox20.Text = "Signature and Photograph of Person Authorized to Represent the Applicant";
            // 
            // uTxtDOB
            // 
            this.uTxtDOB.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.Date;
            this.uTxtDOB.InputMask = "##/##/####";
            this.uTxtDOB.Location = new System.Drawing.Point(281, 82);
            this.uTxtDOB.Name = "uTxtDOB";
            this.uTxtDOB.Size = new System.Drawing.Size(163, 22);
            this.uTxtDOB.TabIndex = 2;
            this.uTxtDOB.Text = "//";
            // 
            // ultraLabel165
            // 
            appearance9.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel165.Appearance = appearance9;
            this.ultraLabel165.AutoSize = true;
            this.ultraLabel165.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel165.Location = new System.Drawing.Point(170, 86);
            this.ultraLabel165.Name = "ultraLabel165";
            this.ultraLabel165.Size = new System.Drawing.Size(83, 16);
            this.ultraLabel165.TabIndex = 55;
            this.ultraLabel165.Text = "Date Of Birth*";
            // 
            // ultraPanel1
            // 
            this.ultraPanel1.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            // 
            // ultraPanel1.ClientArea
            // 
            this.ultraPanel1.ClientArea.Controls.Add(this.ultraLabel180);
            this.ultraPanel1.ClientArea.Controls.Add(this.uBtnAuthorizedPersonPhotoRemove);
            this.ultraPanel1.ClientArea.Controls.Add(this.uBtnAuthorizedPersonPhotoBrowse);
            this.ultraPanel1.ClientArea.Controls.Add(this.uPicAuthorizedPersonPhoto);
            this.ultraPanel1.Location = new System.Drawing.Point(6, 21);
            this.ultraPanel1.Name = "ultraPanel1";
            this.ultraPanel1.Size = new System.Drawing.Size(158, 206);
            this.ultraPanel1.TabIndex = 4;
            // 
            // ultraLabel180
            // 
            appearance10.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel180.Appearance = appearance10;
            this.ultraLabel180.AutoSize = true;
            this.ultraLabel180.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel180.Location = new System.Drawing.Point(6, 3);
            this.ultraLabel180.Name = "ultraLabel180";
            this.ultraLabel180.Size = new System.Drawing.Size(145, 16);
            this.ultraLabel180.TabIndex = 53;
            this.ultraLabel180.Text = "Authorized Person Photo*";
            // 
            // uBtnAuthorizedPersonPhotoRemove
            // 
            appearance11.Image = global::CMS.Properties.Resources.Delete;
            this.uBtnAuthorizedPersonPhotoRemove.Appearance = appearance11;
            this.uBtnAuthorizedPersonPhotoRemove.Location = new System.Drawing.Point(80, 172);
            this.uBtnAuthorizedPersonPhotoRemove.Name = "uBtnAuthorizedPersonPhotoRemove";
            this.uBtnAuthorizedPersonPhotoRemove.Size = new System.Drawing.Size(75, 30);
            this.uBtnAuthorizedPersonPhotoRemove.TabIndex = 1;
            this.uBtnAuthorizedPersonPhotoRemove.Text = "Remove";
            this.uBtnAuthorizedPersonPhotoRemove.Click += new System.EventHandler(this.uBtnAuthorizedPersonPhotoRemove_Click);
            // 
            // uBtnAuthorizedPersonPhotoBrowse
            // 
            appearance12.Image = global::CMS.Properties.Resources.open_folder;
            this.uBtnAuthorizedPersonPhotoBrowse.Appearance = appearance12;
            this.uBtnAuthorizedPersonPhotoBrowse.Location = new System.Drawing.Point(5, 172);
            this.uBtnAuthorizedPersonPhotoBrowse.Name = "uBtnAuthorizedPersonPhotoBrowse";
            this.uBtnAuthorizedPersonPhotoBrowse.Size = new System.Drawing.Size(75, 30);
            this.uBtnAuthorizedPersonPhotoBrowse.TabIndex = 0;
            this.uBtnAuthorizedPersonPhotoBrowse.Text = "Browse";
            this.uBtnAuthorizedPersonPhotoBrowse.Click += new System.EventHandler(this.uBtnAuthorizedPersonPhotoBrowse_Click);
            // 
            // uPicAuthorizedPersonPhoto
            // 
            this.uPicAuthorizedPersonPhoto.BackColor = System.Drawing.SystemColors.Control;
            this.uPicAuthorizedPersonPhoto.BorderShadowColor = System.Drawing.Color.Black;
            this.uPicAuthorizedPersonPhoto.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.uPicAuthorizedPersonPhoto.Location = new System.Drawing.Point(5, 22);
            this.uPicAuthorizedPersonPhoto.Name = "uPicAuthorizedPersonPhoto";
            this.uPicAuthorizedPersonPhoto.Size = new System.Drawing.Size(148, 150);
            this.uPicAuthorizedPersonPhoto.TabIndex = 31;
            // 
            // uOptAuthorizedPersonRelationship
            // 
            this.uOptAuthorizedPersonRelationship.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem17.DataValue = "Owner";
            valueListItem17.DisplayText = "Owner";
            valueListItem18.DataValue = "Partner";
            valueListItem18.DisplayText = "Partner";
            valueListItem19.DataValue = "Director";
            valueListItem19.DisplayText = "Director";
            valueListItem20.DataValue = "Others";
            valueListItem20.DisplayText = "Others";
            this.uOptAuthorizedPersonRelationship.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem17,
            valueListItem18,
            valueListItem19,
            valueListItem20});
            this.uOptAuthorizedPersonRelationship.ItemSpacingHorizontal = 10;
            this.uOptAuthorizedPersonRelationship.Location = new System.Drawing.Point(178, 141);
            this.uOptAuthorizedPersonRelationship.Name = "uOptAuthorizedPersonRelationship";
            this.uOptAuthorizedPersonRelationship.Size = new System.Drawing.Size(281, 17);
            this.uOptAuthorizedPersonRelationship.TabIndex = 3;
            // 
            // ultraLabel32
            // 
            appearance13.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel32.Appearance = appearance13;
            this.ultraLabel32.AutoSize = true;
            this.ultraLabel32.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel32.Location = new System.Drawing.Point(170, 28);
            this.ultraLabel32.Name = "ultraLabel32";
            this.ultraLabel32.Size = new System.Drawing.Size(47, 16);
            this.ultraLabel32.TabIndex = 49;
            this.ultraLabel32.Text = "Name*: ";
            // 
            // ultraLabel34
            // 
            appearance15.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel34.Appearance = appearance15;
            this.ultraLabel34.AutoSize = true;
            this.ultraLabel34.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel34.Location = new System.Drawing.Point(170, 119);
            this.ultraLabel34.Name = "ultraLabel34";
            this.ultraLabel34.Size = new System.Drawing.Size(161, 16);
            this.ultraLabel34.TabIndex = 53;
            this.ultraLabel34.Text = "Relationship with applicant*: ";
            // 
            // uTxtAuthorizedPersonPhoto
            // 
            this.uTxtAuthorizedPersonPhoto.Location = new System.Drawing.Point(170, 201);
            this.uTxtAuthorizedPersonPhoto.Name = "uTxtAuthorizedPersonPhoto";
            this.uTxtAuthorizedPersonPhoto.Size = new System.Drawing.Size(274, 23);
            this.uTxtAuthorizedPersonPhoto.TabIndex = 5;
            this.uTxtAuthorizedPersonPhoto.Visible = false;
            // 
            // uTxtAuthorizedPersonName
            // 
            this.uTxtAuthorizedPersonName.Location = new System.Drawing.Point(231, 24);
            this.uTxtAuthorizedPersonName.Name = "uTxtAuthorizedPersonName";
            this.uTxtAuthorizedPersonName.Size = new System.Drawing.Size(211, 23);
            this.uTxtAuthorizedPersonName.TabIndex = 0;
            // 
            // uOptAuthorizedPersonGender
            // 
            this.uOptAuthorizedPersonGender.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem21.DataValue = "Male";
            valueListItem21.DisplayText = "Male";
            valueListItem22.DataValue = "Female";
            valueListItem22.DisplayText = "Female";
            this.uOptAuthorizedPersonGender.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem21,
            valueListItem22});
            this.uOptAuthorizedPersonGender.ItemSpacingHorizontal = 10;
            this.uOptAuthorizedPersonGender.Location = new System.Drawing.Point(231, 55);
            this.uOptAuthorizedPersonGender.Name = "uOptAuthorizedPersonGender";
            this.uOptAuthorizedPersonGender.Size = new System.Drawing.Size(129, 17);
            this.uOptAuthorizedPersonGender.TabIndex = 1;
            // 
            // ultraLabel33
            // 
            appearance16.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel33.Appearance = appearance16;
            this.ultraLabel33.AutoSize = true;
            this.ultraLabel33.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel33.Location = new System.Drawing.Point(170, 55);
            this.ultraLabel33.Name = "ultraLabel33";
            this.ultraLabel33.Size = new System.Drawing.Size(55, 16);
            this.ultraLabel33.TabIndex = 51;
            this.ultraLabel33.Text = "Gender*: ";
            // 
            // ultraGroupBox2
            // 
            this.ultraGroupBox2.Controls.Add(this.uTxtNearestDistributorsDistance);
            this.ultraGroupBox2.Controls.Add(this.uTxtNearestDistributorsName);
            this.ultraGroupBox2.Controls.Add(this.uOptExistingNetworkEffect);
            this.ultraGroupBox2.Controls.Add(this.uOptExistingDistributorOfEvsaroSeeds);
            this.ultraGroupBox2.Controls.Add(this.ultraLabel158);
            this.ultraGroupBox2.Controls.Add(this.ultraLabel156);
            this.ultraGroupBox2.Controls.Add(this.ultraLabel155);
            this.ultraGroupBox2.Controls.Add(this.ultraLabel153);
            this.ultraGroupBox2.Controls.Add(this.uOptHasRegisteredGST);
            this.ultraGroupBox2.Controls.Add(this.ultraGroupBox6);
            this.ultraGroupBox2.Controls.Add(this.uOptHasCompositeGST);
            this.ultraGroupBox2.Controls.Add(this.uTxtGSTNo);
            this.ultraGroupBox2.Controls.Add(this.ultraLabel24);
            this.ultraGroupBox2.Controls.Add(this.ultraLabel23);
            this.ultraGroupBox2.Controls.Add(this.ultraLabel22);
            this.ultraGroupBox2.Controls.Add(this.ultraGroupBox3);
            this.ultraGroupBox2.Location = new System.Drawing.Point(8, 6);
            this.ultraGroupBox2.Name = "ultraGroupBox2";
            this.ultraGroupBox2.Size = new System.Drawing.Size(507, 435);
            this.ultraGroupBox2.TabIndex = 0;
            this.ultraGroupBox2.Text = "Business Information";
            // 
            // uTxtNearestDistributorsDistance
            // 
            this.uTxtNearestDistributorsDistance.Location = new System.Drawing.Point(137, 401);
            this.uTxtNearestDistributorsDistance.Name = "uTxtNearestDistributorsDistance";
            this.uTxtNearestDistributorsDistance.Size = new System.Drawing.Size(322, 23);
            this.uTxtNearestDistributorsDistance.TabIndex = 8;
            // 
            // uTxtNearestDistributorsName
            // 
            this.uTxtNearestDistributorsName.Location = new System.Drawing.Point(137, 354);
            this.uTxtNearestDistributorsName.Name = "uTxtNearestDistributorsName";
            this.uTxtNearestDistributorsName.Size = new System.Drawing.Size(322, 23);
            this.uTxtNearestDistributorsName.TabIndex = 7;
            // 
            // uOptExistingNetworkEffect
            // 
            this.uOptExistingNetworkEffect.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem23.DataValue = "Yes";
            valueListItem23.DisplayText = "Yes";
            valueListItem24.DataValue = "No";
            valueListItem24.DisplayText = "No";
            this.uOptExistingNetworkEffect.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem23,
            valueListItem24});
            this.uOptExistingNetworkEffect.ItemSpacingHorizontal = 10;
            this.uOptExistingNetworkEffect.Location = new System.Drawing.Point(376, 311);
            this.uOptExistingNetworkEffect.Name = "uOptExistingNetworkEffect";
            this.uOptExistingNetworkEffect.Size = new System.Drawing.Size(90, 17);
            this.uOptExistingNetworkEffect.TabIndex = 6;
            // 
            // uOptExistingDistributorOfEvsaroSeeds
            // 
            this.uOptExistingDistributorOfEvsaroSeeds.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptExistingDistributorOfEvsaroSeeds.Enabled = false;
            valueListItem25.DataValue = "Yes";
            valueListItem25.DisplayText = "Yes";
            valueListItem26.DataValue = "No";
            valueListItem26.DisplayText = "No";
            this.uOptExistingDistributorOfEvsaroSeeds.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem25,
            valueListItem26});
            this.uOptExistingDistributorOfEvsaroSeeds.ItemSpacingHorizontal = 10;
            this.uOptExistingDistributorOfEvsaroSeeds.Location = new System.Drawing.Point(376, 288);
            this.uOptExistingDistributorOfEvsaroSeeds.Name = "uOptExistingDistributorOfEvsaroSeeds";
            this.uOptExistingDistributorOfEvsaroSeeds.Size = new System.Drawing.Size(90, 17);
            this.uOptExistingDistributorOfEvsaroSeeds.TabIndex = 5;
            // 
            // ultraLabel158
            // 
            this.ultraLabel158.AutoSize = true;
            this.ultraLabel158.Location = new System.Drawing.Point(34, 382);
            this.ultraLabel158.Name = "ultraLabel158";
            this.ultraLabel158.Size = new System.Drawing.Size(215, 16);
            this.ultraLabel158.TabIndex = 83;
            this.ultraLabel158.Text = "Distance from the nearest distributors:";
            // 
            // ultraLabel156
            // 
            this.ultraLabel156.AutoSize = true;
            this.ultraLabel156.Location = new System.Drawing.Point(34, 333);
            this.ultraLabel156.Name = "ultraLabel156";
            this.ultraLabel156.Size = new System.Drawing.Size(306, 16);
            this.ultraLabel156.TabIndex = 84;
            this.ultraLabel156.Text = "Name of the nearest distributors (can be more than 1):";
            // 
            // ultraLabel155
            // 
            this.ultraLabel155.AutoSize = true;
            this.ultraLabel155.Location = new System.Drawing.Point(10, 311);
            this.ultraLabel155.Name = "ultraLabel155";
            this.ultraLabel155.Size = new System.Drawing.Size(148, 16);
            this.ultraLabel155.TabIndex = 85;
            this.ultraLabel155.Text = "Effect on Existing Network";
            // 
            // ultraLabel153
            // 
            this.ultraLabel153.AutoSize = true;
            this.ultraLabel153.Location = new System.Drawing.Point(10, 288);
            this.ultraLabel153.Name = "ultraLabel153";
            this.ultraLabel153.Size = new System.Drawing.Size(331, 16);
            this.ultraLabel153.TabIndex = 86;
            this.ultraLabel153.Text = "Existing Distributor of SELRADEX Seeds && Biotech/ Evsaro Seeds";
        }
    }
}
