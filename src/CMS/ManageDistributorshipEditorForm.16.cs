/*
 * Lays out part of the distributorship checklist: Yes/No option sets, read-only file boxes whose
 * Browse and Remove buttons share uTxtFile_EditorButtonClick, and the bottom action-button panel.
 */
namespace CMS
{
    using System;
    using System.Collections.Generic;
    using System.Linq;
    using System.Windows.Forms;
    using System.Xml.XPath;
    using Infragistics.Win;
    using Infragistics.Win.UltraWinEditors;
    using Infragistics.Win.UltraWinGrid;
    using Appearance = Infragistics.Win.Appearance;
    using Utils;
    using Services;
    using ServerData;
    using System.ComponentModel;
    using System.Drawing;
    using System.Drawing.Text;
    public partial class ManageDistributorshipEditorForm : BaseForm
    {
        /// <summary>
        /// Each option set stores the string "Yes" or "No" as its value, and each file box carries
        /// a Tag such as "BANK_STATEMENT".
        /// </summary>
        private void InitializeComponentPart9()
        {
            Appearance ___appearance71 = new Appearance();
            EditorButton ___button6 = new EditorButton("Browse");
            Appearance ___appearance72 = new Appearance();
            EditorButton ___button7 = new EditorButton("Remove");
            Appearance ___appearance73 = new Appearance();
            EditorButton ___button8 = new EditorButton("Browse");
            Appearance ___appearance74 = new Appearance();
            EditorButton ___button9 = new EditorButton("Remove");
            ValueListItem ___yes5 = new ValueListItem();
            ValueListItem ___no5 = new ValueListItem();
            ValueListItem ___yes6 = new ValueListItem();
            ValueListItem ___no6 = new ValueListItem();
            ValueListItem ___yes7 = new ValueListItem();
            ValueListItem ___no7 = new ValueListItem();
            ValueListItem ___yes8 = new ValueListItem();
            ValueListItem ___no8 = new ValueListItem();
            EditorButton ___button10 = new EditorButton("Browse");
            Appearance ___appearance75 = new Appearance();
            EditorButton ___button11 = new EditorButton("Remove");
            Appearance ___appearance76 = new Appearance();
            EditorButton ___button12 = new EditorButton("Browse");
            Appearance ___appearance77 = new Appearance();
            EditorButton ___button13 = new EditorButton("Remove");
            ValueListItem ___yes9 = new ValueListItem();
            ValueListItem ___no9 = new ValueListItem();
            ValueListItem ___yes10 = new ValueListItem();
            ValueListItem ___no10 = new ValueListItem();
            ValueListItem ___yes11 = new ValueListItem();
            ValueListItem ___no11 = new ValueListItem();
            ValueListItem ___yes12 = new ValueListItem();
            ValueListItem ___no12 = new ValueListItem();
            ValueListItem ___yes13 = new ValueListItem();
            ValueListItem ___no13 = new ValueListItem();
            ValueListItem ___yes14 = new ValueListItem();
            ValueListItem ___no14 = new ValueListItem();
            ValueListItem ___yes15 = new ValueListItem();
            ValueListItem ___no15 = new ValueListItem();
            ValueListItem ___yes16 = new ValueListItem();
            ValueListItem ___no16 = new ValueListItem();
            ValueListItem ___yes17 = new ValueListItem();
            ValueListItem ___no17 = new ValueListItem();
            ValueListItem ___yes18 = new ValueListItem();
            ValueListItem ___no18 = new ValueListItem();
            ValueListItem ___yes19 = new ValueListItem();
            ValueListItem ___no19 = new ValueListItem();
            ValueListItem ___yes20 = new ValueListItem();
            ValueListItem ___no20 = new ValueListItem();
            Appearance ___appearance78 = new Appearance();
            Appearance ___appearance79 = new Appearance();
            Appearance ___appearance80 = new Appearance();
            Appearance ___appearance81 = new Appearance();
            Appearance ___appearance82 = new Appearance();
            Appearance ___appearance83 = new Appearance();
            Appearance ___appearance84 = new Appearance();
            ultraGroupBox19.Controls.Add(this.ultraLabel142);
            ultraGroupBox19.Controls.Add(this.uTxtBlankChequeFile);
            ultraGroupBox19.Controls.Add(this.uTxtBankStatementFile);
            ultraGroupBox19.Controls.Add(this.uOptExistingNetworkEffect);
            ultraGroupBox19.Controls.Add(this.uOptExistingDistributorOfSELRADEX);
            ultraGroupBox19.Controls.Add(this.uOptSecurityDepositeCollected);
            ultraGroupBox19.Controls.Add(this.uOptBlankChequeIsNoCrossed);
            ultraGroupBox19.Controls.Add(this.uOptBlankChequeContainsNoDate);
            ultraGroupBox19.Controls.Add(this.uOptBankStatementSignedAndStamped);
            ultraGroupBox19.Controls.Add(this.uOptBlankChequeValidSignature);
            ultraGroupBox19.Controls.Add(this.uOptBankStatementSignificantTransaction);
            ultraGroupBox19.Controls.Add(this.uOptBlankChequeNonCooperativeBank);
            ultraGroupBox19.Controls.Add(this.uOptBankStatementForLast3Months);
            ultraGroupBox19.Controls.Add(this.uOptBlankCheque3Leaf);
            ultraGroupBox19.Controls.Add(this.uOptBankStatementTalliesWithIDProof);
            ultraGroupBox19.Controls.Add(this.ultraLabel162);
            ultraGroupBox19.Controls.Add(this.ultraLabel158);
            ultraGroupBox19.Controls.Add(this.ultraLabel149);
            ultraGroupBox19.Controls.Add(this.ultraLabel161);
            ultraGroupBox19.Controls.Add(this.ultraLabel156);
            ultraGroupBox19.Controls.Add(this.ultraLabel148);
            ultraGroupBox19.Controls.Add(this.ultraLabel145);
            ultraGroupBox19.Controls.Add(this.ultraLabel146);
            ultraGroupBox19.Controls.Add(this.ultraLabel147);
            ultraGroupBox19.Controls.Add(this.ultraLabel143);
            ultraGroupBox19.Controls.Add(this.ultraLabel152);
            ultraGroupBox19.Controls.Add(this.ultraLabel141);
            ultraGroupBox19.Controls.Add(this.ultraLabel157);
            ultraGroupBox19.Controls.Add(this.ultraLabel140);
            ultraGroupBox19.Controls.Add(this.ultraLabel159);
            ultraGroupBox19.Controls.Add(this.ultraLabel154);
            ultraGroupBox19.Controls.Add(this.ultraLabel155);
            ultraGroupBox19.Controls.Add(this.ultraLabel153);
            ultraGroupBox19.Controls.Add(this.ultraLabel150);
            ultraGroupBox19.Controls.Add(this.ultraLabel139);
            ultraGroupBox19.Controls.Add(this.ultraLabel164);
            // 
            // ultraGroupBox19
            // 
            this.ultraGroupBox19.Location = new System.Drawing.Point(8, 2);
            this.ultraGroupBox19.Name = "ultraGroupBox19";
            this.ultraGroupBox19.Size = new System.Drawing.Size(942, 457);
            this.ultraGroupBox19.TabIndex = 6;
            this.ultraGroupBox19.Text = "Checklist for Sales Team Member Opening Distributorship (2/2)";
            // 
            // uTxtRequesterJustification
            // 
            this.uTxtRequesterJustification.Location = new System.Drawing.Point(572, 411);
            this.uTxtRequesterJustification.Multiline = true;
            this.uTxtRequesterJustification.Name = "uTxtRequesterJustification";
            this.uTxtRequesterJustification.Size = new System.Drawing.Size(357, 37);
            this.uTxtRequesterJustification.TabIndex = 105;
            // 
            // ultraLabel184
            // 
            this.ultraLabel184.AutoSize = true;
            this.ultraLabel184.Location = new System.Drawing.Point(480, 411);
            this.ultraLabel184.Name = "ultraLabel184";
            this.ultraLabel184.Size = new System.Drawing.Size(69, 16);
            this.ultraLabel184.TabIndex = 104;
            this.ultraLabel184.Text = "Justification";
            ___appearance78.Image = global::CMS.Properties.Resources.open_folder;
            ___button6.Appearance = ___appearance78;
            ___button6.Key = "Browse";
            ___appearance79.Image = global::CMS.Properties.Resources.Reject;
            ___button7.Appearance = ___appearance79;
            ___button7.Key = "Remove";
            this.uTxtFullFormFile.ButtonsRight.Add(___button6);
            this.uTxtFullFormFile.ButtonsRight.Add(___button7);
            this.uTxtFullFormFile.Location = new System.Drawing.Point(153, 403);
            this.uTxtFullFormFile.Name = "uTxtFullFormFile";
            this.uTxtFullFormFile.ReadOnly = true;
            this.uTxtFullFormFile.Size = new System.Drawing.Size(295, 23);
            this.uTxtFullFormFile.TabIndex = 81;
            this.uTxtFullFormFile.Tag = "FULL_FORM";
            this.uTxtFullFormFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);
            // 
            // ultraLabel183
            // 
            this.ultraLabel183.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ultraLabel183.Location = new System.Drawing.Point(7, 393);
            this.ultraLabel183.Name = "ultraLabel183";
            this.ultraLabel183.Size = new System.Drawing.Size(453, 2);
            this.ultraLabel183.TabIndex = 103;
            // 
            // ultraLabel176
            // 
            this.ultraLabel176.AutoSize = true;
            this.ultraLabel176.Location = new System.Drawing.Point(18, 407);
            this.ultraLabel176.Name = "ultraLabel176";
            this.ultraLabel176.Size = new System.Drawing.Size(129, 16);
            this.ultraLabel176.TabIndex = 80;
            this.ultraLabel176.Text = "Upload Complete Form";
            // 
            // uTxtBankNameOfBlankCheque
            // 
            this.uTxtBankNameOfBlankCheque.Location = new System.Drawing.Point(774, 85);
            this.uTxtBankNameOfBlankCheque.Name = "uTxtBankNameOfBlankCheque";
            this.uTxtBankNameOfBlankCheque.Size = new System.Drawing.Size(158, 23);
            this.uTxtBankNameOfBlankCheque.TabIndex = 102;
            // 
            // ultraLabel182
            // 
            this.ultraLabel182.AutoSize = true;
            this.ultraLabel182.Location = new System.Drawing.Point(497, 89);
            this.ultraLabel182.Name = "ultraLabel182";
            this.ultraLabel182.Size = new System.Drawing.Size(141, 16);
            this.ultraLabel182.TabIndex = 101;
            this.ultraLabel182.Text = "Bank Name of 3 cheques";
            // 
            // ultraLabel172
            // 
            this.ultraLabel172.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ultraLabel172.Location = new System.Drawing.Point(6, 175);
            this.ultraLabel172.Name = "ultraLabel172";
            this.ultraLabel172.Size = new System.Drawing.Size(453, 2);
            this.ultraLabel172.TabIndex = 94;
            ___appearance71.Image = global::CMS.Properties.Resources.open_folder;
            ___button8.Appearance = ___appearance71;
            ___button8.Key = "Browse";
            ___appearance72.Image = global::CMS.Properties.Resources.Reject;
            ___button9.Appearance = ___appearance72;
            ___button9.Key = "Remove";
            this.uTxtSeedLicenseFile.ButtonsRight.Add(___button8);
            this.uTxtSeedLicenseFile.ButtonsRight.Add(___button9);
            this.uTxtSeedLicenseFile.Location = new System.Drawing.Point(72, 46);
            this.uTxtSeedLicenseFile.Name = "uTxtSeedLicenseFile";
            this.uTxtSeedLicenseFile.ReadOnly = true;
            this.uTxtSeedLicenseFile.Size = new System.Drawing.Size(295, 23);
            this.uTxtSeedLicenseFile.TabIndex = 93;
            this.uTxtSeedLicenseFile.Tag = "SEED_LICENSE";
            this.uTxtSeedLicenseFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);
            // 
            // uOptSeedLicenseSignedAndStamped
            // 
            this.uOptSeedLicenseSignedAndStamped.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            ___yes5.DataValue = "Yes";
            ___yes5.DisplayText = "Yes";
            ___no5.DataValue = "No";
            ___no5.DisplayText = "No";
            this.uOptSeedLicenseSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            ___yes5,
            ___no5});
            this.uOptSeedLicenseSignedAndStamped.ItemSpacingHorizontal = 10;
            this.uOptSeedLicenseSignedAndStamped.Location = new System.Drawing.Point(376, 146);
            this.uOptSeedLicenseSignedAndStamped.Name = "uOptSeedLicenseSignedAndStamped";
            this.uOptSeedLicenseSignedAndStamped.Size = new System.Drawing.Size(90, 17);
            this.uOptSeedLicenseSignedAndStamped.TabIndex = 89;
            // 
            // uOptSeedLicenseRenewalAppCollected
            // 
            this.uOptSeedLicenseRenewalAppCollected.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            ___yes6.DataValue = "Yes";
            ___yes6.DisplayText = "Yes";
            ___no6.DataValue = "No";
            ___no6.DisplayText = "No";
            this.uOptSeedLicenseRenewalAppCollected.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            ___yes6,
            ___no6});
            this.uOptSeedLicenseRenewalAppCollected.ItemSpacingHorizontal = 10;
            this.uOptSeedLicenseRenewalAppCollected.Location = new System.Drawing.Point(376, 120);
            this.uOptSeedLicenseRenewalAppCollected.Name = "uOptSeedLicenseRenewalAppCollected";
            this.uOptSeedLicenseRenewalAppCollected.Size = new System.Drawing.Size(90, 17);
            this.uOptSeedLicenseRenewalAppCollected.TabIndex = 90;
            // 
            // uOptIsSeedLicenseValidFromDate
            // 
            this.uOptIsSeedLicenseValidFromDate.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            ___yes7.DataValue = "Yes";
            ___yes7.DisplayText = "Yes";
            ___no7.DataValue = "No";
            ___no7.DisplayText = "No";
            this.uOptIsSeedLicenseValidFromDate.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            ___yes7,
            ___no7});
            this.uOptIsSeedLicenseValidFromDate.ItemSpacingHorizontal = 10;
            this.uOptIsSeedLicenseValidFromDate.Location = new System.Drawing.Point(376, 95);
            this.uOptIsSeedLicenseValidFromDate.Name = "uOptIsSeedLicenseValidFromDate";
            this.uOptIsSeedLicenseValidFromDate.Size = new System.Drawing.Size(90, 17);
            this.uOptIsSeedLicenseValidFromDate.TabIndex = 91;
            // 
            // uOptSeedLicenseTalliesWithIDProof
            // 
            this.uOptSeedLicenseTalliesWithIDProof.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            ___yes8.DataValue = "Yes";
            ___yes8.DisplayText = "Yes";
            ___no8.DataValue = "No";
            ___no8.DisplayText = "No";
            this.uOptSeedLicenseTalliesWithIDProof.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            ___yes8,
            ___no8});
            this.uOptSeedLicenseTalliesWithIDProof.ItemSpacingHorizontal = 10;
            this.uOptSeedLicenseTalliesWithIDProof.Location = new System.Drawing.Point(376, 73);
            this.uOptSeedLicenseTalliesWithIDProof.Name = "uOptSeedLicenseTalliesWithIDProof";
            this.uOptSeedLicenseTalliesWithIDProof.Size = new System.Drawing.Size(90, 17);
            this.uOptSeedLicenseTalliesWithIDProof.TabIndex = 92;
            // 
            // ultraLabel138
            // 
            this.ultraLabel138.AutoSize = true;
            this.ultraLabel138.Location = new System.Drawing.Point(23, 146);
            this.ultraLabel138.Name = "ultraLabel138";
            this.ultraLabel138.Size = new System.Drawing.Size(116, 16);
            this.ultraLabel138.TabIndex = 83;
            this.ultraLabel138.Text = "Signed and stamped";
            // 
            // ultraLabel136
            // 
            this.ultraLabel136.AutoSize = true;
            this.ultraLabel136.Location = new System.Drawing.Point(20, 121);
            this.ultraLabel136.Name = "ultraLabel136";
            this.ultraLabel136.Size = new System.Drawing.Size(318, 16);
            this.ultraLabel136.TabIndex = 84;
            this.ultraLabel136.Text = "If not, proof of application for renewal has been collected";
            // 
            // ultraLabel135
            // 
            this.ultraLabel135.AutoSize = true;
            this.ultraLabel135.Location = new System.Drawing.Point(23, 49);
            this.ultraLabel135.Name = "ultraLabel135";
            this.ultraLabel135.Size = new System.Drawing.Size(42, 16);
            this.ultraLabel135.TabIndex = 85;
            this.ultraLabel135.Text = "Upload";
            // 
            // ultraLabel137
            // 
            this.ultraLabel137.AutoSize = true;
            this.ultraLabel137.Location = new System.Drawing.Point(23, 96);
            this.ultraLabel137.Name = "ultraLabel137";
            this.ultraLabel137.Size = new System.Drawing.Size(196, 16);
            this.ultraLabel137.TabIndex = 86;
            this.ultraLabel137.Text = "License is valid on the date of form";
            // 
            // ultraLabel134
            // 
            this.ultraLabel134.AutoSize = true;
            this.ultraLabel134.Location = new System.Drawing.Point(23, 74);
            this.ultraLabel134.Name = "ultraLabel134";
            this.ultraLabel134.Size = new System.Drawing.Size(205, 16);
            this.ultraLabel134.TabIndex = 87;
            this.ultraLabel134.Text = "Name on license tallies with ID Proof";
            // 
            // ultraLabel133
            // 
            this.ultraLabel133.AutoSize = true;
            this.ultraLabel133.Location = new System.Drawing.Point(6, 26);
            this.ultraLabel133.Name = "ultraLabel133";
            this.ultraLabel133.Size = new System.Drawing.Size(160, 16);
            this.ultraLabel133.TabIndex = 88;
            this.ultraLabel133.Text = "Signed copy of Seed License";
            // 
            // uTxtRequiredCreditLimit
            // 
            this.uTxtRequiredCreditLimit.Location = new System.Drawing.Point(771, 382);
            this.uTxtRequiredCreditLimit.Name = "uTxtRequiredCreditLimit";
            this.uTxtRequiredCreditLimit.Size = new System.Drawing.Size(158, 23);
            this.uTxtRequiredCreditLimit.TabIndex = 82;
            // 
            // uTxtNearestDistributorsDistance
            // 
            this.uTxtNearestDistributorsDistance.Location = new System.Drawing.Point(607, 321);
            this.uTxtNearestDistributorsDistance.Name = "uTxtNearestDistributorsDistance";
            this.uTxtNearestDistributorsDistance.Size = new System.Drawing.Size(322, 23);
            this.uTxtNearestDistributorsDistance.TabIndex = 82;
            // 
            // uTxtProposedBusinessVolume
            // 
            this.uTxtProposedBusinessVolume.Location = new System.Drawing.Point(572, 382);
            this.uTxtProposedBusinessVolume.Name = "uTxtProposedBusinessVolume";
            this.uTxtProposedBusinessVolume.Size = new System.Drawing.Size(158, 23);
            this.uTxtProposedBusinessVolume.TabIndex = 82;
            // 
            // uTxtNearestDistributorsName
            // 
            this.uTxtNearestDistributorsName.Location = new System.Drawing.Point(607, 274);
            this.uTxtNearestDistributorsName.Name = "uTxtNearestDistributorsName";
            this.uTxtNearestDistributorsName.Size = new System.Drawing.Size(322, 23);
            this.uTxtNearestDistributorsName.TabIndex = 82;
            // 
            // uTxtSecurityDepositeAmount
            // 
            this.uTxtSecurityDepositeAmount.Location = new System.Drawing.Point(242, 363);
            this.uTxtSecurityDepositeAmount.Name = "uTxtSecurityDepositeAmount";
            this.uTxtSecurityDepositeAmount.Size = new System.Drawing.Size(217, 23);
            this.uTxtSecurityDepositeAmount.TabIndex = 82;
            // 
            // ultraLabel132
            // 
            this.ultraLabel132.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ultraLabel132.Location = new System.Drawing.Point(472, 22);
            this.ultraLabel132.Name = "ultraLabel132";
            this.ultraLabel132.Size = new System.Drawing.Size(2, 425);
            this.ultraLabel132.TabIndex = 81;
            // 
            // ultraLabel151
            // 
            this.ultraLabel151.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ultraLabel151.Location = new System.Drawing.Point(480, 204);
            this.ultraLabel151.Name = "ultraLabel151";
            this.ultraLabel151.Size = new System.Drawing.Size(453, 2);
            this.ultraLabel151.TabIndex = 80;
            // 
            // ultraLabel160
            // 
            this.ultraLabel160.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ultraLabel160.Location = new System.Drawing.Point(480, 349);
            this.ultraLabel160.Name = "ultraLabel160";
            this.ultraLabel160.Size = new System.Drawing.Size(453, 2);
            this.ultraLabel160.TabIndex = 80;
            // 
            // ultraLabel142
            // 
            this.ultraLabel142.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ultraLabel142.Location = new System.Drawing.Point(6, 330);
            this.ultraLabel142.Name = "ultraLabel142";
            this.ultraLabel142.Size = new System.Drawing.Size(453, 2);
            this.ultraLabel142.TabIndex = 80;
            ___appearance73.Image = global::CMS.Properties.Resources.open_folder;
            ___button10.Appearance = ___appearance73;
            ___button10.Key = "Browse";
            ___appearance74.Image = global::CMS.Properties.Resources.Reject;
            ___button11.Appearance = ___appearance74;
            ___button11.Key = "Remove";
            this.uTxtBlankChequeFile.ButtonsRight.Add(___button10);
            this.uTxtBlankChequeFile.ButtonsRight.Add(___button11);
            this.uTxtBlankChequeFile.Location = new System.Drawing.Point(546, 40);
            this.uTxtBlankChequeFile.Name = "uTxtBlankChequeFile";
            this.uTxtBlankChequeFile.ReadOnly = true;
            this.uTxtBlankChequeFile.Size = new System.Drawing.Size(295, 23);
            this.uTxtBlankChequeFile.TabIndex = 79;
            this.uTxtBlankChequeFile.Tag = "BLANK_CHEQUE";
            this.uTxtBlankChequeFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);
            ___appearance75.Image = global::CMS.Properties.Resources.open_folder;
            ___button12.Appearance = ___appearance75;
            ___button12.Key = "Browse";
            ___appearance76.Image = global::CMS.Properties.Resources.Reject;
            ___button13.Appearance = ___appearance76;
            ___button13.Key = "Remove";
            this.uTxtBankStatementFile.ButtonsRight.Add(___button12);
            this.uTxtBankStatementFile.ButtonsRight.Add(___button13);
            this.uTxtBankStatementFile.Location = new System.Drawing.Point(72, 206);
            this.uTxtBankStatementFile.Name = "uTxtBankStatementFile";
            this.uTxtBankStatementFile.ReadOnly = true;
            this.uTxtBankStatementFile.Size = new System.Drawing.Size(295, 23);
            this.uTxtBankStatementFile.TabIndex = 79;
            this.uTxtBankStatementFile.Tag = "BANK_STATEMENT";
            this.uTxtBankStatementFile.EditorButtonClick += new Infragistics.Win.UltraWinEditors.EditorButtonEventHandler(this.uTxtFile_EditorButtonClick);
            // 
            // uOptExistingNetworkEffect
            // 
            this.uOptExistingNetworkEffect.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            ___yes9.DataValue = "Yes";
            ___yes9.DisplayText = "Yes";
            ___no9.DataValue = "No";
            ___no9.DisplayText = "No";
            this.uOptExistingNetworkEffect.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            ___yes9,
            ___no9});
            this.uOptExistingNetworkEffect.ItemSpacingHorizontal = 10;
            this.uOptExistingNetworkEffect.Location = new System.Drawing.Point(846, 231);
            this.uOptExistingNetworkEffect.Name = "uOptExistingNetworkEffect";
            this.uOptExistingNetworkEffect.Size = new System.Drawing.Size(90, 17);
            this.uOptExistingNetworkEffect.TabIndex = 78;
            // 
            // uOptExistingDistributorOfSELRADEX
            // 
            this.uOptExistingDistributorOfSELRADEX.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptExistingDistributorOfSELRADEX.Enabled = false;
            ___yes10.DataValue = "Yes";
            ___yes10.DisplayText = "Yes";
            ___no10.DataValue = "No";
            ___no10.DisplayText = "No";
            this.uOptExistingDistributorOfSELRADEX.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            ___yes10,
            ___no10});
            this.uOptExistingDistributorOfSELRADEX.ItemSpacingHorizontal = 10;
            this.uOptExistingDistributorOfSELRADEX.Location = new System.Drawing.Point(846, 211);
            this.uOptExistingDistributorOfSELRADEX.Name = "uOptExistingDistributorOfSELRADEX";
            this.uOptExistingDistributorOfSELRADEX.Size = new System.Drawing.Size(90, 17);
            this.uOptExistingDistributorOfSELRADEX.TabIndex = 78;
            // 
            // uOptSecurityDepositeCollected
            // 
            this.uOptSecurityDepositeCollected.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            ___yes11.DataValue = "Yes";
            ___yes11.DisplayText = "Yes";
            ___no11.DataValue = "No";
            ___no11.DisplayText = "No";
            this.uOptSecurityDepositeCollected.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            ___yes11,
            ___no11});
            this.uOptSecurityDepositeCollected.ItemSpacingHorizontal = 10;
            this.uOptSecurityDepositeCollected.Location = new System.Drawing.Point(376, 340);
            this.uOptSecurityDepositeCollected.Name = "uOptSecurityDepositeCollected";
            this.uOptSecurityDepositeCollected.Size = new System.Drawing.Size(90, 17);
            this.uOptSecurityDepositeCollected.TabIndex = 78;
            // 
            // uOptBlankChequeIsNoCrossed
            // 
            this.uOptBlankChequeIsNoCrossed.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            ___yes12.DataValue = "Yes";
            ___yes12.DisplayText = "Yes";
            ___no12.DataValue = "No";
            ___no12.DisplayText = "No";
            this.uOptBlankChequeIsNoCrossed.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            ___yes12,
            ___no12});
            this.uOptBlankChequeIsNoCrossed.ItemSpacingHorizontal = 10;
            this.uOptBlankChequeIsNoCrossed.Location = new System.Drawing.Point(846, 180);
            this.uOptBlankChequeIsNoCrossed.Name = "uOptBlankChequeIsNoCrossed";
            this.uOptBlankChequeIsNoCrossed.Size = new System.Drawing.Size(90, 17);
            this.uOptBlankChequeIsNoCrossed.TabIndex = 78;
            // 
            // uOptBlankChequeContainsNoDate
            // 
            this.uOptBlankChequeContainsNoDate.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            ___yes13.DataValue = "Yes";
            ___yes13.DisplayText = "Yes";
            ___no13.DataValue = "No";
            ___no13.DisplayText = "No";
            this.uOptBlankChequeContainsNoDate.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            ___yes13,
            ___no13});
            this.uOptBlankChequeContainsNoDate.ItemSpacingHorizontal = 10;
            this.uOptBlankChequeContainsNoDate.Location = new System.Drawing.Point(846, 158);
            this.uOptBlankChequeContainsNoDate.Name = "uOptBlankChequeContainsNoDate";
            this.uOptBlankChequeContainsNoDate.Size = new System.Drawing.Size(90, 17);
            this.uOptBlankChequeContainsNoDate.TabIndex = 78;
            // 
            // uOptBankStatementSignedAndStamped
            // 
            this.uOptBankStatementSignedAndStamped.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            ___yes14.DataValue = "Yes";
            ___yes14.DisplayText = "Yes";
            ___no14.DataValue = "No";
            ___no14.DisplayText = "No";
            this.uOptBankStatementSignedAndStamped.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            ___yes14,
            ___no14});
            this.uOptBankStatementSignedAndStamped.ItemSpacingHorizontal = 10;
            this.uOptBankStatementSignedAndStamped.Location = new System.Drawing.Point(376, 306);
            this.uOptBankStatementSignedAndStamped.Name = "uOptBankStatementSignedAndStamped";
            this.uOptBankStatementSignedAndStamped.Size = new System.Drawing.Size(90, 17);
            this.uOptBankStatementSignedAndStamped.TabIndex = 78;
            // 
            // uOptBlankChequeValidSignature
            // 
            this.uOptBlankChequeValidSignature.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            ___yes15.DataValue = "Yes";
            ___yes15.DisplayText = "Yes";
            ___no15.DataValue = "No";
            ___no15.DisplayText = "No";
            this.uOptBlankChequeValidSignature.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            ___yes15,
            ___no15});
            this.uOptBlankChequeValidSignature.ItemSpacingHorizontal = 10;
            this.uOptBlankChequeValidSignature.Location = new System.Drawing.Point(846, 135);
            this.uOptBlankChequeValidSignature.Name = "uOptBlankChequeValidSignature";
            this.uOptBlankChequeValidSignature.Size = new System.Drawing.Size(90, 17);
            this.uOptBlankChequeValidSignature.TabIndex = 78;
            // 
            // uOptBankStatementSignificantTransaction
            // 
            this.uOptBankStatementSignificantTransaction.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            ___yes16.DataValue = "Yes";
            ___yes16.DisplayText = "Yes";
            ___no16.DataValue = "No";
            ___no16.DisplayText = "No";
            this.uOptBankStatementSignificantTransaction.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            ___yes16,
            ___no16});
            this.uOptBankStatementSignificantTransaction.ItemSpacingHorizontal = 10;
            this.uOptBankStatementSignificantTransaction.Location = new System.Drawing.Point(376, 280);
            this.uOptBankStatementSignificantTransaction.Name = "uOptBankStatementSignificantTransaction";
            this.uOptBankStatementSignificantTransaction.Size = new System.Drawing.Size(90, 17);
            this.uOptBankStatementSignificantTransaction.TabIndex = 78;
            // 
            // uOptBlankChequeNonCooperativeBank
            // 
            this.uOptBlankChequeNonCooperativeBank.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            ___yes17.DataValue = "Yes";
            ___yes17.DisplayText = "Yes";
            ___no17.DataValue = "No";
            ___no17.DisplayText = "No";
            this.uOptBlankChequeNonCooperativeBank.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            ___yes17,
            ___no17});
            this.uOptBlankChequeNonCooperativeBank.ItemSpacingHorizontal = 10;
            this.uOptBlankChequeNonCooperativeBank.Location = new System.Drawing.Point(846, 110);
            this.uOptBlankChequeNonCooperativeBank.Name = "uOptBlankChequeNonCooperativeBank";
            this.uOptBlankChequeNonCooperativeBank.Size = new System.Drawing.Size(90, 17);
            this.uOptBlankChequeNonCooperativeBank.TabIndex = 78;
            // 
            // uOptBankStatementForLast3Months
            // 
            this.uOptBankStatementForLast3Months.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            ___yes18.DataValue = "Yes";
            ___yes18.DisplayText = "Yes";
            ___no18.DataValue = "No";
            ___no18.DisplayText = "No";
            this.uOptBankStatementForLast3Months.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            ___yes18,
            ___no18});
            this.uOptBankStatementForLast3Months.ItemSpacingHorizontal = 10;
            this.uOptBankStatementForLast3Months.Location = new System.Drawing.Point(376, 255);
            this.uOptBankStatementForLast3Months.Name = "uOptBankStatementForLast3Months";
            this.uOptBankStatementForLast3Months.Size = new System.Drawing.Size(90, 17);
            this.uOptBankStatementForLast3Months.TabIndex = 78;
            // 
            // uOptBlankCheque3Leaf
            // 
            this.uOptBlankCheque3Leaf.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            ___yes19.DataValue = "Yes";
            ___yes19.DisplayText = "Yes";
            ___no19.DataValue = "No";
            ___no19.DisplayText = "No";
            this.uOptBlankCheque3Leaf.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            ___yes19,
            ___no19});
            this.uOptBlankCheque3Leaf.ItemSpacingHorizontal = 10;
            this.uOptBlankCheque3Leaf.Location = new System.Drawing.Point(846, 67);
            this.uOptBlankCheque3Leaf.Name = "uOptBlankCheque3Leaf";
            this.uOptBlankCheque3Leaf.Size = new System.Drawing.Size(90, 17);
            this.uOptBlankCheque3Leaf.TabIndex = 78;
            // 
            // uOptBankStatementTalliesWithIDProof
            // 
            this.uOptBankStatementTalliesWithIDProof.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            ___yes20.DataValue = "Yes";
            ___yes20.DisplayText = "Yes";
            ___no20.DataValue = "No";
            ___no20.DisplayText = "No";
            this.uOptBankStatementTalliesWithIDProof.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            ___yes20,
            ___no20});
            this.uOptBankStatementTalliesWithIDProof.ItemSpacingHorizontal = 10;
            this.uOptBankStatementTalliesWithIDProof.Location = new System.Drawing.Point(376, 233);
            this.uOptBankStatementTalliesWithIDProof.Name = "uOptBankStatementTalliesWithIDProof";
            this.uOptBankStatementTalliesWithIDProof.Size = new System.Drawing.Size(90, 17);
            this.uOptBankStatementTalliesWithIDProof.TabIndex = 78;
            // 
            // ultraLabel162
            // 
            this.ultraLabel162.AutoSize = true;
            this.ultraLabel162.Location = new System.Drawing.Point(761, 360);
            this.ultraLabel162.Name = "ultraLabel162";
            this.ultraLabel162.Size = new System.Drawing.Size(159, 16);
            this.ultraLabel162.TabIndex = 0;
            this.ultraLabel162.Text = "Credit Limit Required (in Rs)";
            // 
            // ultraLabel158
            // 
            this.ultraLabel158.AutoSize = true;
            this.ultraLabel158.Location = new System.Drawing.Point(504, 302);
            this.ultraLabel158.Name = "ultraLabel158";
            this.ultraLabel158.Size = new System.Drawing.Size(215, 16);
            this.ultraLabel158.TabIndex = 0;
            this.ultraLabel158.Text = "Distance from the nearest distributors:";
            // 
            // ultraLabel149
            // 
            this.ultraLabel149.AutoSize = true;
            this.ultraLabel149.Location = new System.Drawing.Point(497, 180);
            this.ultraLabel149.Name = "ultraLabel149";
            this.ultraLabel149.Size = new System.Drawing.Size(81, 16);
            this.ultraLabel149.TabIndex = 0;
            this.ultraLabel149.Text = "Is not crossed";
            // 
            // ultraLabel161
            // 
            this.ultraLabel161.AutoSize = true;
            this.ultraLabel161.Location = new System.Drawing.Point(480, 360);
            this.ultraLabel161.Name = "ultraLabel161";
            this.ultraLabel161.Size = new System.Drawing.Size(250, 16);
            this.ultraLabel161.TabIndex = 0;
            this.ultraLabel161.Text = "Proposed Business Volume for this FY (in Rs)";
            // 
            // ultraLabel156
            // 
            this.ultraLabel156.AutoSize = true;
            this.ultraLabel156.Location = new System.Drawing.Point(504, 253);
            this.ultraLabel156.Name = "ultraLabel156";
            this.ultraLabel156.Size = new System.Drawing.Size(306, 16);
            this.ultraLabel156.TabIndex = 0;
            this.ultraLabel156.Text = "Name of the nearest distributors (can be more than 1):";
            // 
            // ultraLabel148
            // 
            this.ultraLabel148.AutoSize = true;
            this.ultraLabel148.Location = new System.Drawing.Point(497, 158);
            this.ultraLabel148.Name = "ultraLabel148";
            this.ultraLabel148.Size = new System.Drawing.Size(97, 16);
            this.ultraLabel148.TabIndex = 0;
            this.ultraLabel148.Text = "Contains no date";
            // 
            // ultraLabel145
            // 
            this.ultraLabel145.AutoSize = true;
            this.ultraLabel145.Location = new System.Drawing.Point(23, 306);
            this.ultraLabel145.Name = "ultraLabel145";
            this.ultraLabel145.Size = new System.Drawing.Size(116, 16);
            this.ultraLabel145.TabIndex = 0;
            this.ultraLabel145.Text = "Signed and stamped";
            // 
            // ultraLabel146
            // 
            this.ultraLabel146.AutoSize = true;
            this.ultraLabel146.Location = new System.Drawing.Point(497, 136);
            this.ultraLabel146.Name = "ultraLabel146";
            this.ultraLabel146.Size = new System.Drawing.Size(292, 16);
            this.ultraLabel146.TabIndex = 0;
            this.ultraLabel146.Text = "Contains valid signature of representative and stamp";
            // 
            // ultraLabel147
            // 
            this.ultraLabel147.AutoSize = true;
            this.ultraLabel147.Location = new System.Drawing.Point(24, 281);
            this.ultraLabel147.Name = "ultraLabel147";
            this.ultraLabel147.Size = new System.Drawing.Size(343, 16);
            this.ultraLabel147.TabIndex = 0;
            this.ultraLabel147.Text = "Primary bank account of business with signiﬁcant transactions";
            // 
            // ultraLabel143
            // 
            this.ultraLabel143.AutoSize = true;
            this.ultraLabel143.Location = new System.Drawing.Point(497, 44);
            this.ultraLabel143.Name = "ultraLabel143";
            this.ultraLabel143.Size = new System.Drawing.Size(42, 16);
            this.ultraLabel143.TabIndex = 0;
            this.ultraLabel143.Text = "Upload";
            // 
            // ultraLabel152
            // 
            this.ultraLabel152.AutoSize = true;
            this.ultraLabel152.Location = new System.Drawing.Point(23, 210);
            this.ultraLabel152.Name = "ultraLabel152";
            this.ultraLabel152.Size = new System.Drawing.Size(42, 16);
            this.ultraLabel152.TabIndex = 0;
            this.ultraLabel152.Text = "Upload";
            // 
            // ultraLabel141
            // 
            this.ultraLabel141.AutoSize = true;
            this.ultraLabel141.Location = new System.Drawing.Point(497, 111);
            this.ultraLabel141.Name = "ultraLabel141";
            this.ultraLabel141.Size = new System.Drawing.Size(164, 16);
            this.ultraLabel141.TabIndex = 0;
            this.ultraLabel141.Text = "Not of any cooperative banks";
            // 
            // ultraLabel157
            // 
            this.ultraLabel157.AutoSize = true;
            this.ultraLabel157.Location = new System.Drawing.Point(23, 256);
            this.ultraLabel157.Name = "ultraLabel157";
            this.ultraLabel157.Size = new System.Drawing.Size(148, 16);
            this.ultraLabel157.TabIndex = 0;
            this.ultraLabel157.Text = "Period is for last 3 months";
            // 
            // ultraLabel140
            // 
            this.ultraLabel140.AutoSize = true;
            this.ultraLabel140.Location = new System.Drawing.Point(497, 68);
            this.ultraLabel140.Name = "ultraLabel140";
            this.ultraLabel140.Size = new System.Drawing.Size(60, 16);
            this.ultraLabel140.TabIndex = 0;
            this.ultraLabel140.Text = "3 cheques";
            // 
            // ultraLabel159
            // 
            this.ultraLabel159.AutoSize = true;
            this.ultraLabel159.Location = new System.Drawing.Point(23, 234);
            this.ultraLabel159.Name = "ultraLabel159";
            this.ultraLabel159.Size = new System.Drawing.Size(211, 16);
            this.ultraLabel159.TabIndex = 0;
            this.ultraLabel159.Text = "Name on account tallies with ID Proof";
            // 
            // ultraLabel154
            // 
            this.ultraLabel154.AutoSize = true;
            this.ultraLabel154.Location = new System.Drawing.Point(23, 367);
            this.ultraLabel154.Name = "ultraLabel154";
            this.ultraLabel154.Size = new System.Drawing.Size(200, 16);
            this.ultraLabel154.TabIndex = 0;
            this.ultraLabel154.Text = "Security Deposit Amount (Min. 10K)";
            // 
            // ultraLabel155
            // 
            this.ultraLabel155.AutoSize = true;
            this.ultraLabel155.Location = new System.Drawing.Point(480, 231);
            this.ultraLabel155.Name = "ultraLabel155";
            this.ultraLabel155.Size = new System.Drawing.Size(148, 16);
            this.ultraLabel155.TabIndex = 0;
            this.ultraLabel155.Text = "Effect on Existing Network";
            // 
            // ultraLabel153
            // 
            this.ultraLabel153.AutoSize = true;
            this.ultraLabel153.Location = new System.Drawing.Point(480, 211);
            this.ultraLabel153.Name = "ultraLabel153";
            this.ultraLabel153.Size = new System.Drawing.Size(316, 16);
            this.ultraLabel153.TabIndex = 0;
            this.ultraLabel153.Text = "Existing Distributor of Northfield Crop Products";
            // 
            // ultraLabel150
            // 
            this.ultraLabel150.AutoSize = true;
            this.ultraLabel150.Location = new System.Drawing.Point(6, 341);
            this.ultraLabel150.Name = "ultraLabel150";
            this.ultraLabel150.Size = new System.Drawing.Size(198, 16);
            this.ultraLabel150.TabIndex = 0;
            this.ultraLabel150.Text = "Security Deposit has been collected";
            // 
            // ultraLabel139
            // 
            this.ultraLabel139.AutoSize = true;
            this.ultraLabel139.Location = new System.Drawing.Point(480, 20);
            this.ultraLabel139.Name = "ultraLabel139";
            this.ultraLabel139.Size = new System.Drawing.Size(85, 16);
            this.ultraLabel139.TabIndex = 0;
            this.ultraLabel139.Text = "Blank Cheques";
            // 
            // ultraLabel164
            // 
            this.ultraLabel164.AutoSize = true;
            this.ultraLabel164.Location = new System.Drawing.Point(6, 186);
            this.ultraLabel164.Name = "ultraLabel164";
            this.ultraLabel164.Size = new System.Drawing.Size(277, 16);
            this.ultraLabel164.TabIndex = 0;
            this.ultraLabel164.Text = "Statement of primary bank account(s) of business";
            // 
            // uPanelBottom
            // 
            // 
            // uPanelBottom.ClientArea
            // 
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnRejectionReason);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnHelp);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnSaveAsDraft);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnLast);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnSendForApproval);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnNext);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnPrevious);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnFirst);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnClose);
            this.uPanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.uPanelBottom.Location = new System.Drawing.Point(4, 496);
            this.uPanelBottom.Name = "uPanelBottom";
            this.uPanelBottom.Size = new System.Drawing.Size(1012, 30);
            this.uPanelBottom.TabIndex = 16;
            // 
            // uBtnRejectionReason
            // 
            ___appearance80.Image = global::CMS.Properties.Resources.reason;
            this.uBtnRejectionReason.Appearance = ___appearance80;
            this.uBtnRejectionReason.Dock = System.Windows.Forms.DockStyle.Left;
            this.uBtnRejectionReason.Location = new System.Drawing.Point(335, 0);
            this.uBtnRejectionReason.Name = "uBtnRejectionReason";
            this.uBtnRejectionReason.Size = new System.Drawing.Size(130, 30);
            this.uBtnRejectionReason.TabIndex = 10;
            this.uBtnRejectionReason.Text = "Rejection Reason";
            this.uBtnRejectionReason.Visible = false;
            this.uBtnRejectionReason.Click += new System.EventHandler(this.uBtnRejectionReason_Click);
            // 
            // uBtnHelp
            // 
            ___appearance81.Image = global::CMS.Properties.Resources.FAQ;
            ___appearance81.ImageHAlign = Infragistics.Win.HAlign.Center;
            ___appearance81.ImageVAlign = Infragistics.Win.VAlign.Middle;
            this.uBtnHelp.Appearance = ___appearance81;
            this.uBtnHelp.Dock = System.Windows.Forms.DockStyle.Left;
            this.uBtnHelp.Location = new System.Drawing.Point(305, 0);
            this.uBtnHelp.Name = "uBtnHelp";
            this.uBtnHelp.Size = new System.Drawing.Size(30, 30);
            this.uBtnHelp.TabIndex = 7;
            this.uBtnHelp.Click += new System.EventHandler(this.uBtnHelp_Click);
            // 
            // uBtnSaveAsDraft
            // 
            ___appearance82.Image = global::CMS.Properties.Resources.Save;
            this.uBtnSaveAsDraft.Appearance = ___appearance82;
            this.uBtnSaveAsDraft.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnSaveAsDraft.Location = new System.Drawing.Point(674, 0);
            this.uBtnSaveAsDraft.Name = "uBtnSaveAsDraft";
            this.uBtnSaveAsDraft.Size = new System.Drawing.Size(113, 30);
            this.uBtnSaveAsDraft.TabIndex = 6;
            this.uBtnSaveAsDraft.Text = "Save As Draft";
            this.uBtnSaveAsDraft.Click += new System.EventHandler(this.uBtnSaveAsDraft_Click);
            // 
            // uBtnLast
            // 
            ___appearance83.Image = global::CMS.Properties.Resources.last;
            ___appearance83.ImageHAlign = Infragistics.Win.HAlign.Right;
            this.uBtnLast.Appearance = ___appearance83;
            this.uBtnLast.Dock = System.Windows.Forms.DockStyle.Left;
            this.uBtnLast.Location = new System.Drawing.Point(230, 0);
            this.uBtnLast.Name = "uBtnLast";
            this.uBtnLast.Size = new System.Drawing.Size(75, 30);
            this.uBtnLast.TabIndex = 3;
            this.uBtnLast.Text = "Last";
            this.uBtnLast.Click += new System.EventHandler(this.uBtnLast_Click);
            // 
            // uBtnSendForApproval
            // 
            ___appearance77.Image = global::CMS.Properties.Resources.send_for_approval;
            this.uBtnSendForApproval.Appearance = ___appearance77;
            this.uBtnSendForApproval.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnSendForApproval.Location = new System.Drawing.Point(787, 0);
            this.uBtnSendForApproval.Name = "uBtnSendForApproval";
            this.uBtnSendForApproval.Size = new System.Drawing.Size(150, 30);
            this.uBtnSendForApproval.TabIndex = 4;
            this.uBtnSendForApproval.Text = "Send For Approval";
            this.uBtnSendForApproval.Click += new System.EventHandler(this.uBtnSendForApproval_Click);
            // 
            // uBtnNext
            // 
            ___appearance84.Image = global::CMS.Properties.Resources.next;
            ___appearance84.ImageHAlign = Infragistics.Win.HAlign.Right;
            this.uBtnNext.Appearance = ___appearance84;
            this.uBtnNext.Dock = System.Windows.Forms.DockStyle.Left;
            this.uBtnNext.Location = new System.Drawing.Point(155, 0);
            this.uBtnNext.Name = "uBtnNext";
        }
    }
}
