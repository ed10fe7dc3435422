/*
 * Lays out crop and area-company entry fields and grids, wiring their Add, Cancel and grid event
 * handlers.
 */
namespace CMS
{
    partial class ManageDistributorshipEditorForm
    {
        /// <summary>
        /// Each Type list starts with a "0" placeholder item before OP, Improved and Hybrid.
        /// </summary>
        private void InitializeComponentPart5()
        {
            Infragistics.Win.ValueListItem valueListItem8 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem9 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem10 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem11 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance65 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance66 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance67 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance68 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance69 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance70 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance71 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem12 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem13 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem14 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem15 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance72 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand2 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn9 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Category");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn10 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("TypeName");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn11 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyVariety");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn12 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("CompaniesOfferingThem");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn13 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproxVolume");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn14 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 0, null, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, false);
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
            Infragistics.Win.Appearance appearance83 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance84 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance85 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance86 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance87 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance88 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance89 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance90 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand3 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn15 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Category");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn16 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("TypeName");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn17 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyVariety");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn18 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("CompaniesOfferingThem");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn19 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproxVolume");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn20 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 0);
            Infragistics.Win.Appearance appearance91 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance92 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance93 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance94 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance95 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance96 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance97 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance98 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance99 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance100 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance101 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem16 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem17 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem18 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem19 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance102 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance103 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance104 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance105 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance106 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance107 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance108 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance109 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand4 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn21 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Company");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn22 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyProducts");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn23 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproxTurnover");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn24 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("SalesTeamSize");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn25 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeOfWork");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn26 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 0);
            Infragistics.Win.Appearance appearance110 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance111 = new Infragistics.Win.Appearance();
            // 
            // ugPaddy
            // 
            this.ugPaddy.Name = "ugPaddy";
            this.ugPaddy.Size = new System.Drawing.Size(609, 156);
            this.ugPaddy.TabIndex = 67;
            this.ugPaddy.Text = "Paddy";
            this.ugPaddy.InitializeRow += new Infragistics.Win.UltraWinGrid.InitializeRowEventHandler(this.ugPaddy_InitializeRow);
            this.ugPaddy.ClickCellButton += new Infragistics.Win.UltraWinGrid.CellEventHandler(this.ugPaddy_ClickCellButton);
            // 
            // uCmbTypePaddy
            // 
            this.uCmbTypePaddy.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList;
            valueListItem8.CheckState = System.Windows.Forms.CheckState.Indeterminate;
            valueListItem8.DataValue = "0";
            valueListItem8.DisplayText = "--Please Select--";
            valueListItem9.DataValue = "OP";
            valueListItem9.DisplayText = "OP";
            valueListItem10.DataValue = "Improved";
            valueListItem10.DisplayText = "Improved";
            valueListItem11.DataValue = "Hybrid";
            valueListItem11.DisplayText = "Hybrid";
            this.uCmbTypePaddy.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem8,
            valueListItem9,
            valueListItem10,
            valueListItem11});
            this.uCmbTypePaddy.Location = new System.Drawing.Point(159, 24);
            this.uCmbTypePaddy.Name = "uCmbTypePaddy";
            this.uCmbTypePaddy.Size = new System.Drawing.Size(136, 23);
            this.uCmbTypePaddy.TabIndex = 64;
            // 
            // uBtnCancelPaddy
            // 
            appearance65.Image = global::CMS.Properties.Resources.Cancel;
            this.uBtnCancelPaddy.Appearance = appearance65;
            this.uBtnCancelPaddy.Location = new System.Drawing.Point(220, 145);
            this.uBtnCancelPaddy.Name = "uBtnCancelPaddy";
            this.uBtnCancelPaddy.Size = new System.Drawing.Size(75, 30);
            this.uBtnCancelPaddy.TabIndex = 62;
            this.uBtnCancelPaddy.Text = "Cancel";
            this.uBtnCancelPaddy.Click += new System.EventHandler(this.uBtnCancelPaddy_Click);
            // 
            // uBtnAddPaddy
            // 
            appearance66.Image = global::CMS.Properties.Resources.Add;
            this.uBtnAddPaddy.Appearance = appearance66;
            this.uBtnAddPaddy.Location = new System.Drawing.Point(139, 145);
            this.uBtnAddPaddy.Name = "uBtnAddPaddy";
            this.uBtnAddPaddy.Size = new System.Drawing.Size(75, 30);
            this.uBtnAddPaddy.TabIndex = 61;
            this.uBtnAddPaddy.Text = "Add";
            this.uBtnAddPaddy.Click += new System.EventHandler(this.uBtnAddPaddy_Click);
            // 
            // ultraLabel59
            // 
            appearance67.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel59.Appearance = appearance67;
            this.ultraLabel59.AutoSize = true;
            this.ultraLabel59.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel59.Location = new System.Drawing.Point(32, 121);
            this.ultraLabel59.Name = "ultraLabel59";
            this.ultraLabel59.Size = new System.Drawing.Size(121, 16);
            this.ultraLabel59.TabIndex = 60;
            this.ultraLabel59.Text = "Approx. Volume (MT)";
            // 
            // uTxtApproxVolumePaddy
            // 
            this.uTxtApproxVolumePaddy.Location = new System.Drawing.Point(159, 114);
            this.uTxtApproxVolumePaddy.Name = "uTxtApproxVolumePaddy";
            this.uTxtApproxVolumePaddy.Size = new System.Drawing.Size(136, 23);
            this.uTxtApproxVolumePaddy.TabIndex = 59;
            // 
            // ultraLabel60
            // 
            appearance68.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel60.Appearance = appearance68;
            this.ultraLabel60.AutoSize = true;
            this.ultraLabel60.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel60.Location = new System.Drawing.Point(6, 88);
            this.ultraLabel60.Name = "ultraLabel60";
            this.ultraLabel60.Size = new System.Drawing.Size(147, 16);
            this.ultraLabel60.TabIndex = 58;
            this.ultraLabel60.Text = "Companies Offering Them";
            // 
            // uTxtCompaniesOfferPaddy
            // 
            this.uTxtCompaniesOfferPaddy.Location = new System.Drawing.Point(159, 84);
            this.uTxtCompaniesOfferPaddy.Name = "uTxtCompaniesOfferPaddy";
            this.uTxtCompaniesOfferPaddy.Size = new System.Drawing.Size(136, 23);
            this.uTxtCompaniesOfferPaddy.TabIndex = 57;
            // 
            // ultraLabel61
            // 
            appearance69.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel61.Appearance = appearance69;
            this.ultraLabel61.AutoSize = true;
            this.ultraLabel61.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel61.Location = new System.Drawing.Point(87, 58);
            this.ultraLabel61.Name = "ultraLabel61";
            this.ultraLabel61.Size = new System.Drawing.Size(66, 16);
            this.ultraLabel61.TabIndex = 56;
            this.ultraLabel61.Text = "Key Variety";
            // 
            // uTxtKeyVarietyPaddy
            // 
            this.uTxtKeyVarietyPaddy.Location = new System.Drawing.Point(159, 54);
            this.uTxtKeyVarietyPaddy.Name = "uTxtKeyVarietyPaddy";
            this.uTxtKeyVarietyPaddy.Size = new System.Drawing.Size(136, 23);
            this.uTxtKeyVarietyPaddy.TabIndex = 55;
            // 
            // ultraLabel62
            // 
            appearance70.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel62.Appearance = appearance70;
            this.ultraLabel62.AutoSize = true;
            this.ultraLabel62.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel62.Location = new System.Drawing.Point(122, 28);
            this.ultraLabel62.Name = "ultraLabel62";
            this.ultraLabel62.Size = new System.Drawing.Size(31, 16);
            this.ultraLabel62.TabIndex = 54;
            this.ultraLabel62.Text = "Type";
            // 
            // ultraLabel3
            // 
            appearance71.TextHAlignAsString = "Center";
            this.ultraLabel3.Appearance = appearance71;
            this.ultraLabel3.Dock = System.Windows.Forms.DockStyle.Top;
            this.ultraLabel3.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel3.Location = new System.Drawing.Point(0, 0);
            this.ultraLabel3.Name = "ultraLabel3";
            this.ultraLabel3.Size = new System.Drawing.Size(1012, 23);
            this.ultraLabel3.TabIndex = 2;
            this.ultraLabel3.Text = "PART C: MARKET INTELLIGENCE && SALES PLAN";
            // 
            // ultraTabPageControl8
            // 
            this.ultraTabPageControl8.Controls.Add(this.ultraGroupBox12);
            this.ultraTabPageControl8.Controls.Add(this.ultraGroupBox11);
            this.ultraTabPageControl8.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabPageControl8.Name = "ultraTabPageControl8";
            this.ultraTabPageControl8.Size = new System.Drawing.Size(1012, 469);
            // 
            // ultraGroupBox12
            // 
            this.ultraGroupBox12.Controls.Add(this.uCmbTypeMaize);
            this.ultraGroupBox12.Controls.Add(this.ugMaize);
            this.ultraGroupBox12.Controls.Add(this.uBtnCancelMaize);
            this.ultraGroupBox12.Controls.Add(this.uBtnAddMaize);
            this.ultraGroupBox12.Controls.Add(this.ultraLabel66);
            this.ultraGroupBox12.Controls.Add(this.uTxtApproxVolumeMaize);
            this.ultraGroupBox12.Controls.Add(this.ultraLabel67);
            this.ultraGroupBox12.Controls.Add(this.uTxtCompaniesOfferMaize);
            this.ultraGroupBox12.Controls.Add(this.ultraLabel68);
            this.ultraGroupBox12.Controls.Add(this.uTxtKeyVarietyMaize);
            this.ultraGroupBox12.Controls.Add(this.ultraLabel69);
            this.ultraGroupBox12.Location = new System.Drawing.Point(8, 213);
            this.ultraGroupBox12.Name = "ultraGroupBox12";
            this.ultraGroupBox12.Size = new System.Drawing.Size(939, 182);
            this.ultraGroupBox12.TabIndex = 64;
            // 
            // uCmbTypeMaize
            // 
            this.uCmbTypeMaize.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList;
            valueListItem12.DataValue = "0";
            valueListItem12.DisplayText = "--Please Select--";
            valueListItem13.DataValue = "OP";
            valueListItem13.DisplayText = "OP";
            valueListItem14.DataValue = "Improved";
            valueListItem14.DisplayText = "Improved";
            valueListItem15.DataValue = "Hybrid";
            valueListItem15.DisplayText = "Hybrid";
            this.uCmbTypeMaize.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem12,
            valueListItem13,
            valueListItem14,
            valueListItem15});
            this.uCmbTypeMaize.Location = new System.Drawing.Point(159, 10);
            this.uCmbTypeMaize.Name = "uCmbTypeMaize";
            this.uCmbTypeMaize.Size = new System.Drawing.Size(136, 23);
            this.uCmbTypeMaize.TabIndex = 64;
            // 
            // ugMaize
            // 
            appearance72.BackColor = System.Drawing.SystemColors.Window;
            appearance72.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugMaize.DisplayLayout.Appearance = appearance72;
            ultraGridColumn9.Header.VisiblePosition = 0;
            ultraGridColumn9.Hidden = true;
            ultraGridColumn10.Header.Caption = "Type";
            ultraGridColumn10.Header.VisiblePosition = 1;
            ultraGridColumn11.Header.Caption = "Key Variety";
            ultraGridColumn11.Header.VisiblePosition = 2;
            ultraGridColumn12.Header.Caption = "Companies Offering Them";
            ultraGridColumn12.Header.VisiblePosition = 3;
            ultraGridColumn13.Header.Caption = "Approx. Volume";
            ultraGridColumn13.Header.VisiblePosition = 4;
            ultraGridColumn14.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always;
            ultraGridColumn14.Header.Caption = "";
            ultraGridColumn14.Header.VisiblePosition = 5;
            ultraGridColumn14.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button;
            ultraGridBand2.Columns.AddRange(new object[] {
            ultraGridColumn9,
            ultraGridColumn10,
            ultraGridColumn11,
            ultraGridColumn12,
            ultraGridColumn13,
            ultraGridColumn14});
            this.ugMaize.DisplayLayout.BandsSerializer.Add(ultraGridBand2);
            this.ugMaize.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            appearance73.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance73.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance73.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance73.BorderColor = System.Drawing.SystemColors.Window;
            this.ugMaize.DisplayLayout.GroupByBox.Appearance = appearance73;
            appearance74.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugMaize.DisplayLayout.GroupByBox.BandLabelAppearance = appearance74;
            this.ugMaize.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugMaize.DisplayLayout.GroupByBox.Hidden = true;
            appearance75.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance75.BackColor2 = System.Drawing.SystemColors.Control;
            appearance75.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance75.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugMaize.DisplayLayout.GroupByBox.PromptAppearance = appearance75;
            this.ugMaize.DisplayLayout.MaxColScrollRegions = 1;
            this.ugMaize.DisplayLayout.MaxRowScrollRegions = 1;
            appearance76.BackColor = System.Drawing.SystemColors.Window;
            appearance76.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugMaize.DisplayLayout.Override.ActiveCellAppearance = appearance76;
            appearance77.BackColor = System.Drawing.SystemColors.Highlight;
            appearance77.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugMaize.DisplayLayout.Override.ActiveRowAppearance = appearance77;
            this.ugMaize.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugMaize.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance78.BackColor = System.Drawing.SystemColors.Window;
            this.ugMaize.DisplayLayout.Override.CardAreaAppearance = appearance78;
            appearance79.BorderColor = System.Drawing.Color.Silver;
            appearance79.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugMaize.DisplayLayout.Override.CellAppearance = appearance79;
            this.ugMaize.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugMaize.DisplayLayout.Override.CellPadding = 0;
            appearance80.BackColor = System.Drawing.SystemColors.Control;
            appearance80.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance80.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance80.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance80.BorderColor = System.Drawing.SystemColors.Window;
            this.ugMaize.DisplayLayout.Override.GroupByRowAppearance = appearance80;
            appearance81.TextHAlignAsString = "Left";
            this.ugMaize.DisplayLayout.Override.HeaderAppearance = appearance81;
            this.ugMaize.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugMaize.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance82.BackColor = System.Drawing.SystemColors.Window;
            appearance82.BorderColor = System.Drawing.Color.Silver;
            this.ugMaize.DisplayLayout.Override.RowAppearance = appearance82;
            this.ugMaize.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance83.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugMaize.DisplayLayout.Override.TemplateAddRowAppearance = appearance83;
            this.ugMaize.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.ugMaize.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.ugMaize.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
            this.ugMaize.Location = new System.Drawing.Point(314, 10);
            this.ugMaize.Name = "ugMaize";
            this.ugMaize.Size = new System.Drawing.Size(609, 156);
            this.ugMaize.TabIndex = 63;
            this.ugMaize.Text = "Maize";
            this.ugMaize.InitializeRow += new Infragistics.Win.UltraWinGrid.InitializeRowEventHandler(this.ugMaize_InitializeRow);
            this.ugMaize.ClickCellButton += new Infragistics.Win.UltraWinGrid.CellEventHandler(this.ugMaize_ClickCellButton);
            // 
            // uBtnCancelMaize
            // 
            appearance84.Image = global::CMS.Properties.Resources.Cancel;
            this.uBtnCancelMaize.Appearance = appearance84;
            this.uBtnCancelMaize.Location = new System.Drawing.Point(220, 136);
            this.uBtnCancelMaize.Name = "uBtnCancelMaize";
            this.uBtnCancelMaize.Size = new System.Drawing.Size(75, 30);
            this.uBtnCancelMaize.TabIndex = 62;
            this.uBtnCancelMaize.Text = "Cancel";
            this.uBtnCancelMaize.Click += new System.EventHandler(this.uBtnCancelMaize_Click);
            // 
            // uBtnAddMaize
            // 
            appearance85.Image = global::CMS.Properties.Resources.Add;
            this.uBtnAddMaize.Appearance = appearance85;
            this.uBtnAddMaize.Location = new System.Drawing.Point(139, 136);
            this.uBtnAddMaize.Name = "uBtnAddMaize";
            this.uBtnAddMaize.Size = new System.Drawing.Size(75, 30);
            this.uBtnAddMaize.TabIndex = 61;
            this.uBtnAddMaize.Text = "Add";
            this.uBtnAddMaize.Click += new System.EventHandler(this.uBtnAddMaize_Click);
            // 
            // ultraLabel66
            // 
            appearance86.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel66.Appearance = appearance86;
            this.ultraLabel66.AutoSize = true;
            this.ultraLabel66.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel66.Location = new System.Drawing.Point(32, 107);
            this.ultraLabel66.Name = "ultraLabel66";
            this.ultraLabel66.Size = new System.Drawing.Size(121, 16);
            this.ultraLabel66.TabIndex = 60;
            this.ultraLabel66.Text = "Approx. Volume (MT)";
            // 
            // uTxtApproxVolumeMaize
            // 
            this.uTxtApproxVolumeMaize.Location = new System.Drawing.Point(159, 100);
            this.uTxtApproxVolumeMaize.Name = "uTxtApproxVolumeMaize";
            this.uTxtApproxVolumeMaize.Size = new System.Drawing.Size(136, 23);
            this.uTxtApproxVolumeMaize.TabIndex = 59;
            // 
            // ultraLabel67
            // 
            appearance87.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel67.Appearance = appearance87;
            this.ultraLabel67.AutoSize = true;
            this.ultraLabel67.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel67.Location = new System.Drawing.Point(6, 74);
            this.ultraLabel67.Name = "ultraLabel67";
            this.ultraLabel67.Size = new System.Drawing.Size(147, 16);
            this.ultraLabel67.TabIndex = 58;
            this.ultraLabel67.Text = "Companies Offering Them";
            // 
            // uTxtCompaniesOfferMaize
            // 
            this.uTxtCompaniesOfferMaize.Location = new System.Drawing.Point(159, 70);
            this.uTxtCompaniesOfferMaize.Name = "uTxtCompaniesOfferMaize";
            this.uTxtCompaniesOfferMaize.Size = new System.Drawing.Size(136, 23);
            this.uTxtCompaniesOfferMaize.TabIndex = 57;
            // 
            // ultraLabel68
            // 
            appearance88.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel68.Appearance = appearance88;
            this.ultraLabel68.AutoSize = true;
            this.ultraLabel68.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel68.Location = new System.Drawing.Point(87, 44);
            this.ultraLabel68.Name = "ultraLabel68";
            this.ultraLabel68.Size = new System.Drawing.Size(66, 16);
            this.ultraLabel68.TabIndex = 56;
            this.ultraLabel68.Text = "Key Variety";
            // 
            // uTxtKeyVarietyMaize
            // 
            this.uTxtKeyVarietyMaize.Location = new System.Drawing.Point(159, 40);
            this.uTxtKeyVarietyMaize.Name = "uTxtKeyVarietyMaize";
            this.uTxtKeyVarietyMaize.Size = new System.Drawing.Size(136, 23);
            this.uTxtKeyVarietyMaize.TabIndex = 55;
            // 
            // ultraLabel69
            // 
            appearance89.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel69.Appearance = appearance89;
            this.ultraLabel69.AutoSize = true;
            this.ultraLabel69.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel69.Location = new System.Drawing.Point(122, 14);
            this.ultraLabel69.Name = "ultraLabel69";
            this.ultraLabel69.Size = new System.Drawing.Size(31, 16);
            this.ultraLabel69.TabIndex = 54;
            this.ultraLabel69.Text = "Type";
            // 
            // ultraGroupBox11
            // 
            this.ultraGroupBox11.Controls.Add(this.ugMustard);
            this.ultraGroupBox11.Controls.Add(this.uCmbTypeMustard);
            this.ultraGroupBox11.Controls.Add(this.uBtnCancelMustard);
            this.ultraGroupBox11.Controls.Add(this.uBtnAddMustard);
            this.ultraGroupBox11.Controls.Add(this.ultraLabel58);
            this.ultraGroupBox11.Controls.Add(this.uTxtApproxVolumeMustard);
            this.ultraGroupBox11.Controls.Add(this.ultraLabel63);
            this.ultraGroupBox11.Controls.Add(this.uTxtCompaniesOfferMustard);
            this.ultraGroupBox11.Controls.Add(this.ultraLabel64);
            this.ultraGroupBox11.Controls.Add(this.uTxtKeyVarietyMustard);
            this.ultraGroupBox11.Controls.Add(this.ultraLabel65);
            this.ultraGroupBox11.Location = new System.Drawing.Point(8, 15);
            this.ultraGroupBox11.Name = "ultraGroupBox11";
            this.ultraGroupBox11.Size = new System.Drawing.Size(939, 182);
            this.ultraGroupBox11.TabIndex = 63;
            // 
            // ugMustard
            // 
            appearance90.BackColor = System.Drawing.SystemColors.Window;
            appearance90.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugMustard.DisplayLayout.Appearance = appearance90;
            ultraGridColumn15.Header.VisiblePosition = 0;
            ultraGridColumn15.Hidden = true;
            ultraGridColumn16.Header.Caption = "Type";
            ultraGridColumn16.Header.VisiblePosition = 1;
            ultraGridColumn17.Header.Caption = "Key Variety";
            ultraGridColumn17.Header.VisiblePosition = 2;
            ultraGridColumn18.Header.Caption = "Companies Offering Them";
            ultraGridColumn18.Header.VisiblePosition = 3;
            ultraGridColumn19.Header.Caption = "Approx. Volume";
            ultraGridColumn19.Header.VisiblePosition = 4;
            ultraGridColumn20.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always;
            ultraGridColumn20.Header.Caption = "";
            ultraGridColumn20.Header.VisiblePosition = 5;
            ultraGridColumn20.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button;
            ultraGridBand3.Columns.AddRange(new object[] {
            ultraGridColumn15,
            ultraGridColumn16,
            ultraGridColumn17,
            ultraGridColumn18,
            ultraGridColumn19,
            ultraGridColumn20});
            this.ugMustard.DisplayLayout.BandsSerializer.Add(ultraGridBand3);
            this.ugMustard.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            appearance91.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance91.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance91.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance91.BorderColor = System.Drawing.SystemColors.Window;
            this.ugMustard.DisplayLayout.GroupByBox.Appearance = appearance91;
            appearance92.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugMustard.DisplayLayout.GroupByBox.BandLabelAppearance = appearance92;
            this.ugMustard.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugMustard.DisplayLayout.GroupByBox.Hidden = true;
            appearance93.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance93.BackColor2 = System.Drawing.SystemColors.Control;
            appearance93.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance93.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugMustard.DisplayLayout.GroupByBox.PromptAppearance = appearance93;
            this.ugMustard.DisplayLayout.MaxColScrollRegions = 1;
            this.ugMustard.DisplayLayout.MaxRowScrollRegions = 1;
            appearance94.BackColor = System.Drawing.SystemColors.Window;
            appearance94.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugMustard.DisplayLayout.Override.ActiveCellAppearance = appearance94;
            appearance95.BackColor = System.Drawing.SystemColors.Highlight;
            appearance95.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugMustard.DisplayLayout.Override.ActiveRowAppearance = appearance95;
            this.ugMustard.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugMustard.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance96.BackColor = System.Drawing.SystemColors.Window;
            this.ugMustard.DisplayLayout.Override.CardAreaAppearance = appearance96;
            appearance97.BorderColor = System.Drawing.Color.Silver;
            appearance97.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugMustard.DisplayLayout.Override.CellAppearance = appearance97;
            this.ugMustard.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugMustard.DisplayLayout.Override.CellPadding = 0;
            appearance98.BackColor = System.Drawing.SystemColors.Control;
            appearance98.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance98.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance98.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance98.BorderColor = System.Drawing.SystemColors.Window;
            this.ugMustard.DisplayLayout.Override.GroupByRowAppearance = appearance98;
            appearance99.TextHAlignAsString = "Left";
            this.ugMustard.DisplayLayout.Override.HeaderAppearance = appearance99;
            this.ugMustard.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugMustard.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance100.BackColor = System.Drawing.SystemColors.Window;
            appearance100.BorderColor = System.Drawing.Color.Silver;
            this.ugMustard.DisplayLayout.Override.RowAppearance = appearance100;
            this.ugMustard.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance101.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugMustard.DisplayLayout.Override.TemplateAddRowAppearance = appearance101;
            this.ugMustard.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.ugMustard.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.ugMustard.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
            this.ugMustard.Location = new System.Drawing.Point(314, 10);
            this.ugMustard.Name = "ugMustard";
            this.ugMustard.Size = new System.Drawing.Size(609, 156);
            this.ugMustard.TabIndex = 65;
            this.ugMustard.Text = "Mustard";
            this.ugMustard.InitializeRow += new Infragistics.Win.UltraWinGrid.InitializeRowEventHandler(this.ugMustard_InitializeRow);
            this.ugMustard.ClickCellButton += new Infragistics.Win.UltraWinGrid.CellEventHandler(this.ugMustard_ClickCellButton);
            // 
            // uCmbTypeMustard
            // 
            this.uCmbTypeMustard.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList;
            valueListItem16.DataValue = "0";
            valueListItem16.DisplayText = "--Please Select--";
            valueListItem17.DataValue = "OP";
            valueListItem17.DisplayText = "OP";
            valueListItem18.DataValue = "Improved";
            valueListItem18.DisplayText = "Improved";
            valueListItem19.DataValue = "Hybrid";
            valueListItem19.DisplayText = "Hybrid";
            this.uCmbTypeMustard.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem16,
            valueListItem17,
            valueListItem18,
            valueListItem19});
            this.uCmbTypeMustard.Location = new System.Drawing.Point(159, 10);
            this.uCmbTypeMustard.Name = "uCmbTypeMustard";
            this.uCmbTypeMustard.Size = new System.Drawing.Size(136, 23);
            this.uCmbTypeMustard.TabIndex = 64;
            // 
            // uBtnCancelMustard
            // 
            appearance102.Image = global::CMS.Properties.Resources.Cancel;
            this.uBtnCancelMustard.Appearance = appearance102;
            this.uBtnCancelMustard.Location = new System.Drawing.Point(220, 136);
            this.uBtnCancelMustard.Name = "uBtnCancelMustard";
            this.uBtnCancelMustard.Size = new System.Drawing.Size(75, 30);
            this.uBtnCancelMustard.TabIndex = 62;
            this.uBtnCancelMustard.Text = "Cancel";
            this.uBtnCancelMustard.Click += new System.EventHandler(this.uBtnCancelMustard_Click);
            // 
            // uBtnAddMustard
            // 
            appearance103.Image = global::CMS.Properties.Resources.Add;
            this.uBtnAddMustard.Appearance = appearance103;
            this.uBtnAddMustard.Location = new System.Drawing.Point(139, 136);
            this.uBtnAddMustard.Name = "uBtnAddMustard";
            this.uBtnAddMustard.Size = new System.Drawing.Size(75, 30);
            this.uBtnAddMustard.TabIndex = 61;
            this.uBtnAddMustard.Text = "Add";
            this.uBtnAddMustard.Click += new System.EventHandler(this.uBtnAddMustard_Click);
            // 
            // ultraLabel58
            // 
            appearance104.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel58.Appearance = appearance104;
            this.ultraLabel58.AutoSize = true;
            this.ultraLabel58.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel58.Location = new System.Drawing.Point(32, 107);
            this.ultraLabel58.Name = "ultraLabel58";
            this.ultraLabel58.Size = new System.Drawing.Size(121, 16);
            this.ultraLabel58.TabIndex = 60;
            this.ultraLabel58.Text = "Approx. Volume (MT)";
            // 
            // uTxtApproxVolumeMustard
            // 
            this.uTxtApproxVolumeMustard.Location = new System.Drawing.Point(159, 100);
            this.uTxtApproxVolumeMustard.Name = "uTxtApproxVolumeMustard";
            this.uTxtApproxVolumeMustard.Size = new System.Drawing.Size(136, 23);
            this.uTxtApproxVolumeMustard.TabIndex = 59;
            // 
            // ultraLabel63
            // 
            appearance105.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel63.Appearance = appearance105;
            this.ultraLabel63.AutoSize = true;
            this.ultraLabel63.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel63.Location = new System.Drawing.Point(6, 74);
            this.ultraLabel63.Name = "ultraLabel63";
            this.ultraLabel63.Size = new System.Drawing.Size(147, 16);
            this.ultraLabel63.TabIndex = 58;
            this.ultraLabel63.Text = "Companies Offering Them";
            // 
            // uTxtCompaniesOfferMustard
            // 
            this.uTxtCompaniesOfferMustard.Location = new System.Drawing.Point(159, 70);
            this.uTxtCompaniesOfferMustard.Name = "uTxtCompaniesOfferMustard";
            this.uTxtCompaniesOfferMustard.Size = new System.Drawing.Size(136, 23);
            this.uTxtCompaniesOfferMustard.TabIndex = 57;
            // 
            // ultraLabel64
            // 
            appearance106.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel64.Appearance = appearance106;
            this.ultraLabel64.AutoSize = true;
            this.ultraLabel64.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel64.Location = new System.Drawing.Point(87, 44);
            this.ultraLabel64.Name = "ultraLabel64";
            this.ultraLabel64.Size = new System.Drawing.Size(66, 16);
            this.ultraLabel64.TabIndex = 56;
            this.ultraLabel64.Text = "Key Variety";
            // 
            // uTxtKeyVarietyMustard
            // 
            this.uTxtKeyVarietyMustard.Location = new System.Drawing.Point(159, 40);
            this.uTxtKeyVarietyMustard.Name = "uTxtKeyVarietyMustard";
            this.uTxtKeyVarietyMustard.Size = new System.Drawing.Size(136, 23);
            this.uTxtKeyVarietyMustard.TabIndex = 55;
            // 
            // ultraLabel65
            // 
            appearance107.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel65.Appearance = appearance107;
            this.ultraLabel65.AutoSize = true;
            this.ultraLabel65.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel65.Location = new System.Drawing.Point(122, 14);
            this.ultraLabel65.Name = "ultraLabel65";
            this.ultraLabel65.Size = new System.Drawing.Size(31, 16);
            this.ultraLabel65.TabIndex = 54;
            this.ultraLabel65.Text = "Type";
            // 
            // ultraTabPageControl9
            // 
            this.ultraTabPageControl9.Controls.Add(this.ultraGroupBox13);
            this.ultraTabPageControl9.Controls.Add(this.ultraGroupBox14);
            this.ultraTabPageControl9.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabPageControl9.Name = "ultraTabPageControl9";
            this.ultraTabPageControl9.Size = new System.Drawing.Size(1012, 469);
            // 
            // ultraGroupBox13
            // 
            this.ultraGroupBox13.Controls.Add(this.ultraLabel74);
            this.ultraGroupBox13.Controls.Add(this.uTxtModeOfWorkCompaniesInArea);
            this.ultraGroupBox13.Controls.Add(this.ugCompaniesInArea);
            this.ultraGroupBox13.Controls.Add(this.uBtnCancelCompaniesInArea);
            this.ultraGroupBox13.Controls.Add(this.uBtnAddCompaniesInArea);
            this.ultraGroupBox13.Controls.Add(this.ultraLabel70);
            this.ultraGroupBox13.Controls.Add(this.uTxtSalesTeamSizeCompaniesInArea);
            this.ultraGroupBox13.Controls.Add(this.ultraLabel71);
            this.ultraGroupBox13.Controls.Add(this.uTxtApproxTurnoverCompaniesInArea);
            this.ultraGroupBox13.Controls.Add(this.ultraLabel72);
            this.ultraGroupBox13.Controls.Add(this.uTxtKeyProductsCompaniesInArea);
            this.ultraGroupBox13.Controls.Add(this.ultraLabel73);
            this.ultraGroupBox13.Controls.Add(this.uTxtCompanyCompaniesInArea);
            this.ultraGroupBox13.Location = new System.Drawing.Point(8, 198);
            this.ultraGroupBox13.Name = "ultraGroupBox13";
            this.ultraGroupBox13.Size = new System.Drawing.Size(929, 208);
            this.ultraGroupBox13.TabIndex = 66;
            this.ultraGroupBox13.Text = "23) Which are main companies operating in this area?";
            // 
            // ultraLabel74
            // 
            appearance108.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel74.Appearance = appearance108;
            this.ultraLabel74.AutoSize = true;
            this.ultraLabel74.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel74.Location = new System.Drawing.Point(7, 145);
            this.ultraLabel74.Name = "ultraLabel74";
            this.ultraLabel74.Size = new System.Drawing.Size(83, 16);
            this.ultraLabel74.TabIndex = 65;
            this.ultraLabel74.Text = "Mode Of Work";
            // 
            // uTxtModeOfWorkCompaniesInArea
            // 
            this.uTxtModeOfWorkCompaniesInArea.Location = new System.Drawing.Point(112, 141);
            this.uTxtModeOfWorkCompaniesInArea.Name = "uTxtModeOfWorkCompaniesInArea";
            this.uTxtModeOfWorkCompaniesInArea.Size = new System.Drawing.Size(102, 23);
            this.uTxtModeOfWorkCompaniesInArea.TabIndex = 64;
            // 
            // ugCompaniesInArea
            // 
            appearance109.BackColor = System.Drawing.SystemColors.Window;
            appearance109.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugCompaniesInArea.DisplayLayout.Appearance = appearance109;
            ultraGridColumn21.Header.VisiblePosition = 0;
            ultraGridColumn22.Header.Caption = "Key Products";
            ultraGridColumn22.Header.VisiblePosition = 1;
            ultraGridColumn23.Header.Caption = "Approx. Turnover";
            ultraGridColumn23.Header.VisiblePosition = 2;
            ultraGridColumn24.Header.Caption = "Sales Team Size";
            ultraGridColumn24.Header.VisiblePosition = 3;
            ultraGridColumn25.Header.Caption = "Mode Of Work";
            ultraGridColumn25.Header.VisiblePosition = 4;
            ultraGridColumn26.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always;
            ultraGridColumn26.Header.Caption = "";
            ultraGridColumn26.Header.VisiblePosition = 5;
            ultraGridColumn26.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button;
            ultraGridBand4.Columns.AddRange(new object[] {
            ultraGridColumn21,
            ultraGridColumn22,
            ultraGridColumn23,
            ultraGridColumn24,
            ultraGridColumn25,
            ultraGridColumn26});
            this.ugCompaniesInArea.DisplayLayout.BandsSerializer.Add(ultraGridBand4);
            this.ugCompaniesInArea.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugCompaniesInArea.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False;
            appearance110.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance110.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance110.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance110.BorderColor = System.Drawing.SystemColors.Window;
            this.ugCompaniesInArea.DisplayLayout.GroupByBox.Appearance = appearance110;
            appearance111.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugCompaniesInArea.DisplayLayout.GroupByBox.BandLabelAppearance = appearance111;
            this.ugCompaniesInArea.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugCompaniesInArea.DisplayLayout.GroupByBox.Hidden = true;
        }
    }
}
