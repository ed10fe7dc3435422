/*
 * Lays out one checklist panel: Yes/No option sets, labels, separator lines, and read-only file
 * fields with Browse and Remove buttons.
 */
using System.Data.SqlClient;
using Infragistics.Win.UltraWinGrid;
using SS.ServerData;
using Infragistics.Win.UltraWinEditors;
using Infragistics.Win;
using System.Windows.Forms;
using System.Drawing;
using Infragistics.Win.Misc;
using Newtonsoft.Json;

namespace CMS
{
    public partial class ManageDistributorshipEditorForm : BaseForm
    {
        /// <summary>
        /// All five file fields share one click handler and carry different Tag keys, such as "PAN"
        /// and "ID_PROOF".
        /// </summary>
        private void InitializeComponentPart8()
        {
            #region Infragistics Appearances

            ValueListItem ye = new ValueListItem();
            ValueListItem yf = new ValueListItem();
            ValueListItem yg = new ValueListItem();
            ValueListItem yh = new ValueListItem();
            EditorButton yi = new EditorButton("Browse");
            Infragistics.Win.Appearance yj = new Infragistics.Win.Appearance();
            EditorButton yk = new EditorButton("Remove");
            Infragistics.Win.Appearance yl = new Infragistics.Win.Appearance();
            EditorButton ym = new EditorButton("Browse");
            Infragistics.Win.Appearance yn = new Infragistics.Win.Appearance();
            EditorButton yo = new EditorButton("Remove");
            Infragistics.Win.Appearance yp = new Infragistics.Win.Appearance();
            EditorButton yq = new EditorButton("Browse");
            Infragistics.Win.Appearance yr = new Infragistics.Win.Appearance();
            EditorButton ys = new EditorButton("Remove");
            Infragistics.Win.Appearance yt = new Infragistics.Win.Appearance();
            EditorButton yu = new EditorButton("Browse");
            Infragistics.Win.Appearance yv = new Infragistics.Win.Appearance();
            EditorButton yw = new EditorButton("Remove");
            Infragistics.Win.Appearance yx = new Infragistics.Win.Appearance();
            EditorButton yy = new EditorButton("Browse");
            Infragistics.Win.Appearance yz = new Infragistics.Win.Appearance();
            EditorButton za = new EditorButton("Remove");
            Infragistics.Win.Appearance zb = new Infragistics.Win.Appearance();
            ValueListItem zc = new ValueListItem();
            ValueListItem zd = new ValueListItem();
            ValueListItem ze = new ValueListItem();
            ValueListItem zf = new ValueListItem();
            ValueListItem zg = new ValueListItem();
            ValueListItem zh = new ValueListItem();
            ValueListItem zi = new ValueListItem();
            ValueListItem zj = new ValueListItem();
            ValueListItem zk = new ValueListItem();
            ValueListItem zl = new ValueListItem();
            ValueListItem zm = new ValueListItem();
            ValueListItem zn = new ValueListItem();
            ValueListItem zo = new ValueListItem();
            ValueListItem zp = new ValueListItem();
            ValueListItem zq = new ValueListItem();
            ValueListItem zr = new ValueListItem();
            ValueListItem zs = new ValueListItem();
            ValueListItem zt = new ValueListItem();
            ValueListItem zu = new ValueListItem();
            ValueListItem zv = new ValueListItem();
            ValueListItem zw = new ValueListItem();
            ValueListItem zx = new ValueListItem();
            ValueListItem zy = new ValueListItem();
            ValueListItem zz = new ValueListItem();
            ValueListItem aaa = new ValueListItem();
            ValueListItem aab = new ValueListItem();
            ValueListItem aac = new ValueListItem();
            ValueListItem aad = new ValueListItem();
            ValueListItem aae = new ValueListItem();
            ValueListItem aaf = new ValueListItem();
            ValueListItem aag = new ValueListItem();
            ValueListItem aah = new ValueListItem();
            ValueListItem aai = new ValueListItem();
            ValueListItem aaj = new ValueListItem();
            ValueListItem aak = new ValueListItem();
            Infragistics.Win.Appearance aal = new Infragistics.Win.Appearance();

            #endregion Infragistics Appearances

            #region Position the control (ultraGroupBox18 - container_ultraGroupBox)

            // Set the location of the control in the parent container
            this.ultraGroupBox18.Controls.Add(this.uOptRepresentativeSignatureOnPage6);
            this.ultraGroupBox18.Controls.Add(this.uOptRepresentativePhotographOnPage1);
            this.ultraGroupBox18.Controls.Add(this.ultraLabel124);
            this.ultraGroupBox18.Controls.Add(this.ultraLabel173);
            this.ultraGroupBox18.Controls.Add(this.ultraLabel144);
            this.ultraGroupBox18.Controls.Add(this.ultraLabel126);
            this.ultraGroupBox18.Controls.Add(this.ultraLabel125);
            this.ultraGroupBox18.Controls.Add(this.ultraLabel131);
            this.ultraGroupBox18.Controls.Add(this.uTxtPANFile);
            this.ultraGroupBox18.Controls.Add(this.uTxtAddressProofFile);
            this.ultraGroupBox18.Controls.Add(this.uTxtGSTCertificateFile);
            this.ultraGroupBox18.Controls.Add(this.uTxtSeedsLicenseRenewalFile);
            this.ultraGroupBox18.Controls.Add(this.uTxtIDProofFile);
            this.ultraGroupBox18.Controls.Add(this.uOptPANSignedAndStamped);
            this.ultraGroupBox18.Controls.Add(this.uOptGSTCertificateSignedAndStamped);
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

            #endregion Position the control (ultraGroupBox18 - container_ultraGroupBox)

            #region Position and define options (ultraLabel177 - ultraLabel)

            //
            // ultraLabel177
            //
            this.ultraLabel177.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ultraLabel177.Location = new System.Drawing.Point(7, 309);
            this.ultraLabel177.Name = "ultraLabel177";
            this.ultraLabel177.Size = new System.Drawing.Size(399, 2);
            this.ultraLabel177.TabIndex = 87;

            #endregion Position and define options (ultraLabel177 - ultraLabel)

            #region Position and define options (uOptRepresentativeSignatureOnPage6 - ultraOptionSet_Ordinary)

            //
            // uOptRepresentativeSignatureOnPage6
            //
            this.uOptRepresentativeSignatureOnPage6.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            ye.DataValue = "Yes";
            ye.DisplayText = "Yes";
            yf.DataValue = "No";
            yf.DisplayText = "No";
            this.uOptRepresentativeSignatureOnPage6.Items.AddRange(new Infragistics.Win.ValueListItem[] {
                ye,
                yf});
            this.uOptRepresentativeSignatureOnPage6.ItemSpacingHorizontal = 10;
            this.uOptRepresentativeSignatureOnPage6.Location = new System.Drawing.Point(303, 176);
            this.uOptRepresentativeSignatureOnPage6.Name = "uOptRepresentativeSignatureOnPage6";
            this.uOptRepresentativeSignatureOnPage6.Size = new System.Drawing.Size(90, 17);
            this.uOptRepresentativeSignatureOnPage6.TabIndex = 85;

            #endregion Position and define options (uOptRepresentativeSignatureOnPage6 - ultraOptionSet_Ordinary)

            #region Position and define options (uOptRepresentativePhotographOnPage1 - ultraOptionSet_Ordinary)

            //
            // uOptRepresentativePhotographOnPage1
            //
            this.uOptRepresentativePhotographOnPage1.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            yg.DataValue = "Yes";
            yg.DisplayText = "Yes";
            yh.DataValue = "No";
            yh.DisplayText = "No";
            this.uOptRepresentativePhotographOnPage1.Items.AddRange(new Infragistics.Win.ValueListItem[] {
                yg,
                yh});
            this.uOptRepresentativePhotographOnPage1.ItemSpacingHorizontal = 10;
            this.uOptRepresentativePhotographOnPage1.Location = new System.Drawing.Point(303, 153);
            this.uOptRepresentativePhotographOnPage1.Name = "uOptRepresentativePhotographOnPage1";
            this.uOptRepresentativePhotographOnPage1.Size = new System.Drawing.Size(90, 17);
            this.uOptRepresentativePhotographOnPage1.TabIndex = 86;

            #endregion Position and define options (uOptRepresentativePhotographOnPage1 - ultraOptionSet_Ordinary)

            #region Position and define options (ultraLabel124 - ultraLabel)

            //
            // ultraLabel124
            //
            this.ultraLabel124.AutoSize = true;
            this.ultraLabel124.Location = new System.Drawing.Point(7, 176);
            this.ultraLabel124.Name = "ultraLabel124";
            this.ultraLabel124.Size = new System.Drawing.Size(249, 16);
            this.ultraLabel124.TabIndex = 83;
            this.ultraLabel124.Text = "Signature of representative added on Page 6";

            #endregion Position and define options (ultraLabel124 - ultraLabel)

            #region Position and define options (ultraLabel173 - ultraLabel)

            //
            // ultraLabel173
            //
            this.ultraLabel173.AutoSize = true;
            this.ultraLabel173.Location = new System.Drawing.Point(7, 154);
            this.ultraLabel173.Name = "ultraLabel173";
            this.ultraLabel173.Size = new System.Drawing.Size(262, 16);
            this.ultraLabel173.TabIndex = 84;
            this.ultraLabel173.Text = "Photograph of representative afﬁxed on Page 1";

            #endregion Position and define options (ultraLabel173 - ultraLabel)

            #region Position and define options (ultraLabel144 - ultraLabel)

            //
            // ultraLabel144
            //
            this.ultraLabel144.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ultraLabel144.Location = new System.Drawing.Point(419, 148);
            this.ultraLabel144.Name = "ultraLabel144";
            this.ultraLabel144.Size = new System.Drawing.Size(435, 2);
            this.ultraLabel144.TabIndex = 82;

            #endregion Position and define options (ultraLabel144 - ultraLabel)

            #region Position and define options (ultraLabel126 - ultraLabel)

            //
            // ultraLabel126
            //
            this.ultraLabel126.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ultraLabel126.Location = new System.Drawing.Point(412, 22);
            this.ultraLabel126.Name = "ultraLabel126";
            this.ultraLabel126.Size = new System.Drawing.Size(2, 350);
            this.ultraLabel126.TabIndex = 81;

            #endregion Position and define options (ultraLabel126 - ultraLabel)

            #region Position and define options (ultraLabel125 - ultraLabel)

            //
            // ultraLabel125
            //
            this.ultraLabel125.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ultraLabel125.Location = new System.Drawing.Point(7, 201);
            this.ultraLabel125.Name = "ultraLabel125";
            this.ultraLabel125.Size = new System.Drawing.Size(399, 2);
            this.ultraLabel125.TabIndex = 80;

            #endregion Position and define options (ultraLabel125 - ultraLabel)

            #region Position and define options (ultraLabel131 - ultraLabel)

            //
            // ultraLabel131
            //
            this.ultraLabel131.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ultraLabel131.Location = new System.Drawing.Point(419, 255);
            this.ultraLabel131.Name = "ultraLabel131";
            this.ultraLabel131.Size = new System.Drawing.Size(435, 2);
            this.ultraLabel131.TabIndex = 80;

            #endregion Position and define options (ultraLabel131 - ultraLabel)

            #region Position and define options (uTxtPANFile - ultraTextEditor)

            //
            // uTxtPANFile
            //
            yi.Appearance = yj;
            yi.Key = "Browse";
            yj.Image = global::CMS.Properties.Resources.open_folder;
            yk.Appearance = yl;
            yk.Key = "Remove";
            yl.Image = global::CMS.Properties.Resources.Reject;
            this.uTxtPANFile.ButtonsRight.Add(yi);
            this.uTxtPANFile.ButtonsRight.Add(yk);
            this.uTxtPANFile.Location = new System.Drawing.Point(488, 176);
            this.uTxtPANFile.Name = "uTxtPANFile";
            this.uTxtPANFile.ReadOnly = true;
            this.uTxtPANFile.Size = new System.Drawing.Size(295, 23);
            this.uTxtPANFile.TabIndex = 79;
            this.uTxtPANFile.Tag = "PAN";
            this.uTxtPANFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);

