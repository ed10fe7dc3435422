namespace CMS
{
    using System;
    using System.Windows.Forms;
    
    
    public partial class DistributorInformationViewForm : BaseForm
    {
        
        private void InitializeComponentPart5()
        {
            Infragistics.Win.Appearance appearance183 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance184 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance185 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance186 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance187 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance188 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance189 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem1 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem2 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem3 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem4 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance190 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand83 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn287 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Category");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn288 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("TypeName");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn289 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyVariety");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn290 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("CompaniesOfferingThem");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn291 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproxVolume");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn292 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 0, null, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, false);
            Infragistics.Win.Appearance appearance191 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance192 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance193 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance194 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance195 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance196 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance197 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance198 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance199 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance200 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance201 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance202 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance203 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance204 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance205 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance206 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance207 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance208 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand84 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn294 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Category");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn295 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("TypeName");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn296 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyVariety");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn297 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("CompaniesOfferingThem");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn298 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproxVolume");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn299 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 0);
            Infragistics.Win.Appearance appearance209 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance210 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance211 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance212 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance213 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance214 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance215 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance216 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance217 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance218 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance219 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem5 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem6 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem7 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem8 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance220 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance221 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance222 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance223 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance224 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance225 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance226 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance227 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand85 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn300 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Company");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn301 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyProducts");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn302 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproxTurnover");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn303 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("SalesTeamSize");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn304 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeOfWork");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn305 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 0);
            Infragistics.Win.Appearance appearance228 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance229 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance230 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance231 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance232 = new Infragistics.Win.Appearance();
            // 
            // uBtnCancelPaddy
            // 
            appearance183.Image = global::CMS.Properties.Resources.Cancel;
            this.uBtnCancelPaddy.Appearance = appearance183;
            this.uBtnCancelPaddy.Location = new System.Drawing.Point(220, 145);
            this.uBtnCancelPaddy.Name = "uBtnCancelPaddy";
            this.uBtnCancelPaddy.Size = new System.Drawing.Size(75, 30);
            this.uBtnCancelPaddy.TabIndex = 62;
            this.uBtnCancelPaddy.Text = "Cancel";
            this.uBtnCancelPaddy.Click += new System.EventHandler(this.uBtnCancelPaddy_Click);
            // 
            // uBtnAddPaddy
            // 
            appearance184.Image = global::CMS.Properties.Resources.Add;
            this.uBtnAddPaddy.Appearance = appearance184;
            this.uBtnAddPaddy.Location = new System.Drawing.Point(139, 145);
            this.uBtnAddPaddy.Name = "uBtnAddPaddy";
            this.uBtnAddPaddy.Size = new System.Drawing.Size(75, 30);
            this.uBtnAddPaddy.TabIndex = 61;
            this.uBtnAddPaddy.Text = "Add";
            this.uBtnAddPaddy.Click += new System.EventHandler(this.uBtnAddPaddy_Click);
            // 
            // ultraLabel59
            // 
            appearance185.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel59.Appearance = appearance185;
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
            appearance186.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel60.Appearance = appearance186;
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
            appearance187.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel61.Appearance = appearance187;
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
            appearance188.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel62.Appearance = appearance188;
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
            appearance189.TextHAlignAsString = "Center";
            this.ultraLabel3.Appearance = appearance189;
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
            this.ultraTabPageControl8.Size = new System.Drawing.Size(1012, 470);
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
            this.uCmbTypeMaize.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown;
            valueListItem1.DataValue = "0";
            valueListItem1.DisplayText = "--Please Select--";
            valueListItem2.DataValue = "OP";
            valueListItem2.DisplayText = "OP";
            valueListItem3.DataValue = "Improved";
            valueListItem3.DisplayText = "Improved";
            valueListItem4.DataValue = "Hybrid";
            valueListItem4.DisplayText = "Hybrid";
            this.uCmbTypeMaize.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem1,
            valueListItem2,
            valueListItem3,
            valueListItem4});
            this.uCmbTypeMaize.Location = new System.Drawing.Point(159, 10);
            this.uCmbTypeMaize.Name = "uCmbTypeMaize";
            this.uCmbTypeMaize.Size = new System.Drawing.Size(136, 23);
            this.uCmbTypeMaize.TabIndex = 64;
            // 
            // ugMaize
            // 
            appearance190.BackColor = System.Drawing.SystemColors.Window;
            appearance190.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugMaize.DisplayLayout.Appearance = appearance190;
            ultraGridColumn287.Hidden = true;
            ultraGridColumn287.Header.VisiblePosition = 0;
            ultraGridColumn288.Header.Caption = "Type";
            ultraGridColumn288.Header.VisiblePosition = 1;
            ultraGridColumn289.Header.Caption = "Key Variety";
            ultraGridColumn289.Header.VisiblePosition = 2;
            ultraGridColumn290.Header.Caption = "Companies Offering Them";
            ultraGridColumn290.Header.VisiblePosition = 3;
            ultraGridColumn291.Header.Caption = "Approx. Volume";
            ultraGridColumn291.Header.VisiblePosition = 4;
            ultraGridColumn292.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.OnMouseEnter;
            ultraGridColumn292.Header.Caption = "";
            ultraGridColumn292.Header.VisiblePosition = 5;
            ultraGridColumn292.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button;
            ultraGridBand83.Columns.AddRange(new object[] {
            ultraGridColumn287,
            ultraGridColumn288,
            ultraGridColumn289,
            ultraGridColumn290,
            ultraGridColumn291,
            ultraGridColumn292});
            this.ugMaize.DisplayLayout.BandsSerializer.Add(ultraGridBand83);
            this.ugMaize.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            appearance191.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance191.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance191.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance191.BorderColor = System.Drawing.SystemColors.Window;
            this.ugMaize.DisplayLayout.GroupByBox.Appearance = appearance191;
            appearance192.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugMaize.DisplayLayout.GroupByBox.BandLabelAppearance = appearance192;
            this.ugMaize.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugMaize.DisplayLayout.GroupByBox.Hidden = true;
            appearance193.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance193.BackColor2 = System.Drawing.SystemColors.Control;
            appearance193.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance193.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugMaize.DisplayLayout.GroupByBox.PromptAppearance = appearance193;
            this.ugMaize.DisplayLayout.MaxColScrollRegions = 1;
            this.ugMaize.DisplayLayout.MaxRowScrollRegions = 1;
            appearance194.BackColor = System.Drawing.SystemColors.Window;
            appearance194.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugMaize.DisplayLayout.Override.ActiveCellAppearance = appearance194;
            appearance195.BackColor = System.Drawing.SystemColors.Highlight;
            appearance195.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugMaize.DisplayLayout.Override.ActiveRowAppearance = appearance195;
            this.ugMaize.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugMaize.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance196.BackColor = System.Drawing.SystemColors.Window;
            this.ugMaize.DisplayLayout.Override.CardAreaAppearance = appearance196;
            appearance197.BorderColor = System.Drawing.Color.Silver;
            appearance197.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugMaize.DisplayLayout.Override.CellAppearance = appearance197;
            this.ugMaize.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugMaize.DisplayLayout.Override.CellPadding = 0;
            appearance198.BackColor = System.Drawing.SystemColors.Control;
            appearance198.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance198.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance198.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance198.BorderColor = System.Drawing.SystemColors.Window;
            this.ugMaize.DisplayLayout.Override.GroupByRowAppearance = appearance198;
            appearance199.TextHAlignAsString = "Left";
            this.ugMaize.DisplayLayout.Override.HeaderAppearance = appearance199;
            this.ugMaize.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugMaize.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance200.BackColor = System.Drawing.SystemColors.Window;
            appearance200.BorderColor = System.Drawing.Color.Silver;
            this.ugMaize.DisplayLayout.Override.RowAppearance = appearance200;
            this.ugMaize.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance201.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugMaize.DisplayLayout.Override.TemplateAddRowAppearance = appearance201;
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
            appearance202.Image = global::CMS.Properties.Resources.Cancel;
            this.uBtnCancelMaize.Appearance = appearance202;
            this.uBtnCancelMaize.Location = new System.Drawing.Point(220, 136);
            this.uBtnCancelMaize.Name = "uBtnCancelMaize";
            this.uBtnCancelMaize.Size = new System.Drawing.Size(75, 30);
            this.uBtnCancelMaize.TabIndex = 62;
            this.uBtnCancelMaize.Text = "Cancel";
            this.uBtnCancelMaize.Click += new System.EventHandler(this.uBtnCancelMaize_Click);
            // 
            // uBtnAddMaize
            // 
            appearance203.Image = global::CMS.Properties.Resources.Add;
            this.uBtnAddMaize.Appearance = appearance203;
            this.uBtnAddMaize.Location = new System.Drawing.Point(139, 136);
            this.uBtnAddMaize.Name = "uBtnAddMaize";
            this.uBtnAddMaize.Size = new System.Drawing.Size(75, 30);
            this.uBtnAddMaize.TabIndex = 61;
            this.uBtnAddMaize.Text = "Add";
            this.uBtnAddMaize.Click += new System.EventHandler(this.uBtnAddMaize_Click);
            // 
            // ultraLabel66
            // 
            appearance204.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel66.Appearance = appearance204;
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
            appearance205.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel67.Appearance = appearance205;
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
            appearance206.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel68.Appearance = appearance206;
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
            appearance207.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel69.Appearance = appearance207;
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
            appearance208.BackColor = System.Drawing.SystemColors.Window;
            appearance208.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugMustard.DisplayLayout.Appearance = appearance208;
            ultraGridColumn294.Hidden = true;
            ultraGridColumn294.Header.VisiblePosition = 0;
            ultraGridColumn295.Header.Caption = "Type";
            ultraGridColumn295.Header.VisiblePosition = 1;
            ultraGridColumn296.Header.Caption = "Key Variety";
            ultraGridColumn296.Header.VisiblePosition = 2;
            ultraGridColumn297.Header.Caption = "Companies Offering Them";
            ultraGridColumn297.Header.VisiblePosition = 3;
            ultraGridColumn298.Header.Caption = "Approx. Volume";
            ultraGridColumn298.Header.VisiblePosition = 4;
            ultraGridColumn299.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.OnMouseEnter;
            ultraGridColumn299.Header.Caption = "";
            ultraGridColumn299.Header.VisiblePosition = 5;
            ultraGridColumn299.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button;
            ultraGridBand84.Columns.AddRange(new object[] {
            ultraGridColumn294,
            ultraGridColumn295,
            ultraGridColumn296,
            ultraGridColumn297,
            ultraGridColumn298,
            ultraGridColumn299});
            this.ugMustard.DisplayLayout.BandsSerializer.Add(ultraGridBand84);
            this.ugMustard.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            appearance209.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance209.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance209.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance209.BorderColor = System.Drawing.SystemColors.Window;
            this.ugMustard.DisplayLayout.GroupByBox.Appearance = appearance209;
            appearance210.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugMustard.DisplayLayout.GroupByBox.BandLabelAppearance = appearance210;
            this.ugMustard.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugMustard.DisplayLayout.GroupByBox.Hidden = true;
            appearance211.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance211.BackColor2 = System.Drawing.SystemColors.Control;
            appearance211.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance211.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugMustard.DisplayLayout.GroupByBox.PromptAppearance = appearance211;
            this.ugMustard.DisplayLayout.MaxColScrollRegions = 1;
            this.ugMustard.DisplayLayout.MaxRowScrollRegions = 1;
            appearance212.BackColor = System.Drawing.SystemColors.Window;
            appearance212.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugMustard.DisplayLayout.Override.ActiveCellAppearance = appearance212;
            appearance213.BackColor = System.Drawing.SystemColors.Highlight;
            appearance213.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugMustard.DisplayLayout.Override.ActiveRowAppearance = appearance213;
            this.ugMustard.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugMustard.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance214.BackColor = System.Drawing.SystemColors.Window;
            this.ugMustard.DisplayLayout.Override.CardAreaAppearance = appearance214;
            appearance215.BorderColor = System.Drawing.Color.Silver;
            appearance215.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugMustard.DisplayLayout.Override.CellAppearance = appearance215;
            this.ugMustard.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugMustard.DisplayLayout.Override.CellPadding = 0;
            appearance216.BackColor = System.Drawing.SystemColors.Control;
            appearance216.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance216.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance216.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance216.BorderColor = System.Drawing.SystemColors.Window;
            this.ugMustard.DisplayLayout.Override.GroupByRowAppearance = appearance216;
            appearance217.TextHAlignAsString = "Left";
            this.ugMustard.DisplayLayout.Override.HeaderAppearance = appearance217;
            this.ugMustard.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugMustard.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance218.BackColor = System.Drawing.SystemColors.Window;
            appearance218.BorderColor = System.Drawing.Color.Silver;
            this.ugMustard.DisplayLayout.Override.RowAppearance = appearance218;
            this.ugMustard.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance219.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugMustard.DisplayLayout.Override.TemplateAddRowAppearance = appearance219;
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
            this.uCmbTypeMustard.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown;
            valueListItem5.DataValue = "0";
            valueListItem5.DisplayText = "--Please Select--";
            valueListItem6.DataValue = "OP";
            valueListItem6.DisplayText = "OP";
            valueListItem7.DataValue = "Improved";
            valueListItem7.DisplayText = "Improved";
            valueListItem8.DataValue = "Hybrid";
            valueListItem8.DisplayText = "Hybrid";
            this.uCmbTypeMustard.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem5,
            valueListItem6,
            valueListItem7,
            valueListItem8});
            this.uCmbTypeMustard.Location = new System.Drawing.Point(159, 10);
            this.uCmbTypeMustard.Name = "uCmbTypeMustard";
            this.uCmbTypeMustard.Size = new System.Drawing.Size(136, 23);
            this.uCmbTypeMustard.TabIndex = 64;
            // 
            // uBtnCancelMustard
            // 
            appearance220.Image = global::CMS.Properties.Resources.Cancel;
            this.uBtnCancelMustard.Appearance = appearance220;
            this.uBtnCancelMustard.Location = new System.Drawing.Point(220, 136);
            this.uBtnCancelMustard.Name = "uBtnCancelMustard";
            this.uBtnCancelMustard.Size = new System.Drawing.Size(75, 30);
            this.uBtnCancelMustard.TabIndex = 62;
            this.uBtnCancelMustard.Text = "Cancel";
            this.uBtnCancelMustard.Click += new System.EventHandler(this.uBtnCancelMustard_Click);
            // 
            // uBtnAddMustard
            // 
            appearance221.Image = global::CMS.Properties.Resources.Add;
            this.uBtnAddMustard.Appearance = appearance221;
            this.uBtnAddMustard.Location = new System.Drawing.Point(139, 136);
            this.uBtnAddMustard.Name = "uBtnAddMustard";
            this.uBtnAddMustard.Size = new System.Drawing.Size(75, 30);
            this.uBtnAddMustard.TabIndex = 61;
            this.uBtnAddMustard.Text = "Add";
            this.uBtnAddMustard.Click += new System.EventHandler(this.uBtnAddMustard_Click);
            // 
            // ultraLabel58
            // 
            appearance222.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel58.Appearance = appearance222;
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
            appearance223.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel63.Appearance = appearance223;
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
            appearance224.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel64.Appearance = appearance224;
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
            appearance225.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel65.Appearance = appearance225;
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
            this.ultraTabPageControl9.Size = new System.Drawing.Size(1012, 470);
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
            appearance226.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel74.Appearance = appearance226;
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
            appearance227.BackColor = System.Drawing.SystemColors.Window;
            appearance227.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugCompaniesInArea.DisplayLayout.Appearance = appearance227;
            ultraGridColumn300.Header.VisiblePosition = 0;
            ultraGridColumn301.Header.Caption = "Key Products";
            ultraGridColumn301.Header.VisiblePosition = 1;
            ultraGridColumn302.Header.Caption = "Approx. Turnover";
            ultraGridColumn302.Header.VisiblePosition = 2;
            ultraGridColumn303.Header.Caption = "Sales Team Size";
            ultraGridColumn303.Header.VisiblePosition = 3;
            ultraGridColumn304.Header.Caption = "Mode Of Work";
            ultraGridColumn304.Header.VisiblePosition = 4;
            ultraGridColumn305.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.OnMouseEnter;
            ultraGridColumn305.Header.Caption = "";
            ultraGridColumn305.Header.VisiblePosition = 5;
            ultraGridColumn305.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button;
            ultraGridBand85.Columns.AddRange(new object[] {
            ultraGridColumn300,
            ultraGridColumn301,
            ultraGridColumn302,
            ultraGridColumn303,
            ultraGridColumn304,
            ultraGridColumn305});
            this.ugCompaniesInArea.DisplayLayout.BandsSerializer.Add(ultraGridBand85);
            this.ugCompaniesInArea.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugCompaniesInArea.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False;
            appearance228.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance228.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance228.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance228.BorderColor = System.Drawing.SystemColors.Window;
            this.ugCompaniesInArea.DisplayLayout.GroupByBox.Appearance = appearance228;
            appearance229.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugCompaniesInArea.DisplayLayout.GroupByBox.BandLabelAppearance = appearance229;
            this.ugCompaniesInArea.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugCompaniesInArea.DisplayLayout.GroupByBox.Hidden = true;
            appearance230.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance230.BackColor2 = System.Drawing.SystemColors.Control;
            appearance230.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance230.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugCompaniesInArea.DisplayLayout.GroupByBox.PromptAppearance = appearance230;
            this.ugCompaniesInArea.DisplayLayout.MaxColScrollRegions = 1;
            this.ugCompaniesInArea.DisplayLayout.MaxRowScrollRegions = 1;
            appearance231.BackColor = System.Drawing.SystemColors.Window;
            appearance231.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugCompaniesInArea.DisplayLayout.Override.ActiveCellAppearance = appearance231;
            appearance232.BackColor = System.Drawing.SystemColors.Highlight;
            appearance232.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugCompaniesInArea.DisplayLayout.Override.ActiveRowAppearance = appearance232;
            this.ugCompaniesInArea.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
        }
    }
}
