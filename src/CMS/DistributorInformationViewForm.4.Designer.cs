namespace CMS
{
    public partial class DistributorInformationViewForm
    {
        #region Windows Form Designer generated code

        /// <summary>
        /// Required method for Designer support - do not modify
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponentPart3()
        {
            Infragistics.Win.ValueListItem valueListItem1 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem2 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance1 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand1 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn1 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("CompanyName");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn2 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("VintageOfRelationship");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn3 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyProductsSoldLastYear");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn4 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproxTurnover");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn5 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 0);
            Infragistics.Win.Appearance appearance2 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance3 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance4 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance5 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance6 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance7 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance8 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance9 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance10 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance11 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance12 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance13 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance14 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance15 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance16 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance17 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance18 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance19 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance20 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance21 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance22 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance23 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance24 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem3 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem4 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance25 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance26 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance27 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand2 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn6 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("CompanyName");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn7 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("VintageOfRelationship");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn8 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyProductsSoldLastYear");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn9 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproxTurnover");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn10 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 0);
            Infragistics.Win.Appearance appearance28 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance29 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance30 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance31 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance32 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance33 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance34 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance35 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance36 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance37 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance38 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance39 = new Infragistics.Win.Appearance();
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
            this.ultraTabPageControl2.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabPageControl2.Name = "ultraTabPageControl2";
            this.ultraTabPageControl2.Size = new System.Drawing.Size(1012, 470);
            // 
            // uOptIsExistingDistributorOfFieldCrops
            // 
            this.uOptIsExistingDistributorOfFieldCrops.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem1.DataValue = "Yes";
            valueListItem1.DisplayText = "Yes";
            valueListItem2.DataValue = "No";
            valueListItem2.DisplayText = "No";
            this.uOptIsExistingDistributorOfFieldCrops.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem1,
            valueListItem2});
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
            this.ultraGroupBox7.Text = "15) If yes, please share the following details on your business with these compani" +
    "es";
            appearance1.BackColor = System.Drawing.SystemColors.Window;
            appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugFieldcropsExp.DisplayLayout.Appearance = appearance1;
            ultraGridColumn1.Header.Caption = "Company Name";
            ultraGridColumn1.Header.VisiblePosition = 0;
            ultraGridColumn2.Header.Caption = "Vintage Of Relationship";
            ultraGridColumn2.Header.VisiblePosition = 1;
            ultraGridColumn3.Header.Caption = "Key Products Sold Last Year";
            ultraGridColumn3.Header.VisiblePosition = 2;
            ultraGridColumn4.Header.Caption = "Approx. Turnover Last Year";
            ultraGridColumn4.Header.VisiblePosition = 3;
            ultraGridColumn5.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always;
            ultraGridColumn5.Header.Caption = "";
            ultraGridColumn5.Header.VisiblePosition = 4;
            ultraGridColumn5.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button;
            ultraGridBand1.Columns.AddRange(new object[] {
            ultraGridColumn1,
            ultraGridColumn2,
            ultraGridColumn3,
            ultraGridColumn4,
            ultraGridColumn5});
            this.ugFieldcropsExp.DisplayLayout.BandsSerializer.Add(ultraGridBand1);
            this.ugFieldcropsExp.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugFieldcropsExp.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False;
            appearance2.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance2.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance2.BorderColor = System.Drawing.SystemColors.Window;
            this.ugFieldcropsExp.DisplayLayout.GroupByBox.Appearance = appearance2;
            appearance3.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugFieldcropsExp.DisplayLayout.GroupByBox.BandLabelAppearance = appearance3;
            this.ugFieldcropsExp.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugFieldcropsExp.DisplayLayout.GroupByBox.Hidden = true;
            appearance4.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance4.BackColor2 = System.Drawing.SystemColors.Control;
            appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance4.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugFieldcropsExp.DisplayLayout.GroupByBox.PromptAppearance = appearance4;
            this.ugFieldcropsExp.DisplayLayout.MaxColScrollRegions = 1;
            this.ugFieldcropsExp.DisplayLayout.MaxRowScrollRegions = 1;
            appearance5.BackColor = System.Drawing.SystemColors.Window;
            appearance5.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugFieldcropsExp.DisplayLayout.Override.ActiveCellAppearance = appearance5;
            appearance6.BackColor = System.Drawing.SystemColors.Highlight;
            appearance6.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugFieldcropsExp.DisplayLayout.Override.ActiveRowAppearance = appearance6;
            this.ugFieldcropsExp.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugFieldcropsExp.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance7.BackColor = System.Drawing.SystemColors.Window;
            this.ugFieldcropsExp.DisplayLayout.Override.CardAreaAppearance = appearance7;
            appearance8.BorderColor = System.Drawing.Color.Silver;
            appearance8.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugFieldcropsExp.DisplayLayout.Override.CellAppearance = appearance8;
            this.ugFieldcropsExp.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugFieldcropsExp.DisplayLayout.Override.CellPadding = 0;
            appearance9.BackColor = System.Drawing.SystemColors.Control;
            appearance9.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance9.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance9.BorderColor = System.Drawing.SystemColors.Window;
            this.ugFieldcropsExp.DisplayLayout.Override.GroupByRowAppearance = appearance9;
            appearance10.TextHAlignAsString = "Left";
            this.ugFieldcropsExp.DisplayLayout.Override.HeaderAppearance = appearance10;
            this.ugFieldcropsExp.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugFieldcropsExp.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance11.BackColor = System.Drawing.SystemColors.Window;
            appearance11.BorderColor = System.Drawing.Color.Silver;
            this.ugFieldcropsExp.DisplayLayout.Override.RowAppearance = appearance11;
            this.ugFieldcropsExp.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance12.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugFieldcropsExp.DisplayLayout.Override.TemplateAddRowAppearance = appearance12;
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
            appearance13.Image = global::CMS.Properties.Resources.Cancel;
            this.uBtnCancelFieldcropsExp.Appearance = appearance13;
            this.uBtnCancelFieldcropsExp.Location = new System.Drawing.Point(81, 279);
            this.uBtnCancelFieldcropsExp.Name = "uBtnCancelFieldcropsExp";
            this.uBtnCancelFieldcropsExp.Size = new System.Drawing.Size(75, 30);
            this.uBtnCancelFieldcropsExp.TabIndex = 62;
            this.uBtnCancelFieldcropsExp.Text = "Cancel";
            this.uBtnCancelFieldcropsExp.Click += new System.EventHandler(this.uBtnCancelFieldcropsExp_Click);
            // 
            // uBtnAddFieldcropsExp
            // 
            appearance14.Image = global::CMS.Properties.Resources.Add;
            this.uBtnAddFieldcropsExp.Appearance = appearance14;
            this.uBtnAddFieldcropsExp.Location = new System.Drawing.Point(6, 279);
            this.uBtnAddFieldcropsExp.Name = "uBtnAddFieldcropsExp";
            this.uBtnAddFieldcropsExp.Size = new System.Drawing.Size(75, 30);
            this.uBtnAddFieldcropsExp.TabIndex = 61;
            this.uBtnAddFieldcropsExp.Text = "Add";
            this.uBtnAddFieldcropsExp.Click += new System.EventHandler(this.uBtnAddFieldcropsExp_Click);
            // 
            // ultraLabel41
            // 
            appearance15.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel41.Appearance = appearance15;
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
            appearance16.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel40.Appearance = appearance16;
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
            appearance17.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel39.Appearance = appearance17;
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
            appearance18.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel38.Appearance = appearance18;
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
            appearance19.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel37.Appearance = appearance19;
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
            appearance20.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel36.Appearance = appearance20;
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
            appearance21.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel35.Appearance = appearance21;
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
            appearance22.TextHAlignAsString = "Center";
            this.ultraLabel2.Appearance = appearance22;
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
            this.ultraTabPageControl6.Size = new System.Drawing.Size(1012, 470);
            // 
            // uOptIsExistingDistributorOfVegetable
            // 
            this.uOptIsExistingDistributorOfVegetable.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem3.DataValue = "Yes";
            valueListItem3.DisplayText = "Yes";
            valueListItem4.DataValue = "No";
            valueListItem4.DisplayText = "No";
            this.uOptIsExistingDistributorOfVegetable.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem3,
            valueListItem4});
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
            this.ultraGroupBox8.Text = "17) If yes, please share the following details on your business with these compani" +
    "es";
            // 
            // uBtnCancelVegetableExp
            // 
            appearance23.Image = global::CMS.Properties.Resources.Cancel;
            this.uBtnCancelVegetableExp.Appearance = appearance23;
            this.uBtnCancelVegetableExp.Location = new System.Drawing.Point(81, 279);
            this.uBtnCancelVegetableExp.Name = "uBtnCancelVegetableExp";
            this.uBtnCancelVegetableExp.Size = new System.Drawing.Size(75, 30);
            this.uBtnCancelVegetableExp.TabIndex = 65;
            this.uBtnCancelVegetableExp.Text = "Cancel";
            this.uBtnCancelVegetableExp.Click += new System.EventHandler(this.uBtnCancelVegetableExp_Click);
            // 
            // uBtnAddVegetableExp
            // 
            appearance24.Image = global::CMS.Properties.Resources.Add;
            this.uBtnAddVegetableExp.Appearance = appearance24;
            this.uBtnAddVegetableExp.Location = new System.Drawing.Point(6, 279);
            this.uBtnAddVegetableExp.Name = "uBtnAddVegetableExp";
            this.uBtnAddVegetableExp.Size = new System.Drawing.Size(75, 30);
            this.uBtnAddVegetableExp.TabIndex = 64;
            this.uBtnAddVegetableExp.Text = "Add";
            this.uBtnAddVegetableExp.Click += new System.EventHandler(this.uBtnAddVegetableExp_Click);
            // 
            // ugVegetableExp
            // 
            appearance25.BackColor = System.Drawing.SystemColors.Window;
            appearance25.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugVegetableExp.DisplayLayout.Appearance = appearance25;
            ultraGridColumn6.Header.Caption = "Company Name";
            ultraGridColumn6.Header.VisiblePosition = 0;
            ultraGridColumn7.Header.Caption = "Vintage Of Relationship";
            ultraGridColumn7.Header.VisiblePosition = 1;
            ultraGridColumn8.Header.Caption = "Key Products Sold Last Year";
            ultraGridColumn8.Header.VisiblePosition = 2;
            ultraGridColumn9.Header.Caption = "Approx. Turnover Last Year";
            ultraGridColumn9.Header.VisiblePosition = 3;
            ultraGridColumn10.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always;
            ultraGridColumn10.Header.Caption = "";
            ultraGridColumn10.Header.VisiblePosition = 4;
            ultraGridColumn10.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button;
            ultraGridBand2.Columns.AddRange(new object[] {
            ultraGridColumn6,
            ultraGridColumn7,
            ultraGridColumn8,
            ultraGridColumn9,
            ultraGridColumn10});
            this.ugVegetableExp.DisplayLayout.BandsSerializer.Add(ultraGridBand2);
            this.ugVegetableExp.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugVegetableExp.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False;
            appearance26.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance26.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance26.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance26.BorderColor = System.Drawing.SystemColors.Window;
            this.ugVegetableExp.DisplayLayout.GroupByBox.Appearance = appearance26;
            appearance27.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugVegetableExp.DisplayLayout.GroupByBox.BandLabelAppearance = appearance27;
            this.ugVegetableExp.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugVegetableExp.DisplayLayout.GroupByBox.Hidden = true;
            appearance28.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance28.BackColor2 = System.Drawing.SystemColors.Control;
            appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance28.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugVegetableExp.DisplayLayout.GroupByBox.PromptAppearance = appearance28;
            this.ugVegetableExp.DisplayLayout.MaxColScrollRegions = 1;
            this.ugVegetableExp.DisplayLayout.MaxRowScrollRegions = 1;
            appearance29.BackColor = System.Drawing.SystemColors.Window;
            appearance29.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugVegetableExp.DisplayLayout.Override.ActiveCellAppearance = appearance29;
            appearance30.BackColor = System.Drawing.SystemColors.Highlight;
            appearance30.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugVegetableExp.DisplayLayout.Override.ActiveRowAppearance = appearance30;
            this.ugVegetableExp.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugVegetableExp.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance31.BackColor = System.Drawing.SystemColors.Window;
            this.ugVegetableExp.DisplayLayout.Override.CardAreaAppearance = appearance31;
            appearance32.BorderColor = System.Drawing.Color.Silver;
            appearance32.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugVegetableExp.DisplayLayout.Override.CellAppearance = appearance32;
            this.ugVegetableExp.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugVegetableExp.DisplayLayout.Override.CellPadding = 0;
            appearance33.BackColor = System.Drawing.SystemColors.Control;
            appearance33.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance33.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance33.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance33.BorderColor = System.Drawing.SystemColors.Window;
            this.ugVegetableExp.DisplayLayout.Override.GroupByRowAppearance = appearance33;
            appearance34.TextHAlignAsString = "Left";
            this.ugVegetableExp.DisplayLayout.Override.HeaderAppearance = appearance34;
            this.ugVegetableExp.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugVegetableExp.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance35.BackColor = System.Drawing.SystemColors.Window;
            appearance35.BorderColor = System.Drawing.Color.Silver;
            this.ugVegetableExp.DisplayLayout.Override.RowAppearance = appearance35;
            this.ugVegetableExp.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance36.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugVegetableExp.DisplayLayout.Override.TemplateAddRowAppearance = appearance36;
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
            appearance37.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel42.Appearance = appearance37;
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
            appearance38.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel43.Appearance = appearance38;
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
            appearance39.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel44.Appearance = appearance39;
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
            appearance40.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel45.Appearance = appearance40;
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
            appearance41.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel46.Appearance = appearance41;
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
            this.ultraTabPageControl7.Size = new System.Drawing.Size(1012, 470);
            // 
            // ultraLabel56
            // 
            appearance42.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel56.Appearance = appearance42;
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
            appearance43.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel55.Appearance = appearance43;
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
            appearance44.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel54.Appearance = appearance44;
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
            appearance45.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel53.Appearance = appearance45;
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
            this.uTxtNonAgricultureBusinessOverview.Name = "uTxtNonAgricultureBusinessOverview";
            this.uTxtNonAgricultureBusinessOverview.Size = new System.Drawing.Size(490, 71);
            this.uTxtNonAgricultureBusinessOverview.TabIndex = 59;
            // 
            // uTxtFartilizerDistributorOf
            // 
            this.uTxtFartilizerDistributorOf.Location = new System.Drawing.Point(188, 355);
            this.uTxtFartilizerDistributorOf.Name = "uTxtFartilizerDistributorOf";
            this.uTxtFartilizerDistributorOf.Size = new System.Drawing.Size(279, 23);
            this.uTxtFartilizerDistributorOf.TabIndex = 59;
            // 
            // uChkIsDealingInPesticides
            // 
            this.uChkIsDealingInPesticides.CheckAlign = System.Drawing.ContentAlignment.MiddleRight;
            this.uChkIsDealingInPesticides.Location = new System.Drawing.Point(9, 381);
            this.uChkIsDealingInPesticides.Name = "uChkIsDealingInPesticides";
            this.uChkIsDealingInPesticides.Size = new System.Drawing.Size(75, 20);
            this.uChkIsDealingInPesticides.TabIndex = 63;
            this.uChkIsDealingInPesticides.Text = "Pesticides";
            // 
            // uChkIsDealingInFartilizer
            // 
            this.uChkIsDealingInFartilizer.CheckAlign = System.Drawing.ContentAlignment.MiddleRight;
            this.uChkIsDealingInFartilizer.Location = new System.Drawing.Point(9, 357);
            this.uChkIsDealingInFartilizer.Name = "uChkIsDealingInFartilizer";
            this.uChkIsDealingInFartilizer.Size = new System.Drawing.Size(75, 20);
            this.uChkIsDealingInFartilizer.TabIndex = 62;
            this.uChkIsDealingInFartilizer.Text = "Fertilizers";
            // 
            // uOptHasNonAgricultureBusiness
            // 
            this.uOptHasNonAgricultureBusiness.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
        }

        #endregion
    }
}