            #endregion Position and define options (uTxtPANFile - ultraTextEditor)

            #region Position and define options (uTxtAddressProofFile - ultraTextEditor)

            //
            // uTxtAddressProofFile
            //
            ym.Appearance = yn;
            ym.Key = "Browse";
            yn.Image = global::CMS.Properties.Resources.open_folder;
            yo.Appearance = yp;
            yo.Key = "Remove";
            yp.Image = global::CMS.Properties.Resources.Reject;
            this.uTxtAddressProofFile.ButtonsRight.Add(ym);
            this.uTxtAddressProofFile.ButtonsRight.Add(yo);
            this.uTxtAddressProofFile.Location = new System.Drawing.Point(487, 44);
            this.uTxtAddressProofFile.Name = "uTxtAddressProofFile";
            this.uTxtAddressProofFile.ReadOnly = true;
            this.uTxtAddressProofFile.Size = new System.Drawing.Size(295, 23);
            this.uTxtAddressProofFile.TabIndex = 79;
            this.uTxtAddressProofFile.Tag = "ADDRESS_PROOF";
            this.uTxtAddressProofFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);

            #endregion Position and define options (uTxtAddressProofFile - ultraTextEditor)

            #region Position and define options (uTxtGSTCertificateFile - ultraTextEditor)

