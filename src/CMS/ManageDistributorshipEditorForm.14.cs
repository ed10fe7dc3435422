/*
 * Lays out the distributor checklist panel, then starts filling the group box on the next tab.
 */
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.IO;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using CMS.Properties;
using Infragistics.Win;
using Infragistics.Win.UltraWinEditors;
using Newtonsoft.Json;
using SS.Services;
using SS.Utils;

namespace CMS
{
    public partial class ManageDistributorshipEditorForm : BaseForm
    {

        /// <summary>
        /// Every upload box shares uTxtFile_EditorButtonClick, with its Tag naming the document and
        /// each button's Key set to Browse or Remove.
        /// </summary>
        private void InitializeComponentPart8()
      {
            #region [Distributor Checklist]

            EditorButton browsePANCertificate = new EditorButton("Browse");
            EditorButton removePANCertificate = new EditorButton("Remove");

            EditorButton uTxtBrowseAddressProofFilePath = new EditorButton("Browse");
            EditorButton uTxtRemoveAddressProofFilePath = new EditorButton("Remove");

            EditorButton uTxtBrowseGSTCertificateFilePath = new EditorButton("Browse");
            EditorButton uTxtRemoveGSTCertificateFilePath = new EditorButton("Remove");

            EditorButton uTxtBrowseSeedsLicenseRenewalFilePath = new EditorButton("Browse");

            EditorButton uTxtRemoveSeedsLicenseRenewalFilePath = new EditorButton("Remove");

            EditorButton uTxtBrowseIDProofFilePath = new EditorButton("Browse");
            EditorButton uTxtRemoveIDProofFilePath = new EditorButton("Remove");

            #endregion

            ultraGroupBox18.Controls.Add(uOptRepresentativeSignatureOnPage6);
            ultraGroupBox18.Controls.Add(uOptRepresentativePhotographOnPage1);
            ultraGroupBox18.Controls.Add(ultraLabel124);
            ultraGroupBox18.Controls.Add(ultraLabel173);
            ultraGroupBox18.Controls.Add(ultraLabel144);
            ultraGroupBox18.Controls.Add(ultraLabel126);
            ultraGroupBox18.Controls.Add(ultraLabel125);

            ultraGroupBox18.Controls.Add(ultraLabel131);


            ultraGroupBox18.Controls.Add(uTxtPANFile);
            ultraGroupBox18.Controls.Add(uTxtAddressProofFile);
            ultraGroupBox18.Controls.Add(uTxtGSTCertificateFile);
            ultraGroupBox18.Controls.Add(uTxtSeedsLicenseRenewalFile);

            ultraGroupBox18.Controls.Add(uTxtIDProofFile);


            ultraGroupBox18.Controls.Add(uOptPANSignedAndStamped);
            ultraGroupBox18.Controls.Add(uOptGSTCertificateSignedAndStamped);
            ultraGroupBox18.Controls.Add(uOptRepresentativeSignatureOnPage1);
            ultraGroupBox18.Controls.Add(uOptFilledupPage3MandetoryFields);
            ultraGroupBox18.Controls.Add(uOptAddressProofSignedAndStamped);
            ultraGroupBox18.Controls.Add(uOptFilledupPage6MandetoryFields);
            ultraGroupBox18.Controls.Add(uOptFilledupPage2MandetoryFields);
            ultraGroupBox18.Controls.Add(uOptAddressProofTalliesWIthPAN);
            ultraGroupBox18.Controls.Add(uOptFilledupPage4MandetoryFields);
            ultraGroupBox18.Controls.Add(uOptFilledupPage1MandetoryFields);
            ultraGroupBox18.Controls.Add(uOptAddressProofTalliesWithIDProof);
            ultraGroupBox18.Controls.Add(uOptPANTalliesWithIDProof);
            ultraGroupBox18.Controls.Add(uOptGSTCertificateTalliesWithIDProof);
            ultraGroupBox18.Controls.Add(uOptIDProofSignedAndStamped);
            ultraGroupBox18.Controls.Add(uOptIDProofTalliesWIthPAN);
            ultraGroupBox18.Controls.Add(uOptAddressProofType);
            ultraGroupBox18.Controls.Add(uOptIDProofType);


            ultraGroupBox18.Controls.Add(ultraLabel171);
            ultraGroupBox18.Controls.Add(ultraLabel168);
            ultraGroupBox18.Controls.Add(ultraLabel118);
            ultraGroupBox18.Controls.Add(ultraLabel123);
            ultraGroupBox18.Controls.Add(ultraLabel130);
            ultraGroupBox18.Controls.Add(ultraLabel113);
            ultraGroupBox18.Controls.Add(ultraLabel122);
            ultraGroupBox18.Controls.Add(ultraLabel117);
            ultraGroupBox18.Controls.Add(ultraLabel179);
            ultraGroupBox18.Controls.Add(ultraLabel129);
            ultraGroupBox18.Controls.Add(ultraLabel114);
            ultraGroupBox18.Controls.Add(ultraLabel170);
            ultraGroupBox18.Controls.Add(ultraLabel167);
            ultraGroupBox18.Controls.Add(ultraLabel119);
            ultraGroupBox18.Controls.Add(ultraLabel169);
            ultraGroupBox18.Controls.Add(ultraLabel166);
            ultraGroupBox18.Controls.Add(ultraLabel116);
            ultraGroupBox18.Controls.Add(ultraLabel121);
            ultraGroupBox18.Controls.Add(ultraLabel128);
            ultraGroupBox18.Controls.Add(ultraLabel112);
            ultraGroupBox18.Controls.Add(ultraLabel115);
            ultraGroupBox18.Controls.Add(ultraLabel120);
            ultraGroupBox18.Controls.Add(ultraLabel178);
            ultraGroupBox18.Controls.Add(ultraLabel127);
            ultraGroupBox18.Controls.Add(ultraLabel111);
            ultraGroupBox18.Location = new System.Drawing.Point(4, 32);
            ultraGroupBox18.Name = "ultraGroupBox18";
            ultraGroupBox18.Size = new System.Drawing.Size(866, 382);
            ultraGroupBox18.TabIndex = 5;
            ultraGroupBox18.Text = "Checklist for Sales Team Member Opening Distributorship (1/2)";

     
            ultraLabel177.BorderStyleInner = UIElementBorderStyle.Solid;
            ultraLabel177.Location = new System.Drawing.Point(7, 309);
            ultraLabel177.Name = "ultraLabel177";
            ultraLabel177.Size = new System.Drawing.Size(399, 2);
            ultraLabel177.TabIndex = 87;


            uOptRepresentativeSignatureOnPage6.BorderStyle = UIElementBorderStyle.None;
            uOptRepresentativeSignatureOnPage6.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            new Infragistics.Win.ValueListItem("Yes", "Yes"),
            new Infragistics.Win.ValueListItem("No", "No")});
            uOptRepresentativeSignatureOnPage6.ItemSpacingHorizontal = 10;
            uOptRepresentativeSignatureOnPage6.Location = new System.Drawing.Point(303, 176);
            uOptRepresentativeSignatureOnPage6.Name = "uOptRepresentativeSignatureOnPage6";
            uOptRepresentativeSignatureOnPage6.Size = new System.Drawing.Size(90, 17);
            uOptRepresentativeSignatureOnPage6.TabIndex = 85;

