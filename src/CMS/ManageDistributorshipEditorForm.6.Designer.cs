namespace CMS
{
    public partial class ManageDistributorshipEditorForm : BaseForm
    {
        private void InitializeComponentPart5()
        {
            Infragistics.Win.ValueListItem valueListItem1 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem2 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem3 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem4 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance28 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance5 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance6 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance7 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance8 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance9 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance10 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem5 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem6 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem7 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem8 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance1 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand5 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn31 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Category");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn32 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("TypeName");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn33 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyVariety");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn34 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("CompaniesOfferingThem");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn35 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproxVolume");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn36 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 0, null, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, false);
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
            Infragistics.Win.Appearance appearance25 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance26 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance27 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance29 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance30 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance31 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance32 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance33 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand6 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn37 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Category");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn38 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("TypeName");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn39 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyVariety");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn40 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("CompaniesOfferingThem");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn41 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproxVolume");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn42 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 0);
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
            Infragistics.Win.ValueListItem valueListItem9 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem10 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem11 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem12 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance46 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance47 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance48 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance49 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance50 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance51 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance52 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance53 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand7 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn43 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Company");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn44 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyProducts");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn45 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproxTurnover");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn46 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("SalesTeamSize");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn47 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeOfWork");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn48 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 0);
            Infragistics.Win.Appearance appearance54 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance55 = new Infragistics.Win.Appearance();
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
            valueListItem1.CheckState = System.Windows.Forms.CheckState.Indeterminate;
            valueListItem1.DataValue = "0";
            valueListItem1.DisplayText = "--Please Select--";
            valueListItem2.DataValue = "OP";
            valueListItem2.DisplayText = "OP";
            valueListItem3.DataValue = "Improved";
            valueListItem3.DisplayText = "Improved";
            valueListItem4.DataValue = "Hybrid";
            valueListItem4.DisplayText = "Hybrid";
            this.uCmbTypePaddy.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem1,
            valueListItem2,
            valueListItem3,
            valueListItem4});
            this.uCmbTypePaddy.Location = new System.Drawing.Point(159, 24);
            this.uCmbTypePaddy.Name = "uCmbTypePaddy";
            this.uCmbTypePaddy.Size = new System.Drawing.Size(136, 23);
            this.uCmbTypePaddy.TabIndex = 64;
            // 
            // uBtnCancelPaddy
            // 
            appearance28.Image = global::CMS.Properties.Resources.Cancel;
            this.uBtnCancelPaddy.Appearance = appearance28;
            this.uBtnCancelPaddy.Location = new System.Drawing.Point(220, 145);
            this.uBtnCancelPaddy.Name = "uBtnCancelPaddy";
            this.uBtnCancelPaddy.Size = new System.Drawing.Size(75, 30);
            this.uBtnCancelPaddy.TabIndex = 62;
            this.uBtnCancelPaddy.Text = "Cancel";
            this.uBtnCancelPaddy.Click += new System.EventHandler(this.uBtnCancelPaddy_Click);
            // 
            // uBtnAddPaddy
            // 
            appearance5.Image = global::CMS.Properties.Resources.Add;
            this.uBtnAddPaddy.Appearance = appearance5;
            this.uBtnAddPaddy.Location = new System.Drawing.Point(139, 145);
            this.uBtnAddPaddy.Name = "uBtnAddPaddy";
            this.uBtnAddPaddy.Size = new System.Drawing.Size(75, 30);
            this.uBtnAddPaddy.TabIndex = 61;
            this.uBtnAddPaddy.Text = "Add";
            this.uBtnAddPaddy.Click += new System.EventHandler(this.uBtnAddPaddy_Click);
            // 
            // ultraLabel59
            // 
            appearance6.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel59.Appearance = appearance6;
            this.ultraLabel59.AutoSize = true;
            this.ultraLabel59.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel59.Location = new System.Drawing.Point(32, 121);
            this.ultraLabel59.Name = "ultraLabel59";
            this.ultraLabel59.Size = new System.Drawing.Size(121, 16);
            this.ultraLabel59.TabIndex = 60;
            this.ultraLabel59.Text = "Approx. Volume (MT)";
            // 
            // uTxtApproxVolumePaddy
            // 
            this.uTxtApproxVolumePaddy.Location = new System.Drawing.Point(159, 114);
            this.uTxtApproxVolumePaddy.Name = "uTxtApproxVolumePaddy";
            this.uTxtApproxVolumePaddy.Size = new System.Drawing.Size(136, 23);
            this.uTxtApproxVolumePaddy.TabIndex = 59;
            // 
            // ultraLabel60
            // 
            appearance7.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel60.Appearance = appearance7;
            this.ultraLabel60.AutoSize = true;
            this.ultraLabel60.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel60.Location = new System.Drawing.Point(6, 88);
            this.ultraLabel60.Name = "ultraLabel60";
            this.ultraLabel60.Size = new System.Drawing.Size(147, 16);
            this.ultraLabel60.TabIndex = 58;
            this.ultraLabel60.Text = "Companies Offering Them";
            // 
            // uTxtCompaniesOfferPaddy
            // 
            this.uTxtCompaniesOfferPaddy.Location = new System.Drawing.Point(159, 84);
            this.uTxtCompaniesOfferPaddy.Name = "uTxtCompaniesOfferPaddy";
            this.uTxtCompaniesOfferPaddy.Size = new System.Drawing.Size(136, 23);
            this.uTxtCompaniesOfferPaddy.TabIndex = 57;
            // 
            // ultraLabel61
            // 
            appearance8.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel61.Appearance = appearance8;
            this.ultraLabel61.AutoSize = true;
            this.ultraLabel61.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel61.Location = new System.Drawing.Point(87, 58);
            this.ultraLabel61.Name = "ultraLabel61";
            this.ultraLabel61.Size = new System.Drawing.Size(66, 16);
            this.ultraLabel61.TabIndex = 56;
            this.ultraLabel61.Text = "Key Variety";
            // 
            // uTxtKeyVarietyPaddy
            // 
            this.uTxtKeyVarietyPaddy.Location = new System.Drawing.Point(159, 54);
            this.uTxtKeyVarietyPaddy.Name = "uTxtKeyVarietyPaddy";
            this.uTxtKeyVarietyPaddy.Size = new System.Drawing.Size(136, 23);
            this.uTxtKeyVarietyPaddy.TabIndex = 55;
            // 
            // ultraLabel62
            // 
            appearance9.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel62.Appearance = appearance9;
            this.ultraLabel62.AutoSize = true;
            this.ultraLabel62.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel62.Location = new System.Drawing.Point(122, 28);
            this.ultraLabel62.Name = "ultraLabel62";
            this.ultraLabel62.Size = new System.Drawing.Size(31, 16);
            this.ultraLabel62.TabIndex = 54;
            this.ultraLabel62.Text = "Type";
            // 
            // ultraLabel3
            // 
            appearance10.TextHAlignAsString = "Center";
            this.ultraLabel3.Appearance = appearance10;
            this.ultraLabel3.Dock = System.Windows.Forms.DockStyle.Top;
            this.ultraLabel3.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel3.Location = new System.Drawing.Point(0, 0);
            this.ultraLabel3.Name = "ultraLabel3";
            this.ultraLabel3.Size = new System.Drawing.Size(1012, 23);
            this.ultraLabel3.TabIndex = 2;
            this.ultraLabel3.Text = "PART C: MARKET INTELLIGENCE && SALES PLAN";
            // 
            // ultraTabPageControl8
            // 
            this.ultraTabPageControl8.Controls.Add(this.ultraGroupBox12);
            this.ultraTabPageControl8.Controls.Add(this.ultraGroupBox11);
            this.ultraTabPageControl8.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabPageControl8.Name = "ultraTabPageControl8";
            this.ultraTabPageControl8.Size = new System.Drawing.Size(1012, 469);
            // 
            // ultraGroupBox12
            // 
            this.ultraGroupBox12.Controls.Add(this.uCmbTypeMaize);
            this.ultraGroupBox12.Controls.Add(this.ugMaize);
            this.ultraGroupBox12.Controls.Add(this.uBtnCancelMaize);
            this.ultraGroupBox12.Controls.Add(this.uBtnAddMaize);
            this.ultraGroupBox12.Controls.Add(this.ultraLabel66);
            this.ultraGroupBox12.Controls.Add(this.uTxtApproxVolumeMaize);
            this.ultraGroupBox12.Controls.Add(this.ultraLabel67);
            this.ultraGroupBox12.Controls.Add(this.uTxtCompaniesOfferMaize);
            this.ultraGroupBox12.Controls.Add(this.ultraLabel68);
            this.ultraGroupBox12.Controls.Add(this.uTxtKeyVarietyMaize);
            this.ultraGroupBox12.Controls.Add(this.ultraLabel69);
            this.ultraGroupBox12.Location = new System.Drawing.Point(8, 213);
            this.ultraGroupBox12.Name = "ultraGroupBox12";
            this.ultraGroupBox12.Size = new System.Drawing.Size(939, 182);
            this.ultraGroupBox12.TabIndex = 64;
            // 
            // uCmbTypeMaize
            // 
            this.uCmbTypeMaize.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList;
            valueListItem5.DataValue = "0";
            valueListItem5.DisplayText = "--Please Select--";
            valueListItem6.DataValue = "OP";
            valueListItem6.DisplayText = "OP";
            valueListItem7.DataValue = "Improved";
            valueListItem7.DisplayText = "Improved";
            valueListItem8.DataValue = "Hybrid";
            valueListItem8.DisplayText = "Hybrid";
            this.uCmbTypeMaize.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem5,
            valueListItem6,
            valueListItem7,
            valueListItem8});
            this.uCmbTypeMaize.Location = new System.Drawing.Point(159, 10);
            this.uCmbTypeMaize.Name = "uCmbTypeMaize";
            this.uCmbTypeMaize.Size = new System.Drawing.Size(136, 23);
            this.uCmbTypeMaize.TabIndex = 64;
            // 
            // ugMaize
            // 
            appearance1.BackColor = System.Drawing.SystemColors.Window;
            appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugMaize.DisplayLayout.Appearance = appearance1;
            ultraGridColumn31.Header.VisiblePosition = 0;
            ultraGridColumn31.Hidden = true;
            ultraGridColumn32.Header.Caption = "Type";
            ultraGridColumn32.Header.VisiblePosition = 1;
            ultraGridColumn33.Header.Caption = "Key Variety";
            ultraGridColumn33.Header.VisiblePosition = 2;
            ultraGridColumn34.Header.Caption = "Companies Offering Them";
            ultraGridColumn34.Header.VisiblePosition = 3;
            ultraGridColumn35.Header.Caption = "Approx. Volume";
            ultraGridColumn35.Header.VisiblePosition = 4;
            ultraGridColumn36.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always;
            ultraGridColumn36.Header.Caption = "";
            ultraGridColumn36.Header.VisiblePosition = 5;
            ultraGridColumn36.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button;
            ultraGridBand5.Columns.AddRange(new object[] {
            ultraGridColumn31,
            ultraGridColumn32,
            ultraGridColumn33,
            ultraGridColumn34,
            ultraGridColumn35,
            ultraGridColumn36});
            this.ugMaize.DisplayLayout.BandsSerializer.Add(ultraGridBand5);
            this.ugMaize.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            appearance15.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance15.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance15.BorderColor = System.Drawing.SystemColors.Window;
            this.ugMaize.DisplayLayout.GroupByBox.Appearance = appearance15;
            appearance16.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugMaize.DisplayLayout.GroupByBox.BandLabelAppearance = appearance16;
            this.ugMaize.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugMaize.DisplayLayout.GroupByBox.Hidden = true;
            appearance17.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance17.BackColor2 = System.Drawing.SystemColors.Control;
            appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance17.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugMaize.DisplayLayout.GroupByBox.PromptAppearance = appearance17;
            this.ugMaize.DisplayLayout.MaxColScrollRegions = 1;
            this.ugMaize.DisplayLayout.MaxRowScrollRegions = 1;
            appearance18.BackColor = System.Drawing.SystemColors.Window;
            appearance18.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugMaize.DisplayLayout.Override.ActiveCellAppearance = appearance18;
            appearance19.BackColor = System.Drawing.SystemColors.Highlight;
            appearance19.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugMaize.DisplayLayout.Override.ActiveRowAppearance = appearance19;
            this.ugMaize.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugMaize.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance20.BackColor = System.Drawing.SystemColors.Window;
            this.ugMaize.DisplayLayout.Override.CardAreaAppearance = appearance20;
            appearance21.BorderColor = System.Drawing.Color.Silver;
            appearance21.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugMaize.DisplayLayout.Override.CellAppearance = appearance21;
            this.ugMaize.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            this.ugMaize.DisplayLayout.Override.CellPadding = 0;
            appearance22.BackColor = System.Drawing.SystemColors.Control;
            appearance22.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance22.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance22.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance22.BorderColor = System.Drawing.SystemColors.Window;
            this.ugMaize.DisplayLayout.Override.GroupByRowAppearance = appearance22;
            appearance23.TextHAlignAsString = "Left";
            this.ugMaize.DisplayLayout.Override.HeaderAppearance = appearance23;
            this.ugMaize.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugMaize.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance24.BackColor = System.Drawing.SystemColors.Window;
            appearance24.BorderColor = System.Drawing.Color.Silver;
            this.ugMaize.DisplayLayout.Override.RowAppearance = appearance24;
            this.ugMaize.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance25.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugMaize.DisplayLayout.Override.TemplateAddRowAppearance = appearance25;
            this.ugMaize.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.ugMaize.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.ugMaize.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
            this.ugMaize.Location = new System.Drawing.Point(314, 10);
            this.ugMaize.Name = "ugMaize";
            this.ugMaize.Size = new System.Drawing.Size(609, 156);
            this.ugMaize.TabIndex = 63;
            this.ugMaize.Text = "Maize";
            this.ugMaize.InitializeRow += new Infragistics.Win.UltraWinGrid.InitializeRowEventHandler(this.ugMaize_InitializeRow);
            this.ugMaize.ClickCellButton += new Infragistics.Win.UltraWinGrid.CellEventHandler(this.ugMaize_ClickCellButton);
            // 
            // uBtnCancelMaize
            // 
            appearance26.Image = global::CMS.Properties.Resources.Cancel;
            this.uBtnCancelMaize.Appearance = appearance26;
            this.uBtnCancelMaize.Location = new System.Drawing.Point(220, 136);
            this.uBtnCancelMaize.Name = "uBtnCancelMaize";
            this.uBtnCancelMaize.Size = new System.Drawing.Size(75, 30);
            this.uBtnCancelMaize.TabIndex = 62;
            this.uBtnCancelMaize.Text = "Cancel";
            this.uBtnCancelMaize.Click += new System.EventHandler(this.uBtnCancelMaize_Click);
            // 
            // uBtnAddMaize
            // 
            appearance27.Image = global::CMS.Properties.Resources.Add;
            this.uBtnAddMaize.Appearance = appearance27;
            this.uBtnAddMaize.Location = new System.Drawing.Point(139, 136);
            this.uBtnAddMaize.Name = "uBtnAddMaize";
            this.uBtnAddMaize.Size = new System.Drawing.Size(75, 30);
            this.uBtnAddMaize.TabIndex = 61;
            this.uBtnAddMaize.Text = "Add";
            this.uBtnAddMaize.Click += new System.EventHandler(this.uBtnAddMaize_Click);
            // 
            // ultraLabel66
            // 
            appearance29.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel66.Appearance = appearance29;
            this.ultraLabel66.AutoSize = true;
            this.ultraLabel66.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel66.Location = new System.Drawing.Point(32, 107);
            this.ultraLabel66.Name = "ultraLabel66";
            this.ultraLabel66.Size = new System.Drawing.Size(121, 16);
            this.ultraLabel66.TabIndex = 60;
            this.ultraLabel66.Text = "Approx. Volume (MT)";
            // 
            // uTxtApproxVolumeMaize
            // 
            this.uTxtApproxVolumeMaize.Location = new System.Drawing.Point(159, 100);
            this.uTxtApproxVolumeMaize.Name = "uTxtApproxVolumeMaize";
            this.uTxtApproxVolumeMaize.Size = new System.Drawing.Size(136, 23);
            this.uTxtApproxVolumeMaize.TabIndex = 59;
            // 
            // ultraLabel67
            // 
            appearance30.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel67.Appearance = appearance30;
            this.ultraLabel67.AutoSize = true;
            this.ultraLabel67.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel67.Location = new System.Drawing.Point(6, 74);
            this.ultraLabel67.Name = "ultraLabel67";
            this.ultraLabel67.Size = new System.Drawing.Size(147, 16);
            this.ultraLabel67.TabIndex = 58;
            this.ultraLabel67.Text = "Companies Offering Them";
            // 
            // uTxtCompaniesOfferMaize
            // 
            this.uTxtCompaniesOfferMaize.Location = new System.Drawing.Point(159, 70);
            this.uTxtCompaniesOfferMaize.Name = "uTxtCompaniesOfferMaize";
            this.uTxtCompaniesOfferMaize.Size = new System.Drawing.Size(136, 23);
            this.uTxtCompaniesOfferMaize.TabIndex = 57;
            // 
            // ultraLabel68
            // 
            appearance31.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel68.Appearance = appearance31;
            this.ultraLabel68.AutoSize = true;
            this.ultraLabel68.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel68.Location = new System.Drawing.Point(87, 44);
            this.ultraLabel68.Name = "ultraLabel68";
            this.ultraLabel68.Size = new System.Drawing.Size(66, 16);
            this.ultraLabel68.TabIndex = 56;
            this.ultraLabel68.Text = "Key Variety";
            // 
            // uTxtKeyVarietyMaize
            // 
            this.uTxtKeyVarietyMaize.Location = new System.Drawing.Point(159, 40);
            this.uTxtKeyVarietyMaize.Name = "uTxtKeyVarietyMaize";
            this.uTxtKeyVarietyMaize.Size = new System.Drawing.Size(136, 23);
            this.uTxtKeyVarietyMaize.TabIndex = 55;
            // 
            // ultraLabel69
            // 
            appearance32.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel69.Appearance = appearance32;
            this.ultraLabel69.AutoSize = true;
            this.ultraLabel69.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel69.Location = new System.Drawing.Point(122, 14);
            this.ultraLabel69.Name = "ultraLabel69";
            this.ultraLabel69.Size = new System.Drawing.Size(31, 16);
            this.ultraLabel69.TabIndex = 54;
            this.ultraLabel69.Text = "Type";
            // 
            // ultraGroupBox11
            // 
            this.ultraGroupBox11.Controls.Add(this.ugMustard);
            this.ultraGroupBox11.Controls.Add(this.uCmbTypeMustard);
            this.ultraGroupBox11.Controls.Add(this.uBtnCancelMustard);
            this.ultraGroupBox11.Controls.Add(this.uBtnAddMustard);
            this.ultraGroupBox11.Controls.Add(this.ultraLabel58);
            this.ultraGroupBox11.Controls.Add(this.uTxtApproxVolumeMustard);
            this.ultraGroupBox11.Controls.Add(this.ultraLabel63);
            this.ultraGroupBox11.Controls.Add(this.uTxtCompaniesOfferMustard);
            this.ultraGroupBox11.Controls.Add(this.ultraLabel64);
            this.ultraGroupBox11.Controls.Add(this.uTxtKeyVarietyMustard);
            this.ultraGroupBox11.Controls.Add(this.ultraLabel65);
            this.ultraGroupBox11.Location = new System.Drawing.Point(8, 15);
            this.ultraGroupBox11.Name = "ultraGroupBox11";
            this.ultraGroupBox11.Size = new System.Drawing.Size(939, 182);
            this.ultraGroupBox11.TabIndex = 63;
            // 
            // ugMustard
            // 
            appearance33.BackColor = System.Drawing.SystemColors.Window;
            appearance33.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugMustard.DisplayLayout.Appearance = appearance33;
            ultraGridColumn37.Header.VisiblePosition = 0;
            ultraGridColumn37.Hidden = true;
            ultraGridColumn38.Header.Caption = "Type";
            ultraGridColumn38.Header.VisiblePosition = 1;
            ultraGridColumn39.Header.Caption = "Key Variety";
            ultraGridColumn39.Header.VisiblePosition = 2;
            ultraGridColumn40.Header.Caption = "Companies Offering Them";
            ultraGridColumn40.Header.VisiblePosition = 3;
            ultraGridColumn41.Header.Caption = "Approx. Volume";
            ultraGridColumn41.Header.VisiblePosition = 4;
            ultraGridColumn42.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always;
            ultraGridColumn42.Header.Caption = "";
            ultraGridColumn42.Header.VisiblePosition = 5;
            ultraGridColumn42.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button;
            ultraGridBand6.Columns.AddRange(new object[] {
            ultraGridColumn37,
            ultraGridColumn38,
            ultraGridColumn39,
            ultraGridColumn40,
            ultraGridColumn41,
            ultraGridColumn42});
            this.ugMustard.DisplayLayout.BandsSerializer.Add(ultraGridBand6);
            this.ugMustard.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            appearance35.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance35.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance35.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance35.BorderColor = System.Drawing.SystemColors.Window;
            this.ugMustard.DisplayLayout.GroupByBox.Appearance = appearance35;
            appearance36.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugMustard.DisplayLayout.GroupByBox.BandLabelAppearance = appearance36;
            this.ugMustard.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugMustard.DisplayLayout.GroupByBox.Hidden = true;
            appearance37.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance37.BackColor2 = System.Drawing.SystemColors.Control;
            appearance37.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance37.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugMustard.DisplayLayout.GroupByBox.PromptAppearance = appearance37;
            this.ugMustard.DisplayLayout.MaxColScrollRegions = 1;
            this.ugMustard.DisplayLayout.MaxRowScrollRegions = 1;
            appearance38.BackColor = System.Drawing.SystemColors.Window;
            appearance38.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugMustard.DisplayLayout.Override.ActiveCellAppearance = appearance38;
            appearance39.BackColor = System.Drawing.SystemColors.Highlight;
            appearance39.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugMustard.DisplayLayout.Override.ActiveRowAppearance = appearance39;
            this.ugMustard.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugMustard.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance40.BackColor = System.Drawing.SystemColors.Window;
            this.ugMustard.DisplayLayout.Override.CardAreaAppearance = appearance40;
            appearance41.BorderColor = System.Drawing.Color.Silver;
            appearance41.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugMustard.DisplayLayout.Override.CellAppearance = appearance41;
            this.ugMustard.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            this.ugMustard.DisplayLayout.Override.CellPadding = 0;
            appearance42.BackColor = System.Drawing.SystemColors.Control;
            appearance42.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance42.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance42.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance42.BorderColor = System.Drawing.SystemColors.Window;
            this.ugMustard.DisplayLayout.Override.GroupByRowAppearance = appearance42;
            appearance43.TextHAlignAsString = "Left";
            this.ugMustard.DisplayLayout.Override.HeaderAppearance = appearance43;
            this.ugMustard.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugMustard.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance44.BackColor = System.Drawing.SystemColors.Window;
            appearance44.BorderColor = System.Drawing.Color.Silver;
            this.ugMustard.DisplayLayout.Override.RowAppearance = appearance44;
            this.ugMustard.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance45.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugMustard.DisplayLayout.Override.TemplateAddRowAppearance = appearance45;
            this.ugMustard.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.ugMustard.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.ugMustard.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
            this.ugMustard.Location = new System.Drawing.Point(314, 10);
            this.ugMustard.Name = "ugMustard";
            this.ugMustard.Size = new System.Drawing.Size(609, 156);
            this.ugMustard.TabIndex = 65;
            this.ugMustard.Text = "Mustard";
            this.ugMustard.InitializeRow += new Infragistics.Win.UltraWinGrid.InitializeRowEventHandler(this.ugMustard_InitializeRow);
            this.ugMustard.ClickCellButton += new Infragistics.Win.UltraWinGrid.CellEventHandler(this.ugMustard_ClickCellButton);
            // 
            // uCmbTypeMustard
            // 
            this.uCmbTypeMustard.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList;
            valueListItem9.DataValue = "0";
            valueListItem9.DisplayText = "--Please Select--";
            valueListItem10.DataValue = "OP";
            valueListItem10.DisplayText = "OP";
            valueListItem11.DataValue = "Improved";
            valueListItem11.DisplayText = "Improved";
            valueListItem12.DataValue = "Hybrid";
            valueListItem12.DisplayText = "Hybrid";
            this.uCmbTypeMustard.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem9,
            valueListItem10,
            valueListItem11,
            valueListItem12});
            this.uCmbTypeMustard.Location = new System.Drawing.Point(159, 10);
            this.uCmbTypeMustard.Name = "uCmbTypeMustard";
            this.uCmbTypeMustard.Size = new System.Drawing.Size(136, 23);
            this.uCmbTypeMustard.TabIndex = 64;
            // 
            // uBtnCancelMustard
            // 
            appearance46.Image = global::CMS.Properties.Resources.Cancel;
            this.uBtnCancelMustard.Appearance = appearance46;
            this.uBtnCancelMustard.Location = new System.Drawing.Point(220, 136);
            this.uBtnCancelMustard.Name = "uBtnCancelMustard";
            this.uBtnCancelMustard.Size = new System.Drawing.Size(75, 30);
            this.uBtnCancelMustard.TabIndex = 62;
            this.uBtnCancelMustard.Text = "Cancel";
            this.uBtnCancelMustard.Click += new System.EventHandler(this.uBtnCancelMustard_Click);
            // 
            // uBtnAddMustard
            // 
            appearance47.Image = global::CMS.Properties.Resources.Add;
            this.uBtnAddMustard.Appearance = appearance47;
            this.uBtnAddMustard.Location = new System.Drawing.Point(139, 136);
            this.uBtnAddMustard.Name = "uBtnAddMustard";
            this.uBtnAddMustard.Size = new System.Drawing.Size(75, 30);
            this.uBtnAddMustard.TabIndex = 61;
            this.uBtnAddMustard.Text = "Add";
            this.uBtnAddMustard.Click += new System.EventHandler(this.uBtnAddMustard_Click);
            // 
            // ultraLabel58
            // 
            appearance48.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel58.Appearance = appearance48;
            this.ultraLabel58.AutoSize = true;
            this.ultraLabel58.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel58.Location = new System.Drawing.Point(32, 107);
            this.ultraLabel58.Name = "ultraLabel58";
            this.ultraLabel58.Size = new System.Drawing.Size(121, 16);
            this.ultraLabel58.TabIndex = 60;
            this.ultraLabel58.Text = "Approx. Volume (MT)";
            // 
            // uTxtApproxVolumeMustard
            // 
            this.uTxtApproxVolumeMustard.Location = new System.Drawing.Point(159, 100);
            this.uTxtApproxVolumeMustard.Name = "uTxtApproxVolumeMustard";
            this.uTxtApproxVolumeMustard.Size = new System.Drawing.Size(136, 23);
            this.uTxtApproxVolumeMustard.TabIndex = 59;
            // 
            // ultraLabel63
            // 
            appearance49.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel63.Appearance = appearance49;
            this.ultraLabel63.AutoSize = true;
            this.ultraLabel63.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel63.Location = new System.Drawing.Point(6, 74);
            this.ultraLabel63.Name = "ultraLabel63";
            this.ultraLabel63.Size = new System.Drawing.Size(147, 16);
            this.ultraLabel63.TabIndex = 58;
            this.ultraLabel63.Text = "Companies Offering Them";
            // 
            // uTxtCompaniesOfferMustard
            // 
            this.uTxtCompaniesOfferMustard.Location = new System.Drawing.Point(159, 70);
            this.uTxtCompaniesOfferMustard.Name = "uTxtCompaniesOfferMustard";
            this.uTxtCompaniesOfferMustard.Size = new System.Drawing.Size(136, 23);
            this.uTxtCompaniesOfferMustard.TabIndex = 57;
            // 
            // ultraLabel64
            // 
            appearance50.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel64.Appearance = appearance50;
            this.ultraLabel64.AutoSize = true;
            this.ultraLabel64.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel64.Location = new System.Drawing.Point(87, 44);
            this.ultraLabel64.Name = "ultraLabel64";
            this.ultraLabel64.Size = new System.Drawing.Size(66, 16);
            this.ultraLabel64.TabIndex = 56;
            this.ultraLabel64.Text = "Key Variety";
            // 
            // uTxtKeyVarietyMustard
            // 
            this.uTxtKeyVarietyMustard.Location = new System.Drawing.Point(159, 40);
            this.uTxtKeyVarietyMustard.Name = "uTxtKeyVarietyMustard";
            this.uTxtKeyVarietyMustard.Size = new System.Drawing.Size(136, 23);
            this.uTxtKeyVarietyMustard.TabIndex = 55;
            // 
            // ultraLabel65
            // 
            appearance51.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel65.Appearance = appearance51;
            this.ultraLabel65.AutoSize = true;
            this.ultraLabel65.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel65.Location = new System.Drawing.Point(122, 14);
            this.ultraLabel65.Name = "ultraLabel65";
            this.ultraLabel65.Size = new System.Drawing.Size(31, 16);
            this.ultraLabel65.TabIndex = 54;
            this.ultraLabel65.Text = "Type";
            // 
            // ultraTabPageControl9
            // 
            this.ultraTabPageControl9.Controls.Add(this.ultraGroupBox13);
            this.ultraTabPageControl9.Controls.Add(this.ultraGroupBox14);
            this.ultraTabPageControl9.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabPageControl9.Name = "ultraTabPageControl9";
            this.ultraTabPageControl9.Size = new System.Drawing.Size(1012, 469);
            // 
            // ultraGroupBox13
            // 
            this.ultraGroupBox13.Controls.Add(this.ultraLabel74);
            this.ultraGroupBox13.Controls.Add(this.uTxtModeOfWorkCompaniesInArea);
            this.ultraGroupBox13.Controls.Add(this.ugCompaniesInArea);
            this.ultraGroupBox13.Controls.Add(this.uBtnCancelCompaniesInArea);
            this.ultraGroupBox13.Controls.Add(this.uBtnAddCompaniesInArea);
            this.ultraGroupBox13.Controls.Add(this.ultraLabel70);
            this.ultraGroupBox13.Controls.Add(this.uTxtSalesTeamSizeCompaniesInArea);
            this.ultraGroupBox13.Controls.Add(this.ultraLabel71);
            this.ultraGroupBox13.Controls.Add(this.uTxtApproxTurnoverCompaniesInArea);
            this.ultraGroupBox13.Controls.Add(this.ultraLabel72);
            this.ultraGroupBox13.Controls.Add(this.uTxtKeyProductsCompaniesInArea);
            this.ultraGroupBox13.Controls.Add(this.ultraLabel73);
            this.ultraGroupBox13.Controls.Add(this.uTxtCompanyCompaniesInArea);
            this.ultraGroupBox13.Location = new System.Drawing.Point(8, 198);
            this.ultraGroupBox13.Name = "ultraGroupBox13";
            this.ultraGroupBox13.Size = new System.Drawing.Size(929, 208);
            this.ultraGroupBox13.TabIndex = 66;
            this.ultraGroupBox13.Text = "23) Which are main companies operating in this area?";
            // 
            // ultraLabel74
            // 
            appearance52.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel74.Appearance = appearance52;
            this.ultraLabel74.AutoSize = true;
            this.ultraLabel74.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel74.Location = new System.Drawing.Point(7, 145);
            this.ultraLabel74.Name = "ultraLabel74";
            this.ultraLabel74.Size = new System.Drawing.Size(83, 16);
            this.ultraLabel74.TabIndex = 65;
            this.ultraLabel74.Text = "Mode Of Work";
            // 
            // uTxtModeOfWorkCompaniesInArea
            // 
            this.uTxtModeOfWorkCompaniesInArea.Location = new System.Drawing.Point(112, 141);
            this.uTxtModeOfWorkCompaniesInArea.Name = "uTxtModeOfWorkCompaniesInArea";
            this.uTxtModeOfWorkCompaniesInArea.Size = new System.Drawing.Size(102, 23);
            this.uTxtModeOfWorkCompaniesInArea.TabIndex = 64;
            // 
            // ugCompaniesInArea
            // 
            appearance53.BackColor = System.Drawing.SystemColors.Window;
            appearance53.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugCompaniesInArea.DisplayLayout.Appearance = appearance53;
            ultraGridColumn43.Header.VisiblePosition = 0;
            ultraGridColumn44.Header.Caption = "Key Products";
            ultraGridColumn44.Header.VisiblePosition = 1;
            ultraGridColumn45.Header.Caption = "Approx. Turnover";
            ultraGridColumn45.Header.VisiblePosition = 2;
            ultraGridColumn46.Header.Caption = "Sales Team Size";
            ultraGridColumn46.Header.VisiblePosition = 3;
            ultraGridColumn47.Header.Caption = "Mode Of Work";
            ultraGridColumn47.Header.VisiblePosition = 4;
            ultraGridColumn48.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always;
            ultraGridColumn48.Header.Caption = "";
            ultraGridColumn48.Header.VisiblePosition = 5;
            ultraGridColumn48.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button;
            ultraGridBand7.Columns.AddRange(new object[] {
            ultraGridColumn43,
            ultraGridColumn44,
            ultraGridColumn45,
            ultraGridColumn46,
            ultraGridColumn47,
            ultraGridColumn48});
            this.ugCompaniesInArea.DisplayLayout.BandsSerializer.Add(ultraGridBand7);
            this.ugCompaniesInArea.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugCompaniesInArea.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False;
            appearance54.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance54.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance54.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance54.BorderColor = System.Drawing.SystemColors.Window;
            this.ugCompaniesInArea.DisplayLayout.GroupByBox.Appearance = appearance54;
            appearance55.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugCompaniesInArea.DisplayLayout.GroupByBox.BandLabelAppearance = appearance55;
            this.ugCompaniesInArea.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugCompaniesInArea.DisplayLayout.GroupByBox.Hidden = true;
        }
    }
}
