namespace CMS
{
    public partial class BrandDistributorInformationViewForm
    {
        private void InitializeComponentPart4()
        {
            Infragistics.Win.Appearance appearance196 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance198 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance199 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand5 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn33 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Category");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn34 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Molecules");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn35 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Crops");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn36 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyBrands");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn37 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproximateVolumeInMT");
            Infragistics.Win.Appearance appearance200 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance201 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance202 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance203 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance204 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance205 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance206 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance207 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance194 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance195 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance192 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance193 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand6 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn38 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Category");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn39 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Molecules");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn40 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Crops");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn41 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyBrands");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn42 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproximateVolumeInMT");
            Infragistics.Win.Appearance appearance208 = new Infragistics.Win.Appearance();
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
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand7 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn43 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Category");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn44 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Molecules");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn45 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Crops");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn46 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyBrands");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn47 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproximateVolumeInMT");
            Infragistics.Win.Appearance appearance220 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance221 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance222 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance223 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance224 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance225 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance226 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance227 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance228 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance229 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance230 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance231 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand8 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn48 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Category");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn49 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Molecules");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn50 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Crops");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn51 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyBrands");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn52 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproximateVolumeInMT");
            Infragistics.Win.Appearance appearance232 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance233 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance234 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance235 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance236 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance237 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance238 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance239 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance240 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance241 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance242 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance243 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand9 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn53 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("TypeName");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn54 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Crop");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn55 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproxArea");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn56 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproximateVolumeInMT");
            Infragistics.Win.Appearance appearance244 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance245 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance246 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance247 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance248 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance249 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance250 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance251 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance252 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance253 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance254 = new Infragistics.Win.Appearance();
            //
            // ultraLabel51
            //
            this.ultraLabel51.Location = new System.Drawing.Point(561, 36);
            this.ultraLabel51.Name = "ultraLabel51";
            this.ultraLabel51.Size = new System.Drawing.Size(358, 16);
            this.ultraLabel51.TabIndex = 72;
            this.ultraLabel51.Text = "Are you involved in any other businesses related to agriculture*?";
            //
            // ultraLabel57
            //
            appearance196.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel57.Appearance = appearance196;
            this.ultraLabel57.AutoSize = true;
            this.ultraLabel57.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel57.Location = new System.Drawing.Point(562, 239);
            this.ultraLabel57.Name = "ultraLabel57";
            this.ultraLabel57.Size = new System.Drawing.Size(339, 16);
            this.ultraLabel57.TabIndex = 73;
            this.ultraLabel57.Text = "If yes, please share broad overview of the nature of business";
            //
            // ultraLabel52
            //
            appearance198.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel52.Appearance = appearance198;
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
            appearance200.BackColor = System.Drawing.SystemColors.Window;
            appearance200.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugMicronutrientsSold.DisplayLayout.Appearance = appearance200;
            ultraGridColumn33.Header.VisiblePosition = 0;
            ultraGridColumn33.Hidden = true;
            ultraGridColumn34.Header.VisiblePosition = 1;
            ultraGridColumn35.Header.VisiblePosition = 2;
            ultraGridColumn36.Header.Caption = "Key Brands";
            ultraGridColumn36.Header.VisiblePosition = 3;
            ultraGridColumn37.Header.Caption = "Approx. Volume";
            ultraGridColumn37.Header.VisiblePosition = 4;
            ultraGridBand5.Columns.AddRange(new object[] {
            ultraGridColumn33,
            ultraGridColumn34,
            ultraGridColumn35,
            ultraGridColumn36,
            ultraGridColumn37});
            this.ugMicronutrientsSold.DisplayLayout.BandsSerializer.Add(ultraGridBand5);
            this.ugMicronutrientsSold.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugMicronutrientsSold.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False;
            appearance201.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance201.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance201.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance201.BorderColor = System.Drawing.SystemColors.Window;
            this.ugMicronutrientsSold.DisplayLayout.GroupByBox.Appearance = appearance201;
            appearance202.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugMicronutrientsSold.DisplayLayout.GroupByBox.BandLabelAppearance = appearance202;
            this.ugMicronutrientsSold.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugMicronutrientsSold.DisplayLayout.GroupByBox.Hidden = true;
            appearance203.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance203.BackColor2 = System.Drawing.SystemColors.Control;
            appearance203.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance203.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugMicronutrientsSold.DisplayLayout.GroupByBox.PromptAppearance = appearance203;
            this.ugMicronutrientsSold.DisplayLayout.MaxColScrollRegions = 1;
            this.ugMicronutrientsSold.DisplayLayout.MaxRowScrollRegions = 1;
            appearance204.BackColor = System.Drawing.SystemColors.Window;
            appearance204.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugMicronutrientsSold.DisplayLayout.Override.ActiveCellAppearance = appearance204;
            appearance205.BackColor = System.Drawing.SystemColors.Highlight;
            appearance205.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugMicronutrientsSold.DisplayLayout.Override.ActiveRowAppearance = appearance205;
            this.ugMicronutrientsSold.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugMicronutrientsSold.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance206.BackColor = System.Drawing.SystemColors.Window;
            this.ugMicronutrientsSold.DisplayLayout.Override.CardAreaAppearance = appearance206;
            appearance207.BorderColor = System.Drawing.Color.Silver;
            appearance207.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugMicronutrientsSold.DisplayLayout.Override.CellAppearance = appearance207;
            this.ugMicronutrientsSold.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugMicronutrientsSold.DisplayLayout.Override.CellPadding = 0;
            appearance194.BackColor = System.Drawing.SystemColors.Control;
            appearance194.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance194.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance194.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance194.BorderColor = System.Drawing.SystemColors.Window;
            this.ugMicronutrientsSold.DisplayLayout.Override.GroupByRowAppearance = appearance194;
            appearance195.TextHAlignAsString = "Left";
            this.ugMicronutrientsSold.DisplayLayout.Override.HeaderAppearance = appearance195;
            this.ugMicronutrientsSold.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugMicronutrientsSold.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance192.BackColor = System.Drawing.SystemColors.Window;
            appearance192.BorderColor = System.Drawing.Color.Silver;
            this.ugMicronutrientsSold.DisplayLayout.Override.RowAppearance = appearance192;
            this.ugMicronutrientsSold.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance193.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugMicronutrientsSold.DisplayLayout.Override.TemplateAddRowAppearance = appearance193;
            this.ugMicronutrientsSold.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem;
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
            appearance208.BackColor = System.Drawing.SystemColors.Window;
            appearance208.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugPesticidesSold.DisplayLayout.Appearance = appearance208;
            ultraGridColumn38.Header.VisiblePosition = 0;
            ultraGridColumn38.Hidden = true;
            ultraGridColumn39.Header.VisiblePosition = 1;
            ultraGridColumn40.Header.VisiblePosition = 2;
            ultraGridColumn41.Header.Caption = "Key Brands";
            ultraGridColumn41.Header.VisiblePosition = 3;
            ultraGridColumn42.Header.Caption = "Approx. Volume";
            ultraGridColumn42.Header.VisiblePosition = 4;
            ultraGridBand6.Columns.AddRange(new object[] {
            ultraGridColumn38,
            ultraGridColumn39,
            ultraGridColumn40,
            ultraGridColumn41,
            ultraGridColumn42});
            this.ugPesticidesSold.DisplayLayout.BandsSerializer.Add(ultraGridBand6);
            this.ugPesticidesSold.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugPesticidesSold.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False;
            appearance209.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance209.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance209.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance209.BorderColor = System.Drawing.SystemColors.Window;
            this.ugPesticidesSold.DisplayLayout.GroupByBox.Appearance = appearance209;
            appearance210.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugPesticidesSold.DisplayLayout.GroupByBox.BandLabelAppearance = appearance210;
            this.ugPesticidesSold.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugPesticidesSold.DisplayLayout.GroupByBox.Hidden = true;
            appearance211.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance211.BackColor2 = System.Drawing.SystemColors.Control;
            appearance211.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance211.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugPesticidesSold.DisplayLayout.GroupByBox.PromptAppearance = appearance211;
            this.ugPesticidesSold.DisplayLayout.MaxColScrollRegions = 1;
            this.ugPesticidesSold.DisplayLayout.MaxRowScrollRegions = 1;
            appearance212.BackColor = System.Drawing.SystemColors.Window;
            appearance212.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugPesticidesSold.DisplayLayout.Override.ActiveCellAppearance = appearance212;
            appearance213.BackColor = System.Drawing.SystemColors.Highlight;
            appearance213.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugPesticidesSold.DisplayLayout.Override.ActiveRowAppearance = appearance213;
            this.ugPesticidesSold.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugPesticidesSold.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance214.BackColor = System.Drawing.SystemColors.Window;
            this.ugPesticidesSold.DisplayLayout.Override.CardAreaAppearance = appearance214;
            appearance215.BorderColor = System.Drawing.Color.Silver;
            appearance215.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugPesticidesSold.DisplayLayout.Override.CellAppearance = appearance215;
            this.ugPesticidesSold.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugPesticidesSold.DisplayLayout.Override.CellPadding = 0;
            appearance216.BackColor = System.Drawing.SystemColors.Control;
            appearance216.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance216.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance216.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance216.BorderColor = System.Drawing.SystemColors.Window;
            this.ugPesticidesSold.DisplayLayout.Override.GroupByRowAppearance = appearance216;
            appearance217.TextHAlignAsString = "Left";
            this.ugPesticidesSold.DisplayLayout.Override.HeaderAppearance = appearance217;
            this.ugPesticidesSold.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugPesticidesSold.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance218.BackColor = System.Drawing.SystemColors.Window;
            appearance218.BorderColor = System.Drawing.Color.Silver;
            this.ugPesticidesSold.DisplayLayout.Override.RowAppearance = appearance218;
            this.ugPesticidesSold.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance219.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugPesticidesSold.DisplayLayout.Override.TemplateAddRowAppearance = appearance219;
            this.ugPesticidesSold.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem;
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
            appearance220.BackColor = System.Drawing.SystemColors.Window;
            appearance220.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugFungicidesSold.DisplayLayout.Appearance = appearance220;
            ultraGridColumn43.Header.VisiblePosition = 0;
            ultraGridColumn43.Hidden = true;
            ultraGridColumn44.Header.VisiblePosition = 1;
            ultraGridColumn45.Header.VisiblePosition = 2;
            ultraGridColumn46.Header.Caption = "Key Brands";
            ultraGridColumn46.Header.VisiblePosition = 3;
            ultraGridColumn47.Header.Caption = "Approx. Volume";
            ultraGridColumn47.Header.VisiblePosition = 4;
            ultraGridBand7.Columns.AddRange(new object[] {
            ultraGridColumn43,
            ultraGridColumn44,
            ultraGridColumn45,
            ultraGridColumn46,
            ultraGridColumn47});
            this.ugFungicidesSold.DisplayLayout.BandsSerializer.Add(ultraGridBand7);
            this.ugFungicidesSold.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugFungicidesSold.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False;
            appearance221.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance221.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance221.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance221.BorderColor = System.Drawing.SystemColors.Window;
            this.ugFungicidesSold.DisplayLayout.GroupByBox.Appearance = appearance221;
            appearance222.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugFungicidesSold.DisplayLayout.GroupByBox.BandLabelAppearance = appearance222;
            this.ugFungicidesSold.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugFungicidesSold.DisplayLayout.GroupByBox.Hidden = true;
            appearance223.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance223.BackColor2 = System.Drawing.SystemColors.Control;
            appearance223.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance223.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugFungicidesSold.DisplayLayout.GroupByBox.PromptAppearance = appearance223;
            this.ugFungicidesSold.DisplayLayout.MaxColScrollRegions = 1;
            this.ugFungicidesSold.DisplayLayout.MaxRowScrollRegions = 1;
            appearance224.BackColor = System.Drawing.SystemColors.Window;
            appearance224.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugFungicidesSold.DisplayLayout.Override.ActiveCellAppearance = appearance224;
            appearance225.BackColor = System.Drawing.SystemColors.Highlight;
            appearance225.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugFungicidesSold.DisplayLayout.Override.ActiveRowAppearance = appearance225;
            this.ugFungicidesSold.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugFungicidesSold.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance226.BackColor = System.Drawing.SystemColors.Window;
            this.ugFungicidesSold.DisplayLayout.Override.CardAreaAppearance = appearance226;
            appearance227.BorderColor = System.Drawing.Color.Silver;
            appearance227.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugFungicidesSold.DisplayLayout.Override.CellAppearance = appearance227;
            this.ugFungicidesSold.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugFungicidesSold.DisplayLayout.Override.CellPadding = 0;
            appearance228.BackColor = System.Drawing.SystemColors.Control;
            appearance228.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance228.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance228.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance228.BorderColor = System.Drawing.SystemColors.Window;
            this.ugFungicidesSold.DisplayLayout.Override.GroupByRowAppearance = appearance228;
            appearance229.TextHAlignAsString = "Left";
            this.ugFungicidesSold.DisplayLayout.Override.HeaderAppearance = appearance229;
            this.ugFungicidesSold.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugFungicidesSold.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance230.BackColor = System.Drawing.SystemColors.Window;
            appearance230.BorderColor = System.Drawing.Color.Silver;
            this.ugFungicidesSold.DisplayLayout.Override.RowAppearance = appearance230;
            this.ugFungicidesSold.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance231.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugFungicidesSold.DisplayLayout.Override.TemplateAddRowAppearance = appearance231;
            this.ugFungicidesSold.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem;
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
            appearance232.BackColor = System.Drawing.SystemColors.Window;
            appearance232.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugHerbicidesSold.DisplayLayout.Appearance = appearance232;
            ultraGridColumn48.Header.VisiblePosition = 0;
            ultraGridColumn48.Hidden = true;
            ultraGridColumn49.Header.VisiblePosition = 1;
            ultraGridColumn50.Header.VisiblePosition = 2;
            ultraGridColumn51.Header.Caption = "Key Brands";
            ultraGridColumn51.Header.VisiblePosition = 3;
            ultraGridColumn52.Header.Caption = "Approx. Volume";
            ultraGridColumn52.Header.VisiblePosition = 4;
            ultraGridBand8.Columns.AddRange(new object[] {
            ultraGridColumn48,
            ultraGridColumn49,
            ultraGridColumn50,
            ultraGridColumn51,
            ultraGridColumn52});
            this.ugHerbicidesSold.DisplayLayout.BandsSerializer.Add(ultraGridBand8);
            this.ugHerbicidesSold.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugHerbicidesSold.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False;
            appearance233.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance233.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance233.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance233.BorderColor = System.Drawing.SystemColors.Window;
            this.ugHerbicidesSold.DisplayLayout.GroupByBox.Appearance = appearance233;
            appearance234.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugHerbicidesSold.DisplayLayout.GroupByBox.BandLabelAppearance = appearance234;
            this.ugHerbicidesSold.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugHerbicidesSold.DisplayLayout.GroupByBox.Hidden = true;
            appearance235.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance235.BackColor2 = System.Drawing.SystemColors.Control;
            appearance235.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance235.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugHerbicidesSold.DisplayLayout.GroupByBox.PromptAppearance = appearance235;
            this.ugHerbicidesSold.DisplayLayout.MaxColScrollRegions = 1;
            this.ugHerbicidesSold.DisplayLayout.MaxRowScrollRegions = 1;
            appearance236.BackColor = System.Drawing.SystemColors.Window;
            appearance236.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugHerbicidesSold.DisplayLayout.Override.ActiveCellAppearance = appearance236;
            appearance237.BackColor = System.Drawing.SystemColors.Highlight;
            appearance237.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugHerbicidesSold.DisplayLayout.Override.ActiveRowAppearance = appearance237;
            this.ugHerbicidesSold.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugHerbicidesSold.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance238.BackColor = System.Drawing.SystemColors.Window;
            this.ugHerbicidesSold.DisplayLayout.Override.CardAreaAppearance = appearance238;
            appearance239.BorderColor = System.Drawing.Color.Silver;
            appearance239.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugHerbicidesSold.DisplayLayout.Override.CellAppearance = appearance239;
            this.ugHerbicidesSold.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugHerbicidesSold.DisplayLayout.Override.CellPadding = 0;
            appearance240.BackColor = System.Drawing.SystemColors.Control;
            appearance240.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance240.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance240.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance240.BorderColor = System.Drawing.SystemColors.Window;
            this.ugHerbicidesSold.DisplayLayout.Override.GroupByRowAppearance = appearance240;
            appearance241.TextHAlignAsString = "Left";
            this.ugHerbicidesSold.DisplayLayout.Override.HeaderAppearance = appearance241;
            this.ugHerbicidesSold.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugHerbicidesSold.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance242.BackColor = System.Drawing.SystemColors.Window;
            appearance242.BorderColor = System.Drawing.Color.Silver;
            this.ugHerbicidesSold.DisplayLayout.Override.RowAppearance = appearance242;
            this.ugHerbicidesSold.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance243.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugHerbicidesSold.DisplayLayout.Override.TemplateAddRowAppearance = appearance243;
            this.ugHerbicidesSold.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem;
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
            appearance244.BackColor = System.Drawing.SystemColors.Window;
            appearance244.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugCropCultivated.DisplayLayout.Appearance = appearance244;
            ultraGridColumn53.Header.Caption = "Type";
            ultraGridColumn53.Header.VisiblePosition = 0;
            ultraGridColumn54.Header.VisiblePosition = 1;
            ultraGridColumn55.Header.Caption = "Approx. Area";
            ultraGridColumn55.Header.VisiblePosition = 2;
            ultraGridColumn56.Header.Caption = "Approx. Volume";
            ultraGridColumn56.Header.VisiblePosition = 3;
            ultraGridBand9.Columns.AddRange(new object[] {
            ultraGridColumn53,
            ultraGridColumn54,
            ultraGridColumn55,
            ultraGridColumn56});
            this.ugCropCultivated.DisplayLayout.BandsSerializer.Add(ultraGridBand9);
            this.ugCropCultivated.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            appearance245.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance245.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance245.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance245.BorderColor = System.Drawing.SystemColors.Window;
            this.ugCropCultivated.DisplayLayout.GroupByBox.Appearance = appearance245;
            appearance246.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugCropCultivated.DisplayLayout.GroupByBox.BandLabelAppearance = appearance246;
            this.ugCropCultivated.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugCropCultivated.DisplayLayout.GroupByBox.Hidden = true;
            appearance247.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance247.BackColor2 = System.Drawing.SystemColors.Control;
            appearance247.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance247.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugCropCultivated.DisplayLayout.GroupByBox.PromptAppearance = appearance247;
            this.ugCropCultivated.DisplayLayout.MaxColScrollRegions = 1;
            this.ugCropCultivated.DisplayLayout.MaxRowScrollRegions = 1;
            appearance248.BackColor = System.Drawing.SystemColors.Window;
            appearance248.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugCropCultivated.DisplayLayout.Override.ActiveCellAppearance = appearance248;
            appearance249.BackColor = System.Drawing.SystemColors.Highlight;
            appearance249.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugCropCultivated.DisplayLayout.Override.ActiveRowAppearance = appearance249;
            this.ugCropCultivated.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugCropCultivated.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance250.BackColor = System.Drawing.SystemColors.Window;
            this.ugCropCultivated.DisplayLayout.Override.CardAreaAppearance = appearance250;
            appearance251.BorderColor = System.Drawing.Color.Silver;
            appearance251.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugCropCultivated.DisplayLayout.Override.CellAppearance = appearance251;
            this.ugCropCultivated.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugCropCultivated.DisplayLayout.Override.CellPadding = 0;
            appearance252.BackColor = System.Drawing.SystemColors.Control;
            appearance252.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance252.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance252.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance252.BorderColor = System.Drawing.SystemColors.Window;
            this.ugCropCultivated.DisplayLayout.Override.GroupByRowAppearance = appearance252;
            appearance253.TextHAlignAsString = "Left";
            this.ugCropCultivated.DisplayLayout.Override.HeaderAppearance = appearance253;
            this.ugCropCultivated.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugCropCultivated.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance254.BackColor = System.Drawing.SystemColors.Window;
            appearance254.BorderColor = System.Drawing.Color.Silver;
            this.ugCropCultivated.DisplayLayout.Override.RowAppearance = appearance254;
            this.ugCropCultivated.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance199.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugCropCultivated.DisplayLayout.Override.TemplateAddRowAppearance = appearance199;
            this.ugCropCultivated.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem;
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