            uOptRepresentativePhotographOnPage1.BorderStyle = UIElementBorderStyle.None;
            uOptRepresentativePhotographOnPage1.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            new Infragistics.Win.ValueListItem("Yes", "Yes"),
            new Infragistics.Win.ValueListItem("No", "No")});
            uOptRepresentativePhotographOnPage1.ItemSpacingHorizontal = 10;
            uOptRepresentativePhotographOnPage1.Location = new System.Drawing.Point(303, 153);
            uOptRepresentativePhotographOnPage1.Name = "uOptRepresentativePhotographOnPage1";
            uOptRepresentativePhotographOnPage1.Size = new System.Drawing.Size(90, 17);
            uOptRepresentativePhotographOnPage1.TabIndex = 86;

            ultraLabel124.AutoSize = true;
            ultraLabel124.Location = new System.Drawing.Point(7, 176);
            ultraLabel124.Name = "ultraLabel124";
            ultraLabel124.Size = new System.Drawing.Size(249, 16);
            ultraLabel124.TabIndex = 83;
            ultraLabel124.Text = "Signature of representative added on Page 6";
  

            ultraLabel173.AutoSize = true;
            ultraLabel173.Location = new System.Drawing.Point(7, 154);
            ultraLabel173.Name = "ultraLabel173";
            ultraLabel173.Size = new System.Drawing.Size(262, 16);
            ultraLabel173.TabIndex = 84;
            ultraLabel173.Text = "Photograph of representative afﬁxed on Page 1";


            #region SEPERATOR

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

            #endregion

            ultraLabel131.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid;
            ultraLabel131.Location = new System.Drawing.Point(419, 255);
            ultraLabel131.Name = "ultraLabel131";
            ultraLabel131.Size = new System.Drawing.Size(435, 2);
            ultraLabel131.TabIndex = 80;


            #region [Upload PAN Certificate]


            browsePANCertificate.Appearance.Image = global::CMS.Properties.Resources.open_folder;
            browsePANCertificate.Key = "Browse";

            removePANCertificate.Appearance.Image = global::CMS.Properties.Resources.Reject;
            removePANCertificate.Key = "Remove";


            uTxtPANFile.ButtonsRight.Add(browsePANCertificate);
            uTxtPANFile.ButtonsRight.Add(removePANCertificate);

            uTxtPANFile.Location = new System.Drawing.Point(488, 176);
            uTxtPANFile.Name = "uTxtPANFile";
            uTxtPANFile.ReadOnly = true;
            uTxtPANFile.Size = new System.Drawing.Size(295, 23);
            uTxtPANFile.TabIndex = 79;
            uTxtPANFile.Tag = "PAN";

            uTxtPANFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);
            #endregion

            #region [Upload Address Proof File]


            uTxtBrowseAddressProofFilePath.Appearance.Image = global::CMS.Properties.Resources.open_folder;
            uTxtBrowseAddressProofFilePath.Key = "Browse";

            uTxtRemoveAddressProofFilePath.Appearance.Image = global::CMS.Properties.Resources.Reject;
            uTxtRemoveAddressProofFilePath.Key = "Remove";


            uTxtAddressProofFile.ButtonsRight.Add(uTxtBrowseAddressProofFilePath);
            uTxtAddressProofFile.ButtonsRight.Add(uTxtRemoveAddressProofFilePath);

            uTxtAddressProofFile.Location = new System.Drawing.Point(487, 44);
            uTxtAddressProofFile.Name = "uTxtAddressProofFile";
            uTxtAddressProofFile.ReadOnly = true;
            uTxtAddressProofFile.Size = new System.Drawing.Size(295, 23);
            uTxtAddressProofFile.TabIndex = 79;
            uTxtAddressProofFile.Tag = "ADDRESS_PROOF";

            uTxtAddressProofFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);
            #endregion

            #region [Upload GSTCertificate File]

            uTxtBrowseGSTCertificateFilePath.Appearance.Image = global::CMS.Properties.Resources.open_folder;
            uTxtBrowseGSTCertificateFilePath.Key = "Browse";

            uTxtRemoveGSTCertificateFilePath.Appearance.Image = global::CMS.Properties.Resources.Reject;
            uTxtRemoveGSTCertificateFilePath.Key = "Remove";


            uTxtGSTCertificateFile.ButtonsRight.Add(uTxtBrowseGSTCertificateFilePath);
            uTxtGSTCertificateFile.ButtonsRight.Add(uTxtRemoveGSTCertificateFilePath);

            uTxtGSTCertificateFile.Location = new System.Drawing.Point(485, 283);
            uTxtGSTCertificateFile.Name = "uTxtGSTCertificateFile";
            uTxtGSTCertificateFile.ReadOnly = true;
            uTxtGSTCertificateFile.Size = new System.Drawing.Size(295, 23);
            uTxtGSTCertificateFile.TabIndex = 79;
            uTxtGSTCertificateFile.Tag = "GST_CERTIFICATE";

            uTxtGSTCertificateFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);
            #endregion


            #region [Upload Seeds License Renewal File]


            uTxtBrowseSeedsLicenseRenewalFilePath.Appearance.Image = global::CMS.Properties.Resources.open_folder;
            uTxtBrowseSeedsLicenseRenewalFilePath.Key = "Browse";

            uTxtRemoveSeedsLicenseRenewalFilePath.Appearance.Image = global::CMS.Properties.Resources.Reject;
            uTxtRemoveSeedsLicenseRenewalFilePath.Key = "Remove";


            uTxtSeedsLicenseRenewalFile.ButtonsRight.Add(uTxtBrowseSeedsLicenseRenewalFilePath);
            uTxtSeedsLicenseRenewalFile.ButtonsRight.Add(uTxtRemoveSeedsLicenseRenewalFilePath);

            uTxtSeedsLicenseRenewalFile.Location = new System.Drawing.Point(72, 342);
            uTxtSeedsLicenseRenewalFile.Name = "uTxtSeedsLicenseRenewalFile";
            uTxtSeedsLicenseRenewalFile.ReadOnly = true;
            uTxtSeedsLicenseRenewalFile.Size = new System.Drawing.Size(295, 23);
            uTxtSeedsLicenseRenewalFile.TabIndex = 79;
            uTxtSeedsLicenseRenewalFile.Tag = "SEEDS_LICENSE_RENEWAL";

            uTxtSeedsLicenseRenewalFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);
            #endregion

            #region [Upload ID Proof File]

            uTxtBrowseIDProofFilePath.Appearance.Image = global::CMS.Properties.Resources.open_folder;
            uTxtBrowseIDProofFilePath.Key = "Browse";

            uTxtRemoveIDProofFilePath.Appearance.Image = global::CMS.Properties.Resources.Reject;
            uTxtRemoveIDProofFilePath.Key = "Remove";


            uTxtIDProofFile.ButtonsRight.Add(uTxtBrowseIDProofFilePath);
            uTxtIDProofFile.ButtonsRight.Add(uTxtRemoveIDProofFilePath);

            uTxtIDProofFile.Location = new System.Drawing.Point(72, 231);
            uTxtIDProofFile.Name = "uTxtIDProofFile";
            uTxtIDProofFile.ReadOnly = true;
            uTxtIDProofFile.Size = new System.Drawing.Size(295, 23);
            uTxtIDProofFile.TabIndex = 79;
            uTxtIDProofFile.Tag = "ID_PROOF";

            uTxtIDProofFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);
            #endregion


            uOptPANSignedAndStamped.BorderStyle = UIElementBorderStyle.None;
            uOptPANSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            new Infragistics.Win.ValueListItem("Yes", "Yes"),
            new Infragistics.Win.ValueListItem("No", "No")});
            uOptPANSignedAndStamped.ItemSpacingHorizontal = 10;
            uOptPANSignedAndStamped.Location = new System.Drawing.Point(748, 229);
            uOptPANSignedAndStamped.Name = "uOptPANSignedAndStamped";
            uOptPANSignedAndStamped.Size = new System.Drawing.Size(90, 17);
            uOptPANSignedAndStamped.TabIndex = 78;

            

            uOptGSTCertificateSignedAndStamped.BorderStyle = UIElementBorderStyle.None;
            uOptGSTCertificateSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            new Infragistics.Win.ValueListItem("Yes", "Yes"),
            new Infragistics.Win.ValueListItem("No", "No")});
            uOptGSTCertificateSignedAndStamped.ItemSpacingHorizontal = 10;
            uOptGSTCertificateSignedAndStamped.Location = new System.Drawing.Point(748, 336);
            uOptGSTCertificateSignedAndStamped.Name = "uOptGSTCertificateSignedAndStamped";
            uOptGSTCertificateSignedAndStamped.Size = new System.Drawing.Size(90, 17);
            uOptGSTCertificateSignedAndStamped.TabIndex = 78;

 

            uOptRepresentativeSignatureOnPage1.BorderStyle = UIElementBorderStyle.None;
            uOptRepresentativeSignatureOnPage1.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            new Infragistics.Win.ValueListItem("Yes", "Yes"),
            new Infragistics.Win.ValueListItem("No", "No")});
            uOptRepresentativeSignatureOnPage1.ItemSpacingHorizontal = 10;
            uOptRepresentativeSignatureOnPage1.Location = new System.Drawing.Point(303, 134);
            uOptRepresentativeSignatureOnPage1.Name = "uOptRepresentativeSignatureOnPage1";
            uOptRepresentativeSignatureOnPage1.Size = new System.Drawing.Size(90, 17);
            uOptRepresentativeSignatureOnPage1.TabIndex = 78;

        

            uOptFilledupPage3MandetoryFields.BorderStyle = UIElementBorderStyle.None;
            uOptFilledupPage3MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            new Infragistics.Win.ValueListItem("Yes", "Yes"),
            new Infragistics.Win.ValueListItem("No", "No")});
            uOptFilledupPage3MandetoryFields.ItemSpacingHorizontal = 10;
            uOptFilledupPage3MandetoryFields.Location = new System.Drawing.Point(303, 68);
            uOptFilledupPage3MandetoryFields.Name = "uOptFilledupPage3MandetoryFields";
            uOptFilledupPage3MandetoryFields.Size = new System.Drawing.Size(90, 17);
            uOptFilledupPage3MandetoryFields.TabIndex = 78;

          

            uOptAddressProofSignedAndStamped.BorderStyle = UIElementBorderStyle.None;
            uOptAddressProofSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            new Infragistics.Win.ValueListItem("Yes", "Yes"),
            new Infragistics.Win.ValueListItem("No", "No")});
            uOptAddressProofSignedAndStamped.ItemSpacingHorizontal = 10;
            uOptAddressProofSignedAndStamped.Location = new System.Drawing.Point(748, 119);
            uOptAddressProofSignedAndStamped.Name = "uOptAddressProofSignedAndStamped";
            uOptAddressProofSignedAndStamped.Size = new System.Drawing.Size(90, 17);
            uOptAddressProofSignedAndStamped.TabIndex = 78;

       

            uOptFilledupPage6MandetoryFields.BorderStyle = UIElementBorderStyle.None;
            uOptFilledupPage6MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            new Infragistics.Win.ValueListItem("Yes", "Yes"),
            new Infragistics.Win.ValueListItem("No", "No")});
            uOptFilledupPage6MandetoryFields.ItemSpacingHorizontal = 10;
            uOptFilledupPage6MandetoryFields.Location = new System.Drawing.Point(303, 111);
            uOptFilledupPage6MandetoryFields.Name = "uOptFilledupPage6MandetoryFields";
            uOptFilledupPage6MandetoryFields.Size = new System.Drawing.Size(90, 17);
            uOptFilledupPage6MandetoryFields.TabIndex = 78;

         

            uOptFilledupPage2MandetoryFields.BorderStyle = UIElementBorderStyle.None;
            uOptFilledupPage2MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            new Infragistics.Win.ValueListItem("Yes", "Yes"),
            new Infragistics.Win.ValueListItem("No", "No")});
            uOptFilledupPage2MandetoryFields.ItemSpacingHorizontal = 10;
            uOptFilledupPage2MandetoryFields.Location = new System.Drawing.Point(303, 45);
            uOptFilledupPage2MandetoryFields.Name = "uOptFilledupPage2MandetoryFields";
            uOptFilledupPage2MandetoryFields.Size = new System.Drawing.Size(90, 17);
            uOptFilledupPage2MandetoryFields.TabIndex = 78;

      

            uOptAddressProofTalliesWIthPAN.BorderStyle = UIElementBorderStyle.None;
            uOptAddressProofTalliesWIthPAN.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            new Infragistics.Win.ValueListItem("Yes", "Yes"),
            new Infragistics.Win.ValueListItem("No", "No")});
            uOptAddressProofTalliesWIthPAN.ItemSpacingHorizontal = 10;
            uOptAddressProofTalliesWIthPAN.Location = new System.Drawing.Point(748, 96);
            uOptAddressProofTalliesWIthPAN.Name = "uOptAddressProofTalliesWIthPAN";
            uOptAddressProofTalliesWIthPAN.Size = new System.Drawing.Size(90, 17);
            uOptAddressProofTalliesWIthPAN.TabIndex = 78;

          

            uOptFilledupPage4MandetoryFields.BorderStyle = UIElementBorderStyle.None;
            uOptFilledupPage4MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            new Infragistics.Win.ValueListItem("Yes", "Yes"),
            new Infragistics.Win.ValueListItem("No", "No")});
            uOptFilledupPage4MandetoryFields.ItemSpacingHorizontal = 10;
            uOptFilledupPage4MandetoryFields.Location = new System.Drawing.Point(303, 89);
            uOptFilledupPage4MandetoryFields.Name = "uOptFilledupPage4MandetoryFields";
            uOptFilledupPage4MandetoryFields.Size = new System.Drawing.Size(90, 17);
            uOptFilledupPage4MandetoryFields.TabIndex = 78;

       

            uOptFilledupPage1MandetoryFields.BorderStyle = UIElementBorderStyle.None;
            uOptFilledupPage1MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            new Infragistics.Win.ValueListItem("Yes", "Yes"),
            new Infragistics.Win.ValueListItem("No", "No")});
            uOptFilledupPage1MandetoryFields.ItemSpacingHorizontal = 10;
            uOptFilledupPage1MandetoryFields.Location = new System.Drawing.Point(303, 23);
            uOptFilledupPage1MandetoryFields.Name = "uOptFilledupPage1MandetoryFields";
            uOptFilledupPage1MandetoryFields.Size = new System.Drawing.Size(90, 17);
            uOptFilledupPage1MandetoryFields.TabIndex = 78;

       

            uOptAddressProofTalliesWithIDProof.BorderStyle = UIElementBorderStyle.None;
            uOptAddressProofTalliesWithIDProof.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            new Infragistics.Win.ValueListItem("Yes", "Yes"),
            new Infragistics.Win.ValueListItem("No", "No")});
            uOptAddressProofTalliesWithIDProof.ItemSpacingHorizontal = 10;
            uOptAddressProofTalliesWithIDProof.Location = new System.Drawing.Point(748, 74);
            uOptAddressProofTalliesWithIDProof.Name = "uOptAddressProofTalliesWithIDProof";
            uOptAddressProofTalliesWithIDProof.Size = new System.Drawing.Size(90, 17);
            uOptAddressProofTalliesWithIDProof.TabIndex = 78;
     

            uOptPANTalliesWithIDProof.BorderStyle = UIElementBorderStyle.None;
            uOptPANTalliesWithIDProof.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            new Infragistics.Win.ValueListItem("Yes", "Yes"),
            new Infragistics.Win.ValueListItem("No", "No")});
            uOptPANTalliesWithIDProof.ItemSpacingHorizontal = 10;
            uOptPANTalliesWithIDProof.Location = new System.Drawing.Point(748, 204);
            uOptPANTalliesWithIDProof.Name = "uOptPANTalliesWithIDProof";
            uOptPANTalliesWithIDProof.Size = new System.Drawing.Size(90, 17);
            uOptPANTalliesWithIDProof.TabIndex = 78;

         

            uOptGSTCertificateTalliesWithIDProof.BorderStyle = UIElementBorderStyle.None;
            uOptGSTCertificateTalliesWithIDProof.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            new Infragistics.Win.ValueListItem("Yes", "Yes"),
            new Infragistics.Win.ValueListItem("No", "No")});
            uOptGSTCertificateTalliesWithIDProof.ItemSpacingHorizontal = 10;
            uOptGSTCertificateTalliesWithIDProof.Location = new System.Drawing.Point(748, 311);
            uOptGSTCertificateTalliesWithIDProof.Name = "uOptGSTCertificateTalliesWithIDProof";
            uOptGSTCertificateTalliesWithIDProof.Size = new System.Drawing.Size(90, 17);
            uOptGSTCertificateTalliesWithIDProof.TabIndex = 78;
        

            uOptIDProofSignedAndStamped.BorderStyle = UIElementBorderStyle.None;
            uOptIDProofSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            new Infragistics.Win.ValueListItem("Yes", "Yes"),
            new Infragistics.Win.ValueListItem("No", "No")});
            uOptIDProofSignedAndStamped.ItemSpacingHorizontal = 10;
            uOptIDProofSignedAndStamped.Location = new System.Drawing.Point(307, 287);
            uOptIDProofSignedAndStamped.Name = "uOptIDProofSignedAndStamped";
            uOptIDProofSignedAndStamped.Size = new System.Drawing.Size(90, 17);
            uOptIDProofSignedAndStamped.TabIndex = 78;
        

            uOptIDProofTalliesWIthPAN.BorderStyle = UIElementBorderStyle.None;
            uOptIDProofTalliesWIthPAN.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            new Infragistics.Win.ValueListItem("Yes", "Yes"),
            new Infragistics.Win.ValueListItem("No", "No")});
            uOptIDProofTalliesWIthPAN.ItemSpacingHorizontal = 10;
            uOptIDProofTalliesWIthPAN.Location = new System.Drawing.Point(307, 262);
            uOptIDProofTalliesWIthPAN.Name = "uOptIDProofTalliesWIthPAN";
            uOptIDProofTalliesWIthPAN.Size = new System.Drawing.Size(90, 17);
            uOptIDProofTalliesWIthPAN.TabIndex = 78;
        

            uOptAddressProofType.BorderStyle = UIElementBorderStyle.None;
            uOptAddressProofType.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            new Infragistics.Win.ValueListItem("Aadhar Card", "Aadhar Card"),
            new Infragistics.Win.ValueListItem("Passport", "Passport")});
            uOptAddressProofType.ItemSpacingHorizontal = 10;
            uOptAddressProofType.Location = new System.Drawing.Point(605, 24);
            uOptAddressProofType.Name = "uOptAddressProofType";
            uOptAddressProofType.Size = new System.Drawing.Size(178, 17);
            uOptAddressProofType.TabIndex = 78;

     

            uOptIDProofType.BorderStyle = UIElementBorderStyle.None;
            uOptIDProofType.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            new Infragistics.Win.ValueListItem("Aadhar Card", "Aadhar Card"),
            new Infragistics.Win.ValueListItem("Passport", "Passport"),
            new Infragistics.Win.ValueListItem("Driving License", "Driving License")});
            uOptIDProofType.ItemSpacingHorizontal = 10;
            uOptIDProofType.Location = new System.Drawing.Point(83, 211);
            uOptIDProofType.Name = "uOptIDProofType";
            uOptIDProofType.Size = new System.Drawing.Size(284, 17);
            uOptIDProofType.TabIndex = 78;

           

            ultraLabel171.AutoSize = true;
            ultraLabel171.Location = new System.Drawing.Point(7, 134);
            ultraLabel171.Name = "ultraLabel171";
            ultraLabel171.Size = new System.Drawing.Size(249, 16);
            ultraLabel171.TabIndex = 0;
            ultraLabel171.Text = "Signature of representative added on Page 1";

  
            ultraLabel168.AutoSize = true;
            ultraLabel168.Location = new System.Drawing.Point(7, 68);
            ultraLabel168.Name = "ultraLabel168";
            ultraLabel168.Size = new System.Drawing.Size(211, 16);
            ultraLabel168.TabIndex = 0;
            ultraLabel168.Text = "2 Mandatory ﬁelds on Page 3 ﬁlled up";
      

            ultraLabel118.AutoSize = true;
            ultraLabel118.Location = new System.Drawing.Point(437, 119);
            ultraLabel118.Name = "ultraLabel118";
            ultraLabel118.Size = new System.Drawing.Size(116, 16);
            ultraLabel118.TabIndex = 0;
            ultraLabel118.Text = "Signed and stamped";
           
            ultraLabel123.AutoSize = true;
            ultraLabel123.Location = new System.Drawing.Point(438, 229);
            ultraLabel123.Name = "ultraLabel123";
            ultraLabel123.Size = new System.Drawing.Size(116, 16);
            ultraLabel123.TabIndex = 0;
            ultraLabel123.Text = "Signed and stamped";
      

            ultraLabel130.AutoSize = true;
            ultraLabel130.Location = new System.Drawing.Point(436, 335);
            ultraLabel130.Name = "ultraLabel130";
            ultraLabel130.Size = new System.Drawing.Size(116, 16);
            ultraLabel130.TabIndex = 0;
            ultraLabel130.Text = "Signed and stamped";
         

            ultraLabel113.AutoSize = true;
            ultraLabel113.Location = new System.Drawing.Point(23, 287);
            ultraLabel113.Name = "ultraLabel113";
            ultraLabel113.Size = new System.Drawing.Size(116, 16);
            ultraLabel113.TabIndex = 0;
            ultraLabel113.Text = "Signed and stamped";
     

            ultraLabel122.AutoSize = true;
            ultraLabel122.Location = new System.Drawing.Point(438, 180);
            ultraLabel122.Name = "ultraLabel122";
            ultraLabel122.Size = new System.Drawing.Size(42, 16);
            ultraLabel122.TabIndex = 0;
            ultraLabel122.Text = "Upload";
         

            ultraLabel117.AutoSize = true;
            ultraLabel117.Location = new System.Drawing.Point(437, 48);
            ultraLabel117.Name = "ultraLabel117";
            ultraLabel117.Size = new System.Drawing.Size(42, 16);
            ultraLabel117.TabIndex = 0;
            ultraLabel117.Text = "Upload";
          

            ultraLabel179.AutoSize = true;
            ultraLabel179.Location = new System.Drawing.Point(23, 346);
            ultraLabel179.Name = "ultraLabel179";
            ultraLabel179.Size = new System.Drawing.Size(42, 16);
            ultraLabel179.TabIndex = 0;
            ultraLabel179.Text = "Upload";
          

            ultraLabel129.AutoSize = true;
            ultraLabel129.Location = new System.Drawing.Point(437, 286);
            ultraLabel129.Name = "ultraLabel129";
            ultraLabel129.Size = new System.Drawing.Size(42, 16);
            ultraLabel129.TabIndex = 0;
            ultraLabel129.Text = "Upload";
    

            ultraLabel114.AutoSize = true;
            ultraLabel114.Location = new System.Drawing.Point(23, 235);
            ultraLabel114.Name = "ultraLabel114";
            ultraLabel114.Size = new System.Drawing.Size(42, 16);
            ultraLabel114.TabIndex = 0;
            ultraLabel114.Text = "Upload";
          

            ultraLabel170.AutoSize = true;
            ultraLabel170.Location = new System.Drawing.Point(7, 112);
            ultraLabel170.Name = "ultraLabel170";
            ultraLabel170.Size = new System.Drawing.Size(211, 16);
            ultraLabel170.TabIndex = 0;
            ultraLabel170.Text = "4 Mandatory ﬁelds on Page 6 ﬁlled up";
      

            ultraLabel167.AutoSize = true;
            ultraLabel167.Location = new System.Drawing.Point(7, 46);
            ultraLabel167.Name = "ultraLabel167";
            ultraLabel167.Size = new System.Drawing.Size(211, 16);
            ultraLabel167.TabIndex = 0;
            ultraLabel167.Text = "4 Mandatory ﬁelds on Page 2 ﬁlled up";
          
            ultraLabel119.AutoSize = true;
            ultraLabel119.Location = new System.Drawing.Point(437, 97);
            ultraLabel119.Name = "ultraLabel119";
            ultraLabel119.Size = new System.Drawing.Size(284, 16);
            ultraLabel119.TabIndex = 0;
            ultraLabel119.Text = "Address on address proof tallies with PAN / License";
      

            ultraLabel169.AutoSize = true;
            ultraLabel169.Location = new System.Drawing.Point(7, 90);
            ultraLabel169.Name = "ultraLabel169";
            ultraLabel169.Size = new System.Drawing.Size(211, 16);
            ultraLabel169.TabIndex = 0;
            ultraLabel169.Text = "6 Mandatory ﬁelds on Page 4 ﬁlled up";
          
            ultraLabel166.AutoSize = true;
            ultraLabel166.Location = new System.Drawing.Point(7, 24);
            ultraLabel166.Name = "ultraLabel166";
            ultraLabel166.Size = new System.Drawing.Size(217, 16);
            ultraLabel166.TabIndex = 0;
            ultraLabel166.Text = "14 Mandatory ﬁelds on Page 1 ﬁlled up";
          
            ultraLabel116.AutoSize = true;
            ultraLabel116.Location = new System.Drawing.Point(437, 75);
            ultraLabel116.Name = "ultraLabel116";
            ultraLabel116.Size = new System.Drawing.Size(243, 16);
            ultraLabel116.TabIndex = 0;
            ultraLabel116.Text = "Name on address proof tallies with ID Proof";
            
            ultraLabel121.AutoSize = true;
            ultraLabel121.Location = new System.Drawing.Point(438, 205);
            ultraLabel121.Name = "ultraLabel121";
            ultraLabel121.Size = new System.Drawing.Size(191, 16);
            ultraLabel121.TabIndex = 0;
            ultraLabel121.Text = "Name on PAN tallies with ID proof";
          

            ultraLabel128.AutoSize = true;
            ultraLabel128.Location = new System.Drawing.Point(436, 311);
            ultraLabel128.Name = "ultraLabel128";
            ultraLabel128.Size = new System.Drawing.Size(223, 16);
            ultraLabel128.TabIndex = 0;
            ultraLabel128.Text = "Name on Certiﬁcate tallies with ID Proof";
      
            ultraLabel112.AutoSize = true;
            ultraLabel112.Location = new System.Drawing.Point(23, 263);
            ultraLabel112.Name = "ultraLabel112";
            ultraLabel112.Size = new System.Drawing.Size(191, 16);
            ultraLabel112.TabIndex = 0;
            ultraLabel112.Text = "Name on ID proof tallies with PAN";
         

            ultraLabel115.AutoSize = true;
            ultraLabel115.Location = new System.Drawing.Point(420, 24);
            ultraLabel115.Name = "ultraLabel115";
            ultraLabel115.Size = new System.Drawing.Size(164, 16);
            ultraLabel115.TabIndex = 0;
            ultraLabel115.Text = "Signed copy of Address Proof";
          

            ultraLabel120.AutoSize = true;
            ultraLabel120.Location = new System.Drawing.Point(420, 156);
            ultraLabel120.Name = "ultraLabel120";
            ultraLabel120.Size = new System.Drawing.Size(111, 16);
            ultraLabel120.TabIndex = 0;
            ultraLabel120.Text = "Signed copy of PAN";

            ultraLabel178.AutoSize = true;
            ultraLabel178.Location = new System.Drawing.Point(6, 320);
            ultraLabel178.Name = "ultraLabel178";
            ultraLabel178.Size = new System.Drawing.Size(131, 16);
            ultraLabel178.TabIndex = 0;
            ultraLabel178.Text = "Renewal Seeds License";
            
            ultraLabel127.AutoSize = true;
            ultraLabel127.Location = new System.Drawing.Point(419, 263);
            ultraLabel127.Name = "ultraLabel127";
            ultraLabel127.Size = new System.Drawing.Size(248, 16);
            ultraLabel127.TabIndex = 0;
            ultraLabel127.Text = "Signed copy of GST Certiﬁcate (if applicable)";
      

            ultraLabel111.AutoSize = true;
            ultraLabel111.Location = new System.Drawing.Point(6, 211);
            ultraLabel111.Name = "ultraLabel111";
            ultraLabel111.Size = new System.Drawing.Size(50, 16);
            ultraLabel111.TabIndex = 0;
            ultraLabel111.Text = "ID Proof";

            ultraLabel110.Appearance.TextHAlignAsString = "Center";
            ultraLabel110.Dock = System.Windows.Forms.DockStyle.Top;
            ultraLabel110.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            ultraLabel110.Location = new System.Drawing.Point(0, 0);
            ultraLabel110.Name = "ultraLabel110";
            ultraLabel110.Size = new System.Drawing.Size(1012, 20);
            ultraLabel110.TabIndex = 4;
            ultraLabel110.Text = "For Internal Use";

            ultraTabPageControl11.Controls.Add(ultraGroupBox19);
            ultraTabPageControl11.Location = new System.Drawing.Point(0, 0);
            ultraTabPageControl11.Name = "ultraTabPageControl11";
            ultraTabPageControl11.Size = new System.Drawing.Size(1012, 469);


            ultraGroupBox19.Controls.Add(uTxtRequesterJustification);
            ultraGroupBox19.Controls.Add(ultraLabel184);

            ultraGroupBox19.Controls.Add(uTxtFullFormFile);
            ultraGroupBox19.Controls.Add(ultraLabel183);
            ultraGroupBox19.Controls.Add(ultraLabel176);
            ultraGroupBox19.Controls.Add(uTxtBankNameOfBlankCheque);
            ultraGroupBox19.Controls.Add(ultraLabel182);
            ultraGroupBox19.Controls.Add(ultraLabel172);

            ultraGroupBox19.Controls.Add(uTxtSeedLicenseFile);


            ultraGroupBox19.Controls.Add(uOptSeedLicenseSignedAndStamped);
            ultraGroupBox19.Controls.Add(uOptSeedLicenseRenewalAppCollected);
            ultraGroupBox19.Controls.Add(uOptIsSeedLicenseValidFromDate);
            ultraGroupBox19.Controls.Add(uOptSeedLicenseTalliesWithIDProof);

            ultraGroupBox19.Controls.Add(ultraLabel138);
            ultraGroupBox19.Controls.Add(ultraLabel136);
            ultraGroupBox19.Controls.Add(ultraLabel135);
            ultraGroupBox19.Controls.Add(ultraLabel137);
            ultraGroupBox19.Controls.Add(ultraLabel134);
            ultraGroupBox19.Controls.Add(ultraLabel133);


            ultraGroupBox19.Controls.Add(uTxtRequiredCreditLimit);
            ultraGroupBox19.Controls.Add(uTxtNearestDistributorsDistance);
            ultraGroupBox19.Controls.Add(uTxtProposedBusinessVolume);
            ultraGroupBox19.Controls.Add(uTxtNearestDistributorsName);
            ultraGroupBox19.Controls.Add(uTxtSecurityDepositeAmount);

            ultraGroupBox19.Controls.Add(ultraLabel132);
            ultraGroupBox19.Controls.Add(ultraLabel151);
            ultraGroupBox19.Controls.Add(ultraLabel160);

        }
    }
}
