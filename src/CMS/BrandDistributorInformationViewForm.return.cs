/*
 * Lays out part of a read-only distributor details form: three identically styled grids and
 * disabled Yes/No option sets and check boxes on tab pages.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data.OleDb;
using System.Drawing;
using System.Windows.Forms;

using GalmevioSoftware;
using UltimateAccounting;
using UltimateAccounting.Utils;
using Infragistics.Win;
using Infragistics.Win.UltraWinGrid;
using CMS.ServerAccess;
using Newtonsoft.Json;
using UltimateAccounting.BusinessLogic;
using UltimateAccounting.Constants;
using UltimateAccounting.Forms;
using CMS.Constants;
using UltimateAccounting.ServerAccess;


namespace CMS
{
    public partial class BrandDistributorInformationViewForm : BaseForm
    {
        #region Methods
        #region Miscellaneous Events

        /// <summary>
        /// Expects every referenced control field to be instantiated already, since it only sets
        /// properties and adds child controls.
        /// </summary>
        void InitializeComponentPart3()
        {
            Infragistics.Win.Appearance appearance114 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand19 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn27 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("CompanyName");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn28 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("VintageOfRelationship");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn29 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyProductsSoldLastYear");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn30 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproximateTurnoverLastYear");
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
            Infragistics.Win.Appearance appearance125 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem1 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem2 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance128 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance129 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance130 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance165 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand20 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn31 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("CompanyName");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn32 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("VintageOfRelationship");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn33 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyProductsSoldLastYear");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn34 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproximateTurnoverLastYear");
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
            Infragistics.Win.ValueListItem valueListItem3 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem4 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance144 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance166 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand21 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn35 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("MarketOrRegionName");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn36 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproxTurnover");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn37 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("NoOfRetailers");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn38 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("NameOfKeyRetailers");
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
            Infragistics.Win.Appearance appearance155 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance156 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance157 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance158 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance159 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem5 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem6 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem7 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem8 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance164 = new Infragistics.Win.Appearance();
            this.ultraLabel181.Text = "Has the party applied for renewal";
            this.uTxtPesticideIssuedBy.Location = new System.Drawing.Point(330, 43);
            this.uTxtPesticideIssuedBy.Name = "uTxtPesticideIssuedBy";
            this.uTxtPesticideIssuedBy.ReadOnly = true;
            this.uTxtPesticideIssuedBy.Size = new System.Drawing.Size(136, 23);
            this.uTxtPesticideIssuedBy.TabIndex = 2;
            this.ultraLabel27.AutoSize = true;
            this.ultraLabel27.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel27.Location = new System.Drawing.Point(321, 24);
            this.ultraLabel27.Name = "ultraLabel27";
            this.ultraLabel27.Size = new System.Drawing.Size(62, 16);
            this.ultraLabel27.TabIndex = 13;
            this.ultraLabel27.Text = "Issued By: ";
            this.ultraLabel26.AutoSize = true;
            this.ultraLabel26.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel26.Location = new System.Drawing.Point(162, 24);
            this.ultraLabel26.Name = "ultraLabel26";
            this.ultraLabel26.Size = new System.Drawing.Size(65, 16);
            this.ultraLabel26.TabIndex = 12;
            this.ultraLabel26.Text = "Valid Upto:";
            // uTxtPesticideLicenseValidUpto
            this.uTxtPesticideLicenseValidUpto.BorderStyle = Infragistics.Win.UIElementBorderStyle.Etched;
            this.uTxtPesticideLicenseValidUpto.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.DateTime;
            this.uTxtPesticideLicenseValidUpto.InputMask = "##/##/####";
            this.uTxtPesticideLicenseValidUpto.Location = new System.Drawing.Point(173, 43);
            this.uTxtPesticideLicenseValidUpto.Name = "uTxtPesticideLicenseValidUpto";
            this.uTxtPesticideLicenseValidUpto.ReadOnly = true;
            this.uTxtPesticideLicenseValidUpto.Size = new System.Drawing.Size(136, 22);
            this.uTxtPesticideLicenseValidUpto.TabIndex = 1;
            this.uTxtPesticideLicenseValidUpto.Text = "__/__/____";
            // uTxtPesticideLicenseNo
            this.uTxtPesticideLicenseNo.Location = new System.Drawing.Point(16, 43);
            this.uTxtPesticideLicenseNo.Name = "uTxtPesticideLicenseNo";
            this.uTxtPesticideLicenseNo.ReadOnly = true;
            this.uTxtPesticideLicenseNo.Size = new System.Drawing.Size(136, 23);
            this.uTxtPesticideLicenseNo.TabIndex = 0;
            // ultraLabel25
            this.ultraLabel25.AutoSize = true;
            this.ultraLabel25.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel25.Location = new System.Drawing.Point(6, 24);
            this.ultraLabel25.Name = "ultraLabel25";
            this.ultraLabel25.Size = new System.Drawing.Size(68, 16);
            this.ultraLabel25.TabIndex = 9;
            this.ultraLabel25.Text = "Licence No:";
            // uTabPageCtrlCompanyInfo1
            this.uTabPageCtrlCompanyInfo1.Controls.Add(this.ultraGroupBox7);
            this.uTabPageCtrlCompanyInfo1.Controls.Add(this.uOptIsExistingDistributorOfPesticides);
            this.uTabPageCtrlCompanyInfo1.Controls.Add(this.ultraLabel37);
            this.uTabPageCtrlCompanyInfo1.Controls.Add(this.uTxtPesticidesOrMicronutrientsDealingYears);
            this.uTabPageCtrlCompanyInfo1.Controls.Add(this.uTxtYearOfEstablishment);
            this.uTabPageCtrlCompanyInfo1.Controls.Add(this.ultraLabel36);
            this.uTabPageCtrlCompanyInfo1.Controls.Add(this.ultraLabel35);
            this.uTabPageCtrlCompanyInfo1.Location = new System.Drawing.Point(-10000, -10000);
            this.uTabPageCtrlCompanyInfo1.Name = "uTabPageCtrlCompanyInfo1";
            this.uTabPageCtrlCompanyInfo1.Size = new System.Drawing.Size(992, 448);
            // ultraGroupBox7
            this.ultraGroupBox7.Controls.Add(this.ugPesticideExp);
            this.ultraGroupBox7.Location = new System.Drawing.Point(20, 66);
            this.ultraGroupBox7.Name = "ultraGroupBox7";
            this.ultraGroupBox7.Size = new System.Drawing.Size(689, 319);
            this.ultraGroupBox7.TabIndex = 3;
            this.ultraGroupBox7.Text = "If yes, please share the following details on your business with these companies" +
    "";
            // ugPesticideExp
            appearance114.BackColor = System.Drawing.SystemColors.Window;
            appearance114.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugPesticideExp.DisplayLayout.Appearance = appearance114;
            ultraGridColumn27.Header.Caption = "Company Name";
            ultraGridColumn27.Header.VisiblePosition = 0;
            ultraGridColumn28.Header.Caption = "Vintage Of Relationship";
            ultraGridColumn28.Header.VisiblePosition = 1;
            ultraGridColumn29.Header.Caption = "Key Products Sold Last Year";
            ultraGridColumn29.Header.VisiblePosition = 2;
            ultraGridColumn30.Header.Caption = "Approx. Turnover Last Year";
            ultraGridColumn30.Header.VisiblePosition = 3;
            ultraGridBand19.Columns.AddRange(new object[] {
            ultraGridColumn27,
            ultraGridColumn28,
            ultraGridColumn29,
            ultraGridColumn30});
            this.ugPesticideExp.DisplayLayout.BandsSerializer.Add(ultraGridBand19);
            this.ugPesticideExp.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Etched;
            this.ugPesticideExp.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False;
            appearance115.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance115.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance115.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance115.BorderColor = System.Drawing.SystemColors.Window;
            this.ugPesticideExp.DisplayLayout.GroupByBox.Appearance = appearance115;
            appearance116.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugPesticideExp.DisplayLayout.GroupByBox.BandLabelAppearance = appearance116;
            this.ugPesticideExp.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Etched;
            this.ugPesticideExp.DisplayLayout.GroupByBox.Hidden = true;
            appearance117.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance117.BackColor2 = System.Drawing.SystemColors.Control;
            appearance117.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance117.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugPesticideExp.DisplayLayout.GroupByBox.PromptAppearance = appearance117;
            this.ugPesticideExp.DisplayLayout.MaxColScrollRegions = 1;
            this.ugPesticideExp.DisplayLayout.MaxRowScrollRegions = 1;
            appearance118.BackColor = System.Drawing.SystemColors.Window;
            appearance118.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugPesticideExp.DisplayLayout.Override.ActiveCellAppearance = appearance118;
            appearance119.BackColor = System.Drawing.SystemColors.Highlight;
            appearance119.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugPesticideExp.DisplayLayout.Override.ActiveRowAppearance = appearance119;
            this.ugPesticideExp.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugPesticideExp.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance120.BackColor = System.Drawing.SystemColors.Window;
            this.ugPesticideExp.DisplayLayout.Override.CardAreaAppearance = appearance120;
            appearance121.BorderColor = System.Drawing.Color.Silver;
            appearance121.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugPesticideExp.DisplayLayout.Override.CellAppearance = appearance121;
            this.ugPesticideExp.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugPesticideExp.DisplayLayout.Override.CellPadding = 0;
            appearance122.BackColor = System.Drawing.SystemColors.Control;
            appearance122.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance122.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance122.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance122.BorderColor = System.Drawing.SystemColors.Window;
            this.ugPesticideExp.DisplayLayout.Override.GroupByRowAppearance = appearance122;
            appearance123.TextHAlignAsString = "Left";
            this.ugPesticideExp.DisplayLayout.Override.HeaderAppearance = appearance123;
            this.ugPesticideExp.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugPesticideExp.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance124.BackColor = System.Drawing.SystemColors.Window;
            appearance124.BorderColor = System.Drawing.Color.Silver;
            this.ugPesticideExp.DisplayLayout.Override.RowAppearance = appearance124;
            this.ugPesticideExp.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance125.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugPesticideExp.DisplayLayout.Override.TemplateAddRowAppearance = appearance125;
            this.ugPesticideExp.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.ugPesticideExp.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.ugPesticideExp.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
            this.ugPesticideExp.Location = new System.Drawing.Point(15, 24);
            this.ugPesticideExp.Name = "ugPesticideExp";
            this.ugPesticideExp.Size = new System.Drawing.Size(657, 282);
            this.ugPesticideExp.TabIndex = 6;
            this.ugPesticideExp.Text = "ultraGrid2";
            // uOptIsExistingDistributorOfPesticides
            this.uOptIsExistingDistributorOfPesticides.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.uOptIsExistingDistributorOfPesticides.Enabled = false;
            valueListItem1.DataValue = "Yes";
            valueListItem1.DisplayText = "Yes";
            valueListItem2.DataValue = "No";
            valueListItem2.DisplayText = "No";
            this.uOptIsExistingDistributorOfPesticides.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem1,
            valueListItem2});
            this.uOptIsExistingDistributorOfPesticides.ItemSpacingHorizontal = 10;
            this.uOptIsExistingDistributorOfPesticides.Location = new System.Drawing.Point(390, 43);
            this.uOptIsExistingDistributorOfPesticides.Name = "uOptIsExistingDistributorOfPesticides";
            this.uOptIsExistingDistributorOfPesticides.Size = new System.Drawing.Size(110, 17);
            this.uOptIsExistingDistributorOfPesticides.TabIndex = 2;
            // ultraLabel37
            appearance128.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel37.Appearance = appearance128;
            this.ultraLabel37.AutoSize = true;
            this.ultraLabel37.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel37.Location = new System.Drawing.Point(18, 43);
            this.ultraLabel37.Name = "ultraLabel37";
            this.ultraLabel37.Size = new System.Drawing.Size(366, 16);
            this.ultraLabel37.TabIndex = 62;
            this.ultraLabel37.Text = "Are you a Distributor of any other company dealing in Pesticides*: ";
            // uTxtPesticidesOrMicronutrientsDealingYears
            this.uTxtPesticidesOrMicronutrientsDealingYears.Location = new System.Drawing.Point(698, 14);
            this.uTxtPesticidesOrMicronutrientsDealingYears.Name = "uTxtPesticidesOrMicronutrientsDealingYears";
            this.uTxtPesticidesOrMicronutrientsDealingYears.ReadOnly = true;
            this.uTxtPesticidesOrMicronutrientsDealingYears.Size = new System.Drawing.Size(100, 23);
            this.uTxtPesticidesOrMicronutrientsDealingYears.TabIndex = 1;
            // uTxtYearOfEstablishment
            this.uTxtYearOfEstablishment.Location = new System.Drawing.Point(152, 14);
            this.uTxtYearOfEstablishment.Name = "uTxtYearOfEstablishment";
            this.uTxtYearOfEstablishment.ReadOnly = true;
            this.uTxtYearOfEstablishment.Size = new System.Drawing.Size(100, 23);
            this.uTxtYearOfEstablishment.TabIndex = 0;
            // ultraLabel36
            appearance129.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel36.Appearance = appearance129;
            this.ultraLabel36.AutoSize = true;
            this.ultraLabel36.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel36.Location = new System.Drawing.Point(290, 18);
            this.ultraLabel36.Name = "ultraLabel36";
            this.ultraLabel36.Size = new System.Drawing.Size(402, 16);
            this.ultraLabel36.TabIndex = 59;
            this.ultraLabel36.Text = "Number of years for which you are dealing in Pesticides / Micronutrients:";
            // ultraLabel35
            appearance130.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel35.Appearance = appearance130;
            this.ultraLabel35.AutoSize = true;
            this.ultraLabel35.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel35.Location = new System.Drawing.Point(18, 18);
            this.ultraLabel35.Name = "ultraLabel35";
            this.ultraLabel35.Size = new System.Drawing.Size(128, 16);
            this.ultraLabel35.TabIndex = 58;
            this.ultraLabel35.Text = "Year of Establishment: ";
            // uTabPageCtrlCompanyInfo2
            this.uTabPageCtrlCompanyInfo2.Controls.Add(this.ultraGroupBox8);
            this.uTabPageCtrlCompanyInfo2.Controls.Add(this.uOptIsExistingDistributorOfMicronutrients);
            this.uTabPageCtrlCompanyInfo2.Controls.Add(this.ultraLabel46);
            this.uTabPageCtrlCompanyInfo2.Location = new System.Drawing.Point(-10000, -10000);
            this.uTabPageCtrlCompanyInfo2.Name = "uTabPageCtrlCompanyInfo2";
            this.uTabPageCtrlCompanyInfo2.Size = new System.Drawing.Size(992, 448);
            // ultraGroupBox8
            this.ultraGroupBox8.Controls.Add(this.ugMicronutrientExp);
            this.ultraGroupBox8.Location = new System.Drawing.Point(20, 41);
            this.ultraGroupBox8.Name = "ultraGroupBox8";
            this.ultraGroupBox8.Size = new System.Drawing.Size(772, 319);
            this.ultraGroupBox8.TabIndex = 1;
            this.ultraGroupBox8.Text = "If yes, please share the following details on your business with these companies" +
    "";
            // ugMicronutrientExp
            appearance165.BackColor = System.Drawing.SystemColors.Window;
            appearance165.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugMicronutrientExp.DisplayLayout.Appearance = appearance165;
            ultraGridColumn31.Header.Caption = "Company Name";
            ultraGridColumn31.Header.VisiblePosition = 0;
            ultraGridColumn32.Header.Caption = "Vintage Of Relationship";
            ultraGridColumn32.Header.VisiblePosition = 1;
            ultraGridColumn33.Header.Caption = "Key Products Sold Last Year";
            ultraGridColumn33.Header.VisiblePosition = 2;
            ultraGridColumn34.Header.Caption = "Approx. Turnover Last Year";
            ultraGridColumn34.Header.VisiblePosition = 3;
            ultraGridBand20.Columns.AddRange(new object[] {
            ultraGridColumn31,
            ultraGridColumn32,
            ultraGridColumn33,
            ultraGridColumn34});
            this.ugMicronutrientExp.DisplayLayout.BandsSerializer.Add(ultraGridBand20);
            this.ugMicronutrientExp.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Etched;
            this.ugMicronutrientExp.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False;
            appearance131.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance131.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance131.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance131.BorderColor = System.Drawing.SystemColors.Window;
            this.ugMicronutrientExp.DisplayLayout.GroupByBox.Appearance = appearance131;
            appearance132.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugMicronutrientExp.DisplayLayout.GroupByBox.BandLabelAppearance = appearance132;
            this.ugMicronutrientExp.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Etched;
            this.ugMicronutrientExp.DisplayLayout.GroupByBox.Hidden = true;
            appearance133.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance133.BackColor2 = System.Drawing.SystemColors.Control;
            appearance133.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance133.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugMicronutrientExp.DisplayLayout.GroupByBox.PromptAppearance = appearance133;
            this.ugMicronutrientExp.DisplayLayout.MaxColScrollRegions = 1;
            this.ugMicronutrientExp.DisplayLayout.MaxRowScrollRegions = 1;
            appearance134.BackColor = System.Drawing.SystemColors.Window;
            appearance134.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugMicronutrientExp.DisplayLayout.Override.ActiveCellAppearance = appearance134;
            appearance135.BackColor = System.Drawing.SystemColors.Highlight;
            appearance135.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugMicronutrientExp.DisplayLayout.Override.ActiveRowAppearance = appearance135;
            this.ugMicronutrientExp.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugMicronutrientExp.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance136.BackColor = System.Drawing.SystemColors.Window;
            this.ugMicronutrientExp.DisplayLayout.Override.CardAreaAppearance = appearance136;
            appearance137.BorderColor = System.Drawing.Color.Silver;
            appearance137.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugMicronutrientExp.DisplayLayout.Override.CellAppearance = appearance137;
            this.ugMicronutrientExp.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugMicronutrientExp.DisplayLayout.Override.CellPadding = 0;
            appearance138.BackColor = System.Drawing.SystemColors.Control;
            appearance138.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance138.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance138.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance138.BorderColor = System.Drawing.SystemColors.Window;
            this.ugMicronutrientExp.DisplayLayout.Override.GroupByRowAppearance = appearance138;
            appearance139.TextHAlignAsString = "Left";
            this.ugMicronutrientExp.DisplayLayout.Override.HeaderAppearance = appearance139;
            this.ugMicronutrientExp.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugMicronutrientExp.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance140.BackColor = System.Drawing.SystemColors.Window;
            appearance140.BorderColor = System.Drawing.Color.Silver;
            this.ugMicronutrientExp.DisplayLayout.Override.RowAppearance = appearance140;
            this.ugMicronutrientExp.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance141.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugMicronutrientExp.DisplayLayout.Override.TemplateAddRowAppearance = appearance141;
            this.ugMicronutrientExp.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.ugMicronutrientExp.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.ugMicronutrientExp.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
            this.ugMicronutrientExp.Location = new System.Drawing.Point(15, 23);
            this.ugMicronutrientExp.Name = "ugMicronutrientExp";
            this.ugMicronutrientExp.Size = new System.Drawing.Size(743, 282);
            this.ugMicronutrientExp.TabIndex = 6;
            this.ugMicronutrientExp.Text = "ultraGrid2";
            // uOptIsExistingDistributorOfMicronutrients
            this.uOptIsExistingDistributorOfMicronutrients.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.uOptIsExistingDistributorOfMicronutrients.Enabled = false;
            valueListItem3.DataValue = "Yes";
            valueListItem3.DisplayText = "Yes";
            valueListItem4.DataValue = "No";
            valueListItem4.DisplayText = "No";
            this.uOptIsExistingDistributorOfMicronutrients.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem3,
            valueListItem4});
            this.uOptIsExistingDistributorOfMicronutrients.ItemSpacingHorizontal = 10;
            this.uOptIsExistingDistributorOfMicronutrients.Location = new System.Drawing.Point(414, 17);
            this.uOptIsExistingDistributorOfMicronutrients.Name = "uOptIsExistingDistributorOfMicronutrients";
            this.uOptIsExistingDistributorOfMicronutrients.Size = new System.Drawing.Size(110, 17);
            this.uOptIsExistingDistributorOfMicronutrients.TabIndex = 0;
            // ultraLabel46
            appearance144.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel46.Appearance = appearance144;
            this.ultraLabel46.AutoSize = true;
            this.ultraLabel46.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel46.Location = new System.Drawing.Point(18, 18);
            this.ultraLabel46.Name = "ultraLabel46";
            this.ultraLabel46.Size = new System.Drawing.Size(390, 16);
            this.ultraLabel46.TabIndex = 61;
            this.ultraLabel46.Text = "Are you a Distributor of any other company dealing in Micronutrients*: ";
            // uTabPageCtrlCompanyInfo3
            this.uTabPageCtrlCompanyInfo3.Controls.Add(this.ultraGroupBox9);
            this.uTabPageCtrlCompanyInfo3.Controls.Add(this.ultraLabel56);
            this.uTabPageCtrlCompanyInfo3.Controls.Add(this.uTxtOthersDistributorOf);
            this.uTabPageCtrlCompanyInfo3.Controls.Add(this.uTxtSeedsDistributorOf);
            this.uTabPageCtrlCompanyInfo3.Controls.Add(this.ultraLabel55);
            this.uTabPageCtrlCompanyInfo3.Controls.Add(this.ultraLabel54);
            this.uTabPageCtrlCompanyInfo3.Controls.Add(this.ultraLabel53);
            this.uTabPageCtrlCompanyInfo3.Controls.Add(this.uChkIsDealingInOthers);
            this.uTabPageCtrlCompanyInfo3.Controls.Add(this.uTxtNonAgricultureBusinessOverview);
            this.uTabPageCtrlCompanyInfo3.Controls.Add(this.uTxtFartilizerDistributorOf);
            this.uTabPageCtrlCompanyInfo3.Controls.Add(this.uChkIsDealingInSeeds);
            this.uTabPageCtrlCompanyInfo3.Controls.Add(this.uChkIsDealingInFartilizer);
            this.uTabPageCtrlCompanyInfo3.Controls.Add(this.uOptHasNonAgricultureBusiness);
            this.uTabPageCtrlCompanyInfo3.Controls.Add(this.uOptHasOtherAgricultureBusiness);
            this.uTabPageCtrlCompanyInfo3.Controls.Add(this.ultraLabel51);
            this.uTabPageCtrlCompanyInfo3.Controls.Add(this.ultraLabel57);
            this.uTabPageCtrlCompanyInfo3.Controls.Add(this.ultraLabel52);
            this.uTabPageCtrlCompanyInfo3.Location = new System.Drawing.Point(-10000, -10000);
            this.uTabPageCtrlCompanyInfo3.Name = "uTabPageCtrlCompanyInfo3";
            this.uTabPageCtrlCompanyInfo3.Size = new System.Drawing.Size(992, 448);
            // ultraGroupBox9
            this.ultraGroupBox9.Controls.Add(this.ugMarketExp);
            this.ultraGroupBox9.Location = new System.Drawing.Point(4, 15);
            this.ultraGroupBox9.Name = "ultraGroupBox9";
            this.ultraGroupBox9.Size = new System.Drawing.Size(551, 346);
            this.ultraGroupBox9.TabIndex = 0;
            this.ultraGroupBox9.Text = "Details of important markets/ regions in your area";
            // ugMarketExp
            appearance166.BackColor = System.Drawing.SystemColors.Window;
            appearance166.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugMarketExp.DisplayLayout.Appearance = appearance166;
            ultraGridColumn35.Header.Caption = "Market/Region Name";
            ultraGridColumn35.Header.VisiblePosition = 0;
            ultraGridColumn36.Header.Caption = "Approx. Turnover";
            ultraGridColumn36.Header.VisiblePosition = 1;
            ultraGridColumn37.Header.Caption = "No of Retailers";
            ultraGridColumn37.Header.VisiblePosition = 2;
            ultraGridColumn38.Header.Caption = "Name of Key Retailers";
            ultraGridColumn38.Header.VisiblePosition = 3;
            ultraGridBand21.Columns.AddRange(new object[] {
            ultraGridColumn35,
            ultraGridColumn36,
            ultraGridColumn37,
            ultraGridColumn38});
            this.ugMarketExp.DisplayLayout.BandsSerializer.Add(ultraGridBand21);
            this.ugMarketExp.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Etched;
            this.ugMarketExp.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False;
            appearance145.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance145.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance145.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance145.BorderColor = System.Drawing.SystemColors.Window;
            this.ugMarketExp.DisplayLayout.GroupByBox.Appearance = appearance145;
            appearance146.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugMarketExp.DisplayLayout.GroupByBox.BandLabelAppearance = appearance146;
            this.ugMarketExp.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Etched;
            this.ugMarketExp.DisplayLayout.GroupByBox.Hidden = true;
            appearance147.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance147.BackColor2 = System.Drawing.SystemColors.Control;
            appearance147.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance147.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugMarketExp.DisplayLayout.GroupByBox.PromptAppearance = appearance147;
            this.ugMarketExp.DisplayLayout.MaxColScrollRegions = 1;
            this.ugMarketExp.DisplayLayout.MaxRowScrollRegions = 1;
            appearance148.BackColor = System.Drawing.SystemColors.Window;
            appearance148.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugMarketExp.DisplayLayout.Override.ActiveCellAppearance = appearance148;
            appearance149.BackColor = System.Drawing.SystemColors.Highlight;
            appearance149.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugMarketExp.DisplayLayout.Override.ActiveRowAppearance = appearance149;
            this.ugMarketExp.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugMarketExp.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance150.BackColor = System.Drawing.SystemColors.Window;
            this.ugMarketExp.DisplayLayout.Override.CardAreaAppearance = appearance150;
            appearance151.BorderColor = System.Drawing.Color.Silver;
            appearance151.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugMarketExp.DisplayLayout.Override.CellAppearance = appearance151;
            this.ugMarketExp.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugMarketExp.DisplayLayout.Override.CellPadding = 0;
            appearance152.BackColor = System.Drawing.SystemColors.Control;
            appearance152.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance152.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance152.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance152.BorderColor = System.Drawing.SystemColors.Window;
            this.ugMarketExp.DisplayLayout.Override.GroupByRowAppearance = appearance152;
            appearance153.TextHAlignAsString = "Left";
            this.ugMarketExp.DisplayLayout.Override.HeaderAppearance = appearance153;
            this.ugMarketExp.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugMarketExp.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance154.BackColor = System.Drawing.SystemColors.Window;
            appearance154.BorderColor = System.Drawing.Color.Silver;
            this.ugMarketExp.DisplayLayout.Override.RowAppearance = appearance154;
            this.ugMarketExp.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance155.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugMarketExp.DisplayLayout.Override.TemplateAddRowAppearance = appearance155;
            this.ugMarketExp.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.ugMarketExp.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.ugMarketExp.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
            this.ugMarketExp.Location = new System.Drawing.Point(6, 21);
            this.ugMarketExp.Name = "ugMarketExp";
            this.ugMarketExp.Size = new System.Drawing.Size(533, 313);
            this.ugMarketExp.TabIndex = 6;
            this.ugMarketExp.Text = "ultraGrid3";
            // ultraLabel56
            appearance156.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel56.Appearance = appearance156;
            this.ultraLabel56.AutoSize = true;
            this.ultraLabel56.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel56.Location = new System.Drawing.Point(562, 194);
            this.ultraLabel56.Name = "ultraLabel56";
            this.ultraLabel56.Size = new System.Drawing.Size(386, 16);
            this.ultraLabel56.TabIndex = 85;
            this.ultraLabel56.Text = "Are you involved in any other businesses NOT related to agriculture*?";
            // uTxtOthersDistributorOf
            this.uTxtOthersDistributorOf.Location = new System.Drawing.Point(741, 149);
            this.uTxtOthersDistributorOf.Name = "uTxtOthersDistributorOf";
            this.uTxtOthersDistributorOf.ReadOnly = true;
            this.uTxtOthersDistributorOf.Size = new System.Drawing.Size(243, 23);
            this.uTxtOthersDistributorOf.TabIndex = 7;
            // uTxtSeedsDistributorOf
            this.uTxtSeedsDistributorOf.Location = new System.Drawing.Point(741, 125);
            this.uTxtSeedsDistributorOf.Name = "uTxtSeedsDistributorOf";
            this.uTxtSeedsDistributorOf.ReadOnly = true;
            this.uTxtSeedsDistributorOf.Size = new System.Drawing.Size(243, 23);
            this.uTxtSeedsDistributorOf.TabIndex = 5;
            // ultraLabel55
            appearance157.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel55.Appearance = appearance157;
            this.ultraLabel55.AutoSize = true;
            this.ultraLabel55.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel55.Location = new System.Drawing.Point(643, 153);
            this.ultraLabel55.Name = "ultraLabel55";
            this.ultraLabel55.Size = new System.Drawing.Size(92, 16);
            this.ultraLabel55.TabIndex = 82;
            this.ultraLabel55.Text = "as Distributor of";
            // ultraLabel54
            appearance158.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel54.Appearance = appearance158;
            this.ultraLabel54.AutoSize = true;
            this.ultraLabel54.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel54.Location = new System.Drawing.Point(643, 129);
            this.ultraLabel54.Name = "ultraLabel54";
            this.ultraLabel54.Size = new System.Drawing.Size(92, 16);
            this.ultraLabel54.TabIndex = 80;
            this.ultraLabel54.Text = "as Distributor of";
            // ultraLabel53
            appearance159.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel53.Appearance = appearance159;
            this.ultraLabel53.AutoSize = true;
            this.ultraLabel53.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel53.Location = new System.Drawing.Point(643, 105);
            this.ultraLabel53.Name = "ultraLabel53";
            this.ultraLabel53.Size = new System.Drawing.Size(92, 16);
            this.ultraLabel53.TabIndex = 81;
            this.ultraLabel53.Text = "as Distributor of";
            // uChkIsDealingInOthers
            this.uChkIsDealingInOthers.CheckAlign = System.Drawing.ContentAlignment.MiddleRight;
            this.uChkIsDealingInOthers.Enabled = false;
            this.uChkIsDealingInOthers.Location = new System.Drawing.Point(562, 151);
            this.uChkIsDealingInOthers.Name = "uChkIsDealingInOthers";
            this.uChkIsDealingInOthers.Size = new System.Drawing.Size(75, 20);
            this.uChkIsDealingInOthers.TabIndex = 6;
            this.uChkIsDealingInOthers.Text = "Others";
            // uTxtNonAgricultureBusinessOverview
            this.uTxtNonAgricultureBusinessOverview.Location = new System.Drawing.Point(562, 261);
            this.uTxtNonAgricultureBusinessOverview.Multiline = true;
            this.uTxtNonAgricultureBusinessOverview.Name = "uTxtNonAgricultureBusinessOverview";
            this.uTxtNonAgricultureBusinessOverview.ReadOnly = true;
            this.uTxtNonAgricultureBusinessOverview.Size = new System.Drawing.Size(422, 88);
            this.uTxtNonAgricultureBusinessOverview.TabIndex = 9;
            // uTxtFartilizerDistributorOf
            this.uTxtFartilizerDistributorOf.Location = new System.Drawing.Point(741, 101);
            this.uTxtFartilizerDistributorOf.Name = "uTxtFartilizerDistributorOf";
            this.uTxtFartilizerDistributorOf.ReadOnly = true;
            this.uTxtFartilizerDistributorOf.Size = new System.Drawing.Size(243, 23);
            this.uTxtFartilizerDistributorOf.TabIndex = 3;
            // uChkIsDealingInSeeds
            this.uChkIsDealingInSeeds.CheckAlign = System.Drawing.ContentAlignment.MiddleRight;
            this.uChkIsDealingInSeeds.Enabled = false;
            this.uChkIsDealingInSeeds.Location = new System.Drawing.Point(562, 127);
            this.uChkIsDealingInSeeds.Name = "uChkIsDealingInSeeds";
            this.uChkIsDealingInSeeds.Size = new System.Drawing.Size(75, 20);
            this.uChkIsDealingInSeeds.TabIndex = 4;
            this.uChkIsDealingInSeeds.Text = "Seeds ";
            // uChkIsDealingInFartilizer
            this.uChkIsDealingInFartilizer.CheckAlign = System.Drawing.ContentAlignment.MiddleRight;
            this.uChkIsDealingInFartilizer.Enabled = false;
            this.uChkIsDealingInFartilizer.Location = new System.Drawing.Point(562, 103);
            this.uChkIsDealingInFartilizer.Name = "uChkIsDealingInFartilizer";
            this.uChkIsDealingInFartilizer.Size = new System.Drawing.Size(75, 20);
            this.uChkIsDealingInFartilizer.TabIndex = 2;
            this.uChkIsDealingInFartilizer.Text = "Fertilizers";
            // uOptHasNonAgricultureBusiness
            this.uOptHasNonAgricultureBusiness.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.uOptHasNonAgricultureBusiness.Enabled = false;
            valueListItem5.DataValue = "Yes";
            valueListItem5.DisplayText = "Yes";
            valueListItem6.DataValue = "No";
            valueListItem6.DisplayText = "No";
            this.uOptHasNonAgricultureBusiness.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem5,
            valueListItem6});
            this.uOptHasNonAgricultureBusiness.ItemSpacingHorizontal = 10;
            this.uOptHasNonAgricultureBusiness.Location = new System.Drawing.Point(899, 216);
            this.uOptHasNonAgricultureBusiness.Name = "uOptHasNonAgricultureBusiness";
            this.uOptHasNonAgricultureBusiness.Size = new System.Drawing.Size(85, 17);
            this.uOptHasNonAgricultureBusiness.TabIndex = 8;
            // uOptHasOtherAgricultureBusiness
            this.uOptHasOtherAgricultureBusiness.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.uOptHasOtherAgricultureBusiness.Enabled = false;
            valueListItem7.DataValue = "Yes";
            valueListItem7.DisplayText = "Yes";
            valueListItem8.DataValue = "No";
            valueListItem8.DisplayText = "No";
            this.uOptHasOtherAgricultureBusiness.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem7,
            valueListItem8});
            this.uOptHasOtherAgricultureBusiness.ItemSpacingHorizontal = 10;
            this.uOptHasOtherAgricultureBusiness.Location = new System.Drawing.Point(895, 58);
            this.uOptHasOtherAgricultureBusiness.Name = "uOptHasOtherAgricultureBusiness";
            this.uOptHasOtherAgricultureBusiness.Size = new System.Drawing.Size(89, 17);
            this.uOptHasOtherAgricultureBusiness.TabIndex = 1;
            // ultraLabel51
            appearance164.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel51.Appearance = appearance164;
            this.ultraLabel51.AutoSize = true;
            this.ultraLabel51.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
        }
        #endregion
        #endregion
    }

}
