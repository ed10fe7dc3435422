/*
 * Lets the user pick one distributor from a grid filtered by state or by executive, then builds
 * and shows a report on that distributor in one of three field sets. Load fills the state combo
 * with a placeholder at index 0, fills the executive levels and sets the filter option, whose
 * change handler shows the matching panel and rebinds the grid through base-form loaders. The
 * Check column works as a single selection. Preview passes the checked visible row's ID and the
 * report option to a background worker, which fetches the main dataset. On completion the form
 * loads the report definition for that option and adds a handler that supplies subreport datasets,
 * keyed by which definition is loaded.
 */
using Infragistics.Win.UltraWinMaskedEdit;
using Microsoft.Reporting.WinForms;
using System;
using System.Collections.Generic;
using System.Linq;
using SELRADEX.Services;

namespace CMS
{
    /// <summary>
    /// The grid's ID, Name and Check columns are defined in InitializeComponent, and the code reads
    /// cells by those keys, so renaming a column there breaks the search, the selection and
    /// Preview.
    /// </summary>
    public class CustomerDetailsForm : BaseForm
    {
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptFilter;
        private Infragistics.Win.Misc.UltraGroupBox ugFilterOption;
        /// <summary>
        /// uPanelState and uPanelExecutive sit at the same location, so uOptFilter_ValueChanged
        /// keeps at most one of them visible.
        /// </summary>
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
        /// DoWork and RunWorkerCompleted are wired in InitializeComponent; only uBtnPreview_Click
        /// starts the worker.
        /// </summary>
        private System.ComponentModel.BackgroundWorker bgWorker;
        private Infragistics.Win.Misc.UltraGroupBox ugReportOption;
        private Infragistics.Win.UltraWinEditors.UltraOptionSet uOptReportOption;
        private Infragistics.Win.Misc.UltraLabel lblLoaderMsg;
        private System.Windows.Forms.PictureBox pictureBoxLoader;
        private Infragistics.Win.Misc.UltraPanel ultraPanel1;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtCustomerSearch;
        /// <summary>
        /// Holds designer components and is disposed in Dispose when it is not null.
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        public CustomerDetailsForm()
        {
            InitializeComponent();
        }

        /// <summary>
        /// The placeholder row has ID 0 and sits at index 0, so BindDistributorsByState treats "no
        /// real state" as index 0 rather than by its ID.
        /// </summary>
        private void CustomerDetailsForm_Load(object sender, EventArgs e)
        {
            var states = SELRADEX.Services.StateService.GetAllActive();
            states.Insert(0, new SELRADEX.ServerData.selradex_state_master()
            {
                ID = 0,
                Name = "--Please Select--"
            });
            // DataSource, DisplayMember and ValueMember are set before DataBind, and only then is
            // index 0 selected, so the placeholder is the first selection.
            uCmbState.DataSource = states;
            uCmbState.DisplayMember = "Name";
            uCmbState.ValueMember = "ID";
            uCmbState.DataBind();
            uCmbState.SelectedIndex = 0;
            LoadExecutiveLevel(uCmbExecutiveLevel);
            // If this changes the option's value, uOptFilter_ValueChanged runs, shows the state
            // panel and binds the grid for the placeholder state.
            uOptFilter.CheckedIndex = 0;
        }

        private void uOptFilter_ValueChanged(object sender, EventArgs e)
        {
            // Hiding both panels first makes any value outside the two cases leave neither panel
            // shown.
            uPanelExecutive.Visible = uPanelState.Visible = false;
            // Convert.ToString turns a null value into an empty string, which matches no case, so
            // nothing is rebound.
            switch (Convert.ToString(uOptFilter.Value))
            {
                case "State Wise":
                    uPanelState.Visible = true;
                    uCmbState.SelectedIndex = 0;
                    BindDistributorsByState();
                    break;
                case "Executive Wise":
                    uPanelExecutive.Visible = true;
                    // Resetting the level can raise uCmbExecutiveLevel_ValueChanged, which reloads
                    // the executive list before index 0 is chosen here. The explicit bind below
                    // then runs even when neither index changed.
                    uCmbExecutiveLevel.SelectedIndex = 0;
                    uCmbExecutives.SelectedIndex = 0;
                    BindDistributorsByExecutive();
                    break;
            }
        }

