/*
 * Shows approved distributorships in a grid, filters it by an organization-name prefix, opens a
 * customer editor for the selected row, and prints a report for it. The grid is filled once on
 * Load. Print reads the selected ID on the UI thread, then fetches the main report data on the
 * BackgroundWorker while the activity indicator runs. The completion handler stops the indicator
 * and hands the result to PreviewReport. PreviewReport opens the viewer, whose SubreportProcessing
 * handler loads nine more datasets for each subreport request.
 */
using Infragistics.Win.Misc;
using Infragistics.Win.UltraWinEditors;
using Infragistics.Win.UltraWinGrid;
using Microsoft.Reporting.WinForms;
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using SELRADEX.ServerData;
using SELRADEX.Services;

namespace CMS
{
    public class ApprovedDistributorshipViewForm : BaseForm
    {
        private UltraPanel uPanelBottom;
        private UltraButton uBtnAdd;
        private UltraButton uBtnClose;
        private UltraPanel uPanelBody;
        private UltraPanel uPanelSearch;
        private UltraTextEditor uTxtSearch;
        private UltraButton uBtnFind;
        private UltraButton uBtnPreview;
        private UltraGrid ugResult;
        /// <summary>
        /// Visible and animating only from the start of a print request until the worker's
        /// completion handler runs.
        /// </summary>
        private Infragistics.Win.UltraActivityIndicator.UltraActivityIndicator uaiLoader;
        /// <summary>
        /// Its DoWork and RunWorkerCompleted handlers are wired in InitializeComponent. It fetches
        /// report data off the UI thread.
        /// </summary>
        private BackgroundWorker bgWorker;

        private System.ComponentModel.IContainer components = null;

        public ApprovedDistributorshipViewForm()
        {
            InitializeComponent();
        }

        private void ApprovedDistributorshipViewForm_Load(object sender, EventArgs e)
        {
            // Loads synchronously on the UI thread, so the form waits for DistributorService
            // before it is usable.
            BindGridView();
        }

        private void ugResult_InitializeRow(object sender, InitializeRowEventArgs e)
        {
            // InitializeRow fires for each row as it is bound. Only rows whose CustomerID cell is
            // non-null get the icon in the OrganizationName cell.
            if (e.Row.Cells["CustomerID"].Value != null)
            {
                e.Row.Cells["OrganizationName"].Appearance.Image = CMS.Properties.Resources.man;
                e.Row.Cells["OrganizationName"].Appearance.ImageHAlign = Infragistics.Win.HAlign.Left;
                e.Row.Cells["OrganizationName"].Appearance.ImageVAlign = Infragistics.Win.VAlign.Middle;
            }
        }

        private void uBtnFind_Click(object sender, EventArgs e)
        {
            var rowCol = ugResult.Rows;
            // The query is deferred and only runs in the second loop, after every row is hidden.
            // Matching is a case-insensitive ordinal prefix test: "ag" matches "Agro Traders" but
            // not "Best Agro". Empty search text matches every row, which shows them all again.
            var searchResults = from r in ugResult.Rows
                                where r.Cells["OrganizationName"].Value.ToString().StartsWith(uTxtSearch.Text, StringComparison.OrdinalIgnoreCase)
                                select r;

            // Hiding everything first means rows that do not match stay hidden.
            foreach (var r in rowCol) r.Hidden = true;

            foreach (var r in searchResults) r.Hidden = false;
        }

        private void uBtnAdd_Click(object sender, EventArgs e)
        {
            if (ugResult.Selected.Rows.Count <= 0)
            {
                ShowWarning("Please select at least one distributorship to add as customer.");
                return;
            }

            // Only the first selected row is used. The cast requires the ID cell to hold a boxed
            // long.
            var appdId = (long)ugResult.Selected.Rows[0].Cells["ID"].Value;
            var frmOpening = new CustomerEditorForm { Id = appdId };
            OpenForm(frmOpening, this);
        }

        private void uBtnPreview_Click(object sender, EventArgs e)
        {
            if (ugResult.Selected.Rows.Count <= 0)
            {
                ShowWarning("Please select at least one distributorship to print.");
                return;
            }

            // RunWorkerAsync throws InvalidOperationException while the worker is busy, so a
            // second click during a print is ignored instead.
            if (bgWorker.IsBusy)
            {
                return;
            }

            // The ID is read here on the UI thread, because DoWork runs on a pool thread and does
            // not touch the grid.
            var distributorshipId = (long)ugResult.Selected.Rows[0].Cells["ID"].Value;

            // Activate
            uaiLoader.Visible = true;
            uaiLoader.AnimationEnabled = true;
            uaiLoader.Start();

            // DoWork unpacks index 0 of this array back into a long.
            object[] arguments = { distributorshipId };
            bgWorker.RunWorkerAsync(arguments);
        }

