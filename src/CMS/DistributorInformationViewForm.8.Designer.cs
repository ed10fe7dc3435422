using System;
using System.ComponentModel;
using System.Data.SqlClient;
using System.Drawing;
using System.Windows.Forms;

using SS.ServerData;
using SS.Utils;
using Infragistics.Win;
using Infragistics.Win.Misc;

namespace CMS
{
    /// <summary>
    /// Summary description for DistributorInformationViewForm.
    /// </summary>
    public partial class DistributorInformationViewForm : BaseForm
    {
        private void InitializeComponentPart5()
        {
            Infragistics.Win.Appearance appearance21 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance22 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance25 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance26 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance27 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance19 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance20 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem9 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem10 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem11 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem12 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance59 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand3 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn55 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Category");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn56 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("TypeName");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn57 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyVariety");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn58 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("CompaniesOfferingThem");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn59 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproxVolume");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn60 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 0, null, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, false);
            Infragistics.Win.Appearance appearance56 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance57 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance58 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance64 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance65 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance66 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance67 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance68 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance60 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance61 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance62 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance63 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance49 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance50 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance51 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance52 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance53 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance55 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand4 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn61 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Category");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn62 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("TypeName");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn63 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyVariety");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn64 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("CompaniesOfferingThem");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn65 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproxVolume");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn66 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 0);
            Infragistics.Win.Appearance appearance69 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance70 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance71 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance72 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance73 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance74 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance75 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance76 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance77 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance78 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance79 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem13 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem14 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem15 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem16 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance80 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance81 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance82 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance83 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance84 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance85 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance86 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance87 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand5 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn67 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Company");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn68 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyProducts");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn69 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproxTurnover");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn70 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("SalesTeamSize");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn71 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ModeOfWork");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn72 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 0);
            Infragistics.Win.Appearance appearance88 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance89 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance90 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance91 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance92 = new Infragistics.Win.Appearance();

            appearance21.Image = global::CMS.Properties.Resources.Cancel;
            this.uBtnCancelPaddy.Appearance = appearance21;
            this.uBtnCancelPaddy.Location = new System.Drawing.Point(220, 145);
            this.uBtnCancelPaddy.Name = "uBtnCancelPaddy";
            this.uBtnCancelPaddy.Size = new System.Drawing.Size(75, 30);
            this.uBtnCancelPaddy.TabIndex = 62;
            this.uBtnCancelPaddy.Text = "Cancel";
            this.uBtnCancelPaddy.Click += new System.EventHandler(this.uBtnCancelPaddy_Click);

            appearance22.Image = global::CMS.Properties.Resources.Add;
            this.uBtnAddPaddy.Appearance = appearance22;
            this.uBtnAddPaddy.Location = new System.Drawing.Point(139, 145);
            this.uBtnAddPaddy.Name = "uBtnAddPaddy";
            this.uBtnAddPaddy.Size = new System.Drawing.Size(75, 30);
            this.uBtnAddPaddy.TabIndex = 61;
            this.uBtnAddPaddy.Text = "Add";
            this.uBtnAddPaddy.Click += new System.EventHandler(this.uBtnAddPaddy_Click);

            appearance25.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel59.Appearance = appearance25;
            this.ultraLabel59.AutoSize = true;
            this.ultraLabel59.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel59.Location = new System.Drawing.Point(32, 121);
            this.ultraLabel59.Name = "ultraLabel59";
            this.ultraLabel59.Size = new System.Drawing.Size(121, 16);
            this.ultraLabel59.TabIndex = 60;
            this.ultraLabel59.Text = "Approx. Volume (MT)";

            this.uTxtApproxVolumePaddy.Location = new System.Drawing.Point(159, 114);
            this.uTxtApproxVolumePaddy.Name = "uTxtApproxVolumePaddy";
            this.uTxtApproxVolumePaddy.Size = new System.Drawing.Size(136, 23);
            this.uTxtApproxVolumePaddy.TabIndex = 59;

            appearance26.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel60.Appearance = appearance26;
            this.ultraLabel60.AutoSize = true;
            this.ultraLabel60.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel60.Location = new System.Drawing.Point(6, 88);
            this.ultraLabel60.Name = "ultraLabel60";
            this.ultraLabel60.Size = new System.Drawing.Size(147, 16);
            this.ultraLabel60.TabIndex = 58;
            this.ultraLabel60.Text = "Companies Offering Them";

            this.uTxtCompaniesOfferPaddy.Location = new System.Drawing.Point(159, 84);
            this.uTxtCompaniesOfferPaddy.Name = "uTxtCompaniesOfferPaddy";
            this.uTxtCompaniesOfferPaddy.Size = new System.Drawing.Size(136, 23);
            this.uTxtCompaniesOfferPaddy.TabIndex = 57;

            appearance27.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel61.Appearance = appearance27;
            this.ultraLabel61.AutoSize = true;
            this.ultraLabel61.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel61.Location = new System.Drawing.Point(87, 58);
            this.ultraLabel61.Name = "ultraLabel61";
            this.ultraLabel61.Size = new System.Drawing.Size(66, 16);
            this.ultraLabel61.TabIndex = 56;
            this.ultraLabel61.Text = "Key Variety";

            this.uTxtKeyVarietyPaddy.Location = new System.Drawing.Point(159, 54);
            this.uTxtKeyVarietyPaddy.Name = "uTxtKeyVarietyPaddy";
            this.uTxtKeyVarietyPaddy.Size = new System.Drawing.Size(136, 23);
            this.uTxtKeyVarietyPaddy.TabIndex = 55;

            appearance19.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel62.Appearance = appearance19;
            this.ultraLabel62.AutoSize = true;
            this.ultraLabel62.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel62.Location = new System.Drawing.Point(122, 28);
            this.ultraLabel62.Name = "ultraLabel62";
            this.ultraLabel62.Size = new System.Drawing.Size(31, 16);
            this.ultraLabel62.TabIndex = 54;
            this.ultraLabel62.Text = "Type";

            appearance20.TextHAlignAsString = "Center";
            this.ultraLabel3.Appearance = appearance20;
            this.ultraLabel3.Dock = System.Windows.Forms.DockStyle.Top;
            this.ultraLabel3.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel3.Location = new System.Drawing.Point(0, 0);
            this.ultraLabel3.Name = "ultraLabel3";
            this.ultraLabel3.Size = new System.Drawing.Size(1012, 23);
            this.ultraLabel3.TabIndex = 2;
            this.ultraLabel3.Text = "PART C: MARKET INTELLIGENCE && SALES PLAN";

            this.ultraTabPageControl8.Controls.Add(this.ultraGroupBox12);
            this.ultraTabPageControl8.Controls.Add(this.ultraGroupBox11);
            this.ultraTabPageControl8.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabPageControl8.Name = "ultraTabPageControl8";
            this.ultraTabPageControl8.Size = new System.Drawing.Size(1012, 470);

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

            this.uCmbTypeMaize.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList;
            valueListItem9.DataValue = "0";
            valueListItem9.DisplayText = "--Please Select--";
            valueListItem10.DataValue = "OP";
            valueListItem10.DisplayText = "OP";
            valueListItem11.DataValue = "Improved";
            valueListItem11.DisplayText = "Improved";
            valueListItem12.DataValue = "Hybrid";
            valueListItem12.DisplayText = "Hybrid";
            this.uCmbTypeMaize.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem9,
            valueListItem10,
            valueListItem11,
            valueListItem12});
            this.uCmbTypeMaize.Location = new System.Drawing.Point(159, 10);
            this.uCmbTypeMaize.Name = "uCmbTypeMaize";
            this.uCmbTypeMaize.Size = new System.Drawing.Size(136, 23);
            this.uCmbTypeMaize.TabIndex = 64;

            appearance59.BackColor = System.Drawing.SystemColors.Window;
            appearance59.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugMaize.DisplayLayout.Appearance = appearance59;
            ultraGridColumn55.Header.VisiblePosition = 0;
            ultraGridColumn55.Hidden = true;
            ultraGridColumn56.Header.Caption = "Type";
            ultraGridColumn56.Header.VisiblePosition = 1;
            ultraGridColumn57.Header.Caption = "Key Variety";
            ultraGridColumn57.Header.VisiblePosition = 2;
            ultraGridColumn58.Header.Caption = "Companies Offering Them";
            ultraGridColumn58.Header.VisiblePosition = 3;
            ultraGridColumn59.Header.Caption = "Approx. Volume";
            ultraGridColumn59.Header.VisiblePosition = 4;
            ultraGridColumn60.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always;
            ultraGridColumn60.Header.Caption = "";
            ultraGridColumn60.Header.VisiblePosition = 5;
            ultraGridColumn60.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button;
            ultraGridBand3.Columns.AddRange(new object[] {
            ultraGridColumn55,
            ultraGridColumn56,
            ultraGridColumn57,
            ultraGridColumn58,
            ultraGridColumn59,
            ultraGridColumn60});
            this.ugMaize.DisplayLayout.BandsSerializer.Add(ultraGridBand3);
            this.ugMaize.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            appearance56.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance56.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance56.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance56.BorderColor = System.Drawing.SystemColors.Window;
            this.ugMaize.DisplayLayout.GroupByBox.Appearance = appearance56;
            appearance57.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugMaize.DisplayLayout.GroupByBox.BandLabelAppearance = appearance57;
            this.ugMaize.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugMaize.DisplayLayout.GroupByBox.Hidden = true;
            appearance58.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance58.BackColor2 = System.Drawing.SystemColors.Control;
            appearance58.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance58.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugMaize.DisplayLayout.GroupByBox.PromptAppearance = appearance58;
            this.ugMaize.DisplayLayout.MaxColScrollRegions = 1;
            this.ugMaize.DisplayLayout.MaxRowScrollRegions = 1;
            appearance64.BackColor = System.Drawing.SystemColors.Window;
            appearance64.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugMaize.DisplayLayout.Override.ActiveCellAppearance = appearance64;
            appearance65.BackColor = System.Drawing.SystemColors.Highlight;
            appearance65.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugMaize.DisplayLayout.Override.ActiveRowAppearance = appearance65;
            this.ugMaize.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugMaize.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance66.BackColor = System.Drawing.SystemColors.Window;
            this.ugMaize.DisplayLayout.Override.CardAreaAppearance = appearance66;
            appearance67.BorderColor = System.Drawing.Color.Silver;
            appearance67.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugMaize.DisplayLayout.Override.CellAppearance = appearance67;
            this.ugMaize.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugMaize.DisplayLayout.Override.CellPadding = 0;
            appearance68.BackColor = System.Drawing.SystemColors.Control;
            appearance68.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance68.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance68.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance68.BorderColor = System.Drawing.SystemColors.Window;
            this.ugMaize.DisplayLayout.Override.GroupByRowAppearance = appearance68;
            appearance60.TextHAlignAsString = "Left";
            this.ugMaize.DisplayLayout.Override.HeaderAppearance = appearance60;
            this.ugMaize.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugMaize.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance61.BackColor = System.Drawing.SystemColors.Window;
            appearance61.BorderColor = System.Drawing.Color.Silver;
            this.ugMaize.DisplayLayout.Override.RowAppearance = appearance61;
            this.ugMaize.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance62.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugMaize.DisplayLayout.Override.TemplateAddRowAppearance = appearance62;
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

            appearance63.Image = global::CMS.Properties.Resources.Cancel;
            this.uBtnCancelMaize.Appearance = appearance63;
            this.uBtnCancelMaize.Location = new System.Drawing.Point(220, 136);
            this.uBtnCancelMaize.Name = "uBtnCancelMaize";
            this.uBtnCancelMaize.Size = new System.Drawing.Size(75, 30);
            this.uBtnCancelMaize.TabIndex = 62;
            this.uBtnCancelMaize.Text = "Cancel";
            this.uBtnCancelMaize.Click += new System.EventHandler(this.uBtnCancelMaize_Click);

            appearance49.Image = global::CMS.Properties.Resources.Add;
            this.uBtnAddMaize.Appearance = appearance49;
            this.uBtnAddMaize.Location = new System.Drawing.Point(139, 136);
            this.uBtnAddMaize.Name = "uBtnAddMaize";
            this.uBtnAddMaize.Size = new System.Drawing.Size(75, 30);
            this.uBtnAddMaize.TabIndex = 61;
            this.uBtnAddMaize.Text = "Add";
            this.uBtnAddMaize.Click += new System.EventHandler(this.uBtnAddMaize_Click);

            appearance50.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel66.Appearance = appearance50;
            this.ultraLabel66.AutoSize = true;
            this.ultraLabel66.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel66.Location = new System.Drawing.Point(32, 107);
            this.ultraLabel66.Name = "ultraLabel66";
            this.ultraLabel66.Size = new System.Drawing.Size(121, 16);
            this.ultraLabel66.TabIndex = 60;
            this.ultraLabel66.Text = "Approx. Volume (MT)";

            this.uTxtApproxVolumeMaize.Location = new System.Drawing.Point(159, 100);
            this.uTxtApproxVolumeMaize.Name = "uTxtApproxVolumeMaize";
            this.uTxtApproxVolumeMaize.Size = new System.Drawing.Size(136, 23);
            this.uTxtApproxVolumeMaize.TabIndex = 59;

            appearance51.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel67.Appearance = appearance51;
            this.ultraLabel67.AutoSize = true;
            this.ultraLabel67.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel67.Location = new System.Drawing.Point(6, 74);
            this.ultraLabel67.Name = "ultraLabel67";
            this.ultraLabel67.Size = new System.Drawing.Size(147, 16);
            this.ultraLabel67.TabIndex = 58;
            this.ultraLabel67.Text = "Companies Offering Them";

            this.uTxtCompaniesOfferMaize.Location = new System.Drawing.Point(159, 70);
            this.uTxtCompaniesOfferMaize.Name = "uTxtCompaniesOfferMaize";
            this.uTxtCompaniesOfferMaize.Size = new System.Drawing.Size(136, 23);
            this.uTxtCompaniesOfferMaize.TabIndex = 57;

            appearance52.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel68.Appearance = appearance52;
            this.ultraLabel68.AutoSize = true;
            this.ultraLabel68.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel68.Location = new System.Drawing.Point(87, 44);
            this.ultraLabel68.Name = "ultraLabel68";
            this.ultraLabel68.Size = new System.Drawing.Size(66, 16);
            this.ultraLabel68.TabIndex = 56;
            this.ultraLabel68.Text = "Key Variety";

            this.uTxtKeyVarietyMaize.Location = new System.Drawing.Point(159, 40);
            this.uTxtKeyVarietyMaize.Name = "uTxtKeyVarietyMaize";
            this.uTxtKeyVarietyMaize.Size = new System.Drawing.Size(136, 23);
            this.uTxtKeyVarietyMaize.TabIndex = 55;

            appearance53.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel69.Appearance = appearance53;
            this.ultraLabel69.AutoSize = true;
            this.ultraLabel69.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel69.Location = new System.Drawing.Point(122, 14);
            this.ultraLabel69.Name = "ultraLabel69";
            this.ultraLabel69.Size = new System.Drawing.Size(31, 16);
            this.ultraLabel69.TabIndex = 54;
            this.ultraLabel69.Text = "Type";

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

            appearance55.BackColor = System.Drawing.SystemColors.Window;
            appearance55.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugMustard.DisplayLayout.Appearance = appearance55;
            ultraGridColumn61.Header.VisiblePosition = 0;
            ultraGridColumn61.Hidden = true;
            ultraGridColumn62.Header.Caption = "Type";
            ultraGridColumn62.Header.VisiblePosition = 1;
            ultraGridColumn63.Header.Caption = "Key Variety";
            ultraGridColumn63.Header.VisiblePosition = 2;
            ultraGridColumn64.Header.Caption = "Companies Offering Them";
            ultraGridColumn64.Header.VisiblePosition = 3;
            ultraGridColumn65.Header.Caption = "Approx. Volume";
            ultraGridColumn65.Header.VisiblePosition = 4;
            ultraGridColumn66.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always;
            ultraGridColumn66.Header.Caption = "";
            ultraGridColumn66.Header.VisiblePosition = 5;
            ultraGridColumn66.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button;
            ultraGridBand4.Columns.AddRange(new object[] {
            ultraGridColumn61,
            ultraGridColumn62,
            ultraGridColumn63,
            ultraGridColumn64,
            ultraGridColumn65,
            ultraGridColumn66});
            this.ugMustard.DisplayLayout.BandsSerializer.Add(ultraGridBand4);
            this.ugMustard.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            appearance69.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance69.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance69.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance69.BorderColor = System.Drawing.SystemColors.Window;
            this.ugMustard.DisplayLayout.GroupByBox.Appearance = appearance69;
            appearance70.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugMustard.DisplayLayout.GroupByBox.BandLabelAppearance = appearance70;
            this.ugMustard.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugMustard.DisplayLayout.GroupByBox.Hidden = true;
            appearance71.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance71.BackColor2 = System.Drawing.SystemColors.Control;
            appearance71.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance71.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugMustard.DisplayLayout.GroupByBox.PromptAppearance = appearance71;
            this.ugMustard.DisplayLayout.MaxColScrollRegions = 1;
            this.ugMustard.DisplayLayout.MaxRowScrollRegions = 1;
            appearance72.BackColor = System.Drawing.SystemColors.Window;
            appearance72.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugMustard.DisplayLayout.Override.ActiveCellAppearance = appearance72;
            appearance73.BackColor = System.Drawing.SystemColors.Highlight;
            appearance73.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugMustard.DisplayLayout.Override.ActiveRowAppearance = appearance73;
            this.ugMustard.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugMustard.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance74.BackColor = System.Drawing.SystemColors.Window;
            this.ugMustard.DisplayLayout.Override.CardAreaAppearance = appearance74;
            appearance75.BorderColor = System.Drawing.Color.Silver;
            appearance75.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugMustard.DisplayLayout.Override.CellAppearance = appearance75;
            this.ugMustard.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugMustard.DisplayLayout.Override.CellPadding = 0;
            appearance76.BackColor = System.Drawing.SystemColors.Control;
            appearance76.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance76.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance76.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance76.BorderColor = System.Drawing.SystemColors.Window;
            this.ugMustard.DisplayLayout.Override.GroupByRowAppearance = appearance76;
            appearance77.TextHAlignAsString = "Left";
            this.ugMustard.DisplayLayout.Override.HeaderAppearance = appearance77;
            this.ugMustard.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugMustard.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance78.BackColor = System.Drawing.SystemColors.Window;
            appearance78.BorderColor = System.Drawing.Color.Silver;
            this.ugMustard.DisplayLayout.Override.RowAppearance = appearance78;
            this.ugMustard.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance79.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugMustard.DisplayLayout.Override.TemplateAddRowAppearance = appearance79;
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

            this.uCmbTypeMustard.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList;
            valueListItem13.DataValue = "0";
            valueListItem13.DisplayText = "--Please Select--";
            valueListItem14.DataValue = "OP";
            valueListItem14.DisplayText = "OP";
            valueListItem15.DataValue = "Improved";
            valueListItem15.DisplayText = "Improved";
            valueListItem16.DataValue = "Hybrid";
            valueListItem16.DisplayText = "Hybrid";
            this.uCmbTypeMustard.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem13,
            valueListItem14,
            valueListItem15,
            valueListItem16});
            this.uCmbTypeMustard.Location = new System.Drawing.Point(159, 10);
            this.uCmbTypeMustard.Name = "uCmbTypeMustard";
            this.uCmbTypeMustard.Size = new System.Drawing.Size(136, 23);
            this.uCmbTypeMustard.TabIndex = 64;

            appearance80.Image = global::CMS.Properties.Resources.Cancel;
            this.uBtnCancelMustard.Appearance = appearance80;
            this.uBtnCancelMustard.Location = new System.Drawing.Point(220, 136);
            this.uBtnCancelMustard.Name = "uBtnCancelMustard";
            this.uBtnCancelMustard.Size = new System.Drawing.Size(75, 30);
            this.uBtnCancelMustard.TabIndex = 62;
            this.uBtnCancelMustard.Text = "Cancel";
            this.uBtnCancelMustard.Click += new System.EventHandler(this.uBtnCancelMustard_Click);

            appearance81.Image = global::CMS.Properties.Resources.Add;
            this.uBtnAddMustard.Appearance = appearance81;
            this.uBtnAddMustard.Location = new System.Drawing.Point(139, 136);
            this.uBtnAddMustard.Name = "uBtnAddMustard";
            this.uBtnAddMustard.Size = new System.Drawing.Size(75, 30);
            this.uBtnAddMustard.TabIndex = 61;
            this.uBtnAddMustard.Text = "Add";
            this.uBtnAddMustard.Click += new System.EventHandler(this.uBtnAddMustard_Click);

            appearance82.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel58.Appearance = appearance82;
            this.ultraLabel58.AutoSize = true;
            this.ultraLabel58.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel58.Location = new System.Drawing.Point(32, 107);
            this.ultraLabel58.Name = "ultraLabel58";
            this.ultraLabel58.Size = new System.Drawing.Size(121, 16);
            this.ultraLabel58.TabIndex = 60;
            this.ultraLabel58.Text = "Approx. Volume (MT)";

            this.uTxtApproxVolumeMustard.Location = new System.Drawing.Point(159, 100);
            this.uTxtApproxVolumeMustard.Name = "uTxtApproxVolumeMustard";
            this.uTxtApproxVolumeMustard.Size = new System.Drawing.Size(136, 23);
            this.uTxtApproxVolumeMustard.TabIndex = 59;

            appearance83.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel63.Appearance = appearance83;
            this.ultraLabel63.AutoSize = true;
            this.ultraLabel63.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel63.Location = new System.Drawing.Point(6, 74);
            this.ultraLabel63.Name = "ultraLabel63";
            this.ultraLabel63.Size = new System.Drawing.Size(147, 16);
            this.ultraLabel63.TabIndex = 58;
            this.ultraLabel63.Text = "Companies Offering Them";

            this.uTxtCompaniesOfferMustard.Location = new System.Drawing.Point(159, 70);
            this.uTxtCompaniesOfferMustard.Name = "uTxtCompaniesOfferMustard";
            this.uTxtCompaniesOfferMustard.Size = new System.Drawing.Size(136, 23);
            this.uTxtCompaniesOfferMustard.TabIndex = 57;

            appearance84.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel64.Appearance = appearance84;
            this.ultraLabel64.AutoSize = true;
            this.ultraLabel64.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel64.Location = new System.Drawing.Point(87, 44);
            this.ultraLabel64.Name = "ultraLabel64";
            this.ultraLabel64.Size = new System.Drawing.Size(66, 16);
            this.ultraLabel64.TabIndex = 56;
            this.ultraLabel64.Text = "Key Variety";

            this.uTxtKeyVarietyMustard.Location = new System.Drawing.Point(159, 40);
            this.uTxtKeyVarietyMustard.Name = "uTxtKeyVarietyMustard";
            this.uTxtKeyVarietyMustard.Size = new System.Drawing.Size(136, 23);
            this.uTxtKeyVarietyMustard.TabIndex = 55;

            appearance85.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel65.Appearance = appearance85;
            this.ultraLabel65.AutoSize = true;
            this.ultraLabel65.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel65.Location = new System.Drawing.Point(122, 14);
            this.ultraLabel65.Name = "ultraLabel65";
            this.ultraLabel65.Size = new System.Drawing.Size(31, 16);
            this.ultraLabel65.TabIndex = 54;
            this.ultraLabel65.Text = "Type";

            this.ultraTabPageControl9.Controls.Add(this.ultraGroupBox13);
            this.ultraTabPageControl9.Controls.Add(this.ultraGroupBox14);
            this.ultraTabPageControl9.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabPageControl9.Name = "ultraTabPageControl9";
            this.ultraTabPageControl9.Size = new System.Drawing.Size(1012, 470);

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

            appearance86.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel74.Appearance = appearance86;
            this.ultraLabel74.AutoSize = true;
            this.ultraLabel74.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel74.Location = new System.Drawing.Point(7, 145);
            this.ultraLabel74.Name = "ultraLabel74";
            this.ultraLabel74.Size = new System.Drawing.Size(83, 16);
            this.ultraLabel74.TabIndex = 65;
            this.ultraLabel74.Text = "Mode Of Work";

            this.uTxtModeOfWorkCompaniesInArea.Location = new System.Drawing.Point(112, 141);
            this.uTxtModeOfWorkCompaniesInArea.Name = "uTxtModeOfWorkCompaniesInArea";
            this.uTxtModeOfWorkCompaniesInArea.Size = new System.Drawing.Size(102, 23);
            this.uTxtModeOfWorkCompaniesInArea.TabIndex = 64;

            appearance87.BackColor = System.Drawing.SystemColors.Window;
            appearance87.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugCompaniesInArea.DisplayLayout.Appearance = appearance87;
            ultraGridColumn67.Header.VisiblePosition = 0;
            ultraGridColumn68.Header.Caption = "Key Products";
            ultraGridColumn68.Header.VisiblePosition = 1;
            ultraGridColumn69.Header.Caption = "Approx. Turnover";
            ultraGridColumn69.Header.VisiblePosition = 2;
            ultraGridColumn70.Header.Caption = "Sales Team Size";
            ultraGridColumn70.Header.VisiblePosition = 3;
            ultraGridColumn71.Header.Caption = "Mode Of Work";
            ultraGridColumn71.Header.VisiblePosition = 4;
            ultraGridColumn72.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always;
            ultraGridColumn72.Header.Caption = "";
            ultraGridColumn72.Header.VisiblePosition = 5;
            ultraGridColumn72.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button;
            ultraGridBand5.Columns.AddRange(new object[] {
            ultraGridColumn67,
            ultraGridColumn68,
            ultraGridColumn69,
            ultraGridColumn70,
            ultraGridColumn71,
            ultraGridColumn72});
            this.ugCompaniesInArea.DisplayLayout.BandsSerializer.Add(ultraGridBand5);
            this.ugCompaniesInArea.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugCompaniesInArea.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False;
            appearance88.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance88.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance88.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance88.BorderColor = System.Drawing.SystemColors.Window;
            this.ugCompaniesInArea.DisplayLayout.GroupByBox.Appearance = appearance88;
            appearance89.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugCompaniesInArea.DisplayLayout.GroupByBox.BandLabelAppearance = appearance89;
            this.ugCompaniesInArea.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugCompaniesInArea.DisplayLayout.GroupByBox.Hidden = true;
            appearance90.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance90.BackColor2 = System.Drawing.SystemColors.Control;
            appearance90.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance90.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugCompaniesInArea.DisplayLayout.GroupByBox.PromptAppearance = appearance90;
            this.ugCompaniesInArea.DisplayLayout.MaxColScrollRegions = 1;
            this.ugCompaniesInArea.DisplayLayout.MaxRowScrollRegions = 1;
            appearance91.BackColor = System.Drawing.SystemColors.Window;
            appearance91.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugCompaniesInArea.DisplayLayout.Override.ActiveCellAppearance = appearance91;
            appearance92.BackColor = System.Drawing.SystemColors.Highlight;
            appearance92.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugCompaniesInArea.DisplayLayout.Override.ActiveRowAppearance = appearance92;
            this.ugCompaniesInArea.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
        }
    }
}
