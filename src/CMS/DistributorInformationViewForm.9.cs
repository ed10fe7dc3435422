/*
 * Sets up survey-question grids, entry boxes and Add/Cancel buttons, and wires their click and row
 * events.
 */
using Infragistics.Win.UltraWinGrid;
using Newtonsoft.Json;
using SS.Utils;
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace CMS
{
    public partial class DistributorInformationViewForm : BaseForm
    {
        /// <summary>
        /// Sales-plan columns sit under "Products" or "Quantity" group headers, matched by key.
        /// </summary>
        private void InitializeComponentPart6()
        {
            Infragistics.Win.Appearance appearance120 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance121 = new Infragistics.Win.Appearance();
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
            Infragistics.Win.Appearance appearance91 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand24 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn35 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Crops");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn36 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyVariety");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn37 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyBrand");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn38 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproxVolume");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn39 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 0);
            Infragistics.Win.Appearance appearance93 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance94 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance95 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance92 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance81 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance98 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance97 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance96 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance99 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance82 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance100 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance101 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance102 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance104 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance105 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance103 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance107 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance108 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance80 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance90 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance109 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand25 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn40 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Category", -1, null, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, false);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn32 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ProductId");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn33 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Product", -1, null, 1, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, false);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn41 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("QuantityYear1");
            Infragistics.Win.Appearance appearance60 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn34 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("QuantityYear2");
            Infragistics.Win.Appearance appearance106 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn42 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 0);
            Infragistics.Win.UltraWinGrid.UltraGridGroup ultraGridGroup5 = new Infragistics.Win.UltraWinGrid.UltraGridGroup("Quantity", 4124542);
            Infragistics.Win.Appearance appearance117 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance118 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridGroup ultraGridGroup6 = new Infragistics.Win.UltraWinGrid.UltraGridGroup("Products", 4124543);
            Infragistics.Win.Appearance appearance111 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance112 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance113 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance83 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance84 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance85 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance86 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance87 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance88 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance89 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance110 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance114 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance115 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance116 = new Infragistics.Win.Appearance();
            this.ugCompaniesInArea.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance120.BackColor = System.Drawing.SystemColors.Window;
            this.ugCompaniesInArea.DisplayLayout.Override.CardAreaAppearance = appearance120;
            appearance121.BorderColor = System.Drawing.Color.Silver;
            appearance121.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugCompaniesInArea.DisplayLayout.Override.CellAppearance = appearance121;
            this.ugCompaniesInArea.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugCompaniesInArea.DisplayLayout.Override.CellPadding = 0;
            appearance122.BackColor = System.Drawing.SystemColors.Control;
            appearance122.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance122.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance122.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance122.BorderColor = System.Drawing.SystemColors.Window;
            this.ugCompaniesInArea.DisplayLayout.Override.GroupByRowAppearance = appearance122;
            appearance123.TextHAlignAsString = "Left";
            this.ugCompaniesInArea.DisplayLayout.Override.HeaderAppearance = appearance123;
            this.ugCompaniesInArea.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugCompaniesInArea.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance124.BackColor = System.Drawing.SystemColors.Window;
            appearance124.BorderColor = System.Drawing.Color.Silver;
            this.ugCompaniesInArea.DisplayLayout.Override.RowAppearance = appearance124;
            this.ugCompaniesInArea.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance125.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugCompaniesInArea.DisplayLayout.Override.TemplateAddRowAppearance = appearance125;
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
            appearance126.Image = global::CMS.Properties.Resources.Cancel;
            this.uBtnCancelCompaniesInArea.Appearance = appearance126;
            this.uBtnCancelCompaniesInArea.Location = new System.Drawing.Point(139, 170);
            this.uBtnCancelCompaniesInArea.Name = "uBtnCancelCompaniesInArea";
            this.uBtnCancelCompaniesInArea.Size = new System.Drawing.Size(75, 30);
            this.uBtnCancelCompaniesInArea.TabIndex = 62;
            this.uBtnCancelCompaniesInArea.Text = "Cancel";
            this.uBtnCancelCompaniesInArea.Click += new System.EventHandler(this.uBtnCancelCompaniesInArea_Click);
            // 
            // uBtnAddCompaniesInArea
            // 
            appearance127.Image = global::CMS.Properties.Resources.Add;
            this.uBtnAddCompaniesInArea.Appearance = appearance127;
            this.uBtnAddCompaniesInArea.Location = new System.Drawing.Point(58, 170);
            this.uBtnAddCompaniesInArea.Name = "uBtnAddCompaniesInArea";
            this.uBtnAddCompaniesInArea.Size = new System.Drawing.Size(75, 30);
            this.uBtnAddCompaniesInArea.TabIndex = 61;
            this.uBtnAddCompaniesInArea.Text = "Add";
            this.uBtnAddCompaniesInArea.Click += new System.EventHandler(this.uBtnAddCompaniesInArea_Click);
            // 
            // ultraLabel70
            // 
            appearance128.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel70.Appearance = appearance128;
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
            appearance129.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel71.Appearance = appearance129;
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
            appearance130.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel72.Appearance = appearance130;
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
            appearance131.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel73.Appearance = appearance131;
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
            appearance91.BackColor = System.Drawing.SystemColors.Window;
            appearance91.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugVegetablecrops.DisplayLayout.Appearance = appearance91;
            ultraGridColumn35.Header.VisiblePosition = 0;
            ultraGridColumn36.Header.Caption = "Key Variety";
            ultraGridColumn36.Header.VisiblePosition = 1;
            ultraGridColumn37.Header.Caption = "Key Brand";
            ultraGridColumn37.Header.VisiblePosition = 2;
            ultraGridColumn38.Header.Caption = "Approx. Volume";
            ultraGridColumn38.Header.VisiblePosition = 3;
            ultraGridColumn39.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always;
            ultraGridColumn39.Header.Caption = "";
            ultraGridColumn39.Header.VisiblePosition = 4;
            ultraGridColumn39.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button;
            ultraGridBand24.Columns.AddRange(new object[] {
            ultraGridColumn35,
            ultraGridColumn36,
            ultraGridColumn37,
            ultraGridColumn38,
            ultraGridColumn39});
            this.ugVegetablecrops.DisplayLayout.BandsSerializer.Add(ultraGridBand24);
            this.ugVegetablecrops.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugVegetablecrops.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False;
            appearance93.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance93.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance93.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance93.BorderColor = System.Drawing.SystemColors.Window;
            this.ugVegetablecrops.DisplayLayout.GroupByBox.Appearance = appearance93;
            appearance94.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugVegetablecrops.DisplayLayout.GroupByBox.BandLabelAppearance = appearance94;
            this.ugVegetablecrops.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugVegetablecrops.DisplayLayout.GroupByBox.Hidden = true;
            appearance95.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance95.BackColor2 = System.Drawing.SystemColors.Control;
            appearance95.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance95.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugVegetablecrops.DisplayLayout.GroupByBox.PromptAppearance = appearance95;
            this.ugVegetablecrops.DisplayLayout.MaxColScrollRegions = 1;
            this.ugVegetablecrops.DisplayLayout.MaxRowScrollRegions = 1;
            appearance92.BackColor = System.Drawing.SystemColors.Window;
            appearance92.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugVegetablecrops.DisplayLayout.Override.ActiveCellAppearance = appearance92;
            appearance81.BackColor = System.Drawing.SystemColors.Highlight;
            appearance81.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugVegetablecrops.DisplayLayout.Override.ActiveRowAppearance = appearance81;
            this.ugVegetablecrops.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugVegetablecrops.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance98.BackColor = System.Drawing.SystemColors.Window;
            this.ugVegetablecrops.DisplayLayout.Override.CardAreaAppearance = appearance98;
            appearance97.BorderColor = System.Drawing.Color.Silver;
            appearance97.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugVegetablecrops.DisplayLayout.Override.CellAppearance = appearance97;
            this.ugVegetablecrops.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugVegetablecrops.DisplayLayout.Override.CellPadding = 0;
            appearance96.BackColor = System.Drawing.SystemColors.Control;
            appearance96.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance96.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance96.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance96.BorderColor = System.Drawing.SystemColors.Window;
            this.ugVegetablecrops.DisplayLayout.Override.GroupByRowAppearance = appearance96;
            appearance99.TextHAlignAsString = "Left";
            this.ugVegetablecrops.DisplayLayout.Override.HeaderAppearance = appearance99;
            this.ugVegetablecrops.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugVegetablecrops.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance82.BackColor = System.Drawing.SystemColors.Window;
            appearance82.BorderColor = System.Drawing.Color.Silver;
            this.ugVegetablecrops.DisplayLayout.Override.RowAppearance = appearance82;
            this.ugVegetablecrops.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance100.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugVegetablecrops.DisplayLayout.Override.TemplateAddRowAppearance = appearance100;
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
            appearance101.Image = global::CMS.Properties.Resources.Cancel;
            this.uBtnCancelVegetablecrops.Appearance = appearance101;
            this.uBtnCancelVegetablecrops.Location = new System.Drawing.Point(139, 146);
            this.uBtnCancelVegetablecrops.Name = "uBtnCancelVegetablecrops";
            this.uBtnCancelVegetablecrops.Size = new System.Drawing.Size(75, 30);
            this.uBtnCancelVegetablecrops.TabIndex = 62;
            this.uBtnCancelVegetablecrops.Text = "Cancel";
            this.uBtnCancelVegetablecrops.Click += new System.EventHandler(this.uBtnCancelVegetablecrops_Click);
            // 
            // uBtnAddVegetablecrops
            // 
            appearance102.Image = global::CMS.Properties.Resources.Add;
            this.uBtnAddVegetablecrops.Appearance = appearance102;
            this.uBtnAddVegetablecrops.Location = new System.Drawing.Point(58, 146);
            this.uBtnAddVegetablecrops.Name = "uBtnAddVegetablecrops";
            this.uBtnAddVegetablecrops.Size = new System.Drawing.Size(75, 30);
            this.uBtnAddVegetablecrops.TabIndex = 61;
            this.uBtnAddVegetablecrops.Text = "Add";
            this.uBtnAddVegetablecrops.Click += new System.EventHandler(this.uBtnAddVegetablecrops_Click);
            // 
            // ultraLabel75
            // 
            appearance104.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel75.Appearance = appearance104;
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
            appearance105.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel76.Appearance = appearance105;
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
            appearance103.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel77.Appearance = appearance103;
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
            appearance107.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel78.Appearance = appearance107;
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
            this.ultraTabPageControl12.Size = new System.Drawing.Size(1012, 470);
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
            appearance108.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel165.Appearance = appearance108;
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
            appearance80.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel163.Appearance = appearance80;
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
            appearance90.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel79.Appearance = appearance90;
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
            appearance109.BackColor = System.Drawing.SystemColors.Window;
            appearance109.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugCommingYearSalesPlan.DisplayLayout.Appearance = appearance109;
            ultraGridColumn40.Header.Caption = "";
            ultraGridColumn40.Header.VisiblePosition = 0;
            ultraGridColumn40.RowLayoutColumnInfo.LabelPosition = Infragistics.Win.UltraWinGrid.LabelPosition.None;
            ultraGridColumn40.RowLayoutColumnInfo.OriginX = 0;
            ultraGridColumn40.RowLayoutColumnInfo.OriginY = 0;
            ultraGridColumn40.RowLayoutColumnInfo.ParentGroupIndex = 1;
            ultraGridColumn40.RowLayoutColumnInfo.ParentGroupKey = "Products";
            ultraGridColumn40.RowLayoutColumnInfo.PreferredCellSize = new System.Drawing.Size(76, 21);
            ultraGridColumn40.RowLayoutColumnInfo.PreferredLabelSize = new System.Drawing.Size(0, 26);
            ultraGridColumn40.RowLayoutColumnInfo.SpanX = 1;
            ultraGridColumn40.RowLayoutColumnInfo.SpanY = 2;
            ultraGridColumn32.Header.VisiblePosition = 1;
            ultraGridColumn32.Hidden = true;
            ultraGridColumn32.RowLayoutColumnInfo.LabelPosition = Infragistics.Win.UltraWinGrid.LabelPosition.None;
            ultraGridColumn32.RowLayoutColumnInfo.OriginX = 1;
            ultraGridColumn32.RowLayoutColumnInfo.OriginY = 0;
            ultraGridColumn32.RowLayoutColumnInfo.ParentGroupIndex = 1;
            ultraGridColumn32.RowLayoutColumnInfo.ParentGroupKey = "Products";
            ultraGridColumn32.RowLayoutColumnInfo.SpanX = 2;
            ultraGridColumn32.RowLayoutColumnInfo.SpanY = 2;
            ultraGridColumn33.Header.Caption = "";
            ultraGridColumn33.Header.VisiblePosition = 2;
            ultraGridColumn33.RowLayoutColumnInfo.LabelPosition = Infragistics.Win.UltraWinGrid.LabelPosition.None;
            ultraGridColumn33.RowLayoutColumnInfo.OriginX = 3;
            ultraGridColumn33.RowLayoutColumnInfo.OriginY = 0;
            ultraGridColumn33.RowLayoutColumnInfo.ParentGroupIndex = 1;
            ultraGridColumn33.RowLayoutColumnInfo.ParentGroupKey = "Products";
            ultraGridColumn33.RowLayoutColumnInfo.PreferredCellSize = new System.Drawing.Size(151, 21);
            ultraGridColumn33.RowLayoutColumnInfo.PreferredLabelSize = new System.Drawing.Size(0, 26);
            ultraGridColumn33.RowLayoutColumnInfo.SpanX = 2;
            ultraGridColumn33.RowLayoutColumnInfo.SpanY = 2;
            appearance60.TextHAlignAsString = "Center";
            ultraGridColumn41.Header.Appearance = appearance60;
            ultraGridColumn41.Header.Caption = "Year-1";
            ultraGridColumn41.Header.VisiblePosition = 3;
            ultraGridColumn41.RowLayoutColumnInfo.OriginX = 0;
            ultraGridColumn41.RowLayoutColumnInfo.OriginY = 0;
            ultraGridColumn41.RowLayoutColumnInfo.ParentGroupIndex = 0;
            ultraGridColumn41.RowLayoutColumnInfo.ParentGroupKey = "Quantity";
            ultraGridColumn41.RowLayoutColumnInfo.PreferredCellSize = new System.Drawing.Size(89, 21);
            ultraGridColumn41.RowLayoutColumnInfo.SpanX = 2;
            ultraGridColumn41.RowLayoutColumnInfo.SpanY = 2;
            appearance106.TextHAlignAsString = "Center";
            ultraGridColumn34.Header.Appearance = appearance106;
            ultraGridColumn34.Header.Caption = "Year-2";
            ultraGridColumn34.Header.VisiblePosition = 4;
            ultraGridColumn34.RowLayoutColumnInfo.OriginX = 2;
            ultraGridColumn34.RowLayoutColumnInfo.OriginY = 0;
            ultraGridColumn34.RowLayoutColumnInfo.ParentGroupIndex = 0;
            ultraGridColumn34.RowLayoutColumnInfo.ParentGroupKey = "Quantity";
            ultraGridColumn34.RowLayoutColumnInfo.PreferredCellSize = new System.Drawing.Size(91, 21);
            ultraGridColumn34.RowLayoutColumnInfo.SpanX = 2;
            ultraGridColumn34.RowLayoutColumnInfo.SpanY = 2;
            ultraGridColumn42.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always;
            ultraGridColumn42.Header.Caption = " ";
            ultraGridColumn42.Header.VisiblePosition = 5;
            ultraGridColumn42.RowLayoutColumnInfo.OriginX = 9;
            ultraGridColumn42.RowLayoutColumnInfo.OriginY = 0;
            ultraGridColumn42.RowLayoutColumnInfo.PreferredCellSize = new System.Drawing.Size(67, 0);
            ultraGridColumn42.RowLayoutColumnInfo.PreferredLabelSize = new System.Drawing.Size(0, 52);
            ultraGridColumn42.RowLayoutColumnInfo.SpanX = 1;
            ultraGridColumn42.RowLayoutColumnInfo.SpanY = 3;
            ultraGridColumn42.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button;
            ultraGridBand25.Columns.AddRange(new object[] {
            ultraGridColumn40,
            ultraGridColumn32,
            ultraGridColumn33,
            ultraGridColumn41,
            ultraGridColumn34,
            ultraGridColumn42});
            appearance117.TextHAlignAsString = "Right";
            ultraGridGroup5.CellAppearance = appearance117;
            appearance118.TextHAlignAsString = "Center";
            ultraGridGroup5.Header.Appearance = appearance118;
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
            ultraGridBand25.Groups.AddRange(new Infragistics.Win.UltraWinGrid.UltraGridGroup[] {
            ultraGridGroup5,
            ultraGridGroup6});
            ultraGridBand25.RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.GroupLayout;
            this.ugCommingYearSalesPlan.DisplayLayout.BandsSerializer.Add(ultraGridBand25);
            this.ugCommingYearSalesPlan.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugCommingYearSalesPlan.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False;
            appearance111.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance111.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance111.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance111.BorderColor = System.Drawing.SystemColors.Window;
            this.ugCommingYearSalesPlan.DisplayLayout.GroupByBox.Appearance = appearance111;
            appearance112.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugCommingYearSalesPlan.DisplayLayout.GroupByBox.BandLabelAppearance = appearance112;
            this.ugCommingYearSalesPlan.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugCommingYearSalesPlan.DisplayLayout.GroupByBox.Hidden = true;
            appearance113.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance113.BackColor2 = System.Drawing.SystemColors.Control;
            appearance113.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance113.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugCommingYearSalesPlan.DisplayLayout.GroupByBox.PromptAppearance = appearance113;
            this.ugCommingYearSalesPlan.DisplayLayout.MaxColScrollRegions = 1;
            this.ugCommingYearSalesPlan.DisplayLayout.MaxRowScrollRegions = 1;
            appearance83.BackColor = System.Drawing.SystemColors.Window;
            appearance83.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.ActiveCellAppearance = appearance83;
            appearance84.BackColor = System.Drawing.SystemColors.Highlight;
            appearance84.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.ActiveRowAppearance = appearance84;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance85.BackColor = System.Drawing.SystemColors.Window;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.CardAreaAppearance = appearance85;
            appearance86.BorderColor = System.Drawing.Color.Silver;
            appearance86.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.CellAppearance = appearance86;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.CellPadding = 0;
            appearance87.BackColor = System.Drawing.SystemColors.Control;
            appearance87.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance87.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance87.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance87.BorderColor = System.Drawing.SystemColors.Window;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.GroupByRowAppearance = appearance87;
            appearance88.TextHAlignAsString = "Left";
            this.ugCommingYearSalesPlan.DisplayLayout.Override.HeaderAppearance = appearance88;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance89.BackColor = System.Drawing.SystemColors.Window;
            appearance89.BorderColor = System.Drawing.Color.Silver;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.RowAppearance = appearance89;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance110.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugCommingYearSalesPlan.DisplayLayout.Override.TemplateAddRowAppearance = appearance110;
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
            appearance114.Image = global::CMS.Properties.Resources.Cancel;
            this.uBtnCancelSalesPlan.Appearance = appearance114;
            this.uBtnCancelSalesPlan.Location = new System.Drawing.Point(147, 128);
            this.uBtnCancelSalesPlan.Name = "uBtnCancelSalesPlan";
            this.uBtnCancelSalesPlan.Size = new System.Drawing.Size(75, 30);
            this.uBtnCancelSalesPlan.TabIndex = 62;
            this.uBtnCancelSalesPlan.Text = "Cancel";
            this.uBtnCancelSalesPlan.Click += new System.EventHandler(this.uBtnCancelSalesPlan_Click);
            // 
            // uBtnAddSalesPlan
            // 
            appearance115.Image = global::CMS.Properties.Resources.Add;
            this.uBtnAddSalesPlan.Appearance = appearance115;
            this.uBtnAddSalesPlan.Location = new System.Drawing.Point(7, 128);
            this.uBtnAddSalesPlan.Name = "uBtnAddSalesPlan";
            this.uBtnAddSalesPlan.Size = new System.Drawing.Size(75, 30);
            this.uBtnAddSalesPlan.TabIndex = 61;
            this.uBtnAddSalesPlan.Text = "Add";
            this.uBtnAddSalesPlan.Click += new System.EventHandler(this.uBtnAddSalesPlan_Click);
            // 
            // ultraLabel80
            // 
            appearance116.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel80.Appearance = appearance116;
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
        }
    }
}
