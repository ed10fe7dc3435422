namespace CMS
{
    partial class CreditLimitHistoryForm
    {
        /// <summary>
        /// Required designer variable.
        /// </summary>
        private System.ComponentModel.IContainer components = null;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptFilter;
        private Infragistics.Win.Misc.UltraGroupBox ugFilterOption;
        private Infragistics.Win.Misc.UltraPanel uPanelState;
        private Infragistics.Win.Misc.UltraLabel ultraLabel1;
        private Infragistics.Win.UltraWinEditors.UltraComboEditor uCmbState;
        private Infragistics.Win.Misc.UltraPanel uPanelExecutive;
        private Infragistics.Win.Misc.UltraLabel ultraLabel3;
        private Infragistics.Win.Misc.UltraLabel ultraLabel2;
        private Infragistics.Win.UltraWinEditors.UltraComboEditor uCmbExecutives;
        private Infragistics.Win.UltraWinEditors.UltraComboEditor uCmbExecutiveLevel;
        private Infragistics.Win.Misc.UltraPanel uPanelBottom;
        private Infragistics.Win.Misc.UltraButton uBtnPreview;
        private Infragistics.Win.Misc.UltraButton uBtnClose;
        private Infragistics.Win.Misc.UltraPanel uPanelBody;
        private Infragistics.Win.UltraWinGrid.UltraGrid ugDistributors;
        private System.ComponentModel.BackgroundWorker bgWorker;
        private Infragistics.Win.Misc.UltraLabel lblLoaderMsg;
        private System.Windows.Forms.PictureBox pictureBoxLoader;
        private Infragistics.Win.Misc.UltraPanel uPanelDistributors;
        private Infragistics.Win.UltraWinEditors.UltraCheckEditor uChkDistributors;
        private Infragistics.Win.Misc.UltraLabel ultraLabel5;
        private Infragistics.Win.Misc.UltraLabel ultraLabel4;
        private Infragistics.Win.UltraWinSchedule.UltraCalendarCombo uTxtEndDate;
        private Infragistics.Win.UltraWinSchedule.UltraCalendarCombo uTxtStartDate;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtCustomerSearch;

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
            Infragistics.Win.ValueListItem valueListItem1 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem2 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance27 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance28 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton dateButton3 = new Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton();
            Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton dateButton4 = new Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand1 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn2 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ID");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn3 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Name");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn4 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Check", 0);
            Infragistics.Win.Appearance appearance26 = new Infragistics.Win.Appearance();
            this.uOptFilter = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
            this.ugFilterOption = new Infragistics.Win.Misc.UltraGroupBox();
            this.uPanelState = new Infragistics.Win.Misc.UltraPanel();
            this.ultraLabel1 = new Infragistics.Win.Misc.UltraLabel();
            this.uCmbState = new Infragistics.Win.UltraWinEditors.UltraComboEditor();
            this.uPanelExecutive = new Infragistics.Win.Misc.UltraPanel();
            this.ultraLabel3 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel2 = new Infragistics.Win.Misc.UltraLabel();
            this.uCmbExecutives = new Infragistics.Win.UltraWinEditors.UltraComboEditor();
            this.uCmbExecutiveLevel = new Infragistics.Win.UltraWinEditors.UltraComboEditor();
            this.uPanelBottom = new Infragistics.Win.Misc.UltraPanel();
            this.lblLoaderMsg = new Infragistics.Win.Misc.UltraLabel();
            this.pictureBoxLoader = new System.Windows.Forms.PictureBox();
            this.uBtnPreview = new Infragistics.Win.Misc.UltraButton();
            this.uBtnClose = new Infragistics.Win.Misc.UltraButton();
            this.uPanelBody = new Infragistics.Win.Misc.UltraPanel();
            this.ultraLabel5 = new Infragistics.Win.Misc.UltraLabel();
            this.ultraLabel4 = new Infragistics.Win.Misc.UltraLabel();
            this.uTxtEndDate = new Infragistics.Win.UltraWinSchedule.UltraCalendarCombo();
            this.uTxtStartDate = new Infragistics.Win.UltraWinSchedule.UltraCalendarCombo();
            this.uPanelDistributors = new Infragistics.Win.Misc.UltraPanel();
            this.ugDistributors = new Infragistics.Win.UltraWinGrid.UltraGrid();
            this.uTxtCustomerSearch = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uChkDistributors = new Infragistics.Win.UltraWinEditors.UltraCheckEditor();
            this.bgWorker = new System.ComponentModel.BackgroundWorker();
            ((System.ComponentModel.ISupportInitialize)(this.uOptFilter)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ugFilterOption)).BeginInit();
            this.ugFilterOption.SuspendLayout();
            this.uPanelState.ClientArea.SuspendLayout();
            this.uPanelState.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbState)).BeginInit();
            this.uPanelExecutive.ClientArea.SuspendLayout();
            this.uPanelExecutive.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbExecutives)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbExecutiveLevel)).BeginInit();
            this.uPanelBottom.ClientArea.SuspendLayout();
            this.uPanelBottom.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.pictureBoxLoader)).BeginInit();
            this.uPanelBody.ClientArea.SuspendLayout();
            this.uPanelBody.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtEndDate)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtStartDate)).BeginInit();
            this.uPanelDistributors.ClientArea.SuspendLayout();
            this.uPanelDistributors.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ugDistributors)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtCustomerSearch)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uChkDistributors)).BeginInit();
            this.SuspendLayout();
            // 
            // uOptFilter
            // 
            this.uOptFilter.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            valueListItem1.DataValue = "State Wise";
            valueListItem1.DisplayText = "State Wise";
            valueListItem2.DataValue = "Executive Wise";
            valueListItem2.DisplayText = "Executive Wise";
            this.uOptFilter.Items.Add(valueListItem1);
            this.uOptFilter.Items.Add(valueListItem2);
            this.uOptFilter.ItemSpacingHorizontal = 10;
            this.uOptFilter.Location = new System.Drawing.Point(6, 21);
            this.uOptFilter.Name = "uOptFilter";
            this.uOptFilter.Size = new System.Drawing.Size(195, 20);
            this.uOptFilter.TabIndex = 4;
            this.uOptFilter.ValueChanged += new System.EventHandler(this.uOptFilter_ValueChanged);
            // 
            // ugFilterOption
            // 
            this.ugFilterOption.Controls.Add(this.uOptFilter);
            this.ugFilterOption.Location = new System.Drawing.Point(13, 78);
            this.ugFilterOption.Name = "ugFilterOption";
            this.ugFilterOption.Size = new System.Drawing.Size(205, 48);
            this.ugFilterOption.TabIndex = 5;
            this.ugFilterOption.Text = "Filter Option";
            // 
            // uPanelState
            // 
            // 
            // uPanelState.ClientArea
            // 
            this.uPanelState.ClientArea.Controls.Add(this.ultraLabel1);
            this.uPanelState.ClientArea.Controls.Add(this.uCmbState);
            this.uPanelState.Location = new System.Drawing.Point(13, 139);
            this.uPanelState.Name = "uPanelState";
            this.uPanelState.Size = new System.Drawing.Size(272, 61);
            this.uPanelState.TabIndex = 6;
            // 
            // ultraLabel1
            // 
            this.ultraLabel1.AutoSize = true;
            this.ultraLabel1.Location = new System.Drawing.Point(7, 6);
            this.ultraLabel1.Name = "ultraLabel1";
            this.ultraLabel1.Size = new System.Drawing.Size(33, 16);
            this.ultraLabel1.TabIndex = 34;
            this.ultraLabel1.Text = "State";
            // 
            // uCmbState
            // 
            this.uCmbState.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown;
            this.uCmbState.Location = new System.Drawing.Point(7, 28);
            this.uCmbState.Name = "uCmbState";
            this.uCmbState.Size = new System.Drawing.Size(160, 23);
            this.uCmbState.TabIndex = 33;
            this.uCmbState.ValueChanged += new System.EventHandler(this.uCmbState_ValueChanged);
            // 
            // uPanelExecutive
            // 
            // 
            // uPanelExecutive.ClientArea
            // 
            this.uPanelExecutive.ClientArea.Controls.Add(this.ultraLabel3);
            this.uPanelExecutive.ClientArea.Controls.Add(this.ultraLabel2);
            this.uPanelExecutive.ClientArea.Controls.Add(this.uCmbExecutives);
            this.uPanelExecutive.ClientArea.Controls.Add(this.uCmbExecutiveLevel);
            this.uPanelExecutive.Location = new System.Drawing.Point(13, 139);
            this.uPanelExecutive.Name = "uPanelExecutive";
            this.uPanelExecutive.Size = new System.Drawing.Size(321, 64);
            this.uPanelExecutive.TabIndex = 7;
            // 
            // ultraLabel3
            // 
            this.ultraLabel3.AutoSize = true;
            this.ultraLabel3.Location = new System.Drawing.Point(7, 39);
            this.ultraLabel3.Name = "ultraLabel3";
            this.ultraLabel3.Size = new System.Drawing.Size(56, 16);
            this.ultraLabel3.TabIndex = 34;
            this.ultraLabel3.Text = "Executive";
            // 
            // ultraLabel2
            // 
            this.ultraLabel2.AutoSize = true;
            this.ultraLabel2.Location = new System.Drawing.Point(7, 10);
            this.ultraLabel2.Name = "ultraLabel2";
            this.ultraLabel2.Size = new System.Drawing.Size(88, 16);
            this.ultraLabel2.TabIndex = 34;
            this.ultraLabel2.Text = "Executive Level";
            // 
            // uCmbExecutives
            // 
            this.uCmbExecutives.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown;
            this.uCmbExecutives.Location = new System.Drawing.Point(112, 35);
            this.uCmbExecutives.Name = "uCmbExecutives";
            this.uCmbExecutives.Size = new System.Drawing.Size(160, 23);
            this.uCmbExecutives.TabIndex = 33;
            this.uCmbExecutives.ValueChanged += new System.EventHandler(this.uCmbExecutives_ValueChanged);
            // 
            // uCmbExecutiveLevel
            // 
            this.uCmbExecutiveLevel.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown;
            this.uCmbExecutiveLevel.Location = new System.Drawing.Point(112, 6);
            this.uCmbExecutiveLevel.Name = "uCmbExecutiveLevel";
            this.uCmbExecutiveLevel.Size = new System.Drawing.Size(160, 23);
            this.uCmbExecutiveLevel.TabIndex = 33;
            this.uCmbExecutiveLevel.ValueChanged += new System.EventHandler(this.uCmbExecutiveLevel_ValueChanged);
            // 
            // uPanelBottom
            // 
            // 
            // uPanelBottom.ClientArea
            // 
            this.uPanelBottom.ClientArea.Controls.Add(this.lblLoaderMsg);
            this.uPanelBottom.ClientArea.Controls.Add(this.pictureBoxLoader);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnPreview);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnClose);
            this.uPanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.uPanelBottom.Location = new System.Drawing.Point(4, 304);
            this.uPanelBottom.Name = "uPanelBottom";
            this.uPanelBottom.Size = new System.Drawing.Size(698, 30);
            this.uPanelBottom.TabIndex = 9;
            // 
            // lblLoaderMsg
            // 
            this.lblLoaderMsg.AutoSize = true;
            this.lblLoaderMsg.Font = new System.Drawing.Font("Tahoma", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0);
            this.lblLoaderMsg.Location = new System.Drawing.Point(110, 6);
            this.lblLoaderMsg.Name = "lblLoaderMsg";
            this.lblLoaderMsg.Size = new System.Drawing.Size(219, 18);
            this.lblLoaderMsg.TabIndex = 42;
            this.lblLoaderMsg.Text = "Please wait, while processing ...";
            this.lblLoaderMsg.Visible = false;
            // 
            // pictureBoxLoader
            // 
            this.pictureBoxLoader.Dock = System.Windows.Forms.DockStyle.Left;
            this.pictureBoxLoader.Image = global::CMS.Properties.Resources.loader;
            this.pictureBoxLoader.Location = new System.Drawing.Point(0, 0);
            this.pictureBoxLoader.Name = "pictureBoxLoader";
            this.pictureBoxLoader.Size = new System.Drawing.Size(106, 30);
            this.pictureBoxLoader.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom;
            this.pictureBoxLoader.TabIndex = 43;
            this.pictureBoxLoader.TabStop = false;
            this.pictureBoxLoader.Visible = false;
            // 
            // uBtnPreview
            // 
            appearance27.Image = global::CMS.Properties.Resources.Preview;
            this.uBtnPreview.Appearance = appearance27;
            this.uBtnPreview.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnPreview.Location = new System.Drawing.Point(533, 0);
            this.uBtnPreview.Name = "uBtnPreview";
            this.uBtnPreview.Size = new System.Drawing.Size(90, 30);
            this.uBtnPreview.TabIndex = 0;
            this.uBtnPreview.Text = "Preview";
            this.uBtnPreview.Click += new System.EventHandler(this.uBtnPreview_Click);
            // 
            // uBtnClose
            // 
            appearance28.Image = global::CMS.Properties.Resources.close;
            this.uBtnClose.Appearance = appearance28;
            this.uBtnClose.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnClose.Location = new System.Drawing.Point(623, 0);
            this.uBtnClose.Name = "uBtnClose";
            this.uBtnClose.Size = new System.Drawing.Size(75, 30);
            this.uBtnClose.TabIndex = 1;
            this.uBtnClose.Text = "Close";
            // 
            // uPanelBody
            // 
            // 
            // uPanelBody.ClientArea
            // 
            this.uPanelBody.ClientArea.Controls.Add(this.ultraLabel5);
            this.uPanelBody.ClientArea.Controls.Add(this.ultraLabel4);
            this.uPanelBody.ClientArea.Controls.Add(this.uTxtEndDate);
            this.uPanelBody.ClientArea.Controls.Add(this.uTxtStartDate);
            this.uPanelBody.ClientArea.Controls.Add(this.uPanelDistributors);
            this.uPanelBody.ClientArea.Controls.Add(this.uPanelState);
            this.uPanelBody.ClientArea.Controls.Add(this.ugFilterOption);
            this.uPanelBody.ClientArea.Controls.Add(this.uPanelExecutive);
            this.uPanelBody.Dock = System.Windows.Forms.DockStyle.Fill;
            this.uPanelBody.Location = new System.Drawing.Point(4, 26);
            this.uPanelBody.Name = "uPanelBody";
            this.uPanelBody.Size = new System.Drawing.Size(698, 278);
            this.uPanelBody.TabIndex = 10;
            // 
            // ultraLabel5
            // 
            this.ultraLabel5.AutoSize = true;
            this.ultraLabel5.Location = new System.Drawing.Point(140, 44);
            this.ultraLabel5.Name = "ultraLabel5";
            this.ultraLabel5.Size = new System.Drawing.Size(9, 16);
            this.ultraLabel5.TabIndex = 34;
            this.ultraLabel5.Text = "-";
            // 
            // ultraLabel4
            // 
            this.ultraLabel4.AutoSize = true;
            this.ultraLabel4.Location = new System.Drawing.Point(13, 19);
            this.ultraLabel4.Name = "ultraLabel4";
            this.ultraLabel4.Size = new System.Drawing.Size(68, 16);
            this.ultraLabel4.TabIndex = 36;
            this.ultraLabel4.Text = "Date Range";
            // 
            // uTxtEndDate
            // 
            this.uTxtEndDate.DateButtons.Add(dateButton3);
            this.uTxtEndDate.Format = "dd/MM/yyyy";
            this.uTxtEndDate.Location = new System.Drawing.Point(157, 41);
            this.uTxtEndDate.Name = "uTxtEndDate";
            this.uTxtEndDate.NonAutoSizeHeight = 21;
            this.uTxtEndDate.Size = new System.Drawing.Size(121, 21);
            this.uTxtEndDate.TabIndex = 35;
            // 
            // uTxtStartDate
            // 
            this.uTxtStartDate.DateButtons.Add(dateButton4);
            this.uTxtStartDate.Format = "dd/MM/yyyy";
            this.uTxtStartDate.Location = new System.Drawing.Point(13, 41);
            this.uTxtStartDate.Name = "uTxtStartDate";
            this.uTxtStartDate.NonAutoSizeHeight = 21;
            this.uTxtStartDate.Size = new System.Drawing.Size(121, 21);
            this.uTxtStartDate.TabIndex = 35;
            // 
            // uPanelDistributors
            // 
            // 
            // uPanelDistributors.ClientArea
            // 
            this.uPanelDistributors.ClientArea.Controls.Add(this.ugDistributors);
            this.uPanelDistributors.ClientArea.Controls.Add(this.uTxtCustomerSearch);
            this.uPanelDistributors.ClientArea.Controls.Add(this.uChkDistributors);
            this.uPanelDistributors.Location = new System.Drawing.Point(352, 15);
            this.uPanelDistributors.Name = "uPanelDistributors";
            this.uPanelDistributors.Size = new System.Drawing.Size(331, 250);
            this.uPanelDistributors.TabIndex = 9;
            // 
            // ugDistributors
            // 
            this.ugDistributors.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns;
            ultraGridColumn2.Header.VisiblePosition = 0;
            ultraGridColumn2.Hidden = true;
            ultraGridColumn3.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.True;
            ultraGridColumn3.Header.Caption = "Customers";
            ultraGridColumn3.Header.VisiblePosition = 2;
            ultraGridColumn3.Width = 300;
            ultraGridColumn4.DataType = typeof(bool);
            ultraGridColumn4.Header.Caption = "";
            ultraGridColumn4.Header.VisiblePosition = 1;
            ultraGridColumn4.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox;
            ultraGridColumn4.Width = 29;
            ultraGridBand1.Columns.AddRange(new object[] {
            ultraGridColumn2,
            ultraGridColumn3,
            ultraGridColumn4});
            this.ugDistributors.DisplayLayout.BandsSerializer.Add(ultraGridBand1);
            appearance26.BackColor = System.Drawing.Color.Transparent;
            appearance26.BackColor2 = System.Drawing.Color.Transparent;
            this.ugDistributors.DisplayLayout.GroupByBox.Appearance = appearance26;
            this.ugDistributors.DisplayLayout.GroupByBox.Hidden = true;
            this.ugDistributors.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No;
            this.ugDistributors.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False;
            this.ugDistributors.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False;
            this.ugDistributors.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            this.ugDistributors.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            this.ugDistributors.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
            this.ugDistributors.Dock = System.Windows.Forms.DockStyle.Fill;
            this.ugDistributors.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            this.ugDistributors.Location = new System.Drawing.Point(0, 43);
            this.ugDistributors.Name = "ugDistributors";
            this.ugDistributors.Size = new System.Drawing.Size(331, 207);
            this.ugDistributors.TabIndex = 8;
            this.ugDistributors.ClickCell += new Infragistics.Win.UltraWinGrid.ClickCellEventHandler(this.ugDistributors_ClickCell);
            // 
            // uTxtCustomerSearch
            // 
            this.uTxtCustomerSearch.Dock = System.Windows.Forms.DockStyle.Top;
            this.uTxtCustomerSearch.Location = new System.Drawing.Point(0, 20);
            this.uTxtCustomerSearch.Name = "uTxtCustomerSearch";
            this.uTxtCustomerSearch.NullText = "Search ...";
            this.uTxtCustomerSearch.Size = new System.Drawing.Size(331, 23);
            this.uTxtCustomerSearch.TabIndex = 9;
            this.uTxtCustomerSearch.TextChanged += new System.EventHandler(this.uTxtCustomerSearch_TextChanged);
            // 
            // uChkDistributors
            // 
            this.uChkDistributors.Dock = System.Windows.Forms.DockStyle.Top;
            this.uChkDistributors.Location = new System.Drawing.Point(0, 0);
            this.uChkDistributors.Name = "uChkDistributors";
            this.uChkDistributors.Size = new System.Drawing.Size(331, 20);
            this.uChkDistributors.TabIndex = 0;
            this.uChkDistributors.Text = "Check All";
            this.uChkDistributors.CheckStateChanged += new System.EventHandler(this.uChkDistributors_CheckStateChanged);
            // 
            // bgWorker
            // 
            this.bgWorker.DoWork += new System.ComponentModel.DoWorkEventHandler(this.bgWorker_DoWork);
            this.bgWorker.RunWorkerCompleted += new System.ComponentModel.RunWorkerCompletedEventHandler(this.bgWorker_RunWorkerCompleted);
            // 
            // CreditLimitHistoryForm
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(7F, 14F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(706, 338);
            this.Controls.Add(this.uPanelBody);
            this.Controls.Add(this.uPanelBottom);
            this.Name = "CreditLimitHistoryForm";
            this.Text = "Creditlimit History";
            this.Load += new System.EventHandler(this.CreditLimitHistoryForm_Load);
            this.Controls.SetChildIndex(this.uPanelBottom, 0);
            this.Controls.SetChildIndex(this.uPanelBody, 0);
            ((System.ComponentModel.ISupportInitialize)(this.uOptFilter)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ugFilterOption)).EndInit();
            this.ugFilterOption.ResumeLayout(false);
            this.uPanelState.ClientArea.ResumeLayout(false);
            this.uPanelState.ClientArea.PerformLayout();
            this.uPanelState.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.uCmbState)).EndInit();
            this.uPanelExecutive.ClientArea.ResumeLayout(false);
            this.uPanelExecutive.ClientArea.PerformLayout();
            this.uPanelExecutive.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.uCmbExecutives)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbExecutiveLevel)).EndInit();
            this.uPanelBottom.ClientArea.ResumeLayout(false);
            this.uPanelBottom.ClientArea.PerformLayout();
            this.uPanelBottom.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.pictureBoxLoader)).EndInit();
            this.uPanelBody.ClientArea.ResumeLayout(false);
            this.uPanelBody.ClientArea.PerformLayout();
            this.uPanelBody.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.uTxtEndDate)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtStartDate)).EndInit();
            this.uPanelDistributors.ClientArea.ResumeLayout(false);
            this.uPanelDistributors.ClientArea.PerformLayout();
            this.uPanelDistributors.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ugDistributors)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtCustomerSearch)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uChkDistributors)).EndInit();
            this.ResumeLayout(false);

        }

        #endregion
    }
}