        private void uCmbExecutiveLevel_ValueChanged(object sender, EventArgs e)
        {
            // The unboxing cast needs a selected item whose value is a boxed int; a null Value
            // throws here.
            int ExecutiveLevelID = (int)uCmbExecutiveLevel.Value;
            LoadExecutives(ExecutiveLevelID, uCmbExecutives);
            // Selecting the first executive of the reloaded list can raise
            // uCmbExecutives_ValueChanged, which rebinds the grid.
            uCmbExecutives.SelectedIndex = 0;
        }

        private void uCmbExecutives_ValueChanged(object sender, EventArgs e)
        {
            BindDistributorsByExecutive();
        }

        private void uCmbState_ValueChanged(object sender, EventArgs e)
        {
            BindDistributorsByState();
        }

        private void uTxtCustomerSearch_TextChanged(object sender, EventArgs e)
        {
            // Every row is first unhidden and then hidden unless its Name starts with the search
            // text, ignoring case. For example "ab" keeps "Abc Traders" and hides "Xab Agro".
            // Empty text matches every row, since StartsWith("") is true. Hidden rows keep their
            // Check value.
            foreach (Infragistics.Win.UltraWinGrid.UltraGridRow item in ugDistributors.Rows)
            {
                item.Hidden = false;
                if (!Convert.ToString(item.Cells["Name"].Value).StartsWith(uTxtCustomerSearch.Text, StringComparison.OrdinalIgnoreCase))
                {
                    item.Hidden = true;
                }
            }
        }

        private void BindDistributorsByState()
        {
            // Index 0 (the placeholder) and -1 (no selection) both give null. Any other index
            // unboxes Value as long, so the state IDs must be boxed longs; for example index 3
            // with Value 12L passes 12.
            var StateID = uCmbState.SelectedIndex <= 0 ? (long?)null : (long)uCmbState.Value;
            LoadDistributorsByState(StateID, ugDistributors);
        }

        private void BindDistributorsByExecutive()
        {
            // Both values are unboxed directly, so the level must hold a boxed int and the
            // executive a boxed long, and both combos need a selection.
            LoadDistributorsByExecutives((int)uCmbExecutiveLevel.Value, (long)uCmbExecutives.Value, ugDistributors);
        }

        private void ugDistributors_ClickCell(object sender, Infragistics.Win.UltraWinGrid.ClickCellEventArgs e)
        {
            // Only clicks on the check-box column are handled. Every other row's Check is cleared,
            // then the clicked cell is flipped, so at most one row is ever checked.
            if (e.Cell.StyleResolved == Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox)
            {
                foreach (Infragistics.Win.UltraWinGrid.UltraGridRow item in ugDistributors.Rows)
                {
                    if (!(item.Index == e.Cell.Row.Index))
                        item.Cells["Check"].SetValue(false, true);
                }
                // The cast needs a non-null bool in the Check cell. A checked cell becomes false,
                // leaving no row checked; an unchecked one becomes true.
                var isCheck = (bool)e.Cell.Value;
                if (isCheck)
                {
                    e.Cell.SetValue(false, true);
                }
                else
                {
                    e.Cell.SetValue(true, true);
                }
            }
        }

        private void uBtnPreview_Click(object sender, EventArgs e)
        {
            // Takes the first row that is checked and not hidden, so a row hidden by the search
            // text counts as not selected even if it stays checked. Each row examined must hold a
            // bool in Check.
            var selectedRow = ugDistributors.Rows.Where(r => (bool)r.Cells["Check"].Value && !r.Hidden).FirstOrDefault();
            if (selectedRow == null)
            {
                ShowWarning("Please select distributor");
                return;
            }
            var ReportOption = Convert.ToString(uOptReportOption.Value);
            var distributorshipId = (long)selectedRow.Cells["ID"].Value;
            // Disabling Preview keeps a second click from calling RunWorkerAsync while the worker
            // is busy, which BackgroundWorker rejects with an InvalidOperationException.
            uBtnPreview.Enabled = false;
            pictureBoxLoader.Visible = lblLoaderMsg.Visible = true;
            // The order [option, ID] is the contract with bgWorker_DoWork, which unpacks the
            // arguments by position.
            object[] myArg = { ReportOption, distributorshipId };
            bgWorker.RunWorkerAsync(myArg);
        }

        private void bgWorker_DoWork(object sender, System.ComponentModel.DoWorkEventArgs e)
        {
            // Runs on a worker thread and touches no control, which is why the option arrives as
            // an argument. An exception here reaches RunWorkerCompleted as e.Error.
            object[] Args = (object[])e.Argument;
            e.Result = GetReportObjects((string)Args[0], (long)Args[1]);
        }

