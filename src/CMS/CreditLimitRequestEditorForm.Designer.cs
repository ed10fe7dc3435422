namespace CMS
{
    partial class CreditLimitRequestEditorForm
    {
        /// <summary>
        /// Required designer variable.
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        /// <summary>
        /// Clean up any resources being used.
        /// </summary>
        /// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Windows Form Designer generated code

        /// <summary>
        /// Required method for Designer support - do not modify
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent()
        {
            Infragistics.Win.Appearance appearance1 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance2 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance3 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance4 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinListView.UltraListViewItem ultraListViewItem1 = new Infragistics.Win.UltraWinListView.UltraListViewItem("PESTICIDES", null, null);
            Infragistics.Win.UltraWinListView.UltraListViewItem ultraListViewItem2 = new Infragistics.Win.UltraWinListView.UltraListViewItem("NON PESTICIDES", null, null);
            Infragistics.Win.ValueListItem valueListItem1 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem2 = new Infragistics.Win.ValueListItem();
            this.uPanelBottom = new Infragistics.Win.Misc.UltraPanel();
            this.uaiLoader = new Infragistics.Win.UltraActivityIndicator.UltraActivityIndicator();
            this.uBtnPrint = new Infragistics.Win.Misc.UltraButton();
            this.uBtnSave = new Infragistics.Win.Misc.UltraButton();
            this.uBtnClose = new Infragistics.Win.Misc.UltraButton();
            this.uPanelBody = new Infragistics.Win.Misc.UltraPanel();
            this.uLvLedgers = new Infragistics.Win.UltraWinListView.UltraListView();
            this.uCmbVrifier = new Infragistics.Win.UltraWinEditors.UltraComboEditor();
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
            this.uTxtRequesterJustification = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel11 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel9 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtAddress = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel2 = new Infragistics.Win.Misc.UltraLabel();
            this.ulblName = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtName = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.bgWorker = new System.ComponentModel.BackgroundWorker();
            this.uPanelBottom.ClientArea.SuspendLayout();
            this.uPanelBottom.SuspendLayout();
            this.uPanelBody.ClientArea.SuspendLayout();
            this.uPanelBody.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uLvLedgers)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbVrifier)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptChangeRequired)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtProposedBusinessPlan)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtProposedCreditLimit)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtAmountOfChange)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtJunior)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtCurrentCreditLimit)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtSenior)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtGroupIncharge)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtRequesterJustification)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtAddress)).BeginInit();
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
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnSave);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnClose);
            this.uPanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.uPanelBottom.Location = new System.Drawing.Point(4, 455);
            this.uPanelBottom.Name = "uPanelBottom";
            this.uPanelBottom.Size = new System.Drawing.Size(550, 30);
            this.uPanelBottom.TabIndex = 1;
            // 
            // uaiLoader
            // 
            this.uaiLoader.AnimationSpeed = 25;
            this.uaiLoader.CausesValidation = true;
            this.uaiLoader.Location = new System.Drawing.Point(176, 6);
            this.uaiLoader.Name = "uaiLoader";
            this.uaiLoader.Size = new System.Drawing.Size(218, 18);
            this.uaiLoader.TabIndex = 13;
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
            this.uBtnPrint.TabIndex = 3;
            this.uBtnPrint.Text = "Customer Performance";
            this.uBtnPrint.Click += new System.EventHandler(this.uBtnPrint_Click);
            // 
            // uBtnSave
            // 
            appearance2.Image = global::CMS.Properties.Resources.Save;
            this.uBtnSave.Appearance = appearance2;
            this.uBtnSave.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnSave.Location = new System.Drawing.Point(400, 0);
            this.uBtnSave.Name = "uBtnSave";
            this.uBtnSave.Size = new System.Drawing.Size(75, 30);
            this.uBtnSave.TabIndex = 1;
            this.uBtnSave.Text = "Save";
            this.uBtnSave.Click += new System.EventHandler(this.uBtnSave_Click);
            // 
            // uBtnClose
            // 
            appearance3.Image = global::CMS.Properties.Resources.close;
            this.uBtnClose.Appearance = appearance3;
            this.uBtnClose.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnClose.Location = new System.Drawing.Point(475, 0);
            this.uBtnClose.Name = "uBtnClose";
            this.uBtnClose.Size = new System.Drawing.Size(75, 30);
            this.uBtnClose.TabIndex = 2;
            this.uBtnClose.Text = "Close";
            // 
            // uPanelBody
            // 
            // 
            // uPanelBody.ClientArea
            // 
            this.uPanelBody.ClientArea.Controls.Add(this.uLvLedgers);
            this.uPanelBody.ClientArea.Controls.Add(this.uCmbVrifier);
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
            this.uPanelBody.ClientArea.Controls.Add(this.uTxtRequesterJustification);
            this.uPanelBody.ClientArea.Controls.Add(this.ultraLabel11);
            this.uPanelBody.ClientArea.Controls.Add(this.ultraLabel9);
            this.uPanelBody.ClientArea.Controls.Add(this.uTxtAddress);
            this.uPanelBody.ClientArea.Controls.Add(this.ultraLabel2);
            this.uPanelBody.ClientArea.Controls.Add(this.ulblName);
            this.uPanelBody.ClientArea.Controls.Add(this.uTxtName);
            this.uPanelBody.Dock = System.Windows.Forms.DockStyle.Fill;
            this.uPanelBody.Location = new System.Drawing.Point(4, 27);
            this.uPanelBody.Name = "uPanelBody";
            this.uPanelBody.Size = new System.Drawing.Size(550, 428);
            this.uPanelBody.TabIndex = 0;
            // 
            // uLvLedgers
            // 
            appearance4.BackColor = System.Drawing.Color.Transparent;
            this.uLvLedgers.Appearance = appearance4;
            this.uLvLedgers.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            ultraListViewItem1.CheckState = System.Windows.Forms.CheckState.Checked;
            ultraListViewItem1.Key = "P";
            ultraListViewItem2.CheckState = System.Windows.Forms.CheckState.Checked;
            ultraListViewItem2.Key = "NP";
            this.uLvLedgers.Items.AddRange(new Infragistics.Win.UltraWinListView.UltraListViewItem[] {
            ultraListViewItem1,
            ultraListViewItem2});
            this.uLvLedgers.Location = new System.Drawing.Point(288, 381);
            this.uLvLedgers.Name = "uLvLedgers";
            this.uLvLedgers.Size = new System.Drawing.Size(250, 36);
            this.uLvLedgers.TabIndex = 60;
            this.uLvLedgers.View = Infragistics.Win.UltraWinListView.UltraListViewStyle.List;
            this.uLvLedgers.ViewSettingsList.CheckBoxStyle = Infragistics.Win.UltraWinListView.CheckBoxStyle.CheckBox;
            this.uLvLedgers.ViewSettingsList.ImageSize = new System.Drawing.Size(0, 0);
            this.uLvLedgers.ViewSettingsList.MultiColumn = false;
            this.uLvLedgers.Visible = false;
            // 
            // uCmbVrifier
            // 
            this.uCmbVrifier.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown;
            this.uCmbVrifier.Location = new System.Drawing.Point(68, 384);
            this.uCmbVrifier.Name = "uCmbVrifier";
            this.uCmbVrifier.Size = new System.Drawing.Size(198, 23);
            this.uCmbVrifier.TabIndex = 23;
            // 
            // uOptChangeRequired
            // 
            this.uOptChangeRequired.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptChangeRequired.CheckedIndex = 0;
            valueListItem1.DataValue = "Increse";
            valueListItem1.DisplayText = "Increse";
            valueListItem2.DataValue = "Decrese";
            valueListItem2.DisplayText = "Decrese";
            this.uOptChangeRequired.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem1,
            valueListItem2});
            this.uOptChangeRequired.ItemSpacingHorizontal = 10;
            this.uOptChangeRequired.ItemSpacingVertical = 5;
            this.uOptChangeRequired.Location = new System.Drawing.Point(128, 200);
            this.uOptChangeRequired.Name = "uOptChangeRequired";
            this.uOptChangeRequired.Size = new System.Drawing.Size(138, 20);
            this.uOptChangeRequired.TabIndex = 6;
            this.uOptChangeRequired.Text = "Increse";
            this.uOptChangeRequired.ValueChanged += new System.EventHandler(this.uOptChangeRequired_ValueChanged);
            // 
            // ultraLabel5
            // 
            this.ultraLabel5.AutoSize = true;
            this.ultraLabel5.Location = new System.Drawing.Point(11, 202);
            this.ultraLabel5.Name = "ultraLabel5";
            this.ultraLabel5.Size = new System.Drawing.Size(98, 16);
            this.ultraLabel5.TabIndex = 22;
            this.ultraLabel5.Text = "Change Required";
            // 
            // ultraLabel8
            // 
            this.ultraLabel8.Location = new System.Drawing.Point(283, 166);
            this.ultraLabel8.Name = "ultraLabel8";
            this.ultraLabel8.Size = new System.Drawing.Size(208, 28);
            this.ultraLabel8.TabIndex = 22;
            this.ultraLabel8.Text = "Proposed Business Plan For The Year (If Increse)";
            // 
            // ultraLabel7
            // 
            this.ultraLabel7.AutoSize = true;
            this.ultraLabel7.Location = new System.Drawing.Point(283, 234);
            this.ultraLabel7.Name = "ultraLabel7";
            this.ultraLabel7.Size = new System.Drawing.Size(121, 16);
            this.ultraLabel7.TabIndex = 22;
            this.ultraLabel7.Text = "Proposed Credit Limit";
            // 
            // ultraLabel6
            // 
            this.ultraLabel6.AutoSize = true;
            this.ultraLabel6.Location = new System.Drawing.Point(11, 230);
            this.ultraLabel6.Name = "ultraLabel6";
            this.ultraLabel6.Size = new System.Drawing.Size(108, 16);
            this.ultraLabel6.TabIndex = 22;
            this.ultraLabel6.Text = "Amount Of Change";
            // 
            // ultraLabel4
            // 
            this.ultraLabel4.AutoSize = true;
            this.ultraLabel4.Location = new System.Drawing.Point(283, 112);
            this.ultraLabel4.Name = "ultraLabel4";
            this.ultraLabel4.Size = new System.Drawing.Size(37, 16);
            this.ultraLabel4.TabIndex = 22;
            this.ultraLabel4.Text = "Junior";
            // 
            // ultraLabel10
            // 
            this.ultraLabel10.AutoSize = true;
            this.ultraLabel10.Location = new System.Drawing.Point(11, 169);
            this.ultraLabel10.Name = "ultraLabel10";
            this.ultraLabel10.Size = new System.Drawing.Size(111, 16);
            this.ultraLabel10.TabIndex = 22;
            this.ultraLabel10.Text = "Current Credit Limit";
            // 
            // ultraLabel3
            // 
            this.ultraLabel3.AutoSize = true;
            this.ultraLabel3.Location = new System.Drawing.Point(11, 112);
            this.ultraLabel3.Name = "ultraLabel3";
            this.ultraLabel3.Size = new System.Drawing.Size(39, 16);
            this.ultraLabel3.TabIndex = 22;
            this.ultraLabel3.Text = "Senior";
            // 
            // uTxtProposedBusinessPlan
            // 
            this.uTxtProposedBusinessPlan.Location = new System.Drawing.Point(288, 200);
            this.uTxtProposedBusinessPlan.Name = "uTxtProposedBusinessPlan";
            this.uTxtProposedBusinessPlan.Size = new System.Drawing.Size(250, 23);
            this.uTxtProposedBusinessPlan.TabIndex = 7;
            // 
            // ultraLabel1
            // 
            this.ultraLabel1.AutoSize = true;
            this.ultraLabel1.Location = new System.Drawing.Point(11, 60);
            this.ultraLabel1.Name = "ultraLabel1";
            this.ultraLabel1.Size = new System.Drawing.Size(90, 16);
            this.ultraLabel1.TabIndex = 22;
            this.ultraLabel1.Text = "Group Incharge";
            // 
            // uTxtProposedCreditLimit
            // 
            this.uTxtProposedCreditLimit.Location = new System.Drawing.Point(288, 252);
            this.uTxtProposedCreditLimit.Name = "uTxtProposedCreditLimit";
            this.uTxtProposedCreditLimit.ReadOnly = true;
            this.uTxtProposedCreditLimit.Size = new System.Drawing.Size(250, 23);
            this.uTxtProposedCreditLimit.TabIndex = 9;
            // 
            // uTxtAmountOfChange
            // 
            this.uTxtAmountOfChange.Location = new System.Drawing.Point(16, 252);
            this.uTxtAmountOfChange.Name = "uTxtAmountOfChange";
            this.uTxtAmountOfChange.Size = new System.Drawing.Size(250, 23);
            this.uTxtAmountOfChange.TabIndex = 8;
            this.uTxtAmountOfChange.ValueChanged += new System.EventHandler(this.uTxtAmountOfChange_ValueChanged);
            // 
            // uTxtJunior
            // 
            this.uTxtJunior.Location = new System.Drawing.Point(288, 133);
            this.uTxtJunior.Name = "uTxtJunior";
            this.uTxtJunior.ReadOnly = true;
            this.uTxtJunior.Size = new System.Drawing.Size(250, 23);
            this.uTxtJunior.TabIndex = 4;
            // 
            // uTxtCurrentCreditLimit
            // 
            this.uTxtCurrentCreditLimit.Location = new System.Drawing.Point(128, 166);
            this.uTxtCurrentCreditLimit.Name = "uTxtCurrentCreditLimit";
            this.uTxtCurrentCreditLimit.ReadOnly = true;
            this.uTxtCurrentCreditLimit.Size = new System.Drawing.Size(138, 23);
            this.uTxtCurrentCreditLimit.TabIndex = 5;
            // 
            // uTxtSenior
            // 
            this.uTxtSenior.Location = new System.Drawing.Point(16, 134);
            this.uTxtSenior.Name = "uTxtSenior";
            this.uTxtSenior.ReadOnly = true;
            this.uTxtSenior.Size = new System.Drawing.Size(250, 23);
            this.uTxtSenior.TabIndex = 3;
            // 
            // uTxtGroupIncharge
            // 
            this.uTxtGroupIncharge.Location = new System.Drawing.Point(16, 82);
            this.uTxtGroupIncharge.Name = "uTxtGroupIncharge";
            this.uTxtGroupIncharge.ReadOnly = true;
            this.uTxtGroupIncharge.Size = new System.Drawing.Size(250, 23);
            this.uTxtGroupIncharge.TabIndex = 2;
            // 
            // uTxtRequesterJustification
            // 
            this.uTxtRequesterJustification.Location = new System.Drawing.Point(18, 303);
            this.uTxtRequesterJustification.Multiline = true;
            this.uTxtRequesterJustification.Name = "uTxtRequesterJustification";
            this.uTxtRequesterJustification.Size = new System.Drawing.Size(520, 74);
            this.uTxtRequesterJustification.TabIndex = 10;
            // 
            // ultraLabel11
            // 
            this.ultraLabel11.AutoSize = true;
            this.ultraLabel11.Location = new System.Drawing.Point(11, 388);
            this.ultraLabel11.Name = "ultraLabel11";
            this.ultraLabel11.Size = new System.Drawing.Size(49, 16);
            this.ultraLabel11.TabIndex = 20;
            this.ultraLabel11.Text = "Send To";
            // 
            // ultraLabel9
            // 
            this.ultraLabel9.AutoSize = true;
            this.ultraLabel9.Location = new System.Drawing.Point(11, 281);
            this.ultraLabel9.Name = "ultraLabel9";
            this.ultraLabel9.Size = new System.Drawing.Size(69, 16);
            this.ultraLabel9.TabIndex = 20;
            this.ultraLabel9.Text = "Justification";
            // 
            // uTxtAddress
            // 
            this.uTxtAddress.Location = new System.Drawing.Point(288, 32);
            this.uTxtAddress.Multiline = true;
            this.uTxtAddress.Name = "uTxtAddress";
            this.uTxtAddress.ReadOnly = true;
            this.uTxtAddress.Size = new System.Drawing.Size(250, 73);
            this.uTxtAddress.TabIndex = 1;
            // 
            // ultraLabel2
            // 
            this.ultraLabel2.AutoSize = true;
            this.ultraLabel2.Location = new System.Drawing.Point(283, 10);
            this.ultraLabel2.Name = "ultraLabel2";
            this.ultraLabel2.Size = new System.Drawing.Size(48, 16);
            this.ultraLabel2.TabIndex = 20;
            this.ultraLabel2.Text = "Address";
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
            this.uTxtName.TabIndex = 0;
            // 
            // bgWorker
            // 
            this.bgWorker.DoWork += new System.ComponentModel.DoWorkEventHandler(this.bgWorker_DoWork);
            this.bgWorker.RunWorkerCompleted += new System.ComponentModel.RunWorkerCompletedEventHandler(this.bgWorker_RunWorkerCompleted);
            // 
            // CreditLimitRequestEditorForm
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(7F, 14F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(558, 489);
            this.Controls.Add(this.uPanelBody);
            this.Controls.Add(this.uPanelBottom);
            this.Name = "CreditLimitRequestEditorForm";
            this.Text = "Credit Limit Request";
            this.Load += new System.EventHandler(this.CreditLimitRequestEditorForm_Load);
            this.Controls.SetChildIndex(this.uPanelBottom, 0);
            this.Controls.SetChildIndex(this.uPanelBody, 0);
            this.uPanelBottom.ClientArea.ResumeLayout(false);
            this.uPanelBottom.ResumeLayout(false);
            this.uPanelBody.ClientArea.ResumeLayout(false);
            this.uPanelBody.ClientArea.PerformLayout();
            this.uPanelBody.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.uLvLedgers)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbVrifier)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptChangeRequired)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtProposedBusinessPlan)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtProposedCreditLimit)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtAmountOfChange)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtJunior)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtCurrentCreditLimit)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtSenior)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtGroupIncharge)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtRequesterJustification)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtAddress)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtName)).EndInit();
            this.ResumeLayout(false);

        }

        #endregion

        private Infragistics.Win.Misc.UltraPanel uPanelBottom;
        private Infragistics.Win.Misc.UltraButton uBtnSave;
        private Infragistics.Win.Misc.UltraButton uBtnClose;
        private Infragistics.Win.Misc.UltraPanel uPanelBody;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtAddress;
        private Infragistics.Win.Misc.UltraLabel ultraLabel2;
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
        private Infragistics.Win.UltraWinEditors.UltraComboEditor uCmbVrifier;
        private Infragistics.Win.Misc.UltraButton uBtnPrint;
        private Infragistics.Win.UltraActivityIndicator.UltraActivityIndicator uaiLoader;
        private System.ComponentModel.BackgroundWorker bgWorker;
        private Infragistics.Win.UltraWinListView.UltraListView uLvLedgers;
    }
}