        private void bgWorker_DoWork(object sender, DoWorkEventArgs e)
        {
            var arguments = (object[])e.Argument;
            // An exception thrown here does not crash the form. It arrives as e.Error in the
            // completion handler.
            e.Result = GetReportObjects((long)arguments[0]);
        }

        /// <summary>
        /// The indicator is stopped before the result is checked, so it stops whatever the outcome.
        /// </summary>
        private void bgWorker_RunWorkerCompleted(object sender, RunWorkerCompletedEventArgs e)
        {
            // Desactivate
            uaiLoader.Stop();
            uaiLoader.AnimationEnabled = false;
            uaiLoader.Visible = false;

            if (e.Cancelled)
            {
                ShowWarning("Cancelled!");
            }
            else if (e.Error != null)
            {
                ShowError("Error: " + e.Error.Message);
            }
            else if (e.Result != null)
            {
                LocalReportSourceAndParams SourceAndParams = e.Result as LocalReportSourceAndParams;
                PreviewReport(SourceAndParams);
            }
        }

        public void BindGridView()
        {
            var Distributorships = DistributorService.GetAllApprovedDistributors();
            // The bound collection defines the rows. Its ID, CustomerID and OrganizationName
            // members must match the designer's column keys.
            ugResult.DataSource = Distributorships;
            ugResult.DataBind();
        }

        protected void PreviewReport(LocalReportSourceAndParams SourceAndParams)
        {
            // The viewer is shown modeless and owned by this form, so this method returns
            // immediately.
            var rptViewer = new ViewerForm();
            rptViewer.Text = this.Text;
            rptViewer.rdlcReportViewer.LocalReport.ReportEmbeddedResource = "CMS.Reports.Distributorship.CustomerFormAllReport.rdlc";

            // Data sources are cleared before the fetched ones are added.
            rptViewer.rdlcReportViewer.LocalReport.DataSources.Clear();

            foreach (var source in SourceAndParams.ReportDataSources)
                rptViewer.rdlcReportViewer.LocalReport.DataSources.Add(source);

            rptViewer.rdlcReportViewer.LocalReport.EnableHyperlinks = true;
            rptViewer.rdlcReportViewer.LocalReport.EnableExternalImages = true;

            // Parameters and the subreport handler are set before RefreshReport, which is what
            // processes the report.
            rptViewer.rdlcReportViewer.LocalReport.SetParameters(SourceAndParams.ReportParameters);

            rptViewer.rdlcReportViewer.LocalReport.SubreportProcessing += SubreportProcessing;
            rptViewer.rdlcReportViewer.RefreshReport();
            rptViewer.Show(this);
        }

        protected LocalReportSourceAndParams GetReportObjects(long distributorshipId)
        {
            var dataRsR1 =  CMSReportingService.GetDistributorshipInfo(distributorshipId);
            // The name "dsR1" must match the dataset name inside the embedded RDLC.
            var dataSrR1 = new ReportDataSource("dsR1", dataRsR1);            

            IList<ReportParameter> rptParams = new List<ReportParameter>();
            // The format call just yields the text "All Fields".
            rptParams.Add(new ReportParameter("rptParam", String.Format("{0}", "All Fields")));

            LocalReportSourceAndParams SourceAndParams = new LocalReportSourceAndParams
            {
                ReportDataSources = new ReportDataSource[] { dataSrR1 },
                ReportParameters = rptParams,
            };

            return SourceAndParams;
        }