        private void bgWorker_RunWorkerCompleted(object sender, System.ComponentModel.RunWorkerCompletedEventArgs e)
        {
            // Button and loader are restored before the outcome is checked, so the form is usable
            // again on cancel, error and success alike.
            uBtnPreview.Enabled = true;
            pictureBoxLoader.Visible = lblLoaderMsg.Visible = false;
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
                    // The as-cast yields null if the result is of another type, and PreviewReport
                    // then receives null.
                    LocalReportSourceAndParams sourceAndParams = e.Result as LocalReportSourceAndParams;
                    PreviewReport(sourceAndParams);
                }
            }
        }

        /// <summary>
        /// Builds the main dataset "dsR1" from the distributorship info and one parameter
        /// "rptParam" that holds the option text. These names must match those in the three report
        /// definitions.
        /// </summary>
        protected LocalReportSourceAndParams GetReportObjects(string ReportOption, long distributorshipId)
        {
            var DistributorInfoResult = CMSReportingService.GetDistributorshipInfo(distributorshipId);
            ReportDataSource reportDataSource1 = new ReportDataSource("dsR1", DistributorInfoResult);
            IList<ReportParameter> reportParameters = new List<ReportParameter>();
            reportParameters.Add(new ReportParameter("rptParam", string.Format("{0}", ReportOption)));
            var SourceAndParams = new LocalReportSourceAndParams()
            {
                ReportDataSources = new[] { reportDataSource1 },
                ReportParameters = reportParameters
            };
            return SourceAndParams;
        }

        protected void PreviewReport(LocalReportSourceAndParams SourceAndParams)
        {
            // Each preview opens its own viewer, titled like this form and owned by it through
            // Show(this).
            ViewerForm frmMain = new ViewerForm();
            frmMain.Text = this.Text;
            // The definition comes from the option set's current value. A value outside the three
            // cases leaves ReportEmbeddedResource unset, and SubreportProcessing then adds
            // nothing.
            switch ((string)uOptReportOption.Value)
            {
                case "All Fields":
                    frmMain.rdlcReportViewer.LocalReport.ReportEmbeddedResource = "CMS.Reports.Distributorship.CustomerFormAllReport.rdlc";
                    break;
                case "Mandetory Fields":
                    frmMain.rdlcReportViewer.LocalReport.ReportEmbeddedResource = "CMS.Reports.Distributorship.CustomerFormMandetoryReport.rdlc";
                    break;
                case "Optional Fields":
                    frmMain.rdlcReportViewer.LocalReport.ReportEmbeddedResource = "CMS.Reports.Distributorship.CustomerFormOptionalReport.rdlc";
                    break;
            }
            // Clearing first leaves the viewer with exactly the datasets built by
            // GetReportObjects.
            frmMain.rdlcReportViewer.LocalReport.DataSources.Clear();
            foreach (var item in SourceAndParams.ReportDataSources)
                frmMain.rdlcReportViewer.LocalReport.DataSources.Add(item);
            frmMain.rdlcReportViewer.LocalReport.EnableExternalImages = true;
            frmMain.rdlcReportViewer.LocalReport.EnableHyperlinks = true;
            // The parameters are set after the embedded definition is chosen, because they are
            // matched against that definition.
            frmMain.rdlcReportViewer.LocalReport.SetParameters(SourceAndParams.ReportParameters);
            // The handler runs for each subreport while rendering, after this method has returned,
            // and picks the datasets from the report definition loaded here.
            frmMain.rdlcReportViewer.LocalReport.SubreportProcessing += new SubreportProcessingEventHandler(SubreportProcessing);
            // RefreshReport starts rendering, and subreport requests reach SubreportProcessing
            // from then on.
            frmMain.rdlcReportViewer.RefreshReport();
            frmMain.Show(this);
        }

        private void SubreportProcessing(object sender, SubreportProcessingEventArgs e)
        {
            // Maps the loaded definition back to its option text. An unknown or unset resource
            // gives null, no case matches, and no subreport datasets are added.
            var LoadedResource = ((LocalReport)sender).ReportEmbeddedResource;
            switch (LoadedResource == "CMS.Reports.Distributorship.CustomerFormAllReport.rdlc" ? "All Fields"
                : LoadedResource == "CMS.Reports.Distributorship.CustomerFormMandetoryReport.rdlc" ? "Mandetory Fields"
                : LoadedResource == "CMS.Reports.Distributorship.CustomerFormOptionalReport.rdlc" ? "Optional Fields"
                : null)
            {
                // Every dataset the definition may need, dsSR1 to dsSR9, is added on each
                // subreport request, whichever subreport asks. Each subreport must pass
                // paramDistributorID, whose first value is converted to Int64 for each query.
                case "All Fields":
                    {
                        //********** Pesticides Exports
                        var DistributorshipPesticidesExp = CMSReportingService.GetDistributorshipPesticidesExp(Convert.ToInt64(e.Parameters["paramDistributorID"].Values[0]));
                        ReportDataSource reportDataSource1 = new ReportDataSource("dsSR1", DistributorshipPesticidesExp);
                        e.DataSources.Add(reportDataSource1);
                        //********** Micronutrients Exports
                        var DistributorshipMicronutrientsExp = CMSReportingService.GetDistributorshipMicronutrientsExp(Convert.ToInt64(e.Parameters["paramDistributorID"].Values[0]));
                        ReportDataSource reportDataSource2 = new ReportDataSource("dsSR2", DistributorshipMicronutrientsExp);
                        e.DataSources.Add(reportDataSource2);
                        //********** Market in Export
                        var DistributorshipMarketExp = CMSReportingService.GetDistributorshipMarketExp(Convert.ToInt64(e.Parameters["paramDistributorID"].Values[0]));
                        ReportDataSource reportDataSource3 = new ReportDataSource("dsSR3", DistributorshipMarketExp);
                        e.DataSources.Add(reportDataSource3);
                        //********** Crops Cultivated
                        var DistributorshipCropsCultivated = CMSReportingService.GetDistributorshipCropsCultivated(Convert.ToInt64(e.Parameters["paramDistributorID"].Values[0]));
                        ReportDataSource reportDataSource4 = new ReportDataSource("dsSR4", DistributorshipCropsCultivated);
                        e.DataSources.Add(reportDataSource4);
                        //********** Herbicides Sold
                        var DistributorshipHerbicidesSold = CMSReportingService.GetDistributorshipHerbicidesSold(Convert.ToInt64(e.Parameters["paramDistributorID"].Values[0]));
                        ReportDataSource reportDataSource5 = new ReportDataSource("dsSR5", DistributorshipHerbicidesSold);
                        e.DataSources.Add(reportDataSource5);
                        //********** Fungicides Sold
                        var DistributorshipFungicidesSold = CMSReportingService.GetDistributorshipFungicidesSold(Convert.ToInt64(e.Parameters["paramDistributorID"].Values[0]));
                        ReportDataSource reportDataSource6 = new ReportDataSource("dsSR6", DistributorshipFungicidesSold);
                        e.DataSources.Add(reportDataSource6);
                        //********** Pesticides Sold
                        var DistributorshipPesticidesSold = CMSReportingService.GetDistributorshipPesticidesSold(Convert.ToInt64(e.Parameters["paramDistributorID"].Values[0]));
                        ReportDataSource reportDataSource7 = new ReportDataSource("dsSR7", DistributorshipPesticidesSold);
                        e.DataSources.Add(reportDataSource7);
                        //********** Micronutrients Sold
                        var DistributorshipMicronutrientsSold = CMSReportingService.GetDistributorshipMicronutrientsSold(Convert.ToInt64(e.Parameters["paramDistributorID"].Values[0]));
                        ReportDataSource reportDataSource8 = new ReportDataSource("dsSR8", DistributorshipMicronutrientsSold);
                        e.DataSources.Add(reportDataSource8);
                        //********** Sales Plan
                        var DistributorshipSalesPlan = CMSReportingService.GetDistributorshipSalesPlan(Convert.ToInt64(e.Parameters["paramDistributorID"].Values[0]));
                        ReportDataSource reportDataSource9 = new ReportDataSource("dsSR9", DistributorshipSalesPlan);
                        e.DataSources.Add(reportDataSource9);
                    }
                    break;
                // Adds dsSR1, dsSR2 and dsSR9 only. The names carry the same queries as in the All
                // Fields case, so a dataset name means the same data in all three definitions.
                case "Mandetory Fields":
                    {
                        //********** Pesticides Exports
                        var DistributorshipPesticidesExp = CMSReportingService.GetDistributorshipPesticidesExp(Convert.ToInt64(e.Parameters["paramDistributorID"].Values[0]));
                        ReportDataSource reportDataSource1 = new ReportDataSource("dsSR1", DistributorshipPesticidesExp);
                        e.DataSources.Add(reportDataSource1);
                        //********** Micronutrients Exports
                        var DistributorshipMicronutrientsExp = CMSReportingService.GetDistributorshipMicronutrientsExp(Convert.ToInt64(e.Parameters["paramDistributorID"].Values[0]));
                        ReportDataSource reportDataSource2 = new ReportDataSource("dsSR2", DistributorshipMicronutrientsExp);
                        e.DataSources.Add(reportDataSource2);
                        //********** Sales Plan
                        var DistributorshipSalesPlan = CMSReportingService.GetDistributorshipSalesPlan(Convert.ToInt64(e.Parameters["paramDistributorID"].Values[0]));
                        ReportDataSource reportDataSource9 = new ReportDataSource("dsSR9", DistributorshipSalesPlan);
                        e.DataSources.Add(reportDataSource9);
                    }
                    break;
                // Adds dsSR3 to dsSR8, the datasets that the Mandetory Fields case leaves out; the
                // two cases together make up the All Fields set.
                case "Optional Fields":
                    {
                        //********** Market in Export
                        var DistributorshipMarketExp = CMSReportingService.GetDistributorshipMarketExp(Convert.ToInt64(e.Parameters["paramDistributorID"].Values[0]));
                        ReportDataSource reportDataSource3 = new ReportDataSource("dsSR3", DistributorshipMarketExp);
                        e.DataSources.Add(reportDataSource3);
                        //********** Crops Cultivated
                        var DistributorshipCropsCultivated = CMSReportingService.GetDistributorshipCropsCultivated(Convert.ToInt64(e.Parameters["paramDistributorID"].Values[0]));
                        ReportDataSource reportDataSource4 = new ReportDataSource("dsSR4", DistributorshipCropsCultivated);
                        e.DataSources.Add(reportDataSource4);
                        //********** Herbicides Sold
                        var DistributorshipHerbicidesSold = CMSReportingService.GetDistributorshipHerbicidesSold(Convert.ToInt64(e.Parameters["paramDistributorID"].Values[0]));
                        ReportDataSource reportDataSource5 = new ReportDataSource("dsSR5", DistributorshipHerbicidesSold);
                        e.DataSources.Add(reportDataSource5);
                        //********** Fungicides Sold
                        var DistributorshipFungicidesSold = CMSReportingService.GetDistributorshipFungicidesSold(Convert.ToInt64(e.Parameters["paramDistributorID"].Values[0]));
                        ReportDataSource reportDataSource6 = new ReportDataSource("dsSR6", DistributorshipFungicidesSold);
                        e.DataSources.Add(reportDataSource6);
                        //********** Pesticides Sold
                        var DistributorshipPesticidesSold = CMSReportingService.GetDistributorshipPesticidesSold(Convert.ToInt64(e.Parameters["paramDistributorID"].Values[0]));
                        ReportDataSource reportDataSource7 = new ReportDataSource("dsSR7", DistributorshipPesticidesSold);
                        e.DataSources.Add(reportDataSource7);
                        //********** Micronutrients Sold
                        var DistributorshipMicronutrientsSold = CMSReportingService.GetDistributorshipMicronutrientsSold(Convert.ToInt64(e.Parameters["paramDistributorID"].Values[0]));
                        ReportDataSource reportDataSource8 = new ReportDataSource("dsSR8", DistributorshipMicronutrientsSold);
                        e.DataSources.Add(reportDataSource8);
                    }
                    break;
            }
        }

        /// <summary>
        /// Disposes the designer container only when called with disposing true, then lets the base
        /// form release its own resources.
        /// </summary>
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
            Infragistics.Win.Appearance appearance1 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance2 = new Infragistics.Win.Appearance();
            Infragistics.Win.ValueListItem valueListItem16 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem17 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.ValueListItem valueListItem18 = new Infragistics.Win.ValueListItem();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand1 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugCustIDColumn = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ID");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugCustNameColumn = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Name");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugCustCheckColumn = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Check", 0);
            Infragistics.Win.Appearance appearance3 = new Infragistics.Win.Appearance();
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
            this.ugDistributors = new Infragistics.Win.UltraWinGrid.UltraGrid();
            this.uTxtCustomerSearch = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.ugReportOption = new Infragistics.Win.Misc.UltraGroupBox();
            this.uOptReportOption = new Infragistics.Win.UltraWinEditors.UltraOptionSet();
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
            ((System.ComponentModel.ISupportInitialize)(this.ugDistributors)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtCustomerSearch)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ugReportOption)).BeginInit();
            this.ugReportOption.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uOptReportOption)).BeginInit();
            this.SuspendLayout();
            // uOptFilter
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
            // ugFilterOption
            this.ugFilterOption.Controls.Add(this.uOptFilter);
            this.ugFilterOption.Location = new System.Drawing.Point(13, 15);
            this.ugFilterOption.Name = "ugFilterOption";
            this.ugFilterOption.Size = new System.Drawing.Size(205, 48);
            this.ugFilterOption.TabIndex = 5;
            this.ugFilterOption.Text = "Filter Option";
            // uPanelState
            // uPanelState.ClientArea
            this.uPanelState.ClientArea.Controls.Add(this.ultraLabel1);
            this.uPanelState.ClientArea.Controls.Add(this.uCmbState);
            this.uPanelState.Location = new System.Drawing.Point(13, 76);
            this.uPanelState.Name = "uPanelState";
            this.uPanelState.Size = new System.Drawing.Size(272, 61);
            this.uPanelState.TabIndex = 6;
            // ultraLabel1
            this.ultraLabel1.AutoSize = true;
            this.ultraLabel1.Location = new System.Drawing.Point(7, 6);
            this.ultraLabel1.Name = "ultraLabel1";
            this.ultraLabel1.Size = new System.Drawing.Size(33, 16);
            this.ultraLabel1.TabIndex = 34;
            this.ultraLabel1.Text = "State";
            // uCmbState
            this.uCmbState.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown;
            this.uCmbState.Location = new System.Drawing.Point(7, 28);
            this.uCmbState.Name = "uCmbState";
            this.uCmbState.Size = new System.Drawing.Size(160, 23);
            this.uCmbState.TabIndex = 33;
            this.uCmbState.ValueChanged += new System.EventHandler(this.uCmbState_ValueChanged);
            // uPanelExecutive
            // uPanelExecutive.ClientArea
            this.uPanelExecutive.ClientArea.Controls.Add(this.ultraLabel3);
            this.uPanelExecutive.ClientArea.Controls.Add(this.ultraLabel2);
            this.uPanelExecutive.ClientArea.Controls.Add(this.uCmbExecutives);
            this.uPanelExecutive.ClientArea.Controls.Add(this.uCmbExecutiveLevel);
            this.uPanelExecutive.Location = new System.Drawing.Point(13, 76);
            this.uPanelExecutive.Name = "uPanelExecutive";
            this.uPanelExecutive.Size = new System.Drawing.Size(321, 64);
            this.uPanelExecutive.TabIndex = 7;
            // ultraLabel3
            this.ultraLabel3.AutoSize = true;
            this.ultraLabel3.Location = new System.Drawing.Point(7, 39);
            this.ultraLabel3.Name = "ultraLabel3";
            this.ultraLabel3.Size = new System.Drawing.Size(56, 16);
            this.ultraLabel3.TabIndex = 34;
            this.ultraLabel3.Text = "Executive";
            // ultraLabel2
            this.ultraLabel2.AutoSize = true;
            this.ultraLabel2.Location = new System.Drawing.Point(7, 10);
            this.ultraLabel2.Name = "ultraLabel2";
            this.ultraLabel2.Size = new System.Drawing.Size(88, 16);
            this.ultraLabel2.TabIndex = 34;
            this.ultraLabel2.Text = "Executive Level";
            // uCmbExecutives
            this.uCmbExecutives.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown;
            this.uCmbExecutives.Location = new System.Drawing.Point(112, 35);
            this.uCmbExecutives.Name = "uCmbExecutives";
            this.uCmbExecutives.Size = new System.Drawing.Size(160, 23);
            this.uCmbExecutives.TabIndex = 33;
            this.uCmbExecutives.ValueChanged += new System.EventHandler(this.uCmbExecutives_ValueChanged);
            // uCmbExecutiveLevel
            this.uCmbExecutiveLevel.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown;
            this.uCmbExecutiveLevel.Location = new System.Drawing.Point(112, 6);
            this.uCmbExecutiveLevel.Name = "uCmbExecutiveLevel";
            this.uCmbExecutiveLevel.Size = new System.Drawing.Size(160, 23);
            this.uCmbExecutiveLevel.TabIndex = 33;
            this.uCmbExecutiveLevel.ValueChanged += new System.EventHandler(this.uCmbExecutiveLevel_ValueChanged);
            // uPanelBottom
            // uPanelBottom.ClientArea
            this.uPanelBottom.ClientArea.Controls.Add(this.lblLoaderMsg);
            this.uPanelBottom.ClientArea.Controls.Add(this.pictureBoxLoader);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnPreview);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnClose);
            this.uPanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.uPanelBottom.Location = new System.Drawing.Point(4, 249);
            this.uPanelBottom.Name = "uPanelBottom";
            this.uPanelBottom.Size = new System.Drawing.Size(711, 30);
            this.uPanelBottom.TabIndex = 9;
            // lblLoaderMsg
            this.lblLoaderMsg.AutoSize = true;
            this.lblLoaderMsg.Font = new System.Drawing.Font("Tahoma", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblLoaderMsg.Location = new System.Drawing.Point(110, 6);
            this.lblLoaderMsg.Name = "lblLoaderMsg";
            this.lblLoaderMsg.Size = new System.Drawing.Size(219, 18);
            this.lblLoaderMsg.TabIndex = 42;
            this.lblLoaderMsg.Text = "Please wait, while processing ...";
            this.lblLoaderMsg.Visible = false;
            // pictureBoxLoader
            this.pictureBoxLoader.Dock = System.Windows.Forms.DockStyle.Left;
            this.pictureBoxLoader.Image = global::CMS.Properties.Resources.loader;
            this.pictureBoxLoader.Location = new System.Drawing.Point(0, 0);
            this.pictureBoxLoader.Name = "pictureBoxLoader";
            this.pictureBoxLoader.Size = new System.Drawing.Size(106, 30);
            this.pictureBoxLoader.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom;
            this.pictureBoxLoader.TabIndex = 43;
            this.pictureBoxLoader.TabStop = false;
            this.pictureBoxLoader.Visible = false;
            // uBtnPreview
            appearance1.Image = global::CMS.Properties.Resources.Preview;
            this.uBtnPreview.Appearance = appearance1;
            this.uBtnPreview.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnPreview.Location = new System.Drawing.Point(546, 0);
            this.uBtnPreview.Name = "uBtnPreview";
            this.uBtnPreview.Size = new System.Drawing.Size(90, 30);
            this.uBtnPreview.TabIndex = 0;
            this.uBtnPreview.Text = "Preview";
            this.uBtnPreview.Click += new System.EventHandler(this.uBtnPreview_Click);
            // uBtnClose
            appearance2.Image = global::CMS.Properties.Resources.close;
            this.uBtnClose.Appearance = appearance2;
            this.uBtnClose.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnClose.Location = new System.Drawing.Point(636, 0);
            this.uBtnClose.Name = "uBtnClose";
            this.uBtnClose.Size = new System.Drawing.Size(75, 30);
            this.uBtnClose.TabIndex = 1;
            this.uBtnClose.Text = "Close";
            // uPanelBody
            // uPanelBody.ClientArea
            this.uPanelBody.ClientArea.Controls.Add(this.ultraPanel1);
            this.uPanelBody.ClientArea.Controls.Add(this.ugReportOption);
            this.uPanelBody.ClientArea.Controls.Add(this.uPanelState);
            this.uPanelBody.ClientArea.Controls.Add(this.ugFilterOption);
            this.uPanelBody.ClientArea.Controls.Add(this.uPanelExecutive);
            this.uPanelBody.Dock = System.Windows.Forms.DockStyle.Fill;
            this.uPanelBody.Location = new System.Drawing.Point(4, 26);
            this.uPanelBody.Name = "uPanelBody";
            this.uPanelBody.Size = new System.Drawing.Size(711, 223);
            this.uPanelBody.TabIndex = 10;
            // ultraPanel1
            // ultraPanel1.ClientArea
            this.ultraPanel1.ClientArea.Controls.Add(this.ugDistributors);
            this.ultraPanel1.ClientArea.Controls.Add(this.uTxtCustomerSearch);
            this.ultraPanel1.Location = new System.Drawing.Point(369, 15);
            this.ultraPanel1.Name = "ultraPanel1";
            this.ultraPanel1.Size = new System.Drawing.Size(320, 190);
            this.ultraPanel1.TabIndex = 10;
            // ugDistributors
            this.ugDistributors.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns;
            ugCustIDColumn.Header.VisiblePosition = 0;
            ugCustIDColumn.Hidden = true;
            ugCustNameColumn.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.True;
            ugCustNameColumn.Header.Caption = "Customers";
            ugCustNameColumn.Header.VisiblePosition = 2;
            ugCustNameColumn.Width = 297;
            ugCustCheckColumn.DataType = typeof(bool);
            ugCustCheckColumn.Header.Caption = "";
            ugCustCheckColumn.Header.VisiblePosition = 1;
            ugCustCheckColumn.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox;
            ugCustCheckColumn.Width = 21;
            ultraGridBand1.Columns.AddRange(new object[] {
            ugCustIDColumn,
            ugCustNameColumn,
            ugCustCheckColumn});
            this.ugDistributors.DisplayLayout.BandsSerializer.Add(ultraGridBand1);
            appearance3.BackColor = System.Drawing.Color.Transparent;
            appearance3.BackColor2 = System.Drawing.Color.Transparent;
            this.ugDistributors.DisplayLayout.GroupByBox.Appearance = appearance3;
            this.ugDistributors.DisplayLayout.GroupByBox.Hidden = true;
            this.ugDistributors.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No;
            this.ugDistributors.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False;
            this.ugDistributors.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False;
            this.ugDistributors.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            this.ugDistributors.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            this.ugDistributors.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
            this.ugDistributors.Dock = System.Windows.Forms.DockStyle.Fill;
            this.ugDistributors.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ugDistributors.Location = new System.Drawing.Point(0, 23);
            this.ugDistributors.Name = "ugDistributors";
            this.ugDistributors.Size = new System.Drawing.Size(320, 167);
            this.ugDistributors.TabIndex = 8;
            this.ugDistributors.ClickCell += new Infragistics.Win.UltraWinGrid.ClickCellEventHandler(this.ugDistributors_ClickCell);
            // uTxtCustomerSearch
            this.uTxtCustomerSearch.Dock = System.Windows.Forms.DockStyle.Top;
            this.uTxtCustomerSearch.Location = new System.Drawing.Point(0, 0);
            this.uTxtCustomerSearch.Name = "uTxtCustomerSearch";
            this.uTxtCustomerSearch.NullText = "Search ...";
            this.uTxtCustomerSearch.Size = new System.Drawing.Size(320, 23);
            this.uTxtCustomerSearch.TabIndex = 12;
            this.uTxtCustomerSearch.TextChanged += new System.EventHandler(this.uTxtCustomerSearch_TextChanged);
            // ugReportOption
            this.ugReportOption.Controls.Add(this.uOptReportOption);
            this.ugReportOption.Location = new System.Drawing.Point(13, 157);
            this.ugReportOption.Name = "ugReportOption";
            this.ugReportOption.Size = new System.Drawing.Size(321, 48);
            this.ugReportOption.TabIndex = 9;
            this.ugReportOption.Text = "Report Option";
            // uOptReportOption
            this.uOptReportOption.BorderStyle = Infragistics.Win.UIElementBorderStyle.None;
            this.uOptReportOption.CheckedIndex = 0;
            valueListItem16.DataValue = "All Fields";
            valueListItem16.DisplayText = "All Fields";
            valueListItem17.DataValue = "Mandetory Fields";
            valueListItem17.DisplayText = "Mandetory Fields";
            valueListItem18.DataValue = "Optional Fields";
            valueListItem18.DisplayText = "Optional Fields";
            this.uOptReportOption.Items.AddRange(new Infragistics.Win.ValueListItem[] {
            valueListItem16,
            valueListItem17,
            valueListItem18});
            this.uOptReportOption.ItemSpacingHorizontal = 10;
            this.uOptReportOption.Location = new System.Drawing.Point(6, 21);
            this.uOptReportOption.Name = "uOptReportOption";
            this.uOptReportOption.Size = new System.Drawing.Size(309, 20);
            this.uOptReportOption.TabIndex = 4;
            this.uOptReportOption.Text = "All Fields";
            // bgWorker
            this.bgWorker.DoWork += new System.ComponentModel.DoWorkEventHandler(this.bgWorker_DoWork);
            this.bgWorker.RunWorkerCompleted += new System.ComponentModel.RunWorkerCompletedEventHandler(this.bgWorker_RunWorkerCompleted);
            // CustomerDetailsForm
            this.AutoScaleDimensions = new System.Drawing.SizeF(7F, 14F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(719, 283);
            this.Controls.Add(this.uPanelBody);
            this.Controls.Add(this.uPanelBottom);
            this.Name = "CustomerDetailsForm";
            this.Text = "Customer Detail";
            this.Load += new System.EventHandler(this.CustomerDetailsForm_Load);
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
            this.ultraPanel1.ClientArea.PerformLayout();
            this.ultraPanel1.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ugDistributors)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtCustomerSearch)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ugReportOption)).EndInit();
            this.ugReportOption.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.uOptReportOption)).EndInit();
            this.ResumeLayout(false);

        }

        #endregion
    }
}
