namespace CMS
{
    partial class CreditLimitHistoryViewForm
    {
        /// <summary>
        /// Required designer variable.
        /// </summary>
        private System.ComponentModel.IContainer components = null;
        private Infragistics.Win.Misc.UltraPanel uPanelBottom;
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
        private Infragistics.Win.Misc.UltraLabel ultraLabel11;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtVerifiedBy;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtVerifireJustification;
        private Infragistics.Win.Misc.UltraLabel ultraLabel12;
        private Infragistics.Win.Misc.UltraLabel ultraLabel10;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtRequestedBy;
        private Infragistics.Win.Misc.UltraLabel ultraLabel13;
        private Infragistics.Win.Misc.UltraLabel ultraLabel14;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtRequestedOn;
        private Infragistics.Win.Misc.UltraLabel ultraLabel15;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtVerifiedOn;
        private Infragistics.Win.Misc.UltraLabel ultraLabel16;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtStatus;
        private Infragistics.Win.Misc.UltraLabel ultraLabel17;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtApprovedLimit;
    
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
            Infragistics.Win.ValueListItem valueListItem1 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem2 = new Infragistics.Win.ValueListItem();
            this.uPanelBottom = new Infragistics.Win.Misc.UltraPanel();
            this.uBtnClose = new Infragistics.Win.Misc.UltraButton();
            this.uPanelBody = new Infragistics.Win.Misc.UltraPanel();
            this.ultraLabel16 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtStatus = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel15 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtVerifiedOn = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel14 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtRequestedOn = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel13 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel11 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtVerifiedBy = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uTxtVerifireJustification = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel12 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel10 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtRequestedBy = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uOptChangeRequired = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.ultraLabel5 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel8 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel7 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel6 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel4 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel3 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtProposedBusinessPlan = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel1 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtProposedCreditLimit = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uTxtAmountOfChange = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uTxtJunior = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uTxtSenior = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uTxtGroupIncharge = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uTxtRequesterJustification = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel9 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtAddress = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel2 = new Infragistics.Win.Misc.UltraLabel();
            this.ulblName = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtName = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ultraLabel17 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtApprovedLimit = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uPanelBottom.ClientArea.SuspendLayout();
            this.uPanelBottom.SuspendLayout();
            this.uPanelBody.ClientArea.SuspendLayout();
            this.uPanelBody.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtStatus)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtVerifiedOn)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtRequestedOn)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtVerifiedBy)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtVerifireJustification)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtRequestedBy)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptChangeRequired)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtProposedBusinessPlan)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtProposedCreditLimit)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtAmountOfChange)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtJunior)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtSenior)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtGroupIncharge)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtRequesterJustification)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtAddress)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtName)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtApprovedLimit)).BeginInit();
            this.SuspendLayout();
            // 
            // uPanelBottom
            // 
            // 
            // uPanelBottom.ClientArea
            // 
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnClose);
            this.uPanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.uPanelBottom.Location = new System.Drawing.Point(4, 401);
            this.uPanelBottom.Name = "uPanelBottom";
            this.uPanelBottom.Size = new System.Drawing.Size(952, 30);
            this.uPanelBottom.TabIndex = 1;
            // 
            // uBtnClose
            // 
            appearance1.Image = global::CMS.Properties.Resources.close;
            this.uBtnClose.Appearance = appearance1;
            this.uBtnClose.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnClose.Location = new System.Drawing.Point(877, 0);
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
            this.uPanelBody.ClientArea.Controls.Add(this.ultraLabel17);
            this.uPanelBody.ClientArea.Controls.Add(this.uTxtApprovedLimit);
            this.uPanelBody.ClientArea.Controls.Add(this.ultraLabel16);
            this.uPanelBody.ClientArea.Controls.Add(this.uTxtStatus);
            this.uPanelBody.ClientArea.Controls.Add(this.ultraLabel15);
            this.uPanelBody.ClientArea.Controls.Add(this.uTxtVerifiedOn);
            this.uPanelBody.ClientArea.Controls.Add(this.ultraLabel14);
            this.uPanelBody.ClientArea.Controls.Add(this.uTxtRequestedOn);
            this.uPanelBody.ClientArea.Controls.Add(this.ultraLabel13);
            this.uPanelBody.ClientArea.Controls.Add(this.ultraLabel11);
            this.uPanelBody.ClientArea.Controls.Add(this.uTxtVerifiedBy);
            this.uPanelBody.ClientArea.Controls.Add(this.uTxtVerifireJustification);
            this.uPanelBody.ClientArea.Controls.Add(this.ultraLabel12);
            this.uPanelBody.ClientArea.Controls.Add(this.ultraLabel10);
            this.uPanelBody.ClientArea.Controls.Add(this.uTxtRequestedBy);
            this.uPanelBody.ClientArea.Controls.Add(this.uOptChangeRequired);
            this.uPanelBody.ClientArea.Controls.Add(this.ultraLabel5);
            this.uPanelBody.ClientArea.Controls.Add(this.ultraLabel8);
            this.uPanelBody.ClientArea.Controls.Add(this.ultraLabel7);
            this.uPanelBody.ClientArea.Controls.Add(this.ultraLabel6);
            this.uPanelBody.ClientArea.Controls.Add(this.ultraLabel4);
            this.uPanelBody.ClientArea.Controls.Add(this.ultraLabel3);
            this.uPanelBody.ClientArea.Controls.Add(this.uTxtProposedBusinessPlan);
            this.uPanelBody.ClientArea.Controls.Add(this.ultraLabel1);
            this.uPanelBody.ClientArea.Controls.Add(this.uTxtProposedCreditLimit);
            this.uPanelBody.ClientArea.Controls.Add(this.uTxtAmountOfChange);
            this.uPanelBody.ClientArea.Controls.Add(this.uTxtJunior);
            this.uPanelBody.ClientArea.Controls.Add(this.uTxtSenior);
            this.uPanelBody.ClientArea.Controls.Add(this.uTxtGroupIncharge);
            this.uPanelBody.ClientArea.Controls.Add(this.uTxtRequesterJustification);
            this.uPanelBody.ClientArea.Controls.Add(this.ultraLabel9);
            this.uPanelBody.ClientArea.Controls.Add(this.uTxtAddress);
            this.uPanelBody.ClientArea.Controls.Add(this.ultraLabel2);
            this.uPanelBody.ClientArea.Controls.Add(this.ulblName);
            this.uPanelBody.ClientArea.Controls.Add(this.uTxtName);
            this.uPanelBody.Dock = System.Windows.Forms.DockStyle.Fill;
            this.uPanelBody.Location = new System.Drawing.Point(4, 26);
            this.uPanelBody.Name = "uPanelBody";
            this.uPanelBody.Size = new System.Drawing.Size(952, 375);
            this.uPanelBody.TabIndex = 0;
            // 
            // ultraLabel16
            // 
            this.ultraLabel16.AutoSize = true;
            this.ultraLabel16.Location = new System.Drawing.Point(18, 340);
            this.ultraLabel16.Name = "ultraLabel16";
            this.ultraLabel16.Size = new System.Drawing.Size(39, 16);
            this.ultraLabel16.TabIndex = 35;
            this.ultraLabel16.Text = "Status";
            // 
            // uTxtStatus
            // 
            this.uTxtStatus.Location = new System.Drawing.Point(63, 336);
            this.uTxtStatus.Name = "uTxtStatus";
            this.uTxtStatus.ReadOnly = true;
            this.uTxtStatus.Size = new System.Drawing.Size(203, 23);
            this.uTxtStatus.TabIndex = 34;
            // 
            // ultraLabel15
            // 
            this.ultraLabel15.AutoSize = true;
            this.ultraLabel15.Location = new System.Drawing.Point(768, 174);
            this.ultraLabel15.Name = "ultraLabel15";
            this.ultraLabel15.Size = new System.Drawing.Size(65, 16);
            this.ultraLabel15.TabIndex = 33;
            this.ultraLabel15.Text = "Verified On";
            // 
            // uTxtVerifiedOn
            // 
            this.uTxtVerifiedOn.Location = new System.Drawing.Point(773, 196);
            this.uTxtVerifiedOn.Name = "uTxtVerifiedOn";
            this.uTxtVerifiedOn.ReadOnly = true;
            this.uTxtVerifiedOn.Size = new System.Drawing.Size(160, 23);
            this.uTxtVerifiedOn.TabIndex = 32;
            // 
            // ultraLabel14
            // 
            this.ultraLabel14.AutoSize = true;
            this.ultraLabel14.Location = new System.Drawing.Point(283, 174);
            this.ultraLabel14.Name = "ultraLabel14";
            this.ultraLabel14.Size = new System.Drawing.Size(81, 16);
            this.ultraLabel14.TabIndex = 31;
            this.ultraLabel14.Text = "Requested On";
            // 
            // uTxtRequestedOn
            // 
            this.uTxtRequestedOn.Location = new System.Drawing.Point(288, 196);
            this.uTxtRequestedOn.Name = "uTxtRequestedOn";
            this.uTxtRequestedOn.ReadOnly = true;
            this.uTxtRequestedOn.Size = new System.Drawing.Size(160, 23);
            this.uTxtRequestedOn.TabIndex = 30;
            // 
            // ultraLabel13
            // 
            this.ultraLabel13.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid;
            this.ultraLabel13.Location = new System.Drawing.Point(13, 166);
            this.ultraLabel13.Name = "ultraLabel13";
            this.ultraLabel13.Size = new System.Drawing.Size(920, 1);
            this.ultraLabel13.TabIndex = 29;
            // 
            // ultraLabel11
            // 
            this.ultraLabel11.AutoSize = true;
            this.ultraLabel11.Location = new System.Drawing.Point(498, 174);
            this.ultraLabel11.Name = "ultraLabel11";
            this.ultraLabel11.Size = new System.Drawing.Size(63, 16);
            this.ultraLabel11.TabIndex = 28;
            this.ultraLabel11.Text = "Verified By";
            // 
            // uTxtVerifiedBy
            // 
            this.uTxtVerifiedBy.Location = new System.Drawing.Point(503, 196);
            this.uTxtVerifiedBy.Name = "uTxtVerifiedBy";
            this.uTxtVerifiedBy.ReadOnly = true;
            this.uTxtVerifiedBy.Size = new System.Drawing.Size(248, 23);
            this.uTxtVerifiedBy.TabIndex = 27;
            // 
            // uTxtVerifireJustification
            // 
            this.uTxtVerifireJustification.Location = new System.Drawing.Point(503, 256);
            this.uTxtVerifireJustification.Multiline = true;
            this.uTxtVerifireJustification.Name = "uTxtVerifireJustification";
            this.uTxtVerifireJustification.ReadOnly = true;
            this.uTxtVerifireJustification.Size = new System.Drawing.Size(430, 74);
            this.uTxtVerifireJustification.TabIndex = 25;
            // 
            // ultraLabel12
            // 
            this.ultraLabel12.AutoSize = true;
            this.ultraLabel12.Location = new System.Drawing.Point(496, 234);
            this.ultraLabel12.Name = "ultraLabel12";
            this.ultraLabel12.Size = new System.Drawing.Size(111, 16);
            this.ultraLabel12.TabIndex = 26;
            this.ultraLabel12.Text = "Verifier Justification";
            // 
            // ultraLabel10
            // 
            this.ultraLabel10.AutoSize = true;
            this.ultraLabel10.Location = new System.Drawing.Point(13, 174);
            this.ultraLabel10.Name = "ultraLabel10";
            this.ultraLabel10.Size = new System.Drawing.Size(79, 16);
            this.ultraLabel10.TabIndex = 24;
            this.ultraLabel10.Text = "Requested By";
            // 
            // uTxtRequestedBy
            // 
            this.uTxtRequestedBy.Location = new System.Drawing.Point(18, 196);
            this.uTxtRequestedBy.Name = "uTxtRequestedBy";
            this.uTxtRequestedBy.ReadOnly = true;
            this.uTxtRequestedBy.Size = new System.Drawing.Size(248, 23);
            this.uTxtRequestedBy.TabIndex = 23;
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
            this.uOptChangeRequired.Location = new System.Drawing.Point(676, 8);
            this.uOptChangeRequired.Name = "uOptChangeRequired";
            this.uOptChangeRequired.Size = new System.Drawing.Size(138, 20);
            this.uOptChangeRequired.TabIndex = 6;
            this.uOptChangeRequired.Text = "Increse";
            // 
            // ultraLabel5
            // 
            this.ultraLabel5.AutoSize = true;
            this.ultraLabel5.Location = new System.Drawing.Point(559, 10);
            this.ultraLabel5.Name = "ultraLabel5";
            this.ultraLabel5.Size = new System.Drawing.Size(98, 16);
            this.ultraLabel5.TabIndex = 22;
            this.ultraLabel5.Text = "Change Required";
            // 
            // ultraLabel8
            // 
            this.ultraLabel8.AutoSize = true;
            this.ultraLabel8.Location = new System.Drawing.Point(559, 112);
            this.ultraLabel8.Name = "ultraLabel8";
            this.ultraLabel8.Size = new System.Drawing.Size(273, 16);
            this.ultraLabel8.TabIndex = 22;
            this.ultraLabel8.Text = "Proposed Business Plan For The Year (If Increse)";
            // 
            // ultraLabel7
            // 
            this.ultraLabel7.AutoSize = true;
            this.ultraLabel7.Location = new System.Drawing.Point(559, 78);
            this.ultraLabel7.Name = "ultraLabel7";
            this.ultraLabel7.Size = new System.Drawing.Size(121, 16);
            this.ultraLabel7.TabIndex = 22;
            this.ultraLabel7.Text = "Proposed Credit Limit";
            // 
            // ultraLabel6
            // 
            this.ultraLabel6.AutoSize = true;
            this.ultraLabel6.Location = new System.Drawing.Point(559, 41);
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
            this.uTxtProposedBusinessPlan.Location = new System.Drawing.Point(695, 133);
            this.uTxtProposedBusinessPlan.Name = "uTxtProposedBusinessPlan";
            this.uTxtProposedBusinessPlan.ReadOnly = true;
            this.uTxtProposedBusinessPlan.Size = new System.Drawing.Size(238, 23);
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
            this.uTxtProposedCreditLimit.Location = new System.Drawing.Point(695, 74);
            this.uTxtProposedCreditLimit.Name = "uTxtProposedCreditLimit";
            this.uTxtProposedCreditLimit.ReadOnly = true;
            this.uTxtProposedCreditLimit.Size = new System.Drawing.Size(238, 23);
            this.uTxtProposedCreditLimit.TabIndex = 9;
            // 
            // uTxtAmountOfChange
            // 
            this.uTxtAmountOfChange.Location = new System.Drawing.Point(695, 37);
            this.uTxtAmountOfChange.Name = "uTxtAmountOfChange";
            this.uTxtAmountOfChange.ReadOnly = true;
            this.uTxtAmountOfChange.Size = new System.Drawing.Size(238, 23);
            this.uTxtAmountOfChange.TabIndex = 8;
            // 
            // uTxtJunior
            // 
            this.uTxtJunior.Location = new System.Drawing.Point(288, 133);
            this.uTxtJunior.Name = "uTxtJunior";
            this.uTxtJunior.ReadOnly = true;
            this.uTxtJunior.Size = new System.Drawing.Size(250, 23);
            this.uTxtJunior.TabIndex = 4;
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
            this.uTxtRequesterJustification.Location = new System.Drawing.Point(18, 256);
            this.uTxtRequesterJustification.Multiline = true;
            this.uTxtRequesterJustification.Name = "uTxtRequesterJustification";
            this.uTxtRequesterJustification.ReadOnly = true;
            this.uTxtRequesterJustification.Size = new System.Drawing.Size(430, 74);
            this.uTxtRequesterJustification.TabIndex = 10;
            // 
            // ultraLabel9
            // 
            this.ultraLabel9.AutoSize = true;
            this.ultraLabel9.Location = new System.Drawing.Point(11, 234);
            this.ultraLabel9.Name = "ultraLabel9";
            this.ultraLabel9.Size = new System.Drawing.Size(127, 16);
            this.ultraLabel9.TabIndex = 20;
            this.ultraLabel9.Text = "Requester Justification";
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
            // ultraLabel17
            // 
            this.ultraLabel17.AutoSize = true;
            this.ultraLabel17.Location = new System.Drawing.Point(503, 340);
            this.ultraLabel17.Name = "ultraLabel17";
            this.ultraLabel17.Size = new System.Drawing.Size(115, 16);
            this.ultraLabel17.TabIndex = 37;
            this.ultraLabel17.Text = "Approved Creditlimit";
            // 
            // uTxtApprovedLimit
            // 
            this.uTxtApprovedLimit.Location = new System.Drawing.Point(624, 336);
            this.uTxtApprovedLimit.Name = "uTxtApprovedLimit";
            this.uTxtApprovedLimit.ReadOnly = true;
            this.uTxtApprovedLimit.Size = new System.Drawing.Size(127, 23);
            this.uTxtApprovedLimit.TabIndex = 36;
            // 
            // CreditLimitHistoryViewForm
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(7F, 14F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(960, 435);
            this.Controls.Add(this.uPanelBody);
            this.Controls.Add(this.uPanelBottom);
            this.Name = "CreditLimitHistoryViewForm";
            this.Text = "Credit Limit History";
            this.Load += new System.EventHandler(this.CreditLimitHistoryViewForm_Load);
            this.Controls.SetChildIndex(this.uPanelBottom, 0);
            this.Controls.SetChildIndex(this.uPanelBody, 0);
            this.uPanelBottom.ClientArea.ResumeLayout(false);
            this.uPanelBottom.ResumeLayout(false);
            this.uPanelBody.ClientArea.ResumeLayout(false);
            this.uPanelBody.ClientArea.PerformLayout();
            this.uPanelBody.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.uTxtStatus)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtVerifiedOn)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtRequestedOn)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtVerifiedBy)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtVerifireJustification)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtRequestedBy)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uOptChangeRequired)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtProposedBusinessPlan)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtProposedCreditLimit)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtAmountOfChange)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtJunior)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtSenior)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtGroupIncharge)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtRequesterJustification)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtAddress)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtName)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtApprovedLimit)).EndInit();
            this.ResumeLayout(false);

        }
        #endregion
    }
}
