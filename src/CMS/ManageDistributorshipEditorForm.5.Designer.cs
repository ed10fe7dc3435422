namespace CMS
{
    public partial class ManageDistributorshipEditorForm : BaseForm
    {
        private void InitializeComponentPart4()
        {
            Infragistics.Win.ValueListItem valueListItem9 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem10 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem11 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem12 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance21 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance154 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance147 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance151 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand3 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn17 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("MarketOrRegionName");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn18 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproxTurnover");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn19 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("NoOfRetailers");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn22 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("NameOfKeyRetailers");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn20 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 0);
            Infragistics.Win.Appearance appearance148 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance149 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance157 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance158 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance156 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance155 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance159 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance95 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance88 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance89 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance90 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance153 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance160 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance162 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance163 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance164 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance174 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance167 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand4 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn23 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Category");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn24 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("TypeName");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn25 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyVariety");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn26 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("CompaniesOfferingThem");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn27 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproxVolume");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn28 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 0);
            Infragistics.Win.Appearance appearance114 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance115 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance116 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance117 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance118 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance119 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance120 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance121 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance122 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance123 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance124 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem13 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem14 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem15 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem16 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance161 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance137 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance125 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance133 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance126 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance127 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance113 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand5 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn29 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Category");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn30 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("TypeName");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn31 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyVariety");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn32 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("CompaniesOfferingThem");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn33 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproxVolume");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn34 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 0);
            Infragistics.Win.Appearance appearance168 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance169 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance170 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance171 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance172 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance173 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance71 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance70 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance68 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance69 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance67 = new Infragistics.Win.Appearance();

            this.uTxtNonAgricultureBusinessOverview.Name = "uTxtNonAgricultureBusinessOverview";
            this.uTxtNonAgricultureBusinessOverview.Size = new System.Drawing.Size(490, 71);
            this.uTxtNonAgricultureBusinessOverview.TabIndex = 59;
            // 
            // uTxtFartilizerDistributorOf
            // 
            this.uTxtFartilizerDistributorOf.Location = new System.Drawing.Point(188, 355);
            this.uTxtFartilizerDistributorOf.Name = "uTxtFartilizerDistributorOf";
            this.uTxtFartilizerDistributorOf.Size = new System.Drawing.Size(279, 23);
            this.uTxtFartilizerDistributorOf.TabIndex = 59;
            // 
            // uChkIsDealingInPesticides
            // 
            this.uChkIsDealingInPesticides.CheckAlign = System.Drawing.ContentAlignment.MiddleRight;
            this.uChkIsDealingInPesticides.Location = new System.Drawing.Point(9, 381);
            this.uChkIsDealingInPesticides.Name = "uChkIsDealingInPesticides";
            this.uChkIsDealingInPesticides.Size = new System.Drawing.Size(75, 20);
            this.uChkIsDealingInPesticides.TabIndex = 63;
            this.uChkIsDealingInPesticides.Text = "Pesticides";
            // 
            // uChkIsDealingInFartilizer
            // 
            this.uChkIsDealingInFartilizer.CheckAlign = System.Drawing.ContentAlignment.MiddleRight;
            this.uChkIsDealingInFartilizer.Location = new System.Drawing.Point(9, 357);
            this.uChkIsDealingInFartilizer.Name = "uChkIsDealingInFartilizer";
            this.uChkIsDealingInFartilizer.Size = new System.Drawing.Size(75, 20);
            this.uChkIsDealingInFartilizer.TabIndex = 62;
            this.uChkIsDealingInFartilizer.Text = "Fertilizers";
            // 
            // uOptHasNonAgricultureBusiness
            // 
            this.uOptHasNonAgricultureBusiness.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem9.DataValue = "Yes";
            valueListItem9.DisplayText = "Yes";
            valueListItem10.DataValue = "No";
            valueListItem10.DisplayText = "No";
            this.uOptHasNonAgricultureBusiness.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem9,
            valueListItem10});
            this.uOptHasNonAgricultureBusiness.ItemSpacingHorizontal = 10;
            this.uOptHasNonAgricultureBusiness.Location = new System.Drawing.Point(903, 312);
            this.uOptHasNonAgricultureBusiness.Name = "uOptHasNonAgricultureBusiness";
            this.uOptHasNonAgricultureBusiness.Size = new System.Drawing.Size(85, 17);
            this.uOptHasNonAgricultureBusiness.TabIndex = 61;
            // 
            // uOptHasOtherAgricultureBusiness
            // 
            this.uOptHasOtherAgricultureBusiness.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem11.DataValue = "Yes";
            valueListItem11.DisplayText = "Yes";
            valueListItem12.DataValue = "No";
            valueListItem12.DisplayText = "No";
            this.uOptHasOtherAgricultureBusiness.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem11,
            valueListItem12});
            this.uOptHasOtherAgricultureBusiness.ItemSpacingHorizontal = 10;
            this.uOptHasOtherAgricultureBusiness.Location = new System.Drawing.Point(392, 312);
            this.uOptHasOtherAgricultureBusiness.Name = "uOptHasOtherAgricultureBusiness";
            this.uOptHasOtherAgricultureBusiness.Size = new System.Drawing.Size(91, 17);
            this.uOptHasOtherAgricultureBusiness.TabIndex = 61;
            // 
            // ultraLabel51
            // 
            appearance21.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel51.Appearance = appearance21;
            this.ultraLabel51.AutoSize = true;
            this.ultraLabel51.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel51.Location = new System.Drawing.Point(8, 312);
            this.ultraLabel51.Name = "ultraLabel51";
            this.ultraLabel51.Size = new System.Drawing.Size(380, 16);
            this.ultraLabel51.TabIndex = 60;
            this.ultraLabel51.Text = "19) Are you involved in any other businesses related to agriculture*?";
            // 
            // ultraGroupBox9
            // 
            this.ultraGroupBox9.Controls.Add(this.uBtnCancelMarketExp);
            this.ultraGroupBox9.Controls.Add(this.uBtnAddMarketExp);
            this.ultraGroupBox9.Controls.Add(this.ugMarketExp);
            this.ultraGroupBox9.Controls.Add(this.ultraLabel47);
            this.ultraGroupBox9.Controls.Add(this.uTxtRetailersNameMarketExp);
            this.ultraGroupBox9.Controls.Add(this.ultraLabel48);
            this.ultraGroupBox9.Controls.Add(this.uTxtRetailersNoMarketExp);
            this.ultraGroupBox9.Controls.Add(this.ultraLabel49);
            this.ultraGroupBox9.Controls.Add(this.uTxtApproxTurnoverMarketExp);
            this.ultraGroupBox9.Controls.Add(this.ultraLabel50);
            this.ultraGroupBox9.Controls.Add(this.uTxtNameMarketExp);
            this.ultraGroupBox9.Location = new System.Drawing.Point(8, 6);
            this.ultraGroupBox9.Name = "ultraGroupBox9";
            this.ultraGroupBox9.Size = new System.Drawing.Size(971, 301);
            this.ultraGroupBox9.TabIndex = 59;
            this.ultraGroupBox9.Text = "18) Details of important markets/ regions in your area";
            // 
            // uBtnCancelMarketExp
            // 
            appearance154.Image = global::CMS.Properties.Resources.Cancel;
            this.uBtnCancelMarketExp.Appearance = appearance154;
            this.uBtnCancelMarketExp.Location = new System.Drawing.Point(102, 260);
            this.uBtnCancelMarketExp.Name = "uBtnCancelMarketExp";
            this.uBtnCancelMarketExp.Size = new System.Drawing.Size(75, 30);
            this.uBtnCancelMarketExp.TabIndex = 67;
            this.uBtnCancelMarketExp.Text = "Cancel";
            this.uBtnCancelMarketExp.Click += new System.EventHandler(this.uBtnCancelMarketExp_Click);
            // 
            // uBtnAddMarketExp
            // 
            appearance147.Image = global::CMS.Properties.Resources.Add;
            this.uBtnAddMarketExp.Appearance = appearance147;
            this.uBtnAddMarketExp.Location = new System.Drawing.Point(7, 260);
            this.uBtnAddMarketExp.Name = "uBtnAddMarketExp";
            this.uBtnAddMarketExp.Size = new System.Drawing.Size(75, 30);
            this.uBtnAddMarketExp.TabIndex = 66;
            this.uBtnAddMarketExp.Text = "Add";
            this.uBtnAddMarketExp.Click += new System.EventHandler(this.uBtnAddMarketExp_Click);
            // 
            // ugMarketExp
            // 
            appearance151.BackColor = System.Drawing.SystemColors.Window;
            appearance151.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugMarketExp.DisplayLayout.Appearance = appearance151;
            ultraGridColumn17.Header.Caption = "Market/Region Name";
            ultraGridColumn17.Header.VisiblePosition = 0;
            ultraGridColumn18.Header.Caption = "Approx. Turnover";
            ultraGridColumn18.Header.VisiblePosition = 1;
            ultraGridColumn19.Header.Caption = "No of Retailers";
            ultraGridColumn19.Header.VisiblePosition = 2;
            ultraGridColumn22.Header.Caption = "Name of Key Retailers";
            ultraGridColumn22.Header.VisiblePosition = 3;
            ultraGridColumn20.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always;
            ultraGridColumn20.Header.Caption = "";
            ultraGridColumn20.Header.VisiblePosition = 4;
            ultraGridColumn20.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button;
            ultraGridBand3.Columns.AddRange(new object[] {
            ultraGridColumn17,
            ultraGridColumn18,
            ultraGridColumn19,
            ultraGridColumn22,
            ultraGridColumn20});
            this.ugMarketExp.DisplayLayout.BandsSerializer.Add(ultraGridBand3);
            this.ugMarketExp.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugMarketExp.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False;
            appearance148.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance148.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance148.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance148.BorderColor = System.Drawing.SystemColors.Window;
            this.ugMarketExp.DisplayLayout.GroupByBox.Appearance = appearance148;
            appearance149.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugMarketExp.DisplayLayout.GroupByBox.BandLabelAppearance = appearance149;
            this.ugMarketExp.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugMarketExp.DisplayLayout.GroupByBox.Hidden = true;
            appearance157.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance157.BackColor2 = System.Drawing.SystemColors.Control;
            appearance157.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance157.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugMarketExp.DisplayLayout.GroupByBox.PromptAppearance = appearance157;
            this.ugMarketExp.DisplayLayout.MaxColScrollRegions = 1;
            this.ugMarketExp.DisplayLayout.MaxRowScrollRegions = 1;
            appearance158.BackColor = System.Drawing.SystemColors.Window;
            appearance158.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugMarketExp.DisplayLayout.Override.ActiveCellAppearance = appearance158;
            appearance156.BackColor = System.Drawing.SystemColors.Highlight;
            appearance156.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugMarketExp.DisplayLayout.Override.ActiveRowAppearance = appearance156;
            this.ugMarketExp.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugMarketExp.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance155.BackColor = System.Drawing.SystemColors.Window;
            this.ugMarketExp.DisplayLayout.Override.CardAreaAppearance = appearance155;
            appearance159.BorderColor = System.Drawing.Color.Silver;
            appearance159.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugMarketExp.DisplayLayout.Override.CellAppearance = appearance159;
            this.ugMarketExp.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugMarketExp.DisplayLayout.Override.CellPadding = 0;
            appearance95.BackColor = System.Drawing.SystemColors.Control;
            appearance95.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance95.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance95.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance95.BorderColor = System.Drawing.SystemColors.Window;
            this.ugMarketExp.DisplayLayout.Override.GroupByRowAppearance = appearance95;
            appearance88.TextHAlignAsString = "Left";
            this.ugMarketExp.DisplayLayout.Override.HeaderAppearance = appearance88;
            this.ugMarketExp.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugMarketExp.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance89.BackColor = System.Drawing.SystemColors.Window;
            appearance89.BorderColor = System.Drawing.Color.Silver;
            this.ugMarketExp.DisplayLayout.Override.RowAppearance = appearance89;
            this.ugMarketExp.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance90.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugMarketExp.DisplayLayout.Override.TemplateAddRowAppearance = appearance90;
            this.ugMarketExp.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.ugMarketExp.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.ugMarketExp.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
            this.ugMarketExp.Location = new System.Drawing.Point(199, 21);
            this.ugMarketExp.Name = "ugMarketExp";
            this.ugMarketExp.Size = new System.Drawing.Size(766, 270);
            this.ugMarketExp.TabIndex = 63;
            this.ugMarketExp.Text = "ultraGrid3";
            this.ugMarketExp.InitializeRow += new Infragistics.Win.UltraWinGrid.InitializeRowEventHandler(this.ugMarketExp_InitializeRow);
            this.ugMarketExp.ClickCellButton += new Infragistics.Win.UltraWinGrid.CellEventHandler(this.ugMarketExp_ClickCellButton);
            // 
            // ultraLabel47
            // 
            appearance153.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel47.Appearance = appearance153;
            this.ultraLabel47.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel47.Location = new System.Drawing.Point(7, 195);
            this.ultraLabel47.Name = "ultraLabel47";
            this.ultraLabel47.Size = new System.Drawing.Size(186, 30);
            this.ultraLabel47.TabIndex = 60;
            this.ultraLabel47.Text = "Name of key Retailers (write multiple names with , seperated)";
            // 
            // uTxtRetailersNameMarketExp
            // 
            this.uTxtRetailersNameMarketExp.Location = new System.Drawing.Point(7, 231);
            this.uTxtRetailersNameMarketExp.Name = "uTxtRetailersNameMarketExp";
            this.uTxtRetailersNameMarketExp.Size = new System.Drawing.Size(170, 23);
            this.uTxtRetailersNameMarketExp.TabIndex = 59;
            // 
            // ultraLabel48
            // 
            appearance160.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel48.Appearance = appearance160;
            this.ultraLabel48.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel48.Location = new System.Drawing.Point(6, 131);
            this.ultraLabel48.Name = "ultraLabel48";
            this.ultraLabel48.Size = new System.Drawing.Size(141, 30);
            this.ultraLabel48.TabIndex = 58;
            this.ultraLabel48.Text = "No. of your Retailers at the market/ region";
            // 
            // uTxtRetailersNoMarketExp
            // 
            this.uTxtRetailersNoMarketExp.Location = new System.Drawing.Point(6, 167);
            this.uTxtRetailersNoMarketExp.Name = "uTxtRetailersNoMarketExp";
            this.uTxtRetailersNoMarketExp.Size = new System.Drawing.Size(171, 23);
            this.uTxtRetailersNoMarketExp.TabIndex = 57;
            // 
            // ultraLabel49
            // 
            appearance162.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel49.Appearance = appearance162;
            this.ultraLabel49.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel49.Location = new System.Drawing.Point(6, 68);
            this.ultraLabel49.Name = "ultraLabel49";
            this.ultraLabel49.Size = new System.Drawing.Size(159, 30);
            this.ultraLabel49.TabIndex = 56;
            this.ultraLabel49.Text = "Your approx. turnover from the market/ region";
            // 
            // uTxtApproxTurnoverMarketExp
            // 
            this.uTxtApproxTurnoverMarketExp.Location = new System.Drawing.Point(6, 104);
            this.uTxtApproxTurnoverMarketExp.Name = "uTxtApproxTurnoverMarketExp";
            this.uTxtApproxTurnoverMarketExp.Size = new System.Drawing.Size(171, 23);
            this.uTxtApproxTurnoverMarketExp.TabIndex = 55;
            // 
            // ultraLabel50
            // 
            appearance163.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel50.Appearance = appearance163;
            this.ultraLabel50.AutoSize = true;
            this.ultraLabel50.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel50.Location = new System.Drawing.Point(6, 21);
            this.ultraLabel50.Name = "ultraLabel50";
            this.ultraLabel50.Size = new System.Drawing.Size(159, 16);
            this.ultraLabel50.TabIndex = 54;
            this.ultraLabel50.Text = "Name of the Market/ Region";
            // 
            // uTxtNameMarketExp
            // 
            this.uTxtNameMarketExp.Location = new System.Drawing.Point(6, 41);
            this.uTxtNameMarketExp.Name = "uTxtNameMarketExp";
            this.uTxtNameMarketExp.Size = new System.Drawing.Size(171, 23);
            this.uTxtNameMarketExp.TabIndex = 53;
            // 
            // ultraLabel57
            // 
            appearance164.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel57.Appearance = appearance164;
            this.ultraLabel57.AutoSize = true;
            this.ultraLabel57.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel57.Location = new System.Drawing.Point(489, 334);
            this.ultraLabel57.Name = "ultraLabel57";
            this.ultraLabel57.Size = new System.Drawing.Size(339, 16);
            this.ultraLabel57.TabIndex = 60;
            this.ultraLabel57.Text = "If yes, please share broad overview of the nature of business";
            // 
            // ultraLabel52
            // 
            appearance174.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel52.Appearance = appearance174;
            this.ultraLabel52.AutoSize = true;
            this.ultraLabel52.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel52.Location = new System.Drawing.Point(8, 334);
            this.ultraLabel52.Name = "ultraLabel52";
            this.ultraLabel52.Size = new System.Drawing.Size(223, 16);
            this.ultraLabel52.TabIndex = 60;
            this.ultraLabel52.Text = "If yes, please share if you are dealing in";
            // 
            // ultraTabPageControl3
            // 
            this.ultraTabPageControl3.Controls.Add(this.ultraGroupBox6);
            this.ultraTabPageControl3.Controls.Add(this.ultraGroupBox10);
            this.ultraTabPageControl3.Controls.Add(this.ultraLabel3);
            this.ultraTabPageControl3.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabPageControl3.Name = "ultraTabPageControl3";
            this.ultraTabPageControl3.Size = new System.Drawing.Size(1012, 469);
            // 
            // ultraGroupBox6
            // 
            this.ultraGroupBox6.Controls.Add(this.ugWheat);
            this.ultraGroupBox6.Controls.Add(this.uCmbTypeWheat);
            this.ultraGroupBox6.Controls.Add(this.uBtnCancelWheat);
            this.ultraGroupBox6.Controls.Add(this.uBtnAddWheat);
            this.ultraGroupBox6.Controls.Add(this.ultraLabel28);
            this.ultraGroupBox6.Controls.Add(this.uTxtApproxVolumeWheat);
            this.ultraGroupBox6.Controls.Add(this.ultraLabel29);
            this.ultraGroupBox6.Controls.Add(this.uTxtCompaniesOfferWheat);
            this.ultraGroupBox6.Controls.Add(this.ultraLabel30);
            this.ultraGroupBox6.Controls.Add(this.uTxtKeyVarietyWheat);
            this.ultraGroupBox6.Controls.Add(this.ultraLabel31);
            this.ultraGroupBox6.Location = new System.Drawing.Point(6, 211);
            this.ultraGroupBox6.Name = "ultraGroupBox6";
            this.ultraGroupBox6.Size = new System.Drawing.Size(936, 182);
            this.ultraGroupBox6.TabIndex = 62;
            // 
            // ugWheat
            // 
            appearance167.BackColor = System.Drawing.SystemColors.Window;
            appearance167.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugWheat.DisplayLayout.Appearance = appearance167;
            ultraGridColumn23.Header.VisiblePosition = 0;
            ultraGridColumn23.Hidden = true;
            ultraGridColumn24.Header.Caption = "Type";
            ultraGridColumn24.Header.VisiblePosition = 1;
            ultraGridColumn25.Header.Caption = "Key Variety";
            ultraGridColumn25.Header.VisiblePosition = 2;
            ultraGridColumn26.Header.Caption = "Companies Offering Them";
            ultraGridColumn26.Header.VisiblePosition = 3;
            ultraGridColumn27.Header.Caption = "Approx. Volume";
            ultraGridColumn27.Header.VisiblePosition = 4;
            ultraGridColumn28.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always;
            ultraGridColumn28.Header.Caption = "";
            ultraGridColumn28.Header.VisiblePosition = 5;
            ultraGridColumn28.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button;
            ultraGridBand4.Columns.AddRange(new object[] {
            ultraGridColumn23,
            ultraGridColumn24,
            ultraGridColumn25,
            ultraGridColumn26,
            ultraGridColumn27,
            ultraGridColumn28});
            this.ugWheat.DisplayLayout.BandsSerializer.Add(ultraGridBand4);
            this.ugWheat.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            appearance114.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance114.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance114.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance114.BorderColor = System.Drawing.SystemColors.Window;
            this.ugWheat.DisplayLayout.GroupByBox.Appearance = appearance114;
            appearance115.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugWheat.DisplayLayout.GroupByBox.BandLabelAppearance = appearance115;
            this.ugWheat.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugWheat.DisplayLayout.GroupByBox.Hidden = true;
            appearance116.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance116.BackColor2 = System.Drawing.SystemColors.Control;
            appearance116.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance116.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugWheat.DisplayLayout.GroupByBox.PromptAppearance = appearance116;
            this.ugWheat.DisplayLayout.MaxColScrollRegions = 1;
            this.ugWheat.DisplayLayout.MaxRowScrollRegions = 1;
            appearance117.BackColor = System.Drawing.SystemColors.Window;
            appearance117.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugWheat.DisplayLayout.Override.ActiveCellAppearance = appearance117;
            appearance118.BackColor = System.Drawing.SystemColors.Highlight;
            appearance118.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugWheat.DisplayLayout.Override.ActiveRowAppearance = appearance118;
            this.ugWheat.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugWheat.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance119.BackColor = System.Drawing.SystemColors.Window;
            this.ugWheat.DisplayLayout.Override.CardAreaAppearance = appearance119;
            appearance120.BorderColor = System.Drawing.Color.Silver;
            appearance120.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugWheat.DisplayLayout.Override.CellAppearance = appearance120;
            this.ugWheat.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugWheat.DisplayLayout.Override.CellPadding = 0;
            appearance121.BackColor = System.Drawing.SystemColors.Control;
            appearance121.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance121.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance121.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance121.BorderColor = System.Drawing.SystemColors.Window;
            this.ugWheat.DisplayLayout.Override.GroupByRowAppearance = appearance121;
            appearance122.TextHAlignAsString = "Left";
            this.ugWheat.DisplayLayout.Override.HeaderAppearance = appearance122;
            this.ugWheat.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugWheat.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance123.BackColor = System.Drawing.SystemColors.Window;
            appearance123.BorderColor = System.Drawing.Color.Silver;
            this.ugWheat.DisplayLayout.Override.RowAppearance = appearance123;
            this.ugWheat.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance124.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugWheat.DisplayLayout.Override.TemplateAddRowAppearance = appearance124;
            this.ugWheat.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.ugWheat.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.ugWheat.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
            this.ugWheat.Location = new System.Drawing.Point(314, 10);
            this.ugWheat.Name = "ugWheat";
            this.ugWheat.Size = new System.Drawing.Size(609, 156);
            this.ugWheat.TabIndex = 66;
            this.ugWheat.Text = "Wheat";
            this.ugWheat.InitializeRow += new Infragistics.Win.UltraWinGrid.InitializeRowEventHandler(this.ugWheat_InitializeRow);
            this.ugWheat.ClickCellButton += new Infragistics.Win.UltraWinGrid.CellEventHandler(this.ugWheat_ClickCellButton);
            // 
            // uCmbTypeWheat
            // 
            this.uCmbTypeWheat.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown;
            valueListItem13.DataValue = "0";
            valueListItem13.DisplayText = "--Please Select--";
            valueListItem14.DataValue = "OP";
            valueListItem14.DisplayText = "OP";
            valueListItem15.DataValue = "Improved";
            valueListItem15.DisplayText = "Improved";
            valueListItem16.DataValue = "Hybrid";
            valueListItem16.DisplayText = "Hybrid";
            this.uCmbTypeWheat.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem13,
            valueListItem14,
            valueListItem15,
            valueListItem16});
            this.uCmbTypeWheat.Location = new System.Drawing.Point(159, 10);
            this.uCmbTypeWheat.Name = "uCmbTypeWheat";
            this.uCmbTypeWheat.Size = new System.Drawing.Size(136, 23);
            this.uCmbTypeWheat.TabIndex = 64;
            // 
            // uBtnCancelWheat
            // 
            appearance161.Image = global::CMS.Properties.Resources.Cancel;
            this.uBtnCancelWheat.Appearance = appearance161;
            this.uBtnCancelWheat.Location = new System.Drawing.Point(220, 136);
            this.uBtnCancelWheat.Name = "uBtnCancelWheat";
            this.uBtnCancelWheat.Size = new System.Drawing.Size(75, 30);
            this.uBtnCancelWheat.TabIndex = 62;
            this.uBtnCancelWheat.Text = "Cancel";
            this.uBtnCancelWheat.Click += new System.EventHandler(this.uBtnCancelWheat_Click);
            // 
            // uBtnAddWheat
            // 
            appearance137.Image = global::CMS.Properties.Resources.Add;
            this.uBtnAddWheat.Appearance = appearance137;
            this.uBtnAddWheat.Location = new System.Drawing.Point(139, 136);
            this.uBtnAddWheat.Name = "uBtnAddWheat";
            this.uBtnAddWheat.Size = new System.Drawing.Size(75, 30);
            this.uBtnAddWheat.TabIndex = 61;
            this.uBtnAddWheat.Text = "Add";
            this.uBtnAddWheat.Click += new System.EventHandler(this.uBtnAddWheat_Click);
            // 
            // ultraLabel28
            // 
            appearance125.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel28.Appearance = appearance125;
            this.ultraLabel28.AutoSize = true;
            this.ultraLabel28.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel28.Location = new System.Drawing.Point(32, 107);
            this.ultraLabel28.Name = "ultraLabel28";
            this.ultraLabel28.Size = new System.Drawing.Size(121, 16);
            this.ultraLabel28.TabIndex = 60;
            this.ultraLabel28.Text = "Approx. Volume (MT)";
            // 
            // uTxtApproxVolumeWheat
            // 
            this.uTxtApproxVolumeWheat.Location = new System.Drawing.Point(159, 100);
            this.uTxtApproxVolumeWheat.Name = "uTxtApproxVolumeWheat";
            this.uTxtApproxVolumeWheat.Size = new System.Drawing.Size(136, 23);
            this.uTxtApproxVolumeWheat.TabIndex = 59;
            // 
            // ultraLabel29
            // 
            appearance133.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel29.Appearance = appearance133;
            this.ultraLabel29.AutoSize = true;
            this.ultraLabel29.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel29.Location = new System.Drawing.Point(6, 74);
            this.ultraLabel29.Name = "ultraLabel29";
            this.ultraLabel29.Size = new System.Drawing.Size(147, 16);
            this.ultraLabel29.TabIndex = 58;
            this.ultraLabel29.Text = "Companies Offering Them";
            // 
            // uTxtCompaniesOfferWheat
            // 
            this.uTxtCompaniesOfferWheat.Location = new System.Drawing.Point(159, 70);
            this.uTxtCompaniesOfferWheat.Name = "uTxtCompaniesOfferWheat";
            this.uTxtCompaniesOfferWheat.Size = new System.Drawing.Size(136, 23);
            this.uTxtCompaniesOfferWheat.TabIndex = 57;
            // 
            // ultraLabel30
            // 
            appearance126.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel30.Appearance = appearance126;
            this.ultraLabel30.AutoSize = true;
            this.ultraLabel30.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel30.Location = new System.Drawing.Point(87, 44);
            this.ultraLabel30.Name = "ultraLabel30";
            this.ultraLabel30.Size = new System.Drawing.Size(66, 16);
            this.ultraLabel30.TabIndex = 56;
            this.ultraLabel30.Text = "Key Variety";
            // 
            // uTxtKeyVarietyWheat
            // 
            this.uTxtKeyVarietyWheat.Location = new System.Drawing.Point(159, 40);
            this.uTxtKeyVarietyWheat.Name = "uTxtKeyVarietyWheat";
            this.uTxtKeyVarietyWheat.Size = new System.Drawing.Size(136, 23);
            this.uTxtKeyVarietyWheat.TabIndex = 55;
            // 
            // ultraLabel31
            // 
            appearance127.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel31.Appearance = appearance127;
            this.ultraLabel31.AutoSize = true;
            this.ultraLabel31.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel31.Location = new System.Drawing.Point(122, 14);
            this.ultraLabel31.Name = "ultraLabel31";
            this.ultraLabel31.Size = new System.Drawing.Size(31, 16);
            this.ultraLabel31.TabIndex = 54;
            this.ultraLabel31.Text = "Type";
            // 
            // ultraGroupBox10
            // 
            this.ultraGroupBox10.Controls.Add(this.ugPaddy);
            this.ultraGroupBox10.Controls.Add(this.uCmbTypePaddy);
            this.ultraGroupBox10.Controls.Add(this.uBtnCancelPaddy);
            this.ultraGroupBox10.Controls.Add(this.uBtnAddPaddy);
            this.ultraGroupBox10.Controls.Add(this.ultraLabel59);
            this.ultraGroupBox10.Controls.Add(this.uTxtApproxVolumePaddy);
            this.ultraGroupBox10.Controls.Add(this.ultraLabel60);
            this.ultraGroupBox10.Controls.Add(this.uTxtCompaniesOfferPaddy);
            this.ultraGroupBox10.Controls.Add(this.ultraLabel61);
            this.ultraGroupBox10.Controls.Add(this.uTxtKeyVarietyPaddy);
            this.ultraGroupBox10.Controls.Add(this.ultraLabel62);
            this.ultraGroupBox10.Location = new System.Drawing.Point(6, 23);
            this.ultraGroupBox10.Name = "ultraGroupBox10";
            this.ultraGroupBox10.Size = new System.Drawing.Size(936, 182);
            this.ultraGroupBox10.TabIndex = 61;
            this.ultraGroupBox10.Text = "21) Which Field Crops are primarily cultivated in this area?";
            // 
            // ugPaddy
            // 
            appearance113.BackColor = System.Drawing.SystemColors.Window;
            appearance113.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugPaddy.DisplayLayout.Appearance = appearance113;
            ultraGridColumn29.Header.VisiblePosition = 0;
            ultraGridColumn29.Hidden = true;
            ultraGridColumn30.Header.Caption = "Type";
            ultraGridColumn30.Header.VisiblePosition = 1;
            ultraGridColumn31.Header.Caption = "Key Variety";
            ultraGridColumn31.Header.VisiblePosition = 2;
            ultraGridColumn32.Header.Caption = "Companies Offering Them";
            ultraGridColumn32.Header.VisiblePosition = 3;
            ultraGridColumn33.Header.Caption = "Approx. Volume";
            ultraGridColumn33.Header.VisiblePosition = 4;
            ultraGridColumn34.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always;
            ultraGridColumn34.Header.Caption = "";
            ultraGridColumn34.Header.VisiblePosition = 5;
            ultraGridColumn34.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button;
            ultraGridBand5.Columns.AddRange(new object[] {
            ultraGridColumn29,
            ultraGridColumn30,
            ultraGridColumn31,
            ultraGridColumn32,
            ultraGridColumn33,
            ultraGridColumn34});
            this.ugPaddy.DisplayLayout.BandsSerializer.Add(ultraGridBand5);
            this.ugPaddy.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            appearance168.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance168.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance168.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance168.BorderColor = System.Drawing.SystemColors.Window;
            this.ugPaddy.DisplayLayout.GroupByBox.Appearance = appearance168;
            appearance169.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugPaddy.DisplayLayout.GroupByBox.BandLabelAppearance = appearance169;
            this.ugPaddy.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugPaddy.DisplayLayout.GroupByBox.Hidden = true;
            appearance170.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance170.BackColor2 = System.Drawing.SystemColors.Control;
            appearance170.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance170.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugPaddy.DisplayLayout.GroupByBox.PromptAppearance = appearance170;
            this.ugPaddy.DisplayLayout.MaxColScrollRegions = 1;
            this.ugPaddy.DisplayLayout.MaxRowScrollRegions = 1;
            appearance171.BackColor = System.Drawing.SystemColors.Window;
            appearance171.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugPaddy.DisplayLayout.Override.ActiveCellAppearance = appearance171;
            appearance172.BackColor = System.Drawing.SystemColors.Highlight;
            appearance172.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugPaddy.DisplayLayout.Override.ActiveRowAppearance = appearance172;
            this.ugPaddy.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugPaddy.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance173.BackColor = System.Drawing.SystemColors.Window;
            this.ugPaddy.DisplayLayout.Override.CardAreaAppearance = appearance173;
            appearance71.BorderColor = System.Drawing.Color.Silver;
            appearance71.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugPaddy.DisplayLayout.Override.CellAppearance = appearance71;
            this.ugPaddy.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugPaddy.DisplayLayout.Override.CellPadding = 0;
            appearance70.BackColor = System.Drawing.SystemColors.Control;
            appearance70.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance70.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance70.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance70.BorderColor = System.Drawing.SystemColors.Window;
            this.ugPaddy.DisplayLayout.Override.GroupByRowAppearance = appearance70;
            appearance68.TextHAlignAsString = "Left";
            this.ugPaddy.DisplayLayout.Override.HeaderAppearance = appearance68;
            this.ugPaddy.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugPaddy.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance69.BackColor = System.Drawing.SystemColors.Window;
            appearance69.BorderColor = System.Drawing.Color.Silver;
            this.ugPaddy.DisplayLayout.Override.RowAppearance = appearance69;
            this.ugPaddy.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance67.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugPaddy.DisplayLayout.Override.TemplateAddRowAppearance = appearance67;
            this.ugPaddy.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.ugPaddy.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.ugPaddy.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
            this.ugPaddy.Location = new System.Drawing.Point(314, 19);
        }
    }
}
