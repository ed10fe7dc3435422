#pragma warning disable CS0108
namespace CMS
{
    partial class DistributorInformationViewForm
    {

        #region Windows Form Designer generated code

        /// <summary>
        /// Required method for Designer support - do not modify 
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponentPart4()
        {
            Infragistics.Win.ValueListItem valueListItem13 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem14 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem15 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem16 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance18 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance66 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance67 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance194 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand11 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn45 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("MarketOrRegionName");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn46 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproxTurnover");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn47 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("NoOfRetailers");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn48 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("NameOfKeyRetailers");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn49 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 0);
            Infragistics.Win.Appearance appearance68 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance69 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance70 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance71 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance72 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance73 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance74 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance75 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance76 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance77 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance78 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance79 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance80 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance81 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance82 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance88 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance89 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand12 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn51 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Category");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn52 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("TypeName");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn53 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyVariety");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn54 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("CompaniesOfferingThem");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn55 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproxVolume");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn56 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 0);
            Infragistics.Win.Appearance appearance95 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance96 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance97 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance98 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance99 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance100 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance101 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance102 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance103 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance104 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance105 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem33 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem34 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem35 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem36 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance106 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance107 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance108 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance109 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance110 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance111 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance112 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand13 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn57 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Category");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn58 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("TypeName");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn59 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyVariety");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn60 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("CompaniesOfferingThem");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn61 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproxVolume");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn62 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 0);
            Infragistics.Win.Appearance appearance113 = new Infragistics.Win.Appearance();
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
            Infragistics.Win.ValueListItem valueListItem37 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem38 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem39 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem40 = new Infragistics.Win.ValueListItem();
            valueListItem13.DataValue = "Yes";
            valueListItem13.DisplayText = "Yes";
            valueListItem14.DataValue = "No";
            valueListItem14.DisplayText = "No";
            this.uOptHasNonAgricultureBusiness.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem13,
            valueListItem14});
            this.uOptHasNonAgricultureBusiness.ItemSpacingHorizontal = 10;
            this.uOptHasNonAgricultureBusiness.Location = new System.Drawing.Point(903, 312);
            this.uOptHasNonAgricultureBusiness.Name = "uOptHasNonAgricultureBusiness";
            this.uOptHasNonAgricultureBusiness.Size = new System.Drawing.Size(85, 17);
            this.uOptHasNonAgricultureBusiness.TabIndex = 61;
            // 
            // uOptHasOtherAgricultureBusiness
            // 
            this.uOptHasOtherAgricultureBusiness.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem15.DataValue = "Yes";
            valueListItem15.DisplayText = "Yes";
            valueListItem16.DataValue = "No";
            valueListItem16.DisplayText = "No";
            this.uOptHasOtherAgricultureBusiness.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem15,
            valueListItem16});
            this.uOptHasOtherAgricultureBusiness.ItemSpacingHorizontal = 10;
            this.uOptHasOtherAgricultureBusiness.Location = new System.Drawing.Point(392, 312);
            this.uOptHasOtherAgricultureBusiness.Name = "uOptHasOtherAgricultureBusiness";
            this.uOptHasOtherAgricultureBusiness.Size = new System.Drawing.Size(91, 17);
            this.uOptHasOtherAgricultureBusiness.TabIndex = 61;
            // 
            // ultraLabel51
            // 
            appearance18.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel51.Appearance = appearance18;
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
            appearance66.Image = global::CMS.Properties.Resources.Cancel;
            this.uBtnCancelMarketExp.Appearance = appearance66;
            this.uBtnCancelMarketExp.Location = new System.Drawing.Point(102, 260);
            this.uBtnCancelMarketExp.Name = "uBtnCancelMarketExp";
            this.uBtnCancelMarketExp.Size = new System.Drawing.Size(75, 30);
            this.uBtnCancelMarketExp.TabIndex = 67;
            this.uBtnCancelMarketExp.Text = "Cancel";
            this.uBtnCancelMarketExp.Click += new System.EventHandler(this.uBtnCancelMarketExp_Click);
            // 
            // uBtnAddMarketExp
            // 
            appearance67.Image = global::CMS.Properties.Resources.Add;
            this.uBtnAddMarketExp.Appearance = appearance67;
            this.uBtnAddMarketExp.Location = new System.Drawing.Point(7, 260);
            this.uBtnAddMarketExp.Name = "uBtnAddMarketExp";
            this.uBtnAddMarketExp.Size = new System.Drawing.Size(75, 30);
            this.uBtnAddMarketExp.TabIndex = 66;
            this.uBtnAddMarketExp.Text = "Add";
            this.uBtnAddMarketExp.Click += new System.EventHandler(this.uBtnAddMarketExp_Click);
            // 
            // ugMarketExp
            // 
            appearance194.BackColor = System.Drawing.SystemColors.Window;
            appearance194.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugMarketExp.DisplayLayout.Appearance = appearance194;
            ultraGridColumn45.Header.Caption = "Market/Region Name";
            ultraGridColumn45.Header.VisiblePosition = 0;
            ultraGridColumn46.Header.Caption = "Approx. Turnover";
            ultraGridColumn46.Header.VisiblePosition = 1;
            ultraGridColumn47.Header.Caption = "No of Retailers";
            ultraGridColumn47.Header.VisiblePosition = 2;
            ultraGridColumn48.Header.Caption = "Name of Key Retailers";
            ultraGridColumn48.Header.VisiblePosition = 3;
            ultraGridColumn49.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always;
            ultraGridColumn49.Header.Caption = "";
            ultraGridColumn49.Header.VisiblePosition = 4;
            ultraGridColumn49.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button;
            ultraGridBand11.Columns.AddRange(new object[] {
            ultraGridColumn45,
            ultraGridColumn46,
            ultraGridColumn47,
            ultraGridColumn48,
            ultraGridColumn49});
            this.ugMarketExp.DisplayLayout.BandsSerializer.Add(ultraGridBand11);
            this.ugMarketExp.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugMarketExp.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False;
            appearance68.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance68.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance68.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance68.BorderColor = System.Drawing.SystemColors.Window;
            this.ugMarketExp.DisplayLayout.GroupByBox.Appearance = appearance68;
            appearance69.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugMarketExp.DisplayLayout.GroupByBox.BandLabelAppearance = appearance69;
            this.ugMarketExp.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugMarketExp.DisplayLayout.GroupByBox.Hidden = true;
            appearance70.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance70.BackColor2 = System.Drawing.SystemColors.Control;
            appearance70.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance70.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugMarketExp.DisplayLayout.GroupByBox.PromptAppearance = appearance70;
            this.ugMarketExp.DisplayLayout.MaxColScrollRegions = 1;
            this.ugMarketExp.DisplayLayout.MaxRowScrollRegions = 1;
            appearance71.BackColor = System.Drawing.SystemColors.Window;
            appearance71.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugMarketExp.DisplayLayout.Override.ActiveCellAppearance = appearance71;
            appearance72.BackColor = System.Drawing.SystemColors.Highlight;
            appearance72.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugMarketExp.DisplayLayout.Override.ActiveRowAppearance = appearance72;
            this.ugMarketExp.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugMarketExp.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance73.BackColor = System.Drawing.SystemColors.Window;
            this.ugMarketExp.DisplayLayout.Override.CardAreaAppearance = appearance73;
            appearance74.BorderColor = System.Drawing.Color.Silver;
            appearance74.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugMarketExp.DisplayLayout.Override.CellAppearance = appearance74;
            this.ugMarketExp.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugMarketExp.DisplayLayout.Override.CellPadding = 0;
            appearance75.BackColor = System.Drawing.SystemColors.Control;
            appearance75.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance75.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance75.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance75.BorderColor = System.Drawing.SystemColors.Window;
            this.ugMarketExp.DisplayLayout.Override.GroupByRowAppearance = appearance75;
            appearance76.TextHAlignAsString = "Left";
            this.ugMarketExp.DisplayLayout.Override.HeaderAppearance = appearance76;
            this.ugMarketExp.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugMarketExp.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance77.BackColor = System.Drawing.SystemColors.Window;
            appearance77.BorderColor = System.Drawing.Color.Silver;
            this.ugMarketExp.DisplayLayout.Override.RowAppearance = appearance77;
            this.ugMarketExp.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance78.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugMarketExp.DisplayLayout.Override.TemplateAddRowAppearance = appearance78;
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
            appearance79.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel47.Appearance = appearance79;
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
            appearance80.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel48.Appearance = appearance80;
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
            appearance81.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel49.Appearance = appearance81;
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
            appearance82.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel50.Appearance = appearance82;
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
            appearance88.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel57.Appearance = appearance88;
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
            appearance89.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel52.Appearance = appearance89;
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
            this.ultraTabPageControl3.Size = new System.Drawing.Size(1012, 470);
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
            appearance95.BackColor = System.Drawing.SystemColors.Window;
            appearance95.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugWheat.DisplayLayout.Appearance = appearance95;
            ultraGridColumn51.Header.VisiblePosition = 0;
            ultraGridColumn51.Hidden = true;
            ultraGridColumn52.Header.Caption = "Type";
            ultraGridColumn52.Header.VisiblePosition = 1;
            ultraGridColumn53.Header.Caption = "Key Variety";
            ultraGridColumn53.Header.VisiblePosition = 2;
            ultraGridColumn54.Header.Caption = "Companies Offering Them";
            ultraGridColumn54.Header.VisiblePosition = 3;
            ultraGridColumn55.Header.Caption = "Approx. Volume";
            ultraGridColumn55.Header.VisiblePosition = 4;
            ultraGridColumn56.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always;
            ultraGridColumn56.Header.Caption = "";
            ultraGridColumn56.Header.VisiblePosition = 5;
            ultraGridColumn56.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button;
            ultraGridBand12.Columns.AddRange(new object[] {
            ultraGridColumn51,
            ultraGridColumn52,
            ultraGridColumn53,
            ultraGridColumn54,
            ultraGridColumn55,
            ultraGridColumn56});
            this.ugWheat.DisplayLayout.BandsSerializer.Add(ultraGridBand12);
            this.ugWheat.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            appearance96.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance96.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance96.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance96.BorderColor = System.Drawing.SystemColors.Window;
            this.ugWheat.DisplayLayout.GroupByBox.Appearance = appearance96;
            appearance97.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugWheat.DisplayLayout.GroupByBox.BandLabelAppearance = appearance97;
            this.ugWheat.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugWheat.DisplayLayout.GroupByBox.Hidden = true;
            appearance98.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance98.BackColor2 = System.Drawing.SystemColors.Control;
            appearance98.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance98.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugWheat.DisplayLayout.GroupByBox.PromptAppearance = appearance98;
            this.ugWheat.DisplayLayout.MaxColScrollRegions = 1;
            this.ugWheat.DisplayLayout.MaxRowScrollRegions = 1;
            appearance99.BackColor = System.Drawing.SystemColors.Window;
            appearance99.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugWheat.DisplayLayout.Override.ActiveCellAppearance = appearance99;
            appearance100.BackColor = System.Drawing.SystemColors.Highlight;
            appearance100.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugWheat.DisplayLayout.Override.ActiveRowAppearance = appearance100;
            this.ugWheat.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugWheat.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance101.BackColor = System.Drawing.SystemColors.Window;
            this.ugWheat.DisplayLayout.Override.CardAreaAppearance = appearance101;
            appearance102.BorderColor = System.Drawing.Color.Silver;
            appearance102.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugWheat.DisplayLayout.Override.CellAppearance = appearance102;
            this.ugWheat.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugWheat.DisplayLayout.Override.CellPadding = 0;
            appearance103.BackColor = System.Drawing.SystemColors.Control;
            appearance103.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance103.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance103.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance103.BorderColor = System.Drawing.SystemColors.Window;
            this.ugWheat.DisplayLayout.Override.GroupByRowAppearance = appearance103;
            appearance104.TextHAlignAsString = "Left";
            this.ugWheat.DisplayLayout.Override.HeaderAppearance = appearance104;
            this.ugWheat.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugWheat.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance105.BackColor = System.Drawing.SystemColors.Window;
            appearance105.BorderColor = System.Drawing.Color.Silver;
            this.ugWheat.DisplayLayout.Override.RowAppearance = appearance105;
            this.ugWheat.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance106.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugWheat.DisplayLayout.Override.TemplateAddRowAppearance = appearance106;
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
            valueListItem33.DataValue = "0";
            valueListItem33.DisplayText = "--Please Select--";
            valueListItem34.DataValue = "OP";
            valueListItem34.DisplayText = "OP";
            valueListItem35.DataValue = "Improved";
            valueListItem35.DisplayText = "Improved";
            valueListItem36.DataValue = "Hybrid";
            valueListItem36.DisplayText = "Hybrid";
            this.uCmbTypeWheat.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem33,
            valueListItem34,
            valueListItem35,
            valueListItem36});
            this.uCmbTypeWheat.Location = new System.Drawing.Point(159, 10);
            this.uCmbTypeWheat.Name = "uCmbTypeWheat";
            this.uCmbTypeWheat.Size = new System.Drawing.Size(136, 23);
            this.uCmbTypeWheat.TabIndex = 64;
            // 
            // uBtnCancelWheat
            // 
            appearance107.Image = global::CMS.Properties.Resources.Cancel;
            this.uBtnCancelWheat.Appearance = appearance107;
            this.uBtnCancelWheat.Location = new System.Drawing.Point(220, 136);
            this.uBtnCancelWheat.Name = "uBtnCancelWheat";
            this.uBtnCancelWheat.Size = new System.Drawing.Size(75, 30);
            this.uBtnCancelWheat.TabIndex = 62;
            this.uBtnCancelWheat.Text = "Cancel";
            this.uBtnCancelWheat.Click += new System.EventHandler(this.uBtnCancelWheat_Click);
            // 
            // uBtnAddWheat
            // 
            appearance108.Image = global::CMS.Properties.Resources.Add;
            this.uBtnAddWheat.Appearance = appearance108;
            this.uBtnAddWheat.Location = new System.Drawing.Point(139, 136);
            this.uBtnAddWheat.Name = "uBtnAddWheat";
            this.uBtnAddWheat.Size = new System.Drawing.Size(75, 30);
            this.uBtnAddWheat.TabIndex = 61;
            this.uBtnAddWheat.Text = "Add";
            this.uBtnAddWheat.Click += new System.EventHandler(this.uBtnAddWheat_Click);
            // 
            // ultraLabel28
            // 
            appearance109.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel28.Appearance = appearance109;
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
            appearance110.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel29.Appearance = appearance110;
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
            appearance111.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel30.Appearance = appearance111;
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
            appearance112.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel31.Appearance = appearance112;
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
            ultraGridColumn57.Header.VisiblePosition = 0;
            ultraGridColumn57.Hidden = true;
            ultraGridColumn58.Header.Caption = "Type";
            ultraGridColumn58.Header.VisiblePosition = 1;
            ultraGridColumn59.Header.Caption = "Key Variety";
            ultraGridColumn59.Header.VisiblePosition = 2;
            ultraGridColumn60.Header.Caption = "Companies Offering Them";
            ultraGridColumn60.Header.VisiblePosition = 3;
            ultraGridColumn61.Header.Caption = "Approx. Volume";
            ultraGridColumn61.Header.VisiblePosition = 4;
            ultraGridColumn62.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always;
            ultraGridColumn62.Header.Caption = "";
            ultraGridColumn62.Header.VisiblePosition = 5;
            ultraGridColumn62.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button;
            ultraGridBand13.Columns.AddRange(new object[] {
            ultraGridColumn57,
            ultraGridColumn58,
            ultraGridColumn59,
            ultraGridColumn60,
            ultraGridColumn61,
            ultraGridColumn62});
            this.ugPaddy.DisplayLayout.BandsSerializer.Add(ultraGridBand13);
            this.ugPaddy.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            appearance114.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance114.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance114.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance114.BorderColor = System.Drawing.SystemColors.Window;
            this.ugPaddy.DisplayLayout.GroupByBox.Appearance = appearance114;
            appearance115.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugPaddy.DisplayLayout.GroupByBox.BandLabelAppearance = appearance115;
            this.ugPaddy.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugPaddy.DisplayLayout.GroupByBox.Hidden = true;
            appearance116.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance116.BackColor2 = System.Drawing.SystemColors.Control;
            appearance116.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance116.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugPaddy.DisplayLayout.GroupByBox.PromptAppearance = appearance116;
            this.ugPaddy.DisplayLayout.MaxColScrollRegions = 1;
            this.ugPaddy.DisplayLayout.MaxRowScrollRegions = 1;
            appearance117.BackColor = System.Drawing.SystemColors.Window;
            appearance117.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugPaddy.DisplayLayout.Override.ActiveCellAppearance = appearance117;
            appearance118.BackColor = System.Drawing.SystemColors.Highlight;
            appearance118.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugPaddy.DisplayLayout.Override.ActiveRowAppearance = appearance118;
            this.ugPaddy.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugPaddy.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance119.BackColor = System.Drawing.SystemColors.Window;
            this.ugPaddy.DisplayLayout.Override.CardAreaAppearance = appearance119;
            appearance120.BorderColor = System.Drawing.Color.Silver;
            appearance120.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugPaddy.DisplayLayout.Override.CellAppearance = appearance120;
            this.ugPaddy.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugPaddy.DisplayLayout.Override.CellPadding = 0;
            appearance121.BackColor = System.Drawing.SystemColors.Control;
            appearance121.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance121.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance121.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance121.BorderColor = System.Drawing.SystemColors.Window;
            this.ugPaddy.DisplayLayout.Override.GroupByRowAppearance = appearance121;
            appearance122.TextHAlignAsString = "Left";
            this.ugPaddy.DisplayLayout.Override.HeaderAppearance = appearance122;
            this.ugPaddy.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugPaddy.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance123.BackColor = System.Drawing.SystemColors.Window;
            appearance123.BorderColor = System.Drawing.Color.Silver;
            this.ugPaddy.DisplayLayout.Override.RowAppearance = appearance123;
            this.ugPaddy.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance124.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugPaddy.DisplayLayout.Override.TemplateAddRowAppearance = appearance124;
            this.ugPaddy.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.ugPaddy.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.ugPaddy.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
            this.ugPaddy.Location = new System.Drawing.Point(314, 19);
            this.ugPaddy.Name = "ugPaddy";
            this.ugPaddy.Size = new System.Drawing.Size(609, 156);
            this.ugPaddy.TabIndex = 67;
            this.ugPaddy.Text = "Paddy";
            this.ugPaddy.InitializeRow += new Infragistics.Win.UltraWinGrid.InitializeRowEventHandler(this.ugPaddy_InitializeRow);
            this.ugPaddy.ClickCellButton += new Infragistics.Win.UltraWinGrid.CellEventHandler(this.ugPaddy_ClickCellButton);
            // 
            // uCmbTypePaddy
            // 
            this.uCmbTypePaddy.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown;
            valueListItem37.CheckState = System.Windows.Forms.CheckState.Indeterminate;
            valueListItem37.DataValue = "0";
            valueListItem37.DisplayText = "--Please Select--";
            valueListItem38.DataValue = "OP";
            valueListItem38.DisplayText = "OP";
            valueListItem39.DataValue = "Improved";
            valueListItem39.DisplayText = "Improved";
            valueListItem40.DataValue = "Hybrid";
            valueListItem40.DisplayText = "Hybrid";
            this.uCmbTypePaddy.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem37,
            valueListItem38,
            valueListItem39,
            valueListItem40});
            this.uCmbTypePaddy.Location = new System.Drawing.Point(159, 24);
            this.uCmbTypePaddy.Name = "uCmbTypePaddy";
            this.uCmbTypePaddy.Size = new System.Drawing.Size(136, 23);
            this.uCmbTypePaddy.TabIndex = 64;
        }

        #endregion
    }
}
#pragma warning restore CS0108
