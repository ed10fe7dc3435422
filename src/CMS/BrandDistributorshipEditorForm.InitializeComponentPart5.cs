/*
 * Lays out crop, herbicide, pesticide and fungicide entry controls and configures three matching
 * grids.
 */
using Infragistics.Win;
using Infragistics.Win.UltraWinGrid;
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Windows.Forms;

namespace CMS
{
    public partial class BrandDistributorshipEditorForm : BaseForm
    {
        /// <summary>
        /// Each grid hides Category and shows Remove as a button column.
        /// </summary>
        private void InitializeComponentPart5()
        {
            Infragistics.Win.Appearance appearance1 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance35 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance36 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance3 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance28 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance39 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ugHerbicidesSold_Band_0 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugColCategoryHerbicides = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Category");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugColMoleculesHerbicides = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Molecules");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugColCropsHerbicides = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Crops");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugColKeyBrandsHerbicides = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyBrands");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugColApproxVolHerbicides = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproximateVolumeInMT");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugColAction = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 0);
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
            Infragistics.Win.Appearance appearance37 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance38 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance52 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance53 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance54 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance56 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance57 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ugPesticidesSold_Band_0 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugColCategoryPesticides = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Category");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugColMoleculesPesticides = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Molecules");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugColCropsPesticides = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Crops");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugColKeyBrandsPesticides = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyBrands");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugColApproxVolPesticides = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproximateVolumeInMT");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugColActionPesticides = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 0);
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
            Infragistics.Win.Appearance appearance69 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance70 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance71 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance72 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance73 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance74 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance75 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ugFungicidesSold_Band_0 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugColCategoryFungicides = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Category");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugColMoleculesFungicides = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Molecules");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugColCropsFungicides = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Crops");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugColKeyBrandsFungicides = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyBrands");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugColApproxVolFungicides = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproximateVolumeInMT");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugColActionFungicides = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 0);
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
            this.uTxtApproxVolumeCrop.Name = "uTxtApproxVolumeCrop";
            this.uTxtApproxVolumeCrop.Size = new System.Drawing.Size(79, 23);
            this.uTxtApproxVolumeCrop.TabIndex = 3;
            //
            // ultraLabel60
            //
            appearance1.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel60.Appearance = appearance1;
            this.ultraLabel60.AutoSize = true;
            this.ultraLabel60.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel60.Location = new System.Drawing.Point(8, 88);
            this.ultraLabel60.Name = "ultraLabel60";
            this.ultraLabel60.Size = new System.Drawing.Size(75, 16);
            this.ultraLabel60.TabIndex = 58;
            this.ultraLabel60.Text = "Approx. Area";
            //
            // uTxtApproxAreaCrop
            //
            this.uTxtApproxAreaCrop.Location = new System.Drawing.Point(98, 84);
            this.uTxtApproxAreaCrop.Name = "uTxtApproxAreaCrop";
            this.uTxtApproxAreaCrop.Size = new System.Drawing.Size(116, 23);
            this.uTxtApproxAreaCrop.TabIndex = 2;
            //
            // ultraLabel61
            //
            appearance35.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel61.Appearance = appearance35;
            this.ultraLabel61.AutoSize = true;
            this.ultraLabel61.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel61.Location = new System.Drawing.Point(8, 58);
            this.ultraLabel61.Name = "ultraLabel61";
            this.ultraLabel61.Size = new System.Drawing.Size(30, 16);
            this.ultraLabel61.TabIndex = 56;
            this.ultraLabel61.Text = "Crop";
            //
            // uTxtCropName
            //
            this.uTxtCropName.Location = new System.Drawing.Point(47, 54);
            this.uTxtCropName.Name = "uTxtCropName";
            this.uTxtCropName.Size = new System.Drawing.Size(167, 23);
            this.uTxtCropName.TabIndex = 1;
            //
            // ultraLabel62
            //
            appearance36.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel62.Appearance = appearance36;
            this.ultraLabel62.AutoSize = true;
            this.ultraLabel62.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel62.Location = new System.Drawing.Point(7, 31);
            this.ultraLabel62.Name = "ultraLabel62";
            this.ultraLabel62.Size = new System.Drawing.Size(31, 16);
            this.ultraLabel62.TabIndex = 54;
            this.ultraLabel62.Text = "Type";
            //
            // ultraGroupBox11
            //
            this.ultraGroupBox11.Controls.Add(this.uBtnCancelHerbicides);
            this.ultraGroupBox11.Controls.Add(this.uBtnAddHerbicides);
            this.ultraGroupBox11.Controls.Add(this.ugHerbicidesSold);
            this.ultraGroupBox11.Controls.Add(this.ultraLabel63);
            this.ultraGroupBox11.Controls.Add(this.uTxtApproxVolumeHerbicides);
            this.ultraGroupBox11.Controls.Add(this.ultraLabel64);
            this.ultraGroupBox11.Controls.Add(this.uTxtKeyBrandsHerbicides);
            this.ultraGroupBox11.Controls.Add(this.ultraLabel65);
            this.ultraGroupBox11.Controls.Add(this.uTxtCropsHerbicides);
            this.ultraGroupBox11.Controls.Add(this.ultraLabel66);
            this.ultraGroupBox11.Controls.Add(this.uTxtMoleculesHerbicides);
            this.ultraGroupBox11.Location = new System.Drawing.Point(18, 234);
            this.ultraGroupBox11.Name = "ultraGroupBox11";
            this.ultraGroupBox11.Size = new System.Drawing.Size(811, 186);
            this.ultraGroupBox11.TabIndex = 2;
            this.ultraGroupBox11.Text = "Which are the key Herbicides sold in this area?";
            //
            // uBtnCancelHerbicides
            //
            appearance3.Image = global::CMS.Properties.Resources.Cancel;
            this.uBtnCancelHerbicides.Appearance = appearance3;
            this.uBtnCancelHerbicides.Location = new System.Drawing.Point(139, 146);
            this.uBtnCancelHerbicides.Name = "uBtnCancelHerbicides";
            this.uBtnCancelHerbicides.Size = new System.Drawing.Size(75, 30);
            this.uBtnCancelHerbicides.TabIndex = 5;
            this.uBtnCancelHerbicides.Text = "Cancel";
            this.uBtnCancelHerbicides.Click += new System.EventHandler(this.uBtnCancelHerbicides_Click);
            //
            // uBtnAddHerbicides
            //
            appearance28.Image = global::CMS.Properties.Resources.Add;
            this.uBtnAddHerbicides.Appearance = appearance28;
            this.uBtnAddHerbicides.Location = new System.Drawing.Point(8, 146);
            this.uBtnAddHerbicides.Name = "uBtnAddHerbicides";
            this.uBtnAddHerbicides.Size = new System.Drawing.Size(75, 30);
            this.uBtnAddHerbicides.TabIndex = 4;
            this.uBtnAddHerbicides.Text = "Add";
            this.uBtnAddHerbicides.Click += new System.EventHandler(this.uBtnAddHerbicides_Click);
            //
            // ugHerbicidesSold
            //
            appearance39.BackColor = System.Drawing.SystemColors.Window;
            appearance39.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugHerbicidesSold.DisplayLayout.Appearance = appearance39;
            ugColCategoryHerbicides.Header.VisiblePosition = 0;
            ugColCategoryHerbicides.Hidden = true;
            ugColMoleculesHerbicides.Header.VisiblePosition = 1;
            ugColCropsHerbicides.Header.VisiblePosition = 2;
            ugColKeyBrandsHerbicides.Header.Caption = "Key Brands";
            ugColKeyBrandsHerbicides.Header.VisiblePosition = 3;
            ugColApproxVolHerbicides.Header.Caption = "Approx. Volume";
            ugColApproxVolHerbicides.Header.VisiblePosition = 4;
            ugColAction.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always;
            ugColAction.Header.Caption = "";
            ugColAction.Header.VisiblePosition = 5;
            ugColAction.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button;
            ugHerbicidesSold_Band_0.Columns.AddRange(new object[] {
            ugColCategoryHerbicides,
            ugColMoleculesHerbicides,
            ugColCropsHerbicides,
            ugColKeyBrandsHerbicides,
            ugColApproxVolHerbicides,
            ugColAction});
            this.ugHerbicidesSold.DisplayLayout.BandsSerializer.Add(ugHerbicidesSold_Band_0);
            this.ugHerbicidesSold.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugHerbicidesSold.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False;
            appearance40.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance40.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance40.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance40.BorderColor = System.Drawing.SystemColors.Window;
            this.ugHerbicidesSold.DisplayLayout.GroupByBox.Appearance = appearance40;
            appearance41.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugHerbicidesSold.DisplayLayout.GroupByBox.BandLabelAppearance = appearance41;
            this.ugHerbicidesSold.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugHerbicidesSold.DisplayLayout.GroupByBox.Hidden = true;
            appearance42.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance42.BackColor2 = System.Drawing.SystemColors.Control;
            appearance42.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance42.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugHerbicidesSold.DisplayLayout.GroupByBox.PromptAppearance = appearance42;
            this.ugHerbicidesSold.DisplayLayout.MaxColScrollRegions = 1;
            this.ugHerbicidesSold.DisplayLayout.MaxRowScrollRegions = 1;
            appearance43.BackColor = System.Drawing.SystemColors.Window;
            appearance43.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugHerbicidesSold.DisplayLayout.Override.ActiveCellAppearance = appearance43;
            appearance44.BackColor = System.Drawing.SystemColors.Highlight;
            appearance44.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugHerbicidesSold.DisplayLayout.Override.ActiveRowAppearance = appearance44;
            this.ugHerbicidesSold.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugHerbicidesSold.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance45.BackColor = System.Drawing.SystemColors.Window;
            this.ugHerbicidesSold.DisplayLayout.Override.CardAreaAppearance = appearance45;
            appearance46.BorderColor = System.Drawing.Color.Silver;
            appearance46.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugHerbicidesSold.DisplayLayout.Override.CellAppearance = appearance46;
            this.ugHerbicidesSold.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugHerbicidesSold.DisplayLayout.Override.CellPadding = 0;
            appearance47.BackColor = System.Drawing.SystemColors.Control;
            appearance47.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance47.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance47.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance47.BorderColor = System.Drawing.SystemColors.Window;
            this.ugHerbicidesSold.DisplayLayout.Override.GroupByRowAppearance = appearance47;
            appearance48.TextHAlignAsString = "Left";
            this.ugHerbicidesSold.DisplayLayout.Override.HeaderAppearance = appearance48;
            this.ugHerbicidesSold.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugHerbicidesSold.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance49.BackColor = System.Drawing.SystemColors.Window;
            appearance49.BorderColor = System.Drawing.Color.Silver;
            this.ugHerbicidesSold.DisplayLayout.Override.RowAppearance = appearance49;
            this.ugHerbicidesSold.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance50.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugHerbicidesSold.DisplayLayout.Override.TemplateAddRowAppearance = appearance50;
            this.ugHerbicidesSold.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.ugHerbicidesSold.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.ugHerbicidesSold.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
            this.ugHerbicidesSold.Location = new System.Drawing.Point(224, 23);
            this.ugHerbicidesSold.Name = "ugHerbicidesSold";
            this.ugHerbicidesSold.Size = new System.Drawing.Size(573, 153);
            this.ugHerbicidesSold.TabIndex = 6;
            this.ugHerbicidesSold.Text = "Herbicides";
            this.ugHerbicidesSold.InitializeRow += new Infragistics.Win.UltraWinGrid.InitializeRowEventHandler(this.ugHerbicidesSold_InitializeRow);
            this.ugHerbicidesSold.ClickCellButton += new Infragistics.Win.UltraWinGrid.CellEventHandler(this.ugHerbicidesSold_ClickCellButton);
            //
            // ultraLabel63
            //
            appearance37.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel63.Appearance = appearance37;
            this.ultraLabel63.AutoSize = true;
            this.ultraLabel63.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel63.Location = new System.Drawing.Point(7, 116);
            this.ultraLabel63.Name = "ultraLabel63";
            this.ultraLabel63.Size = new System.Drawing.Size(91, 16);
            this.ultraLabel63.TabIndex = 60;
            this.ultraLabel63.Text = "Approx. Volume";
            //
            // uTxtApproxVolumeHerbicides
            //
            this.uTxtApproxVolumeHerbicides.Location = new System.Drawing.Point(102, 112);
            this.uTxtApproxVolumeHerbicides.Name = "uTxtApproxVolumeHerbicides";
            this.uTxtApproxVolumeHerbicides.Size = new System.Drawing.Size(112, 23);
            this.uTxtApproxVolumeHerbicides.TabIndex = 3;
            //
            // ultraLabel64
            //
            appearance38.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel64.Appearance = appearance38;
            this.ultraLabel64.AutoSize = true;
            this.ultraLabel64.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel64.Location = new System.Drawing.Point(6, 87);
            this.ultraLabel64.Name = "ultraLabel64";
            this.ultraLabel64.Size = new System.Drawing.Size(66, 16);
            this.ultraLabel64.TabIndex = 58;
            this.ultraLabel64.Text = "Key Brands";
            //
            // uTxtKeyBrandsHerbicides
            //
            this.uTxtKeyBrandsHerbicides.Location = new System.Drawing.Point(78, 83);
            this.uTxtKeyBrandsHerbicides.Name = "uTxtKeyBrandsHerbicides";
            this.uTxtKeyBrandsHerbicides.Size = new System.Drawing.Size(136, 23);
            this.uTxtKeyBrandsHerbicides.TabIndex = 2;
            //
            // ultraLabel65
            //
            appearance52.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel65.Appearance = appearance52;
            this.ultraLabel65.AutoSize = true;
            this.ultraLabel65.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel65.Location = new System.Drawing.Point(6, 57);
            this.ultraLabel65.Name = "ultraLabel65";
            this.ultraLabel65.Size = new System.Drawing.Size(35, 16);
            this.ultraLabel65.TabIndex = 56;
            this.ultraLabel65.Text = "Crops";
            //
            // uTxtCropsHerbicides
            //
            this.uTxtCropsHerbicides.Location = new System.Drawing.Point(47, 53);
            this.uTxtCropsHerbicides.Name = "uTxtCropsHerbicides";
            this.uTxtCropsHerbicides.Size = new System.Drawing.Size(167, 23);
            this.uTxtCropsHerbicides.TabIndex = 1;
            //
            // ultraLabel66
            //
            appearance53.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel66.Appearance = appearance53;
            this.ultraLabel66.AutoSize = true;
            this.ultraLabel66.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel66.Location = new System.Drawing.Point(6, 27);
            this.ultraLabel66.Name = "ultraLabel66";
            this.ultraLabel66.Size = new System.Drawing.Size(57, 16);
            this.ultraLabel66.TabIndex = 54;
            this.ultraLabel66.Text = "Molecules";
            //
            // uTxtMoleculesHerbicides
            //
            this.uTxtMoleculesHerbicides.Location = new System.Drawing.Point(69, 23);
            this.uTxtMoleculesHerbicides.Name = "uTxtMoleculesHerbicides";
            this.uTxtMoleculesHerbicides.Size = new System.Drawing.Size(145, 23);
            this.uTxtMoleculesHerbicides.TabIndex = 0;
            //
            // uTxtAreaOfOperation
            //
            this.uTxtAreaOfOperation.Location = new System.Drawing.Point(407, 14);
            this.uTxtAreaOfOperation.Name = "uTxtAreaOfOperation";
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
            // uTabPageCtrlCompanyInfo5
            //
            this.uTabPageCtrlCompanyInfo5.Controls.Add(this.ultraGroupBox13);
            this.uTabPageCtrlCompanyInfo5.Controls.Add(this.ultraGroupBox12);
            this.uTabPageCtrlCompanyInfo5.Location = new System.Drawing.Point(-10000, -10000);
            this.uTabPageCtrlCompanyInfo5.Name = "uTabPageCtrlCompanyInfo5";
            this.uTabPageCtrlCompanyInfo5.Size = new System.Drawing.Size(992, 448);
            //
            // ultraGroupBox13
            //
            this.ultraGroupBox13.Controls.Add(this.uTxtCancelPesticides);
            this.ultraGroupBox13.Controls.Add(this.uBtnAddPesticides);
            this.ultraGroupBox13.Controls.Add(this.ugPesticidesSold);
            this.ultraGroupBox13.Controls.Add(this.ultraLabel71);
            this.ultraGroupBox13.Controls.Add(this.uTxtApproxVolumePesticides);
            this.ultraGroupBox13.Controls.Add(this.ultraLabel72);
            this.ultraGroupBox13.Controls.Add(this.uTxtKeyBrandsPesticides);
            this.ultraGroupBox13.Controls.Add(this.ultraLabel73);
            this.ultraGroupBox13.Controls.Add(this.uTxtCropsPesticides);
            this.ultraGroupBox13.Controls.Add(this.ultraLabel74);
            this.ultraGroupBox13.Controls.Add(this.uTxtMoleculesPesticides);
            this.ultraGroupBox13.Location = new System.Drawing.Point(18, 210);
            this.ultraGroupBox13.Name = "ultraGroupBox13";
            this.ultraGroupBox13.Size = new System.Drawing.Size(816, 186);
            this.ultraGroupBox13.TabIndex = 66;
            this.ultraGroupBox13.Text = "Which are the key Pesticides sold in this area?";
            //
            // uTxtCancelPesticides
            //
            appearance54.Image = global::CMS.Properties.Resources.Cancel;
            this.uTxtCancelPesticides.Appearance = appearance54;
            this.uTxtCancelPesticides.Location = new System.Drawing.Point(139, 150);
            this.uTxtCancelPesticides.Name = "uTxtCancelPesticides";
            this.uTxtCancelPesticides.Size = new System.Drawing.Size(75, 30);
            this.uTxtCancelPesticides.TabIndex = 5;
            this.uTxtCancelPesticides.Text = "Cancel";
            this.uTxtCancelPesticides.Click += new System.EventHandler(this.uBtnCancelPesticides_Click);
            //
            // uBtnAddPesticides
            //
            appearance56.Image = global::CMS.Properties.Resources.Add;
            this.uBtnAddPesticides.Appearance = appearance56;
            this.uBtnAddPesticides.Location = new System.Drawing.Point(7, 150);
            this.uBtnAddPesticides.Name = "uBtnAddPesticides";
            this.uBtnAddPesticides.Size = new System.Drawing.Size(75, 30);
            this.uBtnAddPesticides.TabIndex = 4;
            this.uBtnAddPesticides.Text = "Add";
            this.uBtnAddPesticides.Click += new System.EventHandler(this.uBtnAddPesticides_Click);
            //
            // ugPesticidesSold
            //
            appearance57.BackColor = System.Drawing.SystemColors.Window;
            appearance57.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugPesticidesSold.DisplayLayout.Appearance = appearance57;
            ugColCategoryPesticides.Header.VisiblePosition = 0;
            ugColCategoryPesticides.Hidden = true;
            ugColMoleculesPesticides.Header.VisiblePosition = 1;
            ugColCropsPesticides.Header.VisiblePosition = 2;
            ugColKeyBrandsPesticides.Header.Caption = "Key Brands";
            ugColKeyBrandsPesticides.Header.VisiblePosition = 3;
            ugColApproxVolPesticides.Header.Caption = "Approx. Volume";
            ugColApproxVolPesticides.Header.VisiblePosition = 4;
            ugColActionPesticides.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always;
            ugColActionPesticides.Header.Caption = "";
            ugColActionPesticides.Header.VisiblePosition = 5;
            ugColActionPesticides.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button;
            ugPesticidesSold_Band_0.Columns.AddRange(new object[] {
            ugColCategoryPesticides,
            ugColMoleculesPesticides,
            ugColCropsPesticides,
            ugColKeyBrandsPesticides,
            ugColApproxVolPesticides,
            ugColActionPesticides});
            this.ugPesticidesSold.DisplayLayout.BandsSerializer.Add(ugPesticidesSold_Band_0);
            this.ugPesticidesSold.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugPesticidesSold.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False;
            appearance58.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance58.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance58.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance58.BorderColor = System.Drawing.SystemColors.Window;
            this.ugPesticidesSold.DisplayLayout.GroupByBox.Appearance = appearance58;
            appearance59.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugPesticidesSold.DisplayLayout.GroupByBox.BandLabelAppearance = appearance59;
            this.ugPesticidesSold.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugPesticidesSold.DisplayLayout.GroupByBox.Hidden = true;
            appearance60.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance60.BackColor2 = System.Drawing.SystemColors.Control;
            appearance60.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance60.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugPesticidesSold.DisplayLayout.GroupByBox.PromptAppearance = appearance60;
            this.ugPesticidesSold.DisplayLayout.MaxColScrollRegions = 1;
            this.ugPesticidesSold.DisplayLayout.MaxRowScrollRegions = 1;
            appearance61.BackColor = System.Drawing.SystemColors.Window;
            appearance61.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugPesticidesSold.DisplayLayout.Override.ActiveCellAppearance = appearance61;
            appearance62.BackColor = System.Drawing.SystemColors.Highlight;
            appearance62.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugPesticidesSold.DisplayLayout.Override.ActiveRowAppearance = appearance62;
            this.ugPesticidesSold.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugPesticidesSold.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance63.BackColor = System.Drawing.SystemColors.Window;
            this.ugPesticidesSold.DisplayLayout.Override.CardAreaAppearance = appearance63;
            appearance64.BorderColor = System.Drawing.Color.Silver;
            appearance64.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugPesticidesSold.DisplayLayout.Override.CellAppearance = appearance64;
            this.ugPesticidesSold.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugPesticidesSold.DisplayLayout.Override.CellPadding = 0;
            appearance65.BackColor = System.Drawing.SystemColors.Control;
            appearance65.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance65.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance65.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance65.BorderColor = System.Drawing.SystemColors.Window;
            this.ugPesticidesSold.DisplayLayout.Override.GroupByRowAppearance = appearance65;
            appearance66.TextHAlignAsString = "Left";
            this.ugPesticidesSold.DisplayLayout.Override.HeaderAppearance = appearance66;
            this.ugPesticidesSold.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugPesticidesSold.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance67.BackColor = System.Drawing.SystemColors.Window;
            appearance67.BorderColor = System.Drawing.Color.Silver;
            this.ugPesticidesSold.DisplayLayout.Override.RowAppearance = appearance67;
            this.ugPesticidesSold.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance68.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugPesticidesSold.DisplayLayout.Override.TemplateAddRowAppearance = appearance68;
            this.ugPesticidesSold.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.ugPesticidesSold.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.ugPesticidesSold.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
            this.ugPesticidesSold.Location = new System.Drawing.Point(231, 27);
            this.ugPesticidesSold.Name = "ugPesticidesSold";
            this.ugPesticidesSold.Size = new System.Drawing.Size(573, 153);
            this.ugPesticidesSold.TabIndex = 6;
            this.ugPesticidesSold.Text = "Pesticides";
            this.ugPesticidesSold.InitializeRow += new Infragistics.Win.UltraWinGrid.InitializeRowEventHandler(this.ugPesticidesSold_InitializeRow);
            this.ugPesticidesSold.ClickCellButton += new Infragistics.Win.UltraWinGrid.CellEventHandler(this.ugPesticidesSold_ClickCellButton);
            //
            // ultraLabel71
            //
            appearance69.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel71.Appearance = appearance69;
            this.ultraLabel71.AutoSize = true;
            this.ultraLabel71.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel71.Location = new System.Drawing.Point(7, 116);
            this.ultraLabel71.Name = "ultraLabel71";
            this.ultraLabel71.Size = new System.Drawing.Size(91, 16);
            this.ultraLabel71.TabIndex = 60;
            this.ultraLabel71.Text = "Approx. Volume";
            //
            // uTxtApproxVolumePesticides
            //
            this.uTxtApproxVolumePesticides.Location = new System.Drawing.Point(102, 112);
            this.uTxtApproxVolumePesticides.Name = "uTxtApproxVolumePesticides";
            this.uTxtApproxVolumePesticides.Size = new System.Drawing.Size(112, 23);
            this.uTxtApproxVolumePesticides.TabIndex = 3;
            //
            // ultraLabel72
            //
            appearance70.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel72.Appearance = appearance70;
            this.ultraLabel72.AutoSize = true;
            this.ultraLabel72.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel72.Location = new System.Drawing.Point(6, 87);
            this.ultraLabel72.Name = "ultraLabel72";
            this.ultraLabel72.Size = new System.Drawing.Size(66, 16);
            this.ultraLabel72.TabIndex = 58;
            this.ultraLabel72.Text = "Key Brands";
            //
            // uTxtKeyBrandsPesticides
            //
            this.uTxtKeyBrandsPesticides.Location = new System.Drawing.Point(78, 83);
            this.uTxtKeyBrandsPesticides.Name = "uTxtKeyBrandsPesticides";
            this.uTxtKeyBrandsPesticides.Size = new System.Drawing.Size(136, 23);
            this.uTxtKeyBrandsPesticides.TabIndex = 2;
            //
            // ultraLabel73
            //
            appearance71.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel73.Appearance = appearance71;
            this.ultraLabel73.AutoSize = true;
            this.ultraLabel73.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel73.Location = new System.Drawing.Point(6, 57);
            this.ultraLabel73.Name = "ultraLabel73";
            this.ultraLabel73.Size = new System.Drawing.Size(35, 16);
            this.ultraLabel73.TabIndex = 56;
            this.ultraLabel73.Text = "Crops";
            //
            // uTxtCropsPesticides
            //
            this.uTxtCropsPesticides.Location = new System.Drawing.Point(47, 53);
            this.uTxtCropsPesticides.Name = "uTxtCropsPesticides";
            this.uTxtCropsPesticides.Size = new System.Drawing.Size(167, 23);
            this.uTxtCropsPesticides.TabIndex = 1;
            //
            // ultraLabel74
            //
            appearance72.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel74.Appearance = appearance72;
            this.ultraLabel74.AutoSize = true;
            this.ultraLabel74.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ultraLabel74.Location = new System.Drawing.Point(6, 27);
            this.ultraLabel74.Name = "ultraLabel74";
            this.ultraLabel74.Size = new System.Drawing.Size(57, 16);
            this.ultraLabel74.TabIndex = 54;
            this.ultraLabel74.Text = "Molecules";
            //
            // uTxtMoleculesPesticides
            //
            this.uTxtMoleculesPesticides.Location = new System.Drawing.Point(69, 23);
            this.uTxtMoleculesPesticides.Name = "uTxtMoleculesPesticides";
            this.uTxtMoleculesPesticides.Size = new System.Drawing.Size(145, 23);
            this.uTxtMoleculesPesticides.TabIndex = 0;
            //
            // ultraGroupBox12
            //
            this.ultraGroupBox12.Controls.Add(this.uBtnCancelFungicides);
            this.ultraGroupBox12.Controls.Add(this.uBtnAddFungicides);
            this.ultraGroupBox12.Controls.Add(this.ugFungicidesSold);
            this.ultraGroupBox12.Controls.Add(this.ultraLabel67);
            this.ultraGroupBox12.Controls.Add(this.uTxtApproxVolumeFungicides);
            this.ultraGroupBox12.Controls.Add(this.ultraLabel68);
            this.ultraGroupBox12.Controls.Add(this.uTxtKeyBrandsFungicides);
            this.ultraGroupBox12.Controls.Add(this.ultraLabel69);
            this.ultraGroupBox12.Controls.Add(this.uTxtCropsFungicides);
            this.ultraGroupBox12.Controls.Add(this.ultraLabel70);
            this.ultraGroupBox12.Controls.Add(this.uTxtMoleculesFungicides);
            this.ultraGroupBox12.Location = new System.Drawing.Point(18, 18);
            this.ultraGroupBox12.Name = "ultraGroupBox12";
            this.ultraGroupBox12.Size = new System.Drawing.Size(816, 186);
            this.ultraGroupBox12.TabIndex = 65;
            this.ultraGroupBox12.Text = "Which are the key Fungicides sold in this area?";
            //
            // uBtnCancelFungicides
            //
            appearance73.Image = global::CMS.Properties.Resources.Cancel;
            this.uBtnCancelFungicides.Appearance = appearance73;
            this.uBtnCancelFungicides.Location = new System.Drawing.Point(139, 144);
            this.uBtnCancelFungicides.Name = "uBtnCancelFungicides";
            this.uBtnCancelFungicides.Size = new System.Drawing.Size(75, 30);
            this.uBtnCancelFungicides.TabIndex = 5;
            this.uBtnCancelFungicides.Text = "Cancel";
            this.uBtnCancelFungicides.Click += new System.EventHandler(this.uBtnCancelFungicides_Click);
            //
            // uBtnAddFungicides
            //
            appearance74.Image = global::CMS.Properties.Resources.Add;
            this.uBtnAddFungicides.Appearance = appearance74;
            this.uBtnAddFungicides.Location = new System.Drawing.Point(7, 144);
            this.uBtnAddFungicides.Name = "uBtnAddFungicides";
            this.uBtnAddFungicides.Size = new System.Drawing.Size(75, 30);
            this.uBtnAddFungicides.TabIndex = 4;
            this.uBtnAddFungicides.Text = "Add";
            this.uBtnAddFungicides.Click += new System.EventHandler(this.uBtnAddFungicides_Click);
            //
            // ugFungicidesSold
            //
            appearance75.BackColor = System.Drawing.SystemColors.Window;
            appearance75.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugFungicidesSold.DisplayLayout.Appearance = appearance75;
            ugColCategoryFungicides.Header.VisiblePosition = 0;
            ugColCategoryFungicides.Hidden = true;
            ugColMoleculesFungicides.Header.VisiblePosition = 1;
            ugColCropsFungicides.Header.VisiblePosition = 2;
            ugColKeyBrandsFungicides.Header.Caption = "Key Brands";
            ugColKeyBrandsFungicides.Header.VisiblePosition = 3;
            ugColApproxVolFungicides.Header.Caption = "Approx. Volume";
            ugColApproxVolFungicides.Header.VisiblePosition = 4;
            ugColActionFungicides.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always;
            ugColActionFungicides.Header.Caption = "";
            ugColActionFungicides.Header.VisiblePosition = 5;
            ugColActionFungicides.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button;
            ugFungicidesSold_Band_0.Columns.AddRange(new object[] {
            ugColCategoryFungicides,
            ugColMoleculesFungicides,
            ugColCropsFungicides,
            ugColKeyBrandsFungicides,
            ugColApproxVolFungicides,
            ugColActionFungicides});
            this.ugFungicidesSold.DisplayLayout.BandsSerializer.Add(ugFungicidesSold_Band_0);
            this.ugFungicidesSold.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugFungicidesSold.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False;
            appearance76.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance76.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance76.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance76.BorderColor = System.Drawing.SystemColors.Window;
            this.ugFungicidesSold.DisplayLayout.GroupByBox.Appearance = appearance76;
            appearance77.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugFungicidesSold.DisplayLayout.GroupByBox.BandLabelAppearance = appearance77;
            this.ugFungicidesSold.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugFungicidesSold.DisplayLayout.GroupByBox.Hidden = true;
            appearance78.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance78.BackColor2 = System.Drawing.SystemColors.Control;
            appearance78.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance78.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugFungicidesSold.DisplayLayout.GroupByBox.PromptAppearance = appearance78;
            this.ugFungicidesSold.DisplayLayout.MaxColScrollRegions = 1;
            this.ugFungicidesSold.DisplayLayout.MaxRowScrollRegions = 1;
            appearance79.BackColor = System.Drawing.SystemColors.Window;
            appearance79.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugFungicidesSold.DisplayLayout.Override.ActiveCellAppearance = appearance79;
            appearance80.BackColor = System.Drawing.SystemColors.Highlight;
            appearance80.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugFungicidesSold.DisplayLayout.Override.ActiveRowAppearance = appearance80;
            this.ugFungicidesSold.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugFungicidesSold.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance81.BackColor = System.Drawing.SystemColors.Window;
            this.ugFungicidesSold.DisplayLayout.Override.CardAreaAppearance = appearance81;
            appearance82.BorderColor = System.Drawing.Color.Silver;
            appearance82.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugFungicidesSold.DisplayLayout.Override.CellAppearance = appearance82;
            this.ugFungicidesSold.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugFungicidesSold.DisplayLayout.Override.CellPadding = 0;
            appearance83.BackColor = System.Drawing.SystemColors.Control;
            appearance83.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance83.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance83.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance83.BorderColor = System.Drawing.SystemColors.Window;
            this.ugFungicidesSold.DisplayLayout.Override.GroupByRowAppearance = appearance83;
            appearance84.TextHAlignAsString = "Left";
            this.ugFungicidesSold.DisplayLayout.Override.HeaderAppearance = appearance84;
            this.ugFungicidesSold.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugFungicidesSold.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance85.BackColor = System.Drawing.SystemColors.Window;
            appearance85.BorderColor = System.Drawing.Color.Silver;
            this.ugFungicidesSold.DisplayLayout.Override.RowAppearance = appearance85;
            this.ugFungicidesSold.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance86.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugFungicidesSold.DisplayLayout.Override.TemplateAddRowAppearance = appearance86;
            this.ugFungicidesSold.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.ugFungicidesSold.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.ugFungicidesSold.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
            this.ugFungicidesSold.Location = new System.Drawing.Point(231, 21);
            this.ugFungicidesSold.Name = "ugFungicidesSold";
        }
    }
}
