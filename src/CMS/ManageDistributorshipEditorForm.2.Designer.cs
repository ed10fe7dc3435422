using Infragistics.Win;
using Infragistics.Win.Misc;
using Infragistics.Win.UltraWinTabControl;
using System;
using System.Drawing;
using System.Windows.Forms;

namespace CMS
{
    public partial class ManageDistributorshipEditorForm : BaseForm
    {
        private void InitializeComponentPart2()
        {
			ValueListItem valueListItem1 = new ValueListItem();
			ValueListItem valueListItem2 = new ValueListItem();
			ValueListItem valueListItem3 = new ValueListItem();
			ValueListItem valueListItem4 = new ValueListItem();
			ValueListItem valueListItem5 = new ValueListItem();
			ValueListItem valueListItem6 = new ValueListItem();
			ValueListItem valueListItem7 = new ValueListItem();
			ValueListItem valueListItem8 = new ValueListItem();
			ValueListItem valueListItem9 = new ValueListItem();
			ValueListItem valueListItem10 = new ValueListItem();
			ValueListItem valueListItem11 = new ValueListItem();
			ValueListItem valueListItem12 = new ValueListItem();
			Infragistics.Win.Appearance appearance1 = new Infragistics.Win.Appearance();
			ValueListItem valueListItem13 = new ValueListItem();
			ValueListItem valueListItem14 = new ValueListItem();
			ValueListItem valueListItem15 = new ValueListItem();
			ValueListItem valueListItem16 = new ValueListItem();
			ValueListItem valueListItem17 = new ValueListItem();
			Infragistics.Win.Appearance appearance2 = new Infragistics.Win.Appearance();
			ValueListItem valueListItem18 = new ValueListItem();
			ValueListItem valueListItem19 = new ValueListItem();
			ValueListItem valueListItem20 = new ValueListItem();
			ValueListItem valueListItem21 = new ValueListItem();
			ValueListItem valueListItem22 = new ValueListItem();
			Infragistics.Win.Appearance appearance3 = new Infragistics.Win.Appearance();
			Infragistics.Win.Appearance appearance4 = new Infragistics.Win.Appearance();
			Infragistics.Win.Appearance appearance7 = new Infragistics.Win.Appearance();
			Infragistics.Win.Appearance appearance8 = new Infragistics.Win.Appearance();
			ValueListItem valueListItem23 = new ValueListItem();
			ValueListItem valueListItem24 = new ValueListItem();
			ValueListItem valueListItem25 = new ValueListItem();
			ValueListItem valueListItem26 = new ValueListItem();
			ValueListItem valueListItem27 = new ValueListItem();
			ValueListItem valueListItem28 = new ValueListItem();
			ultraLabel175.Location = new Point(830, 387);
			ultraLabel175.Name = "ultraLabel175";
			ultraLabel175.Size = new Size(37, 16);
			ultraLabel175.TabIndex = 35;
			ultraLabel175.Text = "Junior";
			// ultraLabel174
			this.ultraLabel174.AutoSize = true;
			this.ultraLabel174.Font = new Font("Tahoma", 9F);
			this.ultraLabel174.Location = new Point(656, 387);
			this.ultraLabel174.Name = "ultraLabel174";
			this.ultraLabel174.Size = new Size(39, 16);
			this.ultraLabel174.TabIndex = 34;
			this.ultraLabel174.Text = "Senior";
			// ultraLabel5
			this.ultraLabel5.AutoSize = true;
			this.ultraLabel5.Font = new Font("Tahoma", 9F);
			this.ultraLabel5.Location = new Point(485, 388);
			this.ultraLabel5.Name = "ultraLabel5";
			this.ultraLabel5.Size = new Size(90, 16);
			this.ultraLabel5.TabIndex = 33;
			this.ultraLabel5.Text = "Group Incharge";
			this.uCmbJNR.DropDownStyle = DropDownStyle.DropDown;
			this.uCmbJNR.Location = new Point(828, 409);
			this.uCmbJNR.Name = "uCmbJNR";
			this.uCmbJNR.Size = new Size(160, 23);
			this.uCmbJNR.TabIndex = 32;
			this.uCmbSNR.DropDownStyle = DropDownStyle.DropDown;
			this.uCmbSNR.Location = new Point(656, 409);
			this.uCmbSNR.Name = "uCmbSNR";
			this.uCmbSNR.Size = new Size(160, 23);
			this.uCmbSNR.TabIndex = 31;
			this.uCmbSNR.ValueChanged += new System.EventHandler(this.uCmbSNR_ValueChanged);
			this.uCmbGIC.DropDownStyle = DropDownStyle.DropDown;
			this.uCmbGIC.Location = new Point(485, 409);
			this.uCmbGIC.Name = "uCmbGIC";
			this.uCmbGIC.Size = new Size(160, 23);
			this.uCmbGIC.TabIndex = 30;
			this.uCmbGIC.ValueChanged += new System.EventHandler(this.uCmbGIC_ValueChanged);
			// uTxtPANNo
			this.uTxtPANNo.Location = new Point(715, 188);
			this.uTxtPANNo.Name = "uTxtPANNo";
			this.uTxtPANNo.Size = new Size(273, 23);
			this.uTxtPANNo.TabIndex = 29;
			// uOptHasRegisteredGST
			this.uOptHasRegisteredGST.BorderStyle = UIElementBorderStyle.None;
			valueListItem1.DataValue = "Yes";
			valueListItem1.DisplayText = "Yes";
			valueListItem2.DataValue = "No";
			valueListItem2.DisplayText = "No";
			this.uOptHasRegisteredGST.Items.AddRange(new ValueListItem[] {
            valueListItem1,
            valueListItem2});
			this.uOptHasRegisteredGST.ItemSpacingHorizontal = 10;
			this.uOptHasRegisteredGST.Location = new Point(726, 215);
			this.uOptHasRegisteredGST.Name = "uOptHasRegisteredGST";
			this.uOptHasRegisteredGST.Size = new Size(110, 17);
			this.uOptHasRegisteredGST.TabIndex = 28;
			// uOptHasCompositeGST
			this.uOptHasCompositeGST.BorderStyle = UIElementBorderStyle.None;
			valueListItem3.DataValue = "Yes";
			valueListItem3.DisplayText = "Yes";
			valueListItem4.DataValue = "No";
			valueListItem4.DisplayText = "No";
			this.uOptHasCompositeGST.Items.AddRange(new ValueListItem[] {
            valueListItem3,
            valueListItem4});
			this.uOptHasCompositeGST.ItemSpacingHorizontal = 10;
			this.uOptHasCompositeGST.Location = new Point(878, 241);
			this.uOptHasCompositeGST.Name = "uOptHasCompositeGST";
			this.uOptHasCompositeGST.Size = new Size(110, 17);
			this.uOptHasCompositeGST.TabIndex = 27;
			// uTxtGSTNo
			this.uTxtGSTNo.Location = new Point(563, 263);
			this.uTxtGSTNo.Name = "uTxtGSTNo";
			this.uTxtGSTNo.Size = new Size(426, 23);
			this.uTxtGSTNo.TabIndex = 26;
			this.ultraGroupBox5.Controls.Add(this.uOptSeedsLicenseRenewalApplied);
			this.ultraGroupBox5.Controls.Add(this.ultraLabel181);
			this.ultraGroupBox5.Controls.Add(this.uTxtSeedLicenseIssuedBy);
			this.ultraGroupBox5.Controls.Add(this.ultraLabel27);
			this.ultraGroupBox5.Controls.Add(this.ultraLabel26);
			this.ultraGroupBox5.Controls.Add(this.uTxtSeedLicenseValidUpto);
			this.ultraGroupBox5.Controls.Add(this.uTxtSeedLicenseNo);
			this.ultraGroupBox5.Controls.Add(this.ultraLabel25);
			this.ultraGroupBox5.Location = new Point(479, 288);
			this.ultraGroupBox5.Name = "ultraGroupBox5";
			this.ultraGroupBox5.Size = new Size(509, 93);
			this.ultraGroupBox5.TabIndex = 24;
			this.ultraGroupBox5.Text = "11) Seeds";
			// uOptSeedsLicenseRenewalApplied
			this.uOptSeedsLicenseRenewalApplied.BorderStyle = UIElementBorderStyle.None;
			valueListItem5.DataValue = "Yes";
			valueListItem5.DisplayText = "Yes";
			valueListItem6.DataValue = "No";
			valueListItem6.DisplayText = "No";
			this.uOptSeedsLicenseRenewalApplied.Items.AddRange(new ValueListItem[] {
            valueListItem5,
            valueListItem6});
			this.uOptSeedsLicenseRenewalApplied.ItemSpacingHorizontal = 10;
			this.uOptSeedsLicenseRenewalApplied.Location = new Point(401, 54);
			this.uOptSeedsLicenseRenewalApplied.Name = "uOptSeedsLicenseRenewalApplied";
			this.uOptSeedsLicenseRenewalApplied.Size = new Size(90, 17);
			this.uOptSeedsLicenseRenewalApplied.TabIndex = 80;
			// ultraLabel181
			this.ultraLabel181.Location = new Point(256, 51);
			this.ultraLabel181.Name = "ultraLabel181";
			this.ultraLabel181.Size = new Size(122, 27);
			this.ultraLabel181.TabIndex = 79;
			this.ultraLabel181.Text = "Has the party applied for renewal";
			// uTxtSeedLicenseIssuedBy
			this.uTxtSeedLicenseIssuedBy.Location = new Point(84, 51);
			this.uTxtSeedLicenseIssuedBy.Name = "uTxtSeedLicenseIssuedBy";
			this.uTxtSeedLicenseIssuedBy.Size = new Size(160, 23);
			this.uTxtSeedLicenseIssuedBy.TabIndex = 14;
			// ultraLabel27
			this.ultraLabel27.AutoSize = true;
			this.ultraLabel27.Font = new Font("Tahoma", 9F);
			this.ultraLabel27.Location = new Point(6, 55);
			this.ultraLabel27.Name = "ultraLabel27";
			this.ultraLabel27.Size = new Size(62, 16);
			this.ultraLabel27.TabIndex = 13;
			this.ultraLabel27.Text = "Issued By: ";
			// ultraLabel26
			this.ultraLabel26.AutoSize = true;
			this.ultraLabel26.Font = new Font("Tahoma", 9F);
			this.ultraLabel26.Location = new Point(256, 24);
			this.ultraLabel26.Name = "ultraLabel26";
			this.ultraLabel26.Size = new Size(72, 16);
			this.ultraLabel26.TabIndex = 12;
			this.ultraLabel26.Text = "Valid Upto*:";
			this.uTxtSeedLicenseValidUpto.BorderStyle = UIElementBorderStyle.Solid;
			this.uTxtSeedLicenseValidUpto.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.Date;
			this.uTxtSeedLicenseValidUpto.InputMask = "##/##/####";
			this.uTxtSeedLicenseValidUpto.Location = new Point(334, 20);
			this.uTxtSeedLicenseValidUpto.Name = "uTxtSeedLicenseValidUpto";
			this.uTxtSeedLicenseValidUpto.Size = new Size(157, 22);
			this.uTxtSeedLicenseValidUpto.TabIndex = 11;
			this.uTxtSeedLicenseValidUpto.Text = "__/__/____";
			this.uTxtSeedLicenseNo.Location = new Point(84, 20);
			this.uTxtSeedLicenseNo.Name = "uTxtSeedLicenseNo";
			this.uTxtSeedLicenseNo.Size = new Size(160, 23);
			this.uTxtSeedLicenseNo.TabIndex = 10;
			// ultraLabel25
			this.ultraLabel25.AutoSize = true;
			this.ultraLabel25.Font = new Font("Tahoma", 9F);
			this.ultraLabel25.Location = new Point(6, 24);
			this.ultraLabel25.Name = "ultraLabel25";
			this.ultraLabel25.Size = new Size(75, 16);
			this.ultraLabel25.TabIndex = 9;
			this.ultraLabel25.Text = "Licence No*:";
			// ultraLabel24
			this.ultraLabel24.Appearance.BackColor = Color.Transparent;
			this.ultraLabel24.AutoSize = true;
			this.ultraLabel24.Font = new Font("Tahoma", 9F);
			this.ultraLabel24.Location = new Point(485, 267);
			this.ultraLabel24.Name = "ultraLabel24";
			this.ultraLabel24.Size = new Size(72, 16);
			this.ultraLabel24.TabIndex = 23;
			this.ultraLabel24.Text = "10) GST No: ";
			// ultraLabel23
			this.ultraLabel23.Appearance.BackColor = Color.Transparent;
			this.ultraLabel23.AutoSize = true;
			this.ultraLabel23.Font = new Font("Tahoma", 9F);
			this.ultraLabel23.Location = new Point(485, 242);
			this.ultraLabel23.Name = "ultraLabel23";
			this.ultraLabel23.Size = new Size(387, 16);
			this.ultraLabel23.TabIndex = 22;
			this.ultraLabel23.Text = "9) If yes, is the applicant registered under Composite Scheme of GST:";
			// ultraLabel22
			this.ultraLabel22.Appearance.BackColor = Color.Transparent;
			this.ultraLabel22.AutoSize = true;
			this.ultraLabel22.Font = new Font("Tahoma", 9F);
			this.ultraLabel22.Location = new Point(485, 217);
			this.ultraLabel22.Name = "ultraLabel22";
			this.ultraLabel22.Size = new Size(235, 16);
			this.ultraLabel22.TabIndex = 21;
			this.ultraLabel22.Text = "8) Is the applicant registered under GST*: ";
			// lblUpload
			this.lblUpload.Appearance.BackColor = Color.Transparent;
			this.lblUpload.AutoSize = true;
			this.lblUpload.Font = new Font("Tahoma", 9F);
			this.lblUpload.Location = new Point(8, 29);
			this.lblUpload.Name = "lblUpload";
			this.lblUpload.Size = new Size(167, 16);
			this.lblUpload.TabIndex = 2;
			this.lblUpload.Text = "1) Name of the Organization*";
			// ultraLabel21
			this.ultraLabel21.Appearance.BackColor = Color.Transparent;
			this.ultraLabel21.AutoSize = true;
			this.ultraLabel21.Font = new Font("Tahoma", 9F);
			this.ultraLabel21.Location = new Point(485, 192);
			this.ultraLabel21.Name = "ultraLabel21";
			this.ultraLabel21.Size = new Size(224, 16);
			this.ultraLabel21.TabIndex = 20;
			this.ultraLabel21.Text = "7) Income Tax Permanent Account No*: ";
			// uOptCommunicationMode
			this.uOptCommunicationMode.BorderStyle = UIElementBorderStyle.None;
			valueListItem7.DataValue = "Email";
			valueListItem7.DisplayText = "Email";
			valueListItem8.DataValue = "Phone";
			valueListItem8.DisplayText = "Phone";
			valueListItem9.DataValue = "WhatsApp";
			valueListItem9.DisplayText = "WhatsApp";
			this.uOptCommunicationMode.Items.AddRange(new ValueListItem[] {
            valueListItem7,
            valueListItem8,
            valueListItem9});
			this.uOptCommunicationMode.ItemSpacingHorizontal = 10;
			this.uOptCommunicationMode.Location = new Point(226, 387);
			this.uOptCommunicationMode.Name = "uOptCommunicationMode";
			this.uOptCommunicationMode.Size = new Size(225, 17);
			this.uOptCommunicationMode.TabIndex = 19;
			// ultraLabel20
			this.ultraLabel20.Appearance.BackColor = Color.Transparent;
			this.ultraLabel20.AutoSize = true;
			this.ultraLabel20.Font = new Font("Tahoma", 9F);
			this.ultraLabel20.Location = new Point(8, 387);
			this.ultraLabel20.Name = "ultraLabel20";
			this.ultraLabel20.Size = new Size(210, 16);
			this.ultraLabel20.TabIndex = 18;
			this.ultraLabel20.Text = "6) Preferred mode of communication: ";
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
			this.ultraGroupBox4.Location = new Point(8, 215);
			this.ultraGroupBox4.Name = "ultraGroupBox4";
			this.ultraGroupBox4.Size = new Size(457, 166);
			this.ultraGroupBox4.TabIndex = 17;
			this.ultraGroupBox4.Text = "5) Contact No(s)";
			// ultraLabel19
			this.ultraLabel19.AutoSize = true;
			this.ultraLabel19.Font = new Font("Tahoma", 9F);
			this.ultraLabel19.Location = new Point(14, 136);
			this.ultraLabel19.Name = "ultraLabel19";
			this.ultraLabel19.Size = new Size(62, 16);
			this.ultraLabel19.TabIndex = 17;
			this.ultraLabel19.Text = "Email ID*: ";
			// uTxtEmail
			this.uTxtEmail.Location = new Point(82, 132);
			this.uTxtEmail.Name = "uTxtEmail";
			this.uTxtEmail.Size = new Size(360, 23);
			this.uTxtEmail.TabIndex = 18;
			// ultraLabel18
			this.ultraLabel18.AutoSize = true;
			this.ultraLabel18.Font = new Font("Tahoma", 9F);
			this.ultraLabel18.Location = new Point(239, 83);
			this.ultraLabel18.Name = "ultraLabel18";
			this.ultraLabel18.Size = new Size(83, 16);
			this.ultraLabel18.TabIndex = 16;
			this.ultraLabel18.Text = "WhatsApp No:";
			this.uTxtWhatsAppNo.Location = new Point(252, 102);
			this.uTxtWhatsAppNo.MaxLength = 10;
			this.uTxtWhatsAppNo.Name = "uTxtWhatsAppNo";
			this.uTxtWhatsAppNo.Size = new Size(190, 23);
			this.uTxtWhatsAppNo.TabIndex = 15;
			// ultraLabel17
			this.ultraLabel17.AutoSize = true;
			this.ultraLabel17.Font = new Font("Tahoma", 9F);
			this.ultraLabel17.Location = new Point(14, 83);
			this.ultraLabel17.Name = "ultraLabel17";
			this.ultraLabel17.Size = new Size(70, 16);
			this.ultraLabel17.TabIndex = 13;
			this.ultraLabel17.Text = "Mobile No*:";
			this.uTxtMobileNo.Location = new Point(27, 102);
			this.uTxtMobileNo.MaxLength = 10;
			this.uTxtMobileNo.Name = "uTxtMobileNo";
			this.uTxtMobileNo.Size = new Size(190, 23);
			this.uTxtMobileNo.TabIndex = 14;
			// ultraLabel16
			this.ultraLabel16.AutoSize = true;
			this.ultraLabel16.Font = new Font("Tahoma", 9F);
			this.ultraLabel16.Location = new Point(14, 56);
			this.ultraLabel16.Name = "ultraLabel16";
			this.ultraLabel16.Size = new Size(185, 16);
			this.ultraLabel16.TabIndex = 11;
			this.ultraLabel16.Text = "Residence Landline: (STD Code): ";
			this.uTxtResidenceNo.Location = new Point(217, 52);
			this.uTxtResidenceNo.MaxLength = 11;
			this.uTxtResidenceNo.Name = "uTxtResidenceNo";
			this.uTxtResidenceNo.Size = new Size(225, 23);
			this.uTxtResidenceNo.TabIndex = 12;
			// ultraLabel15
			this.ultraLabel15.AutoSize = true;
			this.ultraLabel15.Font = new Font("Tahoma", 9F);
			this.ultraLabel15.Location = new Point(14, 27);
			this.ultraLabel15.Name = "ultraLabel15";
			this.ultraLabel15.Size = new Size(197, 16);
			this.ultraLabel15.TabIndex = 9;
			this.ultraLabel15.Text = "Ofﬁce /Shop Landline: (STD Code): ";
			this.uTxtOfficeNo.Location = new Point(217, 23);
			this.uTxtOfficeNo.MaxLength = 11;
			this.uTxtOfficeNo.Name = "uTxtOfficeNo";
			this.uTxtOfficeNo.Size = new Size(225, 23);
			this.uTxtOfficeNo.TabIndex = 10;
			this.ultraGroupBox2.Controls.Add(this.uTxtRepresentativeName);
			this.ultraGroupBox2.Controls.Add(this.uOptRepresentativeType);
			this.ultraGroupBox2.Location = new Point(230, 59);
			this.ultraGroupBox2.Name = "ultraGroupBox2";
			this.ultraGroupBox2.Size = new Size(235, 149);
			this.ultraGroupBox2.TabIndex = 16;
			this.ultraGroupBox2.Text = "4) Name of Representative*";
			this.uTxtRepresentativeName.Location = new Point(22, 21);
			this.uTxtRepresentativeName.Name = "uTxtRepresentativeName";
			this.uTxtRepresentativeName.Size = new Size(198, 23);
			this.uTxtRepresentativeName.TabIndex = 13;
			// uOptRepresentativeType
			this.uOptRepresentativeType.BorderStyle = UIElementBorderStyle.None;
			valueListItem10.DataValue = "Proprietor";
			valueListItem10.DisplayText = "Proprietor";
			valueListItem11.DataValue = "Managing Partner";
			valueListItem11.DisplayText = "Managing Partner";
			valueListItem12.DataValue = "Director";
			valueListItem12.DisplayText = "Director";
			appearance1.TextHAlignAsString = "Left";
			valueListItem13.Appearance = appearance1;
			valueListItem13.DataValue = "Authorised Signatory";
			valueListItem13.DisplayText = "Authorised Signatory";
			this.uOptRepresentativeType.Items.AddRange(new ValueListItem[] {
            valueListItem10,
            valueListItem11,
            valueListItem12,
            valueListItem13});
			this.uOptRepresentativeType.ItemSpacingHorizontal = 10;
			this.uOptRepresentativeType.ItemSpacingVertical = 3;
			this.uOptRepresentativeType.Location = new Point(22, 50);
			this.uOptRepresentativeType.Name = "uOptRepresentativeType";
			this.uOptRepresentativeType.Size = new Size(133, 84);
			this.uOptRepresentativeType.TabIndex = 12;
			this.ultraGroupBox3.Controls.Add(this.uOptNatureOfEntity);
			this.ultraGroupBox3.Controls.Add(this.ultraLabel13);
			this.ultraGroupBox3.Controls.Add(this.uTxtOtherNatureOfEntity);
			this.ultraGroupBox3.Location = new Point(8, 57);
			this.ultraGroupBox3.Name = "ultraGroupBox3";
			this.ultraGroupBox3.Size = new Size(210, 151);
			this.ultraGroupBox3.TabIndex = 15;
			this.ultraGroupBox3.Text = "3) Nature of the Entity*";
			// uOptNatureOfEntity
			this.uOptNatureOfEntity.BorderStyle = UIElementBorderStyle.None;
			valueListItem14.DataValue = "Sole Proprietorship";
			valueListItem14.DisplayText = "Sole Proprietorship";
			valueListItem15.DataValue = "Partnership";
			valueListItem15.DisplayText = "Partnership";
			valueListItem16.DataValue = "Private Limited Co.";
			valueListItem16.DisplayText = "Private Limited Co.";
			appearance2.TextHAlignAsString = "Left";
			valueListItem17.Appearance = appearance2;
			valueListItem17.DataValue = "Cooperative/Society";
			valueListItem17.DisplayText = "Cooperative/Society";
			valueListItem18.DataValue = "Others";
			valueListItem18.DisplayText = "Others";
			this.uOptNatureOfEntity.Items.AddRange(new ValueListItem[] {
            valueListItem14,
            valueListItem15,
            valueListItem16,
            valueListItem17,
            valueListItem18});
			this.uOptNatureOfEntity.ItemSpacingHorizontal = 10;
			this.uOptNatureOfEntity.ItemSpacingVertical = 3;
			this.uOptNatureOfEntity.Location = new Point(14, 21);
			this.uOptNatureOfEntity.Name = "uOptNatureOfEntity";
			this.uOptNatureOfEntity.Size = new Size(133, 95);
			this.uOptNatureOfEntity.TabIndex = 6;
			this.ultraLabel13.Font = new Font("Tahoma", 9F);
			this.ultraLabel13.Location = new Point(8, 125);
			this.ultraLabel13.Name = "ultraLabel13";
			this.ultraLabel13.Size = new Size(50, 17);
			this.ultraLabel13.TabIndex = 9;
			this.ultraLabel13.Text = "Specify";
			this.uTxtOtherNatureOfEntity.Location = new Point(59, 121);
			this.uTxtOtherNatureOfEntity.Name = "uTxtOtherNatureOfEntity";
			this.uTxtOtherNatureOfEntity.Size = new Size(139, 23);
			this.uTxtOtherNatureOfEntity.TabIndex = 10;
			this.ultraLabel14.Font = new Font("Tahoma", 9F);
			this.ultraLabel14.Location = new Point(270, 216);
			this.ultraLabel14.Name = "ultraLabel14";
			this.ultraLabel14.Size = new Size(168, 17);
			this.ultraLabel14.TabIndex = 11;
			this.ultraLabel12.Font = new Font("Tahoma", 9F);
			this.ultraLabel12.Location = new Point(4, 214);
			this.ultraLabel12.Name = "ultraLabel12";
			this.ultraLabel12.Size = new Size(168, 17);
			this.ultraLabel12.TabIndex = 5;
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
			this.ultraGroupBox1.Location = new Point(479, 25);
			this.ultraGroupBox1.Name = "ultraGroupBox1";
			this.ultraGroupBox1.Size = new Size(520, 156);
			this.ultraGroupBox1.TabIndex = 4;
			this.ultraGroupBox1.Text = "2) Full Postal Address for correspondence*";
			// uTxtPostalAddressPIN
			this.uTxtPostalAddressPIN.Location = new Point(313, 124);
			this.uTxtPostalAddressPIN.MaxLength = 6;
			this.uTxtPostalAddressPIN.Name = "uTxtPostalAddressPIN";
			this.uTxtPostalAddressPIN.Size = new Size(198, 23);
			this.uTxtPostalAddressPIN.TabIndex = 15;
			// ultraLabel11
			this.ultraLabel11.AutoSize = true;
			this.ultraLabel11.Font = new Font("Tahoma", 9F);
			this.ultraLabel11.Location = new Point(277, 128);
			this.ultraLabel11.Name = "ultraLabel11";
			this.ultraLabel11.Size = new Size(29, 16);
			this.ultraLabel11.TabIndex = 14;
			this.ultraLabel11.Text = "PIN: ";
			this.uCmbPostalAddressState.DropDownStyle = DropDownStyle.DropDown;
			this.uCmbPostalAddressState.Location = new Point(53, 124);
			this.uCmbPostalAddressState.Name = "uCmbPostalAddressState";
			this.uCmbPostalAddressState.Size = new Size(198, 23);
			this.uCmbPostalAddressState.TabIndex = 13;
			// ultraLabel10
			this.ultraLabel10.AutoSize = true;
			this.ultraLabel10.Font = new Font("Tahoma", 9F);
			this.ultraLabel10.Location = new Point(6, 128);
			this.ultraLabel10.Name = "ultraLabel10";
			this.ultraLabel10.Size = new Size(37, 16);
			this.ultraLabel10.TabIndex = 12;
			this.ultraLabel10.Text = "State: ";
			this.uCmbPostalAddressDistrict.DropDownStyle = DropDownStyle.DropDown;
			this.uCmbPostalAddressDistrict.Location = new Point(324, 95);
			this.uCmbPostalAddressDistrict.Name = "uCmbPostalAddressDistrict";
			this.uCmbPostalAddressDistrict.Size = new Size(187, 23);
			this.uCmbPostalAddressDistrict.TabIndex = 11;
			this.uCmbPostalAddressDistrict.ValueChanged += new System.EventHandler(this.uCmbPostalAddressDistrict_ValueChanged);
			// ultraLabel9
			this.ultraLabel9.AutoSize = true;
			this.ultraLabel9.Font = new Font("Tahoma", 9F);
			this.ultraLabel9.Location = new Point(266, 99);
			this.ultraLabel9.Name = "ultraLabel9";
			this.ultraLabel9.Size = new Size(47, 16);
			this.ultraLabel9.TabIndex = 9;
			this.ultraLabel9.Text = "District: ";
			this.uTxtPostalAddressPO.Location = new Point(53, 95);
			this.uTxtPostalAddressPO.Name = "uTxtPostalAddressPO";
			this.uTxtPostalAddressPO.Size = new Size(198, 23);
			this.uTxtPostalAddressPO.TabIndex = 8;
			// ultraLabel8
			this.ultraLabel8.AutoSize = true;
			this.ultraLabel8.Font = new Font("Tahoma", 9F);
			this.ultraLabel8.Location = new Point(6, 99);
			this.ultraLabel8.Name = "ultraLabel8";
			this.ultraLabel8.Size = new Size(32, 16);
			this.ultraLabel8.TabIndex = 7;
			this.ultraLabel8.Text = "P.O.: ";
			this.uTxtPostalAddressStreet.Location = new Point(92, 44);
			this.uTxtPostalAddressStreet.Multiline = true;
			this.uTxtPostalAddressStreet.Name = "uTxtPostalAddressStreet";
			this.uTxtPostalAddressStreet.Size = new Size(419, 46);
			this.uTxtPostalAddressStreet.TabIndex = 6;
			this.ultraLabel7.AutoSize = true;
			this.ultraLabel7.Font = new Font("Tahoma", 9F);
			this.ultraLabel7.Location = new Point(6, 44);
			this.ultraLabel7.Name = "ultraLabel7";
			this.ultraLabel7.Size = new Size(77, 16);
			this.ultraLabel7.TabIndex = 5;
			this.ultraLabel7.Text = "Street Name: ";
			// uOptTypeOfLocation
			this.uOptTypeOfLocation.BorderStyle = UIElementBorderStyle.None;
			valueListItem19.DataValue = "Office";
			valueListItem19.DisplayText = "Office";
			valueListItem20.DataValue = "Shop";
			valueListItem20.DisplayText = "Shop";
			valueListItem21.DataValue = "Godown";
			valueListItem21.DisplayText = "Godown";
			appearance3.TextHAlignAsString = "Left";
			valueListItem22.Appearance = appearance3;
			valueListItem22.DataValue = "Residence";
			valueListItem22.DisplayText = "Residence";
			this.uOptTypeOfLocation.Items.AddRange(new ValueListItem[] {
            valueListItem19,
            valueListItem20,
            valueListItem21,
            valueListItem22});
			this.uOptTypeOfLocation.ItemSpacingHorizontal = 10;
			this.uOptTypeOfLocation.Location = new Point(121, 21);
			this.uOptTypeOfLocation.Name = "uOptTypeOfLocation";
			this.uOptTypeOfLocation.Size = new Size(289, 17);
			this.uOptTypeOfLocation.TabIndex = 4;
			this.ultraLabel6.AutoSize = true;
			this.ultraLabel6.Font = new Font("Tahoma", 9F);
			this.ultraLabel6.Location = new Point(6, 21);
			this.ultraLabel6.Name = "ultraLabel6";
			this.ultraLabel6.Size = new Size(100, 16);
			this.ultraLabel6.TabIndex = 3;
			this.ultraLabel6.Text = "Type of Location:";
			this.uTxtOrganizationName.Location = new Point(181, 25);
			this.uTxtOrganizationName.Name = "uTxtOrganizationName";
			this.uTxtOrganizationName.Size = new Size(284, 23);
			this.uTxtOrganizationName.TabIndex = 3;
			appearance4.TextHAlignAsString = "Center";
			this.ultraLabel1.Appearance = appearance4;
			this.ultraLabel1.Dock = System.Windows.Forms.DockStyle.Top;
			this.ultraLabel1.Font = new Font("Tahoma", 9F, FontStyle.Bold);
			this.ultraLabel1.Location = new Point(0, 0);
			this.ultraLabel1.Name = "ultraLabel1";
			this.ultraLabel1.Size = new Size(1012, 23);
			this.ultraLabel1.TabIndex = 1;
			this.ultraLabel1.Text = "PART A: Basic Information of Applicant";
			// ultraTabPageControl5
			this.ultraTabPageControl5.Controls.Add(this.ultraGroupBox20);
			this.ultraTabPageControl5.Location = new Point(-10000, -10000);
			this.ultraTabPageControl5.Name = "ultraTabPageControl5";
			this.ultraTabPageControl5.Size = new Size(1012, 469);
			this.ultraGroupBox20.Controls.Add(this.uTxtDOB);
			this.ultraGroupBox20.Controls.Add(this.ultraLabel185);
			this.ultraGroupBox20.Controls.Add(this.ultraPanel1);
			this.ultraGroupBox20.Controls.Add(this.uOptAuthorizedPersonRelationship);
			this.ultraGroupBox20.Controls.Add(this.ultraLabel32);
			this.ultraGroupBox20.Controls.Add(this.ultraLabel34);
			this.ultraGroupBox20.Controls.Add(this.uTxtAuthorizedPersonPhoto);
			this.ultraGroupBox20.Controls.Add(this.uTxtAuthorizedPersonName);
			this.ultraGroupBox20.Controls.Add(this.uOptAuthorizedPersonGender);
			this.ultraGroupBox20.Controls.Add(this.ultraLabel33);
			this.ultraGroupBox20.Location = new Point(8, 9);
			this.ultraGroupBox20.Name = "ultraGroupBox20";
			this.ultraGroupBox20.Size = new Size(522, 229);
			this.ultraGroupBox20.TabIndex = 55;
			this.ultraGroupBox20.Text = "Signature and Photograph of Person Authorized to Represent the Applicant";
			// uTxtDOB
			this.uTxtDOB.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.Date;
			this.uTxtDOB.InputMask = "##/##/####";
			this.uTxtDOB.Location = new Point(259, 80);
			this.uTxtDOB.Name = "uTxtDOB";
			this.uTxtDOB.Size = new Size(163, 22);
			this.uTxtDOB.TabIndex = 58;
			this.uTxtDOB.Text = "//";
			this.ultraLabel185.Appearance.BackColor = Color.Transparent;
			this.ultraLabel185.AutoSize = true;
			this.ultraLabel185.Font = new Font("Tahoma", 9F);
			this.ultraLabel185.Location = new Point(170, 84);
			this.ultraLabel185.Name = "ultraLabel185";
			this.ultraLabel185.Size = new Size(83, 16);
			this.ultraLabel185.TabIndex = 57;
			this.ultraLabel185.Text = "Date Of Birth*";
			// ultraPanel1
			this.ultraPanel1.BorderStyle = UIElementBorderStyle.Solid;
			this.ultraPanel1.ClientArea.Controls.Add(this.ultraLabel180);
			this.ultraPanel1.ClientArea.Controls.Add(this.uBtnAuthorizedPersonPhotoRemove);
			this.ultraPanel1.ClientArea.Controls.Add(this.uBtnAuthorizedPersonPhotoBrowse);
			this.ultraPanel1.ClientArea.Controls.Add(this.uPicAuthorizedPersonPhoto);
			this.ultraPanel1.Location = new Point(6, 21);
			this.ultraPanel1.Name = "ultraPanel1";
			this.ultraPanel1.Size = new Size(158, 203);
			this.ultraPanel1.TabIndex = 48;
			this.ultraLabel180.Appearance.BackColor = Color.Transparent;
			this.ultraLabel180.AutoSize = true;
			this.ultraLabel180.Font = new Font("Tahoma", 9F);
			this.ultraLabel180.Location = new Point(3, 3);
			this.ultraLabel180.Name = "ultraLabel180";
			this.ultraLabel180.Size = new Size(145, 16);
			this.ultraLabel180.TabIndex = 52;
			this.ultraLabel180.Text = "Authorized Person Photo*";
			appearance7.Image = Properties.Resources.Delete;
			this.uBtnAuthorizedPersonPhotoRemove.Appearance = appearance7;
			this.uBtnAuthorizedPersonPhotoRemove.Location = new Point(78, 170);
			this.uBtnAuthorizedPersonPhotoRemove.Name = "uBtnAuthorizedPersonPhotoRemove";
			this.uBtnAuthorizedPersonPhotoRemove.Size = new Size(75, 30);
			this.uBtnAuthorizedPersonPhotoRemove.TabIndex = 33;
			this.uBtnAuthorizedPersonPhotoRemove.Text = "Remove";
			this.uBtnAuthorizedPersonPhotoRemove.Click += new System.EventHandler(this.uBtnAuthorizedPersonPhotoRemove_Click);
			appearance8.Image = Properties.Resources.open_folder;
			this.uBtnAuthorizedPersonPhotoBrowse.Appearance = appearance8;
			this.uBtnAuthorizedPersonPhotoBrowse.Location = new Point(3, 170);
			this.uBtnAuthorizedPersonPhotoBrowse.Name = "uBtnAuthorizedPersonPhotoBrowse";
			this.uBtnAuthorizedPersonPhotoBrowse.Size = new Size(75, 30);
			this.uBtnAuthorizedPersonPhotoBrowse.TabIndex = 32;
			this.uBtnAuthorizedPersonPhotoBrowse.Text = "Browse";
			this.uBtnAuthorizedPersonPhotoBrowse.Click += new System.EventHandler(this.uBtnAuthorizedPersonPhotoBrowse_Click);
			this.uPicAuthorizedPersonPhoto.BackColor = SystemColors.Control;
			this.uPicAuthorizedPersonPhoto.BorderShadowColor = Color.Black;
			this.uPicAuthorizedPersonPhoto.BorderStyle = UIElementBorderStyle.Solid;
			this.uPicAuthorizedPersonPhoto.Location = new Point(3, 20);
			this.uPicAuthorizedPersonPhoto.Name = "uPicAuthorizedPersonPhoto";
			this.uPicAuthorizedPersonPhoto.Size = new Size(150, 150);
			this.uPicAuthorizedPersonPhoto.TabIndex = 31;
			// uOptAuthorizedPersonRelationship
			this.uOptAuthorizedPersonRelationship.BorderStyle = UIElementBorderStyle.None;
			valueListItem23.DataValue = "Owner";
			valueListItem23.DisplayText = "Owner";
			valueListItem24.DataValue = "Partner";
			valueListItem24.DisplayText = "Partner";
			valueListItem25.DataValue = "Director";
			valueListItem25.DisplayText = "Director";
			valueListItem26.DataValue = "Others";
			valueListItem26.DisplayText = "Others";
			this.uOptAuthorizedPersonRelationship.Items.AddRange(new ValueListItem[] {
            valueListItem23,
            valueListItem24,
            valueListItem25,
            valueListItem26});
			this.uOptAuthorizedPersonRelationship.ItemSpacingHorizontal = 10;
			this.uOptAuthorizedPersonRelationship.Location = new Point(231, 138);
			this.uOptAuthorizedPersonRelationship.Name = "uOptAuthorizedPersonRelationship";
			this.uOptAuthorizedPersonRelationship.Size = new Size(281, 17);
			this.uOptAuthorizedPersonRelationship.TabIndex = 54;
			this.ultraLabel32.Appearance.BackColor = Color.Transparent;
			this.ultraLabel32.AutoSize = true;
			this.ultraLabel32.Font = new Font("Tahoma", 9F);
			this.ultraLabel32.Location = new Point(170, 28);
			this.ultraLabel32.Name = "ultraLabel32";
			this.ultraLabel32.Size = new Size(47, 16);
			this.ultraLabel32.TabIndex = 49;
			this.ultraLabel32.Text = "Name*: ";
			this.ultraLabel34.Appearance.BackColor = Color.Transparent;
			this.ultraLabel34.AutoSize = true;
			this.ultraLabel34.Font = new Font("Tahoma", 9F);
			this.ultraLabel34.Location = new Point(170, 116);
			this.ultraLabel34.Name = "ultraLabel34";
			this.ultraLabel34.Size = new Size(161, 16);
			this.ultraLabel34.TabIndex = 53;
			this.ultraLabel34.Text = "Relationship with applicant*: ";
			this.uTxtAuthorizedPersonPhoto.Location = new Point(168, 200);
			this.uTxtAuthorizedPersonPhoto.Name = "uTxtAuthorizedPersonPhoto";
			this.uTxtAuthorizedPersonPhoto.Size = new Size(335, 23);
			this.uTxtAuthorizedPersonPhoto.TabIndex = 50;
			this.uTxtAuthorizedPersonPhoto.Visible = false;
			this.uTxtAuthorizedPersonName.Location = new Point(231, 24);
			this.uTxtAuthorizedPersonName.Name = "uTxtAuthorizedPersonName";
			this.uTxtAuthorizedPersonName.Size = new Size(274, 23);
			this.uTxtAuthorizedPersonName.TabIndex = 50;
			// uOptAuthorizedPersonGender
			this.uOptAuthorizedPersonGender.BorderStyle = UIElementBorderStyle.None;
			valueListItem27.DataValue = "Male";
			valueListItem27.DisplayText = "Male";
			valueListItem28.DataValue = "Female";
			valueListItem28.DisplayText = "Female";
			this.uOptAuthorizedPersonGender.Items.AddRange(new ValueListItem[] {
            valueListItem27,
            valueListItem28});
			this.uOptAuthorizedPersonGender.ItemSpacingHorizontal = 10;
			this.uOptAuthorizedPersonGender.Location = new Point(231, 55);
			this.uOptAuthorizedPersonGender.Name = "uOptAuthorizedPersonGender";
		}

    }
}
