/*
 * Lays out question labels and two tab pages holding grids of products sold and crops cultivated
 * in an area.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using SELRADEX.Utils;
using Infragistics.Win.UltraWinGrid;
using System.Data.SqlClient;
using Utilities;
using SELRADEX.ServerData;

namespace CMS
{
    public partial class BrandDistributorInformationViewForm : BaseForm
    {
        /// <summary>
        /// Each of the four product grids gets its own five-column band with the Category column
        /// hidden, while the crop grid shows all four of its columns.
        /// </summary>
        private void InitializeComponentPart4()
        {
            Infragistics.Win.Appearance appearance1 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance2 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance130 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand3 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn13 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Category");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn14 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Molecules");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn15 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Crops");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn16 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyBrands");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn17 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproximateVolumeInMT");
            Infragistics.Win.Appearance appearance131 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance132 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance133 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance134 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance135 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance136 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance137 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance138 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance139 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance140 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance141 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance143 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand4 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn18 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Category");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn19 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Molecules");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn20 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Crops");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn21 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyBrands");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn22 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproximateVolumeInMT");
            Infragistics.Win.Appearance appearance144 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance145 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance146 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance147 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance148 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance149 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance150 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance151 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance152 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance153 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance154 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance156 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand5 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn23 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Category");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn24 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Molecules");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn25 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Crops");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn26 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyBrands");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn27 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproximateVolumeInMT");
            Infragistics.Win.Appearance appearance157 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance158 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance159 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance160 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance161 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance162 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance163 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance164 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance165 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance166 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance167 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance169 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand6 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn28 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Category");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn29 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Molecules");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn30 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Crops");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn31 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyBrands");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn32 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproximateVolumeInMT");
            Infragistics.Win.Appearance appearance170 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance171 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance172 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance173 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance174 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance175 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance176 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance177 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance178 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance179 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance180 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance13 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand7 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn33 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("TypeName");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn34 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Crop");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn35 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproxArea");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn36 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproximateVolumeInMT");
            Infragistics.Win.Appearance appearance4 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance10 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance5 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance7 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance8 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance9 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance6 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance11 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance14 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance3 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance12 = new Infragistics.Win.Appearance();
            this.ultraLabel51.Location = new System.Drawing.Point(561, 36);
            this.ultraLabel51.Name = "ultraLabel51";
            this.ultraLabel51.Size = new System.Drawing.Size(358, 16);
            this.ultraLabel51.TabIndex = 72;
            this.ultraLabel51.Text = "Are you involved in any other businesses related to agriculture*?";
            appearance1.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel57.Appearance = appearance1;
            this.ultraLabel57.AutoSize = true;
            this.ultraLabel57.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel57.Location = new System.Drawing.Point(562, 239);
            this.ultraLabel57.Name = "ultraLabel57";
            this.ultraLabel57.Size = new System.Drawing.Size(339, 16);
            this.ultraLabel57.TabIndex = 73;
            this.ultraLabel57.Text = "If yes, please share broad overview of the nature of business";
            appearance2.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel52.Appearance = appearance2;
            this.ultraLabel52.AutoSize = true;
            this.ultraLabel52.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel52.Location = new System.Drawing.Point(561, 80);
            this.ultraLabel52.Name = "ultraLabel52";
            this.ultraLabel52.Size = new System.Drawing.Size(223, 16);
            this.ultraLabel52.TabIndex = 74;
            this.ultraLabel52.Text = "If yes, please share if you are dealing in";

            // 
            // uTabPageCtrlCompanyInfo4
            // 
            this.uTabPageCtrlCompanyInfo4.Controls.Add(this.ultraGroupBox14);
            this.uTabPageCtrlCompanyInfo4.Controls.Add(this.ultraGroupBox13);
            this.uTabPageCtrlCompanyInfo4.Controls.Add(this.ultraGroupBox12);
            this.uTabPageCtrlCompanyInfo4.Controls.Add(this.ultraGroupBox11);
            this.uTabPageCtrlCompanyInfo4.Controls.Add(this.uTxtAreaOfOperation);
            this.uTabPageCtrlCompanyInfo4.Controls.Add(this.ultraLabel58);
            this.uTabPageCtrlCompanyInfo4.Location = new System.Drawing.Point(-10000, -10000);
            this.uTabPageCtrlCompanyInfo4.Name = "uTabPageCtrlCompanyInfo4";
            this.uTabPageCtrlCompanyInfo4.Size = new System.Drawing.Size(992, 448);

            // 
            // ultraGroupBox14
            // 
            this.ultraGroupBox14.Controls.Add(this.ugMicronutrientsSold);
            this.ultraGroupBox14.Location = new System.Drawing.Point(18, 43);
            this.ultraGroupBox14.Name = "ultraGroupBox14";
            this.ultraGroupBox14.Size = new System.Drawing.Size(470, 186);
            this.ultraGroupBox14.TabIndex = 69;
            this.ultraGroupBox14.Text = "Which are the key Micronutrients/Crop supplements sold in this area?";
            // 
            // ugMicronutrientsSold
            // 
            appearance130.BackColor = System.Drawing.SystemColors.Window;
            appearance130.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugMicronutrientsSold.DisplayLayout.Appearance = appearance130;
            ultraGridColumn13.Header.VisiblePosition = 0;
            ultraGridColumn13.Hidden = true;
            ultraGridColumn14.Header.VisiblePosition = 1;
            ultraGridColumn15.Header.VisiblePosition = 2;
            ultraGridColumn16.Header.Caption = "Key Brands";
            ultraGridColumn16.Header.VisiblePosition = 3;
            ultraGridColumn17.Header.Caption = "Approx. Volume";
            ultraGridColumn17.Header.VisiblePosition = 4;
            ultraGridBand3.Columns.AddRange(new object[] {
            ultraGridColumn13,
            ultraGridColumn14,
            ultraGridColumn15,
            ultraGridColumn16,
            ultraGridColumn17});
            this.ugMicronutrientsSold.DisplayLayout.BandsSerializer.Add(ultraGridBand3);
            this.ugMicronutrientsSold.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugMicronutrientsSold.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False;
            appearance131.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance131.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance131.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance131.BorderColor = System.Drawing.SystemColors.Window;
            this.ugMicronutrientsSold.DisplayLayout.GroupByBox.Appearance = appearance131;
            appearance132.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugMicronutrientsSold.DisplayLayout.GroupByBox.BandLabelAppearance = appearance132;
            this.ugMicronutrientsSold.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugMicronutrientsSold.DisplayLayout.GroupByBox.Hidden = true;
            appearance133.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance133.BackColor2 = System.Drawing.SystemColors.Control;
            appearance133.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance133.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugMicronutrientsSold.DisplayLayout.GroupByBox.PromptAppearance = appearance133;
            this.ugMicronutrientsSold.DisplayLayout.MaxColScrollRegions = 1;
            this.ugMicronutrientsSold.DisplayLayout.MaxRowScrollRegions = 1;
            appearance134.BackColor = System.Drawing.SystemColors.Window;
            appearance134.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugMicronutrientsSold.DisplayLayout.Override.ActiveCellAppearance = appearance134;
            appearance135.BackColor = System.Drawing.SystemColors.Highlight;
            appearance135.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugMicronutrientsSold.DisplayLayout.Override.ActiveRowAppearance = appearance135;
            this.ugMicronutrientsSold.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugMicronutrientsSold.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance136.BackColor = System.Drawing.SystemColors.Window;
            this.ugMicronutrientsSold.DisplayLayout.Override.CardAreaAppearance = appearance136;
            appearance137.BorderColor = System.Drawing.Color.Silver;
            appearance137.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugMicronutrientsSold.DisplayLayout.Override.CellAppearance = appearance137;
            this.ugMicronutrientsSold.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugMicronutrientsSold.DisplayLayout.Override.CellPadding = 0;
            appearance138.BackColor = System.Drawing.SystemColors.Control;
            appearance138.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance138.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance138.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance138.BorderColor = System.Drawing.SystemColors.Window;
            this.ugMicronutrientsSold.DisplayLayout.Override.GroupByRowAppearance = appearance138;
            appearance139.TextHAlignAsString = "Left";
            this.ugMicronutrientsSold.DisplayLayout.Override.HeaderAppearance = appearance139;
            this.ugMicronutrientsSold.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugMicronutrientsSold.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance140.BackColor = System.Drawing.SystemColors.Window;
            appearance140.BorderColor = System.Drawing.Color.Silver;
            this.ugMicronutrientsSold.DisplayLayout.Override.RowAppearance = appearance140;
            this.ugMicronutrientsSold.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance141.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugMicronutrientsSold.DisplayLayout.Override.TemplateAddRowAppearance = appearance141;
            this.ugMicronutrientsSold.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.ugMicronutrientsSold.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.ugMicronutrientsSold.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
            this.ugMicronutrientsSold.Location = new System.Drawing.Point(6, 21);
            this.ugMicronutrientsSold.Name = "ugMicronutrientsSold";
            this.ugMicronutrientsSold.Size = new System.Drawing.Size(458, 153);
            this.ugMicronutrientsSold.TabIndex = 6;
            this.ugMicronutrientsSold.Text = "Micronutrients";
            // 
            // ultraGroupBox13
            // 
            this.ultraGroupBox13.Controls.Add(this.ugPesticidesSold);
            this.ultraGroupBox13.Location = new System.Drawing.Point(505, 235);
            this.ultraGroupBox13.Name = "ultraGroupBox13";
            this.ultraGroupBox13.Size = new System.Drawing.Size(470, 186);
            this.ultraGroupBox13.TabIndex = 68;
            this.ultraGroupBox13.Text = "Which are the key Pesticides sold in this area?";
            // 
            // ugPesticidesSold
            // 
            appearance143.BackColor = System.Drawing.SystemColors.Window;
            appearance143.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugPesticidesSold.DisplayLayout.Appearance = appearance143;
            ultraGridColumn18.Header.VisiblePosition = 0;
            ultraGridColumn18.Hidden = true;
            ultraGridColumn19.Header.VisiblePosition = 1;
            ultraGridColumn20.Header.VisiblePosition = 2;
            ultraGridColumn21.Header.Caption = "Key Brands";
            ultraGridColumn21.Header.VisiblePosition = 3;
            ultraGridColumn22.Header.Caption = "Approx. Volume";
            ultraGridColumn22.Header.VisiblePosition = 4;
            ultraGridBand4.Columns.AddRange(new object[] {
            ultraGridColumn18,
            ultraGridColumn19,
            ultraGridColumn20,
            ultraGridColumn21,
            ultraGridColumn22});
            this.ugPesticidesSold.DisplayLayout.BandsSerializer.Add(ultraGridBand4);
            this.ugPesticidesSold.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugPesticidesSold.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False;
            appearance144.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance144.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance144.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance144.BorderColor = System.Drawing.SystemColors.Window;
            this.ugPesticidesSold.DisplayLayout.GroupByBox.Appearance = appearance144;
            appearance145.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugPesticidesSold.DisplayLayout.GroupByBox.BandLabelAppearance = appearance145;
            this.ugPesticidesSold.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugPesticidesSold.DisplayLayout.GroupByBox.Hidden = true;
            appearance146.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance146.BackColor2 = System.Drawing.SystemColors.Control;
            appearance146.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance146.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugPesticidesSold.DisplayLayout.GroupByBox.PromptAppearance = appearance146;
            this.ugPesticidesSold.DisplayLayout.MaxColScrollRegions = 1;
            this.ugPesticidesSold.DisplayLayout.MaxRowScrollRegions = 1;
            appearance147.BackColor = System.Drawing.SystemColors.Window;
            appearance147.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugPesticidesSold.DisplayLayout.Override.ActiveCellAppearance = appearance147;
            appearance148.BackColor = System.Drawing.SystemColors.Highlight;
            appearance148.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugPesticidesSold.DisplayLayout.Override.ActiveRowAppearance = appearance148;
            this.ugPesticidesSold.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugPesticidesSold.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance149.BackColor = System.Drawing.SystemColors.Window;
            this.ugPesticidesSold.DisplayLayout.Override.CardAreaAppearance = appearance149;
            appearance150.BorderColor = System.Drawing.Color.Silver;
            appearance150.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugPesticidesSold.DisplayLayout.Override.CellAppearance = appearance150;
            this.ugPesticidesSold.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugPesticidesSold.DisplayLayout.Override.CellPadding = 0;
            appearance151.BackColor = System.Drawing.SystemColors.Control;
            appearance151.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance151.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance151.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance151.BorderColor = System.Drawing.SystemColors.Window;
            this.ugPesticidesSold.DisplayLayout.Override.GroupByRowAppearance = appearance151;
            appearance152.TextHAlignAsString = "Left";
            this.ugPesticidesSold.DisplayLayout.Override.HeaderAppearance = appearance152;
            this.ugPesticidesSold.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugPesticidesSold.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance153.BackColor = System.Drawing.SystemColors.Window;
            appearance153.BorderColor = System.Drawing.Color.Silver;
            this.ugPesticidesSold.DisplayLayout.Override.RowAppearance = appearance153;
            this.ugPesticidesSold.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance154.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugPesticidesSold.DisplayLayout.Override.TemplateAddRowAppearance = appearance154;
            this.ugPesticidesSold.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.ugPesticidesSold.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.ugPesticidesSold.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
            this.ugPesticidesSold.Location = new System.Drawing.Point(6, 21);
            this.ugPesticidesSold.Name = "ugPesticidesSold";
            this.ugPesticidesSold.Size = new System.Drawing.Size(458, 153);
            this.ugPesticidesSold.TabIndex = 6;
            this.ugPesticidesSold.Text = "Pesticides";
            // 
            // ultraGroupBox12
            // 
            this.ultraGroupBox12.Controls.Add(this.ugFungicidesSold);
            this.ultraGroupBox12.Location = new System.Drawing.Point(505, 43);
            this.ultraGroupBox12.Name = "ultraGroupBox12";
            this.ultraGroupBox12.Size = new System.Drawing.Size(470, 186);
            this.ultraGroupBox12.TabIndex = 67;
            this.ultraGroupBox12.Text = "Which are the key Fungicides sold in this area?";
            // 
            // ugFungicidesSold
            // 
            appearance156.BackColor = System.Drawing.SystemColors.Window;
            appearance156.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugFungicidesSold.DisplayLayout.Appearance = appearance156;
            ultraGridColumn23.Header.VisiblePosition = 0;
            ultraGridColumn23.Hidden = true;
            ultraGridColumn24.Header.VisiblePosition = 1;
            ultraGridColumn25.Header.VisiblePosition = 2;
            ultraGridColumn26.Header.Caption = "Key Brands";
            ultraGridColumn26.Header.VisiblePosition = 3;
            ultraGridColumn27.Header.Caption = "Approx. Volume";
            ultraGridColumn27.Header.VisiblePosition = 4;
            ultraGridBand5.Columns.AddRange(new object[] {
            ultraGridColumn23,
            ultraGridColumn24,
            ultraGridColumn25,
            ultraGridColumn26,
            ultraGridColumn27});
            this.ugFungicidesSold.DisplayLayout.BandsSerializer.Add(ultraGridBand5);
            this.ugFungicidesSold.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugFungicidesSold.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False;
            appearance157.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance157.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance157.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance157.BorderColor = System.Drawing.SystemColors.Window;
            this.ugFungicidesSold.DisplayLayout.GroupByBox.Appearance = appearance157;
            appearance158.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugFungicidesSold.DisplayLayout.GroupByBox.BandLabelAppearance = appearance158;
            this.ugFungicidesSold.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugFungicidesSold.DisplayLayout.GroupByBox.Hidden = true;
            appearance159.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance159.BackColor2 = System.Drawing.SystemColors.Control;
            appearance159.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance159.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugFungicidesSold.DisplayLayout.GroupByBox.PromptAppearance = appearance159;
            this.ugFungicidesSold.DisplayLayout.MaxColScrollRegions = 1;
            this.ugFungicidesSold.DisplayLayout.MaxRowScrollRegions = 1;
            appearance160.BackColor = System.Drawing.SystemColors.Window;
            appearance160.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugFungicidesSold.DisplayLayout.Override.ActiveCellAppearance = appearance160;
            appearance161.BackColor = System.Drawing.SystemColors.Highlight;
            appearance161.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugFungicidesSold.DisplayLayout.Override.ActiveRowAppearance = appearance161;
            this.ugFungicidesSold.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugFungicidesSold.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance162.BackColor = System.Drawing.SystemColors.Window;
            this.ugFungicidesSold.DisplayLayout.Override.CardAreaAppearance = appearance162;
            appearance163.BorderColor = System.Drawing.Color.Silver;
            appearance163.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugFungicidesSold.DisplayLayout.Override.CellAppearance = appearance163;
            this.ugFungicidesSold.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugFungicidesSold.DisplayLayout.Override.CellPadding = 0;
            appearance164.BackColor = System.Drawing.SystemColors.Control;
            appearance164.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance164.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance164.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance164.BorderColor = System.Drawing.SystemColors.Window;
            this.ugFungicidesSold.DisplayLayout.Override.GroupByRowAppearance = appearance164;
            appearance165.TextHAlignAsString = "Left";
            this.ugFungicidesSold.DisplayLayout.Override.HeaderAppearance = appearance165;
            this.ugFungicidesSold.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugFungicidesSold.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance166.BackColor = System.Drawing.SystemColors.Window;
            appearance166.BorderColor = System.Drawing.Color.Silver;
            this.ugFungicidesSold.DisplayLayout.Override.RowAppearance = appearance166;
            this.ugFungicidesSold.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance167.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugFungicidesSold.DisplayLayout.Override.TemplateAddRowAppearance = appearance167;
            this.ugFungicidesSold.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.ugFungicidesSold.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.ugFungicidesSold.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
            this.ugFungicidesSold.Location = new System.Drawing.Point(6, 21);
            this.ugFungicidesSold.Name = "ugFungicidesSold";
            this.ugFungicidesSold.Size = new System.Drawing.Size(458, 153);
            this.ugFungicidesSold.TabIndex = 6;
            this.ugFungicidesSold.Text = "Fungicides";
            // 
            // ultraGroupBox11
            // 
            this.ultraGroupBox11.Controls.Add(this.ugHerbicidesSold);
            this.ultraGroupBox11.Location = new System.Drawing.Point(18, 234);
            this.ultraGroupBox11.Name = "ultraGroupBox11";
            this.ultraGroupBox11.Size = new System.Drawing.Size(470, 186);
            this.ultraGroupBox11.TabIndex = 2;
            this.ultraGroupBox11.Text = "Which are the key Herbicides sold in this area?";
            // 
            // ugHerbicidesSold
            // 
            appearance169.BackColor = System.Drawing.SystemColors.Window;
            appearance169.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugHerbicidesSold.DisplayLayout.Appearance = appearance169;
            ultraGridColumn28.Header.VisiblePosition = 0;
            ultraGridColumn28.Hidden = true;
            ultraGridColumn29.Header.VisiblePosition = 1;
            ultraGridColumn30.Header.VisiblePosition = 2;
            ultraGridColumn31.Header.Caption = "Key Brands";
            ultraGridColumn31.Header.VisiblePosition = 3;
            ultraGridColumn32.Header.Caption = "Approx. Volume";
            ultraGridColumn32.Header.VisiblePosition = 4;
            ultraGridBand6.Columns.AddRange(new object[] {
            ultraGridColumn28,
            ultraGridColumn29,
            ultraGridColumn30,
            ultraGridColumn31,
            ultraGridColumn32});
            this.ugHerbicidesSold.DisplayLayout.BandsSerializer.Add(ultraGridBand6);
            this.ugHerbicidesSold.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugHerbicidesSold.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False;
            appearance170.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance170.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance170.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance170.BorderColor = System.Drawing.SystemColors.Window;
            this.ugHerbicidesSold.DisplayLayout.GroupByBox.Appearance = appearance170;
            appearance171.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugHerbicidesSold.DisplayLayout.GroupByBox.BandLabelAppearance = appearance171;
            this.ugHerbicidesSold.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugHerbicidesSold.DisplayLayout.GroupByBox.Hidden = true;
            appearance172.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance172.BackColor2 = System.Drawing.SystemColors.Control;
            appearance172.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance172.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugHerbicidesSold.DisplayLayout.GroupByBox.PromptAppearance = appearance172;
            this.ugHerbicidesSold.DisplayLayout.MaxColScrollRegions = 1;
            this.ugHerbicidesSold.DisplayLayout.MaxRowScrollRegions = 1;
            appearance173.BackColor = System.Drawing.SystemColors.Window;
            appearance173.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugHerbicidesSold.DisplayLayout.Override.ActiveCellAppearance = appearance173;
            appearance174.BackColor = System.Drawing.SystemColors.Highlight;
            appearance174.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugHerbicidesSold.DisplayLayout.Override.ActiveRowAppearance = appearance174;
            this.ugHerbicidesSold.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugHerbicidesSold.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance175.BackColor = System.Drawing.SystemColors.Window;
            this.ugHerbicidesSold.DisplayLayout.Override.CardAreaAppearance = appearance175;
            appearance176.BorderColor = System.Drawing.Color.Silver;
            appearance176.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugHerbicidesSold.DisplayLayout.Override.CellAppearance = appearance176;
            this.ugHerbicidesSold.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugHerbicidesSold.DisplayLayout.Override.CellPadding = 0;
            appearance177.BackColor = System.Drawing.SystemColors.Control;
            appearance177.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance177.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance177.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance177.BorderColor = System.Drawing.SystemColors.Window;
            this.ugHerbicidesSold.DisplayLayout.Override.GroupByRowAppearance = appearance177;
            appearance178.TextHAlignAsString = "Left";
            this.ugHerbicidesSold.DisplayLayout.Override.HeaderAppearance = appearance178;
            this.ugHerbicidesSold.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugHerbicidesSold.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance179.BackColor = System.Drawing.SystemColors.Window;
            appearance179.BorderColor = System.Drawing.Color.Silver;
            this.ugHerbicidesSold.DisplayLayout.Override.RowAppearance = appearance179;
            this.ugHerbicidesSold.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance180.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugHerbicidesSold.DisplayLayout.Override.TemplateAddRowAppearance = appearance180;
            this.ugHerbicidesSold.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.ugHerbicidesSold.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.ugHerbicidesSold.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
            this.ugHerbicidesSold.Location = new System.Drawing.Point(6, 21);
            this.ugHerbicidesSold.Name = "ugHerbicidesSold";
            this.ugHerbicidesSold.Size = new System.Drawing.Size(456, 153);
            this.ugHerbicidesSold.TabIndex = 6;
            this.ugHerbicidesSold.Text = "Herbicides";
            // 
            // uTxtAreaOfOperation
            // 
            this.uTxtAreaOfOperation.Location = new System.Drawing.Point(407, 14);
            this.uTxtAreaOfOperation.Name = "uTxtAreaOfOperation";
            this.uTxtAreaOfOperation.ReadOnly = true;
            this.uTxtAreaOfOperation.Size = new System.Drawing.Size(344, 23);
            this.uTxtAreaOfOperation.TabIndex = 0;
            // 
            // ultraLabel58
            // 
            this.ultraLabel58.AutoSize = true;
            this.ultraLabel58.Location = new System.Drawing.Point(18, 18);
            this.ultraLabel58.Name = "ultraLabel58";
            this.ultraLabel58.Size = new System.Drawing.Size(383, 16);
            this.ultraLabel58.TabIndex = 64;
            this.ultraLabel58.Text = "For which area do you seek our Distributorship (Area of Operation)*?";

            // 
            // uTabPageCtrlCompanyInfo6
            // 
            this.uTabPageCtrlCompanyInfo6.Controls.Add(this.ultraGroupBox10);
            this.uTabPageCtrlCompanyInfo6.Controls.Add(this.ultraGroupBox15);
            this.uTabPageCtrlCompanyInfo6.Controls.Add(this.uTxtSuggestion);
            this.uTabPageCtrlCompanyInfo6.Controls.Add(this.ultraLabel79);
            this.uTabPageCtrlCompanyInfo6.Location = new System.Drawing.Point(-10000, -10000);
            this.uTabPageCtrlCompanyInfo6.Name = "uTabPageCtrlCompanyInfo6";
            this.uTabPageCtrlCompanyInfo6.Size = new System.Drawing.Size(992, 448);

            // 
            // ultraGroupBox10
            // 
            this.ultraGroupBox10.Controls.Add(this.ugCropCultivated);
            this.ultraGroupBox10.Location = new System.Drawing.Point(18, 16);
            this.ultraGroupBox10.Name = "ultraGroupBox10";
            this.ultraGroupBox10.Size = new System.Drawing.Size(470, 186);
            this.ultraGroupBox10.TabIndex = 70;
            this.ultraGroupBox10.Text = "What are the main Crops that are cultivated in this area?";
            // 
            // ugCropCultivated
            // 
            appearance13.BackColor = System.Drawing.SystemColors.Window;
            appearance13.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugCropCultivated.DisplayLayout.Appearance = appearance13;
            ultraGridColumn33.Header.Caption = "Type";
            ultraGridColumn33.Header.VisiblePosition = 0;
            ultraGridColumn34.Header.VisiblePosition = 1;
            ultraGridColumn35.Header.Caption = "Approx. Area";
            ultraGridColumn35.Header.VisiblePosition = 2;
            ultraGridColumn36.Header.Caption = "Approx. Volume";
            ultraGridColumn36.Header.VisiblePosition = 3;
            ultraGridBand7.Columns.AddRange(new object[] {
            ultraGridColumn33,
            ultraGridColumn34,
            ultraGridColumn35,
            ultraGridColumn36});
            this.ugCropCultivated.DisplayLayout.BandsSerializer.Add(ultraGridBand7);
            this.ugCropCultivated.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            appearance4.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance4.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance4.BorderColor = System.Drawing.SystemColors.Window;
            this.ugCropCultivated.DisplayLayout.GroupByBox.Appearance = appearance4;
            appearance10.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugCropCultivated.DisplayLayout.GroupByBox.BandLabelAppearance = appearance10;
            this.ugCropCultivated.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugCropCultivated.DisplayLayout.GroupByBox.Hidden = true;
            appearance5.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance5.BackColor2 = System.Drawing.SystemColors.Control;
            appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance5.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugCropCultivated.DisplayLayout.GroupByBox.PromptAppearance = appearance5;
            this.ugCropCultivated.DisplayLayout.MaxColScrollRegions = 1;
            this.ugCropCultivated.DisplayLayout.MaxRowScrollRegions = 1;
            appearance7.BackColor = System.Drawing.SystemColors.Window;
            appearance7.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugCropCultivated.DisplayLayout.Override.ActiveCellAppearance = appearance7;
            appearance8.BackColor = System.Drawing.SystemColors.Highlight;
            appearance8.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugCropCultivated.DisplayLayout.Override.ActiveRowAppearance = appearance8;
            this.ugCropCultivated.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugCropCultivated.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance9.BackColor = System.Drawing.SystemColors.Window;
            this.ugCropCultivated.DisplayLayout.Override.CardAreaAppearance = appearance9;
            appearance6.BorderColor = System.Drawing.Color.Silver;
            appearance6.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugCropCultivated.DisplayLayout.Override.CellAppearance = appearance6;
            this.ugCropCultivated.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugCropCultivated.DisplayLayout.Override.CellPadding = 0;
            appearance11.BackColor = System.Drawing.SystemColors.Control;
            appearance11.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance11.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance11.BorderColor = System.Drawing.SystemColors.Window;
            this.ugCropCultivated.DisplayLayout.Override.GroupByRowAppearance = appearance11;
            appearance14.TextHAlignAsString = "Left";
            this.ugCropCultivated.DisplayLayout.Override.HeaderAppearance = appearance14;
            this.ugCropCultivated.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugCropCultivated.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance3.BackColor = System.Drawing.SystemColors.Window;
            appearance3.BorderColor = System.Drawing.Color.Silver;
            this.ugCropCultivated.DisplayLayout.Override.RowAppearance = appearance3;
            this.ugCropCultivated.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance12.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugCropCultivated.DisplayLayout.Override.TemplateAddRowAppearance = appearance12;
            this.ugCropCultivated.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.ugCropCultivated.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.ugCropCultivated.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
            this.ugCropCultivated.Location = new System.Drawing.Point(6, 21);
            this.ugCropCultivated.Name = "ugCropCultivated";
            this.ugCropCultivated.Size = new System.Drawing.Size(456, 151);
            this.ugCropCultivated.TabIndex = 6;
            // 
            // ultraGroupBox15
            // 
            this.ultraGroupBox15.Controls.Add(this.ugCommingYearSalesPlan);
            this.ultraGroupBox15.Location = new System.Drawing.Point(18, 208);
            this.ultraGroupBox15.Name = "ultraGroupBox15";
            this.ultraGroupBox15.Size = new System.Drawing.Size(470, 168);
            this.ultraGroupBox15.TabIndex = 1;
        }
    }
}
