using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace CMS
{
    public partial class DistributorInformationViewForm
    {

        private void InitializeComponentPart4()
        {
            Infragistics.Win.ValueListItem valueListItem1 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem2 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance36 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance37 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance38 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance39 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ugMarketExp_Band_0 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugMarketExp_Band_0_Column2 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("MarketOrRegionName");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugMarketExp_Band_0_Column3 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproxTurnover");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugMarketExp_Band_0_Column4 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("NoOfRetailers");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugMarketExp_Band_0_Column5 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("NameOfKeyRetailers");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugMarketExp_Band_0_Column = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 0);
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
            Infragistics.Win.UltraWinGrid.UltraGridBand ugWheat_Band_0 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugWheat_Band_0_Column2 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Category");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugWheat_Band_0_Column3 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("TypeName");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugWheat_Band_0_Column4 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyVariety");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugWheat_Band_0_Column5 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("CompaniesOfferingThem");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugWheat_Band_0_Column6 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproxVolume");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugWheat_Band_0_Column7 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 0);
            Infragistics.Win.Appearance appearance58 = new Infragistics.Win.Appearance();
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
            Infragistics.Win.ValueListItem valueListItem3 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem4 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem5 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem6 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance69 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance70 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance71 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance72 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance73 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance74 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance75 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ugPaddy_Band_0 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugPaddy_Band_0_Column2 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Category");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugPaddy_Band_0_Column3 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("TypeName");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugPaddy_Band_0_Column4 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyVariety");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugPaddy_Band_0_Column5 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("CompaniesOfferingThem");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugPaddy_Band_0_Column6 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproxVolume");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugPaddy_Band_0_Column7 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 0);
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
            Infragistics.Win.ValueListItem valueListItem7 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem8 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem9 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem10 = new Infragistics.Win.ValueListItem();
            this.uOptHasNonAgricultureBusiness.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            new Infragistics.Win.ValueListItem("Yes", "Yes"),
            new Infragistics.Win.ValueListItem("No", "No")});
            this.uOptHasNonAgricultureBusiness.ItemSpacingHorizontal = 10;
            this.uOptHasNonAgricultureBusiness.Location = new System.Drawing.Point(903, 312);
            this.uOptHasNonAgricultureBusiness.Name = "uOptHasNonAgricultureBusiness";
            this.uOptHasNonAgricultureBusiness.Size = new System.Drawing.Size(85, 17);
            this.uOptHasNonAgricultureBusiness.TabIndex = 61;
            // 
            // uOptHasOtherAgricultureBusiness
            // 
            this.uOptHasOtherAgricultureBusiness.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            valueListItem1.DataValue = "Yes";
            valueListItem1.DisplayText = "Yes";
            valueListItem2.DataValue = "No";
            valueListItem2.DisplayText = "No";
            this.uOptHasOtherAgricultureBusiness.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem1,
            valueListItem2});
            this.uOptHasOtherAgricultureBusiness.ItemSpacingHorizontal = 10;
            this.uOptHasOtherAgricultureBusiness.Location = new System.Drawing.Point(392, 312);
            this.uOptHasOtherAgricultureBusiness.Name = "uOptHasOtherAgricultureBusiness";
            this.uOptHasOtherAgricultureBusiness.Size = new System.Drawing.Size(91, 17);
            this.uOptHasOtherAgricultureBusiness.TabIndex = 61;
            // 
            // ultraLabel51
            // 
            appearance36.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel51.Appearance = appearance36;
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
            appearance37.Image = global::CMS.Properties.Resources.Cancel;
            this.uBtnCancelMarketExp.Appearance = appearance37;
            this.uBtnCancelMarketExp.Location = new System.Drawing.Point(102, 260);
            this.uBtnCancelMarketExp.Name = "uBtnCancelMarketExp";
            this.uBtnCancelMarketExp.Size = new System.Drawing.Size(75, 30);
            this.uBtnCancelMarketExp.TabIndex = 67;
            this.uBtnCancelMarketExp.Text = "Cancel";
            this.uBtnCancelMarketExp.Click += new System.EventHandler(this.uBtnCancelMarketExp_Click);
            // 
            // uBtnAddMarketExp
            // 
            appearance38.Image = global::CMS.Properties.Resources.Add;
            this.uBtnAddMarketExp.Appearance = appearance38;
            this.uBtnAddMarketExp.Location = new System.Drawing.Point(7, 260);
            this.uBtnAddMarketExp.Name = "uBtnAddMarketExp";
            this.uBtnAddMarketExp.Size = new System.Drawing.Size(75, 30);
            this.uBtnAddMarketExp.TabIndex = 66;
            this.uBtnAddMarketExp.Text = "Add";
            this.uBtnAddMarketExp.Click += new System.EventHandler(this.uBtnAddMarketExp_Click);
            // 
            // ugMarketExp
            // 
            appearance39.BackColor = System.Drawing.SystemColors.Window;
            appearance39.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugMarketExp.DisplayLayout.Appearance = appearance39;
            ugMarketExp_Band_0_Column2.Header.Caption = "Market/Region Name";
            ugMarketExp_Band_0_Column2.Header.VisiblePosition = 0;
            ugMarketExp_Band_0_Column3.Header.Caption = "Approx. Turnover";
            ugMarketExp_Band_0_Column3.Header.VisiblePosition = 1;
            ugMarketExp_Band_0_Column4.Header.Caption = "No of Retailers";
            ugMarketExp_Band_0_Column4.Header.VisiblePosition = 2;
            ugMarketExp_Band_0_Column5.Header.Caption = "Name of Key Retailers";
            ugMarketExp_Band_0_Column5.Header.VisiblePosition = 3;
            ugMarketExp_Band_0_Column.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always;
            ugMarketExp_Band_0_Column.Header.Caption = "";
            ugMarketExp_Band_0_Column.Header.VisiblePosition = 4;
            ugMarketExp_Band_0_Column.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownList;
            ugMarketExp_Band_0.Columns.AddRange(new object[] {
            ugMarketExp_Band_0_Column2,
            ugMarketExp_Band_0_Column3,
            ugMarketExp_Band_0_Column4,
            ugMarketExp_Band_0_Column5,
            ugMarketExp_Band_0_Column});
            this.ugMarketExp.DisplayLayout.BandsSerializer.Add(ugMarketExp_Band_0);
            this.ugMarketExp.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugMarketExp.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False;
            appearance40.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance40.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance40.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance40.BorderColor = System.Drawing.SystemColors.Window;
            this.ugMarketExp.DisplayLayout.GroupByBox.Appearance = appearance40;
            appearance41.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugMarketExp.DisplayLayout.GroupByBox.BandLabelAppearance = appearance41;
            this.ugMarketExp.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugMarketExp.DisplayLayout.GroupByBox.Hidden = true;
            appearance42.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance42.BackColor2 = System.Drawing.SystemColors.Control;
            appearance42.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance42.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugMarketExp.DisplayLayout.GroupByBox.PromptAppearance = appearance42;
            this.ugMarketExp.DisplayLayout.MaxColScrollRegions = 1;
            this.ugMarketExp.DisplayLayout.MaxRowScrollRegions = 1;
            appearance43.BackColor = System.Drawing.SystemColors.Window;
            appearance43.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugMarketExp.DisplayLayout.Override.ActiveCellAppearance = appearance43;
            appearance44.BackColor = System.Drawing.SystemColors.Highlight;
            appearance44.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugMarketExp.DisplayLayout.Override.ActiveRowAppearance = appearance44;
            this.ugMarketExp.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugMarketExp.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Solid;
            appearance45.BackColor = System.Drawing.SystemColors.Window;
            this.ugMarketExp.DisplayLayout.Override.CardAreaAppearance = appearance45;
            appearance46.BorderColor = System.Drawing.Color.Silver;
            appearance46.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugMarketExp.DisplayLayout.Override.CellAppearance = appearance46;
            this.ugMarketExp.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugMarketExp.DisplayLayout.Override.CellPadding = 0;
            appearance47.BackColor = System.Drawing.SystemColors.Control;
            appearance47.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance47.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance47.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance47.BorderColor = System.Drawing.SystemColors.Window;
            this.ugMarketExp.DisplayLayout.Override.GroupByRowAppearance = appearance47;
            appearance48.TextHAlignAsString = "Left";
            this.ugMarketExp.DisplayLayout.Override.HeaderAppearance = appearance48;
            this.ugMarketExp.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugMarketExp.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance49.BackColor = System.Drawing.SystemColors.Window;
            appearance49.BorderColor = System.Drawing.Color.Silver;
            this.ugMarketExp.DisplayLayout.Override.RowAppearance = appearance49;
            this.ugMarketExp.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance50.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugMarketExp.DisplayLayout.Override.TemplateAddRowAppearance = appearance50;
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
            appearance51.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel47.Appearance = appearance51;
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
            appearance52.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel48.Appearance = appearance52;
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
            appearance53.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel49.Appearance = appearance53;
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
            appearance54.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel50.Appearance = appearance54;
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
            appearance55.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel57.Appearance = appearance55;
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
            appearance56.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel52.Appearance = appearance56;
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
            appearance57.BackColor = System.Drawing.SystemColors.Window;
            appearance57.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugWheat.DisplayLayout.Appearance = appearance57;
            ugWheat_Band_0_Column2.Header.VisiblePosition = 0;
            ugWheat_Band_0_Column2.Hidden = true;
            ugWheat_Band_0_Column3.Header.Caption = "Type";
            ugWheat_Band_0_Column3.Header.VisiblePosition = 1;
            ugWheat_Band_0_Column4.Header.Caption = "Key Variety";
            ugWheat_Band_0_Column4.Header.VisiblePosition = 2;
            ugWheat_Band_0_Column5.Header.Caption = "Companies Offering Them";
            ugWheat_Band_0_Column5.Header.VisiblePosition = 3;
            ugWheat_Band_0_Column6.Header.Caption = "Approx. Volume";
            ugWheat_Band_0_Column6.Header.VisiblePosition = 4;
            ugWheat_Band_0_Column7.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always;
            ugWheat_Band_0_Column7.Header.Caption = "";
            ugWheat_Band_0_Column7.Header.VisiblePosition = 5;
            ugWheat_Band_0_Column7.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownList;
            ugWheat_Band_0.Columns.AddRange(new object[] {
            ugWheat_Band_0_Column2,
            ugWheat_Band_0_Column3,
            ugWheat_Band_0_Column4,
            ugWheat_Band_0_Column5,
            ugWheat_Band_0_Column6,
            ugWheat_Band_0_Column7});
            this.ugWheat.DisplayLayout.BandsSerializer.Add(ugWheat_Band_0);
            this.ugWheat.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance58.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance58.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance58.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance58.BorderColor = System.Drawing.SystemColors.Window;
            this.ugWheat.DisplayLayout.GroupByBox.Appearance = appearance58;
            appearance59.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugWheat.DisplayLayout.GroupByBox.BandLabelAppearance = appearance59;
            this.ugWheat.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugWheat.DisplayLayout.GroupByBox.Hidden = true;
            appearance60.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance60.BackColor2 = System.Drawing.SystemColors.Control;
            appearance60.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance60.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugWheat.DisplayLayout.GroupByBox.PromptAppearance = appearance60;
            this.ugWheat.DisplayLayout.MaxColScrollRegions = 1;
            this.ugWheat.DisplayLayout.MaxRowScrollRegions = 1;
            appearance61.BackColor = System.Drawing.SystemColors.Window;
            appearance61.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugWheat.DisplayLayout.Override.ActiveCellAppearance = appearance61;
            appearance62.BackColor = System.Drawing.SystemColors.Highlight;
            appearance62.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugWheat.DisplayLayout.Override.ActiveRowAppearance = appearance62;
            this.ugWheat.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugWheat.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Solid;
            appearance63.BackColor = System.Drawing.SystemColors.Window;
            this.ugWheat.DisplayLayout.Override.CardAreaAppearance = appearance63;
            appearance64.BorderColor = System.Drawing.Color.Silver;
            appearance64.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugWheat.DisplayLayout.Override.CellAppearance = appearance64;
            this.ugWheat.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugWheat.DisplayLayout.Override.CellPadding = 0;
            appearance65.BackColor = System.Drawing.SystemColors.Control;
            appearance65.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance65.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance65.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance65.BorderColor = System.Drawing.SystemColors.Window;
            this.ugWheat.DisplayLayout.Override.GroupByRowAppearance = appearance65;
            appearance66.TextHAlignAsString = "Left";
            this.ugWheat.DisplayLayout.Override.HeaderAppearance = appearance66;
            this.ugWheat.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugWheat.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance67.BackColor = System.Drawing.SystemColors.Window;
            appearance67.BorderColor = System.Drawing.Color.Silver;
            this.ugWheat.DisplayLayout.Override.RowAppearance = appearance67;
            this.ugWheat.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance68.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugWheat.DisplayLayout.Override.TemplateAddRowAppearance = appearance68;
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
            this.uCmbTypeWheat.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList;
            valueListItem3.DataValue = "0";
            valueListItem3.DisplayText = "--Please Select--";
            valueListItem4.DataValue = "OP";
            valueListItem4.DisplayText = "OP";
            valueListItem5.DataValue = "Improved";
            valueListItem5.DisplayText = "Improved";
            valueListItem6.DataValue = "Hybrid";
            valueListItem6.DisplayText = "Hybrid";
            this.uCmbTypeWheat.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem3,
            valueListItem4,
            valueListItem5,
            valueListItem6});
            this.uCmbTypeWheat.Location = new System.Drawing.Point(159, 10);
            this.uCmbTypeWheat.Name = "uCmbTypeWheat";
            this.uCmbTypeWheat.Size = new System.Drawing.Size(136, 23);
            this.uCmbTypeWheat.TabIndex = 64;
            // 
            // uBtnCancelWheat
            // 
            appearance69.Image = global::CMS.Properties.Resources.Cancel;
            this.uBtnCancelWheat.Appearance = appearance69;
            this.uBtnCancelWheat.Location = new System.Drawing.Point(220, 136);
            this.uBtnCancelWheat.Name = "uBtnCancelWheat";
            this.uBtnCancelWheat.Size = new System.Drawing.Size(75, 30);
            this.uBtnCancelWheat.TabIndex = 62;
            this.uBtnCancelWheat.Text = "Cancel";
            this.uBtnCancelWheat.Click += new System.EventHandler(this.uBtnCancelWheat_Click);
            // 
            // uBtnAddWheat
            // 
            appearance70.Image = global::CMS.Properties.Resources.Add;
            this.uBtnAddWheat.Appearance = appearance70;
            this.uBtnAddWheat.Location = new System.Drawing.Point(139, 136);
            this.uBtnAddWheat.Name = "uBtnAddWheat";
            this.uBtnAddWheat.Size = new System.Drawing.Size(75, 30);
            this.uBtnAddWheat.TabIndex = 61;
            this.uBtnAddWheat.Text = "Add";
            this.uBtnAddWheat.Click += new System.EventHandler(this.uBtnAddWheat_Click);
            // 
            // ultraLabel28
            // 
            appearance71.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel28.Appearance = appearance71;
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
            appearance72.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel29.Appearance = appearance72;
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
            appearance73.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel30.Appearance = appearance73;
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
            appearance74.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel31.Appearance = appearance74;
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
            appearance75.BackColor = System.Drawing.SystemColors.Window;
            appearance75.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugPaddy.DisplayLayout.Appearance = appearance75;
            ugPaddy_Band_0_Column2.Header.VisiblePosition = 0;
            ugPaddy_Band_0_Column2.Hidden = true;
            ugPaddy_Band_0_Column3.Header.Caption = "Type";
            ugPaddy_Band_0_Column3.Header.VisiblePosition = 1;
            ugPaddy_Band_0_Column4.Header.Caption = "Key Variety";
            ugPaddy_Band_0_Column4.Header.VisiblePosition = 2;
            ugPaddy_Band_0_Column5.Header.Caption = "Companies Offering Them";
            ugPaddy_Band_0_Column5.Header.VisiblePosition = 3;
            ugPaddy_Band_0_Column6.Header.Caption = "Approx. Volume";
            ugPaddy_Band_0_Column6.Header.VisiblePosition = 4;
            ugPaddy_Band_0_Column7.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always;
            ugPaddy_Band_0_Column7.Header.Caption = "";
            ugPaddy_Band_0_Column7.Header.VisiblePosition = 5;
            ugPaddy_Band_0_Column7.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownList;
            ugPaddy_Band_0.Columns.AddRange(new object[] {
            ugPaddy_Band_0_Column2,
            ugPaddy_Band_0_Column3,
            ugPaddy_Band_0_Column4,
            ugPaddy_Band_0_Column5,
            ugPaddy_Band_0_Column6,
            ugPaddy_Band_0_Column7});
            this.ugPaddy.DisplayLayout.BandsSerializer.Add(ugPaddy_Band_0);
            this.ugPaddy.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance76.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance76.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance76.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance76.BorderColor = System.Drawing.SystemColors.Window;
            this.ugPaddy.DisplayLayout.GroupByBox.Appearance = appearance76;
            appearance77.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugPaddy.DisplayLayout.GroupByBox.BandLabelAppearance = appearance77;
            this.ugPaddy.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugPaddy.DisplayLayout.GroupByBox.Hidden = true;
            appearance78.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance78.BackColor2 = System.Drawing.SystemColors.Control;
            appearance78.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance78.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugPaddy.DisplayLayout.GroupByBox.PromptAppearance = appearance78;
            this.ugPaddy.DisplayLayout.MaxColScrollRegions = 1;
            this.ugPaddy.DisplayLayout.MaxRowScrollRegions = 1;
            appearance79.BackColor = System.Drawing.SystemColors.Window;
            appearance79.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugPaddy.DisplayLayout.Override.ActiveCellAppearance = appearance79;
            appearance80.BackColor = System.Drawing.SystemColors.Highlight;
            appearance80.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugPaddy.DisplayLayout.Override.ActiveRowAppearance = appearance80;
            this.ugPaddy.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugPaddy.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Solid;
            appearance81.BackColor = System.Drawing.SystemColors.Window;
            this.ugPaddy.DisplayLayout.Override.CardAreaAppearance = appearance81;
            appearance82.BorderColor = System.Drawing.Color.Silver;
            appearance82.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugPaddy.DisplayLayout.Override.CellAppearance = appearance82;
            this.ugPaddy.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugPaddy.DisplayLayout.Override.CellPadding = 0;
            appearance83.BackColor = System.Drawing.SystemColors.Control;
            appearance83.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance83.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance83.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance83.BorderColor = System.Drawing.SystemColors.Window;
            this.ugPaddy.DisplayLayout.Override.GroupByRowAppearance = appearance83;
            appearance84.TextHAlignAsString = "Left";
            this.ugPaddy.DisplayLayout.Override.HeaderAppearance = appearance84;
            this.ugPaddy.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugPaddy.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance85.BackColor = System.Drawing.SystemColors.Window;
            appearance85.BorderColor = System.Drawing.Color.Silver;
            this.ugPaddy.DisplayLayout.Override.RowAppearance = appearance85;
            this.ugPaddy.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance86.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugPaddy.DisplayLayout.Override.TemplateAddRowAppearance = appearance86;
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
            this.uCmbTypePaddy.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList;
            valueListItem7.CheckState = System.Windows.Forms.CheckState.Indeterminate;
            valueListItem7.DataValue = "0";
            valueListItem7.DisplayText = "--Please Select--";
            valueListItem8.DataValue = "OP";
            valueListItem8.DisplayText = "OP";
            valueListItem9.DataValue = "Improved";
            valueListItem9.DisplayText = "Improved";
            valueListItem10.DataValue = "Hybrid";
            valueListItem10.DisplayText = "Hybrid";
            this.uCmbTypePaddy.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem7,
            valueListItem8,
            valueListItem9,
            valueListItem10});
            this.uCmbTypePaddy.Location = new System.Drawing.Point(159, 24);
            this.uCmbTypePaddy.Name = "uCmbTypePaddy";
            this.uCmbTypePaddy.Size = new System.Drawing.Size(136, 23);
            this.uCmbTypePaddy.TabIndex = 64;
        }
    }
}