        private void SubreportProcessing(object sender, SubreportProcessingEventArgs e)
        {
            // The report engine raises this for each subreport instance. Every call reads the
            // first value of paramDistributorID and adds all nine datasets, dsSR1 to dsSR9,
            // whichever subreport asked. Each query converts the same parameter again.
            var data1 = CMSReportingService.GetDistributorshipPesticidesExp(Convert.ToInt64(e.Parameters["paramDistributorID"].Values[0]));
            var dataSr1 = new ReportDataSource("dsSR1", data1);
            e.DataSources.Add(dataSr1);

            var data2 = CMSReportingService.GetDistributorshipMicronutrientsExp(Convert.ToInt64(e.Parameters["paramDistributorID"].Values[0]));
            var dataSr2 = new ReportDataSource("dsSR2", data2);
            e.DataSources.Add(dataSr2);

            var data3 = CMSReportingService.GetDistributorshipMarketExp(Convert.ToInt64(e.Parameters["paramDistributorID"].Values[0]));
            var dataSr3 = new ReportDataSource("dsSR3", data3);
            e.DataSources.Add(dataSr3);

            var data4 = CMSReportingService.GetDistributorshipCropsCultivated(Convert.ToInt64(e.Parameters["paramDistributorID"].Values[0]));
            var dataSr4 = new ReportDataSource("dsSR4", data4);
            e.DataSources.Add(dataSr4);

            var data5 = CMSReportingService.GetDistributorshipHerbicidesSold(Convert.ToInt64(e.Parameters["paramDistributorID"].Values[0]));
            var dataSr5 = new ReportDataSource("dsSR5", data5);
            e.DataSources.Add(dataSr5);

            var data6 = CMSReportingService.GetDistributorshipFungicidesSold(Convert.ToInt64(e.Parameters["paramDistributorID"].Values[0]));
            var dataSr6 = new ReportDataSource("dsSR6", data6);
            e.DataSources.Add(dataSr6);

            var data7 = CMSReportingService.GetDistributorshipPesticidesSold(Convert.ToInt64(e.Parameters["paramDistributorID"].Values[0]));
            var dataSr7 = new ReportDataSource("dsSR7", data7);
            e.DataSources.Add(dataSr7);

            var data8 = CMSReportingService.GetDistributorshipMicronutrientsSold(Convert.ToInt64(e.Parameters["paramDistributorID"].Values[0]));
            var dataSr8 = new ReportDataSource("dsSR8", data8);
            e.DataSources.Add(dataSr8);

            var data9 = CMSReportingService.GetDistributorshipSalesPlan(Convert.ToInt64(e.Parameters["paramDistributorID"].Values[0]));
            var dataSr9 = new ReportDataSource("dsSR9", data9);
            e.DataSources.Add(dataSr9);
        }

        #region Windows Form Designer generated code

