namespace CMS
{
    partial class ManageDistributorshipEditorForm
    {

        /// <summary>
        /// Required method for Designer support - do not modify
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponentPart6()
        {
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
            Infragistics.Win.Appearance appearance91 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance92 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance93 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance94 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance95 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance96 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand10 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn51 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Crops");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn52 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyVariety");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn53 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyBrand");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn54 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproxVolume");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn55 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 0);
            Infragistics.Win.Appearance appearance97 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance98 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance99 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance100 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance101 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance102 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance103 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance104 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance105 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance106 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance107 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance108 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance109 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance110 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance111 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance112 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance113 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance114 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance115 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance116 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance117 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand11 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn56 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Category", -1, null, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, false);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn57 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ProductId");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn58 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Product", -1, null, 1, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, false);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn59 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("QuantityYear1");
            Infragistics.Win.Appearance appearance118 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn60 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("QuantityYear2");
            Infragistics.Win.Appearance appearance119 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn61 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 0);
            Infragistics.Win.UltraWinGrid.UltraGridGroup ultraGridGroup11 = new Infragistics.Win.UltraWinGrid.UltraGridGroup("Quantity", 4124542);
            Infragistics.Win.Appearance appearance120 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance121 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridGroup ultraGridGroup12 = new Infragistics.Win.UltraWinGrid.UltraGridGroup("Products", 4124543);
            Infragistics.Win.Appearance appearance122 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance123 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance124 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance125 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance126 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance127 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance128 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance129 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance130 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance131 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance132 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance133 = new Infragistics.Win.Appearance();
            appearance81.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance81.BackColor2 = System.Drawing.SystemColors.Control;
            appearance81.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance81.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugCompaniesInArea.DisplayLayout.GroupByBox.PromptAppearance = appearance81;
            this.ugCompaniesInArea.DisplayLayout.MaxColScrollRegions = 1;
            this.ugCompaniesInArea.DisplayLayout.MaxRowScrollRegions = 1;
            appearance82.BackColor = System.Drawing.SystemColors.Window;
            appearance82.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugCompaniesInArea.DisplayLayout.Override.ActiveCellAppearance = appearance82;
            appearance83.BackColor = System.Drawing.SystemColors.Highlight;
            appearance83.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugCompaniesInArea.DisplayLayout.Override.ActiveRowAppearance = appearance83;
            this.ugCompaniesInArea.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugCompaniesInArea.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance84.BackColor = System.Drawing.SystemColors.Window;
            this.ugCompaniesInArea.DisplayLayout.Override.CardAreaAppearance = appearance84;
            appearance85.BorderColor = System.Drawing.Color.Silver;
            appearance85.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugCompaniesInArea.DisplayLayout.Override.CellAppearance = appearance85;
            this.ugCompaniesInArea.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect;
            this.ugCompaniesInArea.DisplayLayout.Override.CellPadding = 0;
            appearance86.BackColor = System.Drawing.SystemColors.Control;
            appearance86.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance86.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance86.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance86.BorderColor = System.Drawing.SystemColors.Window;
            this.ugCompaniesInArea.DisplayLayout.Override.GroupByRowAppearance = appearance86;
            appearance87.TextHAlignAsString = "Left";
            this.ugCompaniesInArea.DisplayLayout.Override.HeaderAppearance = appearance87;
            this.ugCompaniesInArea.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugCompaniesInArea.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance88.BackColor = System.Drawing.SystemColors.Window;
            appearance88.BorderColor = System.Drawing.Color.Silver;
            this.ugCompaniesInArea.DisplayLayout.Override.RowAppearance = appearance88;
            this.ugCompaniesInArea.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance89.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugCompaniesInArea.DisplayLayout.Override.TemplateAddRowAppearance = appearance89;
            this.ugCompaniesInArea.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.ugCompaniesInArea.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.ugCompaniesInArea.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
            this.ugCompaniesInArea.Location = new System.Drawing.Point(231, 23);
            this.ugCompaniesInArea.Name = "ugCompaniesInArea";
            this.ugCompaniesInArea.Size = new System.Drawing.Size(686, 177);
            this.ugCompaniesInArea.TabIndex = 63;
            this.ugCompaniesInArea.Text = "ultraGrid10";
            this.ugCompaniesInArea.InitializeRow += new Infragistics.Win.UltraWinGrid.InitializeRowEventHandler(this.ugCompaniesInArea_InitializeRow);
            this.ugCompaniesInArea.ClickCellButton += new Infragistics.Win.UltraWinGrid.CellEventHandler(this.ugCompaniesInArea_ClickCellButton);
            // 
            // uBtnCancelCompaniesInArea
            // 
            appearance90.Image = global::CMS.Properties.Resources.Cancel;
            this.uBtnCancelCompaniesInArea.Appearance = appearance90;
            this.uBtnCancelCompaniesInArea.Location = new System.Drawing.Point(139, 170);
            this.uBtnCancelCompaniesInArea.Name = "uBtnCancelCompaniesInArea";
            this.uBtnCancelCompaniesInArea.Size = new System.Drawing.Size(75, 30);
            this.uBtnCancelCompaniesInArea.TabIndex = 62;
            this.uBtnCancelCompaniesInArea.Text = "Cancel";
            this.uBtnCancelCompaniesInArea.Click += new System.EventHandler(this.uBtnCancelCompaniesInArea_Click);
            // 
            // uBtnAddCompaniesInArea
            // 
            appearance91.Image = global::CMS.Properties.Resources.Add;
            this.uBtnAddCompaniesInArea.Appearance = appearance91;
            this.uBtnAddCompaniesInArea.Location = new System.Drawing.Point(58, 170);
            this.uBtnAddCompaniesInArea.Name = "uBtnAddCompaniesInArea";
            this.uBtnAddCompaniesInArea.Size = new System.Drawing.Size(75, 30);
            this.uBtnAddCompaniesInArea.TabIndex = 61;
            this.uBtnAddCompaniesInArea.Text = "Add";
            this.uBtnAddCompaniesInArea.Click += new System.EventHandler(this.uBtnAddCompaniesInArea_Click);
            // 
            // ultraLabel70
            // 
            appearance92.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel70.Appearance = appearance92;
            this.ultraLabel70.AutoSize = true;
            this.ultraLabel70.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel70.Location = new System.Drawing.Point(7, 116);
            this.ultraLabel70.Name = "ultraLabel70";
            this.ultraLabel70.Size = new System.Drawing.Size(93, 16);
            this.ultraLabel70.TabIndex = 60;
            this.ultraLabel70.Text = "Sales Team Size";
            // 
            // uTxtSalesTeamSizeCompaniesInArea
            // 
            this.uTxtSalesTeamSizeCompaniesInArea.Location = new System.Drawing.Point(112, 112);
            this.uTxtSalesTeamSizeCompaniesInArea.Name = "uTxtSalesTeamSizeCompaniesInArea";
            this.uTxtSalesTeamSizeCompaniesInArea.Size = new System.Drawing.Size(102, 23);
            this.uTxtSalesTeamSizeCompaniesInArea.TabIndex = 59;
            // 
            // ultraLabel71
            // 
            appearance93.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel71.Appearance = appearance93;
            this.ultraLabel71.AutoSize = true;
            this.ultraLabel71.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel71.Location = new System.Drawing.Point(6, 87);
            this.ultraLabel71.Name = "ultraLabel71";
            this.ultraLabel71.Size = new System.Drawing.Size(100, 16);
            this.ultraLabel71.TabIndex = 58;
            this.ultraLabel71.Text = "Approx. Turnover";
            // 
            // uTxtApproxTurnoverCompaniesInArea
            // 
            this.uTxtApproxTurnoverCompaniesInArea.Location = new System.Drawing.Point(112, 83);
            this.uTxtApproxTurnoverCompaniesInArea.Name = "uTxtApproxTurnoverCompaniesInArea";
            this.uTxtApproxTurnoverCompaniesInArea.Size = new System.Drawing.Size(102, 23);
            this.uTxtApproxTurnoverCompaniesInArea.TabIndex = 57;
            // 
            // ultraLabel72
            // 
            appearance94.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel72.Appearance = appearance94;
            this.ultraLabel72.AutoSize = true;
            this.ultraLabel72.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel72.Location = new System.Drawing.Point(6, 57);
            this.ultraLabel72.Name = "ultraLabel72";
            this.ultraLabel72.Size = new System.Drawing.Size(75, 16);
            this.ultraLabel72.TabIndex = 56;
            this.ultraLabel72.Text = "Key Products";
            // 
            // uTxtKeyProductsCompaniesInArea
            // 
            this.uTxtKeyProductsCompaniesInArea.Location = new System.Drawing.Point(87, 53);
            this.uTxtKeyProductsCompaniesInArea.Name = "uTxtKeyProductsCompaniesInArea";
            this.uTxtKeyProductsCompaniesInArea.Size = new System.Drawing.Size(127, 23);
            this.uTxtKeyProductsCompaniesInArea.TabIndex = 55;
            // 
            // ultraLabel73
            // 
            appearance95.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel73.Appearance = appearance95;
            this.ultraLabel73.AutoSize = true;
            this.ultraLabel73.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel73.Location = new System.Drawing.Point(6, 27);
            this.ultraLabel73.Name = "ultraLabel73";
            this.ultraLabel73.Size = new System.Drawing.Size(55, 16);
            this.ultraLabel73.TabIndex = 54;
            this.ultraLabel73.Text = "Company";
            // 
            // uTxtCompanyCompaniesInArea
            // 
            this.uTxtCompanyCompaniesInArea.Location = new System.Drawing.Point(87, 23);
            this.uTxtCompanyCompaniesInArea.Name = "uTxtCompanyCompaniesInArea";
            this.uTxtCompanyCompaniesInArea.Size = new System.Drawing.Size(127, 23);
            this.uTxtCompanyCompaniesInArea.TabIndex = 53;
            // 
            // ultraGroupBox14
            // 
            this.ultraGroupBox14.Controls.Add(this.ugVegetablecrops);
            this.ultraGroupBox14.Controls.Add(this.uBtnCancelVegetablecrops);
            this.ultraGroupBox14.Controls.Add(this.uBtnAddVegetablecrops);
            this.ultraGroupBox14.Controls.Add(this.ultraLabel75);
            this.ultraGroupBox14.Controls.Add(this.uTxtApproxVolumeVegetablecrops);
            this.ultraGroupBox14.Controls.Add(this.ultraLabel76);
            this.ultraGroupBox14.Controls.Add(this.uTxtKeyBrandsVegetablecrops);
            this.ultraGroupBox14.Controls.Add(this.ultraLabel77);
            this.ultraGroupBox14.Controls.Add(this.uTxtKeyVarietyVegetablecrops);
            this.ultraGroupBox14.Controls.Add(this.ultraLabel78);
            this.ultraGroupBox14.Controls.Add(this.uTxtCropsVegetablecrops);
            this.ultraGroupBox14.Location = new System.Drawing.Point(8, 6);
            this.ultraGroupBox14.Name = "ultraGroupBox14";
            this.ultraGroupBox14.Size = new System.Drawing.Size(811, 186);
            this.ultraGroupBox14.TabIndex = 65;
            this.ultraGroupBox14.Text = "22) What are the important Vegetable crops cultivated in this area?";
            // 
            // ugVegetablecrops
            // 
            appearance96.BackColor = System.Drawing.SystemColors.Window;
            appearance96.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugVegetablecrops.DisplayLayout.Appearance = appearance96;
            ultraGridColumn51.Header.VisiblePosition = 0;
            ultraGridColumn52.Header.Caption = "Key Variety";
            ultraGridColumn52.Header.VisiblePosition = 1;
            ultraGridColumn53.Header.Caption = "Key Brand";
            ultraGridColumn53.Header.VisiblePosition = 2;
            ultraGridColumn54.Header.Caption = "Approx. Volume";
            ultraGridColumn54.Header.VisiblePosition = 3;
            ultraGridColumn55.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always;
            ultraGridColumn55.Header.Caption = "";
            ultraGridColumn55.Header.VisiblePosition = 4;
            ultraGridColumn55.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button;
            ultraGridBand10.Columns.AddRange(new object[] {
            ultraGridColumn51,
            ultraGridColumn52,
            ultraGridColumn53,
            ultraGridColumn54,
            ultraGridColumn55});
            this.ugVegetablecrops.DisplayLayout.BandsSerializer.Add(ultraGridBand10);
            this.ugVegetablecrops.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugVegetablecrops.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False;
            appearance97.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance97.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance97.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance97.BorderColor = System.Drawing.SystemColors.Window;
            this.ugVegetablecrops.DisplayLayout.GroupByBox.Appearance = appearance97;
            appearance98.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugVegetablecrops.DisplayLayout.GroupByBox.BandLabelAppearance = appearance98;
            this.ugVegetablecrops.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugVegetablecrops.DisplayLayout.GroupByBox.Hidden = true;
            appearance99.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance99.BackColor2 = System.Drawing.SystemColors.Control;
            appearance99.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance99.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugVegetablecrops.DisplayLayout.GroupByBox.PromptAppearance = appearance99;
            this.ugVegetablecrops.DisplayLayout.MaxColScrollRegions = 1;
            this.ugVegetablecrops.DisplayLayout.MaxRowScrollRegions = 1;
            appearance100.BackColor = System.Drawing.SystemColors.Window;
            appearance100.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugVegetablecrops.DisplayLayout.Override.ActiveCellAppearance = appearance100;
            appearance101.BackColor = System.Drawing.SystemColors.Highlight;
            appearance101.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugVegetablecrops.DisplayLayout.Override.ActiveRowAppearance = appearance101;
            this.ugVegetablecrops.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugVegetablecrops.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance102.BackColor = System.Drawing.SystemColors.Window;
            this.ugVegetablecrops.DisplayLayout.Override.CardAreaAppearance = appearance102;
            appearance103.BorderColor = System.Drawing.Color.Silver;
            appearance103.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugVegetablecrops.DisplayLayout.Override.CellAppearance = appearance103;
            this.ugVegetablecrops.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect;
            this.ugVegetablecrops.DisplayLayout.Override.CellPadding = 0;
            appearance104.BackColor = System.Drawing.SystemColors.Control;
            appearance104.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance104.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance104.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance104.BorderColor = System.Drawing.SystemColors.Window;
            this.ugVegetablecrops.DisplayLayout.Override.GroupByRowAppearance = appearance104;
            appearance105.TextHAlignAsString = "Left";
            this.ugVegetablecrops.DisplayLayout.Override.HeaderAppearance = appearance105;
            this.ugVegetablecrops.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugVegetablecrops.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance106.BackColor = System.Drawing.SystemColors.Window;
            appearance106.BorderColor = System.Drawing.Color.Silver;
            this.ugVegetablecrops.DisplayLayout.Override.RowAppearance = appearance106;
            this.ugVegetablecrops.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance107.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugVegetablecrops.DisplayLayout.Override.TemplateAddRowAppearance = appearance107;
            this.ugVegetablecrops.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.ugVegetablecrops.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.ugVegetablecrops.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
            this.ugVegetablecrops.Location = new System.Drawing.Point(231, 23);
            this.ugVegetablecrops.Name = "ugVegetablecrops";
            this.ugVegetablecrops.Size = new System.Drawing.Size(566, 153);
            this.ugVegetablecrops.TabIndex = 63;
            this.ugVegetablecrops.Text = "ultraGrid8";
            this.ugVegetablecrops.InitializeRow += new Infragistics.Win.UltraWinGrid.InitializeRowEventHandler(this.ugVegetablecrops_InitializeRow);
            this.ugVegetablecrops.ClickCellButton += new Infragistics.Win.UltraWinGrid.CellEventHandler(this.ugVegetablecrops_ClickCellButton);
            // 
            // uBtnCancelVegetablecrops
            // 
            appearance108.Image = global::CMS.Properties.Resources.Cancel;
            this.uBtnCancelVegetablecrops.Appearance = appearance108;
            this.uBtnCancelVegetablecrops.Location = new System.Drawing.Point(139, 146);
            this.uBtnCancelVegetablecrops.Name = "uBtnCancelVegetablecrops";
            this.uBtnCancelVegetablecrops.Size = new System.Drawing.Size(75, 30);
            this.uBtnCancelVegetablecrops.TabIndex = 62;
            this.uBtnCancelVegetablecrops.Text = "Cancel";
            this.uBtnCancelVegetablecrops.Click += new System.EventHandler(this.uBtnCancelVegetablecrops_Click);
            // 
            // uBtnAddVegetablecrops
            // 
            appearance109.Image = global::CMS.Properties.Resources.Add;
            this.uBtnAddVegetablecrops.Appearance = appearance109;
            this.uBtnAddVegetablecrops.Location = new System.Drawing.Point(58, 146);
            this.uBtnAddVegetablecrops.Name = "uBtnAddVegetablecrops";
            this.uBtnAddVegetablecrops.Size = new System.Drawing.Size(75, 30);
            this.uBtnAddVegetablecrops.TabIndex = 61;
            this.uBtnAddVegetablecrops.Text = "Add";
            this.uBtnAddVegetablecrops.Click += new System.EventHandler(this.uBtnAddVegetablecrops_Click);
            // 
            // ultraLabel75
            // 
            appearance110.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel75.Appearance = appearance110;
            this.ultraLabel75.AutoSize = true;
            this.ultraLabel75.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel75.Location = new System.Drawing.Point(7, 116);
            this.ultraLabel75.Name = "ultraLabel75";
            this.ultraLabel75.Size = new System.Drawing.Size(91, 16);
            this.ultraLabel75.TabIndex = 60;
            this.ultraLabel75.Text = "Approx. Volume";
            // 
            // uTxtApproxVolumeVegetablecrops
            // 
            this.uTxtApproxVolumeVegetablecrops.Location = new System.Drawing.Point(102, 112);
            this.uTxtApproxVolumeVegetablecrops.Name = "uTxtApproxVolumeVegetablecrops";
            this.uTxtApproxVolumeVegetablecrops.Size = new System.Drawing.Size(112, 23);
            this.uTxtApproxVolumeVegetablecrops.TabIndex = 59;
            // 
            // ultraLabel76
            // 
            appearance111.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel76.Appearance = appearance111;
            this.ultraLabel76.AutoSize = true;
            this.ultraLabel76.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel76.Location = new System.Drawing.Point(6, 87);
            this.ultraLabel76.Name = "ultraLabel76";
            this.ultraLabel76.Size = new System.Drawing.Size(66, 16);
            this.ultraLabel76.TabIndex = 58;
            this.ultraLabel76.Text = "Key Brands";
            // 
            // uTxtKeyBrandsVegetablecrops
            // 
            this.uTxtKeyBrandsVegetablecrops.Location = new System.Drawing.Point(78, 83);
            this.uTxtKeyBrandsVegetablecrops.Name = "uTxtKeyBrandsVegetablecrops";
            this.uTxtKeyBrandsVegetablecrops.Size = new System.Drawing.Size(136, 23);
            this.uTxtKeyBrandsVegetablecrops.TabIndex = 57;
            // 
            // ultraLabel77
            // 
            appearance112.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel77.Appearance = appearance112;
            this.ultraLabel77.AutoSize = true;
            this.ultraLabel77.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel77.Location = new System.Drawing.Point(6, 57);
            this.ultraLabel77.Name = "ultraLabel77";
            this.ultraLabel77.Size = new System.Drawing.Size(66, 16);
            this.ultraLabel77.TabIndex = 56;
            this.ultraLabel77.Text = "Key Variety";
            // 
            // uTxtKeyVarietyVegetablecrops
            // 
            this.uTxtKeyVarietyVegetablecrops.Location = new System.Drawing.Point(78, 53);
            this.uTxtKeyVarietyVegetablecrops.Name = "uTxtKeyVarietyVegetablecrops";
            this.uTxtKeyVarietyVegetablecrops.Size = new System.Drawing.Size(136, 23);
            this.uTxtKeyVarietyVegetablecrops.TabIndex = 55;
            // 
            // ultraLabel78
            // 
            appearance113.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel78.Appearance = appearance113;
            this.ultraLabel78.AutoSize = true;
            this.ultraLabel78.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel78.Location = new System.Drawing.Point(6, 27);
            this.ultraLabel78.Name = "ultraLabel78";
            this.ultraLabel78.Size = new System.Drawing.Size(35, 16);
            this.ultraLabel78.TabIndex = 54;
            this.ultraLabel78.Text = "Crops";
            // 
            // uTxtCropsVegetablecrops
            // 
            this.uTxtCropsVegetablecrops.Location = new System.Drawing.Point(78, 23);
            this.uTxtCropsVegetablecrops.Name = "uTxtCropsVegetablecrops";
            this.uTxtCropsVegetablecrops.Size = new System.Drawing.Size(136, 23);
            this.uTxtCropsVegetablecrops.TabIndex = 53;
            // 
            // ultraTabPageControl12
            // 
            this.ultraTabPageControl12.Controls.Add(this.uTxtSuggestion);
            this.ultraTabPageControl12.Controls.Add(this.ultraLabel165);
            this.ultraTabPageControl12.Controls.Add(this.uTxtAreaOfOperation);
            this.ultraTabPageControl12.Controls.Add(this.ultraLabel163);
            this.ultraTabPageControl12.Controls.Add(this.uTxtPreferredTransporterOrCourier);
            this.ultraTabPageControl12.Controls.Add(this.ultraLabel79);
            this.ultraTabPageControl12.Controls.Add(this.ultraGroupBox15);
            this.ultraTabPageControl12.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabPageControl12.Name = "ultraTabPageControl12";
            this.ultraTabPageControl12.Size = new System.Drawing.Size(1012, 469);
            // 
            // uTxtSuggestion
            // 
            this.uTxtSuggestion.Location = new System.Drawing.Point(28, 347);
            this.uTxtSuggestion.Multiline = true;
            this.uTxtSuggestion.Name = "uTxtSuggestion";
            this.uTxtSuggestion.Size = new System.Drawing.Size(709, 38);
            this.uTxtSuggestion.TabIndex = 73;
            // 
            // ultraLabel165
            // 
            appearance114.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel165.Appearance = appearance114;
            this.ultraLabel165.AutoSize = true;
            this.ultraLabel165.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel165.Location = new System.Drawing.Point(8, 325);
            this.ultraLabel165.Name = "ultraLabel165";
            this.ultraLabel165.Size = new System.Drawing.Size(363, 16);
            this.ultraLabel165.TabIndex = 72;
            this.ultraLabel165.Text = "27) Please share if you have any suggestions to improve business";
            // 
            // uTxtAreaOfOperation
            // 
            this.uTxtAreaOfOperation.Location = new System.Drawing.Point(28, 202);
            this.uTxtAreaOfOperation.Multiline = true;
            this.uTxtAreaOfOperation.Name = "uTxtAreaOfOperation";
            this.uTxtAreaOfOperation.Size = new System.Drawing.Size(709, 38);
            this.uTxtAreaOfOperation.TabIndex = 71;
            // 
            // ultraLabel163
            // 
            appearance115.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel163.Appearance = appearance115;
            this.ultraLabel163.AutoSize = true;
            this.ultraLabel163.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel163.Location = new System.Drawing.Point(8, 180);
            this.ultraLabel163.Name = "ultraLabel163";
            this.ultraLabel163.Size = new System.Drawing.Size(453, 16);
            this.ultraLabel163.TabIndex = 70;
            this.ultraLabel163.Text = "25) What is the area for which you seek our Distributorship (Area Of Operation)*?" +
                "";
            // 
            // uTxtPreferredTransporterOrCourier
            // 
            this.uTxtPreferredTransporterOrCourier.Location = new System.Drawing.Point(28, 276);
            this.uTxtPreferredTransporterOrCourier.Multiline = true;
            this.uTxtPreferredTransporterOrCourier.Name = "uTxtPreferredTransporterOrCourier";
            this.uTxtPreferredTransporterOrCourier.Size = new System.Drawing.Size(709, 38);
            this.uTxtPreferredTransporterOrCourier.TabIndex = 69;
            // 
            // ultraLabel79
            // 
            appearance116.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel79.Appearance = appearance116;
            this.ultraLabel79.AutoSize = true;
            this.ultraLabel79.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel79.Location = new System.Drawing.Point(8, 254);
            this.ultraLabel79.Name = "ultraLabel79";
            this.ultraLabel79.Size = new System.Drawing.Size(267, 16);
            this.ultraLabel79.TabIndex = 68;
            this.ultraLabel79.Text = "26) Name your preferred Transporter / Courier*";
            // 
            // ultraGroupBox15
            // 
            this.ultraGroupBox15.Controls.Add(this.uCmbProducts);
            this.ultraGroupBox15.Controls.Add(this.ugCommingYearSalesPlan);
            this.ultraGroupBox15.Controls.Add(this.uBtnCancelSalesPlan);
            this.ultraGroupBox15.Controls.Add(this.uBtnAddSalesPlan);
            this.ultraGroupBox15.Controls.Add(this.ultraLabel80);
            this.ultraGroupBox15.Controls.Add(this.uTxtQuantityYear2);
            this.ultraGroupBox15.Controls.Add(this.ultraLabel81);
            this.ultraGroupBox15.Controls.Add(this.uTxtQuantityYear1);
            this.ultraGroupBox15.Controls.Add(this.ultraLabel82);
            this.ultraGroupBox15.Location = new System.Drawing.Point(8, 6);
            this.ultraGroupBox15.Name = "ultraGroupBox15";
            this.ultraGroupBox15.Size = new System.Drawing.Size(748, 168);
            this.ultraGroupBox15.TabIndex = 67;
            this.ultraGroupBox15.Text = "24) What is your sales plan for our products in coming year(s)*?";
            // 
            // uCmbProducts
            // 
            this.uCmbProducts.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown;
            this.uCmbProducts.Location = new System.Drawing.Point(64, 23);
            this.uCmbProducts.Name = "uCmbProducts";
            this.uCmbProducts.Size = new System.Drawing.Size(158, 23);
            this.uCmbProducts.TabIndex = 64;
            // 
            // ugCommingYearSalesPlan
            // 
            appearance117.BackColor = System.Drawing.SystemColors.Window;
            appearance117.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugCommingYearSalesPlan.DisplayLayout.Appearance = appearance117;
            ultraGridColumn56.Header.Caption = "";
            ultraGridColumn56.Header.VisiblePosition = 0;
            ultraGridColumn56.RowLayoutColumnInfo.LabelPosition = Infragistics.Win.UltraWinGrid.LabelPosition.None;
            ultraGridColumn56.RowLayoutColumnInfo.OriginX = 0;
            ultraGridColumn56.RowLayoutColumnInfo.OriginY = 0;
            ultraGridColumn56.RowLayoutColumnInfo.ParentGroupIndex = 1;
            ultraGridColumn56.RowLayoutColumnInfo.ParentGroupKey = "Products";
            ultraGridColumn56.RowLayoutColumnInfo.PreferredCellSize = new System.Drawing.Size(76, 21);
            ultraGridColumn56.RowLayoutColumnInfo.PreferredLabelSize = new System.Drawing.Size(0, 26);
            ultraGridColumn56.RowLayoutColumnInfo.SpanX = 1;
            ultraGridColumn56.RowLayoutColumnInfo.SpanY = 2;
            ultraGridColumn57.Header.VisiblePosition = 1;
            ultraGridColumn57.Hidden = true;
            ultraGridColumn57.RowLayoutColumnInfo.LabelPosition = Infragistics.Win.UltraWinGrid.LabelPosition.None;
            ultraGridColumn57.RowLayoutColumnInfo.OriginX = 1;
            ultraGridColumn57.RowLayoutColumnInfo.OriginY = 0;
            ultraGridColumn57.RowLayoutColumnInfo.ParentGroupIndex = 1;
            ultraGridColumn57.RowLayoutColumnInfo.ParentGroupKey = "Products";
            ultraGridColumn57.RowLayoutColumnInfo.SpanX = 2;
            ultraGridColumn57.RowLayoutColumnInfo.SpanY = 2;
            ultraGridColumn58.Header.Caption = "";
            ultraGridColumn58.Header.VisiblePosition = 2;
            ultraGridColumn58.RowLayoutColumnInfo.LabelPosition = Infragistics.Win.UltraWinGrid.LabelPosition.None;
            ultraGridColumn58.RowLayoutColumnInfo.OriginX = 3;
            ultraGridColumn58.RowLayoutColumnInfo.OriginY = 0;
            ultraGridColumn58.RowLayoutColumnInfo.ParentGroupIndex = 1;
            ultraGridColumn58.RowLayoutColumnInfo.ParentGroupKey = "Products";
            ultraGridColumn58.RowLayoutColumnInfo.PreferredCellSize = new System.Drawing.Size(151, 21);
            ultraGridColumn58.RowLayoutColumnInfo.PreferredLabelSize = new System.Drawing.Size(0, 26);
            ultraGridColumn58.RowLayoutColumnInfo.SpanX = 2;
            ultraGridColumn58.RowLayoutColumnInfo.SpanY = 2;
            appearance118.TextHAlignAsString = "Center";
            ultraGridColumn59.Header.Appearance = appearance118;
            ultraGridColumn59.Header.Caption = "Year-1";
            ultraGridColumn59.Header.VisiblePosition = 3;
            ultraGridColumn59.RowLayoutColumnInfo.OriginX = 0;
            ultraGridColumn59.RowLayoutColumnInfo.OriginY = 0;
            ultraGridColumn59.RowLayoutColumnInfo.ParentGroupIndex = 0;
            ultraGridColumn59.RowLayoutColumnInfo.ParentGroupKey = "Quantity";
            ultraGridColumn59.RowLayoutColumnInfo.PreferredCellSize = new System.Drawing.Size(89, 21);
            ultraGridColumn59.RowLayoutColumnInfo.SpanX = 2;
            ultraGridColumn59.RowLayoutColumnInfo.SpanY = 2;
            appearance119.TextHAlignAsString = "Center";
            ultraGridColumn60.Header.Appearance = appearance119;
            ultraGridColumn60.Header.Caption = "Year-2";
            ultraGridColumn60.Header.VisiblePosition = 4;
            ultraGridColumn60.RowLayoutColumnInfo.OriginX = 2;
            ultraGridColumn60.RowLayoutColumnInfo.OriginY = 0;
            ultraGridColumn60.RowLayoutColumnInfo.ParentGroupIndex = 0;
            ultraGridColumn60.RowLayoutColumnInfo.ParentGroupKey = "Quantity";
            ultraGridColumn60.RowLayoutColumnInfo.PreferredCellSize = new System.Drawing.Size(91, 21);
            ultraGridColumn60.RowLayoutColumnInfo.SpanX = 2;
            ultraGridColumn60.RowLayoutColumnInfo.SpanY = 2;
            ultraGridColumn61.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always;
            ultraGridColumn61.Header.Caption = " ";
            ultraGridColumn61.Header.VisiblePosition = 5;
            ultraGridColumn61.RowLayoutColumnInfo.OriginX = 9;
            ultraGridColumn61.RowLayoutColumnInfo.OriginY = 0;
            ultraGridColumn61.RowLayoutColumnInfo.PreferredCellSize = new System.Drawing.Size(67, 0);
            ultraGridColumn61.RowLayoutColumnInfo.PreferredLabelSize = new System.Drawing.Size(0, 52);
            ultraGridColumn61.RowLayoutColumnInfo.SpanX = 1;
            ultraGridColumn61.RowLayoutColumnInfo.SpanY = 3;
            ultraGridColumn61.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button;
            ultraGridBand11.Columns.AddRange(new object[] {
            ultraGridColumn56,
            ultraGridColumn57,
            ultraGridColumn58,
            ultraGridColumn59,
            ultraGridColumn60,
            ultraGridColumn61});
            appearance120.TextHAlignAsString = "Right";
            ultraGridGroup11.CellAppearance = appearance120;
            appearance121.TextHAlignAsString = "Center";
            ultraGridGroup11.Header.Appearance = appearance121;
            ultraGridGroup11.Key = "Quantity";
            ultraGridGroup11.RowLayoutGroupInfo.LabelSpan = 1;
            ultraGridGroup11.RowLayoutGroupInfo.OriginX = 5;
            ultraGridGroup11.RowLayoutGroupInfo.OriginY = 0;
            ultraGridGroup11.RowLayoutGroupInfo.SpanX = 4;
            ultraGridGroup11.RowLayoutGroupInfo.SpanY = 3;
            ultraGridGroup12.Header.Caption = "Name of the Product";
            ultraGridGroup12.Key = "Products";
            ultraGridGroup12.RowLayoutGroupInfo.LabelSpan = 3;
            ultraGridGroup12.RowLayoutGroupInfo.OriginX = 0;
            ultraGridGroup12.RowLayoutGroupInfo.OriginY = 0;
            ultraGridGroup12.RowLayoutGroupInfo.PreferredLabelSize = new System.Drawing.Size(0, 52);
            ultraGridGroup12.RowLayoutGroupInfo.SpanX = 5;
            ultraGridGroup12.RowLayoutGroupInfo.SpanY = 5;
            ultraGridBand11.Groups.AddRange(new Infragistics.Win.UltraWinGrid.UltraGridGroup[] {
            ultraGridGroup11,
            ultraGridGroup12});
            ultraGridBand11.RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.GroupLayout;
            this.ugCommingYearSalesPlan.DisplayLayout.BandsSerializer.Add(ultraGridBand11);
            this.ugCommingYearSalesPlan.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugCommingYearSalesPlan.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False;
            appearance122.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance122.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance122.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance122.BorderColor = System.Drawing.SystemColors.Window;
            this.ugCommingYearSalesPlan.DisplayLayout.GroupByBox.Appearance = appearance122;
            appearance123.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugCommingYearSalesPlan.DisplayLayout.GroupByBox.BandLabelAppearance = appearance123;
            this.ugCommingYearSalesPlan.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugCommingYearSalesPlan.DisplayLayout.GroupByBox.Hidden = true;
            appearance124.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance124.BackColor2 = System.Drawing.SystemColors.Control;
            appearance124.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance124.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugCommingYearSalesPlan.DisplayLayout.GroupByBox.PromptAppearance = appearance124;
            this.ugCommingYearSalesPlan.DisplayLayout.MaxColScrollRegions = 1;
            this.ugCommingYearSalesPlan.DisplayLayout.MaxRowScrollRegions = 1;
            appearance125.BackColor = System.Drawing.SystemColors.Window;
            appearance125.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.ActiveCellAppearance = appearance125;
            appearance126.BackColor = System.Drawing.SystemColors.Highlight;
            appearance126.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.ActiveRowAppearance = appearance126;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance127.BackColor = System.Drawing.SystemColors.Window;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.CardAreaAppearance = appearance127;
            appearance128.BorderColor = System.Drawing.Color.Silver;
            appearance128.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.CellAppearance = appearance128;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.CellPadding = 0;
            appearance129.BackColor = System.Drawing.SystemColors.Control;
            appearance129.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance129.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance129.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance129.BorderColor = System.Drawing.SystemColors.Window;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.GroupByRowAppearance = appearance129;
            appearance130.TextHAlignAsString = "Left";
            this.ugCommingYearSalesPlan.DisplayLayout.Override.HeaderAppearance = appearance130;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance131.BackColor = System.Drawing.SystemColors.Window;
            appearance131.BorderColor = System.Drawing.Color.Silver;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.RowAppearance = appearance131;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance132.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.TemplateAddRowAppearance = appearance132;
            this.ugCommingYearSalesPlan.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.ugCommingYearSalesPlan.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.ugCommingYearSalesPlan.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
            this.ugCommingYearSalesPlan.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ugCommingYearSalesPlan.Location = new System.Drawing.Point(231, 25);
            this.ugCommingYearSalesPlan.Name = "ugCommingYearSalesPlan";
            this.ugCommingYearSalesPlan.Size = new System.Drawing.Size(507, 133);
            this.ugCommingYearSalesPlan.TabIndex = 63;
            this.ugCommingYearSalesPlan.Text = "ultraGrid9";
            this.ugCommingYearSalesPlan.InitializeRow += new Infragistics.Win.UltraWinGrid.InitializeRowEventHandler(this.ugCommingYearSalesPlan_InitializeRow);
            this.ugCommingYearSalesPlan.ClickCellButton += new Infragistics.Win.UltraWinGrid.CellEventHandler(this.ugCommingYearSalesPlan_ClickCellButton);
            // 
            // uBtnCancelSalesPlan
            // 
            appearance133.Image = global::CMS.Properties.Resources.Cancel;
            this.uBtnCancelSalesPlan.Appearance = appearance133;
            this.uBtnCancelSalesPlan.Location = new System.Drawing.Point(147, 128);
            this.uBtnCancelSalesPlan.Name = "uBtnCancelSalesPlan";
            this.uBtnCancelSalesPlan.Size = new System.Drawing.Size(75, 30);
            this.uBtnCancelSalesPlan.TabIndex = 62;
            this.uBtnCancelSalesPlan.Text = "Cancel";
            this.uBtnCancelSalesPlan.Click += new System.EventHandler(this.uBtnCancelSalesPlan_Click);
        }
    }
}
