using CMS.UserControls;
namespace CMS
{
    partial class BrandDistributorshipEditorForm
    {
        private void InitializeComponentPart6()
        {
            Infragistics.Win.Appearance appearance31 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance32 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance33 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance34 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance35 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand9 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn10 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Category");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn11 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ProductId");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn12 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Product");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn13 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("QuantityYear1", -1, null, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, false);
            Infragistics.Win.Appearance appearance36 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn14 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("QuantityYear2");
            Infragistics.Win.Appearance appearance37 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn15 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 0);
            Infragistics.Win.UltraWinGrid.UltraGridGroup ultraGridGroup5 = new Infragistics.Win.UltraWinGrid.UltraGridGroup("Quantity", 4124542);
            Infragistics.Win.Appearance appearance38 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance39 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridGroup ultraGridGroup6 = new Infragistics.Win.UltraWinGrid.UltraGridGroup("Products", 4124543);
            Infragistics.Win.Appearance appearance40 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance41 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance42 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance43 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance44 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance45 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance46 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance47 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance48 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance49 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance50 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance51 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance52 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance53 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance54 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance55 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance56 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance57 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance58 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand10 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn16 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Category");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn17 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Molecules");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn18 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Crops");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn19 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyBrands");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn20 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproximateVolumeInMT");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn21 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 0);
            Infragistics.Win.Appearance appearance59 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance60 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance61 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance62 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance63 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance64 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance65 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance66 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance67 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance68 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance69 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance70 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance71 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance72 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance73 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance74 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance75 = new Infragistics.Win.Appearance();
            this.ugFungicidesSold.Size = new System.Drawing.Size(573, 153);
            this.ugFungicidesSold.TabIndex = 6;
            this.ugFungicidesSold.Text = "Fungicides";
            this.ugFungicidesSold.InitializeRow += new Infragistics.Win.UltraWinGrid.InitializeRowEventHandler(this.ugFungicidesSold_InitializeRow);
            this.ugFungicidesSold.ClickCellButton += new Infragistics.Win.UltraWinGrid.CellEventHandler(this.ugFungicidesSold_ClickCellButton);
            // 
            // ultraLabel67
            // 
            appearance31.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel67.Appearance = appearance31;
            this.ultraLabel67.AutoSize = true;
            this.ultraLabel67.Font = new System.Drawing.Font("Tahoma", 9F);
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
            appearance32.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel68.Appearance = appearance32;
            this.ultraLabel68.AutoSize = true;
            this.ultraLabel68.Font = new System.Drawing.Font("Tahoma", 9F);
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
            appearance33.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel69.Appearance = appearance33;
            this.ultraLabel69.AutoSize = true;
            this.ultraLabel69.Font = new System.Drawing.Font("Tahoma", 9F);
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
            appearance34.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel70.Appearance = appearance34;
            this.ultraLabel70.AutoSize = true;
            this.ultraLabel70.Font = new System.Drawing.Font("Tahoma", 9F);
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
            appearance35.BackColor = System.Drawing.SystemColors.Window;
            appearance35.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugCommingYearSalesPlan.DisplayLayout.Appearance = appearance35;
            ultraGridColumn10.Header.Caption = "";
            ultraGridColumn10.Header.VisiblePosition = 0;
            ultraGridColumn10.RowLayoutColumnInfo.LabelPosition = Infragistics.Win.UltraWinGrid.LabelPosition.None;
            ultraGridColumn10.RowLayoutColumnInfo.OriginX = 0;
            ultraGridColumn10.RowLayoutColumnInfo.OriginY = 0;
            ultraGridColumn10.RowLayoutColumnInfo.ParentGroupIndex = 1;
            ultraGridColumn10.RowLayoutColumnInfo.ParentGroupKey = "Products";
            ultraGridColumn10.RowLayoutColumnInfo.PreferredCellSize = new System.Drawing.Size(76, 21);
            ultraGridColumn10.RowLayoutColumnInfo.PreferredLabelSize = new System.Drawing.Size(0, 26);
            ultraGridColumn10.RowLayoutColumnInfo.SpanX = 1;
            ultraGridColumn10.RowLayoutColumnInfo.SpanY = 2;
            ultraGridColumn11.Header.VisiblePosition = 1;
            ultraGridColumn11.Hidden = true;
            ultraGridColumn11.RowLayoutColumnInfo.LabelPosition = Infragistics.Win.UltraWinGrid.LabelPosition.None;
            ultraGridColumn11.RowLayoutColumnInfo.OriginX = 1;
            ultraGridColumn11.RowLayoutColumnInfo.OriginY = 0;
            ultraGridColumn11.RowLayoutColumnInfo.ParentGroupIndex = 1;
            ultraGridColumn11.RowLayoutColumnInfo.ParentGroupKey = "Products";
            ultraGridColumn11.RowLayoutColumnInfo.SpanX = 2;
            ultraGridColumn11.RowLayoutColumnInfo.SpanY = 2;
            ultraGridColumn12.Header.Caption = "";
            ultraGridColumn12.Header.VisiblePosition = 2;
            ultraGridColumn12.RowLayoutColumnInfo.LabelPosition = Infragistics.Win.UltraWinGrid.LabelPosition.None;
            ultraGridColumn12.RowLayoutColumnInfo.OriginX = 3;
            ultraGridColumn12.RowLayoutColumnInfo.OriginY = 0;
            ultraGridColumn12.RowLayoutColumnInfo.ParentGroupIndex = 1;
            ultraGridColumn12.RowLayoutColumnInfo.ParentGroupKey = "Products";
            ultraGridColumn12.RowLayoutColumnInfo.PreferredCellSize = new System.Drawing.Size(151, 21);
            ultraGridColumn12.RowLayoutColumnInfo.PreferredLabelSize = new System.Drawing.Size(0, 26);
            ultraGridColumn12.RowLayoutColumnInfo.SpanX = 2;
            ultraGridColumn12.RowLayoutColumnInfo.SpanY = 2;
            appearance36.TextHAlignAsString = "Center";
            ultraGridColumn13.Header.Appearance = appearance36;
            ultraGridColumn13.Header.Caption = "Year-1";
            ultraGridColumn13.Header.VisiblePosition = 3;
            ultraGridColumn13.RowLayoutColumnInfo.OriginX = 0;
            ultraGridColumn13.RowLayoutColumnInfo.OriginY = 0;
            ultraGridColumn13.RowLayoutColumnInfo.ParentGroupIndex = 0;
            ultraGridColumn13.RowLayoutColumnInfo.ParentGroupKey = "Quantity";
            ultraGridColumn13.RowLayoutColumnInfo.PreferredCellSize = new System.Drawing.Size(89, 21);
            ultraGridColumn13.RowLayoutColumnInfo.SpanX = 2;
            ultraGridColumn13.RowLayoutColumnInfo.SpanY = 2;
            appearance37.TextHAlignAsString = "Center";
            ultraGridColumn14.Header.Appearance = appearance37;
            ultraGridColumn14.Header.Caption = "Year-2";
            ultraGridColumn14.Header.VisiblePosition = 4;
            ultraGridColumn14.RowLayoutColumnInfo.OriginX = 2;
            ultraGridColumn14.RowLayoutColumnInfo.OriginY = 0;
            ultraGridColumn14.RowLayoutColumnInfo.ParentGroupIndex = 0;
            ultraGridColumn14.RowLayoutColumnInfo.ParentGroupKey = "Quantity";
            ultraGridColumn14.RowLayoutColumnInfo.PreferredCellSize = new System.Drawing.Size(91, 21);
            ultraGridColumn14.RowLayoutColumnInfo.SpanX = 2;
            ultraGridColumn14.RowLayoutColumnInfo.SpanY = 2;
            ultraGridColumn15.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always;
            ultraGridColumn15.Header.Caption = " ";
            ultraGridColumn15.Header.VisiblePosition = 5;
            ultraGridColumn15.RowLayoutColumnInfo.OriginX = 9;
            ultraGridColumn15.RowLayoutColumnInfo.OriginY = 0;
            ultraGridColumn15.RowLayoutColumnInfo.PreferredCellSize = new System.Drawing.Size(67, 0);
            ultraGridColumn15.RowLayoutColumnInfo.PreferredLabelSize = new System.Drawing.Size(0, 52);
            ultraGridColumn15.RowLayoutColumnInfo.SpanX = 1;
            ultraGridColumn15.RowLayoutColumnInfo.SpanY = 3;
            ultraGridColumn15.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button;
            ultraGridBand9.Columns.AddRange(new object[] {
            ultraGridColumn10,
            ultraGridColumn11,
            ultraGridColumn12,
            ultraGridColumn13,
            ultraGridColumn14,
            ultraGridColumn15});
            appearance38.TextHAlignAsString = "Right";
            ultraGridGroup5.CellAppearance = appearance38;
            appearance39.TextHAlignAsString = "Center";
            ultraGridGroup5.Header.Appearance = appearance39;
            ultraGridGroup5.Key = "Quantity";
            ultraGridGroup5.RowLayoutGroupInfo.LabelSpan = 1;
            ultraGridGroup5.RowLayoutGroupInfo.OriginX = 5;
            ultraGridGroup5.RowLayoutGroupInfo.OriginY = 0;
            ultraGridGroup5.RowLayoutGroupInfo.SpanX = 4;
            ultraGridGroup5.RowLayoutGroupInfo.SpanY = 3;
            ultraGridGroup6.Header.Caption = "Name of the Product";
            ultraGridGroup6.Key = "Products";
            ultraGridGroup6.RowLayoutGroupInfo.LabelSpan = 3;
            ultraGridGroup6.RowLayoutGroupInfo.OriginX = 0;
            ultraGridGroup6.RowLayoutGroupInfo.OriginY = 0;
            ultraGridGroup6.RowLayoutGroupInfo.PreferredLabelSize = new System.Drawing.Size(0, 52);
            ultraGridGroup6.RowLayoutGroupInfo.SpanX = 5;
            ultraGridGroup6.RowLayoutGroupInfo.SpanY = 5;
            ultraGridBand9.Groups.AddRange(new Infragistics.Win.UltraWinGrid.UltraGridGroup[] {
            ultraGridGroup5,
            ultraGridGroup6});
            ultraGridBand9.RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.GroupLayout;
            this.ugCommingYearSalesPlan.DisplayLayout.BandsSerializer.Add(ultraGridBand9);
            this.ugCommingYearSalesPlan.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugCommingYearSalesPlan.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False;
            appearance40.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance40.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance40.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance40.BorderColor = System.Drawing.SystemColors.Window;
            this.ugCommingYearSalesPlan.DisplayLayout.GroupByBox.Appearance = appearance40;
            appearance41.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugCommingYearSalesPlan.DisplayLayout.GroupByBox.BandLabelAppearance = appearance41;
            this.ugCommingYearSalesPlan.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugCommingYearSalesPlan.DisplayLayout.GroupByBox.Hidden = true;
            appearance42.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance42.BackColor2 = System.Drawing.SystemColors.Control;
            appearance42.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical;
            appearance42.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugCommingYearSalesPlan.DisplayLayout.GroupByBox.PromptAppearance = appearance42;
            this.ugCommingYearSalesPlan.DisplayLayout.MaxColScrollRegions = 1;
            this.ugCommingYearSalesPlan.DisplayLayout.MaxRowScrollRegions = 1;
            appearance43.BackColor = System.Drawing.SystemColors.Window;
            appearance43.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.ActiveCellAppearance = appearance43;
            appearance44.BackColor = System.Drawing.SystemColors.Highlight;
            appearance44.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.ActiveRowAppearance = appearance44;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance45.BackColor = System.Drawing.SystemColors.Window;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.CardAreaAppearance = appearance45;
            appearance46.BorderColor = System.Drawing.Color.Silver;
            appearance46.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.CellAppearance = appearance46;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.CellPadding = 0;
            appearance47.BackColor = System.Drawing.SystemColors.Control;
            appearance47.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance47.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance47.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical;
            appearance47.BorderColor = System.Drawing.SystemColors.Window;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.GroupByRowAppearance = appearance47;
            appearance48.TextHAlignAsString = "Left";
            this.ugCommingYearSalesPlan.DisplayLayout.Override.HeaderAppearance = appearance48;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance49.BackColor = System.Drawing.SystemColors.Window;
            appearance49.BorderColor = System.Drawing.Color.Silver;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.RowAppearance = appearance49;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance50.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.TemplateAddRowAppearance = appearance50;
            this.ugCommingYearSalesPlan.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.ugCommingYearSalesPlan.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.ugCommingYearSalesPlan.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
            this.ugCommingYearSalesPlan.Font = new System.Drawing.Font("Tahoma", 9F);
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
            appearance51.Image = global::CMS.Properties.Resources.Cancel;
            this.uBtnCancelSalesPlan.Appearance = appearance51;
            this.uBtnCancelSalesPlan.Location = new System.Drawing.Point(147, 128);
            this.uBtnCancelSalesPlan.Name = "uBtnCancelSalesPlan";
            this.uBtnCancelSalesPlan.Size = new System.Drawing.Size(75, 30);
            this.uBtnCancelSalesPlan.TabIndex = 4;
            this.uBtnCancelSalesPlan.Text = "Cancel";
            this.uBtnCancelSalesPlan.Click += new System.EventHandler(this.uBtnCancelSalesPlan_Click);
            // 
            // uBtnAddSalesPlan
            // 
            appearance52.Image = global::CMS.Properties.Resources.Add;
            this.uBtnAddSalesPlan.Appearance = appearance52;
            this.uBtnAddSalesPlan.Location = new System.Drawing.Point(7, 128);
            this.uBtnAddSalesPlan.Name = "uBtnAddSalesPlan";
            this.uBtnAddSalesPlan.Size = new System.Drawing.Size(75, 30);
            this.uBtnAddSalesPlan.TabIndex = 3;
            this.uBtnAddSalesPlan.Text = "Add";
            this.uBtnAddSalesPlan.Click += new System.EventHandler(this.uBtnAddSalesPlan_Click);
            // 
            // ultraLabel80
            // 
            appearance53.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel80.Appearance = appearance53;
            this.ultraLabel80.AutoSize = true;
            this.ultraLabel80.Font = new System.Drawing.Font("Tahoma", 9F);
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
            appearance54.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel81.Appearance = appearance54;
            this.ultraLabel81.AutoSize = true;
            this.ultraLabel81.Font = new System.Drawing.Font("Tahoma", 9F);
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
            appearance55.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel82.Appearance = appearance55;
            this.ultraLabel82.AutoSize = true;
            this.ultraLabel82.Font = new System.Drawing.Font("Tahoma", 9F);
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
            appearance56.Image = global::CMS.Properties.Resources.Cancel;
            this.uBtnCancelMicronutrients.Appearance = appearance56;
            this.uBtnCancelMicronutrients.Location = new System.Drawing.Point(139, 146);
            this.uBtnCancelMicronutrients.Name = "uBtnCancelMicronutrients";
            this.uBtnCancelMicronutrients.Size = new System.Drawing.Size(75, 30);
            this.uBtnCancelMicronutrients.TabIndex = 5;
            this.uBtnCancelMicronutrients.Text = "Cancel";
            this.uBtnCancelMicronutrients.Click += new System.EventHandler(this.uBtnCancelMicronutrients_Click);
            // 
            // uBtnAddMicronutrients
            // 
            appearance57.Image = global::CMS.Properties.Resources.Add;
            this.uBtnAddMicronutrients.Appearance = appearance57;
            this.uBtnAddMicronutrients.Location = new System.Drawing.Point(7, 146);
            this.uBtnAddMicronutrients.Name = "uBtnAddMicronutrients";
            this.uBtnAddMicronutrients.Size = new System.Drawing.Size(75, 30);
            this.uBtnAddMicronutrients.TabIndex = 4;
            this.uBtnAddMicronutrients.Text = "Add";
            this.uBtnAddMicronutrients.Click += new System.EventHandler(this.uBtnAddMicronutrients_Click);
            // 
            // ugMicronutrientsSold
            // 
            appearance58.BackColor = System.Drawing.SystemColors.Window;
            appearance58.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugMicronutrientsSold.DisplayLayout.Appearance = appearance58;
            ultraGridColumn16.Header.VisiblePosition = 0;
            ultraGridColumn16.Hidden = true;
            ultraGridColumn17.Header.VisiblePosition = 1;
            ultraGridColumn18.Header.VisiblePosition = 2;
            ultraGridColumn19.Header.Caption = "Key Brands";
            ultraGridColumn19.Header.VisiblePosition = 3;
            ultraGridColumn20.Header.Caption = "Approx. Volume";
            ultraGridColumn20.Header.VisiblePosition = 4;
            ultraGridColumn21.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always;
            ultraGridColumn21.Header.Caption = "";
            ultraGridColumn21.Header.VisiblePosition = 5;
            ultraGridColumn21.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button;
            ultraGridBand10.Columns.AddRange(new object[] {
            ultraGridColumn16,
            ultraGridColumn17,
            ultraGridColumn18,
            ultraGridColumn19,
            ultraGridColumn20,
            ultraGridColumn21});
            this.ugMicronutrientsSold.DisplayLayout.BandsSerializer.Add(ultraGridBand10);
            this.ugMicronutrientsSold.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugMicronutrientsSold.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False;
            appearance59.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance59.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance59.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance59.BorderColor = System.Drawing.SystemColors.Window;
            this.ugMicronutrientsSold.DisplayLayout.GroupByBox.Appearance = appearance59;
            appearance60.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugMicronutrientsSold.DisplayLayout.GroupByBox.BandLabelAppearance = appearance60;
            this.ugMicronutrientsSold.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugMicronutrientsSold.DisplayLayout.GroupByBox.Hidden = true;
            appearance61.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance61.BackColor2 = System.Drawing.SystemColors.Control;
            appearance61.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical;
            appearance61.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugMicronutrientsSold.DisplayLayout.GroupByBox.PromptAppearance = appearance61;
            this.ugMicronutrientsSold.DisplayLayout.MaxColScrollRegions = 1;
            this.ugMicronutrientsSold.DisplayLayout.MaxRowScrollRegions = 1;
            appearance62.BackColor = System.Drawing.SystemColors.Window;
            appearance62.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugMicronutrientsSold.DisplayLayout.Override.ActiveCellAppearance = appearance62;
            appearance63.BackColor = System.Drawing.SystemColors.Highlight;
            appearance63.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugMicronutrientsSold.DisplayLayout.Override.ActiveRowAppearance = appearance63;
            this.ugMicronutrientsSold.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugMicronutrientsSold.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance64.BackColor = System.Drawing.SystemColors.Window;
            this.ugMicronutrientsSold.DisplayLayout.Override.CardAreaAppearance = appearance64;
            appearance65.BorderColor = System.Drawing.Color.Silver;
            appearance65.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugMicronutrientsSold.DisplayLayout.Override.CellAppearance = appearance65;
            this.ugMicronutrientsSold.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugMicronutrientsSold.DisplayLayout.Override.CellPadding = 0;
            appearance66.BackColor = System.Drawing.SystemColors.Control;
            appearance66.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance66.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance66.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical;
            appearance66.BorderColor = System.Drawing.SystemColors.Window;
            this.ugMicronutrientsSold.DisplayLayout.Override.GroupByRowAppearance = appearance66;
            appearance67.TextHAlignAsString = "Left";
            this.ugMicronutrientsSold.DisplayLayout.Override.HeaderAppearance = appearance67;
            this.ugMicronutrientsSold.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugMicronutrientsSold.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance68.BackColor = System.Drawing.SystemColors.Window;
            appearance68.BorderColor = System.Drawing.Color.Silver;
            this.ugMicronutrientsSold.DisplayLayout.Override.RowAppearance = appearance68;
            this.ugMicronutrientsSold.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance69.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugMicronutrientsSold.DisplayLayout.Override.TemplateAddRowAppearance = appearance69;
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
            appearance70.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel75.Appearance = appearance70;
            this.ultraLabel75.AutoSize = true;
            this.ultraLabel75.Font = new System.Drawing.Font("Tahoma", 9F);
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
            appearance71.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel76.Appearance = appearance71;
            this.ultraLabel76.AutoSize = true;
            this.ultraLabel76.Font = new System.Drawing.Font("Tahoma", 9F);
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
            appearance72.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel77.Appearance = appearance72;
            this.ultraLabel77.AutoSize = true;
            this.ultraLabel77.Font = new System.Drawing.Font("Tahoma", 9F);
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
            appearance73.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel78.Appearance = appearance73;
            this.ultraLabel78.AutoSize = true;
            this.ultraLabel78.Font = new System.Drawing.Font("Tahoma", 9F);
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
            appearance74.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel79.Appearance = appearance74;
            this.ultraLabel79.AutoSize = true;
            this.ultraLabel79.Font = new System.Drawing.Font("Tahoma", 9F);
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
            appearance75.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel109.Appearance = appearance75;
            this.ultraLabel109.AutoSize = true;
            this.ultraLabel109.Font = new System.Drawing.Font("Tahoma", 9F);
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
    }
}
