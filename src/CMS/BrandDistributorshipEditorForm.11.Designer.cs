namespace CMS

{

    partial class BrandDistributorshipEditorForm
    {
        private void InitializeComponentPart10()
        {
            Infragistics.Win.Appearance appearance500 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance501 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance502 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance503 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance504 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance505 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance506 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance507 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance508 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab2 = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab3 = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab4 = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab5 = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab6 = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab7 = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab8 = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab9 = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab10 = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab11 = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab12 = new Infragistics.Win.UltraWinTabControl.UltraTab();
            Infragistics.Win.UltraWinTabControl.UltraTab ultraTab13 = new Infragistics.Win.UltraWinTabControl.UltraTab();
            this.ultraLabel131.TabIndex = 125;
            this.ultraLabel131.Text = "6 Mandatory ﬁelds on Page 4 ﬁlled up";
            // 
            // ultraLabel132
            // 
            this.ultraLabel132.AutoSize = true;
            this.ultraLabel132.Location = new System.Drawing.Point(16, 21);
            this.ultraLabel132.Name = "ultraLabel132";
            this.ultraLabel132.Size = new System.Drawing.Size(217, 16);
            this.ultraLabel132.TabIndex = 126;
            this.ultraLabel132.Text = "14 Mandatory ﬁelds on Page 1 ﬁlled up";
            // 
            // ultraTabPageControl4
            // 
            this.ultraTabPageControl4.Controls.Add(this.ultraGroupBox19);
            this.ultraTabPageControl4.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabPageControl4.Name = "ultraTabPageControl4";
            this.ultraTabPageControl4.Size = new System.Drawing.Size(992, 448);
            // 
            // ultraGroupBox19
            // 
            this.ultraGroupBox19.Controls.Add(this.uTxtRequesterJustification);
            this.ultraGroupBox19.Controls.Add(this.uTxtRequiredCreditLimit);
            this.ultraGroupBox19.Controls.Add(this.uTxtProposedBusinessVolume);
            this.ultraGroupBox19.Controls.Add(this.ultraLabel186);
            this.ultraGroupBox19.Controls.Add(this.ultraLabel187);
            this.ultraGroupBox19.Controls.Add(this.ultraLabel188);
            this.ultraGroupBox19.Location = new System.Drawing.Point(18, 18);
            this.ultraGroupBox19.Name = "ultraGroupBox19";
            this.ultraGroupBox19.Size = new System.Drawing.Size(744, 139);
            this.ultraGroupBox19.TabIndex = 0;
            this.ultraGroupBox19.Text = "Creditlimit Information";
            // 
            // uTxtRequesterJustification
            // 
            this.uTxtRequesterJustification.Location = new System.Drawing.Point(329, 50);
            this.uTxtRequesterJustification.Multiline = true;
            this.uTxtRequesterJustification.Name = "uTxtRequesterJustification";
            this.uTxtRequesterJustification.Size = new System.Drawing.Size(400, 74);
            this.uTxtRequesterJustification.TabIndex = 2;
            // 
            // uTxtRequiredCreditLimit
            // 
            this.uTxtRequiredCreditLimit.Location = new System.Drawing.Point(107, 101);
            this.uTxtRequiredCreditLimit.Name = "uTxtRequiredCreditLimit";
            this.uTxtRequiredCreditLimit.Size = new System.Drawing.Size(158, 23);
            this.uTxtRequiredCreditLimit.TabIndex = 1;
            // 
            // uTxtProposedBusinessVolume
            // 
            this.uTxtProposedBusinessVolume.Location = new System.Drawing.Point(107, 50);
            this.uTxtProposedBusinessVolume.Name = "uTxtProposedBusinessVolume";
            this.uTxtProposedBusinessVolume.Size = new System.Drawing.Size(158, 23);
            this.uTxtProposedBusinessVolume.TabIndex = 0;
            // 
            // ultraLabel186
            // 
            this.ultraLabel186.AutoSize = true;
            this.ultraLabel186.Location = new System.Drawing.Point(313, 33);
            this.ultraLabel186.Name = "ultraLabel186";
            this.ultraLabel186.Size = new System.Drawing.Size(69, 16);
            this.ultraLabel186.TabIndex = 83;
            this.ultraLabel186.Text = "Justification";
            // 
            // ultraLabel187
            // 
            this.ultraLabel187.AutoSize = true;
            this.ultraLabel187.Location = new System.Drawing.Point(15, 79);
            this.ultraLabel187.Name = "ultraLabel187";
            this.ultraLabel187.Size = new System.Drawing.Size(159, 16);
            this.ultraLabel187.TabIndex = 84;
            this.ultraLabel187.Text = "Credit Limit Required (in Rs)";
            // 
            // ultraLabel188
            // 
            this.ultraLabel188.AutoSize = true;
            this.ultraLabel188.Location = new System.Drawing.Point(15, 33);
            this.ultraLabel188.Name = "ultraLabel188";
            this.ultraLabel188.Size = new System.Drawing.Size(250, 16);
            this.ultraLabel188.TabIndex = 85;
            this.ultraLabel188.Text = "Proposed Business Volume for this FY (in Rs)";
            // 
            // uPanelBottom.ClientArea
            // 
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnRejectionReason);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnHelp);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnSaveAsDraft);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnLast);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnSendForApproval);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnNext);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnPrevious);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnFirst);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnClose);
            this.uPanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.uPanelBottom.Location = new System.Drawing.Point(4, 475);
            this.uPanelBottom.Name = "uPanelBottom";
            this.uPanelBottom.Size = new System.Drawing.Size(992, 30);
            this.uPanelBottom.TabIndex = 1;
            // 
            // uBtnRejectionReason
            // 
            appearance500.Image = global::CMS.Properties.Resources.reason;
            this.uBtnRejectionReason.Appearance = appearance500;
            this.uBtnRejectionReason.Dock = System.Windows.Forms.DockStyle.Left;
            this.uBtnRejectionReason.Location = new System.Drawing.Point(336, 0);
            this.uBtnRejectionReason.Name = "uBtnRejectionReason";
            this.uBtnRejectionReason.Size = new System.Drawing.Size(130, 30);
            this.uBtnRejectionReason.TabIndex = 5;
            this.uBtnRejectionReason.Text = "Rejection Reason";
            this.uBtnRejectionReason.Visible = false;
            this.uBtnRejectionReason.Click += new System.EventHandler(this.uBtnRejectionReason_Click);
            // 
            // uBtnHelp
            // 
            appearance501.Image = global::CMS.Properties.Resources.FAQ;
            appearance501.ImageHAlign = Infragistics.Win.HAlign.Center;
            appearance501.ImageVAlign = Infragistics.Win.VAlign.Middle;
            this.uBtnHelp.Appearance = appearance501;
            this.uBtnHelp.Dock = System.Windows.Forms.DockStyle.Left;
            this.uBtnHelp.Location = new System.Drawing.Point(306, 0);
            this.uBtnHelp.Name = "uBtnHelp";
            this.uBtnHelp.Size = new System.Drawing.Size(30, 30);
            this.uBtnHelp.TabIndex = 4;
            this.uBtnHelp.Click += new System.EventHandler(this.uBtnHelp_Click);
            // 
            // uBtnSaveAsDraft
            // 
            appearance502.Image = global::CMS.Properties.Resources.Save;
            this.uBtnSaveAsDraft.Appearance = appearance502;
            this.uBtnSaveAsDraft.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnSaveAsDraft.Location = new System.Drawing.Point(648, 0);
            this.uBtnSaveAsDraft.Name = "uBtnSaveAsDraft";
            this.uBtnSaveAsDraft.Size = new System.Drawing.Size(119, 30);
            this.uBtnSaveAsDraft.TabIndex = 6;
            this.uBtnSaveAsDraft.Text = "Save As Draft";
            this.uBtnSaveAsDraft.Click += new System.EventHandler(this.uBtnSaveAsDraft_Click);
            // 
            // uBtnLast
            // 
            appearance503.Image = global::CMS.Properties.Resources.last;
            appearance503.ImageHAlign = Infragistics.Win.HAlign.Right;
            this.uBtnLast.Appearance = appearance503;
            this.uBtnLast.Dock = System.Windows.Forms.DockStyle.Left;
            this.uBtnLast.Location = new System.Drawing.Point(230, 0);
            this.uBtnLast.Name = "uBtnLast";
            this.uBtnLast.Size = new System.Drawing.Size(76, 30);
            this.uBtnLast.TabIndex = 3;
            this.uBtnLast.Text = "Last";
            this.uBtnLast.Click += new System.EventHandler(this.uBtnLast_Click);
            // 
            // uBtnSendForApproval
            // 
            appearance504.Image = global::CMS.Properties.Resources.send_for_approval;
            this.uBtnSendForApproval.Appearance = appearance504;
            this.uBtnSendForApproval.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnSendForApproval.Location = new System.Drawing.Point(767, 0);
            this.uBtnSendForApproval.Name = "uBtnSendForApproval";
            this.uBtnSendForApproval.Size = new System.Drawing.Size(150, 30);
            this.uBtnSendForApproval.TabIndex = 7;
            this.uBtnSendForApproval.Text = "Send For Approval";
            this.uBtnSendForApproval.Click += new System.EventHandler(this.uBtnSendForApproval_Click);
            // 
            // uBtnNext
            // 
            appearance505.Image = global::CMS.Properties.Resources.next;
            appearance505.ImageHAlign = Infragistics.Win.HAlign.Right;
            this.uBtnNext.Appearance = appearance505;
            this.uBtnNext.Dock = System.Windows.Forms.DockStyle.Left;
            this.uBtnNext.Location = new System.Drawing.Point(155, 0);
            this.uBtnNext.Name = "uBtnNext";
            this.uBtnNext.Size = new System.Drawing.Size(75, 30);
            this.uBtnNext.TabIndex = 2;
            this.uBtnNext.Text = "Next";
            this.uBtnNext.Click += new System.EventHandler(this.uBtnNext_Click);
            // 
            // uBtnPrevious
            // 
            appearance506.Image = global::CMS.Properties.Resources.previous;
            this.uBtnPrevious.Appearance = appearance506;
            this.uBtnPrevious.Dock = System.Windows.Forms.DockStyle.Left;
            this.uBtnPrevious.Location = new System.Drawing.Point(75, 0);
            this.uBtnPrevious.Name = "uBtnPrevious";
            this.uBtnPrevious.Size = new System.Drawing.Size(80, 30);
            this.uBtnPrevious.TabIndex = 1;
            this.uBtnPrevious.Text = "Previous";
            this.uBtnPrevious.Click += new System.EventHandler(this.uBtnPrevious_Click);
            // 
            // uBtnFirst
            // 
            appearance507.Image = global::CMS.Properties.Resources.first;
            this.uBtnFirst.Appearance = appearance507;
            this.uBtnFirst.Dock = System.Windows.Forms.DockStyle.Left;
            this.uBtnFirst.Location = new System.Drawing.Point(0, 0);
            this.uBtnFirst.Name = "uBtnFirst";
            this.uBtnFirst.Size = new System.Drawing.Size(75, 30);
            this.uBtnFirst.TabIndex = 0;
            this.uBtnFirst.Text = "First";
            this.uBtnFirst.Click += new System.EventHandler(this.uBtnFirst_Click);
            // 
            // uBtnClose
            // 
            appearance508.Image = global::CMS.Properties.Resources.close;
            this.uBtnClose.Appearance = appearance508;
            this.uBtnClose.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnClose.Location = new System.Drawing.Point(917, 0);
            this.uBtnClose.Name = "uBtnClose";
            this.uBtnClose.Size = new System.Drawing.Size(75, 30);
            this.uBtnClose.TabIndex = 8;
            this.uBtnClose.Text = "Close";
            // 
            // uTabCtrlDistributorship
            // 
            this.uTabCtrlDistributorship.Controls.Add(this.ultraTabSharedControlsPage1);
            this.uTabCtrlDistributorship.Controls.Add(this.uTabPageCtrlBasicInfo);
            this.uTabCtrlDistributorship.Controls.Add(this.uTabPageCtrlBusinessInfo);
            this.uTabCtrlDistributorship.Controls.Add(this.uTabPageCtrlCompanyInfo1);
            this.uTabCtrlDistributorship.Controls.Add(this.uTabPageCtrlCompanyInfo2);
            this.uTabCtrlDistributorship.Controls.Add(this.uTabPageCtrlCompanyInfo3);
            this.uTabCtrlDistributorship.Controls.Add(this.uTabPageCtrlCompanyInfo4);
            this.uTabCtrlDistributorship.Controls.Add(this.uTabPageCtrlCompanyInfo5);
            this.uTabCtrlDistributorship.Controls.Add(this.uTabPageCtrlCompanyInfo6);
            this.uTabCtrlDistributorship.Controls.Add(this.ultraTabPageControl1);
            this.uTabCtrlDistributorship.Controls.Add(this.ultraTabPageControl2);
            this.uTabCtrlDistributorship.Controls.Add(this.ultraTabPageControl3);
            this.uTabCtrlDistributorship.Controls.Add(this.ultraTabPageControl4);
            this.uTabCtrlDistributorship.Dock = System.Windows.Forms.DockStyle.Fill;
            this.uTabCtrlDistributorship.Location = new System.Drawing.Point(4, 27);
            this.uTabCtrlDistributorship.Name = "uTabCtrlDistributorship";
            this.uTabCtrlDistributorship.SharedControlsPage = this.ultraTabSharedControlsPage1;
            this.uTabCtrlDistributorship.Size = new System.Drawing.Size(992, 448);
            this.uTabCtrlDistributorship.Style = Infragistics.Win.UltraWinTabControl.UltraTabControlStyle.Office2010Backstage;
            this.uTabCtrlDistributorship.TabIndex = 0;
            ultraTab2.TabPage = this.uTabPageCtrlBasicInfo;
            ultraTab2.Text = "BasicInfo";
            ultraTab3.TabPage = this.uTabPageCtrlBusinessInfo;
            ultraTab3.Text = "BusinessInfo";
            ultraTab4.TabPage = this.uTabPageCtrlCompanyInfo1;
            ultraTab4.Text = "CompanyInfo-01";
            ultraTab5.TabPage = this.uTabPageCtrlCompanyInfo2;
            ultraTab5.Text = "CompanyInfo-02";
            ultraTab6.TabPage = this.uTabPageCtrlCompanyInfo3;
            ultraTab6.Text = "CompanyInfo-03";
            ultraTab7.TabPage = this.uTabPageCtrlCompanyInfo4;
            ultraTab7.Text = "CompanyInfo-04";
            ultraTab8.TabPage = this.uTabPageCtrlCompanyInfo5;
            ultraTab8.Text = "CompanyInfo-05";
            ultraTab9.TabPage = this.uTabPageCtrlCompanyInfo6;
            ultraTab9.Text = "CompanyInfo-06";
            ultraTab10.TabPage = this.ultraTabPageControl1;
            ultraTab10.Text = "BankingInfo";
            ultraTab11.TabPage = this.ultraTabPageControl2;
            ultraTab11.Text = "DocumentInfo";
            ultraTab12.TabPage = this.ultraTabPageControl3;
            ultraTab12.Text = "UACI-ELVOVEL";
            ultraTab13.TabPage = this.ultraTabPageControl4;
            ultraTab13.Text = "CreditlimitInfo";
            this.uTabCtrlDistributorship.Tabs.AddRange(new Infragistics.Win.UltraWinTabControl.UltraTab[] {
            ultraTab2,
            ultraTab3,
            ultraTab4,
            ultraTab5,
            ultraTab6,
            ultraTab7,
            ultraTab8,
            ultraTab9,
            ultraTab10,
            ultraTab11,
            ultraTab12,
            ultraTab13});
            this.uTabCtrlDistributorship.SelectedTabChanged += new Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventHandler(this.uTabCtrlDistributorship_SelectedTabChanged);
            // 
            // ultraTabSharedControlsPage1
            // 
            this.ultraTabSharedControlsPage1.Location = new System.Drawing.Point(-10000, -10000);
            this.ultraTabSharedControlsPage1.Name = "ultraTabSharedControlsPage1";
            this.ultraTabSharedControlsPage1.Size = new System.Drawing.Size(992, 448);
            // 
            // BrandDistributorshipEditorForm
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(7F, 14F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(1000, 509);
            this.Controls.Add(this.uTabCtrlDistributorship);
            this.Controls.Add(this.uPanelBottom);
            this.Name = "BrandDistributorshipEditorForm";
            this.Text = "Manage Distributorship (Brand)";
            this.Load += new System.EventHandler(this.BrandDistributorshipEditorForm_Load);
            this.Controls.SetChildIndex(this.uPanelBottom, 0);
            this.Controls.SetChildIndex(this.uTabCtrlDistributorship, 0);
            this.uTabPageCtrlBasicInfo.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox5)).EndInit();
            this.ultraGroupBox5.ResumeLayout(false);
            this.ultraGroupBox5.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbCompany)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbJNR)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbSNR)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbGIC)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPANNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtRepresentativeName)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptRepresentativeType)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptNatureOfEntity)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtOtherNatureOfEntity)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtOrganizationName)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox1)).EndInit();
            this.ultraGroupBox1.ResumeLayout(false);
            this.ultraGroupBox1.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressPIN)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbPostalAddressState)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbPostalAddressDistrict)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressPO)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPostalAddressStreet)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptTypeOfLocation)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox4)).EndInit();
            this.ultraGroupBox4.ResumeLayout(false);
            this.ultraGroupBox4.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uOptCommunicationMode)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtEmail)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtWhatsAppNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtMobileNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtResidenceNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtOfficeNo)).EndInit();
            this.uTabPageCtrlBusinessInfo.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox20)).EndInit();
            this.ultraGroupBox20.ResumeLayout(false);
            this.ultraGroupBox20.PerformLayout();
            this.ultraPanel1.ClientArea.ResumeLayout(false);
            this.ultraPanel1.ClientArea.PerformLayout();
            this.ultraPanel1.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.uOptAuthorizedPersonRelationship)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtAuthorizedPersonPhoto)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtAuthorizedPersonName)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptAuthorizedPersonGender)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox2)).EndInit();
            this.ultraGroupBox2.ResumeLayout(false);
            this.ultraGroupBox2.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtNearestDistributorsDistance)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtNearestDistributorsName)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptExistingNetworkEffect)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptExistingDistributorOfEvsaroSeeds)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptHasRegisteredGST)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox6)).EndInit();
            this.ultraGroupBox6.ResumeLayout(false);
            this.ultraGroupBox6.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtMicronutrientIssuedBy)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtMicronutrientLicenseNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptHasCompositeGST)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtGSTNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox3)).EndInit();
            this.ultraGroupBox3.ResumeLayout(false);
            this.ultraGroupBox3.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uOptPesticideLicenseRenewalApplied)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPesticideIssuedBy)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPesticideLicenseNo)).EndInit();
            this.uTabPageCtrlCompanyInfo1.ResumeLayout(false);
            this.uTabPageCtrlCompanyInfo1.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox7)).EndInit();
            this.ultraGroupBox7.ResumeLayout(false);
            this.ultraGroupBox7.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ugPesticideExp)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtApproxTurnoverPesticidesExp)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtKeyProductsPesticidesExp)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtVintageOfRelationshipPesticidesExp)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtCompanyPesticidesExp)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptIsExistingDistributorOfPesticides)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPesticidesOrMicronutrientsDealingYears)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtYearOfEstablishment)).EndInit();
            this.uTabPageCtrlCompanyInfo2.ResumeLayout(false);
            this.uTabPageCtrlCompanyInfo2.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox8)).EndInit();
            this.ultraGroupBox8.ResumeLayout(false);
            this.ultraGroupBox8.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ugMicronutrientExp)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtApproxTurnoverMicronutrientsExp)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtKeyProductsMicronutrientsExp)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtVintageOfRelationshipMicronutrientsExp)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtCompanyMicronutrientsExp)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptIsExistingDistributorOfMicronutrients)).EndInit();
            this.uTabPageCtrlCompanyInfo3.ResumeLayout(false);
            this.uTabPageCtrlCompanyInfo3.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox9)).EndInit();
            this.ultraGroupBox9.ResumeLayout(false);
            this.ultraGroupBox9.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ugMarketExp)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtRetailersNameMarketExp)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtRetailersNoMarketExp)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtApproxTurnoverMarketExp)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtNameMarketExp)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtOthersDistributorOf)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtSeedsDistributorOf)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uChkIsDealingInOthers)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtNonAgricultureBusinessOverview)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtFartilizerDistributorOf)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uChkIsDealingInSeeds)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uChkIsDealingInFartilizer)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptHasNonAgricultureBusiness)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptHasOtherAgricultureBusiness)).EndInit();
            this.uTabPageCtrlCompanyInfo4.ResumeLayout(false);
            this.uTabPageCtrlCompanyInfo4.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox10)).EndInit();
            this.ultraGroupBox10.ResumeLayout(false);
            this.ultraGroupBox10.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ugCropCultivated)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbTypeCrop)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtApproxVolumeCrop)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtApproxAreaCrop)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtCropName)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox11)).EndInit();
            this.ultraGroupBox11.ResumeLayout(false);
            this.ultraGroupBox11.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ugHerbicidesSold)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtApproxVolumeHerbicides)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtKeyBrandsHerbicides)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtCropsHerbicides)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtMoleculesHerbicides)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtAreaOfOperation)).EndInit();
            this.uTabPageCtrlCompanyInfo5.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox13)).EndInit();
            this.ultraGroupBox13.ResumeLayout(false);
            this.ultraGroupBox13.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ugPesticidesSold)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtApproxVolumePesticides)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtKeyBrandsPesticides)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtCropsPesticides)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtMoleculesPesticides)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox12)).EndInit();
            this.ultraGroupBox12.ResumeLayout(false);
            this.ultraGroupBox12.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ugFungicidesSold)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtApproxVolumeFungicides)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtKeyBrandsFungicides)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtCropsFungicides)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtMoleculesFungicides)).EndInit();
            this.uTabPageCtrlCompanyInfo6.ResumeLayout(false);
            this.uTabPageCtrlCompanyInfo6.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox15)).EndInit();
            this.ultraGroupBox15.ResumeLayout(false);
            this.ultraGroupBox15.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbProducts)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ugCommingYearSalesPlan)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtQuantityYear2)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtQuantityYear1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtSuggestion)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox14)).EndInit();
            this.ultraGroupBox14.ResumeLayout(false);
            this.ultraGroupBox14.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ugMicronutrientsSold)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtApproxVolumeMicronutrients)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtKeyBrandsMicronutrients)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtCropsMicronutrients)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtMoleculesMicronutrients)).EndInit();
            this.ultraTabPageControl1.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox18)).EndInit();
            this.ultraGroupBox18.ResumeLayout(false);
            this.ultraGroupBox18.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uOptHasHouseProperty)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptUsedFor4Wheelers)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptHasLandPercel)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptUsedFor2Wheelers)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptHas4Wheelers)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptHas2Wheelers)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtGodownAddress)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtOfficeAddress)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtApproxGodownSize)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtNoOf4Wheelers)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtNoOf2Wheelers)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtNumberOfEmployees)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtApproxOfficeSize)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptIsGodownOwnedByDistributor)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptIsOfficeOwnedByDistributor)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox16)).EndInit();
            this.ultraGroupBox16.ResumeLayout(false);
            this.ultraGroupBox16.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uOptHasCCODBankFacility)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptPaidThrough)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtChequeNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtSecurityDeposite)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtCCODLimitInLakhs)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtCCODBranchNameWithAddress)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtCCODBankName)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox17)).EndInit();
            this.ultraGroupBox17.ResumeLayout(false);
            this.ultraGroupBox17.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uOptPrimaryAccountType)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryAccountNo)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryIFSCode)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryBankName)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPrimaryBranchNameWithAddress)).EndInit();
            this.ultraTabPageControl2.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox21)).EndInit();
            this.ultraGroupBox21.ResumeLayout(false);
            this.ultraGroupBox21.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPesticideLicenseRenewalFile)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtSecurityDepositeAmount)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptSecurityDepositeCollected)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtBankStatementFile)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptBankStatementSignedAndStamped)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptBankStatementSignificantTransaction)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptBankStatementForLast3Months)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptBankStatementTalliesWithIDProof)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPesticideLicenseFile)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptPesticideLicenseSignedAndStamped)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptPesticideLicenseRenewalAppCollected)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptIsPesticideLicenseValidFromDate)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptPesticideLicenseTalliesWithIDProof)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtGSTCertificateFile)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptGSTCertificateSignedAndStamped)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptGSTCertificateTalliesWithIDProof)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtPANFile)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptPANSignedAndStamped)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptPANTalliesWithIDProof)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtAddressProofFile)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptAddressProofSignedAndStamped)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptAddressProofTalliesWIthPAN)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptAddressProofTalliesWithIDProof)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptAddressProofType)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtIDProofFile)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptIDProofSignedAndStamped)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptIDProofTalliesWIthPAN)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptIDProofType)).EndInit();
            this.ultraTabPageControl3.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.uGrpBoxUACI)).EndInit();
            this.uGrpBoxUACI.ResumeLayout(false);
            this.uGrpBoxUACI.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtUACIFullFormFile)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtUACIBankNameOfBlankCheque)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtUACIBlankChequeFile)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptUACIBlankChequeIsNoCrossed)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptUACIBlankChequeContainsNoDate)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptUACIBlankChequeValidSignature)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptUACIBlankChequeNonCooperativeBank)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptUACIBlankCheque3Leaf)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptUACIRepresentativeSignatureOnPage6)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptUACIRepresentativePhotographOnPage1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptUACIRepresentativeSignatureOnPage1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptUACIFilledupPage3MandetoryFields)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptUACIFilledupPage6MandetoryFields)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptUACIFilledupPage2MandetoryFields)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptUACIFilledupPage4MandetoryFields)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptUACIFilledupPage1MandetoryFields)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uGrpBoxELVOVEL)).EndInit();
            this.uGrpBoxELVOVEL.ResumeLayout(false);
            this.uGrpBoxELVOVEL.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtELVOVELFullFormFile)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtELVOVELBankNameOfBlankCheque)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtELVOVELBlankChequeFile)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELBlankChequeIsNoCrossed)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELBlankChequeContainsNoDate)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELBlankChequeValidSignature)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELBlankChequeNonCooperativeBank)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELBlankCheque3Leaf)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELRepresentativeSignatureOnPage6)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELRepresentativePhotographOnPage1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELRepresentativeSignatureOnPage1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELFilledupPage3MandetoryFields)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELFilledupPage6MandetoryFields)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELFilledupPage2MandetoryFields)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELFilledupPage4MandetoryFields)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptELVOVELFilledupPage1MandetoryFields)).EndInit();
            this.ultraTabPageControl4.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ultraGroupBox19)).EndInit();
            this.ultraGroupBox19.ResumeLayout(false);
            this.ultraGroupBox19.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtRequesterJustification)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtRequiredCreditLimit)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtProposedBusinessVolume)).EndInit();
            this.uPanelBottom.ClientArea.ResumeLayout(false);
            this.uPanelBottom.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.uTabCtrlDistributorship)).EndInit();
            this.uTabCtrlDistributorship.ResumeLayout(false);
            this.ResumeLayout(false);

        }
    }
}
