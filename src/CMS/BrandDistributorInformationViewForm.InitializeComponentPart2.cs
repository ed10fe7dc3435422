namespace CMS
{
    #region Imports

    using System;
    using System.Windows.Forms;
    using Infragistics.Win;
    using Infragistics.Win.Misc;
    using Infragistics.Win.UltraWinEditors;
    using Infragistics.Win.UltraWinGrid;
    using Infragistics.Win.UltraWinMaskedEdit;
    using Infragistics.Win.UltraWinTabControl;

    #endregion

    public partial class BrandDistributorInformationViewForm
    {
       #region Methods

       private void InitializeComponentPart2()
        {
          Infragistics.Win.ValueListItem valueListItem1 = new Infragistics.Win.ValueListItem();
          Infragistics.Win.ValueListItem valueListItem2 = new Infragistics.Win.ValueListItem();
          Infragistics.Win.ValueListItem valueListItem3 = new Infragistics.Win.ValueListItem();
          Infragistics.Win.ValueListItem valueListItem4 = new Infragistics.Win.ValueListItem();
          Infragistics.Win.Appearance appearance2 = new Infragistics.Win.Appearance();
          Infragistics.Win.ValueListItem valueListItem5 = new Infragistics.Win.ValueListItem();
          Infragistics.Win.ValueListItem valueListItem6 = new Infragistics.Win.ValueListItem();
          Infragistics.Win.ValueListItem valueListItem7 = new Infragistics.Win.ValueListItem();
          Infragistics.Win.ValueListItem valueListItem8 = new Infragistics.Win.ValueListItem();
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
          this.uTxtOtherNatureOfEntity.ReadOnly = true;
                      this.uTxtOtherNatureOfEntity.Size = new System.Drawing.Size(139, 23);
                      this.uTxtOtherNatureOfEntity.TabIndex = 3;
                      // 
                      // lblUpload
                      // 
                      this.lblUpload.Appearance.BackColor = System.Drawing.Color.Transparent;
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
          this.uTxtOrganizationName.ReadOnly = true;
                      this.uTxtOrganizationName.Size = new System.Drawing.Size(290, 23);
                      this.uTxtOrganizationName.TabIndex = 0;
                      // 
                      // ultraGroupBox1
                      // 
                      this.ultraGroupBox1.Controls.Add(this.uTxtPostalAddressState);
                      this.ultraGroupBox1.Controls.Add(this.uTxtPostalAddressDistrict);
                      this.ultraGroupBox1.Controls.Add(this.uTxtPostalAddressPIN);
                      this.ultraGroupBox1.Controls.Add(this.ultraLabel11);
                      this.ultraGroupBox1.Controls.Add(this.ultraLabel10);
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
                      // uTxtPostalAddressState
                      // 
                      this.uTxtPostalAddressState.Location = new System.Drawing.Point(53, 124);
                      this.uTxtPostalAddressState.Name = "uTxtPostalAddressState";
          this.uTxtPostalAddressState.ReadOnly = true;
                      this.uTxtPostalAddressState.Size = new System.Drawing.Size(162, 23);
                      this.uTxtPostalAddressState.TabIndex = 4;
                      // 
                      // uTxtPostalAddressDistrict
                      // 
                      this.uTxtPostalAddressDistrict.Location = new System.Drawing.Point(280, 95);
                      this.uTxtPostalAddressDistrict.MaxLength = 6;
                      this.uTxtPostalAddressDistrict.Name = "uTxtPostalAddressDistrict";
          this.uTxtPostalAddressDistrict.ReadOnly = true;
                      this.uTxtPostalAddressDistrict.Size = new System.Drawing.Size(162, 23);
                      this.uTxtPostalAddressDistrict.TabIndex = 3;
                      // 
                      // uTxtPostalAddressPIN
                      // 
                      this.uTxtPostalAddressPIN.Location = new System.Drawing.Point(280, 125);
                      this.uTxtPostalAddressPIN.MaxLength = 6;
                      this.uTxtPostalAddressPIN.Name = "uTxtPostalAddressPIN";
          this.uTxtPostalAddressPIN.ReadOnly = true;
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
          this.uTxtPostalAddressPO.ReadOnly = true;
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
          this.uTxtPostalAddressStreet.ReadOnly = true;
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
                      this.uOptTypeOfLocation.Enabled = false;
          valueListItem1.DataValue = "Office";
          valueListItem1.DisplayText = "Office";
          valueListItem2.DataValue = "Shop";
          valueListItem2.DisplayText = "Shop";
          valueListItem3.DataValue = "Godown";
          valueListItem3.DisplayText = "Godown";
          appearance2.TextHAlignAsString = "Left";
          valueListItem4.Appearance = appearance2;
          valueListItem4.DataValue = "Residence";
          valueListItem4.DisplayText = "Residence";
          this.uOptTypeOfLocation.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem1,
            valueListItem2,
            valueListItem3,
            valueListItem4});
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
                      this.uOptCommunicationMode.Enabled = false;
          valueListItem5.DataValue = "Email";
          valueListItem5.DisplayText = "Email";
          valueListItem6.DataValue = "Phone";
          valueListItem6.DisplayText = "Phone";
          valueListItem7.DataValue = "WhatsApp";
          valueListItem7.DisplayText = "WhatsApp";
          this.uOptCommunicationMode.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem5,
            valueListItem6,
            valueListItem7});
                      this.uOptCommunicationMode.ItemSpacingHorizontal = 10;
                      this.uOptCommunicationMode.Location = new System.Drawing.Point(234, 165);
                      this.uOptCommunicationMode.Name = "uOptCommunicationMode";
                      this.uOptCommunicationMode.Size = new System.Drawing.Size(208, 17);
                      this.uOptCommunicationMode.TabIndex = 5;
                      // 
                      // ultraLabel20
                      // 
                      this.ultraLabel20.Appearance.BackColor = System.Drawing.Color.Transparent;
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
          this.uTxtEmail.ReadOnly = true;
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
          this.uTxtWhatsAppNo.ReadOnly = true;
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
          this.uTxtMobileNo.ReadOnly = true;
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
          this.uTxtResidenceNo.ReadOnly = true;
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
          this.uTxtOfficeNo.ReadOnly = true;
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
                      this.ultraGroupBox20.Size = new System.Drawing.Size(464, 207);
                      this.ultraGroupBox20.TabIndex = 1;
                      this.ultraGroupBox20.Text = "Signature and Photograph of Person Authorized to Represent the Applicant";
                      // 
                      // uTxtDOB
                      // 
                      this.uTxtDOB.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.Date;
                      this.uTxtDOB.InputMask = "##/##/####";
                      this.uTxtDOB.Location = new System.Drawing.Point(281, 82);
                      this.uTxtDOB.Name = "uTxtDOB";
                      this.uTxtDOB.ReadOnly = true;
                      this.uTxtDOB.Size = new System.Drawing.Size(163, 22);
                      this.uTxtDOB.TabIndex = 2;
                      this.uTxtDOB.Text = "//";
                      // 
                      // ultraLabel165
                      // 
                      this.ultraLabel165.Appearance.BackColor = System.Drawing.Color.Transparent;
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
                      this.ultraPanel1.ClientArea.Controls.Add(this.uPicAuthorizedPersonPhoto);
                      this.ultraPanel1.Location = new System.Drawing.Point(6, 21);
                      this.ultraPanel1.Name = "ultraPanel1";
                      this.ultraPanel1.Size = new System.Drawing.Size(160, 179);
                      this.ultraPanel1.TabIndex = 4;
                      // 
                      // ultraLabel180
                      // 
                      this.ultraLabel180.Appearance.BackColor = System.Drawing.Color.Transparent;
                      this.ultraLabel180.AutoSize = true;
          this.ultraLabel180.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
                      this.ultraLabel180.Location = new System.Drawing.Point(6, 3);
                      this.ultraLabel180.Name = "ultraLabel180";
                      this.ultraLabel180.Size = new System.Drawing.Size(145, 16);
                      this.ultraLabel180.TabIndex = 53;
                      this.ultraLabel180.Text = "Authorized Person Photo*";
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
                      this.uOptAuthorizedPersonRelationship.Enabled = false;
          valueListItem8.DataValue = "Owner";
          valueListItem8.DisplayText = "Owner";
          valueListItem9.DataValue = "Partner";
          valueListItem9.DisplayText = "Partner";
          valueListItem10.DataValue = "Director";
          valueListItem10.DisplayText = "Director";
          valueListItem11.DataValue = "Others";
          valueListItem11.DisplayText = "Others";
          this.uOptAuthorizedPersonRelationship.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem8,
            valueListItem9,
            valueListItem10,
            valueListItem11});
                      this.uOptAuthorizedPersonRelationship.ItemSpacingHorizontal = 10;
                      this.uOptAuthorizedPersonRelationship.Location = new System.Drawing.Point(178, 141);
                      this.uOptAuthorizedPersonRelationship.Name = "uOptAuthorizedPersonRelationship";
                      this.uOptAuthorizedPersonRelationship.Size = new System.Drawing.Size(281, 17);
                      this.uOptAuthorizedPersonRelationship.TabIndex = 3;
                      // 
                      // ultraLabel32
                      // 
                      this.ultraLabel32.Appearance.BackColor = System.Drawing.Color.Transparent;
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
                      this.ultraLabel34.Appearance.BackColor = System.Drawing.Color.Transparent;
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
                      this.uTxtAuthorizedPersonPhoto.Location = new System.Drawing.Point(170, 170);
                      this.uTxtAuthorizedPersonPhoto.Name = "uTxtAuthorizedPersonPhoto";
            this.uTxtAuthorizedPersonPhoto.ReadOnly = true;
                      this.uTxtAuthorizedPersonPhoto.Size = new System.Drawing.Size(274, 23);
                      this.uTxtAuthorizedPersonPhoto.TabIndex = 5;
                      this.uTxtAuthorizedPersonPhoto.Visible = false;
                      // 
                      // uTxtAuthorizedPersonName
                      // 
                      this.uTxtAuthorizedPersonName.Location = new System.Drawing.Point(231, 24);
                      this.uTxtAuthorizedPersonName.Name = "uTxtAuthorizedPersonName";
            this.uTxtAuthorizedPersonName.ReadOnly = true;
                      this.uTxtAuthorizedPersonName.Size = new System.Drawing.Size(211, 23);
                      this.uTxtAuthorizedPersonName.TabIndex = 0;
                      // 
                      // uOptAuthorizedPersonGender
                      // 
                      this.uOptAuthorizedPersonGender.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
                      this.uOptAuthorizedPersonGender.Enabled = false;
          valueListItem12.DataValue = "Male";
          valueListItem12.DisplayText = "Male";
          valueListItem13.DataValue = "Female";
          valueListItem13.DisplayText = "Female";
          this.uOptAuthorizedPersonGender.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem12,
            valueListItem13});
                      this.uOptAuthorizedPersonGender.ItemSpacingHorizontal = 10;
                      this.uOptAuthorizedPersonGender.Location = new System.Drawing.Point(231, 55);
                      this.uOptAuthorizedPersonGender.Name = "uOptAuthorizedPersonGender";
                      this.uOptAuthorizedPersonGender.Size = new System.Drawing.Size(129, 17);
                      this.uOptAuthorizedPersonGender.TabIndex = 1;
                      // 
                      // ultraLabel33
                      // 
                      this.ultraLabel33.Appearance.BackColor = System.Drawing.Color.Transparent;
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
          this.uTxtNearestDistributorsDistance.ReadOnly = true;
                      this.uTxtNearestDistributorsDistance.Size = new System.Drawing.Size(322, 23);
                      this.uTxtNearestDistributorsDistance.TabIndex = 8;
                      // 
                      // uTxtNearestDistributorsName
                      // 
                      this.uTxtNearestDistributorsName.Location = new System.Drawing.Point(137, 354);
                      this.uTxtNearestDistributorsName.Name = "uTxtNearestDistributorsName";
          this.uTxtNearestDistributorsName.ReadOnly = true;
                      this.uTxtNearestDistributorsName.Size = new System.Drawing.Size(322, 23);
                      this.uTxtNearestDistributorsName.TabIndex = 7;
                      // 
                      // uOptExistingNetworkEffect
                      // 
                      this.uOptExistingNetworkEffect.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
                      this.uOptExistingNetworkEffect.Enabled = false;
          valueListItem14.DataValue = "Yes";
          valueListItem14.DisplayText = "Yes";
          valueListItem15.DataValue = "No";
          valueListItem15.DisplayText = "No";
          this.uOptExistingNetworkEffect.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem14,
            valueListItem15});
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
          valueListItem16.DataValue = "Yes";
          valueListItem16.DisplayText = "Yes";
          valueListItem17.DataValue = "No";
          valueListItem17.DisplayText = "No";
          this.uOptExistingDistributorOfEvsaroSeeds.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem16,
            valueListItem17});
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
                      // 
                      // uOptHasRegisteredGST
                      // 
                      this.uOptHasRegisteredGST.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
                      this.uOptHasRegisteredGST.Enabled = false;
          valueListItem18.DataValue = "Yes";
          valueListItem18.DisplayText = "Yes";
          valueListItem19.DataValue = "No";
          valueListItem19.DisplayText = "No";
          this.uOptHasRegisteredGST.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem18,
            valueListItem19});
                      this.uOptHasRegisteredGST.ItemSpacingHorizontal = 10;
                      this.uOptHasRegisteredGST.Location = new System.Drawing.Point(236, 21);
                      this.uOptHasRegisteredGST.Name = "uOptHasRegisteredGST";
                      this.uOptHasRegisteredGST.Size = new System.Drawing.Size(110, 17);
                      this.uOptHasRegisteredGST.TabIndex = 0;
                      // 
                      // ultraGroupBox6
                      // 
                      this.ultraGroupBox6.Controls.Add(this.uTxtMicronutrientIssuedBy);
                      this.ultraGroupBox6.Controls.Add(this.ultraLabel28);
                      this.ultraGroupBox6.Controls.Add(this.ultraLabel29);
                      this.ultraGroupBox6.Controls.Add(this.uTxtMicronutrientValidUpto);
                      this.ultraGroupBox6.Controls.Add(this.uTxtMicronutrientLicenseNo);
                      this.ultraGroupBox6.Controls.Add(this.ultraLabel30);
                      this.ultraGroupBox6.Location = new System.Drawing.Point(10, 201);
                      this.ultraGroupBox6.Name = "ultraGroupBox6";
                      this.ultraGroupBox6.Size = new System.Drawing.Size(488, 75);
                      this.ultraGroupBox6.TabIndex = 4;
                      this.ultraGroupBox6.Text = "Micronutrient ";
                      // 
                      // uTxtMicronutrientIssuedBy
                      // 
                      this.uTxtMicronutrientIssuedBy.Location = new System.Drawing.Point(330, 44);
                      this.uTxtMicronutrientIssuedBy.Name = "uTxtMicronutrientIssuedBy";
          this.uTxtMicronutrientIssuedBy.ReadOnly = true;
                      this.uTxtMicronutrientIssuedBy.Size = new System.Drawing.Size(136, 23);
                      this.uTxtMicronutrientIssuedBy.TabIndex = 2;
                      // 
                      // ultraLabel28
                      // 
                      this.ultraLabel28.AutoSize = true;
          this.ultraLabel28.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
                      this.ultraLabel28.Location = new System.Drawing.Point(321, 24);
                      this.ultraLabel28.Name = "ultraLabel28";
                      this.ultraLabel28.Size = new System.Drawing.Size(62, 16);
                      this.ultraLabel28.TabIndex = 13;
                      this.ultraLabel28.Text = "Issued By: ";
                      // 
                      // ultraLabel29
                      // 
                      this.ultraLabel29.AutoSize = true;
          this.ultraLabel29.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
                      this.ultraLabel29.Location = new System.Drawing.Point(162, 24);
                      this.ultraLabel29.Name = "ultraLabel29";
                      this.ultraLabel29.Size = new System.Drawing.Size(65, 16);
                      this.ultraLabel29.TabIndex = 12;
                      this.ultraLabel29.Text = "Valid Upto:";
                      // 
                      // uTxtMicronutrientValidUpto
                      // 
                      this.uTxtMicronutrientValidUpto.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
                      this.uTxtMicronutrientValidUpto.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.Date;
                      this.uTxtMicronutrientValidUpto.InputMask = "##/##/####";
                      this.uTxtMicronutrientValidUpto.Location = new System.Drawing.Point(173, 44);
                      this.uTxtMicronutrientValidUpto.Name = "uTxtMicronutrientValidUpto";
                      this.uTxtMicronutrientValidUpto.ReadOnly = true;
                      this.uTxtMicronutrientValidUpto.Size = new System.Drawing.Size(136, 22);
                      this.uTxtMicronutrientValidUpto.TabIndex = 1;
                      this.uTxtMicronutrientValidUpto.Text = "__/__/____";
                      // 
                      // uTxtMicronutrientLicenseNo
                      // 
                      this.uTxtMicronutrientLicenseNo.Location = new System.Drawing.Point(16, 44);
                      this.uTxtMicronutrientLicenseNo.Name = "uTxtMicronutrientLicenseNo";
          this.uTxtMicronutrientLicenseNo.ReadOnly = true;
                      this.uTxtMicronutrientLicenseNo.Size = new System.Drawing.Size(136, 23);
                      this.uTxtMicronutrientLicenseNo.TabIndex = 0;
                      // 
                      // ultraLabel30
                      // 
                      this.ultraLabel30.AutoSize = true;
          this.ultraLabel30.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
                      this.ultraLabel30.Location = new System.Drawing.Point(6, 24);
                      this.ultraLabel30.Name = "ultraLabel30";
                      this.ultraLabel30.Size = new System.Drawing.Size(68, 16);
                      this.ultraLabel30.TabIndex = 9;
                      this.ultraLabel30.Text = "Licence No:";
                      // 
                      // uOptHasCompositeGST
                      // 
                      this.uOptHasCompositeGST.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
                      this.uOptHasCompositeGST.Enabled = false;
          valueListItem20.DataValue = "Yes";
          valueListItem20.DisplayText = "Yes";
          valueListItem21.DataValue = "No";
          valueListItem21.DisplayText = "No";
          this.uOptHasCompositeGST.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem20,
            valueListItem21});
                      this.uOptHasCompositeGST.ItemSpacingHorizontal = 10;
                      this.uOptHasCompositeGST.Location = new System.Drawing.Point(388, 46);
                      this.uOptHasCompositeGST.Name = "uOptHasCompositeGST";
                      this.uOptHasCompositeGST.Size = new System.Drawing.Size(110, 17);
                      this.uOptHasCompositeGST.TabIndex = 1;
                      // 
                      // uTxtGSTNo
                      // 
                      this.uTxtGSTNo.Location = new System.Drawing.Point(62, 67);
                      this.uTxtGSTNo.Name = "uTxtGSTNo";
          this.uTxtGSTNo.ReadOnly = true;
                      this.uTxtGSTNo.Size = new System.Drawing.Size(186, 23);
                      this.uTxtGSTNo.TabIndex = 2;
                      // 
                      // ultraLabel24
                      // 
                      this.ultraLabel24.Appearance.BackColor = System.Drawing.Color.Transparent;
                      this.ultraLabel24.AutoSize = true;
            this.ultraLabel24.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
                      this.ultraLabel24.Location = new System.Drawing.Point(10, 71);
                      this.ultraLabel24.Name = "ultraLabel24";
                      this.ultraLabel24.Size = new System.Drawing.Size(50, 16);
                      this.ultraLabel24.TabIndex = 49;
                      this.ultraLabel24.Text = "GST No: ";
                      // 
                      // ultraLabel23
                      // 
                      this.ultraLabel23.Appearance.BackColor = System.Drawing.Color.Transparent;
                      this.ultraLabel23.AutoSize = true;
            this.ultraLabel23.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
                      this.ultraLabel23.Location = new System.Drawing.Point(10, 46);
                      this.ultraLabel23.Name = "ultraLabel23";
                      this.ultraLabel23.Size = new System.Drawing.Size(372, 16);
                      this.ultraLabel23.TabIndex = 48;
                      this.ultraLabel23.Text = "If yes, is the applicant registered under Composite Scheme of GST:";
                      // 
                      // ultraLabel22
                      // 
                      this.ultraLabel22.Appearance.BackColor = System.Drawing.Color.Transparent;
                      this.ultraLabel22.AutoSize = true;
            this.ultraLabel22.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
                      this.ultraLabel22.Location = new System.Drawing.Point(10, 21);
                      this.ultraLabel22.Name = "ultraLabel22";
                      this.ultraLabel22.Size = new System.Drawing.Size(220, 16);
                      this.ultraLabel22.TabIndex = 47;
                      this.ultraLabel22.Text = "Is the applicant registered under GST*: ";
                      // 
                      // ultraGroupBox3
                      // 
                      this.ultraGroupBox3.Controls.Add(this.uOptPesticideLicenseRenewalApplied);
                      this.ultraGroupBox3.Controls.Add(this.ultraLabel181);
                      this.ultraGroupBox3.Controls.Add(this.uTxtPesticideIssuedBy);
                      this.ultraGroupBox3.Controls.Add(this.ultraLabel27);
                      this.ultraGroupBox3.Controls.Add(this.ultraLabel26);
                      this.ultraGroupBox3.Controls.Add(this.uTxtPesticideLicenseValidUpto);
                      this.ultraGroupBox3.Controls.Add(this.uTxtPesticideLicenseNo);
                      this.ultraGroupBox3.Controls.Add(this.ultraLabel25);
                      this.ultraGroupBox3.Location = new System.Drawing.Point(10, 96);
                      this.ultraGroupBox3.Name = "ultraGroupBox3";
                      this.ultraGroupBox3.Size = new System.Drawing.Size(488, 99);
                      this.ultraGroupBox3.TabIndex = 3;
                      this.ultraGroupBox3.Text = "Pesticide";
                      // 
                      // uOptPesticideLicenseRenewalApplied
                      // 
                      this.uOptPesticideLicenseRenewalApplied.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
                      this.uOptPesticideLicenseRenewalApplied.Enabled = false;
          valueListItem22.DataValue = "Yes";
          valueListItem22.DisplayText = "Yes";
          valueListItem23.DataValue = "No";
          valueListItem23.DisplayText = "No";
          this.uOptPesticideLicenseRenewalApplied.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem22,
            valueListItem23});
                      this.uOptPesticideLicenseRenewalApplied.ItemSpacingHorizontal = 10;
                      this.uOptPesticideLicenseRenewalApplied.Location = new System.Drawing.Point(207, 74);
                      this.uOptPesticideLicenseRenewalApplied.Name = "uOptPesticideLicenseRenewalApplied";
                      this.uOptPesticideLicenseRenewalApplied.Size = new System.Drawing.Size(90, 17);
                      this.uOptPesticideLicenseRenewalApplied.TabIndex = 3;
                      // 
                      // ultraLabel181
                      // 
                      this.ultraLabel181.AutoSize = true;
          this.ultraLabel181.Location = new System.Drawing.Point(6, 74);
                      this.ultraLabel181.Name = "ultraLabel181";
                      this.ultraLabel181.Size = new System.Drawing.Size(187, 16);
                      this.ultraLabel181.TabIndex = 81;
        }

        #endregion
    }
}
