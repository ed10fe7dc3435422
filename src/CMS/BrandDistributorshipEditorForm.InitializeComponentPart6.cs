namespace CMS
{
	partial class BrandDistributorshipEditorForm
	{

		#region Windows Form Designer generated code

	    private void InitializeComponentPart6()
{
            Infragistics.Win.Appearance appearance3 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand1 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn1 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Category");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn2 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ProductId");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn3 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Product");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn4 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("QuantityYear1", -1, null, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, false);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn5 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("QuantityYear2");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn6 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 0);
            Infragistics.Win.UltraWinGrid.UltraGridGroup ultraGridGroup1 = new Infragistics.Win.UltraWinGrid.UltraGridGroup("Quantity", 4124542);
            Infragistics.Win.UltraWinGrid.UltraGridGroup ultraGridGroup2 = new Infragistics.Win.UltraWinGrid.UltraGridGroup("Products", 4124543);
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand2 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn7 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Category");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn8 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Molecules");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn9 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Crops");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn10 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyBrands");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn11 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproximateVolumeInMT");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn12 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 0);
            this.ugFungicidesSold.Size = new System.Drawing.Size(573, 153);
            this.ugFungicidesSold.TabIndex = 6;
            this.ugFungicidesSold.Text = "Fungicides";
            this.ugFungicidesSold.InitializeRow += new Infragistics.Win.UltraWinGrid.InitializeRowEventHandler(this.ugFungicidesSold_InitializeRow);
            this.ugFungicidesSold.ClickCellButton += new Infragistics.Win.UltraWinGrid.CellEventHandler(this.ugFungicidesSold_ClickCellButton);
            // 
            // ultraLabel67
            // 
            appearance3.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel67.Appearance = appearance3;
            this.ultraLabel67.AutoSize = true;
            this.ultraLabel67.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel67.Location = new System.Drawing.Point(7, 116);
            this.ultraLabel67.Name = "ultraLabel67";
            this.ultraLabel67.Size = new System.Drawing.Size(91, 16);
            this.ultraLabel67.TabIndex = 60;
            this.ultraLabel67.Text = "Approx. Volume";
            // 
            // uTxtApproxVolumeFungicides
            // 
            this.uTxtApproxVolumeFungicides.Location = new System.Drawing.Point(102, 112);
            this.uTxtApproxVolumeFungicides.Name = "uTxtApproxVolumeFungicides";
            this.uTxtApproxVolumeFungicides.Size = new System.Drawing.Size(112, 23);
            this.uTxtApproxVolumeFungicides.TabIndex = 3;
            // 
            // ultraLabel68
            // 
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel68.Appearance = appearance3;
            this.ultraLabel68.AutoSize = true;
            this.ultraLabel68.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel68.Location = new System.Drawing.Point(6, 87);
            this.ultraLabel68.Name = "ultraLabel68";
            this.ultraLabel68.Size = new System.Drawing.Size(66, 16);
            this.ultraLabel68.TabIndex = 58;
            this.ultraLabel68.Text = "Key Brands";
            // 
            // uTxtKeyBrandsFungicides
            // 
            this.uTxtKeyBrandsFungicides.Location = new System.Drawing.Point(78, 83);
            this.uTxtKeyBrandsFungicides.Name = "uTxtKeyBrandsFungicides";
            this.uTxtKeyBrandsFungicides.Size = new System.Drawing.Size(136, 23);
            this.uTxtKeyBrandsFungicides.TabIndex = 2;
            // 
            // ultraLabel69
            // 
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel69.Appearance = appearance3;
            this.ultraLabel69.AutoSize = true;
            this.ultraLabel69.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel69.Location = new System.Drawing.Point(6, 57);
            this.ultraLabel69.Name = "ultraLabel69";
            this.ultraLabel69.Size = new System.Drawing.Size(35, 16);
            this.ultraLabel69.TabIndex = 56;
            this.ultraLabel69.Text = "Crops";
            // 
            // uTxtCropsFungicides
            // 
            this.uTxtCropsFungicides.Location = new System.Drawing.Point(47, 53);
            this.uTxtCropsFungicides.Name = "uTxtCropsFungicides";
            this.uTxtCropsFungicides.Size = new System.Drawing.Size(167, 23);
            this.uTxtCropsFungicides.TabIndex = 1;
            // 
            // ultraLabel70
            // 
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel70.Appearance = appearance3;
            this.ultraLabel70.AutoSize = true;
            this.ultraLabel70.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel70.Location = new System.Drawing.Point(6, 27);
            this.ultraLabel70.Name = "ultraLabel70";
            this.ultraLabel70.Size = new System.Drawing.Size(57, 16);
            this.ultraLabel70.TabIndex = 54;
            this.ultraLabel70.Text = "Molecules";
            // 
            // uTxtMoleculesFungicides
            // 
            this.uTxtMoleculesFungicides.Location = new System.Drawing.Point(69, 23);
            this.uTxtMoleculesFungicides.Name = "uTxtMoleculesFungicides";
            this.uTxtMoleculesFungicides.Size = new System.Drawing.Size(145, 23);
            this.uTxtMoleculesFungicides.TabIndex = 0;
            // 
            // uTabPageCtrlCompanyInfo6
            // 
            this.uTabPageCtrlCompanyInfo6.Controls.Add(this.ultraGroupBox15);
            this.uTabPageCtrlCompanyInfo6.Controls.Add(this.uTxtSuggestion);
            this.uTabPageCtrlCompanyInfo6.Controls.Add(this.ultraGroupBox14);
            this.uTabPageCtrlCompanyInfo6.Controls.Add(this.ultraLabel79);
            this.uTabPageCtrlCompanyInfo6.Location = new System.Drawing.Point(-10000, -10000);
            this.uTabPageCtrlCompanyInfo6.Name = "uTabPageCtrlCompanyInfo6";
            this.uTabPageCtrlCompanyInfo6.Size = new System.Drawing.Size(992, 448);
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
            this.ultraGroupBox15.Location = new System.Drawing.Point(18, 208);
            this.ultraGroupBox15.Name = "ultraGroupBox15";
            this.ultraGroupBox15.Size = new System.Drawing.Size(749, 168);
            this.ultraGroupBox15.TabIndex = 1;
            this.ultraGroupBox15.Text = "What is your sales plan for our products in coming year(s)*?";
            // 
            // uCmbProducts
            // 
            this.uCmbProducts.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown;
            this.uCmbProducts.Location = new System.Drawing.Point(64, 23);
            this.uCmbProducts.Name = "uCmbProducts";
            this.uCmbProducts.Size = new System.Drawing.Size(158, 23);
            this.uCmbProducts.TabIndex = 0;
            // 
            // ugCommingYearSalesPlan
            // 
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.BackColor = System.Drawing.SystemColors.Window;
            appearance3.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugCommingYearSalesPlan.DisplayLayout.Appearance = appearance3;
            ultraGridColumn1.Header.Caption = "";
            ultraGridColumn1.Header.VisiblePosition = 0;
            ultraGridColumn1.RowLayoutColumnInfo.LabelPosition = Infragistics.Win.UltraWinGrid.LabelPosition.None;
            ultraGridColumn1.RowLayoutColumnInfo.OriginX = 0;
            ultraGridColumn1.RowLayoutColumnInfo.OriginY = 0;
            ultraGridColumn1.RowLayoutColumnInfo.ParentGroupIndex = 1;
            ultraGridColumn1.RowLayoutColumnInfo.ParentGroupKey = "Products";
            ultraGridColumn1.RowLayoutColumnInfo.PreferredCellSize = new System.Drawing.Size(76, 21);
            ultraGridColumn1.RowLayoutColumnInfo.PreferredLabelSize = new System.Drawing.Size(0, 26);
            ultraGridColumn1.RowLayoutColumnInfo.SpanX = 1;
            ultraGridColumn1.RowLayoutColumnInfo.SpanY = 2;
            ultraGridColumn2.Header.VisiblePosition = 1;
            ultraGridColumn2.Hidden = true;
            ultraGridColumn2.RowLayoutColumnInfo.LabelPosition = Infragistics.Win.UltraWinGrid.LabelPosition.None;
            ultraGridColumn2.RowLayoutColumnInfo.OriginX = 1;
            ultraGridColumn2.RowLayoutColumnInfo.OriginY = 0;
            ultraGridColumn2.RowLayoutColumnInfo.ParentGroupIndex = 1;
            ultraGridColumn2.RowLayoutColumnInfo.ParentGroupKey = "Products";
            ultraGridColumn2.RowLayoutColumnInfo.SpanX = 2;
            ultraGridColumn2.RowLayoutColumnInfo.SpanY = 2;
            ultraGridColumn3.Header.Caption = "";
            ultraGridColumn3.Header.VisiblePosition = 2;
            ultraGridColumn3.RowLayoutColumnInfo.LabelPosition = Infragistics.Win.UltraWinGrid.LabelPosition.None;
            ultraGridColumn3.RowLayoutColumnInfo.OriginX = 3;
            ultraGridColumn3.RowLayoutColumnInfo.OriginY = 0;
            ultraGridColumn3.RowLayoutColumnInfo.ParentGroupIndex = 1;
            ultraGridColumn3.RowLayoutColumnInfo.ParentGroupKey = "Products";
            ultraGridColumn3.RowLayoutColumnInfo.PreferredCellSize = new System.Drawing.Size(151, 21);
            ultraGridColumn3.RowLayoutColumnInfo.PreferredLabelSize = new System.Drawing.Size(0, 26);
            ultraGridColumn3.RowLayoutColumnInfo.SpanX = 2;
            ultraGridColumn3.RowLayoutColumnInfo.SpanY = 2;
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.TextHAlignAsString = "Center";
            ultraGridColumn4.Header.Appearance = appearance3;
            ultraGridColumn4.Header.Caption = "Year-1";
            ultraGridColumn4.Header.VisiblePosition = 3;
            ultraGridColumn4.RowLayoutColumnInfo.OriginX = 0;
            ultraGridColumn4.RowLayoutColumnInfo.OriginY = 0;
            ultraGridColumn4.RowLayoutColumnInfo.ParentGroupIndex = 0;
            ultraGridColumn4.RowLayoutColumnInfo.ParentGroupKey = "Quantity";
            ultraGridColumn4.RowLayoutColumnInfo.PreferredCellSize = new System.Drawing.Size(89, 21);
            ultraGridColumn4.RowLayoutColumnInfo.SpanX = 2;
            ultraGridColumn4.RowLayoutColumnInfo.SpanY = 2;
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.TextHAlignAsString = "Center";
            ultraGridColumn5.Header.Appearance = appearance3;
            ultraGridColumn5.Header.Caption = "Year-2";
            ultraGridColumn5.Header.VisiblePosition = 4;
            ultraGridColumn5.RowLayoutColumnInfo.OriginX = 2;
            ultraGridColumn5.RowLayoutColumnInfo.OriginY = 0;
            ultraGridColumn5.RowLayoutColumnInfo.ParentGroupIndex = 0;
            ultraGridColumn5.RowLayoutColumnInfo.ParentGroupKey = "Quantity";
            ultraGridColumn5.RowLayoutColumnInfo.PreferredCellSize = new System.Drawing.Size(91, 21);
            ultraGridColumn5.RowLayoutColumnInfo.SpanX = 2;
            ultraGridColumn5.RowLayoutColumnInfo.SpanY = 2;
            ultraGridColumn6.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always;
            ultraGridColumn6.Header.Caption = " ";
            ultraGridColumn6.Header.VisiblePosition = 5;
            ultraGridColumn6.RowLayoutColumnInfo.OriginX = 9;
            ultraGridColumn6.RowLayoutColumnInfo.OriginY = 0;
            ultraGridColumn6.RowLayoutColumnInfo.PreferredCellSize = new System.Drawing.Size(67, 0);
            ultraGridColumn6.RowLayoutColumnInfo.PreferredLabelSize = new System.Drawing.Size(0, 52);
            ultraGridColumn6.RowLayoutColumnInfo.SpanX = 1;
            ultraGridColumn6.RowLayoutColumnInfo.SpanY = 3;
            ultraGridColumn6.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button;
            ultraGridBand1.Columns.AddRange(new object[] {
            ultraGridColumn1,
            ultraGridColumn2,
            ultraGridColumn3,
            ultraGridColumn4,
            ultraGridColumn5,
            ultraGridColumn6});
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.TextHAlignAsString = "Right";
            ultraGridGroup1.CellAppearance = appearance3;
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.TextHAlignAsString = "Center";
            ultraGridGroup1.Header.Appearance = appearance3;
            ultraGridGroup1.Key = "Quantity";
            ultraGridGroup1.RowLayoutGroupInfo.LabelSpan = 1;
            ultraGridGroup1.RowLayoutGroupInfo.OriginX = 5;
            ultraGridGroup1.RowLayoutGroupInfo.OriginY = 0;
            ultraGridGroup1.RowLayoutGroupInfo.SpanX = 4;
            ultraGridGroup1.RowLayoutGroupInfo.SpanY = 3;
            ultraGridGroup2.Header.Caption = "Name of the Product";
            ultraGridGroup2.Key = "Products";
            ultraGridGroup2.RowLayoutGroupInfo.LabelSpan = 3;
            ultraGridGroup2.RowLayoutGroupInfo.OriginX = 0;
            ultraGridGroup2.RowLayoutGroupInfo.OriginY = 0;
            ultraGridGroup2.RowLayoutGroupInfo.PreferredLabelSize = new System.Drawing.Size(0, 52);
            ultraGridGroup2.RowLayoutGroupInfo.SpanX = 5;
            ultraGridGroup2.RowLayoutGroupInfo.SpanY = 5;
            ultraGridBand1.Groups.AddRange(new Infragistics.Win.UltraWinGrid.UltraGridGroup[] {
            ultraGridGroup1,
            ultraGridGroup2});
            ultraGridBand1.RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.GroupLayout;
            this.ugCommingYearSalesPlan.DisplayLayout.BandsSerializer.Add(ultraGridBand1);
            this.ugCommingYearSalesPlan.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugCommingYearSalesPlan.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False;
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance3.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance3.BorderColor = System.Drawing.SystemColors.Window;
            this.ugCommingYearSalesPlan.DisplayLayout.GroupByBox.Appearance = appearance3;
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugCommingYearSalesPlan.DisplayLayout.GroupByBox.BandLabelAppearance = appearance3;
            this.ugCommingYearSalesPlan.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugCommingYearSalesPlan.DisplayLayout.GroupByBox.Hidden = true;
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance3.BackColor2 = System.Drawing.SystemColors.Control;
            appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance3.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugCommingYearSalesPlan.DisplayLayout.GroupByBox.PromptAppearance = appearance3;
            this.ugCommingYearSalesPlan.DisplayLayout.MaxColScrollRegions = 1;
            this.ugCommingYearSalesPlan.DisplayLayout.MaxRowScrollRegions = 1;
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.BackColor = System.Drawing.SystemColors.Window;
            appearance3.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.ActiveCellAppearance = appearance3;
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.BackColor = System.Drawing.SystemColors.Highlight;
            appearance3.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.ActiveRowAppearance = appearance3;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.BackColor = System.Drawing.SystemColors.Window;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.CardAreaAppearance = appearance3;
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.BorderColor = System.Drawing.Color.Silver;
            appearance3.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.CellAppearance = appearance3;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.CellPadding = 0;
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.BackColor = System.Drawing.SystemColors.Control;
            appearance3.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance3.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance3.BorderColor = System.Drawing.SystemColors.Window;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.GroupByRowAppearance = appearance3;
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.TextHAlignAsString = "Left";
            this.ugCommingYearSalesPlan.DisplayLayout.Override.HeaderAppearance = appearance3;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.BackColor = System.Drawing.SystemColors.Window;
            appearance3.BorderColor = System.Drawing.Color.Silver;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.RowAppearance = appearance3;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.TemplateAddRowAppearance = appearance3;
            this.ugCommingYearSalesPlan.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.ugCommingYearSalesPlan.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.ugCommingYearSalesPlan.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
            this.ugCommingYearSalesPlan.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ugCommingYearSalesPlan.Location = new System.Drawing.Point(231, 25);
            this.ugCommingYearSalesPlan.Name = "ugCommingYearSalesPlan";
            this.ugCommingYearSalesPlan.Size = new System.Drawing.Size(507, 133);
            this.ugCommingYearSalesPlan.TabIndex = 5;
            this.ugCommingYearSalesPlan.Text = "ultraGrid9";
            this.ugCommingYearSalesPlan.InitializeRow += new Infragistics.Win.UltraWinGrid.InitializeRowEventHandler(this.ugCommingYearSalesPlan_InitializeRow);
            this.ugCommingYearSalesPlan.ClickCellButton += new Infragistics.Win.UltraWinGrid.CellEventHandler(this.ugCommingYearSalesPlan_ClickCellButton);
            // 
            // uBtnCancelSalesPlan
            // 
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.Image = global::CMS.Properties.Resources.Cancel;
            this.uBtnCancelSalesPlan.Appearance = appearance3;
            this.uBtnCancelSalesPlan.Location = new System.Drawing.Point(147, 128);
            this.uBtnCancelSalesPlan.Name = "uBtnCancelSalesPlan";
            this.uBtnCancelSalesPlan.Size = new System.Drawing.Size(75, 30);
            this.uBtnCancelSalesPlan.TabIndex = 4;
            this.uBtnCancelSalesPlan.Text = "Cancel";
            this.uBtnCancelSalesPlan.Click += new System.EventHandler(this.uBtnCancelSalesPlan_Click);
            // 
            // uBtnAddSalesPlan
            // 
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.Image = global::CMS.Properties.Resources.Add;
            this.uBtnAddSalesPlan.Appearance = appearance3;
            this.uBtnAddSalesPlan.Location = new System.Drawing.Point(7, 128);
            this.uBtnAddSalesPlan.Name = "uBtnAddSalesPlan";
            this.uBtnAddSalesPlan.Size = new System.Drawing.Size(75, 30);
            this.uBtnAddSalesPlan.TabIndex = 3;
            this.uBtnAddSalesPlan.Text = "Add";
            this.uBtnAddSalesPlan.Click += new System.EventHandler(this.uBtnAddSalesPlan_Click);
            // 
            // ultraLabel80
            // 
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel80.Appearance = appearance3;
            this.ultraLabel80.AutoSize = true;
            this.ultraLabel80.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel80.Location = new System.Drawing.Point(7, 88);
            this.ultraLabel80.Name = "ultraLabel80";
            this.ultraLabel80.Size = new System.Drawing.Size(99, 16);
            this.ultraLabel80.TabIndex = 58;
            this.ultraLabel80.Text = "Quantity (Year 2)";
            // 
            // uTxtQuantityYear2
            // 
            this.uTxtQuantityYear2.Location = new System.Drawing.Point(112, 84);
            this.uTxtQuantityYear2.Name = "uTxtQuantityYear2";
            this.uTxtQuantityYear2.Size = new System.Drawing.Size(110, 23);
            this.uTxtQuantityYear2.TabIndex = 2;
            // 
            // ultraLabel81
            // 
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel81.Appearance = appearance3;
            this.ultraLabel81.AutoSize = true;
            this.ultraLabel81.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel81.Location = new System.Drawing.Point(7, 57);
            this.ultraLabel81.Name = "ultraLabel81";
            this.ultraLabel81.Size = new System.Drawing.Size(99, 16);
            this.ultraLabel81.TabIndex = 56;
            this.ultraLabel81.Text = "Quantity (Year 1)";
            // 
            // uTxtQuantityYear1
            // 
            this.uTxtQuantityYear1.Location = new System.Drawing.Point(112, 53);
            this.uTxtQuantityYear1.Name = "uTxtQuantityYear1";
            this.uTxtQuantityYear1.Size = new System.Drawing.Size(110, 23);
            this.uTxtQuantityYear1.TabIndex = 1;
            // 
            // ultraLabel82
            // 
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel82.Appearance = appearance3;
            this.ultraLabel82.AutoSize = true;
            this.ultraLabel82.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel82.Location = new System.Drawing.Point(6, 27);
            this.ultraLabel82.Name = "ultraLabel82";
            this.ultraLabel82.Size = new System.Drawing.Size(52, 16);
            this.ultraLabel82.TabIndex = 54;
            this.ultraLabel82.Text = "Products";
            // 
            // uTxtSuggestion
            // 
            this.uTxtSuggestion.Location = new System.Drawing.Point(47, 399);
            this.uTxtSuggestion.Multiline = true;
            this.uTxtSuggestion.Name = "uTxtSuggestion";
            this.uTxtSuggestion.Size = new System.Drawing.Size(709, 38);
            this.uTxtSuggestion.TabIndex = 2;
            // 
            // ultraGroupBox14
            // 
            this.ultraGroupBox14.Controls.Add(this.uBtnCancelMicronutrients);
            this.ultraGroupBox14.Controls.Add(this.uBtnAddMicronutrients);
            this.ultraGroupBox14.Controls.Add(this.ugMicronutrientsSold);
            this.ultraGroupBox14.Controls.Add(this.ultraLabel75);
            this.ultraGroupBox14.Controls.Add(this.uTxtApproxVolumeMicronutrients);
            this.ultraGroupBox14.Controls.Add(this.ultraLabel76);
            this.ultraGroupBox14.Controls.Add(this.uTxtKeyBrandsMicronutrients);
            this.ultraGroupBox14.Controls.Add(this.ultraLabel77);
            this.ultraGroupBox14.Controls.Add(this.uTxtCropsMicronutrients);
            this.ultraGroupBox14.Controls.Add(this.ultraLabel78);
            this.ultraGroupBox14.Controls.Add(this.uTxtMoleculesMicronutrients);
            this.ultraGroupBox14.Location = new System.Drawing.Point(18, 18);
            this.ultraGroupBox14.Name = "ultraGroupBox14";
            this.ultraGroupBox14.Size = new System.Drawing.Size(816, 186);
            this.ultraGroupBox14.TabIndex = 0;
            this.ultraGroupBox14.Text = "Which are the key Micronutrients/Crop supplements sold in this area?";
            // 
            // uBtnCancelMicronutrients
            // 
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.Image = global::CMS.Properties.Resources.Cancel;
            this.uBtnCancelMicronutrients.Appearance = appearance3;
            this.uBtnCancelMicronutrients.Location = new System.Drawing.Point(139, 146);
            this.uBtnCancelMicronutrients.Name = "uBtnCancelMicronutrients";
            this.uBtnCancelMicronutrients.Size = new System.Drawing.Size(75, 30);
            this.uBtnCancelMicronutrients.TabIndex = 5;
            this.uBtnCancelMicronutrients.Text = "Cancel";
            this.uBtnCancelMicronutrients.Click += new System.EventHandler(this.uBtnCancelMicronutrients_Click);
            // 
            // uBtnAddMicronutrients
            // 
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.Image = global::CMS.Properties.Resources.Add;
            this.uBtnAddMicronutrients.Appearance = appearance3;
            this.uBtnAddMicronutrients.Location = new System.Drawing.Point(7, 146);
            this.uBtnAddMicronutrients.Name = "uBtnAddMicronutrients";
            this.uBtnAddMicronutrients.Size = new System.Drawing.Size(75, 30);
            this.uBtnAddMicronutrients.TabIndex = 4;
            this.uBtnAddMicronutrients.Text = "Add";
            this.uBtnAddMicronutrients.Click += new System.EventHandler(this.uBtnAddMicronutrients_Click);
            // 
            // ugMicronutrientsSold
            // 
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.BackColor = System.Drawing.SystemColors.Window;
            appearance3.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugMicronutrientsSold.DisplayLayout.Appearance = appearance3;
            ultraGridColumn7.Header.VisiblePosition = 0;
            ultraGridColumn7.Hidden = true;
            ultraGridColumn8.Header.VisiblePosition = 1;
            ultraGridColumn9.Header.VisiblePosition = 2;
            ultraGridColumn10.Header.Caption = "Key Brands";
            ultraGridColumn10.Header.VisiblePosition = 3;
            ultraGridColumn11.Header.Caption = "Approx. Volume";
            ultraGridColumn11.Header.VisiblePosition = 4;
            ultraGridColumn12.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always;
            ultraGridColumn12.Header.Caption = "";
            ultraGridColumn12.Header.VisiblePosition = 5;
            ultraGridColumn12.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button;
            ultraGridBand2.Columns.AddRange(new object[] {
            ultraGridColumn7,
            ultraGridColumn8,
            ultraGridColumn9,
            ultraGridColumn10,
            ultraGridColumn11,
            ultraGridColumn12});
            this.ugMicronutrientsSold.DisplayLayout.BandsSerializer.Add(ultraGridBand2);
            this.ugMicronutrientsSold.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugMicronutrientsSold.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False;
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance3.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance3.BorderColor = System.Drawing.SystemColors.Window;
            this.ugMicronutrientsSold.DisplayLayout.GroupByBox.Appearance = appearance3;
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugMicronutrientsSold.DisplayLayout.GroupByBox.BandLabelAppearance = appearance3;
            this.ugMicronutrientsSold.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugMicronutrientsSold.DisplayLayout.GroupByBox.Hidden = true;
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance3.BackColor2 = System.Drawing.SystemColors.Control;
            appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance3.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugMicronutrientsSold.DisplayLayout.GroupByBox.PromptAppearance = appearance3;
            this.ugMicronutrientsSold.DisplayLayout.MaxColScrollRegions = 1;
            this.ugMicronutrientsSold.DisplayLayout.MaxRowScrollRegions = 1;
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.BackColor = System.Drawing.SystemColors.Window;
            appearance3.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugMicronutrientsSold.DisplayLayout.Override.ActiveCellAppearance = appearance3;
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.BackColor = System.Drawing.SystemColors.Highlight;
            appearance3.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugMicronutrientsSold.DisplayLayout.Override.ActiveRowAppearance = appearance3;
            this.ugMicronutrientsSold.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugMicronutrientsSold.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.BackColor = System.Drawing.SystemColors.Window;
            this.ugMicronutrientsSold.DisplayLayout.Override.CardAreaAppearance = appearance3;
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.BorderColor = System.Drawing.Color.Silver;
            appearance3.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugMicronutrientsSold.DisplayLayout.Override.CellAppearance = appearance3;
            this.ugMicronutrientsSold.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugMicronutrientsSold.DisplayLayout.Override.CellPadding = 0;
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.BackColor = System.Drawing.SystemColors.Control;
            appearance3.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance3.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance3.BorderColor = System.Drawing.SystemColors.Window;
            this.ugMicronutrientsSold.DisplayLayout.Override.GroupByRowAppearance = appearance3;
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.TextHAlignAsString = "Left";
            this.ugMicronutrientsSold.DisplayLayout.Override.HeaderAppearance = appearance3;
            this.ugMicronutrientsSold.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugMicronutrientsSold.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.BackColor = System.Drawing.SystemColors.Window;
            appearance3.BorderColor = System.Drawing.Color.Silver;
            this.ugMicronutrientsSold.DisplayLayout.Override.RowAppearance = appearance3;
            this.ugMicronutrientsSold.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugMicronutrientsSold.DisplayLayout.Override.TemplateAddRowAppearance = appearance3;
            this.ugMicronutrientsSold.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.ugMicronutrientsSold.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.ugMicronutrientsSold.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
            this.ugMicronutrientsSold.Location = new System.Drawing.Point(231, 23);
            this.ugMicronutrientsSold.Name = "ugMicronutrientsSold";
            this.ugMicronutrientsSold.Size = new System.Drawing.Size(573, 153);
            this.ugMicronutrientsSold.TabIndex = 6;
            this.ugMicronutrientsSold.Text = "Micronutrients";
            this.ugMicronutrientsSold.InitializeRow += new Infragistics.Win.UltraWinGrid.InitializeRowEventHandler(this.ugMicronutrientsSold_InitializeRow);
            this.ugMicronutrientsSold.ClickCellButton += new Infragistics.Win.UltraWinGrid.CellEventHandler(this.ugMicronutrientsSold_ClickCellButton);
            // 
            // ultraLabel75
            // 
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel75.Appearance = appearance3;
            this.ultraLabel75.AutoSize = true;
            this.ultraLabel75.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel75.Location = new System.Drawing.Point(7, 116);
            this.ultraLabel75.Name = "ultraLabel75";
            this.ultraLabel75.Size = new System.Drawing.Size(91, 16);
            this.ultraLabel75.TabIndex = 60;
            this.ultraLabel75.Text = "Approx. Volume";
            // 
            // uTxtApproxVolumeMicronutrients
            // 
            this.uTxtApproxVolumeMicronutrients.Location = new System.Drawing.Point(102, 112);
            this.uTxtApproxVolumeMicronutrients.Name = "uTxtApproxVolumeMicronutrients";
            this.uTxtApproxVolumeMicronutrients.Size = new System.Drawing.Size(112, 23);
            this.uTxtApproxVolumeMicronutrients.TabIndex = 3;
            // 
            // ultraLabel76
            // 
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel76.Appearance = appearance3;
            this.ultraLabel76.AutoSize = true;
            this.ultraLabel76.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel76.Location = new System.Drawing.Point(6, 87);
            this.ultraLabel76.Name = "ultraLabel76";
            this.ultraLabel76.Size = new System.Drawing.Size(66, 16);
            this.ultraLabel76.TabIndex = 58;
            this.ultraLabel76.Text = "Key Brands";
            // 
            // uTxtKeyBrandsMicronutrients
            // 
            this.uTxtKeyBrandsMicronutrients.Location = new System.Drawing.Point(78, 83);
            this.uTxtKeyBrandsMicronutrients.Name = "uTxtKeyBrandsMicronutrients";
            this.uTxtKeyBrandsMicronutrients.Size = new System.Drawing.Size(136, 23);
            this.uTxtKeyBrandsMicronutrients.TabIndex = 2;
            // 
            // ultraLabel77
            // 
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel77.Appearance = appearance3;
            this.ultraLabel77.AutoSize = true;
            this.ultraLabel77.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel77.Location = new System.Drawing.Point(6, 57);
            this.ultraLabel77.Name = "ultraLabel77";
            this.ultraLabel77.Size = new System.Drawing.Size(35, 16);
            this.ultraLabel77.TabIndex = 56;
            this.ultraLabel77.Text = "Crops";
            // 
            // uTxtCropsMicronutrients
            // 
            this.uTxtCropsMicronutrients.Location = new System.Drawing.Point(47, 53);
            this.uTxtCropsMicronutrients.Name = "uTxtCropsMicronutrients";
            this.uTxtCropsMicronutrients.Size = new System.Drawing.Size(167, 23);
            this.uTxtCropsMicronutrients.TabIndex = 1;
            // 
            // ultraLabel78
            // 
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel78.Appearance = appearance3;
            this.ultraLabel78.AutoSize = true;
            this.ultraLabel78.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel78.Location = new System.Drawing.Point(6, 27);
            this.ultraLabel78.Name = "ultraLabel78";
            this.ultraLabel78.Size = new System.Drawing.Size(57, 16);
            this.ultraLabel78.TabIndex = 54;
            this.ultraLabel78.Text = "Molecules";
            // 
            // uTxtMoleculesMicronutrients
            // 
            this.uTxtMoleculesMicronutrients.Location = new System.Drawing.Point(69, 23);
            this.uTxtMoleculesMicronutrients.Name = "uTxtMoleculesMicronutrients";
            this.uTxtMoleculesMicronutrients.Size = new System.Drawing.Size(145, 23);
            this.uTxtMoleculesMicronutrients.TabIndex = 0;
            // 
            // ultraLabel79
            // 
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel79.Appearance = appearance3;
            this.ultraLabel79.AutoSize = true;
            this.ultraLabel79.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel79.Location = new System.Drawing.Point(24, 379);
            this.ultraLabel79.Name = "ultraLabel79";
            this.ultraLabel79.Size = new System.Drawing.Size(341, 16);
            this.ultraLabel79.TabIndex = 69;
            this.ultraLabel79.Text = "Please share if you have any suggestions to improve business";
            // 
            // ultraTabPageControl1
            // 
            this.ultraTabPageControl1.Controls.Add(this.ultraGroupBox18);
            this.ultraTabPageControl1.Controls.Add(this.ultraGroupBox16);
            this.ultraTabPageControl1.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabPageControl1.Name = "ultraTabPageControl1";
            this.ultraTabPageControl1.Size = new System.Drawing.Size(992, 448);
            // 
            // ultraGroupBox18
            // 
            this.ultraGroupBox18.Controls.Add(this.ultraLabel185);
            this.ultraGroupBox18.Controls.Add(this.ultraLabel109);
            this.ultraGroupBox18.Controls.Add(this.uOptHasHouseProperty);
            this.ultraGroupBox18.Controls.Add(this.uOptUsedFor4Wheelers);
            this.ultraGroupBox18.Controls.Add(this.ultraLabel108);
            this.ultraGroupBox18.Controls.Add(this.uOptHasLandPercel);
            this.ultraGroupBox18.Controls.Add(this.uOptUsedFor2Wheelers);
            this.ultraGroupBox18.Controls.Add(this.uOptHas4Wheelers);
            this.ultraGroupBox18.Controls.Add(this.uOptHas2Wheelers);
            this.ultraGroupBox18.Controls.Add(this.ultraLabel107);
            this.ultraGroupBox18.Controls.Add(this.ultraLabel104);
            this.ultraGroupBox18.Controls.Add(this.uTxtGodownAddress);
            this.ultraGroupBox18.Controls.Add(this.uTxtOfficeAddress);
            this.ultraGroupBox18.Controls.Add(this.ultraLabel100);
            this.ultraGroupBox18.Controls.Add(this.ultraLabel97);
            this.ultraGroupBox18.Controls.Add(this.uTxtApproxGodownSize);
            this.ultraGroupBox18.Controls.Add(this.uTxtNoOf4Wheelers);
            this.ultraGroupBox18.Controls.Add(this.uTxtNoOf2Wheelers);
            this.ultraGroupBox18.Controls.Add(this.uTxtNumberOfEmployees);
            this.ultraGroupBox18.Controls.Add(this.uTxtApproxOfficeSize);
            this.ultraGroupBox18.Controls.Add(this.ultraLabel99);
            this.ultraGroupBox18.Controls.Add(this.ultraLabel96);
            this.ultraGroupBox18.Controls.Add(this.ultraLabel106);
            this.ultraGroupBox18.Controls.Add(this.ultraLabel103);
            this.ultraGroupBox18.Controls.Add(this.uOptIsGodownOwnedByDistributor);
            this.ultraGroupBox18.Controls.Add(this.uOptIsOfficeOwnedByDistributor);
            this.ultraGroupBox18.Controls.Add(this.ultraLabel101);
            this.ultraGroupBox18.Controls.Add(this.ultraLabel98);
            this.ultraGroupBox18.Controls.Add(this.ultraLabel105);
            this.ultraGroupBox18.Controls.Add(this.ultraLabel95);
            this.ultraGroupBox18.Controls.Add(this.ultraLabel102);
            this.ultraGroupBox18.Location = new System.Drawing.Point(483, 6);
            this.ultraGroupBox18.Name = "ultraGroupBox18";
            this.ultraGroupBox18.Size = new System.Drawing.Size(501, 437);
            this.ultraGroupBox18.TabIndex = 1;
            this.ultraGroupBox18.Text = "Official Information";
            // 
            // ultraLabel185
            // 
            this.ultraLabel185.AutoSize = true;
            this.ultraLabel185.Location = new System.Drawing.Point(6, 360);
            this.ultraLabel185.Name = "ultraLabel185";
            this.ultraLabel185.Size = new System.Drawing.Size(275, 16);
            this.ultraLabel185.TabIndex = 135;
            this.ultraLabel185.Text = "Brief details of property owned by the applicant*:";
            // 
            // ultraLabel109
            // 
            appearance3 = new Infragistics.Win.Appearance();
            appearance3.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel109.Appearance = appearance3;
            this.ultraLabel109.AutoSize = true;
            this.ultraLabel109.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel109.Location = new System.Drawing.Point(24, 404);
            this.ultraLabel109.Name = "ultraLabel109";
            this.ultraLabel109.Size = new System.Drawing.Size(248, 16);
            this.ultraLabel109.TabIndex = 71;
            this.ultraLabel109.Text = "Does the applicant own any house property?";
            // 
            // uOptHasHouseProperty
            // 
            this.uOptHasHouseProperty.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
        }

		#endregion
	}
}
