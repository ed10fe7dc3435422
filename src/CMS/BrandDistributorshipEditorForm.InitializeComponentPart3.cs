/*
 * Lays out GST yes/no options, pesticide and micronutrient licence boxes, and two experience grids
 * wired to add, cancel and row handlers.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using Infragistics.Win.UltraWinGrid;
using Infragistics.Win.UltraWinEditors;

namespace CMS
{
    /// <summary>
    /// Brand Distributorship Editor Form
    /// </summary>
    public partial class BrandDistributorshipEditorForm : BaseForm
    {
        /// <summary>
        /// Both grids get matching five-column bands whose last, headerless column always shows a
        /// cell button.
        /// </summary>
        private void InitializeComponentPart3() {
            Infragistics.Win.ValueListItem valueListItem1 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem2 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem3 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem4 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance2 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance1 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance5 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem5 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem6 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance39 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand0 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn1 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("CompanyName");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn2 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("VintageOfRelationship");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn30 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyProductsSoldLastYear");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn31 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproximateTurnoverLastYear");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn32 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 0);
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
            Infragistics.Win.Appearance appearance35 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance36 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance13 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance12 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance10 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance6 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem7 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem8 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance3 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance4 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance7 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance0 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance authAppearance56 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance15 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand1 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn4 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("CompanyName");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn5 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("VintageOfRelationship");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn17 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("KeyProductsSoldLastYear");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn18 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApproximateTurnoverLastYear");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn19 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 0);
            Infragistics.Win.Appearance authAppearance57 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance16 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance authAppearance58 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance17 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance authAppearance59 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance authAppearance60 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance authAppearance61 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance authAppearance62 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance18 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance authAppearance64 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance authAppearance63 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance33 = new Infragistics.Win.Appearance();

            uOptHasRegisteredGST.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem1.DataValue = "Yes";
            valueListItem1.DisplayText = "Yes";
            valueListItem2.DataValue = "No";
            valueListItem2.DisplayText = "No";
            uOptHasRegisteredGST.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem1,
            valueListItem2
            });
            this.uOptHasRegisteredGST.ItemSpacingHorizontal = 10;
            this.uOptHasRegisteredGST.Location = new System.Drawing.Point(236, 21);
            this.uOptHasRegisteredGST.Name = "uOptHasRegisteredGST";
            this.uOptHasRegisteredGST.Size = new System.Drawing.Size(110, 17);
            this.uOptHasRegisteredGST.TabIndex = 0;
            
            
            this.ultraGroupBox6.Controls.Add(this.uTxtMicronutrientIssuedBy);
            this.ultraGroupBox6.Controls.Add(this.ultraLabel28);
            this.ultraGroupBox6.Controls.Add(this.ultraLabel29);
            this.ultraGroupBox6.Controls.Add(this.uTxtMicronutrientValidUpto);
            this.ultraGroupBox6.Controls.Add(this.uTxtMicronutrientLicenseNo);
            this.ultraGroupBox6.Controls.Add(this.ultraLabel30);
            this.ultraGroupBox6.Location = new System.Drawing.Point(10, 201);
            this.ultraGroupBox6.Name = "ultraGroupBox6";
            this.ultraGroupBox6.Size = new System.Drawing.Size(488, 75);
            this.ultraGroupBox6.TabIndex = 4;
            this.ultraGroupBox6.Text = "Micronutrient ";
            this.uTxtMicronutrientIssuedBy.Location = new System.Drawing.Point(330, 44);
            this.uTxtMicronutrientIssuedBy.Name = "uTxtMicronutrientIssuedBy";
            this.uTxtMicronutrientIssuedBy.Size = new System.Drawing.Size(136, 23);
            this.uTxtMicronutrientIssuedBy.TabIndex = 2;
            
            this.ultraLabel28.AutoSize = true;
            this.ultraLabel28.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel28.Location = new System.Drawing.Point(321, 24);
            this.ultraLabel28.Name = "ultraLabel28";
            this.ultraLabel28.Size = new System.Drawing.Size(62, 16);
            this.ultraLabel28.TabIndex = 13;
            this.ultraLabel28.Text = "Issued By: ";
            
            this.ultraLabel29.AutoSize = true;
            this.ultraLabel29.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel29.Location = new System.Drawing.Point(162, 24);
            this.ultraLabel29.Name = "ultraLabel29";
            this.ultraLabel29.Size = new System.Drawing.Size(65, 16);
            this.ultraLabel29.TabIndex = 12;
            this.ultraLabel29.Text = "Valid Upto:";
            this.uTxtMicronutrientValidUpto.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.uTxtMicronutrientValidUpto.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.DateTime;
            this.uTxtMicronutrientValidUpto.InputMask = "##/##/####";
            this.uTxtMicronutrientValidUpto.Location = new System.Drawing.Point(173, 44);
            this.uTxtMicronutrientValidUpto.Name = "uTxtMicronutrientValidUpto";
            this.uTxtMicronutrientValidUpto.Size = new System.Drawing.Size(136, 22);
            this.uTxtMicronutrientValidUpto.TabIndex = 1;
            this.uTxtMicronutrientValidUpto.Text = "__/__/____";
            
            this.uTxtMicronutrientLicenseNo.Location = new System.Drawing.Point(16, 44);
            this.uTxtMicronutrientLicenseNo.Name = "uTxtMicronutrientLicenseNo";
            this.uTxtMicronutrientLicenseNo.Size = new System.Drawing.Size(136, 23);
            this.uTxtMicronutrientLicenseNo.TabIndex = 0;
            
            this.ultraLabel30.AutoSize = true;
            this.ultraLabel30.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel30.Location = new System.Drawing.Point(6, 24);
            this.ultraLabel30.Name = "ultraLabel30";
            this.ultraLabel30.Size = new System.Drawing.Size(68, 16);
            this.ultraLabel30.TabIndex = 9;
            this.ultraLabel30.Text = "Licence No:";
            
            this.uOptHasCompositeGST.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem3.DataValue = "Yes";
            valueListItem3.DisplayText = "Yes";
            valueListItem4.DataValue = "No";
            valueListItem4.DisplayText = "No";
            this.uOptHasCompositeGST.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem3,
            valueListItem4
            });
            this.uOptHasCompositeGST.ItemSpacingHorizontal = 10;
            this.uOptHasCompositeGST.Location = new System.Drawing.Point(388, 46);
            this.uOptHasCompositeGST.Name = "uOptHasCompositeGST";
            this.uOptHasCompositeGST.Size = new System.Drawing.Size(110, 17);
            this.uOptHasCompositeGST.TabIndex = 1;
            
            this.uTxtGSTNo.Location = new System.Drawing.Point(62, 67);
            this.uTxtGSTNo.Name = "uTxtGSTNo";
            this.uTxtGSTNo.Size = new System.Drawing.Size(186, 23);
            this.uTxtGSTNo.TabIndex = 2;
            
            appearance2.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel24.Appearance = appearance2;
            this.ultraLabel24.AutoSize = true;
            this.ultraLabel24.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel24.Location = new System.Drawing.Point(10, 71);
            this.ultraLabel24.Name = "ultraLabel24";
            this.ultraLabel24.Size = new System.Drawing.Size(50, 16);
            this.ultraLabel24.TabIndex = 49;
            this.ultraLabel24.Text = "GST No: ";

            appearance1.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel23.Appearance = appearance1;
            this.ultraLabel23.AutoSize = true;
            this.ultraLabel23.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel23.Location = new System.Drawing.Point(10, 46);
            this.ultraLabel23.Name = "ultraLabel23";
            this.ultraLabel23.Size = new System.Drawing.Size(372, 16);
            this.ultraLabel23.TabIndex = 48;
            this.ultraLabel23.Text = "If yes, is the applicant registered under Composite Scheme of GST:";
            appearance5.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel22.Appearance = appearance5;
            this.ultraLabel22.AutoSize = true;
            this.ultraLabel22.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel22.Location = new System.Drawing.Point(10, 21);
            this.ultraLabel22.Name = "ultraLabel22";
            this.ultraLabel22.Size = new System.Drawing.Size(220, 16);
            this.ultraLabel22.TabIndex = 47;
            this.ultraLabel22.Text = "Is the applicant registered under GST*: ";
            
            this.ultraGroupBox3.Controls.Add(this.uOptPesticideLicenseRenewalApplied);
            this.ultraGroupBox3.Controls.Add(this.ultraLabel181);
            this.ultraGroupBox3.Controls.Add(this.uTxtPesticideIssuedBy);
            this.ultraGroupBox3.Controls.Add(this.ultraLabel27);
            this.ultraGroupBox3.Controls.Add(this.ultraLabel26);
            this.ultraGroupBox3.Controls.Add(this.uTxtPesticideLicenseValidUpto);
            this.ultraGroupBox3.Controls.Add(this.uTxtPesticideLicenseNo);
            this.ultraGroupBox3.Controls.Add(this.ultraLabel25);
            this.ultraGroupBox3.Location = new System.Drawing.Point(10, 96);
            this.ultraGroupBox3.Name = "ultraGroupBox3";
            this.ultraGroupBox3.Size = new System.Drawing.Size(488, 99);
            this.ultraGroupBox3.TabIndex = 3;
            this.ultraGroupBox3.Text = "Pesticide";
            
            this.uOptPesticideLicenseRenewalApplied.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem5.DataValue = "Yes";
            valueListItem5.DisplayText = "Yes";
            valueListItem6.DataValue = "No";
            valueListItem6.DisplayText = "No";
            this.uOptPesticideLicenseRenewalApplied.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem5,
            valueListItem6
            });
            this.uOptPesticideLicenseRenewalApplied.ItemSpacingHorizontal = 10;
            this.uOptPesticideLicenseRenewalApplied.Location = new System.Drawing.Point(207, 74);
            this.uOptPesticideLicenseRenewalApplied.Name = "uOptPesticideLicenseRenewalApplied";
            this.uOptPesticideLicenseRenewalApplied.Size = new System.Drawing.Size(90, 17);
            this.uOptPesticideLicenseRenewalApplied.TabIndex = 3;
            
            this.ultraLabel181.AutoSize = true;
            this.ultraLabel181.Location = new System.Drawing.Point(6, 74);
            this.ultraLabel181.Name = "ultraLabel181";
            this.ultraLabel181.Size = new System.Drawing.Size(187, 16);
            this.ultraLabel181.TabIndex = 81;
            this.ultraLabel181.Text = "Has the party applied for renewal";
            this.uTxtPesticideIssuedBy.Location = new System.Drawing.Point(330, 43);
            this.uTxtPesticideIssuedBy.Name = "uTxtPesticideIssuedBy";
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

            this.uTxtPesticideLicenseValidUpto.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.uTxtPesticideLicenseValidUpto.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.DateTime;
            this.uTxtPesticideLicenseValidUpto.InputMask = "##/##/####";
            this.uTxtPesticideLicenseValidUpto.Location = new System.Drawing.Point(173, 43);
            this.uTxtPesticideLicenseValidUpto.Name = "uTxtPesticideLicenseValidUpto";
            this.uTxtPesticideLicenseValidUpto.Size = new System.Drawing.Size(136, 22);
            this.uTxtPesticideLicenseValidUpto.TabIndex = 1;
            this.uTxtPesticideLicenseValidUpto.Text = "__/__/____";
            
            this.uTxtPesticideLicenseNo.Location = new System.Drawing.Point(16, 43);
            this.uTxtPesticideLicenseNo.Name = "uTxtPesticideLicenseNo";
            this.uTxtPesticideLicenseNo.Size = new System.Drawing.Size(136, 23);
            this.uTxtPesticideLicenseNo.TabIndex = 0;
            
            this.ultraLabel25.AutoSize = true;
            this.ultraLabel25.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel25.Location = new System.Drawing.Point(6, 24);
            this.ultraLabel25.Name = "ultraLabel25";
            this.ultraLabel25.Size = new System.Drawing.Size(68, 16);
            this.ultraLabel25.TabIndex = 9;
            this.ultraLabel25.Text = "Licence No:";
            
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
            
            this.ultraGroupBox7.Controls.Add(this.ugPesticideExp);
            this.ultraGroupBox7.Controls.Add(this.uBtnCancelPesticidesExp);
            this.ultraGroupBox7.Controls.Add(this.uBtnAddPesticidesExp);
            this.ultraGroupBox7.Controls.Add(this.ultraLabel41);
            this.ultraGroupBox7.Controls.Add(this.uTxtApproxTurnoverPesticidesExp);
            this.ultraGroupBox7.Controls.Add(this.ultraLabel40);
            this.ultraGroupBox7.Controls.Add(this.uTxtKeyProductsPesticidesExp);
            this.ultraGroupBox7.Controls.Add(this.ultraLabel39);
            this.ultraGroupBox7.Controls.Add(this.uTxtVintageOfRelationshipPesticidesExp);
            this.ultraGroupBox7.Controls.Add(this.ultraLabel38);
            this.ultraGroupBox7.Controls.Add(this.uTxtCompanyPesticidesExp);
            this.ultraGroupBox7.Location = new System.Drawing.Point(20, 66);
            this.ultraGroupBox7.Name = "ultraGroupBox7";
            this.ultraGroupBox7.Size = new System.Drawing.Size(929, 319);
            this.ultraGroupBox7.TabIndex = 3;
            this.ultraGroupBox7.Text = "If yes, please share the following details on your business with these companies";
            
            appearance39.BackColor = System.Drawing.SystemColors.Window;
            appearance39.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugPesticideExp.DisplayLayout.Appearance = appearance39;
            ultraGridColumn1.Header.Caption = "Company Name";
            ultraGridColumn1.Header.VisiblePosition = 0;
            ultraGridColumn2.Header.Caption = "Vintage Of Relationship";
            ultraGridColumn2.Header.VisiblePosition = 1;
            ultraGridColumn30.Header.Caption = "Key Products Sold Last Year";
            ultraGridColumn30.Header.VisiblePosition = 2;
            ultraGridColumn31.Header.Caption = "Approx. Turnover Last Year";
            ultraGridColumn31.Header.VisiblePosition = 3;
            ultraGridColumn32.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always;
            ultraGridColumn32.Header.Caption = "";
            ultraGridColumn32.Header.VisiblePosition = 4;
            ultraGridColumn32.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button;
            ultraGridBand0.Columns.AddRange(new object[] {
            ultraGridColumn1,
            ultraGridColumn2,
            ultraGridColumn30,
            ultraGridColumn31,
            ultraGridColumn32});
            this.ugPesticideExp.DisplayLayout.BandsSerializer.Add(ultraGridBand0);
            this.ugPesticideExp.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugPesticideExp.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False;
            appearance40.BackColor = System.Drawing.SystemColors.ActiveBorder;
            appearance40.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance40.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            appearance40.BorderColor = System.Drawing.SystemColors.Window;
            this.ugPesticideExp.DisplayLayout.GroupByBox.Appearance = appearance40;
            appearance41.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugPesticideExp.DisplayLayout.GroupByBox.BandLabelAppearance = appearance41;
            this.ugPesticideExp.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugPesticideExp.DisplayLayout.GroupByBox.Hidden = true;
            appearance42.BackColor = System.Drawing.SystemColors.ControlLightLight;
            appearance42.BackColor2 = System.Drawing.SystemColors.Control;
            appearance42.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance42.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugPesticideExp.DisplayLayout.GroupByBox.PromptAppearance = appearance42;
            this.ugPesticideExp.DisplayLayout.MaxColScrollRegions = 1;
            this.ugPesticideExp.DisplayLayout.MaxRowScrollRegions = 1;
            appearance43.BackColor = System.Drawing.SystemColors.Window;
            appearance43.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugPesticideExp.DisplayLayout.Override.ActiveCellAppearance = appearance43;
            appearance44.BackColor = System.Drawing.SystemColors.Highlight;
            appearance44.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugPesticideExp.DisplayLayout.Override.ActiveRowAppearance = appearance44;
            this.ugPesticideExp.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugPesticideExp.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            appearance45.BackColor = System.Drawing.SystemColors.Window;
            this.ugPesticideExp.DisplayLayout.Override.CardAreaAppearance = appearance45;
            appearance46.BorderColor = System.Drawing.Color.Silver;
            appearance46.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugPesticideExp.DisplayLayout.Override.CellAppearance = appearance46;
            this.ugPesticideExp.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugPesticideExp.DisplayLayout.Override.CellPadding = 0;
            appearance47.BackColor = System.Drawing.SystemColors.Control;
            appearance47.BackColor2 = System.Drawing.SystemColors.ControlDark;
            appearance47.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            appearance47.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            appearance47.BorderColor = System.Drawing.SystemColors.Window;
            this.ugPesticideExp.DisplayLayout.Override.GroupByRowAppearance = appearance47;
            appearance48.TextHAlignAsString = "Left";
            this.ugPesticideExp.DisplayLayout.Override.HeaderAppearance = appearance48;
            this.ugPesticideExp.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugPesticideExp.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            appearance49.BackColor = System.Drawing.SystemColors.Window;
            appearance49.BorderColor = System.Drawing.Color.Silver;
            this.ugPesticideExp.DisplayLayout.Override.RowAppearance = appearance49;
            this.ugPesticideExp.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            appearance50.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugPesticideExp.DisplayLayout.Override.TemplateAddRowAppearance = appearance50;
            this.ugPesticideExp.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.ugPesticideExp.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.ugPesticideExp.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
            this.ugPesticideExp.Location = new System.Drawing.Point(171, 27);
            this.ugPesticideExp.Name = "ugPesticideExp";
            this.ugPesticideExp.Size = new System.Drawing.Size(743, 282);
            this.ugPesticideExp.TabIndex = 6;
            this.ugPesticideExp.Text = "ultraGrid2";

            this.ugPesticideExp.InitializeRow += new Infragistics.Win.UltraWinGrid.InitializeRowEventHandler(this.ugPesticideExp_InitializeRow);
            this.ugPesticideExp.ClickCellButton += new Infragistics.Win.UltraWinGrid.CellEventHandler(this.ugPesticideExp_ClickCellButton);
            
            appearance35.Image = global::CMS.Properties.Resources.Cancel;
            this.uBtnCancelPesticidesExp.Appearance = appearance35;
            this.uBtnCancelPesticidesExp.Location = new System.Drawing.Point(81, 279);
            this.uBtnCancelPesticidesExp.Name = "uBtnCancelPesticidesExp";
            this.uBtnCancelPesticidesExp.Size = new System.Drawing.Size(75, 30);
            this.uBtnCancelPesticidesExp.TabIndex = 5;
            this.uBtnCancelPesticidesExp.Text = "Cancel";
            this.uBtnCancelPesticidesExp.Click += new System.EventHandler(this.uBtnCancelPesticideExp_Click);
            
            appearance36.Image = global::CMS.Properties.Resources.Add;
            this.uBtnAddPesticidesExp.Appearance = appearance36;
            this.uBtnAddPesticidesExp.Location = new System.Drawing.Point(6, 279);
            this.uBtnAddPesticidesExp.Name = "uBtnAddPesticidesExp";
            this.uBtnAddPesticidesExp.Size = new System.Drawing.Size(75, 30);
            this.uBtnAddPesticidesExp.TabIndex = 4;
            this.uBtnAddPesticidesExp.Text = "Add";
            this.uBtnAddPesticidesExp.Click += new System.EventHandler(this.uBtnAddPesticideExp_Click);
            
            appearance13.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel41.Appearance = appearance13;
            this.ultraLabel41.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel41.Location = new System.Drawing.Point(7, 214);
            this.ultraLabel41.Name = "ultraLabel41";
            this.ultraLabel41.Size = new System.Drawing.Size(141, 30);
            this.ultraLabel41.TabIndex = 60;
            this.ultraLabel41.Text = "Approximate Turnover Last Year";
            
            this.uTxtApproxTurnoverPesticidesExp.Location = new System.Drawing.Point(7, 250);
            this.uTxtApproxTurnoverPesticidesExp.Name = "uTxtApproxTurnoverPesticidesExp";
            this.uTxtApproxTurnoverPesticidesExp.Size = new System.Drawing.Size(149, 23);
            this.uTxtApproxTurnoverPesticidesExp.TabIndex = 3;
            
            appearance12.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel40.Appearance = appearance12;
            this.ultraLabel40.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel40.Location = new System.Drawing.Point(6, 149);
            this.ultraLabel40.Name = "ultraLabel40";
            this.ultraLabel40.Size = new System.Drawing.Size(141, 30);
            this.ultraLabel40.TabIndex = 58;
            this.ultraLabel40.Text = "Key Products Sold Last Year";
            
            this.uTxtKeyProductsPesticidesExp.Location = new System.Drawing.Point(6, 185);
            this.uTxtKeyProductsPesticidesExp.Name = "uTxtKeyProductsPesticidesExp";
            this.uTxtKeyProductsPesticidesExp.Size = new System.Drawing.Size(150, 23);
            this.uTxtKeyProductsPesticidesExp.TabIndex = 2;
            
            appearance10.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel39.Appearance = appearance10;
            this.ultraLabel39.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel39.Location = new System.Drawing.Point(6, 80);
            this.ultraLabel39.Name = "ultraLabel39";
            this.ultraLabel39.Size = new System.Drawing.Size(141, 30);
            this.ultraLabel39.TabIndex = 56;
            this.ultraLabel39.Text = "Vintage of Relationship (In years)";
            
            this.uTxtVintageOfRelationshipPesticidesExp.Location = new System.Drawing.Point(6, 116);
            this.uTxtVintageOfRelationshipPesticidesExp.Name = "uTxtVintageOfRelationshipPesticidesExp";
            this.uTxtVintageOfRelationshipPesticidesExp.Size = new System.Drawing.Size(100, 23);
            this.uTxtVintageOfRelationshipPesticidesExp.TabIndex = 1;
            
            appearance6.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel38.Appearance = appearance6;
            this.ultraLabel38.AutoSize = true;
            this.ultraLabel38.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel38.Location = new System.Drawing.Point(6, 27);
            this.ultraLabel38.Name = "ultraLabel38";
            this.ultraLabel38.Size = new System.Drawing.Size(91, 16);
            this.ultraLabel38.TabIndex = 54;
            this.ultraLabel38.Text = "Company Name";
            this.uTxtCompanyPesticidesExp.Location = new System.Drawing.Point(6, 47);
            this.uTxtCompanyPesticidesExp.Name = "uTxtCompanyPesticidesExp";
            this.uTxtCompanyPesticidesExp.Size = new System.Drawing.Size(150, 23);
            this.uTxtCompanyPesticidesExp.TabIndex = 0;
            
            this.uOptIsExistingDistributorOfPesticides.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem7.DataValue = "Yes";
            valueListItem7.DisplayText = "Yes";
            valueListItem8.DataValue = "No";
            valueListItem8.DisplayText = "No";
            this.uOptIsExistingDistributorOfPesticides.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem7,
            valueListItem8});
            this.uOptIsExistingDistributorOfPesticides.ItemSpacingHorizontal = 10;
            this.uOptIsExistingDistributorOfPesticides.Location = new System.Drawing.Point(390, 43);
            this.uOptIsExistingDistributorOfPesticides.Name = "uOptIsExistingDistributorOfPesticides";
            this.uOptIsExistingDistributorOfPesticides.Size = new System.Drawing.Size(110, 17);
            this.uOptIsExistingDistributorOfPesticides.TabIndex = 2;
            appearance3.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel37.Appearance = appearance3;
            this.ultraLabel37.AutoSize = true;
            this.ultraLabel37.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel37.Location = new System.Drawing.Point(18, 43);
            this.ultraLabel37.Name = "ultraLabel37";
            this.ultraLabel37.Size = new System.Drawing.Size(366, 16);
            this.ultraLabel37.TabIndex = 62;
            this.ultraLabel37.Text = "Are you a Distributor of any other company dealing in Pesticides*: ";
            
            this.uTxtPesticidesOrMicronutrientsDealingYears.Location = new System.Drawing.Point(698, 14);
            this.uTxtPesticidesOrMicronutrientsDealingYears.Name = "uTxtPesticidesOrMicronutrientsDealingYears";
            this.uTxtPesticidesOrMicronutrientsDealingYears.Size = new System.Drawing.Size(100, 23);
            this.uTxtPesticidesOrMicronutrientsDealingYears.TabIndex = 1;
            
            this.uTxtYearOfEstablishment.Location = new System.Drawing.Point(152, 14);
            this.uTxtYearOfEstablishment.Name = "uTxtYearOfEstablishment";
            this.uTxtYearOfEstablishment.Size = new System.Drawing.Size(100, 23);
            this.uTxtYearOfEstablishment.TabIndex = 0;
            
            appearance4.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel36.Appearance = appearance4;
            this.ultraLabel36.AutoSize = true;
            this.ultraLabel36.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel36.Location = new System.Drawing.Point(290, 18);
            this.ultraLabel36.Name = "ultraLabel36";
            this.ultraLabel36.Size = new System.Drawing.Size(402, 16);
            this.ultraLabel36.TabIndex = 59;
            this.ultraLabel36.Text = "Number of years for which you are dealing in Pesticides / Micronutrients:";
            
            appearance7.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel35.Appearance = appearance7;
            this.ultraLabel35.AutoSize = true;
            this.ultraLabel35.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel35.Location = new System.Drawing.Point(18, 18);
            this.ultraLabel35.Name = "ultraLabel35";
            this.ultraLabel35.Size = new System.Drawing.Size(128, 16);
            this.ultraLabel35.TabIndex = 58;
            this.ultraLabel35.Text = "Year of Establishment: ";
            
            // 
            // uTabPageCtrlCompanyInfo2
            // 
            this.uTabPageCtrlCompanyInfo2.Controls.Add(this.ultraGroupBox8);
            this.uTabPageCtrlCompanyInfo2.Controls.Add(this.uOptIsExistingDistributorOfMicronutrients);
            this.uTabPageCtrlCompanyInfo2.Controls.Add(this.ultraLabel46);
            this.uTabPageCtrlCompanyInfo2.Location = new System.Drawing.Point(-10000, -10000);
            this.uTabPageCtrlCompanyInfo2.Name = "uTabPageCtrlCompanyInfo2";
            this.uTabPageCtrlCompanyInfo2.Size = new System.Drawing.Size(992, 448);
            
            this.ultraGroupBox8.Controls.Add(this.uBtnCancelMicronutrientsExp);
            this.ultraGroupBox8.Controls.Add(this.uBtnAddMicronutrientsExp);
            this.ultraGroupBox8.Controls.Add(this.ugMicronutrientExp);
            this.ultraGroupBox8.Controls.Add(this.ultraLabel42);
            this.ultraGroupBox8.Controls.Add(this.uTxtApproxTurnoverMicronutrientsExp);
            this.ultraGroupBox8.Controls.Add(this.ultraLabel43);
            this.ultraGroupBox8.Controls.Add(this.uTxtKeyProductsMicronutrientsExp);
            this.ultraGroupBox8.Controls.Add(this.ultraLabel44);
            this.ultraGroupBox8.Controls.Add(this.uTxtVintageOfRelationshipMicronutrientsExp);
            this.ultraGroupBox8.Controls.Add(this.ultraLabel45);
            this.ultraGroupBox8.Controls.Add(this.uTxtCompanyMicronutrientsExp);
            this.ultraGroupBox8.Location = new System.Drawing.Point(20, 41);
            this.ultraGroupBox8.Name = "ultraGroupBox8";
            this.ultraGroupBox8.Size = new System.Drawing.Size(929, 319);
            this.ultraGroupBox8.TabIndex = 1;
            this.ultraGroupBox8.Text = "If yes, please share the following details on your business with these companies";
            
            appearance0.Image = global::CMS.Properties.Resources.Cancel;
            this.uBtnCancelMicronutrientsExp.Appearance = appearance0;
            this.uBtnCancelMicronutrientsExp.Location = new System.Drawing.Point(81, 279);
            this.uBtnCancelMicronutrientsExp.Name = "uBtnCancelMicronutrientsExp";
            this.uBtnCancelMicronutrientsExp.Size = new System.Drawing.Size(75, 30);
            this.uBtnCancelMicronutrientsExp.TabIndex = 5;
            this.uBtnCancelMicronutrientsExp.Text = "Cancel";
            this.uBtnCancelMicronutrientsExp.Click += new System.EventHandler(this.uBtnCancelMicronutrientExp_Click);
            
            authAppearance56.Image = global::CMS.Properties.Resources.Add;
            this.uBtnAddMicronutrientsExp.Appearance = authAppearance56;
            this.uBtnAddMicronutrientsExp.Location = new System.Drawing.Point(6, 279);
            this.uBtnAddMicronutrientsExp.Name = "uBtnAddMicronutrientsExp";
            this.uBtnAddMicronutrientsExp.Size = new System.Drawing.Size(75, 30);
            this.uBtnAddMicronutrientsExp.TabIndex = 4;
            this.uBtnAddMicronutrientsExp.Text = "Add";
            this.uBtnAddMicronutrientsExp.Click += new System.EventHandler(this.uBtnAddMicronutrientExp_Click);
            
            appearance15.BackColor = System.Drawing.SystemColors.Window;
            appearance15.BorderColor = System.Drawing.SystemColors.InactiveCaption;
            this.ugMicronutrientExp.DisplayLayout.Appearance = appearance15;
            ultraGridColumn4.Header.Caption = "Company Name";
            ultraGridColumn4.Header.VisiblePosition = 0;
            ultraGridColumn5.Header.Caption = "Vintage Of Relationship";
            ultraGridColumn5.Header.VisiblePosition = 1;
            ultraGridColumn17.Header.Caption = "Key Products Sold Last Year";
            ultraGridColumn17.Header.VisiblePosition = 2;
            ultraGridColumn18.Header.Caption = "Approx. Turnover Last Year";
            ultraGridColumn18.Header.VisiblePosition = 3;
            ultraGridColumn19.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always;
            ultraGridColumn19.Header.Caption = "";
            ultraGridColumn19.Header.VisiblePosition = 4;
            ultraGridColumn19.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button;
            ultraGridBand1.Columns.AddRange(new object[] {
            ultraGridColumn4,
            ultraGridColumn5,
            ultraGridColumn17,
            ultraGridColumn18,
            ultraGridColumn19});
            this.ugMicronutrientExp.DisplayLayout.BandsSerializer.Add(ultraGridBand1);
            this.ugMicronutrientExp.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugMicronutrientExp.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.False;
            authAppearance57.BackColor = System.Drawing.SystemColors.ActiveBorder;
            authAppearance57.BackColor2 = System.Drawing.SystemColors.ControlDark;
            authAppearance57.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical;
            authAppearance57.BorderColor = System.Drawing.SystemColors.Window;
            this.ugMicronutrientExp.DisplayLayout.GroupByBox.Appearance = authAppearance57;
            appearance16.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugMicronutrientExp.DisplayLayout.GroupByBox.BandLabelAppearance = appearance16;
            this.ugMicronutrientExp.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ugMicronutrientExp.DisplayLayout.GroupByBox.Hidden = true;
            authAppearance58.BackColor = System.Drawing.SystemColors.ControlLightLight;
            authAppearance58.BackColor2 = System.Drawing.SystemColors.Control;
            authAppearance58.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            authAppearance58.ForeColor = System.Drawing.SystemColors.GrayText;
            this.ugMicronutrientExp.DisplayLayout.GroupByBox.PromptAppearance = authAppearance58;
            this.ugMicronutrientExp.DisplayLayout.MaxColScrollRegions = 1;
            this.ugMicronutrientExp.DisplayLayout.MaxRowScrollRegions = 1;
            appearance17.BackColor = System.Drawing.SystemColors.Window;
            appearance17.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ugMicronutrientExp.DisplayLayout.Override.ActiveCellAppearance = appearance17;
            authAppearance59.BackColor = System.Drawing.SystemColors.Highlight;
            authAppearance59.ForeColor = System.Drawing.SystemColors.HighlightText;
            this.ugMicronutrientExp.DisplayLayout.Override.ActiveRowAppearance = authAppearance59;
            this.ugMicronutrientExp.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted;
            this.ugMicronutrientExp.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted;
            authAppearance60.BackColor = System.Drawing.SystemColors.Window;
            this.ugMicronutrientExp.DisplayLayout.Override.CardAreaAppearance = authAppearance60;
            authAppearance61.BorderColor = System.Drawing.Color.Silver;
            authAppearance61.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter;
            this.ugMicronutrientExp.DisplayLayout.Override.CellAppearance = authAppearance61;
            this.ugMicronutrientExp.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText;
            this.ugMicronutrientExp.DisplayLayout.Override.CellPadding = 0;
            authAppearance62.BackColor = System.Drawing.SystemColors.Control;
            authAppearance62.BackColor2 = System.Drawing.SystemColors.ControlDark;
            authAppearance62.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element;
            authAppearance62.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal;
            authAppearance62.BorderColor = System.Drawing.SystemColors.Window;
            this.ugMicronutrientExp.DisplayLayout.Override.GroupByRowAppearance = authAppearance62;
            appearance18.TextHAlignAsString = "Left";
            this.ugMicronutrientExp.DisplayLayout.Override.HeaderAppearance = appearance18;
            this.ugMicronutrientExp.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti;
            this.ugMicronutrientExp.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand;
            authAppearance64.BackColor = System.Drawing.SystemColors.Window;
            authAppearance64.BorderColor = System.Drawing.Color.Silver;
            this.ugMicronutrientExp.DisplayLayout.Override.RowAppearance = authAppearance64;
            this.ugMicronutrientExp.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            authAppearance63.BackColor = System.Drawing.SystemColors.ControlLight;
            this.ugMicronutrientExp.DisplayLayout.Override.TemplateAddRowAppearance = authAppearance63;
            this.ugMicronutrientExp.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill;
            this.ugMicronutrientExp.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate;
            this.ugMicronutrientExp.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
            this.ugMicronutrientExp.Location = new System.Drawing.Point(174, 27);
            this.ugMicronutrientExp.Name = "ugMicronutrientExp";
            this.ugMicronutrientExp.Size = new System.Drawing.Size(743, 282);
            this.ugMicronutrientExp.TabIndex = 6;
            this.ugMicronutrientExp.Text = "ultraGrid2";
            this.ugMicronutrientExp.InitializeRow += new Infragistics.Win.UltraWinGrid.InitializeRowEventHandler(this.ugMicronutrientExp_InitializeRow);
            this.ugMicronutrientExp.ClickCellButton += new Infragistics.Win.UltraWinGrid.CellEventHandler(this.ugMicronutrientExp_ClickCellButton);
            appearance33.BackColor = System.Drawing.Color.Transparent;
            this.ultraLabel42.Appearance = appearance33;
            this.ultraLabel42.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ultraLabel42.Location = new System.Drawing.Point(7, 214);
            this.ultraLabel42.Name = "ultraLabel42";
        }
    }
}
