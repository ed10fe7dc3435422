using CMS.CLib;
using UACI.Utils;
using UACI.ServerData;
using Infragistics.Win.UltraWinGrid;
using UACI.Services;
using UACI.Services.Services;

namespace CMS
{
    partial class BrandDistributorInformationViewForm
    {
        private void InitializeComponentPart5()
        {
            Infragistics.Win.Appearance appearance39 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand1 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn1 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Category");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn2 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ProductId");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn3 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Product");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn4 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("QuantityYear1", -1, null, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, false);
            Infragistics.Win.Appearance appearance34 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn5 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("QuantityYear2");
            Infragistics.Win.Appearance appearance35 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridGroup ultraGridGroup1 = new Infragistics.Win.UltraWinGrid.UltraGridGroup("Quantity", 4124542);
            Infragistics.Win.Appearance appearance37 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance41 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridGroup ultraGridGroup2 = new Infragistics.Win.UltraWinGrid.UltraGridGroup("Products", 4124543);
            Infragistics.Win.Appearance appearance31 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance44 = new Infragistics.Win.Appearance();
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
            Infragistics.Win.ValueListItem valueListItem1 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem2 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem3 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem4 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem5 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance57 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem6 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem7 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem8 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem9 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem10 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem11 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem12 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem13 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem14 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance58 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance59 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance60 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance61 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance62 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance63 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance64 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance65 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem15 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem16 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem17 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem18 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance66 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance67 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance68 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance69 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance70 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem19 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem20 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem21 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem22 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance71 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance72 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance73 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance74 = new Infragistics.Win.Appearance();
            ultraGroupBox15.Text = "What is your sales plan for our products in coming year(s)*?";
            appearance39.BackColor = System.Drawing.SystemColors.Window;
            appearance39.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugCommingYearSalesPlan.DisplayLayout.Appearance = appearance39;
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
            appearance34.TextHAlignAsString = "Center";
            ultraGridColumn4.Header.Appearance = appearance34;
            ultraGridColumn4.Header.Caption = "Year-1";
            ultraGridColumn4.Header.VisiblePosition = 3;
            ultraGridColumn4.RowLayoutColumnInfo.OriginX = 0;
            ultraGridColumn4.RowLayoutColumnInfo.OriginY = 0;
            ultraGridColumn4.RowLayoutColumnInfo.ParentGroupIndex = 0;
            ultraGridColumn4.RowLayoutColumnInfo.ParentGroupKey = "Quantity";
            ultraGridColumn4.RowLayoutColumnInfo.PreferredCellSize = new System.Drawing.Size(89, 21);
            ultraGridColumn4.RowLayoutColumnInfo.SpanX = 2;
            ultraGridColumn4.RowLayoutColumnInfo.SpanY = 2;
            appearance35.TextHAlignAsString = "Center";
            ultraGridColumn5.Header.Appearance = appearance35;
            ultraGridColumn5.Header.Caption = "Year-2";
            ultraGridColumn5.Header.VisiblePosition = 4;
            ultraGridColumn5.RowLayoutColumnInfo.OriginX = 2;
            ultraGridColumn5.RowLayoutColumnInfo.OriginY = 0;
            ultraGridColumn5.RowLayoutColumnInfo.ParentGroupIndex = 0;
            ultraGridColumn5.RowLayoutColumnInfo.ParentGroupKey = "Quantity";
            ultraGridColumn5.RowLayoutColumnInfo.PreferredCellSize = new System.Drawing.Size(91, 21);
            ultraGridColumn5.RowLayoutColumnInfo.SpanX = 2;
            ultraGridColumn5.RowLayoutColumnInfo.SpanY = 2;
            ultraGridBand1.Columns.AddRange(new object[] {
            ultraGridColumn1,
            ultraGridColumn2,
            ultraGridColumn3,
            ultraGridColumn4,
            ultraGridColumn5});
            appearance37.TextHAlignAsString = "Right";
            ultraGridGroup1.CellAppearance = appearance37;
            appearance41.TextHAlignAsString = "Center";
            ultraGridGroup1.Header.Appearance = appearance41;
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
            appearance31.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance31.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance31.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance31.BorderColor = System.Drawing.SystemColors.Window;
            this.ugCommingYearSalesPlan.DisplayLayout.GroupByBox.Appearance = appearance31;
            appearance44.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugCommingYearSalesPlan.DisplayLayout.GroupByBox.BandLabelAppearance = appearance44;
            this.ugCommingYearSalesPlan.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugCommingYearSalesPlan.DisplayLayout.GroupByBox.Hidden = true;
            appearance46.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance46.BackColor2 = System.Drawing.SystemColors.Control;
            appearance46.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance46.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugCommingYearSalesPlan.DisplayLayout.GroupByBox.PromptAppearance = appearance46;
            this.ugCommingYearSalesPlan.DisplayLayout.MaxColScrollRegions = 1;
            this.ugCommingYearSalesPlan.DisplayLayout.MaxRowScrollRegions = 1;
            appearance47.BackColor = System.Drawing.SystemColors.Window;
            appearance47.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.ActiveCellAppearance = appearance47;
            appearance48.BackColor = System.Drawing.SystemColors.Highlight;
            appearance48.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.ActiveRowAppearance = appearance48;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance49.BackColor = System.Drawing.SystemColors.Window;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.CardAreaAppearance = appearance49;
            appearance50.BorderColor = System.Drawing.Color.Silver;
            appearance50.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.CellAppearance = appearance50;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.CellPadding = 0;
            appearance51.BackColor = System.Drawing.SystemColors.Control;
            appearance51.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance51.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance51.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance51.BorderColor = System.Drawing.SystemColors.Window;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.GroupByRowAppearance = appearance51;
            appearance52.TextHAlignAsString = "Left";
            this.ugCommingYearSalesPlan.DisplayLayout.Override.HeaderAppearance = appearance52;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance53.BackColor = System.Drawing.SystemColors.Window;
            appearance53.BorderColor = System.Drawing.Color.Silver;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.RowAppearance = appearance53;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance54.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.TemplateAddRowAppearance = appearance54;
            this.ugCommingYearSalesPlan.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.ugCommingYearSalesPlan.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.ugCommingYearSalesPlan.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
            this.ugCommingYearSalesPlan.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ugCommingYearSalesPlan.Location = new System.Drawing.Point(6, 21);
            this.ugCommingYearSalesPlan.Name = "ugCommingYearSalesPlan";
            this.ugCommingYearSalesPlan.Size = new System.Drawing.Size(458, 133);
            this.ugCommingYearSalesPlan.TabIndex = 5;
            this.ugCommingYearSalesPlan.Text = "ultraGrid9";
            this.uTxtSuggestion.Location = new System.Drawing.Point(511, 61);
            this.uTxtSuggestion.Multiline = true;
            this.uTxtSuggestion.Name = "uTxtSuggestion";
            this.uTxtSuggestion.ReadOnly = true;
            this.uTxtSuggestion.Size = new System.Drawing.Size(469, 131);
            this.uTxtSuggestion.TabIndex = 2;
            appearance55.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel79.Appearance = appearance55;
            this.ultraLabel79.AutoSize = true;
            this.ultraLabel79.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel79.Location = new System.Drawing.Point(494, 39);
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
            appearance56.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel109.Appearance = appearance56;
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
            this.uOptHasHouseProperty.Enabled = false;
            valueListItem1.DataValue = "Yes";
            valueListItem1.DisplayText = "Yes";
            valueListItem2.DataValue = "No";
            valueListItem2.DisplayText = "No";
            this.uOptHasHouseProperty.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem1,
            valueListItem2});
            this.uOptHasHouseProperty.ItemSpacingHorizontal = 10;
            this.uOptHasHouseProperty.Location = new System.Drawing.Point(290, 404);
            this.uOptHasHouseProperty.Name = "uOptHasHouseProperty";
            this.uOptHasHouseProperty.Size = new System.Drawing.Size(101, 17);
            this.uOptHasHouseProperty.TabIndex = 14;
            // 
            // uOptUsedFor4Wheelers
            // 
            this.uOptUsedFor4Wheelers.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptUsedFor4Wheelers.Enabled = false;
            valueListItem3.DataValue = "Business";
            valueListItem3.DisplayText = "Business";
            valueListItem4.DataValue = "Personal";
            valueListItem4.DisplayText = "Personal";
            valueListItem5.DataValue = "Both";
            valueListItem5.DisplayText = "Both";
            this.uOptUsedFor4Wheelers.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem3,
            valueListItem4,
            valueListItem5});
            this.uOptUsedFor4Wheelers.ItemSpacingHorizontal = 10;
            this.uOptUsedFor4Wheelers.Location = new System.Drawing.Point(207, 337);
            this.uOptUsedFor4Wheelers.Name = "uOptUsedFor4Wheelers";
            this.uOptUsedFor4Wheelers.Size = new System.Drawing.Size(219, 17);
            this.uOptUsedFor4Wheelers.TabIndex = 12;
            // 
            // ultraLabel108
            // 
            appearance57.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel108.Appearance = appearance57;
            this.ultraLabel108.AutoSize = true;
            this.ultraLabel108.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel108.Location = new System.Drawing.Point(24, 382);
            this.ultraLabel108.Name = "ultraLabel108";
            this.ultraLabel108.Size = new System.Drawing.Size(231, 16);
            this.ultraLabel108.TabIndex = 71;
            this.ultraLabel108.Text = "Does the applicant own any land parcels?";
            // 
            // uOptHasLandPercel
            // 
            this.uOptHasLandPercel.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptHasLandPercel.Enabled = false;
            valueListItem6.DataValue = "Yes";
            valueListItem6.DisplayText = "Yes";
            valueListItem7.DataValue = "No";
            valueListItem7.DisplayText = "No";
            this.uOptHasLandPercel.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem6,
            valueListItem7});
            this.uOptHasLandPercel.ItemSpacingHorizontal = 10;
            this.uOptHasLandPercel.Location = new System.Drawing.Point(290, 382);
            this.uOptHasLandPercel.Name = "uOptHasLandPercel";
            this.uOptHasLandPercel.Size = new System.Drawing.Size(101, 17);
            this.uOptHasLandPercel.TabIndex = 13;
            // 
            // uOptUsedFor2Wheelers
            // 
            this.uOptUsedFor2Wheelers.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptUsedFor2Wheelers.Enabled = false;
            valueListItem8.DataValue = "Business";
            valueListItem8.DisplayText = "Business";
            valueListItem9.DataValue = "Personal";
            valueListItem9.DisplayText = "Personal";
            valueListItem10.DataValue = "Both";
            valueListItem10.DisplayText = "Both";
            this.uOptUsedFor2Wheelers.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem8,
            valueListItem9,
            valueListItem10});
            this.uOptUsedFor2Wheelers.ItemSpacingHorizontal = 10;
            this.uOptUsedFor2Wheelers.Location = new System.Drawing.Point(207, 272);
            this.uOptUsedFor2Wheelers.Name = "uOptUsedFor2Wheelers";
            this.uOptUsedFor2Wheelers.Size = new System.Drawing.Size(219, 17);
            this.uOptUsedFor2Wheelers.TabIndex = 9;
            // 
            // uOptHas4Wheelers
            // 
            this.uOptHas4Wheelers.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptHas4Wheelers.Enabled = false;
            valueListItem11.DataValue = "Yes";
            valueListItem11.DisplayText = "Yes";
            valueListItem12.DataValue = "No";
            valueListItem12.DisplayText = "No";
            this.uOptHas4Wheelers.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem11,
            valueListItem12});
            this.uOptHas4Wheelers.ItemSpacingHorizontal = 10;
            this.uOptHas4Wheelers.Location = new System.Drawing.Point(232, 293);
            this.uOptHas4Wheelers.Name = "uOptHas4Wheelers";
            this.uOptHas4Wheelers.Size = new System.Drawing.Size(101, 17);
            this.uOptHas4Wheelers.TabIndex = 10;
            // 
            // uOptHas2Wheelers
            // 
            this.uOptHas2Wheelers.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptHas2Wheelers.Enabled = false;
            valueListItem13.DataValue = "Yes";
            valueListItem13.DisplayText = "Yes";
            valueListItem14.DataValue = "No";
            valueListItem14.DisplayText = "No";
            this.uOptHas2Wheelers.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem13,
            valueListItem14});
            this.uOptHas2Wheelers.ItemSpacingHorizontal = 10;
            this.uOptHas2Wheelers.Location = new System.Drawing.Point(232, 229);
            this.uOptHas2Wheelers.Name = "uOptHas2Wheelers";
            this.uOptHas2Wheelers.Size = new System.Drawing.Size(101, 17);
            this.uOptHas2Wheelers.TabIndex = 7;
            // 
            // ultraLabel107
            // 
            appearance58.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel107.Appearance = appearance58;
            this.ultraLabel107.AutoSize = true;
            this.ultraLabel107.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel107.Location = new System.Drawing.Point(152, 337);
            this.ultraLabel107.Name = "ultraLabel107";
            this.ultraLabel107.Size = new System.Drawing.Size(49, 16);
            this.ultraLabel107.TabIndex = 134;
            this.ultraLabel107.Text = "used for";
            // 
            // ultraLabel104
            // 
            appearance59.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel104.Appearance = appearance59;
            this.ultraLabel104.AutoSize = true;
            this.ultraLabel104.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel104.Location = new System.Drawing.Point(152, 274);
            this.ultraLabel104.Name = "ultraLabel104";
            this.ultraLabel104.Size = new System.Drawing.Size(49, 16);
            this.ultraLabel104.TabIndex = 133;
            this.ultraLabel104.Text = "used for";
            // 
            // uTxtGodownAddress
            // 
            this.uTxtGodownAddress.Location = new System.Drawing.Point(98, 156);
            this.uTxtGodownAddress.Multiline = true;
            this.uTxtGodownAddress.Name = "uTxtGodownAddress";
            this.uTxtGodownAddress.ReadOnly = true;
            this.uTxtGodownAddress.Size = new System.Drawing.Size(355, 38);
            this.uTxtGodownAddress.TabIndex = 5;
            // 
            // uTxtOfficeAddress
            // 
            this.uTxtOfficeAddress.Location = new System.Drawing.Point(98, 65);
            this.uTxtOfficeAddress.Multiline = true;
            this.uTxtOfficeAddress.Name = "uTxtOfficeAddress";
            this.uTxtOfficeAddress.ReadOnly = true;
            this.uTxtOfficeAddress.Size = new System.Drawing.Size(355, 38);
            this.uTxtOfficeAddress.TabIndex = 2;
            // 
            // ultraLabel100
            // 
            appearance60.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel100.Appearance = appearance60;
            this.ultraLabel100.AutoSize = true;
            this.ultraLabel100.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel100.Location = new System.Drawing.Point(24, 156);
            this.ultraLabel100.Name = "ultraLabel100";
            this.ultraLabel100.Size = new System.Drawing.Size(48, 16);
            this.ultraLabel100.TabIndex = 109;
            this.ultraLabel100.Text = "Address";
            // 
            // ultraLabel97
            // 
            appearance61.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel97.Appearance = appearance61;
            this.ultraLabel97.AutoSize = true;
            this.ultraLabel97.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel97.Location = new System.Drawing.Point(24, 65);
            this.ultraLabel97.Name = "ultraLabel97";
            this.ultraLabel97.Size = new System.Drawing.Size(48, 16);
            this.ultraLabel97.TabIndex = 110;
            this.ultraLabel97.Text = "Address";
            // 
            // uTxtApproxGodownSize
            // 
            this.uTxtApproxGodownSize.Location = new System.Drawing.Point(139, 130);
            this.uTxtApproxGodownSize.Name = "uTxtApproxGodownSize";
            this.uTxtApproxGodownSize.ReadOnly = true;
            this.uTxtApproxGodownSize.Size = new System.Drawing.Size(314, 23);
            this.uTxtApproxGodownSize.TabIndex = 4;
            // 
            // uTxtNoOf4Wheelers
            // 
            this.uTxtNoOf4Wheelers.Location = new System.Drawing.Point(207, 311);
            this.uTxtNoOf4Wheelers.Name = "uTxtNoOf4Wheelers";
            this.uTxtNoOf4Wheelers.ReadOnly = true;
            this.uTxtNoOf4Wheelers.Size = new System.Drawing.Size(59, 23);
            this.uTxtNoOf4Wheelers.TabIndex = 11;
            // 
            // uTxtNoOf2Wheelers
            // 
            this.uTxtNoOf2Wheelers.Location = new System.Drawing.Point(207, 247);
            this.uTxtNoOf2Wheelers.Name = "uTxtNoOf2Wheelers";
            this.uTxtNoOf2Wheelers.ReadOnly = true;
            this.uTxtNoOf2Wheelers.Size = new System.Drawing.Size(59, 23);
            this.uTxtNoOf2Wheelers.TabIndex = 8;
            // 
            // uTxtNumberOfEmployees
            // 
            this.uTxtNumberOfEmployees.Location = new System.Drawing.Point(272, 200);
            this.uTxtNumberOfEmployees.Name = "uTxtNumberOfEmployees";
            this.uTxtNumberOfEmployees.ReadOnly = true;
            this.uTxtNumberOfEmployees.Size = new System.Drawing.Size(163, 23);
            this.uTxtNumberOfEmployees.TabIndex = 6;
            // 
            // uTxtApproxOfficeSize
            // 
            this.uTxtApproxOfficeSize.Location = new System.Drawing.Point(139, 39);
            this.uTxtApproxOfficeSize.Name = "uTxtApproxOfficeSize";
            this.uTxtApproxOfficeSize.ReadOnly = true;
            this.uTxtApproxOfficeSize.Size = new System.Drawing.Size(314, 23);
            this.uTxtApproxOfficeSize.TabIndex = 1;
            // 
            // ultraLabel99
            // 
            appearance62.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel99.Appearance = appearance62;
            this.ultraLabel99.AutoSize = true;
            this.ultraLabel99.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel99.Location = new System.Drawing.Point(24, 134);
            this.ultraLabel99.Name = "ultraLabel99";
            this.ultraLabel99.Size = new System.Drawing.Size(109, 16);
            this.ultraLabel99.TabIndex = 123;
            this.ultraLabel99.Text = "If Yes, approx. size";
            // 
            // ultraLabel96
            // 
            appearance63.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel96.Appearance = appearance63;
            this.ultraLabel96.AutoSize = true;
            this.ultraLabel96.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel96.Location = new System.Drawing.Point(24, 43);
            this.ultraLabel96.Name = "ultraLabel96";
            this.ultraLabel96.Size = new System.Drawing.Size(109, 16);
            this.ultraLabel96.TabIndex = 122;
            this.ultraLabel96.Text = "If Yes, approx. size";
            // 
            // ultraLabel106
            // 
            appearance64.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel106.Appearance = appearance64;
            this.ultraLabel106.AutoSize = true;
            this.ultraLabel106.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel106.Location = new System.Drawing.Point(24, 315);
            this.ultraLabel106.Name = "ultraLabel106";
            this.ultraLabel106.Size = new System.Drawing.Size(177, 16);
            this.ultraLabel106.TabIndex = 121;
            this.ultraLabel106.Text = "If Yes, Number of such vehicles";
            // 
            // ultraLabel103
            // 
            appearance65.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel103.Appearance = appearance65;
            this.ultraLabel103.AutoSize = true;
            this.ultraLabel103.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel103.Location = new System.Drawing.Point(24, 251);
            this.ultraLabel103.Name = "ultraLabel103";
            this.ultraLabel103.Size = new System.Drawing.Size(177, 16);
            this.ultraLabel103.TabIndex = 120;
            this.ultraLabel103.Text = "If Yes, Number of such vehicles";
            // 
            // uOptIsGodownOwnedByDistributor
            // 
            this.uOptIsGodownOwnedByDistributor.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptIsGodownOwnedByDistributor.Enabled = false;
            valueListItem15.DataValue = "Yes";
            valueListItem15.DisplayText = "Yes";
            valueListItem16.DataValue = "No";
            valueListItem16.DisplayText = "No";
            this.uOptIsGodownOwnedByDistributor.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem15,
            valueListItem16});
            this.uOptIsGodownOwnedByDistributor.ItemSpacingHorizontal = 10;
            this.uOptIsGodownOwnedByDistributor.Location = new System.Drawing.Point(408, 108);
            this.uOptIsGodownOwnedByDistributor.Name = "uOptIsGodownOwnedByDistributor";
            this.uOptIsGodownOwnedByDistributor.Size = new System.Drawing.Size(86, 17);
            this.uOptIsGodownOwnedByDistributor.TabIndex = 3;
            // 
            // uOptIsOfficeOwnedByDistributor
            // 
            this.uOptIsOfficeOwnedByDistributor.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptIsOfficeOwnedByDistributor.Enabled = false;
            valueListItem17.DataValue = "Yes";
            valueListItem17.DisplayText = "Yes";
            valueListItem18.DataValue = "No";
            valueListItem18.DisplayText = "No";
            this.uOptIsOfficeOwnedByDistributor.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem17,
            valueListItem18});
            this.uOptIsOfficeOwnedByDistributor.ItemSpacingHorizontal = 10;
            this.uOptIsOfficeOwnedByDistributor.Location = new System.Drawing.Point(408, 20);
            this.uOptIsOfficeOwnedByDistributor.Name = "uOptIsOfficeOwnedByDistributor";
            this.uOptIsOfficeOwnedByDistributor.Size = new System.Drawing.Size(86, 17);
            this.uOptIsOfficeOwnedByDistributor.TabIndex = 0;
            // 
            // ultraLabel101
            // 
            appearance66.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel101.Appearance = appearance66;
            this.ultraLabel101.AutoSize = true;
            this.ultraLabel101.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel101.Location = new System.Drawing.Point(6, 204);
            this.ultraLabel101.Name = "ultraLabel101";
            this.ultraLabel101.Size = new System.Drawing.Size(238, 16);
            this.ultraLabel101.TabIndex = 116;
            this.ultraLabel101.Text = "Number of staff employed by the applicant";
            // 
            // ultraLabel98
            // 
            appearance67.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel98.Appearance = appearance67;
            this.ultraLabel98.AutoSize = true;
            this.ultraLabel98.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel98.Location = new System.Drawing.Point(6, 111);
            this.ultraLabel98.Name = "ultraLabel98";
            this.ultraLabel98.Size = new System.Drawing.Size(369, 16);
            this.ultraLabel98.TabIndex = 115;
            this.ultraLabel98.Text = "Is the Godown used by the Distributor, owned by the Distributor*?";
            // 
            // ultraLabel105
            // 
            appearance68.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel105.Appearance = appearance68;
            this.ultraLabel105.AutoSize = true;
            this.ultraLabel105.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel105.Location = new System.Drawing.Point(6, 293);
            this.ultraLabel105.Name = "ultraLabel105";
            this.ultraLabel105.Size = new System.Drawing.Size(220, 16);
            this.ultraLabel105.TabIndex = 114;
            this.ultraLabel105.Text = "Does the applicant own any 4-wheeler?";
            // 
            // ultraLabel95
            // 
            appearance69.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel95.Appearance = appearance69;
            this.ultraLabel95.AutoSize = true;
            this.ultraLabel95.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel95.Location = new System.Drawing.Point(6, 21);
            this.ultraLabel95.Name = "ultraLabel95";
            this.ultraLabel95.Size = new System.Drawing.Size(392, 16);
            this.ultraLabel95.TabIndex = 117;
            this.ultraLabel95.Text = "Is the Ofﬁce/ Shop used by the Distributor, owned by the Distributor*? ";
            // 
            // ultraLabel102
            // 
            appearance70.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel102.Appearance = appearance70;
            this.ultraLabel102.AutoSize = true;
            this.ultraLabel102.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel102.Location = new System.Drawing.Point(6, 229);
            this.ultraLabel102.Name = "ultraLabel102";
            this.ultraLabel102.Size = new System.Drawing.Size(220, 16);
            this.ultraLabel102.TabIndex = 113;
            this.ultraLabel102.Text = "Does the applicant own any 2-wheeler?";
            // 
            // ultraGroupBox16
            // 
            this.ultraGroupBox16.Controls.Add(this.uOptHasCCODBankFacility);
            this.ultraGroupBox16.Controls.Add(this.uOptPaidThrough);
            this.ultraGroupBox16.Controls.Add(this.ultraLabel93);
            this.ultraGroupBox16.Controls.Add(this.uTxtChequeNo);
            this.ultraGroupBox16.Controls.Add(this.ultraLabel94);
            this.ultraGroupBox16.Controls.Add(this.ultraLabel92);
            this.ultraGroupBox16.Controls.Add(this.uTxtSecurityDeposite);
            this.ultraGroupBox16.Controls.Add(this.uTxtCCODLimitInLakhs);
            this.ultraGroupBox16.Controls.Add(this.ultraLabel91);
            this.ultraGroupBox16.Controls.Add(this.uTxtCCODBranchNameWithAddress);
            this.ultraGroupBox16.Controls.Add(this.ultraLabel90);
            this.ultraGroupBox16.Controls.Add(this.uTxtCCODBankName);
            this.ultraGroupBox16.Controls.Add(this.ultraLabel89);
            this.ultraGroupBox16.Controls.Add(this.ultraLabel88);
            this.ultraGroupBox16.Controls.Add(this.ultraGroupBox17);
            this.ultraGroupBox16.Location = new System.Drawing.Point(8, 6);
            this.ultraGroupBox16.Name = "ultraGroupBox16";
            this.ultraGroupBox16.Size = new System.Drawing.Size(468, 436);
            this.ultraGroupBox16.TabIndex = 0;
            this.ultraGroupBox16.Text = "Banking Information";
            // 
            // uOptHasCCODBankFacility
            // 
            this.uOptHasCCODBankFacility.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptHasCCODBankFacility.Enabled = false;
            valueListItem19.DataValue = "Yes";
            valueListItem19.DisplayText = "Yes";
            valueListItem20.DataValue = "No";
            valueListItem20.DisplayText = "No";
            this.uOptHasCCODBankFacility.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem19,
            valueListItem20});
            this.uOptHasCCODBankFacility.ItemSpacingHorizontal = 10;
            this.uOptHasCCODBankFacility.Location = new System.Drawing.Point(329, 218);
            this.uOptHasCCODBankFacility.Name = "uOptHasCCODBankFacility";
            this.uOptHasCCODBankFacility.Size = new System.Drawing.Size(101, 17);
            this.uOptHasCCODBankFacility.TabIndex = 1;
            // 
            // uOptPaidThrough
            // 
            this.uOptPaidThrough.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptPaidThrough.Enabled = false;
            valueListItem21.DataValue = "Cheque";
            valueListItem21.DisplayText = "Cheque";
            valueListItem22.DataValue = "RTGS";
            valueListItem22.DisplayText = "RTGS";
            this.uOptPaidThrough.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem21,
            valueListItem22});
            this.uOptPaidThrough.ItemSpacingHorizontal = 10;
            this.uOptPaidThrough.Location = new System.Drawing.Point(110, 400);
            this.uOptPaidThrough.Name = "uOptPaidThrough";
            this.uOptPaidThrough.Size = new System.Drawing.Size(126, 17);
            this.uOptPaidThrough.TabIndex = 6;
            // 
            // ultraLabel93
            // 
            appearance71.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel93.Appearance = appearance71;
            this.ultraLabel93.AutoSize = true;
            this.ultraLabel93.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel93.Location = new System.Drawing.Point(31, 400);
            this.ultraLabel93.Name = "ultraLabel93";
            this.ultraLabel93.Size = new System.Drawing.Size(74, 16);
            this.ultraLabel93.TabIndex = 136;
            this.ultraLabel93.Text = "paid through";
            // 
            // uTxtChequeNo
            // 
            this.uTxtChequeNo.Location = new System.Drawing.Point(313, 396);
            this.uTxtChequeNo.MaxLength = 6;
            this.uTxtChequeNo.Name = "uTxtChequeNo";
            this.uTxtChequeNo.ReadOnly = true;
            this.uTxtChequeNo.Size = new System.Drawing.Size(103, 23);
            this.uTxtChequeNo.TabIndex = 7;
            // 
            // ultraLabel94
            // 
            appearance72.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel94.Appearance = appearance72;
            this.ultraLabel94.AutoSize = true;
            this.ultraLabel94.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel94.Location = new System.Drawing.Point(243, 400);
            this.ultraLabel94.Name = "ultraLabel94";
            this.ultraLabel94.Size = new System.Drawing.Size(64, 16);
            this.ultraLabel94.TabIndex = 126;
            this.ultraLabel94.Text = "Cheque No";
            // 
            // ultraLabel92
            // 
            appearance73.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel92.Appearance = appearance73;
            this.ultraLabel92.AutoSize = true;
            this.ultraLabel92.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel92.Location = new System.Drawing.Point(12, 373);
            this.ultraLabel92.Name = "ultraLabel92";
            this.ultraLabel92.Size = new System.Drawing.Size(135, 16);
            this.ultraLabel92.TabIndex = 137;
            this.ultraLabel92.Text = "Security Deposit* of Rs.";
            // 
            // uTxtSecurityDeposite
            // 
            this.uTxtSecurityDeposite.Location = new System.Drawing.Point(160, 369);
            this.uTxtSecurityDeposite.Name = "uTxtSecurityDeposite";
            this.uTxtSecurityDeposite.ReadOnly = true;
            this.uTxtSecurityDeposite.Size = new System.Drawing.Size(112, 23);
            this.uTxtSecurityDeposite.TabIndex = 5;
            // 
            // uTxtCCODLimitInLakhs
            // 
            this.uTxtCCODLimitInLakhs.Location = new System.Drawing.Point(232, 335);
            this.uTxtCCODLimitInLakhs.Name = "uTxtCCODLimitInLakhs";
            this.uTxtCCODLimitInLakhs.ReadOnly = true;
            this.uTxtCCODLimitInLakhs.Size = new System.Drawing.Size(130, 23);
            this.uTxtCCODLimitInLakhs.TabIndex = 4;
            // 
            // ultraLabel91
            // 
            appearance74.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel91.Appearance = appearance74;
            this.ultraLabel91.AutoSize = true;
            this.ultraLabel91.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel91.Location = new System.Drawing.Point(37, 339);
        }
    }
}
