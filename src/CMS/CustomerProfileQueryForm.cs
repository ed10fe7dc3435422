/*
 * Builds a customer profile report from two checkbox grids: the customers to include and the
 * profile fields to show. The filter option picks one of two ways to fill the customer grid, by
 * state or by executive level and executive, and each change rebinds that grid and re-checks all
 * its rows. Preview reads both grids on the UI thread and hands a snapshot to a BackgroundWorker,
 * which fetches the report rows. The completion handler restores the buttons and opens the RDLC
 * preview. Loading states, executives and distributors into the controls is done by helpers
 * inherited from BaseForm.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using Infragistics.Win.UltraWinEditors;
using Infragistics.Win.UltraWinGrid;
using SELRADEX.ServerData;
using SELRADEX.Services;
using System.Collections;
using Microsoft.Reporting.WinForms;

namespace CMS
{
    public class CustomerProfileQueryForm : BaseForm
    {
        public CustomerProfileQueryForm()
        {
            InitializeComponent();
        }

        private void CustomerProfileQueryForm_Load(object sender, EventArgs e)
        {
            var states = StateService.GetAllActive();
            // The placeholder with ID 0 takes index 0, which BindDistributorsByState reads as "no
            // state chosen" and turns into a null state filter.
            states.Insert(0, new selradex_state_master { ID = 0, Name = "--Please Select--" });

            uCmbState.DataSource = states;
            uCmbState.DisplayMember = "Name";
            uCmbState.ValueMember = "ID";
            uCmbState.DataBind();
            uCmbState.SelectedIndex = 0;

            LoadExecutiveLevel(uCmbExecutiveLevel);
            // Checking the first option, "State Wise", raises uOptFilter_ValueChanged, which shows
            // the state panel and does the first distributor bind.
            uOptFilter.CheckedIndex = 0;

            // Each Key becomes the suffix of a report parameter in GetReportObjects, so entry 7 is
            // sent as rptParam7; keys must stay unique and match the report's parameter names.
            IDictionary<Int32, string> dict = new Dictionary<Int32, string>()
            {
                {1, "Party Name"},
                {2, "Customer Unique No."},
                {3, "Name of the Organization"},
                {4, "Full Postal Address for correspondence"},
                {5, "Nature of the Entity"},
                {6, "Name of Representative (Only Name)"},
                {7, "Mobile No."},
                {8, "WhatsApp Mobile No."},
                {9, "Email ID"},
                {10, "Income Tax Permanent Account No"},
                {11, "Is the applicant registered under GST"},
                {12, "GST No."},
                {13, "Pesticide License No"},
                {14, "Valid Up to"},
                {15, "Authorized Person Name"},
                {16, "Gender"},
                {17, "Relationship with applicant"},
                {18, "Are you a Distributor of any other company dealing in Pesticide"},
                {19, "Are you a Distributor of any other company dealing in Micronutrient"},
                {20, "Are you involved in any other businesses related to agriculture"},
                {21, "Are you involved in any other businesses NOT related to agriculture"},
                {22, "For which area do you seek our Distributorship (Area of Operation)"},
                {23, "Name of the Bank"},
                {24, "Name & address of Branch"},
                {25, "IFSC Code of Branch"},
                {26, "Account No"},
                {27, "Does the applicant have CC/OD facility from any bank"},
                {28, "Security Deposit"},
                {29, "Is the Ofﬁce/ Shop used by the Distributor, owned by the Distributor"}
            };

            this.ugColumns.DataSource = dict.ToList();
            this.ugColumns.DataBind();

            // Runs after both grids are bound, so the CheckStateChanged handlers tick every row of
            // each grid.
            uChkDistributors.CheckState = CheckState.Checked;
            uChkColumns.CheckState = CheckState.Checked;
        }

        private void uOptFilter_ValueChanged(object sender, EventArgs e)
        {
            // Both panels share the same location, so both are hidden first and only the one for
            // the chosen filter is shown again.
            uPanelExecutive.Visible = uPanelState.Visible = false;
            switch (Convert.ToString(uOptFilter.Value))
            {
                case "State Wise":
                    uPanelState.Visible = true;
                    uCmbState.SelectedIndex = 0;
                    BindDistributorsByState();
                    break;
                case "Executive Wise":
                    uPanelExecutive.Visible = true;
                    uCmbExecutiveLevel.SelectedIndex = 0;
                    uCmbExecutives.SelectedIndex = 0;
                    BindDistributorsByExecutive();
                    break;
                default:
                    break;
            }
        }

        private void uCmbExecutiveLevel_ValueChanged(object sender, EventArgs e)
        {
            // The level combo's Value is cast straight to int, so its list must use integer
            // values; the executives list is reloaded for that level before its first entry is
            // selected.
            int levelId = (int)uCmbExecutiveLevel.Value;
            this.LoadExecutives(levelId, uCmbExecutives);
            uCmbExecutives.SelectedIndex = 0;
        }

        private void uCmbExecutives_ValueChanged(object sender, EventArgs e)
        {
            this.BindDistributorsByExecutive();
        }

        private void uCmbState_ValueChanged(object sender, EventArgs e)
        {
            this.BindDistributorsByState();
        }

        private void BindDistributorsByState()
        {
            // Index 0 is the placeholder and -1 means nothing is selected; both give a null state,
            // passed on as no state filter.
            long? stateId = uCmbState.SelectedIndex <= 0 ? null : (long?)uCmbState.Value;
            // The uncheck and recheck around the load make CheckStateChanged fire even when the
            // box was already checked, so newly loaded rows start checked.
            uChkDistributors.CheckState = CheckState.Unchecked;
            LoadDistributorsByState(stateId, ugDistributors);
            uChkDistributors.CheckState = CheckState.Checked;
        }

        private void BindDistributorsByExecutive()
        {
            uChkDistributors.CheckState = CheckState.Unchecked;
            // Both combo values are cast directly, so each combo must have a selected item holding
            // an int and a long respectively.
            LoadDistributorsByExecutives((int)uCmbExecutiveLevel.Value, (long)uCmbExecutives.Value, ugDistributors);
            uChkDistributors.CheckState = CheckState.Checked;
        }

        private void uChkDistributors_CheckStateChanged(object sender, EventArgs e)
        {
            foreach (var row in this.ugDistributors.Rows)
            {
                // Writes the header box's check state into every row's Check cell; on an empty
                // grid the loop does nothing.
                row.Cells["Check"].Value = this.uChkDistributors.CheckState;
            }
        }

        private void ugDistributors_ClickCell(object sender, ClickCellEventArgs e)
        {
            // Both grids set AllowUpdate to False and CellClickAction to RowSelect, so checkbox
            // cells are flipped here in code, not edited by the user.
            if (e.Cell.StyleResolved == Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox)
            {
                var old = (bool)e.Cell.Value;
                if (old) { e.Cell.SetValue(false, true); }
                else { e.Cell.SetValue(true, true); }
            }
        }

        private void uChkColumns_CheckStateChanged(object sender, EventArgs e)
        {
            foreach (var row in this.ugColumns.Rows)
            {
                row.Cells["Check"].Value = this.uChkColumns.CheckState;
            }
        }

        private void ugColumns_ClickCell(object sender, ClickCellEventArgs e)
        {
            if (e.Cell.StyleResolved == Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox)
            {
                var old = (bool)e.Cell.Value;
                if (old) { e.Cell.SetValue(false, true); }
                else { e.Cell.SetValue(true, true); }
            }
        }

        private void uBtnPreview_Click(object sender, EventArgs e)
        {
            // Collects the hidden ID of each checked customer row and joins them with '|'; for
            // example, checked IDs 5 and 12 give "5|12".
            string[] arr = (from UltraGridRow r in this.ugDistributors.Rows
                            where (bool)r.Cells["Check"].Value == true
                            select Convert.ToString(r.Cells["ID"].Value)).ToArray();
            var DistributorIds = string.Join("|", arr);

            // Maps each field key ("1" to "29") to whether its row is checked. Grid values are
            // read here because the worker thread must not touch controls.
            var Parameters = (from UltraGridRow r in this.ugColumns.Rows
                              select r)
                              .ToDictionary(x => x.Cells["Key"].Value.ToString(),
                              x => (bool)x.Cells["Check"].Value);

            // The Preview button stays disabled until RunWorkerCompleted, which keeps a second run
            // from starting while the worker is busy.
            this.uBtnPreview.Enabled = false;
            this.pictureBoxLoader.Visible = this.lblLoaderMsg.Visible = true;
            var args = new object[] { Parameters, DistributorIds };
            this.bgWorker.RunWorkerAsync(args);
        }

        private void bgWorker_DoWork(object sender, DoWorkEventArgs e)
        {
            var args = (object[])e.Argument;
            // Runs on the worker thread. The argument order is set in uBtnPreview_Click: the field
            // dictionary first, then the ID string.
            e.Result = this.GetReportObjects((Dictionary<string, bool>)args[0], (string)args[1]);
        }

        private void bgWorker_RunWorkerCompleted(object sender, RunWorkerCompletedEventArgs e)
        {
            // The UI is restored before the outcome is checked, so it returns to normal on cancel,
            // on error and on success.
            this.uBtnPreview.Enabled = true;
            this.pictureBoxLoader.Visible = this.lblLoaderMsg.Visible = false;

            if (e.Cancelled)
            {
                ShowWarning("Cancelled!");
            }
            else if (e.Error != null)
            {
                ShowError("Error: " + e.Error.Message);
            }
            else
            {
                if (e.Result != null)
                {
                    var args = e.Result as LocalReportSourceAndParams;
                    // The report is named by its embedded resource path, and its data source and
                    // parameter names must match those built in GetReportObjects.
                    PreviewReport(args, "CMS.Reports.Distributorship.CustomerProfileQueryReport.rdlc");
                }
            }
        }

        protected LocalReportSourceAndParams GetReportObjects(Dictionary<string, bool> Parameters, string DistributorIds)
        {
            // The service receives the '|'-joined ID string as it is; the returned rows are bound
            // to the report data set "dsR1".
            List<cms_usp_distributor_profile_query_Result> dsR1 = CMSReportingService.GetDistributorshipProfileQuery(DistributorIds);

            ReportDataSource rptDS1 = new ReportDataSource("dsR1", dsR1);
            // A fixed "rptParam" is always sent with an empty value, alongside the per-field ones.
            var parameters = new List<ReportParameter>()
                                       {
                                           new ReportParameter("rptParam", string.Format("{0}", "")),
                                       };

            foreach (var p in Parameters)
            {
                // A bool's ToString gives "True" or "False", so an unchecked field 7 becomes
                // rptParam7 = "False".
                parameters.Add(new ReportParameter(string.Format("rptParam{0}", p.Key), p.Value.ToString()));
            }

            var rptSource = new LocalReportSourceAndParams
            {
                ReportDataSources = new ReportDataSource[] { rptDS1 },
                ReportParameters = parameters
            };
            return rptSource;
        }

        /// <summary>
        /// Releases the designer component container along with the form.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        /// <summary>
        /// Both grids use the same layout: a hidden key column, the checkbox column at visible
        /// position 1 and the caption column after it. Both grids are read-only, and clicks select
        /// rows.
        /// </summary>
        private void InitializeComponent()
        {
            Infragistics.Win.ValueListItem valueListItem1 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem2 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.Appearance appearance1 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance2 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand1 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn1 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Key");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn2 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Value");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn3 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Check", 0);
            Infragistics.Win.Appearance appearance3 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand2 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn4 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ID");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn5 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Name");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn6 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Check", 0);
            Infragistics.Win.Appearance appearance4 = new Infragistics.Win.Appearance();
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
            this.ultraPanel1 = new Infragistics.Win.Misc.UltraPanel();
            this.ugColumns = new Infragistics.Win.UltraWinGrid.UltraGrid();
            this.uChkColumns = new Infragistics.Win.UltraWinEditors.UltraCheckEditor();
            this.uPanelDistributors = new Infragistics.Win.Misc.UltraPanel();
            this.ugDistributors = new Infragistics.Win.UltraWinGrid.UltraGrid();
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
            this.ultraPanel1.ClientArea.SuspendLayout();
            this.ultraPanel1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ugColumns)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uChkColumns)).BeginInit();
            this.uPanelDistributors.ClientArea.SuspendLayout();
            this.uPanelDistributors.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ugDistributors)).BeginInit();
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
            this.uOptFilter.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem1,
            valueListItem2});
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
            this.ugFilterOption.Location = new System.Drawing.Point(13, 11);
            this.ugFilterOption.Name = "ugFilterOption";
            this.ugFilterOption.Size = new System.Drawing.Size(205, 48);
            this.ugFilterOption.TabIndex = 5;
            this.ugFilterOption.Text = "Filter Option";
            // 
            // uPanelState
            // 
            this.uPanelState.ClientArea.Controls.Add(this.ultraLabel1);
            this.uPanelState.ClientArea.Controls.Add(this.uCmbState);
            this.uPanelState.Location = new System.Drawing.Point(13, 68);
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
            this.uCmbState.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList;
            this.uCmbState.Location = new System.Drawing.Point(7, 28);
            this.uCmbState.Name = "uCmbState";
            this.uCmbState.Size = new System.Drawing.Size(160, 23);
            this.uCmbState.TabIndex = 33;
            this.uCmbState.ValueChanged += new System.EventHandler(this.uCmbState_ValueChanged);
            // 
            // uPanelExecutive
            // 
            this.uPanelExecutive.ClientArea.Controls.Add(this.ultraLabel3);
            this.uPanelExecutive.ClientArea.Controls.Add(this.ultraLabel2);
            this.uPanelExecutive.ClientArea.Controls.Add(this.uCmbExecutives);
            this.uPanelExecutive.ClientArea.Controls.Add(this.uCmbExecutiveLevel);
            this.uPanelExecutive.Location = new System.Drawing.Point(13, 68);
            this.uPanelExecutive.Name = "uPanelExecutive";
            this.uPanelExecutive.Size = new System.Drawing.Size(302, 64);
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
            this.uCmbExecutives.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList;
            this.uCmbExecutives.Location = new System.Drawing.Point(112, 35);
            this.uCmbExecutives.Name = "uCmbExecutives";
            this.uCmbExecutives.Size = new System.Drawing.Size(160, 23);
            this.uCmbExecutives.TabIndex = 33;
            this.uCmbExecutives.ValueChanged += new System.EventHandler(this.uCmbExecutives_ValueChanged);
            // 
            // uCmbExecutiveLevel
            // 
            this.uCmbExecutiveLevel.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList;
            this.uCmbExecutiveLevel.Location = new System.Drawing.Point(112, 6);
            this.uCmbExecutiveLevel.Name = "uCmbExecutiveLevel";
            this.uCmbExecutiveLevel.Size = new System.Drawing.Size(160, 23);
            this.uCmbExecutiveLevel.TabIndex = 33;
            this.uCmbExecutiveLevel.ValueChanged += new System.EventHandler(this.uCmbExecutiveLevel_ValueChanged);
            // 
            // uPanelBottom
            // 
            this.uPanelBottom.ClientArea.Controls.Add(this.lblLoaderMsg);
            this.uPanelBottom.ClientArea.Controls.Add(this.pictureBoxLoader);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnPreview);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnClose);
            this.uPanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.uPanelBottom.Location = new System.Drawing.Point(4, 429);
            this.uPanelBottom.Name = "uPanelBottom";
            this.uPanelBottom.Size = new System.Drawing.Size(649, 30);
            this.uPanelBottom.TabIndex = 9;
            // 
            // lblLoaderMsg
            // 
            this.lblLoaderMsg.AutoSize = true;
            this.lblLoaderMsg.Font = new System.Drawing.Font("Tahoma", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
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
            this.pictureBoxLoader.Image = CMS.Properties.Resources.loader;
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
            appearance1.Image = global::CMS.Properties.Resources.Preview;
            this.uBtnPreview.Appearance = appearance1;
            this.uBtnPreview.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnPreview.Location = new System.Drawing.Point(484, 0);
            this.uBtnPreview.Name = "uBtnPreview";
            this.uBtnPreview.Size = new System.Drawing.Size(90, 30);
            this.uBtnPreview.TabIndex = 0;
            this.uBtnPreview.Text = "Preview";
            this.uBtnPreview.Click += new System.EventHandler(this.uBtnPreview_Click);
            // 
            // uBtnClose
            // 
            appearance2.Image = global::CMS.Properties.Resources.close;
            this.uBtnClose.Appearance = appearance2;
            this.uBtnClose.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnClose.Location = new System.Drawing.Point(574, 0);
            this.uBtnClose.Name = "uBtnClose";
            this.uBtnClose.Size = new System.Drawing.Size(75, 30);
            this.uBtnClose.TabIndex = 1;
            this.uBtnClose.Text = "Close";
            // 
            // uPanelBody
            // 
            this.uPanelBody.ClientArea.Controls.Add(this.ultraPanel1);
            this.uPanelBody.ClientArea.Controls.Add(this.uPanelDistributors);
            this.uPanelBody.ClientArea.Controls.Add(this.uPanelState);
            this.uPanelBody.ClientArea.Controls.Add(this.ugFilterOption);
            this.uPanelBody.ClientArea.Controls.Add(this.uPanelExecutive);
            this.uPanelBody.Dock = System.Windows.Forms.DockStyle.Fill;
            this.uPanelBody.Location = new System.Drawing.Point(4, 26);
            this.uPanelBody.Name = "uPanelBody";
            this.uPanelBody.Size = new System.Drawing.Size(649, 403);
            this.uPanelBody.TabIndex = 10;
            // 
            // ultraPanel1
            // 
            this.ultraPanel1.ClientArea.Controls.Add(this.ugColumns);
            this.ultraPanel1.ClientArea.Controls.Add(this.uChkColumns);
            this.ultraPanel1.Location = new System.Drawing.Point(337, 11);
            this.ultraPanel1.Name = "ultraPanel1";
            this.ultraPanel1.Size = new System.Drawing.Size(286, 379);
            this.ultraPanel1.TabIndex = 9;
            // 
            // ugColumns
            // 
            this.ugColumns.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns;
            ultraGridColumn1.Header.VisiblePosition = 0;
            ultraGridColumn1.Hidden = true;
            ultraGridColumn2.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.True;
            ultraGridColumn2.Header.Caption = "Columns";
            ultraGridColumn2.Header.VisiblePosition = 2;
            ultraGridColumn2.Width = 262;
            ultraGridColumn3.DataType = typeof(bool);
            ultraGridColumn3.Header.Caption = "";
            ultraGridColumn3.Header.VisiblePosition = 1;
            ultraGridColumn3.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox;
            ultraGridColumn3.Width = 22;
            ultraGridBand1.Columns.AddRange(new object[] {
            ultraGridColumn1,
            ultraGridColumn2,
            ultraGridColumn3});
            this.ugColumns.DisplayLayout.BandsSerializer.Add(ultraGridBand1);
            appearance3.BackColor = System.Drawing.Color.Transparent;
            appearance3.BackColor2 = System.Drawing.Color.Transparent;
            this.ugColumns.DisplayLayout.GroupByBox.Appearance = appearance3;
            this.ugColumns.DisplayLayout.GroupByBox.Hidden = true;
            this.ugColumns.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No;
            this.ugColumns.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False;
            this.ugColumns.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False;
            this.ugColumns.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            this.ugColumns.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            this.ugColumns.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
            this.ugColumns.Dock = System.Windows.Forms.DockStyle.Fill;
            this.ugColumns.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ugColumns.Location = new System.Drawing.Point(0, 20);
            this.ugColumns.Name = "ugColumns";
            this.ugColumns.Size = new System.Drawing.Size(286, 359);
            this.ugColumns.TabIndex = 8;
            this.ugColumns.ClickCell += new Infragistics.Win.UltraWinGrid.ClickCellEventHandler(this.ugColumns_ClickCell);
            // 
            // uChkColumns
            // 
            this.uChkColumns.Dock = System.Windows.Forms.DockStyle.Top;
            this.uChkColumns.Location = new System.Drawing.Point(0, 0);
            this.uChkColumns.Name = "uChkColumns";
            this.uChkColumns.Size = new System.Drawing.Size(286, 20);
            this.uChkColumns.TabIndex = 0;
            this.uChkColumns.Text = "Check All";
            this.uChkColumns.CheckStateChanged += new System.EventHandler(this.uChkColumns_CheckStateChanged);
            // 
            // uPanelDistributors
            // 
            this.uPanelDistributors.ClientArea.Controls.Add(this.ugDistributors);
            this.uPanelDistributors.ClientArea.Controls.Add(this.uChkDistributors);
            this.uPanelDistributors.Location = new System.Drawing.Point(13, 138);
            this.uPanelDistributors.Name = "uPanelDistributors";
            this.uPanelDistributors.Size = new System.Drawing.Size(302, 252);
            this.uPanelDistributors.TabIndex = 9;
            // 
            // ugDistributors
            // 
            this.ugDistributors.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns;
            ultraGridColumn4.Header.VisiblePosition = 0;
            ultraGridColumn4.Hidden = true;
            ultraGridColumn5.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.True;
            ultraGridColumn5.Header.Caption = "Customers";
            ultraGridColumn5.Header.VisiblePosition = 2;
            ultraGridColumn5.Width = 275;
            ultraGridColumn6.DataType = typeof(bool);
            ultraGridColumn6.Header.Caption = "";
            ultraGridColumn6.Header.VisiblePosition = 1;
            ultraGridColumn6.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox;
            ultraGridColumn6.Width = 25;
            ultraGridBand2.Columns.AddRange(new object[] {
            ultraGridColumn4,
            ultraGridColumn5,
            ultraGridColumn6});
            this.ugDistributors.DisplayLayout.BandsSerializer.Add(ultraGridBand2);
            appearance4.BackColor = System.Drawing.Color.Transparent;
            appearance4.BackColor2 = System.Drawing.Color.Transparent;
            this.ugDistributors.DisplayLayout.GroupByBox.Appearance = appearance4;
            this.ugDistributors.DisplayLayout.GroupByBox.Hidden = true;
            this.ugDistributors.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No;
            this.ugDistributors.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False;
            this.ugDistributors.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False;
            this.ugDistributors.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            this.ugDistributors.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            this.ugDistributors.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
            this.ugDistributors.Dock = System.Windows.Forms.DockStyle.Fill;
            this.ugDistributors.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ugDistributors.Location = new System.Drawing.Point(0, 20);
            this.ugDistributors.Name = "ugDistributors";
            this.ugDistributors.Size = new System.Drawing.Size(302, 232);
            this.ugDistributors.TabIndex = 8;
            this.ugDistributors.ClickCell += new Infragistics.Win.UltraWinGrid.ClickCellEventHandler(this.ugDistributors_ClickCell);
            // 
            // uChkDistributors
            // 
            this.uChkDistributors.Dock = System.Windows.Forms.DockStyle.Top;
            this.uChkDistributors.Location = new System.Drawing.Point(0, 0);
            this.uChkDistributors.Name = "uChkDistributors";
            this.uChkDistributors.Size = new System.Drawing.Size(302, 20);
            this.uChkDistributors.TabIndex = 0;
            this.uChkDistributors.Text = "Check All";
            this.uChkDistributors.CheckStateChanged += new System.EventHandler(this.uChkDistributors_CheckStateChanged);
            // 
            // bgWorker
            // 
            this.bgWorker.DoWork += new System.ComponentModel.DoWorkEventHandler(this.bgWorker_DoWork);
            this.bgWorker.RunWorkerCompleted += new System.ComponentModel.RunWorkerCompletedEventHandler(this.bgWorker_RunWorkerCompleted);
            // 
            // CustomerProfileQueryForm
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(7F, 14F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(657, 463);
            this.Controls.Add(this.uPanelBody);
            this.Controls.Add(this.uPanelBottom);
            this.Name = "CustomerProfileQueryForm";
            this.Text = "Customer Profile Query";
            this.Load += new System.EventHandler(this.CustomerProfileQueryForm_Load);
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
            this.uPanelBody.ResumeLayout(false);
            this.ultraPanel1.ClientArea.ResumeLayout(false);
            this.ultraPanel1.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ugColumns)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uChkColumns)).EndInit();
            this.uPanelDistributors.ClientArea.ResumeLayout(false);
            this.uPanelDistributors.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ugDistributors)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uChkDistributors)).EndInit();
            this.ResumeLayout(false);

        }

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
        /// <summary>
        /// Runs the report data fetch off the UI thread; its DoWork and RunWorkerCompleted handlers
        /// are attached in InitializeComponent.
        /// </summary>
        private System.ComponentModel.BackgroundWorker bgWorker;
        private Infragistics.Win.Misc.UltraLabel lblLoaderMsg;
        private System.Windows.Forms.PictureBox pictureBoxLoader;
        private Infragistics.Win.Misc.UltraPanel uPanelDistributors;
        private Infragistics.Win.UltraWinEditors.UltraCheckEditor uChkDistributors;
        private Infragistics.Win.Misc.UltraPanel ultraPanel1;
        private Infragistics.Win.UltraWinEditors.UltraCheckEditor uChkColumns;
        private Infragistics.Win.UltraWinGrid.UltraGrid ugColumns;
        /// <summary>
        /// Holds the designer-created components that Dispose releases.
        /// </summary>
        private System.ComponentModel.IContainer components = null;
    }
}
