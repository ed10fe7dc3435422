namespace CMS
{
    partial class CreditLimitApprovalRequestEditorForm
    {
        private System.ComponentModel.IContainer components = null;

        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Windows Form Designer generated code

        private void InitializeComponent()
        {
            Infragistics.Win.Appearance appearance1 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance2 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance3 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance4 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance5 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinListView.UltraListViewItem ultraListViewItem1 = new Infragistics.Win.UltraWinListView.UltraListViewItem("PESTICIDES", ((Infragistics.Win.UltraWinListView.UltraListViewSubItem[])(null)), null);
            Infragistics.Win.UltraWinListView.UltraListViewItem ultraListViewItem2 = new Infragistics.Win.UltraWinListView.UltraListViewItem("NON PESTICIDES", ((Infragistics.Win.UltraWinListView.UltraListViewSubItem[])(null)), null);
            Infragistics.Win.ValueListItem valueListItem1 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem2 = new Infragistics.Win.ValueListItem();
            this.uPanelBottom = new Infragistics.Win.Misc.UltraPanel();
            this.uaiLoader = new Infragistics.Win.UltraActivityIndicator.UltraActivityIndicator();
            this.uBtnPrint = new Infragistics.Win.Misc.UltraButton();
            this.uBtnApprove = new Infragistics.Win.Misc.UltraButton();
            this.uBtnReject = new Infragistics.Win.Misc.UltraButton();
            this.uBtnClose = new Infragistics.Win.Misc.UltraButton();
            this.uPanelBody = new Infragistics.Win.Misc.UltraPanel();
            this.uLvLedgers = new Infragistics.Win.UltraWinListView.UltraListView();
            this.ultraLabel11 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtApprovedCreditLimit = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uOptChangeRequired = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.ultraLabel5 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel8 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel7 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel6 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel4 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel10 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel3 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtProposedBusinessPlan = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel1 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtProposedCreditLimit = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uTxtAmountOfChange = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uTxtJunior = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uTxtCurrentCreditLimit = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uTxtSenior = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uTxtGroupIncharge = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uTxtVerifierJustification = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel2 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtRequesterJustification = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel9 = new Infragistics.Win.Misc.UltraLabel();
            this.ulblName = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtName = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.bgWorker = new System.ComponentModel.BackgroundWorker();
            this.uPanelBottom.ClientArea.SuspendLayout();
            this.uPanelBottom.SuspendLayout();
            this.uPanelBody.ClientArea.SuspendLayout();
            this.uPanelBody.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uLvLedgers)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtApprovedCreditLimit)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptChangeRequired)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtProposedBusinessPlan)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtProposedCreditLimit)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtAmountOfChange)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtJunior)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtCurrentCreditLimit)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtSenior)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtGroupIncharge)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtVerifierJustification)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtRequesterJustification)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtName)).BeginInit();
            this.SuspendLayout();
            // 
            // uPanelBottom
            // 
            // 
            // uPanelBottom.ClientArea
            // 
            this.uPanelBottom.ClientArea.Controls.Add(this.uaiLoader);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnPrint);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnApprove);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnReject);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnClose);
            this.uPanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.uPanelBottom.Location = new System.Drawing.Point(4, 509);
            this.uPanelBottom.Name = "uPanelBottom";
            this.uPanelBottom.Size = new System.Drawing.Size(550, 30);
            this.uPanelBottom.TabIndex = 16;
            // 
            // uaiLoader
            // 
            this.uaiLoader.AnimationSpeed = 25;
            this.uaiLoader.CausesValidation = true;
            this.uaiLoader.Location = new System.Drawing.Point(176, 6);
            this.uaiLoader.Name = "uaiLoader";
            this.uaiLoader.Size = new System.Drawing.Size(144, 18);
            this.uaiLoader.TabIndex = 29;
            this.uaiLoader.TabStop = true;
            this.uaiLoader.Visible = false;
            // 
            // uBtnPrint
            // 
            appearance1.Image = global::CMS.Properties.Resources.Preview;
            this.uBtnPrint.Appearance = appearance1;
            this.uBtnPrint.Dock = System.Windows.Forms.DockStyle.Left;
            this.uBtnPrint.Location = new System.Drawing.Point(0, 0);
            this.uBtnPrint.Name = "uBtnPrint";
            this.uBtnPrint.Size = new System.Drawing.Size(170, 30);
            this.uBtnPrint.TabIndex = 28;
            this.uBtnPrint.Text = "Customer Performance";
            this.uBtnPrint.Click += new System.EventHandler(this.uBtnPrint_Click);
            // 
            // uBtnApprove
            // 
            appearance2.Image = global::CMS.Properties.Resources.Approve;
            this.uBtnApprove.Appearance = appearance2;
            this.uBtnApprove.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnApprove.Location = new System.Drawing.Point(325, 0);
            this.uBtnApprove.Name = "uBtnApprove";
            this.uBtnApprove.Size = new System.Drawing.Size(75, 30);
            this.uBtnApprove.TabIndex = 27;
            this.uBtnApprove.Text = "Approve";
            this.uBtnApprove.Click += new System.EventHandler(this.uBtnApprove_Click);
            // 
            // uBtnReject
            // 
            appearance3.Image = global::CMS.Properties.Resources.Reject;
            this.uBtnReject.Appearance = appearance3;
            this.uBtnReject.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnReject.Location = new System.Drawing.Point(400, 0);
            this.uBtnReject.Name = "uBtnReject";
            this.uBtnReject.Size = new System.Drawing.Size(75, 30);
            this.uBtnReject.TabIndex = 26;
            this.uBtnReject.Text = "Reject";
            this.uBtnReject.Click += new System.EventHandler(this.uBtnReject_Click);
            // 
            // uBtnClose
            // 
            appearance4.Image = global::CMS.Properties.Resources.close;
            this.uBtnClose.Appearance = appearance4;
            this.uBtnClose.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnClose.Location = new System.Drawing.Point(475, 0);
            this.uBtnClose.Name = "uBtnClose";
            this.uBtnClose.Size = new System.Drawing.Size(75, 30);
            this.uBtnClose.TabIndex = 25;
            this.uBtnClose.Text = "Close";
            // 
            // uPanelBody
            // 
            // 
            // uPanelBody.ClientArea
            // 
            this.uPanelBody.ClientArea.Controls.Add(this.uLvLedgers);
            this.uPanelBody.ClientArea.Controls.Add(this.ultraLabel11);
            this.uPanelBody.ClientArea.Controls.Add(this.uTxtApprovedCreditLimit);
            this.uPanelBody.ClientArea.Controls.Add(this.uOptChangeRequired);
            this.uPanelBody.ClientArea.Controls.Add(this.ultraLabel5);
            this.uPanelBody.ClientArea.Controls.Add(this.ultraLabel8);
            this.uPanelBody.ClientArea.Controls.Add(this.ultraLabel7);
            this.uPanelBody.ClientArea.Controls.Add(this.ultraLabel6);
            this.uPanelBody.ClientArea.Controls.Add(this.ultraLabel4);
            this.uPanelBody.ClientArea.Controls.Add(this.ultraLabel10);
            this.uPanelBody.ClientArea.Controls.Add(this.ultraLabel3);
            this.uPanelBody.ClientArea.Controls.Add(this.uTxtProposedBusinessPlan);
            this.uPanelBody.ClientArea.Controls.Add(this.ultraLabel1);
            this.uPanelBody.ClientArea.Controls.Add(this.uTxtProposedCreditLimit);
            this.uPanelBody.ClientArea.Controls.Add(this.uTxtAmountOfChange);
            this.uPanelBody.ClientArea.Controls.Add(this.uTxtJunior);
            this.uPanelBody.ClientArea.Controls.Add(this.uTxtCurrentCreditLimit);
            this.uPanelBody.ClientArea.Controls.Add(this.uTxtSenior);
            this.uPanelBody.ClientArea.Controls.Add(this.uTxtGroupIncharge);
            this.uPanelBody.ClientArea.Controls.Add(this.uTxtVerifierJustification);
            this.uPanelBody.ClientArea.Controls.Add(this.ultraLabel2);
            this.uPanelBody.ClientArea.Controls.Add(this.uTxtRequesterJustification);
            this.uPanelBody.ClientArea.Controls.Add(this.ultraLabel9);
            this.uPanelBody.ClientArea.Controls.Add(this.ulblName);
            this.uPanelBody.ClientArea.Controls.Add(this.uTxtName);
            this.uPanelBody.Dock = System.Windows.Forms.DockStyle.Fill;
            this.uPanelBody.Location = new System.Drawing.Point(4, 27);
            this.uPanelBody.Name = "uPanelBody";
            this.uPanelBody.Size = new System.Drawing.Size(550, 482);
            this.uPanelBody.TabIndex = 17;
            // 
            // uLvLedgers
            // 
            appearance5.BackColor = System.Drawing.Color.Transparent;
            this.uLvLedgers.Appearance = appearance5;
            this.uLvLedgers.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            ultraListViewItem1.CheckState = System.Windows.Forms.CheckState.Checked;
            ultraListViewItem1.Key = "P";
            ultraListViewItem2.CheckState = System.Windows.Forms.CheckState.Checked;
            ultraListViewItem2.Key = "NP";
            this.uLvLedgers.Items.AddRange(new Infragistics.Win.UltraWinListView.UltraListViewItem[] {
            ultraListViewItem1,
            ultraListViewItem2});
            this.uLvLedgers.Location = new System.Drawing.Point(287, 330);
            this.uLvLedgers.Name = "uLvLedgers";
            this.uLvLedgers.Size = new System.Drawing.Size(250, 36);
            this.uLvLedgers.TabIndex = 61;
            this.uLvLedgers.View = Infragistics.Win.UltraWinListView.UltraListViewStyle.List;
            this.uLvLedgers.ViewSettingsList.CheckBoxStyle = Infragistics.Win.UltraWinListView.CheckBoxStyle.CheckBox;
            this.uLvLedgers.ViewSettingsList.ImageSize = new System.Drawing.Size(0, 0);
            this.uLvLedgers.ViewSettingsList.MultiColumn = false;
            this.uLvLedgers.Visible = false;
            // 
            // ultraLabel11
            // 
            this.ultraLabel11.AutoSize = true;
            this.ultraLabel11.Location = new System.Drawing.Point(11, 325);
            this.ultraLabel11.Name = "ultraLabel11";
            this.ultraLabel11.Size = new System.Drawing.Size(122, 16);
            this.ultraLabel11.TabIndex = 25;
            this.ultraLabel11.Text = "Approved Credit Limit";
            // 
            // uTxtApprovedCreditLimit
            // 
            this.uTxtApprovedCreditLimit.Location = new System.Drawing.Point(16, 343);
            this.uTxtApprovedCreditLimit.Name = "uTxtApprovedCreditLimit";
            this.uTxtApprovedCreditLimit.Size = new System.Drawing.Size(250, 23);
            this.uTxtApprovedCreditLimit.TabIndex = 26;
            // 
            // uOptChangeRequired
            // 
            this.uOptChangeRequired.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptChangeRequired.CheckedIndex = 0;
            this.uOptChangeRequired.Enabled = false;
            valueListItem1.DataValue = "Increse";
            valueListItem1.DisplayText = "Increse";
            valueListItem2.DataValue = "Decrese";
            valueListItem2.DisplayText = "Decrese";
            this.uOptChangeRequired.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem1,
            valueListItem2});
            this.uOptChangeRequired.ItemSpacingHorizontal = 10;
            this.uOptChangeRequired.ItemSpacingVertical = 5;
            this.uOptChangeRequired.Location = new System.Drawing.Point(128, 146);
            this.uOptChangeRequired.Name = "uOptChangeRequired";
            this.uOptChangeRequired.Size = new System.Drawing.Size(138, 20);
            this.uOptChangeRequired.TabIndex = 24;
            this.uOptChangeRequired.Text = "Increse";
            // 
            // ultraLabel5
            // 
            this.ultraLabel5.AutoSize = true;
            this.ultraLabel5.Location = new System.Drawing.Point(11, 148);
            this.ultraLabel5.Name = "ultraLabel5";
            this.ultraLabel5.Size = new System.Drawing.Size(98, 16);
            this.ultraLabel5.TabIndex = 22;
            this.ultraLabel5.Text = "Change Required";
            // 
            // ultraLabel8
            // 
            this.ultraLabel8.Location = new System.Drawing.Point(283, 112);
            this.ultraLabel8.Name = "ultraLabel8";
            this.ultraLabel8.Size = new System.Drawing.Size(208, 28);
            this.ultraLabel8.TabIndex = 22;
            this.ultraLabel8.Text = "Proposed Business Plan For The Year (If Increse)";
            // 
            // ultraLabel7
            // 
            this.ultraLabel7.AutoSize = true;
            this.ultraLabel7.Location = new System.Drawing.Point(283, 176);
            this.ultraLabel7.Name = "ultraLabel7";
            this.ultraLabel7.Size = new System.Drawing.Size(85, 16);
            this.ultraLabel7.TabIndex = 22;
            this.ultraLabel7.Text = "Proposed Limit";
            // 
            // ultraLabel6
            // 
            this.ultraLabel6.AutoSize = true;
            this.ultraLabel6.Location = new System.Drawing.Point(11, 172);
            this.ultraLabel6.Name = "ultraLabel6";
            this.ultraLabel6.Size = new System.Drawing.Size(108, 16);
            this.ultraLabel6.TabIndex = 22;
            this.ultraLabel6.Text = "Amount Of Change";
            // 
            // ultraLabel4
            // 
            this.ultraLabel4.AutoSize = true;
            this.ultraLabel4.Location = new System.Drawing.Point(283, 61);
            this.ultraLabel4.Name = "ultraLabel4";
            this.ultraLabel4.Size = new System.Drawing.Size(37, 16);
            this.ultraLabel4.TabIndex = 22;
            this.ultraLabel4.Text = "Junior";
            // 
            // ultraLabel10
            // 
            this.ultraLabel10.AutoSize = true;
            this.ultraLabel10.Location = new System.Drawing.Point(11, 115);
            this.ultraLabel10.Name = "ultraLabel10";
            this.ultraLabel10.Size = new System.Drawing.Size(111, 16);
            this.ultraLabel10.TabIndex = 22;
            this.ultraLabel10.Text = "Current Credit Limit";
            // 
            // ultraLabel3
            // 
            this.ultraLabel3.AutoSize = true;
            this.ultraLabel3.Location = new System.Drawing.Point(11, 61);
            this.ultraLabel3.Name = "ultraLabel3";
            this.ultraLabel3.Size = new System.Drawing.Size(39, 16);
            this.ultraLabel3.TabIndex = 22;
            this.ultraLabel3.Text = "Senior";
            // 
            // uTxtProposedBusinessPlan
            // 
            this.uTxtProposedBusinessPlan.Location = new System.Drawing.Point(288, 146);
            this.uTxtProposedBusinessPlan.Name = "uTxtProposedBusinessPlan";
            this.uTxtProposedBusinessPlan.ReadOnly = true;
            this.uTxtProposedBusinessPlan.Size = new System.Drawing.Size(250, 23);
            this.uTxtProposedBusinessPlan.TabIndex = 23;
            // 
            // ultraLabel1
            // 
            this.ultraLabel1.AutoSize = true;
            this.ultraLabel1.Location = new System.Drawing.Point(283, 10);
            this.ultraLabel1.Name = "ultraLabel1";
            this.ultraLabel1.Size = new System.Drawing.Size(90, 16);
            this.ultraLabel1.TabIndex = 22;
            this.ultraLabel1.Text = "Group Incharge";
            // 
            // uTxtProposedCreditLimit
            // 
            this.uTxtProposedCreditLimit.Location = new System.Drawing.Point(288, 194);
            this.uTxtProposedCreditLimit.Name = "uTxtProposedCreditLimit";
            this.uTxtProposedCreditLimit.ReadOnly = true;
            this.uTxtProposedCreditLimit.Size = new System.Drawing.Size(250, 23);
            this.uTxtProposedCreditLimit.TabIndex = 23;
            // 
            // uTxtAmountOfChange
            // 
            this.uTxtAmountOfChange.Location = new System.Drawing.Point(16, 194);
            this.uTxtAmountOfChange.Name = "uTxtAmountOfChange";
            this.uTxtAmountOfChange.ReadOnly = true;
            this.uTxtAmountOfChange.Size = new System.Drawing.Size(250, 23);
            this.uTxtAmountOfChange.TabIndex = 23;
            // 
            // uTxtJunior
            // 
            this.uTxtJunior.Location = new System.Drawing.Point(288, 82);
            this.uTxtJunior.Name = "uTxtJunior";
            this.uTxtJunior.ReadOnly = true;
            this.uTxtJunior.Size = new System.Drawing.Size(250, 23);
            this.uTxtJunior.TabIndex = 23;
            // 
            // uTxtCurrentCreditLimit
            // 
            this.uTxtCurrentCreditLimit.Location = new System.Drawing.Point(128, 112);
            this.uTxtCurrentCreditLimit.Name = "uTxtCurrentCreditLimit";
            this.uTxtCurrentCreditLimit.ReadOnly = true;
            this.uTxtCurrentCreditLimit.Size = new System.Drawing.Size(138, 23);
            this.uTxtCurrentCreditLimit.TabIndex = 23;
            // 
            // uTxtSenior
            // 
            this.uTxtSenior.Location = new System.Drawing.Point(16, 83);
            this.uTxtSenior.Name = "uTxtSenior";
            this.uTxtSenior.ReadOnly = true;
            this.uTxtSenior.Size = new System.Drawing.Size(250, 23);
            this.uTxtSenior.TabIndex = 23;
            // 
            // uTxtGroupIncharge
            // 
            this.uTxtGroupIncharge.Location = new System.Drawing.Point(288, 32);
            this.uTxtGroupIncharge.Name = "uTxtGroupIncharge";
            this.uTxtGroupIncharge.ReadOnly = true;
            this.uTxtGroupIncharge.Size = new System.Drawing.Size(250, 23);
            this.uTxtGroupIncharge.TabIndex = 23;
            // 
            // uTxtVerifierJustification
            // 
            this.uTxtVerifierJustification.Location = new System.Drawing.Point(15, 394);
            this.uTxtVerifierJustification.Multiline = true;
            this.uTxtVerifierJustification.Name = "uTxtVerifierJustification";
            this.uTxtVerifierJustification.Size = new System.Drawing.Size(522, 74);
            this.uTxtVerifierJustification.TabIndex = 21;
            // 
            // ultraLabel2
            // 
            this.ultraLabel2.AutoSize = true;
            this.ultraLabel2.Location = new System.Drawing.Point(11, 372);
            this.ultraLabel2.Name = "ultraLabel2";
            this.ultraLabel2.Size = new System.Drawing.Size(111, 16);
            this.ultraLabel2.TabIndex = 20;
            this.ultraLabel2.Text = "Verifier Justification";
            // 
            // uTxtRequesterJustification
            // 
            this.uTxtRequesterJustification.Location = new System.Drawing.Point(15, 245);
            this.uTxtRequesterJustification.Multiline = true;
            this.uTxtRequesterJustification.Name = "uTxtRequesterJustification";
            this.uTxtRequesterJustification.ReadOnly = true;
            this.uTxtRequesterJustification.Size = new System.Drawing.Size(522, 74);
            this.uTxtRequesterJustification.TabIndex = 21;
            // 
            // ultraLabel9
            // 
            this.ultraLabel9.AutoSize = true;
            this.ultraLabel9.Location = new System.Drawing.Point(8, 223);
            this.ultraLabel9.Name = "ultraLabel9";
            this.ultraLabel9.Size = new System.Drawing.Size(127, 16);
            this.ultraLabel9.TabIndex = 20;
            this.ultraLabel9.Text = "Requester Justification";
            // 
            // ulblName
            // 
            this.ulblName.AutoSize = true;
            this.ulblName.Location = new System.Drawing.Point(11, 10);
            this.ulblName.Name = "ulblName";
            this.ulblName.Size = new System.Drawing.Size(92, 16);
            this.ulblName.TabIndex = 18;
            this.ulblName.Text = "Customer Name";
            // 
            // uTxtName
            // 
            this.uTxtName.Location = new System.Drawing.Point(16, 32);
            this.uTxtName.Name = "uTxtName";
            this.uTxtName.ReadOnly = true;
            this.uTxtName.Size = new System.Drawing.Size(250, 23);
            this.uTxtName.TabIndex = 19;
            // 
            // bgWorker
            // 
            this.bgWorker.DoWork += new System.ComponentModel.DoWorkEventHandler(this.bgWorker_DoWork);
            this.bgWorker.RunWorkerCompleted += new System.ComponentModel.RunWorkerCompletedEventHandler(this.bgWorker_RunWorkerCompleted);
            // 
            // CreditLimitApprovalRequestEditorForm
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(7F, 14F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(558, 543);
            this.Controls.Add(this.uPanelBody);
            this.Controls.Add(this.uPanelBottom);
            this.Name = "CreditLimitApprovalRequestEditorForm";
            this.Text = "Credit Limit Approval";
            this.Load += new System.EventHandler(this.CreditLimitApprovalRequestEditorForm_Load);
            this.Controls.SetChildIndex(this.uPanelBottom, 0);
            this.Controls.SetChildIndex(this.uPanelBody, 0);
            this.uPanelBottom.ClientArea.ResumeLayout(false);
            this.uPanelBottom.ResumeLayout(false);
            this.uPanelBody.ClientArea.ResumeLayout(false);
            this.uPanelBody.ClientArea.PerformLayout();
            this.uPanelBody.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.uLvLedgers)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtApprovedCreditLimit)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptChangeRequired)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtProposedBusinessPlan)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtProposedCreditLimit)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtAmountOfChange)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtJunior)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtCurrentCreditLimit)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtSenior)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtGroupIncharge)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtVerifierJustification)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtRequesterJustification)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtName)).EndInit();
            this.ResumeLayout(false);

        }

        #endregion

        private Infragistics.Win.Misc.UltraPanel uPanelBottom;
        private Infragistics.Win.Misc.UltraButton uBtnClose;
        private Infragistics.Win.Misc.UltraPanel uPanelBody;
        private Infragistics.Win.Misc.UltraLabel ulblName;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtName;
        private Infragistics.Win.Misc.UltraLabel ultraLabel4;
        private Infragistics.Win.Misc.UltraLabel ultraLabel3;
        private Infragistics.Win.Misc.UltraLabel ultraLabel1;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtJunior;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtSenior;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtGroupIncharge;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptChangeRequired;
        private Infragistics.Win.Misc.UltraLabel ultraLabel5;
        private Infragistics.Win.Misc.UltraLabel ultraLabel8;
        private Infragistics.Win.Misc.UltraLabel ultraLabel7;
        private Infragistics.Win.Misc.UltraLabel ultraLabel6;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtProposedBusinessPlan;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtProposedCreditLimit;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtAmountOfChange;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtRequesterJustification;
        private Infragistics.Win.Misc.UltraLabel ultraLabel9;
        private Infragistics.Win.Misc.UltraLabel ultraLabel10;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtCurrentCreditLimit;
        private Infragistics.Win.Misc.UltraLabel ultraLabel11;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtApprovedCreditLimit;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtVerifierJustification;
        private Infragistics.Win.Misc.UltraLabel ultraLabel2;
        private Infragistics.Win.Misc.UltraButton uBtnApprove;
        private Infragistics.Win.Misc.UltraButton uBtnReject;
        private Infragistics.Win.UltraActivityIndicator.UltraActivityIndicator uaiLoader;
        private Infragistics.Win.Misc.UltraButton uBtnPrint;
        private System.ComponentModel.BackgroundWorker bgWorker;
        private Infragistics.Win.UltraWinListView.UltraListView uLvLedgers;
    }
}
