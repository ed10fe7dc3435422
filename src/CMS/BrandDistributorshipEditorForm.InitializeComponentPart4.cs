#region namespace

using Infragistics.Win;
using Infragistics.Win.UltraWinGrid;
using Infragistics.Win.UltraWinTabControl;
using Infragistics.Win.UltraWinToolbars;
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

#endregion

namespace CMS
{
    public partial class BrandDistributorshipEditorForm : BaseForm
    {
        #region Methods

        /// <summary>
        /// Required method for Designer support - do not modify
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponentPart4()
        {
            Infragistics.Win.Appearance appearance10 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance11= new Infragistics.Win.Appearance(); 
            Infragistics.Win.Appearance appearance12 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem1 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem2 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance13 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance14 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance15 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance16 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand2 = new Infragistics.Win.UltraWinGrid.UltraGridBand( "Band 0", -1 );
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn11 = new Infragistics.Win.UltraWinGrid.UltraGridColumn( "MarketOrRegionName" );
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn12 = new Infragistics.Win.UltraWinGrid.UltraGridColumn( "ApproxTurnover" );
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn13 = new Infragistics.Win.UltraWinGrid.UltraGridColumn( "NoOfRetailers" );
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn14 = new Infragistics.Win.UltraWinGrid.UltraGridColumn( "NameOfKeyRetailers" );
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn15 = new Infragistics.Win.UltraWinGrid.UltraGridColumn( "Remove", 0 );
            Infragistics.Win.Appearance appearance17 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance18 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance19 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance20 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance21 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance22 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance23 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance24 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance25 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance26 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance27 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance28 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance29 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance30 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance31 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance32 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance33 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance34 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance35 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem3 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem4 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem5 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem6 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance36 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance37 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance38 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance39 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand3 = new Infragistics.Win.UltraWinGrid.UltraGridBand( "Band 0", -1 );
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn23 = new Infragistics.Win.UltraWinGrid.UltraGridColumn( "TypeName" );
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn24 = new Infragistics.Win.UltraWinGrid.UltraGridColumn( "Crop" );
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn25 = new Infragistics.Win.UltraWinGrid.UltraGridColumn( "ApproxArea" );
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn26 = new Infragistics.Win.UltraWinGrid.UltraGridColumn( "ApproximateVolumeInMT" );
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn27 = new Infragistics.Win.UltraWinGrid.UltraGridColumn( "Remove", 0 );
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
            Infragistics.Win.ValueListItem valueListItem7 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem8 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem9 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem10 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance51 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance52 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance53 = new Infragistics.Win.Appearance();
            // 
            // ultraLabel42
            // 
            this.ultraLabel42.Size = new System.Drawing.Size(141, 30);
            this.ultraLabel42.TabIndex = 60;
            this.ultraLabel42.Text = "Approximate Turnover Last Year";
            // 
            // uTxtApproxTurnoverMicronutrientsExp
            // 
            this.uTxtApproxTurnoverMicronutrientsExp.Location = new System.Drawing.Point(7, 250);
            this.uTxtApproxTurnoverMicronutrientsExp.Name = "uTxtApproxTurnoverMicronutrientsExp";
            this.uTxtApproxTurnoverMicronutrientsExp.Size = new System.Drawing.Size(149, 23);
            this.uTxtApproxTurnoverMicronutrientsExp.TabIndex = 3;
            // 
            // ultraLabel43
            // 
            appearance10.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel43.Appearance = appearance10;
            this.ultraLabel43.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel43.Location = new System.Drawing.Point(6, 149);
            this.ultraLabel43.Name = "ultraLabel43";
            this.ultraLabel43.Size = new System.Drawing.Size(141, 30);
            this.ultraLabel43.TabIndex = 58;
            this.ultraLabel43.Text = "Key Products Sold Last Year";
            // 
            // uTxtKeyProductsMicronutrientsExp
            // 
            this.uTxtKeyProductsMicronutrientsExp.Location = new System.Drawing.Point(6, 185);
            this.uTxtKeyProductsMicronutrientsExp.Name = "uTxtKeyProductsMicronutrientsExp";
            this.uTxtKeyProductsMicronutrientsExp.Size = new System.Drawing.Size(150, 23);
            this.uTxtKeyProductsMicronutrientsExp.TabIndex = 2;
            // 
            // ultraLabel44
            // 
            appearance11.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel44.Appearance = appearance11;
            this.ultraLabel44.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel44.Location = new System.Drawing.Point(6, 80);
            this.ultraLabel44.Name = "ultraLabel44";
            this.ultraLabel44.Size = new System.Drawing.Size(141, 30);
            this.ultraLabel44.TabIndex = 56;
            this.ultraLabel44.Text = "Vintage of Relationship (In years)";
            // 
            // uTxtVintageOfRelationshipMicronutrientsExp
            // 
            this.uTxtVintageOfRelationshipMicronutrientsExp.Location = new System.Drawing.Point(6, 116);
            this.uTxtVintageOfRelationshipMicronutrientsExp.Name = "uTxtVintageOfRelationshipMicronutrientsExp";
            this.uTxtVintageOfRelationshipMicronutrientsExp.Size = new System.Drawing.Size(100, 23);
            this.uTxtVintageOfRelationshipMicronutrientsExp.TabIndex = 1;
            // 
            // ultraLabel45
            // 
            appearance12.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel45.Appearance = appearance12;
            this.ultraLabel45.AutoSize = true;
            this.ultraLabel45.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel45.Location = new System.Drawing.Point(6, 27);
            this.ultraLabel45.Name = "ultraLabel45";
            this.ultraLabel45.Size = new System.Drawing.Size(91, 16);
            this.ultraLabel45.TabIndex = 54;
            this.ultraLabel45.Text = "Company Name";
            // 
            // uTxtCompanyMicronutrientsExp
            // 
            this.uTxtCompanyMicronutrientsExp.Location = new System.Drawing.Point(6, 47);
            this.uTxtCompanyMicronutrientsExp.Name = "uTxtCompanyMicronutrientsExp";
            this.uTxtCompanyMicronutrientsExp.Size = new System.Drawing.Size(150, 23);
            this.uTxtCompanyMicronutrientsExp.TabIndex = 0;
            // 
            // uOptIsExistingDistributorOfMicronutrients
            // 
            this.uOptIsExistingDistributorOfMicronutrients.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem1.DataValue = "Yes";
            valueListItem1.DisplayText = "Yes";
            valueListItem2.DataValue = "No";
            valueListItem2.DisplayText = "No";
            this.uOptIsExistingDistributorOfMicronutrients.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem1,
            valueListItem2});
            this.uOptIsExistingDistributorOfMicronutrients.ItemSpacingHorizontal = 10;
            this.uOptIsExistingDistributorOfMicronutrients.Location = new System.Drawing.Point(414, 17);
            this.uOptIsExistingDistributorOfMicronutrients.Name = "uOptIsExistingDistributorOfMicronutrients";
            this.uOptIsExistingDistributorOfMicronutrients.Size = new System.Drawing.Size(110, 17);
            this.uOptIsExistingDistributorOfMicronutrients.TabIndex = 0;
            // 
            // ultraLabel46
            // 
            appearance13.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel46.Appearance = appearance13;
            this.ultraLabel46.AutoSize = true;
            this.ultraLabel46.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel46.Location = new System.Drawing.Point(18, 18);
            this.ultraLabel46.Name = "ultraLabel46";
            this.ultraLabel46.Size = new System.Drawing.Size(390, 16);
            this.ultraLabel46.TabIndex = 61;
            this.ultraLabel46.Text = "Are you a Distributor of any other company dealing in Micronutrients*: ";
            // 
            // uTabPageCtrlCompanyInfo3
            // 
            uTabPageCtrlCompanyInfo3.Controls.Add(this.ultraGroupBox9);
            uTabPageCtrlCompanyInfo3.Controls.Add(this.ultraLabel56);
            uTabPageCtrlCompanyInfo3.Controls.Add(this.uTxtOthersDistributorOf);
            uTabPageCtrlCompanyInfo3.Controls.Add(this.uTxtSeedsDistributorOf);
            uTabPageCtrlCompanyInfo3.Controls.Add(this.ultraLabel55);
            uTabPageCtrlCompanyInfo3.Controls.Add(this.ultraLabel54);
            uTabPageCtrlCompanyInfo3.Controls.Add(this.ultraLabel53);
            uTabPageCtrlCompanyInfo3.Controls.Add(this.uChkIsDealingInOthers);
            uTabPageCtrlCompanyInfo3.Controls.Add(this.uTxtNonAgricultureBusinessOverview);
            uTabPageCtrlCompanyInfo3.Controls.Add(this.uTxtFartilizerDistributorOf);
            uTabPageCtrlCompanyInfo3.Controls.Add(this.uChkIsDealingInSeeds);
            uTabPageCtrlCompanyInfo3.Controls.Add(this.uChkIsDealingInFartilizer);
            uTabPageCtrlCompanyInfo3.Controls.Add(this.uOptHasNonAgricultureBusiness);
            uTabPageCtrlCompanyInfo3.Controls.Add(this.uOptHasOtherAgricultureBusiness);
            uTabPageCtrlCompanyInfo3.Controls.Add(this.ultraLabel51);
            uTabPageCtrlCompanyInfo3.Controls.Add(this.ultraLabel57);
            uTabPageCtrlCompanyInfo3.Controls.Add(this.ultraLabel52);
            uTabPageCtrlCompanyInfo3.Location = new System.Drawing.Point(-10000, -10000);
            uTabPageCtrlCompanyInfo3.Name = "uTabPageCtrlCompanyInfo3";
            uTabPageCtrlCompanyInfo3.Size = new System.Drawing.Size(992, 448);
            // 
            // ultraGroupBox9
            // 
            ultraGroupBox9.Controls.Add(this.uBtnCancelMarketExp);
            ultraGroupBox9.Controls.Add(this.uBtnAddMarketExp);
            ultraGroupBox9.Controls.Add(this.ugMarketExp);
            ultraGroupBox9.Controls.Add(this.ultraLabel47);
            ultraGroupBox9.Controls.Add(this.uTxtRetailersNameMarketExp);
            ultraGroupBox9.Controls.Add(this.ultraLabel48);
            ultraGroupBox9.Controls.Add(this.uTxtRetailersNoMarketExp);
            ultraGroupBox9.Controls.Add(this.ultraLabel49);
            ultraGroupBox9.Controls.Add(this.uTxtApproxTurnoverMarketExp);
            ultraGroupBox9.Controls.Add(this.ultraLabel50);
            ultraGroupBox9.Controls.Add(this.uTxtNameMarketExp);
            ultraGroupBox9.Location = new System.Drawing.Point(10, 15);
            ultraGroupBox9.Name = "ultraGroupBox9";
            ultraGroupBox9.Size = new System.Drawing.Size(971, 301);
            ultraGroupBox9.TabIndex = 0;
            ultraGroupBox9.Text = "Details of important markets/ regions in your area";
            // 
            // uBtnCancelMarketExp
            // 
            appearance14.Image = global::CMS.Properties.Resources.Cancel;
            this.uBtnCancelMarketExp.Appearance = appearance14;
            this.uBtnCancelMarketExp.Location = new System.Drawing.Point(102, 260);
            this.uBtnCancelMarketExp.Name = "uBtnCancelMarketExp";
            this.uBtnCancelMarketExp.Size = new System.Drawing.Size(75, 30);
            this.uBtnCancelMarketExp.TabIndex = 5;
            this.uBtnCancelMarketExp.Text = "Cancel";
            this.uBtnCancelMarketExp.Click += new System.EventHandler(this.uBtnCancelMarketExp_Click);
            // 
            // uBtnAddMarketExp
            // 
            appearance15.Image = global::CMS.Properties.Resources.Add;
            this.uBtnAddMarketExp.Appearance = appearance15;
            this.uBtnAddMarketExp.Location = new System.Drawing.Point(7, 260);
            this.uBtnAddMarketExp.Name = "uBtnAddMarketExp";
            this.uBtnAddMarketExp.Size = new System.Drawing.Size(75, 30);
            this.uBtnAddMarketExp.TabIndex = 4;
            this.uBtnAddMarketExp.Text = "Add";
            this.uBtnAddMarketExp.Click += new System.EventHandler(this.uBtnAddMarketExp_Click);
            // 
            // ugMarketExp
            // 
            appearance16.BackColor = System.Drawing.SystemColors.Window;
            appearance16.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugMarketExp.DisplayLayout.Appearance = appearance16;
            ultraGridColumn11.Header.Caption = "Market/Region Name";
            ultraGridColumn11.Header.VisiblePosition = 0;
            ultraGridColumn12.Header.Caption = "Approx. Turnover";
            ultraGridColumn12.Header.VisiblePosition = 1;
            ultraGridColumn13.Header.Caption = "No of Retailers";
            ultraGridColumn13.Header.VisiblePosition = 2;
            ultraGridColumn14.Header.Caption = "Name of Key Retailers";
            ultraGridColumn14.Header.VisiblePosition = 3;
            ultraGridColumn15.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always;
            ultraGridColumn15.Header.Caption = "";
            ultraGridColumn15.Header.VisiblePosition = 4;
            ultraGridColumn15.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button;
            ultraGridBand2.Columns.AddRange(new object[] {
            ultraGridColumn11,
            ultraGridColumn12,
            ultraGridColumn13,
            ultraGridColumn14,
            ultraGridColumn15});
            this.ugMarketExp.DisplayLayout.BandsSerializer.Add(ultraGridBand2);
            this.ugMarketExp.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugMarketExp.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False;
            appearance17.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance17.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance17.BorderColor = System.Drawing.SystemColors.Window;
            this.ugMarketExp.DisplayLayout.GroupByBox.Appearance = appearance17;
            appearance18.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugMarketExp.DisplayLayout.GroupByBox.BandLabelAppearance = appearance18;
            this.ugMarketExp.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugMarketExp.DisplayLayout.GroupByBox.Hidden = true;
            appearance19.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance19.BackColor2 = System.Drawing.SystemColors.Control;
            appearance19.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance19.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugMarketExp.DisplayLayout.GroupByBox.PromptAppearance = appearance19;
            this.ugMarketExp.DisplayLayout.MaxColScrollRegions = 1;
            this.ugMarketExp.DisplayLayout.MaxRowScrollRegions = 1;
            appearance20.BackColor = System.Drawing.SystemColors.Window;
            appearance20.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugMarketExp.DisplayLayout.Override.ActiveCellAppearance = appearance20;
            appearance21.BackColor = System.Drawing.SystemColors.Highlight;
            appearance21.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugMarketExp.DisplayLayout.Override.ActiveRowAppearance = appearance21;
            this.ugMarketExp.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugMarketExp.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance22.BackColor = System.Drawing.SystemColors.Window;
            this.ugMarketExp.DisplayLayout.Override.CardAreaAppearance = appearance22;
            appearance23.BorderColor = System.Drawing.Color.Silver;
            appearance23.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugMarketExp.DisplayLayout.Override.CellAppearance = appearance23;
            this.ugMarketExp.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugMarketExp.DisplayLayout.Override.CellPadding = 0;
            appearance24.BackColor = System.Drawing.SystemColors.Control;
            appearance24.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance24.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance24.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance24.BorderColor = System.Drawing.SystemColors.Window;
            this.ugMarketExp.DisplayLayout.Override.GroupByRowAppearance = appearance24;
            appearance25.TextHAlignAsString = "Left";
            this.ugMarketExp.DisplayLayout.Override.HeaderAppearance = appearance25;
            this.ugMarketExp.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugMarketExp.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed;
            appearance26.BackColor = System.Drawing.SystemColors.Window;
            appearance26.BorderColor = System.Drawing.Color.Silver;
            this.ugMarketExp.DisplayLayout.Override.RowAppearance = appearance26;
            this.ugMarketExp.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance27.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugMarketExp.DisplayLayout.Override.TemplateAddRowAppearance = appearance27;
            this.ugMarketExp.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.ugMarketExp.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.ugMarketExp.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
            this.ugMarketExp.Location = new System.Drawing.Point(199, 21);
            this.ugMarketExp.Name = "ugMarketExp";
            this.ugMarketExp.Size = new System.Drawing.Size(766, 270);
            this.ugMarketExp.TabIndex = 6;
            this.ugMarketExp.Text = "ultraGrid3";
            this.ugMarketExp.InitializeRow += new Infragistics.Win.UltraWinGrid.InitializeRowEventHandler(this.ugMarketExp_InitializeRow);
            this.ugMarketExp.ClickCellButton += new Infragistics.Win.UltraWinGrid.CellEventHandler(this.ugMarketExp_ClickCellButton);
            // 
            // ultraLabel47
            // 
            appearance28.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel47.Appearance = appearance28;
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
            this.uTxtRetailersNameMarketExp.TabIndex = 3;
            // 
            // ultraLabel48
            // 
            appearance29.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel48.Appearance = appearance29;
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
            this.uTxtRetailersNoMarketExp.TabIndex = 2;
            // 
            // ultraLabel49
            // 
            appearance30.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel49.Appearance = appearance30;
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
            this.uTxtApproxTurnoverMarketExp.TabIndex = 1;
            // 
            // ultraLabel50
            // 
            appearance31.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel50.Appearance = appearance31;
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
            this.uTxtNameMarketExp.TabIndex = 0;
            // 
            // ultraLabel56
            // 
            appearance32.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel56.Appearance = appearance32;
            this.ultraLabel56.AutoSize = true;
            this.ultraLabel56.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel56.Location = new System.Drawing.Point(490, 322);
            this.ultraLabel56.Name = "ultraLabel56";
            this.ultraLabel56.Size = new System.Drawing.Size(386, 16);
            this.ultraLabel56.TabIndex = 85;
            this.ultraLabel56.Text = "Are you involved in any other businesses NOT related to agriculture*?";
            // 
            // uTxtOthersDistributorOf
            // 
            this.uTxtOthersDistributorOf.Location = new System.Drawing.Point(189, 413);
            this.uTxtOthersDistributorOf.Name = "uTxtOthersDistributorOf";
            this.uTxtOthersDistributorOf.Size = new System.Drawing.Size(279, 23);
            this.uTxtOthersDistributorOf.TabIndex = 7;
            // 
            // uTxtSeedsDistributorOf
            // 
            this.uTxtSeedsDistributorOf.Location = new System.Drawing.Point(189, 389);
            this.uTxtSeedsDistributorOf.Name = "uTxtSeedsDistributorOf";
            this.uTxtSeedsDistributorOf.Size = new System.Drawing.Size(279, 23);
            this.uTxtSeedsDistributorOf.TabIndex = 5;
            // 
            // ultraLabel55
            // 
            appearance33.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel55.Appearance = appearance33;
            this.ultraLabel55.AutoSize = true;
            this.ultraLabel55.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel55.Location = new System.Drawing.Point(91, 417);
            this.ultraLabel55.Name = "ultraLabel55";
            this.ultraLabel55.Size = new System.Drawing.Size(92, 16);
            this.ultraLabel55.TabIndex = 82;
            this.ultraLabel55.Text = "as Distributor of";
            // 
            // ultraLabel54
            // 
            appearance34.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel54.Appearance = appearance34;
            this.ultraLabel54.AutoSize = true;
            this.ultraLabel54.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel54.Location = new System.Drawing.Point(91, 393);
            this.ultraLabel54.Name = "ultraLabel54";
            this.ultraLabel54.Size = new System.Drawing.Size(92, 16);
            this.ultraLabel54.TabIndex = 80;
            this.ultraLabel54.Text = "as Distributor of";
            // 
            // ultraLabel53
            // 
            appearance35.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel53.Appearance = appearance35;
            this.ultraLabel53.AutoSize = true;
            this.ultraLabel53.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel53.Location = new System.Drawing.Point(91, 369);
            this.ultraLabel53.Name = "ultraLabel53";
            this.ultraLabel53.Size = new System.Drawing.Size(92, 16);
            this.ultraLabel53.TabIndex = 81;
            this.ultraLabel53.Text = "as Distributor of";
            // 
            // uChkIsDealingInOthers
            // 
            this.uChkIsDealingInOthers.CheckAlign = System.Drawing.ContentAlignment.MiddleRight;
            this.uChkIsDealingInOthers.Location = new System.Drawing.Point(10, 415);
            this.uChkIsDealingInOthers.Name = "uChkIsDealingInOthers";
            this.uChkIsDealingInOthers.Size = new System.Drawing.Size(75, 20);
            this.uChkIsDealingInOthers.TabIndex = 6;
            this.uChkIsDealingInOthers.Text = "Others";
            // 
            // uTxtNonAgricultureBusinessOverview
            // 
            this.uTxtNonAgricultureBusinessOverview.Location = new System.Drawing.Point(490, 364);
            this.uTxtNonAgricultureBusinessOverview.Multiline = true;
            this.uTxtNonAgricultureBusinessOverview.Name = "uTxtNonAgricultureBusinessOverview";
            this.uTxtNonAgricultureBusinessOverview.Size = new System.Drawing.Size(490, 71);
            this.uTxtNonAgricultureBusinessOverview.TabIndex = 9;
            // 
            // uTxtFartilizerDistributorOf
            // 
            this.uTxtFartilizerDistributorOf.Location = new System.Drawing.Point(189, 365);
            this.uTxtFartilizerDistributorOf.Name = "uTxtFartilizerDistributorOf";
            this.uTxtFartilizerDistributorOf.Size = new System.Drawing.Size(279, 23);
            this.uTxtFartilizerDistributorOf.TabIndex = 3;
            // 
            // uChkIsDealingInSeeds
            // 
            this.uChkIsDealingInSeeds.CheckAlign = System.Drawing.ContentAlignment.MiddleRight;
            this.uChkIsDealingInSeeds.Location = new System.Drawing.Point(10, 391);
            this.uChkIsDealingInSeeds.Name = "uChkIsDealingInSeeds";
            this.uChkIsDealingInSeeds.Size = new System.Drawing.Size(75, 20);
            this.uChkIsDealingInSeeds.TabIndex = 4;
            this.uChkIsDealingInSeeds.Text = "Seeds ";
            // 
            // uChkIsDealingInFartilizer
            // 
            this.uChkIsDealingInFartilizer.CheckAlign = System.Drawing.ContentAlignment.MiddleRight;
            this.uChkIsDealingInFartilizer.Location = new System.Drawing.Point(10, 367);
            this.uChkIsDealingInFartilizer.Name = "uChkIsDealingInFartilizer";
            this.uChkIsDealingInFartilizer.Size = new System.Drawing.Size(75, 20);
            this.uChkIsDealingInFartilizer.TabIndex = 2;
            this.uChkIsDealingInFartilizer.Text = "Fertilizers";
            // 
            // uOptHasNonAgricultureBusiness
            // 
            this.uOptHasNonAgricultureBusiness.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem3.DataValue = "Yes";
            valueListItem3.DisplayText = "Yes";
            valueListItem4.DataValue = "No";
            valueListItem4.DisplayText = "No";
            this.uOptHasNonAgricultureBusiness.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem3,
            valueListItem4});
            this.uOptHasNonAgricultureBusiness.ItemSpacingHorizontal = 10;
            this.uOptHasNonAgricultureBusiness.Location = new System.Drawing.Point(882, 321);
            this.uOptHasNonAgricultureBusiness.Name = "uOptHasNonAgricultureBusiness";
            this.uOptHasNonAgricultureBusiness.Size = new System.Drawing.Size(96, 17);
            this.uOptHasNonAgricultureBusiness.TabIndex = 8;
            // 
            // uOptHasOtherAgricultureBusiness
            // 
            this.uOptHasOtherAgricultureBusiness.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem5.DataValue = "Yes";
            valueListItem5.DisplayText = "Yes";
            valueListItem6.DataValue = "No";
            valueListItem6.DisplayText = "No";
            this.uOptHasOtherAgricultureBusiness.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem5,
            valueListItem6});
            this.uOptHasOtherAgricultureBusiness.ItemSpacingHorizontal = 10;
            this.uOptHasOtherAgricultureBusiness.Location = new System.Drawing.Point(373, 321);
            this.uOptHasOtherAgricultureBusiness.Name = "uOptHasOtherAgricultureBusiness";
            this.uOptHasOtherAgricultureBusiness.Size = new System.Drawing.Size(89, 17);
            this.uOptHasOtherAgricultureBusiness.TabIndex = 1;
            // 
            // ultraLabel51
            // 
            appearance36.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel51.Appearance = appearance36;
            this.ultraLabel51.AutoSize = true;
            this.ultraLabel51.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel51.Location = new System.Drawing.Point(9, 322);
            this.ultraLabel51.Name = "ultraLabel51";
            this.ultraLabel51.Size = new System.Drawing.Size(358, 16);
            this.ultraLabel51.TabIndex = 72;
            this.ultraLabel51.Text = "Are you involved in any other businesses related to agriculture*?";
            // 
            // ultraLabel57
            // 
            appearance37.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel57.Appearance = appearance37;
            this.ultraLabel57.AutoSize = true;
            this.ultraLabel57.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel57.Location = new System.Drawing.Point(490, 344);
            this.ultraLabel57.Name = "ultraLabel57";
            this.ultraLabel57.Size = new System.Drawing.Size(339, 16);
            this.ultraLabel57.TabIndex = 73;
            this.ultraLabel57.Text = "If yes, please share broad overview of the nature of business";
            // 
            // ultraLabel52
            // 
            appearance38.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel52.Appearance = appearance38;
            this.ultraLabel52.AutoSize = true;
            this.ultraLabel52.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel52.Location = new System.Drawing.Point(9, 344);
            this.ultraLabel52.Name = "ultraLabel52";
            this.ultraLabel52.Size = new System.Drawing.Size(223, 16);
            this.ultraLabel52.TabIndex = 74;
            this.ultraLabel52.Text = "If yes, please share if you are dealing in";
            // 
            // uTabPageCtrlCompanyInfo4
            // 
            this.uTabPageCtrlCompanyInfo4.Controls.Add(this.ultraGroupBox10);
            this.uTabPageCtrlCompanyInfo4.Controls.Add(this.ultraGroupBox11);
            this.uTabPageCtrlCompanyInfo4.Controls.Add(this.uTxtAreaOfOperation);
            this.uTabPageCtrlCompanyInfo4.Controls.Add(this.ultraLabel58);
            this.uTabPageCtrlCompanyInfo4.Location = new System.Drawing.Point(-10000, -10000);
            this.uTabPageCtrlCompanyInfo4.Name = "uTabPageCtrlCompanyInfo4";
            this.uTabPageCtrlCompanyInfo4.Size = new System.Drawing.Size(992, 448);
            // 
            // ultraGroupBox10
            // 
            this.ultraGroupBox10.Controls.Add(this.ugCropCultivated);
            this.ultraGroupBox10.Controls.Add(this.uCmbTypeCrop);
            this.ultraGroupBox10.Controls.Add(this.uBtnCancelCropCultivated);
            this.ultraGroupBox10.Controls.Add(this.uBtnAddCropCultivated);
            this.ultraGroupBox10.Controls.Add(this.ultraLabel59);
            this.ultraGroupBox10.Controls.Add(this.uTxtApproxVolumeCrop);
            this.ultraGroupBox10.Controls.Add(this.ultraLabel60);
            this.ultraGroupBox10.Controls.Add(this.uTxtApproxAreaCrop);
            this.ultraGroupBox10.Controls.Add(this.ultraLabel61);
            this.ultraGroupBox10.Controls.Add(this.uTxtCropName);
            this.ultraGroupBox10.Controls.Add(this.ultraLabel62);
            this.ultraGroupBox10.Location = new System.Drawing.Point(18, 43);
            this.ultraGroupBox10.Name = "ultraGroupBox10";
            this.ultraGroupBox10.Size = new System.Drawing.Size(811, 186);
            this.ultraGroupBox10.TabIndex = 1;
            this.ultraGroupBox10.Text = "What are the main Crops that are cultivated in this area?";
            // 
            // ugCropCultivated
            // 
            appearance39.BackColor = System.Drawing.SystemColors.Window;
            appearance39.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugCropCultivated.DisplayLayout.Appearance = appearance39;
            ultraGridColumn23.Header.Caption = "Type";
            ultraGridColumn23.Header.VisiblePosition = 0;
            ultraGridColumn24.Header.VisiblePosition = 1;
            ultraGridColumn25.Header.Caption = "Approx. Area";
            ultraGridColumn25.Header.VisiblePosition = 2;
            ultraGridColumn26.Header.Caption = "Approx. Volume";
            ultraGridColumn26.Header.VisiblePosition = 3;
            ultraGridColumn27.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always;
            ultraGridColumn27.Header.Caption = "";
            ultraGridColumn27.Header.VisiblePosition = 4;
            ultraGridColumn27.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button;
            ultraGridBand3.Columns.AddRange(new object[] {
            ultraGridColumn23,
            ultraGridColumn24,
            ultraGridColumn25,
            ultraGridColumn26,
            ultraGridColumn27});
            this.ugCropCultivated.DisplayLayout.BandsSerializer.Add(ultraGridBand3);
            this.ugCropCultivated.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            appearance40.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance40.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance40.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance40.BorderColor = System.Drawing.SystemColors.Window;
            this.ugCropCultivated.DisplayLayout.GroupByBox.Appearance = appearance40;
            appearance41.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugCropCultivated.DisplayLayout.GroupByBox.BandLabelAppearance = appearance41;
            this.ugCropCultivated.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugCropCultivated.DisplayLayout.GroupByBox.Hidden = true;
            appearance42.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance42.BackColor2 = System.Drawing.SystemColors.Control;
            appearance42.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance42.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugCropCultivated.DisplayLayout.GroupByBox.PromptAppearance = appearance42;
            this.ugCropCultivated.DisplayLayout.MaxColScrollRegions = 1;
            this.ugCropCultivated.DisplayLayout.MaxRowScrollRegions = 1;
            appearance43.BackColor = System.Drawing.SystemColors.Window;
            appearance43.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugCropCultivated.DisplayLayout.Override.ActiveCellAppearance = appearance43;
            appearance44.BackColor = System.Drawing.SystemColors.Highlight;
            appearance44.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugCropCultivated.DisplayLayout.Override.ActiveRowAppearance = appearance44;
            this.ugCropCultivated.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugCropCultivated.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance45.BackColor = System.Drawing.SystemColors.Window;
            this.ugCropCultivated.DisplayLayout.Override.CardAreaAppearance = appearance45;
            appearance46.BorderColor = System.Drawing.Color.Silver;
            appearance46.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugCropCultivated.DisplayLayout.Override.CellAppearance = appearance46;
            this.ugCropCultivated.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugCropCultivated.DisplayLayout.Override.CellPadding = 0;
            appearance47.BackColor = System.Drawing.SystemColors.Control;
            appearance47.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance47.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance47.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance47.BorderColor = System.Drawing.SystemColors.Window;
            this.ugCropCultivated.DisplayLayout.Override.GroupByRowAppearance = appearance47;
            appearance48.TextHAlignAsString = "Left";
            this.ugCropCultivated.DisplayLayout.Override.HeaderAppearance = appearance48;
            this.ugCropCultivated.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugCropCultivated.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed;
            appearance49.BackColor = System.Drawing.SystemColors.Window;
            appearance49.BorderColor = System.Drawing.Color.Silver;
            this.ugCropCultivated.DisplayLayout.Override.RowAppearance = appearance49;
            this.ugCropCultivated.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance50.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugCropCultivated.DisplayLayout.Override.TemplateAddRowAppearance = appearance50;
            this.ugCropCultivated.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.ugCropCultivated.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.ugCropCultivated.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
            this.ugCropCultivated.Location = new System.Drawing.Point(224, 24);
            this.ugCropCultivated.Name = "ugCropCultivated";
            this.ugCropCultivated.Size = new System.Drawing.Size(573, 151);
            this.ugCropCultivated.TabIndex = 6;
            this.ugCropCultivated.InitializeRow += new Infragistics.Win.UltraWinGrid.InitializeRowEventHandler(this.ugCropCultivated_InitializeRow);
            this.ugCropCultivated.ClickCellButton += new Infragistics.Win.UltraWinGrid.CellEventHandler(this.ugCropCultivated_ClickCellButton);
            // 
            // uCmbTypeCrop
            // 
            this.uCmbTypeCrop.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList;
            valueListItem7.CheckState = System.Windows.Forms.CheckState.Indeterminate;
            valueListItem7.DataValue = "0";
            valueListItem7.DisplayText = "--Please Select--";
            valueListItem8.DataValue = "OP";
            valueListItem8.DisplayText = "OP";
            valueListItem9.DataValue = "Improved";
            valueListItem9.DisplayText = "Improved";
            valueListItem10.DataValue = "Hybrid";
            valueListItem10.DisplayText = "Hybrid";
            this.uCmbTypeCrop.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem7,
            valueListItem8,
            valueListItem9,
            valueListItem10});
            this.uCmbTypeCrop.Location = new System.Drawing.Point(47, 27);
            this.uCmbTypeCrop.Name = "uCmbTypeCrop";
            this.uCmbTypeCrop.Size = new System.Drawing.Size(167, 23);
            this.uCmbTypeCrop.TabIndex = 0;
            // 
            // uBtnCancelCropCultivated
            // 
            appearance51.Image = global::CMS.Properties.Resources.Cancel;
            this.uBtnCancelCropCultivated.Appearance = appearance51;
            this.uBtnCancelCropCultivated.Location = new System.Drawing.Point(139, 145);
            this.uBtnCancelCropCultivated.Name = "uBtnCancelCropCultivated";
            this.uBtnCancelCropCultivated.Size = new System.Drawing.Size(75, 30);
            this.uBtnCancelCropCultivated.TabIndex = 5;
            this.uBtnCancelCropCultivated.Text = "Cancel";
            this.uBtnCancelCropCultivated.Click += new System.EventHandler(this.uBtnCancelCropCultivated_Click);
            // 
            // uBtnAddCropCultivated
            // 
            appearance52.Image = global::CMS.Properties.Resources.Add;
            this.uBtnAddCropCultivated.Appearance = appearance52;
            this.uBtnAddCropCultivated.Location = new System.Drawing.Point(8, 145);
            this.uBtnAddCropCultivated.Name = "uBtnAddCropCultivated";
            this.uBtnAddCropCultivated.Size = new System.Drawing.Size(75, 30);
            this.uBtnAddCropCultivated.TabIndex = 4;
            this.uBtnAddCropCultivated.Text = "Add";
            this.uBtnAddCropCultivated.Click += new System.EventHandler(this.uBtnAddCropCultivated_Click);
            // 
            // ultraLabel59
            // 
            appearance53.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel59.Appearance = appearance53;
            this.ultraLabel59.AutoSize = true;
            this.ultraLabel59.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel59.Location = new System.Drawing.Point(8, 121);
            this.ultraLabel59.Name = "ultraLabel59";
            this.ultraLabel59.Size = new System.Drawing.Size(121, 16);
            this.ultraLabel59.TabIndex = 60;
            this.ultraLabel59.Text = "Approx. Volume (MT)";
            // 
            // uTxtApproxVolumeCrop
            // 
            this.uTxtApproxVolumeCrop.Location = new System.Drawing.Point(135, 114);
        }

        #endregion Methods
    }
}
