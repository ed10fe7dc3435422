/*
 * Sets up disabled Yes/No choices, read-only credit fields, navigation buttons and eleven tabs,
 * then ends batched control initialization.
 */
namespace CMS
{
    public partial class BrandDistributorInformationViewForm
    {
        /// <summary>
        /// Property setting comes before the closing EndInit and ResumeLayout calls, so layout runs
        /// once everything is set.
        /// </summary>
        private void InitializeComponentPart8()
        {
            Infragistics.Win.ValueListItem valueListItem61 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem62 = new Infragistics.Win.ValueListItem();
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
            Infragistics.Win.Appearance appearance16 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance17 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance18 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance19 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance20 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab1 = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab2 = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab3 = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab4 = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab5 = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab6 = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab7 = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab8 = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab9 = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab10 = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab11 = new Infragistics.Win.UltraWinTabControl.UltraTab();
            this.ultraLabel144.Name = "ultraLabel144";
            this.ultraLabel144.Size = new System.Drawing.Size(81, 16);
            this.ultraLabel144.TabIndex = 137;
            this.ultraLabel144.Text = "Is not crossed";
            // 
            // ultraLabel151
            // 
            this.ultraLabel151.AutoSize = true;
            this.ultraLabel151.Location = new System.Drawing.Point(33, 319);
            this.ultraLabel151.Name = "ultraLabel151";
            this.ultraLabel151.Size = new System.Drawing.Size(97, 16);
            this.ultraLabel151.TabIndex = 138;
            this.ultraLabel151.Text = "Contains no date";
            // 
            // ultraLabel160
            // 
            this.ultraLabel160.AutoSize = true;
            this.ultraLabel160.Location = new System.Drawing.Point(33, 297);
            this.ultraLabel160.Name = "ultraLabel160";
            this.ultraLabel160.Size = new System.Drawing.Size(292, 16);
            this.ultraLabel160.TabIndex = 139;
            this.ultraLabel160.Text = "Contains valid signature of representative and stamp";
            // 
            // ultraLabel162
            // 
            this.ultraLabel162.AutoSize = true;
            this.ultraLabel162.Location = new System.Drawing.Point(33, 272);
            this.ultraLabel162.Name = "ultraLabel162";
            this.ultraLabel162.Size = new System.Drawing.Size(164, 16);
            this.ultraLabel162.TabIndex = 141;
            this.ultraLabel162.Text = "Not of any cooperative banks";
            // 
            // ultraLabel163
            // 
            this.ultraLabel163.AutoSize = true;
            this.ultraLabel163.Location = new System.Drawing.Point(33, 227);
            this.ultraLabel163.Name = "ultraLabel163";
            this.ultraLabel163.Size = new System.Drawing.Size(60, 16);
            this.ultraLabel163.TabIndex = 142;
            this.ultraLabel163.Text = "3 cheques";
            // 
            // ultraLabel172
            // 
            this.ultraLabel172.AutoSize = true;
            this.ultraLabel172.Location = new System.Drawing.Point(16, 205);
            this.ultraLabel172.Name = "ultraLabel172";
            this.ultraLabel172.Size = new System.Drawing.Size(259, 16);
            this.ultraLabel172.TabIndex = 143;
            this.ultraLabel172.Text = "Blank Cheques for SELRADEX Crop Science Pvt. Ltd.";
            // 
            // uOptELVOVELRepresentativeSignatureOnPage6
            // 
            this.uOptELVOVELRepresentativeSignatureOnPage6.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptELVOVELRepresentativeSignatureOnPage6.Enabled = false;
            valueListItem61.DataValue = "Yes";
            valueListItem61.DisplayText = "Yes";
            valueListItem62.DataValue = "No";
            valueListItem62.DisplayText = "No";
            this.uOptELVOVELRepresentativeSignatureOnPage6.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem61,
            valueListItem62});
            this.uOptELVOVELRepresentativeSignatureOnPage6.ItemSpacingHorizontal = 10;
            this.uOptELVOVELRepresentativeSignatureOnPage6.Location = new System.Drawing.Point(312, 174);
            this.uOptELVOVELRepresentativeSignatureOnPage6.Name = "uOptELVOVELRepresentativeSignatureOnPage6";
            this.uOptELVOVELRepresentativeSignatureOnPage6.Size = new System.Drawing.Size(90, 17);
            this.uOptELVOVELRepresentativeSignatureOnPage6.TabIndex = 7;
            // 
            // uOptELVOVELRepresentativePhotographOnPage1
            // 
            this.uOptELVOVELRepresentativePhotographOnPage1.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptELVOVELRepresentativePhotographOnPage1.Enabled = false;
            valueListItem63.DataValue = "Yes";
            valueListItem63.DisplayText = "Yes";
            valueListItem64.DataValue = "No";
            valueListItem64.DisplayText = "No";
            this.uOptELVOVELRepresentativePhotographOnPage1.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem63,
            valueListItem64});
            this.uOptELVOVELRepresentativePhotographOnPage1.ItemSpacingHorizontal = 10;
            this.uOptELVOVELRepresentativePhotographOnPage1.Location = new System.Drawing.Point(312, 152);
            this.uOptELVOVELRepresentativePhotographOnPage1.Name = "uOptELVOVELRepresentativePhotographOnPage1";
            this.uOptELVOVELRepresentativePhotographOnPage1.Size = new System.Drawing.Size(90, 17);
            this.uOptELVOVELRepresentativePhotographOnPage1.TabIndex = 6;
            // 
            // ultraLabel12
            // 
            this.ultraLabel12.AutoSize = true;
            this.ultraLabel12.Location = new System.Drawing.Point(16, 174);
            this.ultraLabel12.Name = "ultraLabel12";
            this.ultraLabel12.Size = new System.Drawing.Size(249, 16);
            this.ultraLabel12.TabIndex = 133;
            this.ultraLabel12.Text = "Signature of representative added on Page 6";
            // 
            // ultraLabel14
            // 
            this.ultraLabel14.AutoSize = true;
            this.ultraLabel14.Location = new System.Drawing.Point(16, 152);
            this.ultraLabel14.Name = "ultraLabel14";
            this.ultraLabel14.Size = new System.Drawing.Size(262, 16);
            this.ultraLabel14.TabIndex = 134;
            this.ultraLabel14.Text = "Photograph of representative afﬁxed on Page 1";
            // 
            // uOptELVOVELRepresentativeSignatureOnPage1
            // 
            this.uOptELVOVELRepresentativeSignatureOnPage1.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptELVOVELRepresentativeSignatureOnPage1.Enabled = false;
            valueListItem65.DataValue = "Yes";
            valueListItem65.DisplayText = "Yes";
            valueListItem66.DataValue = "No";
            valueListItem66.DisplayText = "No";
            this.uOptELVOVELRepresentativeSignatureOnPage1.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem65,
            valueListItem66});
            this.uOptELVOVELRepresentativeSignatureOnPage1.ItemSpacingHorizontal = 10;
            this.uOptELVOVELRepresentativeSignatureOnPage1.Location = new System.Drawing.Point(312, 132);
            this.uOptELVOVELRepresentativeSignatureOnPage1.Name = "uOptELVOVELRepresentativeSignatureOnPage1";
            this.uOptELVOVELRepresentativeSignatureOnPage1.Size = new System.Drawing.Size(90, 17);
            this.uOptELVOVELRepresentativeSignatureOnPage1.TabIndex = 5;
            // 
            // uOptELVOVELFilledupPage3MandetoryFields
            // 
            this.uOptELVOVELFilledupPage3MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptELVOVELFilledupPage3MandetoryFields.Enabled = false;
            valueListItem67.DataValue = "Yes";
            valueListItem67.DisplayText = "Yes";
            valueListItem68.DataValue = "No";
            valueListItem68.DisplayText = "No";
            this.uOptELVOVELFilledupPage3MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem67,
            valueListItem68});
            this.uOptELVOVELFilledupPage3MandetoryFields.ItemSpacingHorizontal = 10;
            this.uOptELVOVELFilledupPage3MandetoryFields.Location = new System.Drawing.Point(312, 66);
            this.uOptELVOVELFilledupPage3MandetoryFields.Name = "uOptELVOVELFilledupPage3MandetoryFields";
            this.uOptELVOVELFilledupPage3MandetoryFields.Size = new System.Drawing.Size(90, 17);
            this.uOptELVOVELFilledupPage3MandetoryFields.TabIndex = 2;
            // 
            // uOptELVOVELFilledupPage6MandetoryFields
            // 
            this.uOptELVOVELFilledupPage6MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptELVOVELFilledupPage6MandetoryFields.Enabled = false;
            valueListItem69.DataValue = "Yes";
            valueListItem69.DisplayText = "Yes";
            valueListItem70.DataValue = "No";
            valueListItem70.DisplayText = "No";
            this.uOptELVOVELFilledupPage6MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem69,
            valueListItem70});
            this.uOptELVOVELFilledupPage6MandetoryFields.ItemSpacingHorizontal = 10;
            this.uOptELVOVELFilledupPage6MandetoryFields.Location = new System.Drawing.Point(312, 110);
            this.uOptELVOVELFilledupPage6MandetoryFields.Name = "uOptELVOVELFilledupPage6MandetoryFields";
            this.uOptELVOVELFilledupPage6MandetoryFields.Size = new System.Drawing.Size(90, 17);
            this.uOptELVOVELFilledupPage6MandetoryFields.TabIndex = 4;
            // 
            // uOptELVOVELFilledupPage2MandetoryFields
            // 
            this.uOptELVOVELFilledupPage2MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptELVOVELFilledupPage2MandetoryFields.Enabled = false;
            valueListItem71.DataValue = "Yes";
            valueListItem71.DisplayText = "Yes";
            valueListItem72.DataValue = "No";
            valueListItem72.DisplayText = "No";
            this.uOptELVOVELFilledupPage2MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem71,
            valueListItem72});
            this.uOptELVOVELFilledupPage2MandetoryFields.ItemSpacingHorizontal = 10;
            this.uOptELVOVELFilledupPage2MandetoryFields.Location = new System.Drawing.Point(312, 44);
            this.uOptELVOVELFilledupPage2MandetoryFields.Name = "uOptELVOVELFilledupPage2MandetoryFields";
            this.uOptELVOVELFilledupPage2MandetoryFields.Size = new System.Drawing.Size(90, 17);
            this.uOptELVOVELFilledupPage2MandetoryFields.TabIndex = 1;
            // 
            // uOptELVOVELFilledupPage4MandetoryFields
            // 
            this.uOptELVOVELFilledupPage4MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptELVOVELFilledupPage4MandetoryFields.Enabled = false;
            valueListItem73.DataValue = "Yes";
            valueListItem73.DisplayText = "Yes";
            valueListItem74.DataValue = "No";
            valueListItem74.DisplayText = "No";
            this.uOptELVOVELFilledupPage4MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem73,
            valueListItem74});
            this.uOptELVOVELFilledupPage4MandetoryFields.ItemSpacingHorizontal = 10;
            this.uOptELVOVELFilledupPage4MandetoryFields.Location = new System.Drawing.Point(312, 88);
            this.uOptELVOVELFilledupPage4MandetoryFields.Name = "uOptELVOVELFilledupPage4MandetoryFields";
            this.uOptELVOVELFilledupPage4MandetoryFields.Size = new System.Drawing.Size(90, 17);
            this.uOptELVOVELFilledupPage4MandetoryFields.TabIndex = 3;
            // 
            // uOptELVOVELFilledupPage1MandetoryFields
            // 
            this.uOptELVOVELFilledupPage1MandetoryFields.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptELVOVELFilledupPage1MandetoryFields.Enabled = false;
            valueListItem75.DataValue = "Yes";
            valueListItem75.DisplayText = "Yes";
            valueListItem76.DataValue = "No";
            valueListItem76.DisplayText = "No";
            this.uOptELVOVELFilledupPage1MandetoryFields.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem75,
            valueListItem76});
            this.uOptELVOVELFilledupPage1MandetoryFields.ItemSpacingHorizontal = 10;
            this.uOptELVOVELFilledupPage1MandetoryFields.Location = new System.Drawing.Point(312, 20);
            this.uOptELVOVELFilledupPage1MandetoryFields.Name = "uOptELVOVELFilledupPage1MandetoryFields";
            this.uOptELVOVELFilledupPage1MandetoryFields.Size = new System.Drawing.Size(90, 17);
            this.uOptELVOVELFilledupPage1MandetoryFields.TabIndex = 0;
            // 
            // ultraLabel31
            // 
            this.ultraLabel31.AutoSize = true;
            this.ultraLabel31.Location = new System.Drawing.Point(16, 132);
            this.ultraLabel31.Name = "ultraLabel31";
            this.ultraLabel31.Size = new System.Drawing.Size(249, 16);
            this.ultraLabel31.TabIndex = 121;
            this.ultraLabel31.Text = "Signature of representative added on Page 1";
            // 
            // ultraLabel110
            // 
            this.ultraLabel110.AutoSize = true;
            this.ultraLabel110.Location = new System.Drawing.Point(16, 66);
            this.ultraLabel110.Name = "ultraLabel110";
            this.ultraLabel110.Size = new System.Drawing.Size(211, 16);
            this.ultraLabel110.TabIndex = 122;
            this.ultraLabel110.Text = "2 Mandatory ﬁelds on Page 3 ﬁlled up";
            // 
            // ultraLabel125
            // 
            this.ultraLabel125.AutoSize = true;
            this.ultraLabel125.Location = new System.Drawing.Point(16, 110);
            this.ultraLabel125.Name = "ultraLabel125";
            this.ultraLabel125.Size = new System.Drawing.Size(211, 16);
            this.ultraLabel125.TabIndex = 123;
            this.ultraLabel125.Text = "4 Mandatory ﬁelds on Page 6 ﬁlled up";
            // 
            // ultraLabel126
            // 
            this.ultraLabel126.AutoSize = true;
            this.ultraLabel126.Location = new System.Drawing.Point(16, 44);
            this.ultraLabel126.Name = "ultraLabel126";
            this.ultraLabel126.Size = new System.Drawing.Size(211, 16);
            this.ultraLabel126.TabIndex = 124;
            this.ultraLabel126.Text = "4 Mandatory ﬁelds on Page 2 ﬁlled up";
            // 
            // ultraLabel131
            // 
            this.ultraLabel131.AutoSize = true;
            this.ultraLabel131.Location = new System.Drawing.Point(16, 88);
            this.ultraLabel131.Name = "ultraLabel131";
            this.ultraLabel131.Size = new System.Drawing.Size(211, 16);
            this.ultraLabel131.TabIndex = 125;
            this.ultraLabel131.Text = "6 Mandatory ﬁelds on Page 4 ﬁlled up";
            // 
            // ultraLabel132
            // 
            this.ultraLabel132.AutoSize = true;
            this.ultraLabel132.Location = new System.Drawing.Point(16, 21);
            this.ultraLabel132.Name = "ultraLabel132";
            this.ultraLabel132.Size = new System.Drawing.Size(217, 16);
            this.ultraLabel132.TabIndex = 126;
            this.ultraLabel132.Text = "14 Mandatory ﬁelds on Page 1 ﬁlled up";
            // 
            // ultraTabPageControl4
            // 
            this.ultraTabPageControl4.Controls.Add(this.ultraGroupBox19);
            this.ultraTabPageControl4.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabPageControl4.Name = "ultraTabPageControl4";
            this.ultraTabPageControl4.Size = new System.Drawing.Size(992, 448);
            // 
            // ultraGroupBox19
            // 
            this.ultraGroupBox19.Controls.Add(this.uTxtRequesterJustification);
            this.ultraGroupBox19.Controls.Add(this.uTxtRequiredCreditLimit);
            this.ultraGroupBox19.Controls.Add(this.uTxtProposedBusinessVolume);
            this.ultraGroupBox19.Controls.Add(this.ultraLabel186);
            this.ultraGroupBox19.Controls.Add(this.ultraLabel187);
            this.ultraGroupBox19.Controls.Add(this.ultraLabel188);
            this.ultraGroupBox19.Location = new System.Drawing.Point(18, 18);
            this.ultraGroupBox19.Name = "ultraGroupBox19";
            this.ultraGroupBox19.Size = new System.Drawing.Size(744, 139);
            this.ultraGroupBox19.TabIndex = 0;
            this.ultraGroupBox19.Text = "Creditlimit Information";
            // 
            // uTxtRequesterJustification
            // 
            this.uTxtRequesterJustification.Location = new System.Drawing.Point(329, 50);
            this.uTxtRequesterJustification.Multiline = true;
            this.uTxtRequesterJustification.Name = "uTxtRequesterJustification";
            this.uTxtRequesterJustification.ReadOnly = true;
            this.uTxtRequesterJustification.Size = new System.Drawing.Size(400, 74);
            this.uTxtRequesterJustification.TabIndex = 2;
            // 
            // uTxtRequiredCreditLimit
            // 
            this.uTxtRequiredCreditLimit.Location = new System.Drawing.Point(107, 101);
            this.uTxtRequiredCreditLimit.Name = "uTxtRequiredCreditLimit";
            this.uTxtRequiredCreditLimit.ReadOnly = true;
            this.uTxtRequiredCreditLimit.Size = new System.Drawing.Size(158, 23);
            this.uTxtRequiredCreditLimit.TabIndex = 1;
            // 
            // uTxtProposedBusinessVolume
            // 
            this.uTxtProposedBusinessVolume.Location = new System.Drawing.Point(107, 50);
            this.uTxtProposedBusinessVolume.Name = "uTxtProposedBusinessVolume";
            this.uTxtProposedBusinessVolume.ReadOnly = true;
            this.uTxtProposedBusinessVolume.Size = new System.Drawing.Size(158, 23);
            this.uTxtProposedBusinessVolume.TabIndex = 0;
            // 
            // ultraLabel186
            // 
            this.ultraLabel186.AutoSize = true;
            this.ultraLabel186.Location = new System.Drawing.Point(313, 33);
            this.ultraLabel186.Name = "ultraLabel186";
            this.ultraLabel186.Size = new System.Drawing.Size(69, 16);
            this.ultraLabel186.TabIndex = 83;
            this.ultraLabel186.Text = "Justification";
            // 
            // ultraLabel187
            // 
            this.ultraLabel187.AutoSize = true;
            this.ultraLabel187.Location = new System.Drawing.Point(15, 79);
            this.ultraLabel187.Name = "ultraLabel187";
            this.ultraLabel187.Size = new System.Drawing.Size(159, 16);
            this.ultraLabel187.TabIndex = 84;
            this.ultraLabel187.Text = "Credit Limit Required (in Rs)";
            // 
            // ultraLabel188
            // 
            this.ultraLabel188.AutoSize = true;
            this.ultraLabel188.Location = new System.Drawing.Point(15, 33);
            this.ultraLabel188.Name = "ultraLabel188";
            this.ultraLabel188.Size = new System.Drawing.Size(250, 16);
            this.ultraLabel188.TabIndex = 85;
            this.ultraLabel188.Text = "Proposed Business Volume for this FY (in Rs)";
            // 
            // uPanelBottom
            // 
            // 
            // uPanelBottom.ClientArea
            // 
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnLast);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnNext);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnPrevious);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnFirst);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnClose);
            this.uPanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.uPanelBottom.Location = new System.Drawing.Point(4, 475);
            this.uPanelBottom.Name = "uPanelBottom";
            this.uPanelBottom.Size = new System.Drawing.Size(992, 30);
            this.uPanelBottom.TabIndex = 1;
            // 
            // uBtnLast
            // 
            appearance16.Image = global::CMS.Properties.Resources.last;
            appearance16.ImageHAlign = Infragistics.Win.HAlign.Right;
            this.uBtnLast.Appearance = appearance16;
            this.uBtnLast.Dock = System.Windows.Forms.DockStyle.Left;
            this.uBtnLast.Location = new System.Drawing.Point(230, 0);
            this.uBtnLast.Name = "uBtnLast";
            this.uBtnLast.Size = new System.Drawing.Size(76, 30);
            this.uBtnLast.TabIndex = 3;
            this.uBtnLast.Text = "Last";
            this.uBtnLast.Click += new System.EventHandler(this.uBtnLast_Click);
            // 
            // uBtnNext
            // 
            appearance17.Image = global::CMS.Properties.Resources.next;
            appearance17.ImageHAlign = Infragistics.Win.HAlign.Right;
            this.uBtnNext.Appearance = appearance17;
            this.uBtnNext.Dock = System.Windows.Forms.DockStyle.Left;
            this.uBtnNext.Location = new System.Drawing.Point(155, 0);
            this.uBtnNext.Name = "uBtnNext";
            this.uBtnNext.Size = new System.Drawing.Size(75, 30);
            this.uBtnNext.TabIndex = 2;
            this.uBtnNext.Text = "Next";
            this.uBtnNext.Click += new System.EventHandler(this.uBtnNext_Click);
            // 
            // uBtnPrevious
            // 
            appearance18.Image = global::CMS.Properties.Resources.previous;
            this.uBtnPrevious.Appearance = appearance18;
            this.uBtnPrevious.Dock = System.Windows.Forms.DockStyle.Left;
            this.uBtnPrevious.Location = new System.Drawing.Point(75, 0);
            this.uBtnPrevious.Name = "uBtnPrevious";
            this.uBtnPrevious.Size = new System.Drawing.Size(80, 30);
            this.uBtnPrevious.TabIndex = 1;
            this.uBtnPrevious.Text = "Previous";
            this.uBtnPrevious.Click += new System.EventHandler(this.uBtnPrevious_Click);
            // 
            // uBtnFirst
            // 
            appearance19.Image = global::CMS.Properties.Resources.first;
            this.uBtnFirst.Appearance = appearance19;
            this.uBtnFirst.Dock = System.Windows.Forms.DockStyle.Left;
            this.uBtnFirst.Location = new System.Drawing.Point(0, 0);
            this.uBtnFirst.Name = "uBtnFirst";
            this.uBtnFirst.Size = new System.Drawing.Size(75, 30);
            this.uBtnFirst.TabIndex = 0;
            this.uBtnFirst.Text = "First";
            this.uBtnFirst.Click += new System.EventHandler(this.uBtnFirst_Click);
            // 
            // uBtnClose
            // 
            appearance20.Image = global::CMS.Properties.Resources.close;
            this.uBtnClose.Appearance = appearance20;
            this.uBtnClose.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnClose.Location = new System.Drawing.Point(917, 0);
            this.uBtnClose.Name = "uBtnClose";
            this.uBtnClose.Size = new System.Drawing.Size(75, 30);
            this.uBtnClose.TabIndex = 8;
            this.uBtnClose.Text = "Close";
            // 
            // uTabCtrlDistributorship
            // 
            this.uTabCtrlDistributorship.Controls.Add(this.ultraTabSharedControlsPage1);
            this.uTabCtrlDistributorship.Controls.Add(this.uTabPageCtrlBasicInfo);
            this.uTabCtrlDistributorship.Controls.Add(this.uTabPageCtrlBusinessInfo);
            this.uTabCtrlDistributorship.Controls.Add(this.uTabPageCtrlCompanyInfo1);
            this.uTabCtrlDistributorship.Controls.Add(this.uTabPageCtrlCompanyInfo2);
            this.uTabCtrlDistributorship.Controls.Add(this.uTabPageCtrlCompanyInfo3);
            this.uTabCtrlDistributorship.Controls.Add(this.uTabPageCtrlCompanyInfo4);
            this.uTabCtrlDistributorship.Controls.Add(this.uTabPageCtrlCompanyInfo6);
            this.uTabCtrlDistributorship.Controls.Add(this.ultraTabPageControl1);
            this.uTabCtrlDistributorship.Controls.Add(this.ultraTabPageControl2);
            this.uTabCtrlDistributorship.Controls.Add(this.ultraTabPageControl3);
            this.uTabCtrlDistributorship.Controls.Add(this.ultraTabPageControl4);
            this.uTabCtrlDistributorship.Dock = System.Windows.Forms.DockStyle.Fill;
            this.uTabCtrlDistributorship.Location = new System.Drawing.Point(4, 27);
            this.uTabCtrlDistributorship.Name = "uTabCtrlDistributorship";
            this.uTabCtrlDistributorship.SharedControlsPage = this.ultraTabSharedControlsPage1;
            this.uTabCtrlDistributorship.Size = new System.Drawing.Size(992, 448);
            this.uTabCtrlDistributorship.Style = Infragistics.Win.UltraWinTabControl.UltraTabControlStyle.PropertyPage2003;
            this.uTabCtrlDistributorship.TabIndex = 0;
            // 
            // ultraTab1
            // 
            ultraTab1.TabPage = this.uTabPageCtrlBasicInfo;
            ultraTab1.Text = "BasicInfo";
            ultraTab2.TabPage = this.uTabPageCtrlBusinessInfo;
            ultraTab2.Text = "BusinessInfo";
            ultraTab3.TabPage = this.uTabPageCtrlCompanyInfo1;
            ultraTab3.Text = "CompanyInfo-01";
            ultraTab4.TabPage = this.uTabPageCtrlCompanyInfo2;
            ultraTab4.Text = "CompanyInfo-02";
            ultraTab5.TabPage = this.uTabPageCtrlCompanyInfo3;
            ultraTab5.Text = "CompanyInfo-03";
            ultraTab6.TabPage = this.uTabPageCtrlCompanyInfo4;
            ultraTab6.Text = "CompanyInfo-04";
            ultraTab7.TabPage = this.uTabPageCtrlCompanyInfo6;
            ultraTab7.Text = "CompanyInfo-06";
            ultraTab8.TabPage = this.ultraTabPageControl1;
            ultraTab8.Text = "BankingInfo";
            ultraTab9.TabPage = this.ultraTabPageControl2;
            ultraTab9.Text = "DocumentInfo";
            ultraTab10.TabPage = this.ultraTabPageControl3;
            ultraTab10.Text = "SELRADEX-ELVOVEL";
            ultraTab11.TabPage = this.ultraTabPageControl4;
            ultraTab11.Text = "CreditlimitInfo";
            this.uTabCtrlDistributorship.Tabs.AddRange(new Infragistics.Win.UltraWinTabControl.UltraTab[] {
            ultraTab1,
            ultraTab2,
            ultraTab3,
            ultraTab4,
            ultraTab5,
            ultraTab6,
            ultraTab7,
            ultraTab8,
            ultraTab9,
            ultraTab10,
            ultraTab11});
            this.uTabCtrlDistributorship.SelectedTabChanged += new Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventHandler(this.uTabCtrlDistributorship_SelectedTabChanged);
            // 
            // ultraTabSharedControlsPage1
            // 
            this.ultraTabSharedControlsPage1.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabSharedControlsPage1.Name = "ultraTabSharedControlsPage1";
            this.ultraTabSharedControlsPage1.Size = new System.Drawing.Size(992, 448);
            // 
            // uTxtCompany
            // 
            this.uTxtCompany.Location = new System.Drawing.Point(180, 234);
            this.uTxtCompany.Name = "uTxtCompany";
            this.uTxtCompany.ReadOnly = true;
            this.uTxtCompany.Size = new System.Drawing.Size(286, 23);
            this.uTxtCompany.TabIndex = 6;
            // 
            // BrandDistributorInformationViewForm
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(7F, 14F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(1000, 509);
            this.Controls.Add(this.uTabCtrlDistributorship);
            this.Controls.Add(this.uPanelBottom);
            this.Name = "BrandDistributorInformationViewForm";
            this.Text = "Distributorship Information (Brand)";
            this.Load += new System.EventHandler(this.BrandDistributorInformationViewForm_Load);
            this.Controls.SetChildIndex(this.uPanelBottom, 0);
            this.Controls.SetChildIndex(this.uTabCtrlDistributorship, 0);
            this.uTabPageCtrlBasicInfo.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox5)).EndInit();
            this.ultraGroupBox5.ResumeLayout(false);
            this.ultraGroupBox5.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtJunior)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtSenior)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtGIC)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPANNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtRepresentativeName)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptRepresentativeType)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptNatureOfEntity)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtOtherNatureOfEntity)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtOrganizationName)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox1)).EndInit();
            this.ultraGroupBox1.ResumeLayout(false);
            this.ultraGroupBox1.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressState)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressDistrict)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressPIN)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressPO)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressStreet)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptTypeOfLocation)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox4)).EndInit();
            this.ultraGroupBox4.ResumeLayout(false);
            this.ultraGroupBox4.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uOptCommunicationMode)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtEmail)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtWhatsAppNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtMobileNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtResidenceNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtOfficeNo)).EndInit();
            this.uTabPageCtrlBusinessInfo.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox20)).EndInit();
            this.ultraGroupBox20.ResumeLayout(false);
            this.ultraGroupBox20.PerformLayout();
            this.ultraPanel1.ClientArea.ResumeLayout(false);
            this.ultraPanel1.ClientArea.PerformLayout();
            this.ultraPanel1.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.uOptAuthorizedPersonRelationship)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtAuthorizedPersonPhoto)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtAuthorizedPersonName)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptAuthorizedPersonGender)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox2)).EndInit();
            this.ultraGroupBox2.ResumeLayout(false);
            this.ultraGroupBox2.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtNearestDistributorsDistance)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtNearestDistributorsName)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptExistingNetworkEffect)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptExistingDistributorOfEvsaroSeeds)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptHasRegisteredGST)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox6)).EndInit();
            this.ultraGroupBox6.ResumeLayout(false);
            this.ultraGroupBox6.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtMicronutrientIssuedBy)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtMicronutrientLicenseNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptHasCompositeGST)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtGSTNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox3)).EndInit();
            this.ultraGroupBox3.ResumeLayout(false);
            this.ultraGroupBox3.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uOptPesticideLicenseRenewalApplied)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPesticideIssuedBy)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPesticideLicenseNo)).EndInit();
            this.uTabPageCtrlCompanyInfo1.ResumeLayout(false);
            this.uTabPageCtrlCompanyInfo1.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox7)).EndInit();
            this.ultraGroupBox7.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ugPesticideExp)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptIsExistingDistributorOfPesticides)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPesticidesOrMicronutrientsDealingYears)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtYearOfEstablishment)).EndInit();
            this.uTabPageCtrlCompanyInfo2.ResumeLayout(false);
            this.uTabPageCtrlCompanyInfo2.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox8)).EndInit();
            this.ultraGroupBox8.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ugMicronutrientExp)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptIsExistingDistributorOfMicronutrients)).EndInit();
            this.uTabPageCtrlCompanyInfo3.ResumeLayout(false);
            this.uTabPageCtrlCompanyInfo3.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox9)).EndInit();
            this.ultraGroupBox9.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ugMarketExp)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtOthersDistributorOf)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtSeedsDistributorOf)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uChkIsDealingInOthers)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtNonAgricultureBusinessOverview)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtFartilizerDistributorOf)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uChkIsDealingInSeeds)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uChkIsDealingInFartilizer)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptHasNonAgricultureBusiness)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptHasOtherAgricultureBusiness)).EndInit();
            this.uTabPageCtrlCompanyInfo4.ResumeLayout(false);
            this.uTabPageCtrlCompanyInfo4.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox14)).EndInit();
            this.ultraGroupBox14.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ugMicronutrientsSold)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox13)).EndInit();
            this.ultraGroupBox13.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ugPesticidesSold)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox12)).EndInit();
            this.ultraGroupBox12.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ugFungicidesSold)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox11)).EndInit();
            this.ultraGroupBox11.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ugHerbicidesSold)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtAreaOfOperation)).EndInit();
            this.uTabPageCtrlCompanyInfo6.ResumeLayout(false);
            this.uTabPageCtrlCompanyInfo6.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox10)).EndInit();
            this.ultraGroupBox10.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ugCropCultivated)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox15)).EndInit();
            this.ultraGroupBox15.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ugCommingYearSalesPlan)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtSuggestion)).EndInit();
            this.ultraTabPageControl1.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox18)).EndInit();
            this.ultraGroupBox18.ResumeLayout(false);
            this.ultraGroupBox18.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uOptHasHouseProperty)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptUsedFor4Wheelers)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptHasLandPercel)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptUsedFor2Wheelers)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptHas4Wheelers)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptHas2Wheelers)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtGodownAddress)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtOfficeAddress)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtApproxGodownSize)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtNoOf4Wheelers)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtNoOf2Wheelers)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtNumberOfEmployees)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtApproxOfficeSize)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptIsGodownOwnedByDistributor)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptIsOfficeOwnedByDistributor)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox16)).EndInit();
            this.ultraGroupBox16.ResumeLayout(false);
            this.ultraGroupBox16.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uOptHasCCODBankFacility)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptPaidThrough)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtChequeNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtSecurityDeposite)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtCCODLimitInLakhs)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtCCODBranchNameWithAddress)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtCCODBankName)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox17)).EndInit();
            this.ultraGroupBox17.ResumeLayout(false);
            this.ultraGroupBox17.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uOptPrimaryAccountType)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryAccountNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryIFSCode)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryBankName)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryBranchNameWithAddress)).EndInit();
            this.ultraTabPageControl2.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox21)).EndInit();
            this.ultraGroupBox21.ResumeLayout(false);
            this.ultraGroupBox21.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtSecurityDepositeAmount)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSecurityDepositeCollected)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptBankStatementSignedAndStamped)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptBankStatementSignificantTransaction)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptBankStatementForLast3Months)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptBankStatementTalliesWithIDProof)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptPesticideLicenseSignedAndStamped)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptPesticideLicenseRenewalAppCollected)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptIsPesticideLicenseValidFromDate)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptPesticideLicenseTalliesWithIDProof)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptGSTCertificateSignedAndStamped)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptGSTCertificateTalliesWithIDProof)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptPANSignedAndStamped)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptPANTalliesWithIDProof)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptAddressProofSignedAndStamped)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptAddressProofTalliesWIthPAN)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptAddressProofTalliesWithIDProof)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptAddressProofType)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptIDProofSignedAndStamped)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptIDProofTalliesWIthPAN)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptIDProofType)).EndInit();
            this.ultraTabPageControl3.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.uGrpBoxSELRADEX)).EndInit();
            this.uGrpBoxSELRADEX.ResumeLayout(false);
            this.uGrpBoxSELRADEX.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtSELRADEXBankNameOfBlankCheque)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSELRADEXBlankChequeIsNoCrossed)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSELRADEXBlankChequeContainsNoDate)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSELRADEXBlankChequeValidSignature)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSELRADEXBlankChequeNonCooperativeBank)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSELRADEXBlankCheque3Leaf)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSELRADEXRepresentativeSignatureOnPage6)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSELRADEXRepresentativePhotographOnPage1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSELRADEXRepresentativeSignatureOnPage1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSELRADEXFilledupPage3MandetoryFields)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSELRADEXFilledupPage6MandetoryFields)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSELRADEXFilledupPage2MandetoryFields)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSELRADEXFilledupPage4MandetoryFields)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSELRADEXFilledupPage1MandetoryFields)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uGrpBoxELVOVEL)).EndInit();
            this.uGrpBoxELVOVEL.ResumeLayout(false);
            this.uGrpBoxELVOVEL.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtELVOVELBankNameOfBlankCheque)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELBlankChequeIsNoCrossed)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELBlankChequeContainsNoDate)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELBlankChequeValidSignature)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELBlankChequeNonCooperativeBank)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELBlankCheque3Leaf)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELRepresentativeSignatureOnPage6)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELRepresentativePhotographOnPage1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELRepresentativeSignatureOnPage1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELFilledupPage3MandetoryFields)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELFilledupPage6MandetoryFields)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELFilledupPage2MandetoryFields)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELFilledupPage4MandetoryFields)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELFilledupPage1MandetoryFields)).EndInit();
            this.ultraTabPageControl4.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox19)).EndInit();
            this.ultraGroupBox19.ResumeLayout(false);
            this.ultraGroupBox19.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtRequesterJustification)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtRequiredCreditLimit)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtProposedBusinessVolume)).EndInit();
            this.uPanelBottom.ClientArea.ResumeLayout(false);
            this.uPanelBottom.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.uTabCtrlDistributorship)).EndInit();
            this.uTabCtrlDistributorship.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.uTxtCompany)).EndInit();
            this.ResumeLayout(false);

        }
    }
}