            //
            // uTxtGSTCertificateFile
            //
            yq.Appearance = yr;
            yq.Key = "Browse";
            yr.Image = global::CMS.Properties.Resources.open_folder;
            ys.Appearance = yt;
            ys.Key = "Remove";
            yt.Image = global::CMS.Properties.Resources.Reject;
            this.uTxtGSTCertificateFile.ButtonsRight.Add(yq);
            this.uTxtGSTCertificateFile.ButtonsRight.Add(ys);
            this.uTxtGSTCertificateFile.Location = new System.Drawing.Point(485, 283);
            this.uTxtGSTCertificateFile.Name = "uTxtGSTCertificateFile";
            this.uTxtGSTCertificateFile.ReadOnly = true;
            this.uTxtGSTCertificateFile.Size = new System.Drawing.Size(295, 23);
            this.uTxtGSTCertificateFile.TabIndex = 79;
            this.uTxtGSTCertificateFile.Tag = "GST_CERTIFICATE";
            this.uTxtGSTCertificateFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);

            #endregion Position and define options (uTxtGSTCertificateFile - ultraTextEditor)

            #region Position and define options (uTxtSeedsLicenseRenewalFile - ultraTextEditor)

            //
            // uTxtSeedsLicenseRenewalFile
            //
            yu.Appearance = yv;
            yu.Key = "Browse";
            yv.Image = global::CMS.Properties.Resources.open_folder;
            yw.Appearance = yx;
            yw.Key = "Remove";
            yx.Image = global::CMS.Properties.Resources.Reject;
            this.uTxtSeedsLicenseRenewalFile.ButtonsRight.Add(yu);
            this.uTxtSeedsLicenseRenewalFile.ButtonsRight.Add(yw);
            this.uTxtSeedsLicenseRenewalFile.Location = new System.Drawing.Point(72, 342);
            this.uTxtSeedsLicenseRenewalFile.Name = "uTxtSeedsLicenseRenewalFile";
            this.uTxtSeedsLicenseRenewalFile.ReadOnly = true;
            this.uTxtSeedsLicenseRenewalFile.Size = new System.Drawing.Size(295, 23);
            this.uTxtSeedsLicenseRenewalFile.TabIndex = 79;
            this.uTxtSeedsLicenseRenewalFile.Tag = "SEEDS_LICENSE_RENEWAL";
            this.uTxtSeedsLicenseRenewalFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);

            #endregion Position and define options (uTxtSeedsLicenseRenewalFile - ultraTextEditor)

            #region Position and define options (uTxtIDProofFile - ultraTextEditor)

            //
            // uTxtIDProofFile
            //
            yy.Appearance = yz;
            yy.Key = "Browse";
            yz.Image = global::CMS.Properties.Resources.open_folder;
            za.Appearance = zb;
            za.Key = "Remove";
            zb.Image = global::CMS.Properties.Resources.Reject;
            this.uTxtIDProofFile.ButtonsRight.Add(yy);
            this.uTxtIDProofFile.ButtonsRight.Add(za);
            this.uTxtIDProofFile.Location = new System.Drawing.Point(72, 231);
            this.uTxtIDProofFile.Name = "uTxtIDProofFile";
            this.uTxtIDProofFile.ReadOnly = true;
            this.uTxtIDProofFile.Size = new System.Drawing.Size(295, 23);
            this.uTxtIDProofFile.TabIndex = 79;
            this.uTxtIDProofFile.Tag = "ID_PROOF";
            this.uTxtIDProofFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);

            #endregion Position and define options (uTxtIDProofFile - ultraTextEditor)

            #region Position and define options (uOptPANSignedAndStamped - ultraOptionSet_Ordinary)

            //
            // uOptPANSignedAndStamped
            //
            this.uOptPANSignedAndStamped.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            zc.DataValue = "Yes";
            zc.DisplayText = "Yes";
            zd.DataValue = "No";
            zd.DisplayText = "No";
            this.uOptPANSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
                zc,
                zd});
            this.uOptPANSignedAndStamped.ItemSpacingHorizontal = 10;
            this.uOptPANSignedAndStamped.Location = new System.Drawing.Point(748, 229);
            this.uOptPANSignedAndStamped.Name = "uOptPANSignedAndStamped";
            this.uOptPANSignedAndStamped.Size = new System.Drawing.Size(90, 17);
            this.uOptPANSignedAndStamped.TabIndex = 78;

            #endregion Position and define options (uOptPANSignedAndStamped - ultraOptionSet_Ordinary)

            #region Position and define options (uOptGSTCertificateSignedAndStamped - ultraOptionSet_Ordinary)

            //
            // uOptGSTCertificateSignedAndStamped
            //
            this.uOptGSTCertificateSignedAndStamped.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            ze.DataValue = "Yes";
            ze.DisplayText = "Yes";
            zf.DataValue = "No";
            zf.DisplayText = "No";
            this.uOptGSTCertificateSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
                ze,
                zf});
            this.uOptGSTCertificateSignedAndStamped.ItemSpacingHorizontal = 10;
            this.uOptGSTCertificateSignedAndStamped.Location = new System.Drawing.Point(748, 336);
            this.uOptGSTCertificateSignedAndStamped.Name = "uOptGSTCertificateSignedAndStamped";
            this.uOptGSTCertificateSignedAndStamped.Size = new System.Drawing.Size(90, 17);
            this.uOptGSTCertificateSignedAndStamped.TabIndex = 78;

            #endregion Position and define options (uOptGSTCertificateSignedAndStamped - ultraOptionSet_Ordinary)

            #region Position and define options (uOptRepresentativeSignatureOnPage1 - ultraOptionSet_Ordinary)

            //
            // uOptRepresentativeSignatureOnPage1
            //
            this.uOptRepresentativeSignatureOnPage1.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            zg.DataValue = "Yes";
            zg.DisplayText = "Yes";
            zh.DataValue = "No";
            zh.DisplayText = "No";
            this.uOptRepresentativeSignatureOnPage1.Items.AddRange(new Infragistics.Win.ValueListItem[] {
                zg,
                zh});
            this.uOptRepresentativeSignatureOnPage1.ItemSpacingHorizontal = 10;
            this.uOptRepresentativeSignatureOnPage1.Location = new System.Drawing.Point(303, 134);
            this.uOptRepresentativeSignatureOnPage1.Name = "uOptRepresentativeSignatureOnPage1";
            this.uOptRepresentativeSignatureOnPage1.Size = new System.Drawing.Size(90, 17);
            this.uOptRepresentativeSignatureOnPage1.TabIndex = 78;

            #endregion Position and define options (uOptRepresentativeSignatureOnPage1 - ultraOptionSet_Ordinary)

            #region Position and define options (uOptFilledupPage3MandetoryFields - ultraOptionSet_Ordinary)

            //
            // uOptFilledupPage3MandetoryFields
            //
            this.uOptFilledupPage3MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            zi.DataValue = "Yes";
            zi.DisplayText = "Yes";
            zj.DataValue = "No";
            zj.DisplayText = "No";
            this.uOptFilledupPage3MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
                zi,
                zj});
            this.uOptFilledupPage3MandetoryFields.ItemSpacingHorizontal = 10;
            this.uOptFilledupPage3MandetoryFields.Location = new System.Drawing.Point(303, 68);
            this.uOptFilledupPage3MandetoryFields.Name = "uOptFilledupPage3MandetoryFields";
            this.uOptFilledupPage3MandetoryFields.Size = new System.Drawing.Size(90, 17);
            this.uOptFilledupPage3MandetoryFields.TabIndex = 78;

            #endregion Position and define options (uOptFilledupPage3MandetoryFields - ultraOptionSet_Ordinary)

            #region Position and define options (uOptAddressProofSignedAndStamped - ultraOptionSet_Ordinary)

            //
            // uOptAddressProofSignedAndStamped
            //
            this.uOptAddressProofSignedAndStamped.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            zk.DataValue = "Yes";
            zk.DisplayText = "Yes";
            zl.DataValue = "No";
            zl.DisplayText = "No";
            this.uOptAddressProofSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
                zk,
                zl});
            this.uOptAddressProofSignedAndStamped.ItemSpacingHorizontal = 10;
            this.uOptAddressProofSignedAndStamped.Location = new System.Drawing.Point(748, 119);
            this.uOptAddressProofSignedAndStamped.Name = "uOptAddressProofSignedAndStamped";
            this.uOptAddressProofSignedAndStamped.Size = new System.Drawing.Size(90, 17);
            this.uOptAddressProofSignedAndStamped.TabIndex = 78;

            #endregion Position and define options (uOptAddressProofSignedAndStamped - ultraOptionSet_Ordinary)

            #region Position and define options (uOptFilledupPage6MandetoryFields - ultraOptionSet_Ordinary)

            //
            // uOptFilledupPage6MandetoryFields
            //
            this.uOptFilledupPage6MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            zm.DataValue = "Yes";
            zm.DisplayText = "Yes";
            zn.DataValue = "No";
            zn.DisplayText = "No";
            this.uOptFilledupPage6MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
                zm,
                zn});
            this.uOptFilledupPage6MandetoryFields.ItemSpacingHorizontal = 10;
            this.uOptFilledupPage6MandetoryFields.Location = new System.Drawing.Point(303, 111);
            this.uOptFilledupPage6MandetoryFields.Name = "uOptFilledupPage6MandetoryFields";
            this.uOptFilledupPage6MandetoryFields.Size = new System.Drawing.Size(90, 17);
            this.uOptFilledupPage6MandetoryFields.TabIndex = 78;

            #endregion Position and define options (uOptFilledupPage6MandetoryFields - ultraOptionSet_Ordinary)

            #region Position and define options (uOptFilledupPage2MandetoryFields - ultraOptionSet_Ordinary)

            //
            // uOptFilledupPage2MandetoryFields
            //
            this.uOptFilledupPage2MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            zo.DataValue = "Yes";
            zo.DisplayText = "Yes";
            zp.DataValue = "No";
            zp.DisplayText = "No";
            this.uOptFilledupPage2MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
                zo,
                zp});
            this.uOptFilledupPage2MandetoryFields.ItemSpacingHorizontal = 10;
            this.uOptFilledupPage2MandetoryFields.Location = new System.Drawing.Point(303, 45);
            this.uOptFilledupPage2MandetoryFields.Name = "uOptFilledupPage2MandetoryFields";
            this.uOptFilledupPage2MandetoryFields.Size = new System.Drawing.Size(90, 17);
            this.uOptFilledupPage2MandetoryFields.TabIndex = 78;

            #endregion Position and define options (uOptFilledupPage2MandetoryFields - ultraOptionSet_Ordinary)

            #region Position and define options (uOptAddressProofTalliesWIthPAN - ultraOptionSet_Ordinary)

            //
            // uOptAddressProofTalliesWIthPAN
            //
            this.uOptAddressProofTalliesWIthPAN.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            zq.DataValue = "Yes";
            zq.DisplayText = "Yes";
            zr.DataValue = "No";
            zr.DisplayText = "No";
            this.uOptAddressProofTalliesWIthPAN.Items.AddRange(new Infragistics.Win.ValueListItem[] {
                zq,
                zr});
            this.uOptAddressProofTalliesWIthPAN.ItemSpacingHorizontal = 10;
            this.uOptAddressProofTalliesWIthPAN.Location = new System.Drawing.Point(748, 96);
            this.uOptAddressProofTalliesWIthPAN.Name = "uOptAddressProofTalliesWIthPAN";
            this.uOptAddressProofTalliesWIthPAN.Size = new System.Drawing.Size(90, 17);
            this.uOptAddressProofTalliesWIthPAN.TabIndex = 78;

            #endregion Position and define options (uOptAddressProofTalliesWIthPAN - ultraOptionSet_Ordinary)

            #region Position and define options (uOptFilledupPage4MandetoryFields - ultraOptionSet_Ordinary)

            //
            // uOptFilledupPage4MandetoryFields
            //
            this.uOptFilledupPage4MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            zs.DataValue = "Yes";
            zs.DisplayText = "Yes";
            zt.DataValue = "No";
            zt.DisplayText = "No";
            this.uOptFilledupPage4MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
                zs,
                zt});
            this.uOptFilledupPage4MandetoryFields.ItemSpacingHorizontal = 10;
            this.uOptFilledupPage4MandetoryFields.Location = new System.Drawing.Point(303, 89);
            this.uOptFilledupPage4MandetoryFields.Name = "uOptFilledupPage4MandetoryFields";
            this.uOptFilledupPage4MandetoryFields.Size = new System.Drawing.Size(90, 17);
            this.uOptFilledupPage4MandetoryFields.TabIndex = 78;

            #endregion Position and define options (uOptFilledupPage4MandetoryFields - ultraOptionSet_Ordinary)

            #region Position and define options (uOptFilledupPage1MandetoryFields - ultraOptionSet_Ordinary)

            //
            // uOptFilledupPage1MandetoryFields
            //
            this.uOptFilledupPage1MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            zu.DataValue = "Yes";
            zu.DisplayText = "Yes";
            zv.DataValue = "No";
            zv.DisplayText = "No";
            this.uOptFilledupPage1MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
                zu,
                zv});
            this.uOptFilledupPage1MandetoryFields.ItemSpacingHorizontal = 10;
            this.uOptFilledupPage1MandetoryFields.Location = new System.Drawing.Point(303, 23);
            this.uOptFilledupPage1MandetoryFields.Name = "uOptFilledupPage1MandetoryFields";
            this.uOptFilledupPage1MandetoryFields.Size = new System.Drawing.Size(90, 17);
            this.uOptFilledupPage1MandetoryFields.TabIndex = 78;

            #endregion Position and define options (uOptFilledupPage1MandetoryFields - ultraOptionSet_Ordinary)

            #region Position and define options (uOptAddressProofTalliesWithIDProof - ultraOptionSet_Ordinary)

            //
            // uOptAddressProofTalliesWithIDProof
            //
            this.uOptAddressProofTalliesWithIDProof.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            zw.DataValue = "Yes";
            zw.DisplayText = "Yes";
            zx.DataValue = "No";
            zx.DisplayText = "No";
            this.uOptAddressProofTalliesWithIDProof.Items.AddRange(new Infragistics.Win.ValueListItem[] {
                zw,
                zx});
            this.uOptAddressProofTalliesWithIDProof.ItemSpacingHorizontal = 10;
            this.uOptAddressProofTalliesWithIDProof.Location = new System.Drawing.Point(748, 74);
            this.uOptAddressProofTalliesWithIDProof.Name = "uOptAddressProofTalliesWithIDProof";
            this.uOptAddressProofTalliesWithIDProof.Size = new System.Drawing.Size(90, 17);
            this.uOptAddressProofTalliesWithIDProof.TabIndex = 78;

            #endregion Position and define options (uOptAddressProofTalliesWithIDProof - ultraOptionSet_Ordinary)

            #region Position and define options (uOptPANTalliesWithIDProof - ultraOptionSet_Ordinary)

            //
            // uOptPANTalliesWithIDProof
            //
            this.uOptPANTalliesWithIDProof.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            zy.DataValue = "Yes";
            zy.DisplayText = "Yes";
            zz.DataValue = "No";
            zz.DisplayText = "No";
            this.uOptPANTalliesWithIDProof.Items.AddRange(new Infragistics.Win.ValueListItem[] {
                zy,
                zz});
            this.uOptPANTalliesWithIDProof.ItemSpacingHorizontal = 10;
            this.uOptPANTalliesWithIDProof.Location = new System.Drawing.Point(748, 204);
            this.uOptPANTalliesWithIDProof.Name = "uOptPANTalliesWithIDProof";
            this.uOptPANTalliesWithIDProof.Size = new System.Drawing.Size(90, 17);
            this.uOptPANTalliesWithIDProof.TabIndex = 78;

            #endregion Position and define options (uOptPANTalliesWithIDProof - ultraOptionSet_Ordinary)

            #region Position and define options (uOptGSTCertificateTalliesWithIDProof - ultraOptionSet_Ordinary)

            //
            // uOptGSTCertificateTalliesWithIDProof
            //
            this.uOptGSTCertificateTalliesWithIDProof.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            aaa.DataValue = "Yes";
            aaa.DisplayText = "Yes";
            aab.DataValue = "No";
            aab.DisplayText = "No";
            this.uOptGSTCertificateTalliesWithIDProof.Items.AddRange(new Infragistics.Win.ValueListItem[] {
                aaa,
                aab});
            this.uOptGSTCertificateTalliesWithIDProof.ItemSpacingHorizontal = 10;
            this.uOptGSTCertificateTalliesWithIDProof.Location = new System.Drawing.Point(748, 311);
            this.uOptGSTCertificateTalliesWithIDProof.Name = "uOptGSTCertificateTalliesWithIDProof";
            this.uOptGSTCertificateTalliesWithIDProof.Size = new System.Drawing.Size(90, 17);
            this.uOptGSTCertificateTalliesWithIDProof.TabIndex = 78;

            #endregion Position and define options (uOptGSTCertificateTalliesWithIDProof - ultraOptionSet_Ordinary)

            #region Position and define options (uOptIDProofSignedAndStamped - ultraOptionSet_Ordinary)

            //
            // uOptIDProofSignedAndStamped
            //
            this.uOptIDProofSignedAndStamped.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            aac.DataValue = "Yes";
            aac.DisplayText = "Yes";
            aad.DataValue = "No";
            aad.DisplayText = "No";
            this.uOptIDProofSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
                aac,
                aad});
            this.uOptIDProofSignedAndStamped.ItemSpacingHorizontal = 10;
            this.uOptIDProofSignedAndStamped.Location = new System.Drawing.Point(307, 287);
            this.uOptIDProofSignedAndStamped.Name = "uOptIDProofSignedAndStamped";
            this.uOptIDProofSignedAndStamped.Size = new System.Drawing.Size(90, 17);
            this.uOptIDProofSignedAndStamped.TabIndex = 78;

            #endregion Position and define options (uOptIDProofSignedAndStamped - ultraOptionSet_Ordinary)

            #region Position and define options (uOptIDProofTalliesWIthPAN - ultraOptionSet_Ordinary)

            //
            // uOptIDProofTalliesWIthPAN
            //
            this.uOptIDProofTalliesWIthPAN.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            aae.DataValue = "Yes";
            aae.DisplayText = "Yes";
            aaf.DataValue = "No";
            aaf.DisplayText = "No";
            this.uOptIDProofTalliesWIthPAN.Items.AddRange(new Infragistics.Win.ValueListItem[] {
                aae,
                aaf});
            this.uOptIDProofTalliesWIthPAN.ItemSpacingHorizontal = 10;
            this.uOptIDProofTalliesWIthPAN.Location = new System.Drawing.Point(307, 262);
            this.uOptIDProofTalliesWIthPAN.Name = "uOptIDProofTalliesWIthPAN";
            this.uOptIDProofTalliesWIthPAN.Size = new System.Drawing.Size(90, 17);
            this.uOptIDProofTalliesWIthPAN.TabIndex = 78;

            #endregion Position and define options (uOptIDProofTalliesWIthPAN - ultraOptionSet_Ordinary)

            #region Position and define options (uOptAddressProofType - ultraOptionSet_Ordinary)

            //
            // uOptAddressProofType
            //
            this.uOptAddressProofType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            aag.DataValue = "Aadhar Card";
            aag.DisplayText = "Aadhar Card";
            aah.DataValue = "Passport";
            aah.DisplayText = "Passport";
            this.uOptAddressProofType.Items.AddRange(new Infragistics.Win.ValueListItem[] {
                aag,
                aah});
            this.uOptAddressProofType.ItemSpacingHorizontal = 10;
            this.uOptAddressProofType.Location = new System.Drawing.Point(605, 24);
            this.uOptAddressProofType.Name = "uOptAddressProofType";
            this.uOptAddressProofType.Size = new System.Drawing.Size(178, 17);
            this.uOptAddressProofType.TabIndex = 78;

            #endregion Position and define options (uOptAddressProofType - ultraOptionSet_Ordinary)

            #region Position and define options (uOptIDProofType - ultraOptionSet_Ordinary)

            //
            // uOptIDProofType
            //
            this.uOptIDProofType.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            aai.DataValue = "Aadhar Card";
            aai.DisplayText = "Aadhar Card";
            aaj.DataValue = "Passport";
            aaj.DisplayText = "Passport";
            aak.DataValue = "Driving License";
            aak.DisplayText = "Driving License";
            this.uOptIDProofType.Items.AddRange(new Infragistics.Win.ValueListItem[] {
                aai,
                aaj,
                aak});
            this.uOptIDProofType.ItemSpacingHorizontal = 10;
            this.uOptIDProofType.Location = new System.Drawing.Point(83, 211);
            this.uOptIDProofType.Name = "uOptIDProofType";
            this.uOptIDProofType.Size = new System.Drawing.Size(284, 17);
            this.uOptIDProofType.TabIndex = 78;

            #endregion Position and define options (uOptIDProofType - ultraOptionSet_Ordinary)

            #region Position and define options (ultraLabel171 - ultraLabel)

            //
            // ultraLabel171
            //
            this.ultraLabel171.AutoSize = true;
            this.ultraLabel171.Location = new System.Drawing.Point(7, 134);
            this.ultraLabel171.Name = "ultraLabel171";
            this.ultraLabel171.Size = new System.Drawing.Size(249, 16);
            this.ultraLabel171.TabIndex = 0;
            this.ultraLabel171.Text = "Signature of representative added on Page 1";

            #endregion Position and define options (ultraLabel171 - ultraLabel)

            #region Position and define options (ultraLabel168 - ultraLabel)

            //
            // ultraLabel168
            //
            this.ultraLabel168.AutoSize = true;
            this.ultraLabel168.Location = new System.Drawing.Point(7, 68);
            this.ultraLabel168.Name = "ultraLabel168";
            this.ultraLabel168.Size = new System.Drawing.Size(211, 16);
            this.ultraLabel168.TabIndex = 0;
            this.ultraLabel168.Text = "2 Mandatory ﬁelds on Page 3 ﬁlled up";

            #endregion Position and define options (ultraLabel168 - ultraLabel)

            #region Position and define options (ultraLabel118 - ultraLabel)

            //
            // ultraLabel118
            //
            this.ultraLabel118.AutoSize = true;
            this.ultraLabel118.Location = new System.Drawing.Point(437, 119);
            this.ultraLabel118.Name = "ultraLabel118";
            this.ultraLabel118.Size = new System.Drawing.Size(116, 16);
            this.ultraLabel118.TabIndex = 0;
            this.ultraLabel118.Text = "Signed and stamped";

            #endregion Position and define options (ultraLabel118 - ultraLabel)

            #region Position and define options (ultraLabel123 - ultraLabel)

            //
            // ultraLabel123
            //
            this.ultraLabel123.AutoSize = true;
            this.ultraLabel123.Location = new System.Drawing.Point(438, 229);
            this.ultraLabel123.Name = "ultraLabel123";
            this.ultraLabel123.Size = new System.Drawing.Size(116, 16);
            this.ultraLabel123.TabIndex = 0;
            this.ultraLabel123.Text = "Signed and stamped";

            #endregion Position and define options (ultraLabel123 - ultraLabel)

            #region Position and define options (ultraLabel130 - ultraLabel)

            //
            // ultraLabel130
            //
            this.ultraLabel130.AutoSize = true;
            this.ultraLabel130.Location = new System.Drawing.Point(436, 335);
            this.ultraLabel130.Name = "ultraLabel130";
            this.ultraLabel130.Size = new System.Drawing.Size(116, 16);
            this.ultraLabel130.TabIndex = 0;
            this.ultraLabel130.Text = "Signed and stamped";

            #endregion Position and define options (ultraLabel130 - ultraLabel)

            #region Position and define options (ultraLabel113 - ultraLabel)

            //
            // ultraLabel113
            //
            this.ultraLabel113.AutoSize = true;
            this.ultraLabel113.Location = new System.Drawing.Point(23, 287);
            this.ultraLabel113.Name = "ultraLabel113";
            this.ultraLabel113.Size = new System.Drawing.Size(116, 16);
            this.ultraLabel113.TabIndex = 0;
            this.ultraLabel113.Text = "Signed and stamped";

            #endregion Position and define options (ultraLabel113 - ultraLabel)

            #region Position and define options (ultraLabel122 - ultraLabel)

            //
            // ultraLabel122
            //
            this.ultraLabel122.AutoSize = true;
            this.ultraLabel122.Location = new System.Drawing.Point(438, 180);
            this.ultraLabel122.Name = "ultraLabel122";
            this.ultraLabel122.Size = new System.Drawing.Size(42, 16);
            this.ultraLabel122.TabIndex = 0;
            this.ultraLabel122.Text = "Upload";

            #endregion Position and define options (ultraLabel122 - ultraLabel)

            #region Position and define options (ultraLabel117 - ultraLabel)

            //
            // ultraLabel117
            //
            this.ultraLabel117.AutoSize = true;
            this.ultraLabel117.Location = new System.Drawing.Point(437, 48);
            this.ultraLabel117.Name = "ultraLabel117";
            this.ultraLabel117.Size = new System.Drawing.Size(42, 16);
            this.ultraLabel117.TabIndex = 0;
            this.ultraLabel117.Text = "Upload";

            #endregion Position and define options (ultraLabel117 - ultraLabel)

            #region Position and define options (ultraLabel179 - ultraLabel)

            //
            // ultraLabel179
            //
            this.ultraLabel179.AutoSize = true;
            this.ultraLabel179.Location = new System.Drawing.Point(23, 346);
            this.ultraLabel179.Name = "ultraLabel179";
            this.ultraLabel179.Size = new System.Drawing.Size(42, 16);
            this.ultraLabel179.TabIndex = 0;
            this.ultraLabel179.Text = "Upload";

            #endregion Position and define options (ultraLabel179 - ultraLabel)

            #region Position and define options (ultraLabel129 - ultraLabel)

            //
            // ultraLabel129
            //
            this.ultraLabel129.AutoSize = true;
            this.ultraLabel129.Location = new System.Drawing.Point(437, 286);
            this.ultraLabel129.Name = "ultraLabel129";
            this.ultraLabel129.Size = new System.Drawing.Size(42, 16);
            this.ultraLabel129.TabIndex = 0;
            this.ultraLabel129.Text = "Upload";

            #endregion Position and define options (ultraLabel129 - ultraLabel)

            #region Position and define options (ultraLabel114 - ultraLabel)

            //
            // ultraLabel114
            //
            this.ultraLabel114.AutoSize = true;
            this.ultraLabel114.Location = new System.Drawing.Point(23, 235);
            this.ultraLabel114.Name = "ultraLabel114";
            this.ultraLabel114.Size = new System.Drawing.Size(42, 16);
            this.ultraLabel114.TabIndex = 0;
            this.ultraLabel114.Text = "Upload";

            #endregion Position and define options (ultraLabel114 - ultraLabel)

            #region Position and define options (ultraLabel170 - ultraLabel)

            //
            // ultraLabel170
            //
            this.ultraLabel170.AutoSize = true;
            this.ultraLabel170.Location = new System.Drawing.Point(7, 112);
            this.ultraLabel170.Name = "ultraLabel170";
            this.ultraLabel170.Size = new System.Drawing.Size(211, 16);
            this.ultraLabel170.TabIndex = 0;
            this.ultraLabel170.Text = "4 Mandatory ﬁelds on Page 6 ﬁlled up";

            #endregion Position and define options (ultraLabel170 - ultraLabel)

            #region Position and define options (ultraLabel167 - ultraLabel)

            //
            // ultraLabel167
            //
            this.ultraLabel167.AutoSize = true;
            this.ultraLabel167.Location = new System.Drawing.Point(7, 46);
            this.ultraLabel167.Name = "ultraLabel167";
            this.ultraLabel167.Size = new System.Drawing.Size(211, 16);
            this.ultraLabel167.TabIndex = 0;
            this.ultraLabel167.Text = "4 Mandatory ﬁelds on Page 2 ﬁlled up";

            #endregion Position and define options (ultraLabel167 - ultraLabel)

            #region Position and define options (ultraLabel119 - ultraLabel)

            //
            // ultraLabel119
            //
            this.ultraLabel119.AutoSize = true;
            this.ultraLabel119.Location = new System.Drawing.Point(437, 97);
            this.ultraLabel119.Name = "ultraLabel119";
            this.ultraLabel119.Size = new System.Drawing.Size(284, 16);
            this.ultraLabel119.TabIndex = 0;
            this.ultraLabel119.Text = "Address on address proof tallies with PAN / License";

            #endregion Position and define options (ultraLabel119 - ultraLabel)

            #region Position and define options (ultraLabel169 - ultraLabel)

            //
            // ultraLabel169
            //
            this.ultraLabel169.AutoSize = true;
            this.ultraLabel169.Location = new System.Drawing.Point(7, 90);
            this.ultraLabel169.Name = "ultraLabel169";
            this.ultraLabel169.Size = new System.Drawing.Size(211, 16);
            this.ultraLabel169.TabIndex = 0;
            this.ultraLabel169.Text = "6 Mandatory ﬁelds on Page 4 ﬁlled up";

            #endregion Position and define options (ultraLabel169 - ultraLabel)

            #region Position and define options (ultraLabel166 - ultraLabel)

            //
            // ultraLabel166
            //
            this.ultraLabel166.AutoSize = true;
            this.ultraLabel166.Location = new System.Drawing.Point(7, 24);
            this.ultraLabel166.Name = "ultraLabel166";
            this.ultraLabel166.Size = new System.Drawing.Size(217, 16);
            this.ultraLabel166.TabIndex = 0;
            this.ultraLabel166.Text = "14 Mandatory ﬁelds on Page 1 ﬁlled up";

            #endregion Position and define options (ultraLabel166 - ultraLabel)

            #region Position and define options (ultraLabel116 - ultraLabel)

            //
            // ultraLabel116
            //
            this.ultraLabel116.AutoSize = true;
            this.ultraLabel116.Location = new System.Drawing.Point(437, 75);
            this.ultraLabel116.Name = "ultraLabel116";
            this.ultraLabel116.Size = new System.Drawing.Size(243, 16);
            this.ultraLabel116.TabIndex = 0;
            this.ultraLabel116.Text = "Name on address proof tallies with ID Proof";

            #endregion Position and define options (ultraLabel116 - ultraLabel)

            #region Position and define options (ultraLabel121 - ultraLabel)

            //
            // ultraLabel121
            //
            this.ultraLabel121.AutoSize = true;
            this.ultraLabel121.Location = new System.Drawing.Point(438, 205);
            this.ultraLabel121.Name = "ultraLabel121";
            this.ultraLabel121.Size = new System.Drawing.Size(191, 16);
            this.ultraLabel121.TabIndex = 0;
            this.ultraLabel121.Text = "Name on PAN tallies with ID proof";

            #endregion Position and define options (ultraLabel121 - ultraLabel)

            #region Position and define options (ultraLabel128 - ultraLabel)

            //
            // ultraLabel128
            //
            this.ultraLabel128.AutoSize = true;
            this.ultraLabel128.Location = new System.Drawing.Point(436, 311);
            this.ultraLabel128.Name = "ultraLabel128";
            this.ultraLabel128.Size = new System.Drawing.Size(223, 16);
            this.ultraLabel128.TabIndex = 0;
            this.ultraLabel128.Text = "Name on Certiﬁcate tallies with ID Proof";

            #endregion Position and define options (ultraLabel128 - ultraLabel)

            #region Position and define options (ultraLabel112 - ultraLabel)

            //
            // ultraLabel112
            //
            this.ultraLabel112.AutoSize = true;
            this.ultraLabel112.Location = new System.Drawing.Point(23, 263);
            this.ultraLabel112.Name = "ultraLabel112";
            this.ultraLabel112.Size = new System.Drawing.Size(191, 16);
            this.ultraLabel112.TabIndex = 0;
            this.ultraLabel112.Text = "Name on ID proof tallies with PAN";

            #endregion Position and define options (ultraLabel112 - ultraLabel)

            #region Position and define options (ultraLabel115 - ultraLabel)

            //
            // ultraLabel115
            //
            this.ultraLabel115.AutoSize = true;
            this.ultraLabel115.Location = new System.Drawing.Point(420, 24);
            this.ultraLabel115.Name = "ultraLabel115";
            this.ultraLabel115.Size = new System.Drawing.Size(164, 16);
            this.ultraLabel115.TabIndex = 0;
            this.ultraLabel115.Text = "Signed copy of Address Proof";

            #endregion Position and define options (ultraLabel115 - ultraLabel)

            #region Position and define options (ultraLabel120 - ultraLabel)

            //
            // ultraLabel120
            //
            this.ultraLabel120.AutoSize = true;
            this.ultraLabel120.Location = new System.Drawing.Point(420, 156);
            this.ultraLabel120.Name = "ultraLabel120";
            this.ultraLabel120.Size = new System.Drawing.Size(111, 16);
            this.ultraLabel120.TabIndex = 0;
            this.ultraLabel120.Text = "Signed copy of PAN";

            #endregion Position and define options (ultraLabel120 - ultraLabel)

            #region Position and define options (ultraLabel178 - ultraLabel)

            //
            // ultraLabel178
            //
            this.ultraLabel178.AutoSize = true;
            this.ultraLabel178.Location = new System.Drawing.Point(6, 320);
            this.ultraLabel178.Name = "ultraLabel178";
            this.ultraLabel178.Size = new System.Drawing.Size(131, 16);
            this.ultraLabel178.TabIndex = 0;
            this.ultraLabel178.Text = "Renewal Seeds License";

            #endregion Position and define options (ultraLabel178 - ultraLabel)

            #region Position and define options (ultraLabel127 - ultraLabel)

            //
            // ultraLabel127
            //
            this.ultraLabel127.AutoSize = true;
            this.ultraLabel127.Location = new System.Drawing.Point(419, 263);
            this.ultraLabel127.Name = "ultraLabel127";
            this.ultraLabel127.Size = new System.Drawing.Size(248, 16);
            this.ultraLabel127.TabIndex = 0;
            this.ultraLabel127.Text = "Signed copy of GST Certiﬁcate (if applicable)";

            #endregion Position and define options (ultraLabel127 - ultraLabel)

            #region Position and define options (ultraLabel111 - ultraLabel)

            //
            // ultraLabel111
            //
            this.ultraLabel111.AutoSize = true;
            this.ultraLabel111.Location = new System.Drawing.Point(6, 211);
            this.ultraLabel111.Name = "ultraLabel111";
            this.ultraLabel111.Size = new System.Drawing.Size(50, 16);
            this.ultraLabel111.TabIndex = 0;
            this.ultraLabel111.Text = "ID Proof";

            #endregion Position and define options (ultraLabel111 - ultraLabel)

            #region Position and modify appearance (ultraLabel110 - head_Label)

            //
            // ultraLabel110
            //
            aal.TextHAlignAsString = "Center";
            this.ultraLabel110.Appearance = aal;
            this.ultraLabel110.Dock = System.Windows.Forms.DockStyle.Top;
            this.ultraLabel110.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel110.Location = new System.Drawing.Point(0, 0);
            this.ultraLabel110.Name = "ultraLabel110";
            this.ultraLabel110.Size = new System.Drawing.Size(1012, 20);
            this.ultraLabel110.TabIndex = 4;
            this.ultraLabel110.Text = "For Internal Use";

            #endregion Position and modify appearance (ultraLabel110 - head_Label)

            #region Position the control (ultraTabPageControl11 - container-control)

            // Set the location of the control in the parent container
            this.ultraTabPageControl11.Controls.Add(this.ultraGroupBox19);
            this.ultraTabPageControl11.Location = new System.Drawing.Point(0, 0);
            this.ultraTabPageControl11.Name = "ultraTabPageControl11";
            this.ultraTabPageControl11.Size = new System.Drawing.Size(1012, 469);

            #endregion Position the control (ultraTabPageControl11 - container-control)

            #region Position the control (ultraGroupBox19 - container_ultraGroupBox)

            // Set the location of the control in the parent container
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

            #endregion Position the control (ultraGroupBox19 - container_ultraGroupBox)
        }
    }
}