        /// <summary>
        /// Required method for Designer support - do not modify
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent()
        {
            Infragistics.Win.Appearance appearance31 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance37 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance32 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand2 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn23 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ID");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn24 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("CustomerID");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn25 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("OrganizationName");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn26 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("GroupIncharge");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn27 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Senior");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn28 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApprovedCreditLimit");
            Infragistics.Win.Appearance appearance36 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn29 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("VerifiedOn");
            Infragistics.Win.Appearance appearance35 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance33 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance34 = new Infragistics.Win.Appearance();
            this.uPanelBottom = new Infragistics.Win.Misc.UltraPanel();
            this.uaiLoader = new Infragistics.Win.UltraActivityIndicator.UltraActivityIndicator();
            this.uBtnPreview = new Infragistics.Win.Misc.UltraButton();
            this.uBtnAdd = new Infragistics.Win.Misc.UltraButton();
            this.uBtnClose = new Infragistics.Win.Misc.UltraButton();
            this.uPanelBody = new Infragistics.Win.Misc.UltraPanel();
            this.ugResult = new Infragistics.Win.UltraWinGrid.UltraGrid();
            this.uPanelSearch = new Infragistics.Win.Misc.UltraPanel();
            this.uTxtSearch = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uBtnFind = new Infragistics.Win.Misc.UltraButton();
            this.bgWorker = new System.ComponentModel.BackgroundWorker();
            this.uPanelBottom.ClientArea.SuspendLayout();
            this.uPanelBottom.SuspendLayout();
            this.uPanelBody.ClientArea.SuspendLayout();
            this.uPanelBody.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ugResult)).BeginInit();
            this.uPanelSearch.ClientArea.SuspendLayout();
            this.uPanelSearch.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtSearch)).BeginInit();
            this.SuspendLayout();
            // 
            // uPanelBottom
            // 
            // 
            // uPanelBottom.ClientArea
            // 
            this.uPanelBottom.ClientArea.Controls.Add(this.uaiLoader);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnPreview);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnAdd);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnClose);
            this.uPanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.uPanelBottom.Location = new System.Drawing.Point(4, 381);
            this.uPanelBottom.Name = "uPanelBottom";
            this.uPanelBottom.Size = new System.Drawing.Size(687, 30);
            this.uPanelBottom.TabIndex = 9;
            // 
            // uaiLoader
            // 
            this.uaiLoader.AnimationSpeed = 25;
            this.uaiLoader.CausesValidation = true;
            this.uaiLoader.Location = new System.Drawing.Point(282, 6);
            this.uaiLoader.Name = "uaiLoader";
            this.uaiLoader.Size = new System.Drawing.Size(131, 18);
            this.uaiLoader.TabIndex = 12;
            this.uaiLoader.TabStop = true;
            this.uaiLoader.Visible = false;
            // 
            // uBtnPreview
            // 
            appearance31.Image = global::CMS.Properties.Resources.Preview;
            this.uBtnPreview.Appearance = appearance31;
            this.uBtnPreview.Dock = System.Windows.Forms.DockStyle.Left;
            this.uBtnPreview.Location = new System.Drawing.Point(136, 0);
            this.uBtnPreview.Name = "uBtnPreview";
            this.uBtnPreview.Size = new System.Drawing.Size(70, 30);
            this.uBtnPreview.TabIndex = 11;
            this.uBtnPreview.Text = "Print";
            this.uBtnPreview.Click += new System.EventHandler(this.uBtnPreview_Click);
            // 
            // uBtnAdd
            // 
            appearance37.Image = global::CMS.Properties.Resources.Add;
            this.uBtnAdd.Appearance = appearance37;
            this.uBtnAdd.Dock = System.Windows.Forms.DockStyle.Left;
            this.uBtnAdd.Location = new System.Drawing.Point(0, 0);
            this.uBtnAdd.Name = "uBtnAdd";
            this.uBtnAdd.Size = new System.Drawing.Size(136, 30);
            this.uBtnAdd.TabIndex = 6;
            this.uBtnAdd.Text = "Add As Customer";
            this.uBtnAdd.Click += new System.EventHandler(this.uBtnAdd_Click);
            // 
            // uBtnClose
            // 
            appearance32.Image = global::CMS.Properties.Resources.close;
            this.uBtnClose.Appearance = appearance32;
            this.uBtnClose.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnClose.Location = new System.Drawing.Point(612, 0);
            this.uBtnClose.Name = "uBtnClose";
            this.uBtnClose.Size = new System.Drawing.Size(75, 30);
            this.uBtnClose.TabIndex = 10;
            this.uBtnClose.Text = "Close";
            // 
            // uPanelBody
            // 
            // 
            // uPanelBody.ClientArea
            // 
            this.uPanelBody.ClientArea.Controls.Add(this.ugResult);
            this.uPanelBody.ClientArea.Controls.Add(this.uPanelSearch);
            this.uPanelBody.Dock = System.Windows.Forms.DockStyle.Fill;
            this.uPanelBody.Location = new System.Drawing.Point(4, 27);
            this.uPanelBody.Name = "uPanelBody";
            this.uPanelBody.Size = new System.Drawing.Size(687, 354);
            this.uPanelBody.TabIndex = 10;
            // 
            // ugResult
            // 
            this.ugResult.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns;
            ultraGridColumn23.Header.VisiblePosition = 0;
            ultraGridColumn23.Hidden = true;
            ultraGridColumn24.Header.VisiblePosition = 1;
            ultraGridColumn24.Hidden = true;
            ultraGridColumn24.Width = 92;
            ultraGridColumn25.Header.Caption = "Organization";
            ultraGridColumn25.Header.VisiblePosition = 2;
            ultraGridColumn25.Width = 166;
            ultraGridColumn26.Header.Caption = "Group Incharge";
            ultraGridColumn26.Header.VisiblePosition = 3;
            ultraGridColumn26.Width = 143;
            ultraGridColumn27.Header.VisiblePosition = 4;
            ultraGridColumn27.Width = 135;
            appearance36.TextHAlignAsString = "Right";
            ultraGridColumn28.CellAppearance = appearance36;
            ultraGridColumn28.Format = "#0.00";
            ultraGridColumn28.Header.Caption = "Approved Creditlimit";
            ultraGridColumn28.Header.VisiblePosition = 5;
            ultraGridColumn28.Width = 135;
            appearance35.TextHAlignAsString = "Right";
            ultraGridColumn29.CellAppearance = appearance35;
            ultraGridColumn29.Format = "dd/MM/yyyy";
            ultraGridColumn29.Header.Caption = "Verified On";
            ultraGridColumn29.Header.VisiblePosition = 6;
            ultraGridColumn29.Width = 106;
            ultraGridBand2.Columns.AddRange(new object[] {
            ultraGridColumn23,
            ultraGridColumn24,
            ultraGridColumn25,
            ultraGridColumn26,
            ultraGridColumn27,
            ultraGridColumn28,
            ultraGridColumn29});
            this.ugResult.DisplayLayout.BandsSerializer.Add(ultraGridBand2);
            this.ugResult.DisplayLayout.GroupByBox.Hidden = true;
            this.ugResult.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No;
            this.ugResult.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False;
            this.ugResult.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False;
            this.ugResult.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            this.ugResult.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            this.ugResult.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
            this.ugResult.Dock = System.Windows.Forms.DockStyle.Fill;
            this.ugResult.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ugResult.Location = new System.Drawing.Point(0, 30);
            this.ugResult.Name = "ugResult";
            this.ugResult.Size = new System.Drawing.Size(687, 324);
            this.ugResult.TabIndex = 6;
            this.ugResult.InitializeRow += new Infragistics.Win.UltraWinGrid.InitializeRowEventHandler(this.ugResult_InitializeRow);
            // 
            // uPanelSearch
            // 
            // 
            // uPanelSearch.ClientArea
            // 
            this.uPanelSearch.ClientArea.Controls.Add(this.uTxtSearch);
            this.uPanelSearch.ClientArea.Controls.Add(this.uBtnFind);
            this.uPanelSearch.Dock = System.Windows.Forms.DockStyle.Top;
            this.uPanelSearch.Location = new System.Drawing.Point(0, 0);
            this.uPanelSearch.Name = "uPanelSearch";
            this.uPanelSearch.Size = new System.Drawing.Size(687, 30);
            this.uPanelSearch.TabIndex = 2;
            // 
            // uTxtSearch
            // 
            appearance33.Image = global::CMS.Properties.Resources.Search;
            appearance33.ImageHAlign = Infragistics.Win.HAlign.Right;
            appearance33.ImageVAlign = Infragistics.Win.VAlign.Middle;
            this.uTxtSearch.Appearance = appearance33;
            this.uTxtSearch.AutoSize = false;
            this.uTxtSearch.Dock = System.Windows.Forms.DockStyle.Fill;
            this.uTxtSearch.Location = new System.Drawing.Point(0, 0);
            this.uTxtSearch.Name = "uTxtSearch";
            this.uTxtSearch.Size = new System.Drawing.Size(612, 30);
            this.uTxtSearch.TabIndex = 1;
            // 
            // uBtnFind
            // 
            appearance34.Image = global::CMS.Properties.Resources.Find;
            this.uBtnFind.Appearance = appearance34;
            this.uBtnFind.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnFind.Location = new System.Drawing.Point(612, 0);
            this.uBtnFind.Name = "uBtnFind";
            this.uBtnFind.Size = new System.Drawing.Size(75, 30);
            this.uBtnFind.TabIndex = 2;
            this.uBtnFind.Text = "Find";
            this.uBtnFind.Click += new System.EventHandler(this.uBtnFind_Click);
            // 
            // bgWorker
            // 
            this.bgWorker.DoWork += new System.ComponentModel.DoWorkEventHandler(this.bgWorker_DoWork);
            this.bgWorker.RunWorkerCompleted += new System.ComponentModel.RunWorkerCompletedEventHandler(this.bgWorker_RunWorkerCompleted);
            // 
            // ApprovedDistributorshipViewForm
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(7F, 14F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(695, 415);
            this.Controls.Add(this.uPanelBody);
            this.Controls.Add(this.uPanelBottom);
            this.Name = "ApprovedDistributorshipViewForm";
            this.Text = "Approved Distributors";
            this.Load += new System.EventHandler(this.ApprovedDistributorshipViewForm_Load);
            this.Controls.SetChildIndex(this.uPanelBottom, 0);
            this.Controls.SetChildIndex(this.uPanelBody, 0);
            this.uPanelBottom.ClientArea.ResumeLayout(false);
            this.uPanelBottom.ResumeLayout(false);
            this.uPanelBody.ClientArea.ResumeLayout(false);
            this.uPanelBody.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ugResult)).EndInit();
            this.uPanelSearch.ClientArea.ResumeLayout(false);
            this.uPanelSearch.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.uTxtSearch)).EndInit();
            this.ResumeLayout(false);

        }

        #endregion Windows Form Designer generated code

        protected override void Dispose(bool disposing)
        {
            // Releases components only on explicit disposal, then lets BaseForm release its own
            // resources.
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }
    }
}
