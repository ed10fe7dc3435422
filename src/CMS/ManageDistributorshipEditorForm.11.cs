/*
 * Lays out the applicant-information controls: labels, text boxes, combo boxes, Yes/No and other
 * radio choices, a date mask and photo buttons, with their value-changed and click handlers
 * attached.
 */
#region Using Directives

using System;
using System.Collections.Generic;
using System.Drawing;
using System.Windows.Forms;

using CMS.Properties;

using Infragistics.Win;
using Infragistics.Win.Misc;
using Infragistics.Win.UltraWinToolbars;
using Infragistics.Win.UltraWinEditors;
using Infragistics.Win.UltraWinGrid;
using Infragistics.Win.UltraWinTabControl;

using SS.Utils;
using SS.ServerData;

#endregion

namespace CMS {
    public partial class ManageDistributorshipEditorForm : BaseForm {
    
        /// <summary>
        /// Only sets properties on existing fields, so every control it touches must already be
        /// created before this method is called.
        /// </summary>
        private void InitializeComponentPart2() {
            Infragistics.Win.ValueListItem valueListItem323 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem324 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem325 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem326 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem327 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem328 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance43 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance44 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance45 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance36 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance37 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem329 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem330 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem331 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance38 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem332 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem333 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem334 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem335 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance39 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem345 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem346 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem347 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem348 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance40 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem349 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem350 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem351 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem352 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem353 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance41 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance42 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance31 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance34 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance35 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance32 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem415 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem416 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem417 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem418 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance46 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance33 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem419 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem420 = new Infragistics.Win.ValueListItem();
            this.ultraLabel175.Location = new System.Drawing.Point(830, 387);
            this.ultraLabel175.Name = "ultraLabel175";
            this.ultraLabel175.Size = new System.Drawing.Size(37, 16);
            this.ultraLabel175.TabIndex = 35;
            this.ultraLabel175.Text = "Junior";
            // 
            // ultraLabel174
            // 
            this.ultraLabel174.AutoSize = true;
            this.ultraLabel174.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel174.Location = new System.Drawing.Point(656, 387);
            this.ultraLabel174.Name = "ultraLabel174";
            this.ultraLabel174.Size = new System.Drawing.Size(39, 16);
            this.ultraLabel174.TabIndex = 34;
            this.ultraLabel174.Text = "Senior";
            // 
            // ultraLabel5
            // 
            this.ultraLabel5.AutoSize = true;
            this.ultraLabel5.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel5.Location = new System.Drawing.Point(485, 388);
            this.ultraLabel5.Name = "ultraLabel5";
            this.ultraLabel5.Size = new System.Drawing.Size(90, 16);
            this.ultraLabel5.TabIndex = 33;
            this.ultraLabel5.Text = "Group Incharge";
            // 
            // uCmbJNR
            // 
            this.uCmbJNR.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown;
            this.uCmbJNR.Location = new System.Drawing.Point(828, 409);
            this.uCmbJNR.Name = "uCmbJNR";
            this.uCmbJNR.Size = new System.Drawing.Size(160, 23);
            this.uCmbJNR.TabIndex = 32;
            // 
            // uCmbSNR
            // 
            this.uCmbSNR.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown;
            this.uCmbSNR.Location = new System.Drawing.Point(656, 409);
            this.uCmbSNR.Name = "uCmbSNR";
            this.uCmbSNR.Size = new System.Drawing.Size(160, 23);
            this.uCmbSNR.TabIndex = 31;
            this.uCmbSNR.ValueChanged += new System.EventHandler(this.uCmbSNR_ValueChanged);
            // 
            // uCmbGIC
            // 
            this.uCmbGIC.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown;
            this.uCmbGIC.Location = new System.Drawing.Point(485, 409);
            this.uCmbGIC.Name = "uCmbGIC";
            this.uCmbGIC.Size = new System.Drawing.Size(160, 23);
            this.uCmbGIC.TabIndex = 30;
            this.uCmbGIC.ValueChanged += new System.EventHandler(this.uCmbGIC_ValueChanged);
            // 
            // uTxtPANNo
            // 
            this.uTxtPANNo.Location = new System.Drawing.Point(715, 188);
            this.uTxtPANNo.Name = "uTxtPANNo";
            this.uTxtPANNo.Size = new System.Drawing.Size(273, 23);
            this.uTxtPANNo.TabIndex = 29;
            // 
            // uOptHasRegisteredGST
            // 
            this.uOptHasRegisteredGST.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem323.DataValue = "Yes";
            valueListItem323.DisplayText = "Yes";
            valueListItem324.DataValue = "No";
            valueListItem324.DisplayText = "No";
            this.uOptHasRegisteredGST.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem323,
            valueListItem324});
            this.uOptHasRegisteredGST.ItemSpacingHorizontal = 10;
            this.uOptHasRegisteredGST.Location = new System.Drawing.Point(726, 215);
            this.uOptHasRegisteredGST.Name = "uOptHasRegisteredGST";
            this.uOptHasRegisteredGST.Size = new System.Drawing.Size(110, 17);
            this.uOptHasRegisteredGST.TabIndex = 28;
            // 
            // uOptHasCompositeGST
            // 
            this.uOptHasCompositeGST.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem325.DataValue = "Yes";
            valueListItem325.DisplayText = "Yes";
            valueListItem326.DataValue = "No";
            valueListItem326.DisplayText = "No";
            this.uOptHasCompositeGST.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem325,
            valueListItem326});
            this.uOptHasCompositeGST.ItemSpacingHorizontal = 10;
            this.uOptHasCompositeGST.Location = new System.Drawing.Point(878, 241);
            this.uOptHasCompositeGST.Name = "uOptHasCompositeGST";
            this.uOptHasCompositeGST.Size = new System.Drawing.Size(110, 17);
            this.uOptHasCompositeGST.TabIndex = 27;
            // 
            // uTxtGSTNo
            // 
            this.uTxtGSTNo.Location = new System.Drawing.Point(563, 263);
            this.uTxtGSTNo.Name = "uTxtGSTNo";
            this.uTxtGSTNo.Size = new System.Drawing.Size(426, 23);
            this.uTxtGSTNo.TabIndex = 26;
            // 
            // ultraGroupBox5
            // 
            this.ultraGroupBox5.Controls.Add(this.uOptSeedsLicenseRenewalApplied);
            this.ultraGroupBox5.Controls.Add(this.ultraLabel181);
            this.ultraGroupBox5.Controls.Add(this.uTxtSeedLicenseIssuedBy);
            this.ultraGroupBox5.Controls.Add(this.ultraLabel27);
            this.ultraGroupBox5.Controls.Add(this.ultraLabel26);
            this.ultraGroupBox5.Controls.Add(this.uTxtSeedLicenseValidUpto);
            this.ultraGroupBox5.Controls.Add(this.uTxtSeedLicenseNo);
            this.ultraGroupBox5.Controls.Add(this.ultraLabel25);
            this.ultraGroupBox5.Location = new System.Drawing.Point(479, 288);
            this.ultraGroupBox5.Name = "ultraGroupBox5";
            this.ultraGroupBox5.Size = new System.Drawing.Size(509, 93);
            this.ultraGroupBox5.TabIndex = 24;
            this.ultraGroupBox5.Text = "11) Seeds";
            // 
            // uOptSeedsLicenseRenewalApplied
            // 
            this.uOptSeedsLicenseRenewalApplied.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem327.DataValue = "Yes";
            valueListItem327.DisplayText = "Yes";
            valueListItem328.DataValue = "No";
            valueListItem328.DisplayText = "No";
            this.uOptSeedsLicenseRenewalApplied.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem327,
            valueListItem328});
            this.uOptSeedsLicenseRenewalApplied.ItemSpacingHorizontal = 10;
            this.uOptSeedsLicenseRenewalApplied.Location = new System.Drawing.Point(401, 54);
            this.uOptSeedsLicenseRenewalApplied.Name = "uOptSeedsLicenseRenewalApplied";
            this.uOptSeedsLicenseRenewalApplied.Size = new System.Drawing.Size(90, 17);
            this.uOptSeedsLicenseRenewalApplied.TabIndex = 80;
            // 
            // ultraLabel181
            // 
            this.ultraLabel181.Location = new System.Drawing.Point(256, 51);
            this.ultraLabel181.Name = "ultraLabel181";
            this.ultraLabel181.Size = new System.Drawing.Size(122, 27);
            this.ultraLabel181.TabIndex = 79;
            this.ultraLabel181.Text = "Has the party applied for renewal";
            // 
            // uTxtSeedLicenseIssuedBy
            // 
            this.uTxtSeedLicenseIssuedBy.Location = new System.Drawing.Point(84, 51);
            this.uTxtSeedLicenseIssuedBy.Name = "uTxtSeedLicenseIssuedBy";
            this.uTxtSeedLicenseIssuedBy.Size = new System.Drawing.Size(160, 23);
            this.uTxtSeedLicenseIssuedBy.TabIndex = 14;
            // 
            // ultraLabel27
            // 
            this.ultraLabel27.AutoSize = true;
            this.ultraLabel27.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel27.Location = new System.Drawing.Point(6, 55);
            this.ultraLabel27.Name = "ultraLabel27";
            this.ultraLabel27.Size = new System.Drawing.Size(62, 16);
            this.ultraLabel27.TabIndex = 13;
            this.ultraLabel27.Text = "Issued By: ";
            // 
            // ultraLabel26
            // 
            this.ultraLabel26.AutoSize = true;
            this.ultraLabel26.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel26.Location = new System.Drawing.Point(256, 24);
            this.ultraLabel26.Name = "ultraLabel26";
            this.ultraLabel26.Size = new System.Drawing.Size(72, 16);
            this.ultraLabel26.TabIndex = 12;
            this.ultraLabel26.Text = "Valid Upto*:";
            // 
            // uTxtSeedLicenseValidUpto
            // 
            this.uTxtSeedLicenseValidUpto.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.uTxtSeedLicenseValidUpto.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.Date;
            this.uTxtSeedLicenseValidUpto.InputMask = "##/##/####";
            this.uTxtSeedLicenseValidUpto.Location = new System.Drawing.Point(334, 20);
            this.uTxtSeedLicenseValidUpto.Name = "uTxtSeedLicenseValidUpto";
            this.uTxtSeedLicenseValidUpto.Size = new System.Drawing.Size(157, 22);
            this.uTxtSeedLicenseValidUpto.TabIndex = 11;
            this.uTxtSeedLicenseValidUpto.Text = "__/__/____";
            // 
            // uTxtSeedLicenseNo
            // 
            this.uTxtSeedLicenseNo.Location = new System.Drawing.Point(84, 20);
            this.uTxtSeedLicenseNo.Name = "uTxtSeedLicenseNo";
            this.uTxtSeedLicenseNo.Size = new System.Drawing.Size(160, 23);
            this.uTxtSeedLicenseNo.TabIndex = 10;
            // 
            // ultraLabel25
            // 
            this.ultraLabel25.AutoSize = true;
            this.ultraLabel25.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel25.Location = new System.Drawing.Point(6, 24);
            this.ultraLabel25.Name = "ultraLabel25";
            this.ultraLabel25.Size = new System.Drawing.Size(75, 16);
            this.ultraLabel25.TabIndex = 9;
            this.ultraLabel25.Text = "Licence No*:";
            // 
            // ultraLabel24
            // 
            appearance43.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel24.Appearance = appearance43;
            this.ultraLabel24.AutoSize = true;
            this.ultraLabel24.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel24.Location = new System.Drawing.Point(485, 267);
            this.ultraLabel24.Name = "ultraLabel24";
            this.ultraLabel24.Size = new System.Drawing.Size(72, 16);
            this.ultraLabel24.TabIndex = 23;
            this.ultraLabel24.Text = "10) GST No: ";
            // 
            // ultraLabel23
            // 
            appearance44.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel23.Appearance = appearance44;
            this.ultraLabel23.AutoSize = true;
            this.ultraLabel23.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel23.Location = new System.Drawing.Point(485, 242);
            this.ultraLabel23.Name = "ultraLabel23";
            this.ultraLabel23.Size = new System.Drawing.Size(387, 16);
            this.ultraLabel23.TabIndex = 22;
            this.ultraLabel23.Text = "9) If yes, is the applicant registered under Composite Scheme of GST:";
            // 
            // ultraLabel22
            // 
            appearance45.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel22.Appearance = appearance45;
            this.ultraLabel22.AutoSize = true;
            this.ultraLabel22.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel22.Location = new System.Drawing.Point(485, 217);
            this.ultraLabel22.Name = "ultraLabel22";
            this.ultraLabel22.Size = new System.Drawing.Size(235, 16);
            this.ultraLabel22.TabIndex = 21;
            this.ultraLabel22.Text = "8) Is the applicant registered under GST*: ";
            // 
            // lblUpload
            // 
            appearance36.BackColor = System.Drawing.Color.Transparent;
            this.lblUpload.Appearance = appearance36;
            this.lblUpload.AutoSize = true;
            this.lblUpload.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblUpload.Location = new System.Drawing.Point(8, 29);
            this.lblUpload.Name = "lblUpload";
            this.lblUpload.Size = new System.Drawing.Size(167, 16);
            this.lblUpload.TabIndex = 2;
            this.lblUpload.Text = "1) Name of the Organization*";
            // 
            // ultraLabel21
            // 
            appearance37.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel21.Appearance = appearance37;
            this.ultraLabel21.AutoSize = true;
            this.ultraLabel21.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel21.Location = new System.Drawing.Point(485, 192);
            this.ultraLabel21.Name = "ultraLabel21";
            this.ultraLabel21.Size = new System.Drawing.Size(224, 16);
            this.ultraLabel21.TabIndex = 20;
            this.ultraLabel21.Text = "7) Income Tax Permanent Account No*: ";
            // 
            // uOptCommunicationMode
            // 
            this.uOptCommunicationMode.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem329.DataValue = "Email";
            valueListItem329.DisplayText = "Email";
            valueListItem330.DataValue = "Phone";
            valueListItem330.DisplayText = "Phone";
            valueListItem331.DataValue = "WhatsApp";
            valueListItem331.DisplayText = "WhatsApp";
            this.uOptCommunicationMode.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem329,
            valueListItem330,
            valueListItem331});
            this.uOptCommunicationMode.ItemSpacingHorizontal = 10;
            this.uOptCommunicationMode.Location = new System.Drawing.Point(226, 387);
            this.uOptCommunicationMode.Name = "uOptCommunicationMode";
            this.uOptCommunicationMode.Size = new System.Drawing.Size(225, 17);
            this.uOptCommunicationMode.TabIndex = 19;
            // 
            // ultraLabel20
            // 
            appearance38.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel20.Appearance = appearance38;
            this.ultraLabel20.AutoSize = true;
            this.ultraLabel20.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel20.Location = new System.Drawing.Point(8, 387);
            this.ultraLabel20.Name = "ultraLabel20";
            this.ultraLabel20.Size = new System.Drawing.Size(210, 16);
            this.ultraLabel20.TabIndex = 18;
            this.ultraLabel20.Text = "6) Preferred mode of communication: ";
            // 
            // ultraGroupBox4
            // 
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
            this.ultraGroupBox4.Location = new System.Drawing.Point(8, 215);
            this.ultraGroupBox4.Name = "ultraGroupBox4";
            this.ultraGroupBox4.Size = new System.Drawing.Size(457, 166);
            this.ultraGroupBox4.TabIndex = 17;
            this.ultraGroupBox4.Text = "5) Contact No(s)";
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
            this.uTxtEmail.TabIndex = 18;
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
            this.uTxtWhatsAppNo.TabIndex = 15;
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
            this.uTxtMobileNo.TabIndex = 14;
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
            this.uTxtResidenceNo.TabIndex = 12;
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
            this.uTxtOfficeNo.TabIndex = 10;
            // 
            // ultraGroupBox2
            // 
            this.ultraGroupBox2.Controls.Add(this.uTxtRepresentativeName);
            this.ultraGroupBox2.Controls.Add(this.uOptRepresentativeType);
            this.ultraGroupBox2.Location = new System.Drawing.Point(230, 59);
            this.ultraGroupBox2.Name = "ultraGroupBox2";
            this.ultraGroupBox2.Size = new System.Drawing.Size(235, 149);
            this.ultraGroupBox2.TabIndex = 16;
            this.ultraGroupBox2.Text = "4) Name of Representative*";
            // 
            // uTxtRepresentativeName
            // 
            this.uTxtRepresentativeName.Location = new System.Drawing.Point(22, 21);
            this.uTxtRepresentativeName.Name = "uTxtRepresentativeName";
            this.uTxtRepresentativeName.Size = new System.Drawing.Size(198, 23);
            this.uTxtRepresentativeName.TabIndex = 13;
            // 
            // uOptRepresentativeType
            // 
            this.uOptRepresentativeType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem332.DataValue = "Proprietor";
            valueListItem332.DisplayText = "Proprietor";
            valueListItem333.DataValue = "Managing Partner";
            valueListItem333.DisplayText = "Managing Partner";
            valueListItem334.DataValue = "Director";
            valueListItem334.DisplayText = "Director";
            appearance39.TextHAlignAsString = "Left";
            valueListItem335.Appearance = appearance39;
            valueListItem335.DataValue = "Authorised Signatory";
            valueListItem335.DisplayText = "Authorised Signatory";
            this.uOptRepresentativeType.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem332,
            valueListItem333,
            valueListItem334,
            valueListItem335});
            this.uOptRepresentativeType.ItemSpacingHorizontal = 10;
            this.uOptRepresentativeType.ItemSpacingVertical = 3;
            this.uOptRepresentativeType.Location = new System.Drawing.Point(22, 50);
            this.uOptRepresentativeType.Name = "uOptRepresentativeType";
            this.uOptRepresentativeType.Size = new System.Drawing.Size(133, 84);
            this.uOptRepresentativeType.TabIndex = 12;
            // 
            // ultraGroupBox3
            // 
            this.ultraGroupBox3.Controls.Add(this.uOptNatureOfEntity);
            this.ultraGroupBox3.Controls.Add(this.ultraLabel13);
            this.ultraGroupBox3.Controls.Add(this.uTxtOtherNatureOfEntity);
            this.ultraGroupBox3.Location = new System.Drawing.Point(8, 57);
            this.ultraGroupBox3.Name = "ultraGroupBox3";
            this.ultraGroupBox3.Size = new System.Drawing.Size(210, 151);
            this.ultraGroupBox3.TabIndex = 15;
            this.ultraGroupBox3.Text = "3) Nature of the Entity*";
            // 
            // uOptNatureOfEntity
            // 
            this.uOptNatureOfEntity.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem345.DataValue = "Sole Proprietorship";
            valueListItem345.DisplayText = "Sole Proprietorship";
            valueListItem346.DataValue = "Partnership";
            valueListItem346.DisplayText = "Partnership";
            valueListItem347.DataValue = "Private Limited Co.";
            valueListItem347.DisplayText = "Private Limited Co.";
            appearance40.TextHAlignAsString = "Left";
            valueListItem348.Appearance = appearance40;
            valueListItem348.DataValue = "Cooperative/Society";
            valueListItem348.DisplayText = "Cooperative/Society";
            valueListItem349.DataValue = "Others";
            valueListItem349.DisplayText = "Others";
            this.uOptNatureOfEntity.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem345,
            valueListItem346,
            valueListItem347,
            valueListItem348,
            valueListItem349});
            this.uOptNatureOfEntity.ItemSpacingHorizontal = 10;
            this.uOptNatureOfEntity.ItemSpacingVertical = 3;
            this.uOptNatureOfEntity.Location = new System.Drawing.Point(14, 21);
            this.uOptNatureOfEntity.Name = "uOptNatureOfEntity";
            this.uOptNatureOfEntity.Size = new System.Drawing.Size(133, 95);
            this.uOptNatureOfEntity.TabIndex = 6;
            // 
            // ultraLabel13
            // 
            this.ultraLabel13.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel13.Location = new System.Drawing.Point(8, 125);
            this.ultraLabel13.Name = "ultraLabel13";
            this.ultraLabel13.Size = new System.Drawing.Size(50, 17);
            this.ultraLabel13.TabIndex = 9;
            this.ultraLabel13.Text = "Specify";
            // 
            // uTxtOtherNatureOfEntity
            // 
            this.uTxtOtherNatureOfEntity.Location = new System.Drawing.Point(59, 121);
            this.uTxtOtherNatureOfEntity.Name = "uTxtOtherNatureOfEntity";
            this.uTxtOtherNatureOfEntity.Size = new System.Drawing.Size(139, 23);
            this.uTxtOtherNatureOfEntity.TabIndex = 10;
            // 
            // ultraLabel14
            // 
            this.ultraLabel14.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel14.Location = new System.Drawing.Point(270, 216);
            this.ultraLabel14.Name = "ultraLabel14";
            this.ultraLabel14.Size = new System.Drawing.Size(168, 17);
            this.ultraLabel14.TabIndex = 11;
            // 
            // ultraLabel12
            // 
            this.ultraLabel12.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel12.Location = new System.Drawing.Point(4, 214);
            this.ultraLabel12.Name = "ultraLabel12";
            this.ultraLabel12.Size = new System.Drawing.Size(168, 17);
            this.ultraLabel12.TabIndex = 5;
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
            this.ultraGroupBox1.Location = new System.Drawing.Point(479, 25);
            this.ultraGroupBox1.Name = "ultraGroupBox1";
            this.ultraGroupBox1.Size = new System.Drawing.Size(520, 156);
            this.ultraGroupBox1.TabIndex = 4;
            this.ultraGroupBox1.Text = "2) Full Postal Address for correspondence*";
            // 
            // uTxtPostalAddressPIN
            // 
            this.uTxtPostalAddressPIN.Location = new System.Drawing.Point(313, 124);
            this.uTxtPostalAddressPIN.MaxLength = 6;
            this.uTxtPostalAddressPIN.Name = "uTxtPostalAddressPIN";
            this.uTxtPostalAddressPIN.Size = new System.Drawing.Size(198, 23);
            this.uTxtPostalAddressPIN.TabIndex = 15;
            // 
            // ultraLabel11
            // 
            this.ultraLabel11.AutoSize = true;
            this.ultraLabel11.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel11.Location = new System.Drawing.Point(277, 128);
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
            this.uCmbPostalAddressState.Size = new System.Drawing.Size(198, 23);
            this.uCmbPostalAddressState.TabIndex = 13;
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
            this.uCmbPostalAddressDistrict.Location = new System.Drawing.Point(324, 95);
            this.uCmbPostalAddressDistrict.Name = "uCmbPostalAddressDistrict";
            this.uCmbPostalAddressDistrict.Size = new System.Drawing.Size(187, 23);
            this.uCmbPostalAddressDistrict.TabIndex = 11;
            this.uCmbPostalAddressDistrict.ValueChanged += new System.EventHandler(this.uCmbPostalAddressDistrict_ValueChanged);
            // 
            // ultraLabel9
            // 
            this.ultraLabel9.AutoSize = true;
            this.ultraLabel9.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel9.Location = new System.Drawing.Point(266, 99);
            this.ultraLabel9.Name = "ultraLabel9";
            this.ultraLabel9.Size = new System.Drawing.Size(47, 16);
            this.ultraLabel9.TabIndex = 9;
            this.ultraLabel9.Text = "District: ";
            // 
            // uTxtPostalAddressPO
            // 
            this.uTxtPostalAddressPO.Location = new System.Drawing.Point(53, 95);
            this.uTxtPostalAddressPO.Name = "uTxtPostalAddressPO";
            this.uTxtPostalAddressPO.Size = new System.Drawing.Size(198, 23);
            this.uTxtPostalAddressPO.TabIndex = 8;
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
            this.uTxtPostalAddressStreet.Size = new System.Drawing.Size(419, 46);
            this.uTxtPostalAddressStreet.TabIndex = 6;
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
            valueListItem350.DataValue = "Office";
            valueListItem350.DisplayText = "Office";
            valueListItem351.DataValue = "Shop";
            valueListItem351.DisplayText = "Shop";
            valueListItem352.DataValue = "Godown";
            valueListItem352.DisplayText = "Godown";
            appearance41.TextHAlignAsString = "Left";
            valueListItem353.Appearance = appearance41;
            valueListItem353.DataValue = "Residence";
            valueListItem353.DisplayText = "Residence";
            this.uOptTypeOfLocation.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem350,
            valueListItem351,
            valueListItem352,
            valueListItem353});
            this.uOptTypeOfLocation.ItemSpacingHorizontal = 10;
            this.uOptTypeOfLocation.Location = new System.Drawing.Point(121, 21);
            this.uOptTypeOfLocation.Name = "uOptTypeOfLocation";
            this.uOptTypeOfLocation.Size = new System.Drawing.Size(289, 17);
            this.uOptTypeOfLocation.TabIndex = 4;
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
            // uTxtOrganizationName
            // 
            this.uTxtOrganizationName.Location = new System.Drawing.Point(181, 25);
            this.uTxtOrganizationName.Name = "uTxtOrganizationName";
            this.uTxtOrganizationName.Size = new System.Drawing.Size(284, 23);
            this.uTxtOrganizationName.TabIndex = 3;
            // 
            // ultraLabel1
            // 
            appearance42.TextHAlignAsString = "Center";
            this.ultraLabel1.Appearance = appearance42;
            this.ultraLabel1.Dock = System.Windows.Forms.DockStyle.Top;
            this.ultraLabel1.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel1.Location = new System.Drawing.Point(0, 0);
            this.ultraLabel1.Name = "ultraLabel1";
            this.ultraLabel1.Size = new System.Drawing.Size(1012, 23);
            this.ultraLabel1.TabIndex = 1;
            this.ultraLabel1.Text = "PART A: Basic Information of Applicant";
            // 
            // ultraTabPageControl5
            // 
            this.ultraTabPageControl5.Controls.Add(this.ultraGroupBox20);
            this.ultraTabPageControl5.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabPageControl5.Name = "ultraTabPageControl5";
            this.ultraTabPageControl5.Size = new System.Drawing.Size(1012, 469);
            // 
            // ultraGroupBox20
            // 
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
            this.ultraGroupBox20.Location = new System.Drawing.Point(8, 9);
            this.ultraGroupBox20.Name = "ultraGroupBox20";
            this.ultraGroupBox20.Size = new System.Drawing.Size(522, 229);
            this.ultraGroupBox20.TabIndex = 55;
            this.ultraGroupBox20.Text = "Signature and Photograph of Person Authorized to Represent the Applicant";
            // 
            // uTxtDOB
            // 
            this.uTxtDOB.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.Date;
            this.uTxtDOB.InputMask = "##/##/####";
            this.uTxtDOB.Location = new System.Drawing.Point(259, 80);
            this.uTxtDOB.Name = "uTxtDOB";
            this.uTxtDOB.Size = new System.Drawing.Size(163, 22);
            this.uTxtDOB.TabIndex = 58;
            this.uTxtDOB.Text = "//";
            // 
            // ultraLabel185
            // 
            appearance31.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel185.Appearance = appearance31;
            this.ultraLabel185.AutoSize = true;
            this.ultraLabel185.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel185.Location = new System.Drawing.Point(170, 84);
            this.ultraLabel185.Name = "ultraLabel185";
            this.ultraLabel185.Size = new System.Drawing.Size(83, 16);
            this.ultraLabel185.TabIndex = 57;
            this.ultraLabel185.Text = "Date Of Birth*";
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
            this.ultraPanel1.Size = new System.Drawing.Size(158, 203);
            this.ultraPanel1.TabIndex = 48;
            // 
            // ultraLabel180
            // 
            appearance34.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel180.Appearance = appearance34;
            this.ultraLabel180.AutoSize = true;
            this.ultraLabel180.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel180.Location = new System.Drawing.Point(3, 3);
            this.ultraLabel180.Name = "ultraLabel180";
            this.ultraLabel180.Size = new System.Drawing.Size(145, 16);
            this.ultraLabel180.TabIndex = 52;
            this.ultraLabel180.Text = "Authorized Person Photo*";
            // 
            // uBtnAuthorizedPersonPhotoRemove
            // 
            appearance35.Image = CMS.Properties.Resources.Delete;
            this.uBtnAuthorizedPersonPhotoRemove.Appearance = appearance35;
            this.uBtnAuthorizedPersonPhotoRemove.Location = new System.Drawing.Point(78, 170);
            this.uBtnAuthorizedPersonPhotoRemove.Name = "uBtnAuthorizedPersonPhotoRemove";
            this.uBtnAuthorizedPersonPhotoRemove.Size = new System.Drawing.Size(75, 30);
            this.uBtnAuthorizedPersonPhotoRemove.TabIndex = 33;
            this.uBtnAuthorizedPersonPhotoRemove.Text = "Remove";
            this.uBtnAuthorizedPersonPhotoRemove.Click += new System.EventHandler(this.uBtnAuthorizedPersonPhotoRemove_Click);
            // 
            // uBtnAuthorizedPersonPhotoBrowse
            // 
            appearance32.Image = CMS.Properties.Resources.open_folder;
            this.uBtnAuthorizedPersonPhotoBrowse.Appearance = appearance32;
            this.uBtnAuthorizedPersonPhotoBrowse.Location = new System.Drawing.Point(3, 170);
            this.uBtnAuthorizedPersonPhotoBrowse.Name = "uBtnAuthorizedPersonPhotoBrowse";
            this.uBtnAuthorizedPersonPhotoBrowse.Size = new System.Drawing.Size(75, 30);
            this.uBtnAuthorizedPersonPhotoBrowse.TabIndex = 32;
            this.uBtnAuthorizedPersonPhotoBrowse.Text = "Browse";
            this.uBtnAuthorizedPersonPhotoBrowse.Click += new System.EventHandler(this.uBtnAuthorizedPersonPhotoBrowse_Click);
            // 
            // uPicAuthorizedPersonPhoto
            // 
            this.uPicAuthorizedPersonPhoto.BackColor = System.Drawing.SystemColors.Control;
            this.uPicAuthorizedPersonPhoto.BorderShadowColor = System.Drawing.Color.Black;
            this.uPicAuthorizedPersonPhoto.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.uPicAuthorizedPersonPhoto.Location = new System.Drawing.Point(3, 20);
            this.uPicAuthorizedPersonPhoto.Name = "uPicAuthorizedPersonPhoto";
            this.uPicAuthorizedPersonPhoto.Size = new System.Drawing.Size(150, 150);
            this.uPicAuthorizedPersonPhoto.TabIndex = 31;
            // 
            // uOptAuthorizedPersonRelationship
            // 
            this.uOptAuthorizedPersonRelationship.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem415.DataValue = "Owner";
            valueListItem415.DisplayText = "Owner";
            valueListItem416.DataValue = "Partner";
            valueListItem416.DisplayText = "Partner";
            valueListItem417.DataValue = "Director";
            valueListItem417.DisplayText = "Director";
            valueListItem418.DataValue = "Others";
            valueListItem418.DisplayText = "Others";
            this.uOptAuthorizedPersonRelationship.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem415,
            valueListItem416,
            valueListItem417,
            valueListItem418});
            this.uOptAuthorizedPersonRelationship.ItemSpacingHorizontal = 10;
            this.uOptAuthorizedPersonRelationship.Location = new System.Drawing.Point(231, 138);
            this.uOptAuthorizedPersonRelationship.Name = "uOptAuthorizedPersonRelationship";
            this.uOptAuthorizedPersonRelationship.Size = new System.Drawing.Size(281, 17);
            this.uOptAuthorizedPersonRelationship.TabIndex = 54;
            // 
            // ultraLabel32
            // 
            appearance46.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel32.Appearance = appearance46;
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
            appearance33.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel34.Appearance = appearance33;
            this.ultraLabel34.AutoSize = true;
            this.ultraLabel34.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel34.Location = new System.Drawing.Point(170, 116);
            this.ultraLabel34.Name = "ultraLabel34";
            this.ultraLabel34.Size = new System.Drawing.Size(161, 16);
            this.ultraLabel34.TabIndex = 53;
            this.ultraLabel34.Text = "Relationship with applicant*: ";
            // 
            // uTxtAuthorizedPersonPhoto
            // 
            this.uTxtAuthorizedPersonPhoto.Location = new System.Drawing.Point(168, 200);
            this.uTxtAuthorizedPersonPhoto.Name = "uTxtAuthorizedPersonPhoto";
            this.uTxtAuthorizedPersonPhoto.Size = new System.Drawing.Size(335, 23);
            this.uTxtAuthorizedPersonPhoto.TabIndex = 50;
            this.uTxtAuthorizedPersonPhoto.Visible = false;
            // 
            // uTxtAuthorizedPersonName
            // 
            this.uTxtAuthorizedPersonName.Location = new System.Drawing.Point(231, 24);
            this.uTxtAuthorizedPersonName.Name = "uTxtAuthorizedPersonName";
            this.uTxtAuthorizedPersonName.Size = new System.Drawing.Size(274, 23);
            this.uTxtAuthorizedPersonName.TabIndex = 50;
            // 
            // uOptAuthorizedPersonGender
            // 
            this.uOptAuthorizedPersonGender.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem419.DataValue = "Male";
            valueListItem419.DisplayText = "Male";
            valueListItem420.DataValue = "Female";
            valueListItem420.DisplayText = "Female";
            this.uOptAuthorizedPersonGender.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem419,
            valueListItem420});
            this.uOptAuthorizedPersonGender.ItemSpacingHorizontal = 10;
            this.uOptAuthorizedPersonGender.Location = new System.Drawing.Point(231, 55);
            this.uOptAuthorizedPersonGender.Name = "uOptAuthorizedPersonGender";
        }
    }
}
