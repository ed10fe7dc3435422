/*
 * Lays out three tab pages with Yes/No options, entry fields, and two grids wired to add, cancel
 * and cell-button handlers.
 */
using Infragistics.Win;
using Infragistics.Win.UltraWinGrid;
using System;
using System.Windows.Forms;

namespace CMS
{
    public partial class ManageDistributorshipEditorForm : BaseForm
    {
        private void InitializeComponentPart3()
        {
            Infragistics.Win.Appearance appearance3 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem3 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem4 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance1 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand band1 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn column1 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("CompanyName");
            Infragistics.Win.UltraWinGrid.UltraGridColumn column2 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("VintageOfRelationship");
            Infragistics.Win.UltraWinGrid.UltraGridColumn column3 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyProductsSoldLastYear");
            Infragistics.Win.UltraWinGrid.UltraGridColumn column4 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproxTurnover");
            Infragistics.Win.UltraWinGrid.UltraGridColumn column20 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 0);
            Infragistics.Win.Appearance appearance24 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance36 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance40 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance15 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance17 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance35 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance20 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance5 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance4 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance14 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance6 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance21 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance25 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance26 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance27 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance28 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance29 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance30 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance31 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance32 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance2 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance3A = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance37 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance38 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance39 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem5 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem6 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.UltraWinGrid.UltraGridBand band2 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn column5 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("CompanyName");
            Infragistics.Win.UltraWinGrid.UltraGridColumn column6 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("VintageOfRelationship");
            Infragistics.Win.UltraWinGrid.UltraGridColumn column7 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyProductsSoldLastYear");
            Infragistics.Win.UltraWinGrid.UltraGridColumn column8 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproxTurnover");
            Infragistics.Win.UltraWinGrid.UltraGridColumn column13 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 0);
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
            Infragistics.Win.Appearance appearance57 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance58 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance59 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance60 = new Infragistics.Win.Appearance();

            
            this.uOptAuthorizedPersonGender.Size = new System.Drawing.Size(129, 17);
            this.uOptAuthorizedPersonGender.TabIndex = 52;
            //
            // ultraLabel33
            //
            appearance3.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel33.Appearance = appearance3;
            this.ultraLabel33.AutoSize = true;
            this.ultraLabel33.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel33.Location = new System.Drawing.Point(170, 55);
            this.ultraLabel33.Name = "ultraLabel33";
            this.ultraLabel33.Size = new System.Drawing.Size(55, 16);
            this.ultraLabel33.TabIndex = 51;
            this.ultraLabel33.Text = "Gender*: ";
            // 
            // ultraTabPageControl2
            // 
            this.ultraTabPageControl2.Controls.Add(this.uOptIsExistingDistributorOfFieldCrops);
            this.ultraTabPageControl2.Controls.Add(this.ultraGroupBox7);
            this.ultraTabPageControl2.Controls.Add(this.ultraLabel37);
            this.ultraTabPageControl2.Controls.Add(this.uTxtSeedsDealingYears);
            this.ultraTabPageControl2.Controls.Add(this.uTxtYearOfEstablishment);
            this.ultraTabPageControl2.Controls.Add(this.ultraLabel36);
            this.ultraTabPageControl2.Controls.Add(this.ultraLabel35);
            this.ultraTabPageControl2.Controls.Add(this.ultraLabel2);
            this.ultraTabPageControl2.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabPageControl2.Name = "ultraTabPageControl2";
            this.ultraTabPageControl2.Size = new System.Drawing.Size(1012, 469);
            // 
            // uOptIsExistingDistributorOfFieldCrops
            // 
            this.uOptIsExistingDistributorOfFieldCrops.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem3.DataValue = "Yes";
            valueListItem3.DisplayText = "Yes";
            valueListItem4.DataValue = "No";
            valueListItem4.DisplayText = "No";
            this.uOptIsExistingDistributorOfFieldCrops.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem3,
            valueListItem4});
            this.uOptIsExistingDistributorOfFieldCrops.ItemSpacingHorizontal = 10;
            this.uOptIsExistingDistributorOfFieldCrops.Location = new System.Drawing.Point(412, 54);
            this.uOptIsExistingDistributorOfFieldCrops.Name = "uOptIsExistingDistributorOfFieldCrops";
            this.uOptIsExistingDistributorOfFieldCrops.Size = new System.Drawing.Size(110, 17);
            this.uOptIsExistingDistributorOfFieldCrops.TabIndex = 56;
            // 
            // ultraGroupBox7
            // 
            this.ultraGroupBox7.Controls.Add(this.ugFieldcropsExp);
            this.ultraGroupBox7.Controls.Add(this.uBtnCancelFieldcropsExp);
            this.ultraGroupBox7.Controls.Add(this.uBtnAddFieldcropsExp);
            this.ultraGroupBox7.Controls.Add(this.ultraLabel41);
            this.ultraGroupBox7.Controls.Add(this.uTxtApproxTurnoverFieldcropsExp);
            this.ultraGroupBox7.Controls.Add(this.ultraLabel40);
            this.ultraGroupBox7.Controls.Add(this.uTxtKeyProductsFieldcropsExp);
            this.ultraGroupBox7.Controls.Add(this.ultraLabel39);
            this.ultraGroupBox7.Controls.Add(this.uTxtVintageOfRelationshipFieldcropsExp);
            this.ultraGroupBox7.Controls.Add(this.ultraLabel38);
            this.ultraGroupBox7.Controls.Add(this.uTxtCompanyFieldcropsExp);
            this.ultraGroupBox7.Location = new System.Drawing.Point(8, 76);
            this.ultraGroupBox7.Name = "ultraGroupBox7";
            this.ultraGroupBox7.Size = new System.Drawing.Size(929, 319);
            this.ultraGroupBox7.TabIndex = 55;
            this.ultraGroupBox7.Text = "15) If yes, please share the following details on your business with these compan" +
    "ies";
            // 
            // ugFieldcropsExp
            // 
            appearance1.BackColor = System.Drawing.SystemColors.Window;
            appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugFieldcropsExp.DisplayLayout.Appearance = appearance1;
            column1.Header.Caption = "Company Name";
            column1.Header.VisiblePosition = 0;
            column2.Header.Caption = "Vintage Of Relationship";
            column2.Header.VisiblePosition = 1;
            column3.Header.Caption = "Key Products Sold Last Year";
            column3.Header.VisiblePosition = 2;
            column4.Header.Caption = "Approx. Turnover Last Year";
            column4.Header.VisiblePosition = 3;
            column20.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always;
            column20.Header.Caption = "";
            column20.Header.VisiblePosition = 4;
            column20.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button;
            band1.Columns.AddRange(new object[] {
            column1,
            column2,
            column3,
            column4,
            column20});
            this.ugFieldcropsExp.DisplayLayout.BandsSerializer.Add(band1);
            this.ugFieldcropsExp.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugFieldcropsExp.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False;
            appearance24.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance24.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance24.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance24.BorderColor = System.Drawing.SystemColors.Window;
            this.ugFieldcropsExp.DisplayLayout.GroupByBox.Appearance = appearance24;
            appearance36.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugFieldcropsExp.DisplayLayout.GroupByBox.BandLabelAppearance = appearance36;
            this.ugFieldcropsExp.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugFieldcropsExp.DisplayLayout.GroupByBox.Hidden = true;
            appearance40.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance40.BackColor2 = System.Drawing.SystemColors.Control;
            appearance40.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance40.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugFieldcropsExp.DisplayLayout.GroupByBox.PromptAppearance = appearance40;
            this.ugFieldcropsExp.DisplayLayout.MaxColScrollRegions = 1;
            this.ugFieldcropsExp.DisplayLayout.MaxRowScrollRegions = 1;
            appearance15.BackColor = System.Drawing.SystemColors.Window;
            appearance15.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugFieldcropsExp.DisplayLayout.Override.ActiveCellAppearance = appearance15;
            appearance17.BackColor = System.Drawing.SystemColors.Highlight;
            appearance17.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugFieldcropsExp.DisplayLayout.Override.ActiveRowAppearance = appearance17;
            this.ugFieldcropsExp.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugFieldcropsExp.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance35.BackColor = System.Drawing.SystemColors.Window;
            this.ugFieldcropsExp.DisplayLayout.Override.CardAreaAppearance = appearance35;
            appearance20.BorderColor = System.Drawing.Color.Silver;
            appearance20.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugFieldcropsExp.DisplayLayout.Override.CellAppearance = appearance20;
            this.ugFieldcropsExp.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugFieldcropsExp.DisplayLayout.Override.CellPadding = 0;
            appearance5.BackColor = System.Drawing.SystemColors.Control;
            appearance5.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance5.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance5.BorderColor = System.Drawing.SystemColors.Window;
            this.ugFieldcropsExp.DisplayLayout.Override.GroupByRowAppearance = appearance5;
            appearance4.TextHAlignAsString = "Left";
            this.ugFieldcropsExp.DisplayLayout.Override.HeaderAppearance = appearance4;
            this.ugFieldcropsExp.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugFieldcropsExp.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance14.BackColor = System.Drawing.SystemColors.Window;
            appearance14.BorderColor = System.Drawing.Color.Silver;
            this.ugFieldcropsExp.DisplayLayout.Override.RowAppearance = appearance14;
            this.ugFieldcropsExp.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance6.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugFieldcropsExp.DisplayLayout.Override.TemplateAddRowAppearance = appearance6;
            this.ugFieldcropsExp.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.ugFieldcropsExp.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.ugFieldcropsExp.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
            this.ugFieldcropsExp.Location = new System.Drawing.Point(171, 27);
            this.ugFieldcropsExp.Name = "ugFieldcropsExp";
            this.ugFieldcropsExp.Size = new System.Drawing.Size(743, 282);
            this.ugFieldcropsExp.TabIndex = 64;
            this.ugFieldcropsExp.Text = "ultraGrid2";            
            this.ugFieldcropsExp.InitializeRow += new Infragistics.Win.UltraWinGrid.InitializeRowEventHandler(this.ugFieldcropsExp_InitializeRow);
            this.ugFieldcropsExp.ClickCellButton += new Infragistics.Win.UltraWinGrid.CellEventHandler(this.ugFieldcropsExp_ClickCellButton);
            // 
            // uBtnCancelFieldcropsExp
            // 
            appearance3A.Image = global::CMS.Properties.Resources.Cancel;
            this.uBtnCancelFieldcropsExp.Appearance = appearance3A;
            this.uBtnCancelFieldcropsExp.Location = new System.Drawing.Point(81, 279);
            this.uBtnCancelFieldcropsExp.Name = "uBtnCancelFieldcropsExp";
            this.uBtnCancelFieldcropsExp.Size = new System.Drawing.Size(75, 30);
            this.uBtnCancelFieldcropsExp.TabIndex = 62;
            this.uBtnCancelFieldcropsExp.Text = "Cancel";
            this.uBtnCancelFieldcropsExp.Click += new System.EventHandler(this.uBtnCancelFieldcropsExp_Click);
            // 
            // uBtnAddFieldcropsExp
            // 
            appearance2.Image = global::CMS.Properties.Resources.Add;
            this.uBtnAddFieldcropsExp.Appearance = appearance2;
            this.uBtnAddFieldcropsExp.Location = new System.Drawing.Point(6, 279);
            this.uBtnAddFieldcropsExp.Name = "uBtnAddFieldcropsExp";
            this.uBtnAddFieldcropsExp.Size = new System.Drawing.Size(75, 30);
            this.uBtnAddFieldcropsExp.TabIndex = 61;
            this.uBtnAddFieldcropsExp.Text = "Add";
            this.uBtnAddFieldcropsExp.Click += new System.EventHandler(this.uBtnAddFieldcropsExp_Click);
            // 
            // ultraLabel41
            // 
            appearance37.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel41.Appearance = appearance37;
            this.ultraLabel41.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel41.Location = new System.Drawing.Point(7, 214);
            this.ultraLabel41.Name = "ultraLabel41";
            this.ultraLabel41.Size = new System.Drawing.Size(141, 30);
            this.ultraLabel41.TabIndex = 60;
            this.ultraLabel41.Text = "Approximate Turnover Last Year";
            // 
            // uTxtApproxTurnoverFieldcropsExp
            // 
            this.uTxtApproxTurnoverFieldcropsExp.Location = new System.Drawing.Point(7, 250);
            this.uTxtApproxTurnoverFieldcropsExp.Name = "uTxtApproxTurnoverFieldcropsExp";
            this.uTxtApproxTurnoverFieldcropsExp.Size = new System.Drawing.Size(149, 23);
            this.uTxtApproxTurnoverFieldcropsExp.TabIndex = 59;
            // 
            // ultraLabel40
            // 
            appearance38.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel40.Appearance = appearance38;
            this.ultraLabel40.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel40.Location = new System.Drawing.Point(6, 149);
            this.ultraLabel40.Name = "ultraLabel40";
            this.ultraLabel40.Size = new System.Drawing.Size(141, 30);
            this.ultraLabel40.TabIndex = 58;
            this.ultraLabel40.Text = "Key Products Sold Last Year";
            // 
            // uTxtKeyProductsFieldcropsExp
            // 
            this.uTxtKeyProductsFieldcropsExp.Location = new System.Drawing.Point(6, 185);
            this.uTxtKeyProductsFieldcropsExp.Name = "uTxtKeyProductsFieldcropsExp";
            this.uTxtKeyProductsFieldcropsExp.Size = new System.Drawing.Size(150, 23);
            this.uTxtKeyProductsFieldcropsExp.TabIndex = 57;
            // 
            // ultraLabel39
            // 
            appearance39.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel39.Appearance = appearance39;
            this.ultraLabel39.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel39.Location = new System.Drawing.Point(6, 80);
            this.ultraLabel39.Name = "ultraLabel39";
            this.ultraLabel39.Size = new System.Drawing.Size(141, 30);
            this.ultraLabel39.TabIndex = 56;
            this.ultraLabel39.Text = "Vintage of Relationship (In years)";
            // 
            // uTxtVintageOfRelationshipFieldcropsExp
            // 
            this.uTxtVintageOfRelationshipFieldcropsExp.Location = new System.Drawing.Point(6, 116);
            this.uTxtVintageOfRelationshipFieldcropsExp.Name = "uTxtVintageOfRelationshipFieldcropsExp";
            this.uTxtVintageOfRelationshipFieldcropsExp.Size = new System.Drawing.Size(100, 23);
            this.uTxtVintageOfRelationshipFieldcropsExp.TabIndex = 55;
            // 
            // ultraLabel38
            // 
            appearance25.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel38.Appearance = appearance25;
            this.ultraLabel38.AutoSize = true;
            this.ultraLabel38.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel38.Location = new System.Drawing.Point(6, 27);
            this.ultraLabel38.Name = "ultraLabel38";
            this.ultraLabel38.Size = new System.Drawing.Size(91, 16);
            this.ultraLabel38.TabIndex = 54;
            this.ultraLabel38.Text = "Company Name";
            // 
            // uTxtCompanyFieldcropsExp
            // 
            this.uTxtCompanyFieldcropsExp.Location = new System.Drawing.Point(6, 47);
            this.uTxtCompanyFieldcropsExp.Name = "uTxtCompanyFieldcropsExp";
            this.uTxtCompanyFieldcropsExp.Size = new System.Drawing.Size(150, 23);
            this.uTxtCompanyFieldcropsExp.TabIndex = 53;
            // 
            // ultraLabel37
            // 
            appearance26.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel37.Appearance = appearance26;
            this.ultraLabel37.AutoSize = true;
            this.ultraLabel37.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel37.Location = new System.Drawing.Point(6, 54);
            this.ultraLabel37.Name = "ultraLabel37";
            this.ultraLabel37.Size = new System.Drawing.Size(395, 16);
            this.ultraLabel37.TabIndex = 54;
            this.ultraLabel37.Text = "14) Are you a Distributor of any other company dealing in Field Crops*:";
            // 
            // uTxtSeedsDealingYears
            // 
            this.uTxtSeedsDealingYears.Location = new System.Drawing.Point(598, 25);
            this.uTxtSeedsDealingYears.Name = "uTxtSeedsDealingYears";
            this.uTxtSeedsDealingYears.Size = new System.Drawing.Size(100, 23);
            this.uTxtSeedsDealingYears.TabIndex = 53;
            // 
            // uTxtYearOfEstablishment
            // 
            this.uTxtYearOfEstablishment.Location = new System.Drawing.Point(161, 25);
            this.uTxtYearOfEstablishment.Name = "uTxtYearOfEstablishment";
            this.uTxtYearOfEstablishment.Size = new System.Drawing.Size(100, 23);
            this.uTxtYearOfEstablishment.TabIndex = 52;
            // 
            // ultraLabel36
            // 
            appearance27.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel36.Appearance = appearance27;
            this.ultraLabel36.AutoSize = true;
            this.ultraLabel36.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel36.Location = new System.Drawing.Point(278, 29);
            this.ultraLabel36.Name = "ultraLabel36";
            this.ultraLabel36.Size = new System.Drawing.Size(314, 16);
            this.ultraLabel36.TabIndex = 51;
            this.ultraLabel36.Text = "13) Number of years for which you are dealing in Seeds:";
            // 
            // ultraLabel35
            // 
            appearance28.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel35.Appearance = appearance28;
            this.ultraLabel35.AutoSize = true;
            this.ultraLabel35.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel35.Location = new System.Drawing.Point(6, 29);
            this.ultraLabel35.Name = "ultraLabel35";
            this.ultraLabel35.Size = new System.Drawing.Size(150, 16);
            this.ultraLabel35.TabIndex = 50;
            this.ultraLabel35.Text = "12) Year of Establishment: ";
            // 
            // ultraLabel2
            // 
            appearance29.TextHAlignAsString = "Center";
            this.ultraLabel2.Appearance = appearance29;
            this.ultraLabel2.Dock = System.Windows.Forms.DockStyle.Top;
            this.ultraLabel2.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel2.Location = new System.Drawing.Point(0, 0);
            this.ultraLabel2.Name = "ultraLabel2";
            this.ultraLabel2.Size = new System.Drawing.Size(1012, 23);
            this.ultraLabel2.TabIndex = 2;
            this.ultraLabel2.Text = "PART B: BUSINESS BACKGROUND OF APPLICANT";
            // 
            // ultraTabPageControl6
            // 
            this.ultraTabPageControl6.Controls.Add(this.uOptIsExistingDistributorOfVegetable);
            this.ultraTabPageControl6.Controls.Add(this.ultraGroupBox8);
            this.ultraTabPageControl6.Controls.Add(this.ultraLabel46);
            this.ultraTabPageControl6.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabPageControl6.Name = "ultraTabPageControl6";
            this.ultraTabPageControl6.Size = new System.Drawing.Size(1012, 469);
            // 
            // uOptIsExistingDistributorOfVegetable
            // 
            this.uOptIsExistingDistributorOfVegetable.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem5.DataValue = "Yes";
            valueListItem5.DisplayText = "Yes";
            valueListItem6.DataValue = "No";
            valueListItem6.DisplayText = "No";
            this.uOptIsExistingDistributorOfVegetable.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem5,
            valueListItem6});
            this.uOptIsExistingDistributorOfVegetable.ItemSpacingHorizontal = 10;
            this.uOptIsExistingDistributorOfVegetable.Location = new System.Drawing.Point(429, 6);
            this.uOptIsExistingDistributorOfVegetable.Name = "uOptIsExistingDistributorOfVegetable";
            this.uOptIsExistingDistributorOfVegetable.Size = new System.Drawing.Size(110, 17);
            this.uOptIsExistingDistributorOfVegetable.TabIndex = 59;
            // 
            // ultraGroupBox8
            // 
            this.ultraGroupBox8.Controls.Add(this.uBtnCancelVegetableExp);
            this.ultraGroupBox8.Controls.Add(this.uBtnAddVegetableExp);
            this.ultraGroupBox8.Controls.Add(this.ugVegetableExp);
            this.ultraGroupBox8.Controls.Add(this.ultraLabel42);
            this.ultraGroupBox8.Controls.Add(this.uTxtApproxTurnoverVegetableExp);
            this.ultraGroupBox8.Controls.Add(this.ultraLabel43);
            this.ultraGroupBox8.Controls.Add(this.uTxtKeyProductsVegetableExp);
            this.ultraGroupBox8.Controls.Add(this.ultraLabel44);
            this.ultraGroupBox8.Controls.Add(this.uTxtVintageOfRelationshipVegetableExp);
            this.ultraGroupBox8.Controls.Add(this.ultraLabel45);
            this.ultraGroupBox8.Controls.Add(this.uTxtCompanyVegetableExp);
            this.ultraGroupBox8.Location = new System.Drawing.Point(8, 28);
            this.ultraGroupBox8.Name = "ultraGroupBox8";
            this.ultraGroupBox8.Size = new System.Drawing.Size(929, 319);
            this.ultraGroupBox8.TabIndex = 58;
            this.ultraGroupBox8.Text = "17) If yes, please share the following details on your business with these compan" +
    "ies";
            // 
            // uBtnCancelVegetableExp
            // 
            appearance30.Image = global::CMS.Properties.Resources.Cancel;
            this.uBtnCancelVegetableExp.Appearance = appearance30;
            this.uBtnCancelVegetableExp.Location = new System.Drawing.Point(81, 279);
            this.uBtnCancelVegetableExp.Name = "uBtnCancelVegetableExp";
            this.uBtnCancelVegetableExp.Size = new System.Drawing.Size(75, 30);
            this.uBtnCancelVegetableExp.TabIndex = 65;
            this.uBtnCancelVegetableExp.Text = "Cancel";
            this.uBtnCancelVegetableExp.Click += new System.EventHandler(this.uBtnCancelVegetableExp_Click);
            // 
            // uBtnAddVegetableExp
            // 
            appearance31.Image = global::CMS.Properties.Resources.Add;
            this.uBtnAddVegetableExp.Appearance = appearance31;
            this.uBtnAddVegetableExp.Location = new System.Drawing.Point(6, 279);
            this.uBtnAddVegetableExp.Name = "uBtnAddVegetableExp";
            this.uBtnAddVegetableExp.Size = new System.Drawing.Size(75, 30);
            this.uBtnAddVegetableExp.TabIndex = 64;
            this.uBtnAddVegetableExp.Text = "Add";
            this.uBtnAddVegetableExp.Click += new System.EventHandler(this.uBtnAddVegetableExp_Click);
            // 
            // ugVegetableExp
            // 
            appearance32.BackColor = System.Drawing.SystemColors.Window;
            appearance32.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugVegetableExp.DisplayLayout.Appearance = appearance32;
            column5.Header.Caption = "Company Name";
            column5.Header.VisiblePosition = 0;
            column6.Header.Caption = "Vintage Of Relationship";
            column6.Header.VisiblePosition = 1;
            column7.Header.Caption = "Key Products Sold Last Year";
            column7.Header.VisiblePosition = 2;
            column8.Header.Caption = "Approx. Turnover Last Year";
            column8.Header.VisiblePosition = 3;
            column13.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always;
            column13.Header.Caption = "";
            column13.Header.VisiblePosition = 4;
            column13.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button;
            band2.Columns.AddRange(new object[] {
            column5,
            column6,
            column7,
            column8,
            column13});
            this.ugVegetableExp.DisplayLayout.BandsSerializer.Add(band2);
            this.ugVegetableExp.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugVegetableExp.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False;
            appearance41.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance41.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance41.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance41.BorderColor = System.Drawing.SystemColors.Window;
            this.ugVegetableExp.DisplayLayout.GroupByBox.Appearance = appearance41;
            appearance42.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugVegetableExp.DisplayLayout.GroupByBox.BandLabelAppearance = appearance42;
            this.ugVegetableExp.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugVegetableExp.DisplayLayout.GroupByBox.Hidden = true;
            appearance43.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance43.BackColor2 = System.Drawing.SystemColors.Control;
            appearance43.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance43.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugVegetableExp.DisplayLayout.GroupByBox.PromptAppearance = appearance43;
            this.ugVegetableExp.DisplayLayout.MaxColScrollRegions = 1;
            this.ugVegetableExp.DisplayLayout.MaxRowScrollRegions = 1;
            appearance44.BackColor = System.Drawing.SystemColors.Window;
            appearance44.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugVegetableExp.DisplayLayout.Override.ActiveCellAppearance = appearance44;
            appearance45.BackColor = System.Drawing.SystemColors.Highlight;
            appearance45.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugVegetableExp.DisplayLayout.Override.ActiveRowAppearance = appearance45;
            this.ugVegetableExp.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugVegetableExp.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance46.BackColor = System.Drawing.SystemColors.Window;
            this.ugVegetableExp.DisplayLayout.Override.CardAreaAppearance = appearance46;
            appearance47.BorderColor = System.Drawing.Color.Silver;
            appearance47.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugVegetableExp.DisplayLayout.Override.CellAppearance = appearance47;
            this.ugVegetableExp.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugVegetableExp.DisplayLayout.Override.CellPadding = 0;
            appearance48.BackColor = System.Drawing.SystemColors.Control;
            appearance48.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance48.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance48.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance48.BorderColor = System.Drawing.SystemColors.Window;
            this.ugVegetableExp.DisplayLayout.Override.GroupByRowAppearance = appearance48;
            appearance49.TextHAlignAsString = "Left";
            this.ugVegetableExp.DisplayLayout.Override.HeaderAppearance = appearance49;
            this.ugVegetableExp.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugVegetableExp.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance50.BackColor = System.Drawing.SystemColors.Window;
            appearance50.BorderColor = System.Drawing.Color.Silver;
            this.ugVegetableExp.DisplayLayout.Override.RowAppearance = appearance50;
            this.ugVegetableExp.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance51.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugVegetableExp.DisplayLayout.Override.TemplateAddRowAppearance = appearance51;
            this.ugVegetableExp.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.ugVegetableExp.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.ugVegetableExp.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
            this.ugVegetableExp.Location = new System.Drawing.Point(174, 27);
            this.ugVegetableExp.Name = "ugVegetableExp";
            this.ugVegetableExp.Size = new System.Drawing.Size(743, 282);
            this.ugVegetableExp.TabIndex = 63;
            this.ugVegetableExp.Text = "ultraGrid2";            
            this.ugVegetableExp.InitializeRow += new Infragistics.Win.UltraWinGrid.InitializeRowEventHandler(this.ugVegetableExp_InitializeRow);
            this.ugVegetableExp.ClickCellButton += new Infragistics.Win.UltraWinGrid.CellEventHandler(this.ugVegetableExp_ClickCellButton);
            // 
            // ultraLabel42
            // 
            appearance52.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel42.Appearance = appearance52;
            this.ultraLabel42.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel42.Location = new System.Drawing.Point(7, 214);
            this.ultraLabel42.Name = "ultraLabel42";
            this.ultraLabel42.Size = new System.Drawing.Size(141, 30);
            this.ultraLabel42.TabIndex = 60;
            this.ultraLabel42.Text = "Approximate Turnover Last Year";
            // 
            // uTxtApproxTurnoverVegetableExp
            // 
            this.uTxtApproxTurnoverVegetableExp.Location = new System.Drawing.Point(7, 250);
            this.uTxtApproxTurnoverVegetableExp.Name = "uTxtApproxTurnoverVegetableExp";
            this.uTxtApproxTurnoverVegetableExp.Size = new System.Drawing.Size(149, 23);
            this.uTxtApproxTurnoverVegetableExp.TabIndex = 59;
            // 
            // ultraLabel43
            // 
            appearance53.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel43.Appearance = appearance53;
            this.ultraLabel43.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel43.Location = new System.Drawing.Point(6, 149);
            this.ultraLabel43.Name = "ultraLabel43";
            this.ultraLabel43.Size = new System.Drawing.Size(141, 30);
            this.ultraLabel43.TabIndex = 58;
            this.ultraLabel43.Text = "Key Products Sold Last Year";
            // 
            // uTxtKeyProductsVegetableExp
            // 
            this.uTxtKeyProductsVegetableExp.Location = new System.Drawing.Point(6, 185);
            this.uTxtKeyProductsVegetableExp.Name = "uTxtKeyProductsVegetableExp";
            this.uTxtKeyProductsVegetableExp.Size = new System.Drawing.Size(150, 23);
            this.uTxtKeyProductsVegetableExp.TabIndex = 57;
            // 
            // ultraLabel44
            // 
            appearance54.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel44.Appearance = appearance54;
            this.ultraLabel44.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel44.Location = new System.Drawing.Point(6, 80);
            this.ultraLabel44.Name = "ultraLabel44";
            this.ultraLabel44.Size = new System.Drawing.Size(141, 30);
            this.ultraLabel44.TabIndex = 56;
            this.ultraLabel44.Text = "Vintage of Relationship (In years)";
            // 
            // uTxtVintageOfRelationshipVegetableExp
            // 
            this.uTxtVintageOfRelationshipVegetableExp.Location = new System.Drawing.Point(6, 116);
            this.uTxtVintageOfRelationshipVegetableExp.Name = "uTxtVintageOfRelationshipVegetableExp";
            this.uTxtVintageOfRelationshipVegetableExp.Size = new System.Drawing.Size(100, 23);
            this.uTxtVintageOfRelationshipVegetableExp.TabIndex = 55;
            // 
            // ultraLabel45
            // 
            appearance55.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel45.Appearance = appearance55;
            this.ultraLabel45.AutoSize = true;
            this.ultraLabel45.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel45.Location = new System.Drawing.Point(6, 27);
            this.ultraLabel45.Name = "ultraLabel45";
            this.ultraLabel45.Size = new System.Drawing.Size(91, 16);
            this.ultraLabel45.TabIndex = 54;
            this.ultraLabel45.Text = "Company Name";
            // 
            // uTxtCompanyVegetableExp
            // 
            this.uTxtCompanyVegetableExp.Location = new System.Drawing.Point(6, 47);
            this.uTxtCompanyVegetableExp.Name = "uTxtCompanyVegetableExp";
            this.uTxtCompanyVegetableExp.Size = new System.Drawing.Size(150, 23);
            this.uTxtCompanyVegetableExp.TabIndex = 53;
            // 
            // ultraLabel46
            // 
            appearance57.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel46.Appearance = appearance57;
            this.ultraLabel46.AutoSize = true;
            this.ultraLabel46.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel46.Location = new System.Drawing.Point(6, 6);
            this.ultraLabel46.Name = "ultraLabel46";
            this.ultraLabel46.Size = new System.Drawing.Size(395, 16);
            this.ultraLabel46.TabIndex = 57;
            this.ultraLabel46.Text = "16) Are you a Distributor of any other company dealing in Vegetables*: ";
            // 
            // ultraTabPageControl7
            // 
            this.ultraTabPageControl7.Controls.Add(this.ultraLabel56);
            this.ultraTabPageControl7.Controls.Add(this.uTxtOthersDistributorOf);
            this.ultraTabPageControl7.Controls.Add(this.uTxtPesticidesDistributorOf);
            this.ultraTabPageControl7.Controls.Add(this.ultraLabel55);
            this.ultraTabPageControl7.Controls.Add(this.ultraLabel54);
            this.ultraTabPageControl7.Controls.Add(this.ultraLabel53);
            this.ultraTabPageControl7.Controls.Add(this.uChkIsDealingInOthers);
            this.ultraTabPageControl7.Controls.Add(this.uTxtNonAgricultureBusinessOverview);
            this.ultraTabPageControl7.Controls.Add(this.uTxtFartilizerDistributorOf);
            this.ultraTabPageControl7.Controls.Add(this.uChkIsDealingInPesticides);
            this.ultraTabPageControl7.Controls.Add(this.uChkIsDealingInFartilizer);
            this.ultraTabPageControl7.Controls.Add(this.uOptHasNonAgricultureBusiness);
            this.ultraTabPageControl7.Controls.Add(this.uOptHasOtherAgricultureBusiness);
            this.ultraTabPageControl7.Controls.Add(this.ultraLabel51);
            this.ultraTabPageControl7.Controls.Add(this.ultraGroupBox9);
            this.ultraTabPageControl7.Controls.Add(this.ultraLabel57);
            this.ultraTabPageControl7.Controls.Add(this.ultraLabel52);
            this.ultraTabPageControl7.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabPageControl7.Name = "ultraTabPageControl7";
            this.ultraTabPageControl7.Size = new System.Drawing.Size(1012, 469);
            // 
            // ultraLabel56
            // 
            appearance58.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel56.Appearance = appearance58;
            this.ultraLabel56.AutoSize = true;
            this.ultraLabel56.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel56.Location = new System.Drawing.Point(489, 312);
            this.ultraLabel56.Name = "ultraLabel56";
            this.ultraLabel56.Size = new System.Drawing.Size(408, 16);
            this.ultraLabel56.TabIndex = 68;
            this.ultraLabel56.Text = "20) Are you involved in any other businesses NOT related to agriculture*?";
            // 
            // uTxtOthersDistributorOf
            // 
            this.uTxtOthersDistributorOf.Location = new System.Drawing.Point(188, 403);
            this.uTxtOthersDistributorOf.Name = "uTxtOthersDistributorOf";
            this.uTxtOthersDistributorOf.Size = new System.Drawing.Size(279, 23);
            this.uTxtOthersDistributorOf.TabIndex = 67;
            // 
            // uTxtPesticidesDistributorOf
            // 
            this.uTxtPesticidesDistributorOf.Location = new System.Drawing.Point(188, 379);
            this.uTxtPesticidesDistributorOf.Name = "uTxtPesticidesDistributorOf";
            this.uTxtPesticidesDistributorOf.Size = new System.Drawing.Size(279, 23);
            this.uTxtPesticidesDistributorOf.TabIndex = 66;
            // 
            // ultraLabel55
            // 
            appearance59.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel55.Appearance = appearance59;
            this.ultraLabel55.AutoSize = true;
            this.ultraLabel55.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel55.Location = new System.Drawing.Point(90, 407);
            this.ultraLabel55.Name = "ultraLabel55";
            this.ultraLabel55.Size = new System.Drawing.Size(92, 16);
            this.ultraLabel55.TabIndex = 65;
            this.ultraLabel55.Text = "as Distributor of";
            // 
            // ultraLabel54
            // 
            appearance60.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel54.Appearance = appearance60;
            this.ultraLabel54.AutoSize = true;
            this.ultraLabel54.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel54.Location = new System.Drawing.Point(90, 383);
            this.ultraLabel54.Name = "ultraLabel54";
            this.ultraLabel54.Size = new System.Drawing.Size(92, 16);
            this.ultraLabel54.TabIndex = 65;
            this.ultraLabel54.Text = "as Distributor of";
            // 
            // ultraLabel53
            // 
            appearance21.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel53.Appearance = appearance21;
            this.ultraLabel53.AutoSize = true;
            this.ultraLabel53.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel53.Location = new System.Drawing.Point(90, 359);
            this.ultraLabel53.Name = "ultraLabel53";
            this.ultraLabel53.Size = new System.Drawing.Size(92, 16);
            this.ultraLabel53.TabIndex = 65;
            this.ultraLabel53.Text = "as Distributor of";
            // 
            // uChkIsDealingInOthers
            // 
            this.uChkIsDealingInOthers.CheckAlign = System.Drawing.ContentAlignment.MiddleRight;
            this.uChkIsDealingInOthers.Location = new System.Drawing.Point(9, 405);
            this.uChkIsDealingInOthers.Name = "uChkIsDealingInOthers";
            this.uChkIsDealingInOthers.Size = new System.Drawing.Size(75, 20);
            this.uChkIsDealingInOthers.TabIndex = 64;
            this.uChkIsDealingInOthers.Text = "Others";
            // 
            // uTxtNonAgricultureBusinessOverview
            // 
            this.uTxtNonAgricultureBusinessOverview.Location = new System.Drawing.Point(489, 354);
            this.uTxtNonAgricultureBusinessOverview.Multiline = true;
        }
    }
}
