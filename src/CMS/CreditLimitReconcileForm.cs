/*
 * Lets the user pick sales executives by level, derives the active customers assigned to them, and
 * previews a credit-limit reconcile report for the chosen customers. Choosing a level reloads the
 * executive grid and checks every row. Through the executive check-all handler, that rebinds and
 * checks the customer grid. Preview reads the checked, visible customer IDs and today's date, and
 * a BackgroundWorker builds the report data off the UI thread. Its completion handler restores the
 * controls and opens the preview.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Linq;
using System.Windows.Forms;
using Infragistics.Win.UltraWinGrid;
using Microsoft.Reporting.WinForms;
using SELRADEX.ServerData;
using SELRADEX.Services;
using SELRADEX.Utils;

namespace CMS
{
    public class CreditLimitReconcileForm : BaseForm
    {
        private BackgroundWorker bgWorker;
        private Infragistics.Win.Misc.UltraPanel uPanelBottom;
        private Infragistics.Win.Misc.UltraButton uBtnPreview;
        private Infragistics.Win.Misc.UltraButton uBtnClose;
        private Infragistics.Win.Misc.UltraPanel uPanelBody;
        private Infragistics.Win.Misc.UltraPanel ultraPanel1;
        private Infragistics.Win.UltraWinGrid.UltraGrid ugExecutives;
        private Infragistics.Win.UltraWinEditors.UltraCheckEditor chkExecutives;
        private Infragistics.Win.Misc.UltraPanel panelProduct;
        private Infragistics.Win.UltraWinGrid.UltraGrid ugCustomers;
        private Infragistics.Win.UltraWinEditors.UltraCheckEditor chkCustomers;
        private Infragistics.Win.Misc.UltraLabel lblLoaderMsg;
        private PictureBox pictureBoxLoader;
        private Infragistics.Win.UltraWinEditors.UltraComboEditor uCmbExecutiveLevel;
        private Infragistics.Win.Misc.UltraLabel ultraLabel2;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtCustomerSearch;
        private System.ComponentModel.IContainer components = null;

        public CreditLimitReconcileForm()
        {
            InitializeComponent();
        }

        private void CreditLimitReconcileForm_Load(object sender, EventArgs e)
        {
            LoadExecutiveLevel(uCmbExecutiveLevel);
        }

        /// <summary>
        /// Setting Checked after the reload checks every new executive row and rebinds customers
        /// through chkExecutives_CheckStateChanged. The Unchecked assignment first makes that
        /// second assignment a real state change, so the event fires.
        /// </summary>
        private void uCmbExecutiveLevel_ValueChanged(object sender, EventArgs e)
        {
            chkExecutives.CheckState = CheckState.Unchecked;

            LoadExecutives(InventoryID, (int)uCmbExecutiveLevel.Value, ugExecutives);

            chkExecutives.CheckState = CheckState.Checked;
        }

        private void chkExecutives_CheckStateChanged(object sender, EventArgs e)
        {
            // Every executive row follows the header box, and the customer list is then rebuilt
            // from the new selection.
            foreach (var item in ugExecutives.Rows)
            {
                item.Cells["Check"].Value = chkExecutives.CheckState;
            }

            BindCustomers();
        }

        private void chkCustomers_CheckStateChanged(object sender, EventArgs e)
        {
            foreach (var item in ugCustomers.Rows)
            {
                item.Cells["Check"].Value = chkCustomers.CheckState;
            }
        }

        /// <summary>
        /// The layout sets AllowUpdate to False and CellClickAction to RowSelect, so the check cell
        /// is flipped here in code. Customers are rebound after any click on this grid, even a
        /// click outside the checkbox column.
        /// </summary>
        private void ugExecutives_ClickCell(object sender, ClickCellEventArgs e)
        {
            if (e.Cell.StyleResolved == Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox)
            {
                bool val = (bool)e.Cell.Value;

                if (val)
                {
                    e.Cell.SetValue(false, true);
                }
                else
                {
                    e.Cell.SetValue(true, true);
                }
            }

            BindCustomers();
        }

        /// <summary>
        /// Customer checks are only read when Preview is pressed, so toggling one does not rebind
        /// anything.
        /// </summary>
        private void ugCustomers_ClickCell(object sender, Infragistics.Win.UltraWinGrid.ClickCellEventArgs e)
        {
            if (e.Cell.StyleResolved == Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox)
            {
                bool val = (bool)e.Cell.Value;

                if (val)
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
            // The button stays disabled until RunWorkerCompleted, so a second click cannot start
            // the worker while it is busy. The Refresh calls paint the loader now, before the
            // handler returns.
            uBtnPreview.Enabled = false;
            pictureBoxLoader.Visible = lblLoaderMsg.Visible = true;
            pictureBoxLoader.Refresh();
            lblLoaderMsg.Refresh();

            DateTime? Date = DateTime.Today;

            // Only rows that are checked and not hidden by the search box are reported. For
            // example, IDs 12 and 40 become "12|40", and no selection gives an empty string.
            string[] selectedCustomerIds = (from r in ugCustomers.Rows where ((bool)r.Cells["Check"].Value) && r.Hidden == false select Convert.ToString(r.Cells["ID"].Value)).ToArray();

            string CustomerIds = string.Join("|", selectedCustomerIds);

            object[] Params = { Date, CustomerIds };
            bgWorker.RunWorkerAsync(Params);
        }

        /// <summary>
        /// Runs on a worker thread. The argument is the object array built in uBtnPreview_Click,
        /// and the result goes to bgWorker_RunWorkerCompleted.
        /// </summary>
        private void bgWorker_DoWork(object sender, DoWorkEventArgs e)
        {
            object[] p = (object[])e.Argument;
            e.Result = GetReportObjects(Convert.ToDateTime(p[0]), (string)(p[1]));
        }

        private void bgWorker_RunWorkerCompleted(object sender, RunWorkerCompletedEventArgs e)
        {

            // The UI is restored first, so the form becomes usable again on every outcome:
            // cancelled, failed or succeeded.
            uBtnPreview.Enabled = true;
            pictureBoxLoader.Visible = lblLoaderMsg.Visible = false;
            pictureBoxLoader.Refresh();
            lblLoaderMsg.Refresh();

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
                // When there is no result object, no preview is opened.
                if (e.Result != null)
                {
                    BaseForm.LocalReportSourceAndParams Result = e.Result as BaseForm.LocalReportSourceAndParams;

                    PreviewReport(Result, "CMS.Reports.Creditlimit.CreditLimitReconcileReport.rdlc");
                }
            }
        }

        /// <summary>
        /// Each keystroke first unhides a row and then hides it if its Name does not start with the
        /// typed text, ignoring case. Typing "ab" keeps "Abbott" and hides "Cabot". Empty text
        /// matches every name, so clearing the box shows all rows.
        /// </summary>
        private void uTxtCustomerSearch_TextChanged(object sender, EventArgs e)
        {
            foreach (var item in ugCustomers.Rows)
            {
                item.Hidden = false;

                if (!Convert.ToString(item.Cells["Name"].Value).StartsWith(uTxtCustomerSearch.Text, StringComparison.OrdinalIgnoreCase))
                {
                    item.Hidden = true;
                }
            }
        }

        /// <summary>
        /// Customers are fetched for the inventory, the selected level and every checked executive
        /// ID, and only ID and Name are bound. The Unchecked-then-Checked pair makes
        /// chkCustomers_CheckStateChanged fire and check each freshly bound row.
        /// </summary>
        private void BindCustomers()
        {
            long[] IDs = (from r in ugExecutives.Rows where (((bool)r.Cells["Check"].Value) == true) select (long)r.Cells["ID"].Value).ToArray();

            chkCustomers.CheckState = CheckState.Unchecked;

            List<selradex_customer_master> list = CustomerService.GetAllActiveByEmployeesAndInventory((int)InventoryID, (int)uCmbExecutiveLevel.Value, IDs);

            ugCustomers.DataSource = (from r in list select new { r.ID, r.Name }).ToList();
            ugCustomers.DataBind();

            chkCustomers.CheckState = CheckState.Checked;
        }

        /// <summary>
        /// Date needs a value because Date.Value is read below; the only caller in this form passes
        /// today's date. The rows are exposed to the report as dataset "dsR1".
        /// </summary>
        protected LocalReportSourceAndParams GetReportObjects(DateTime? Date, string CustomerIds)
        {
            List<cms_usp_customer_creditlimit_reconcile_Result> proc = CMSReportingService.GetCreditlimitReconcile(Date, CustomerIds);

            ReportDataSource reportDataSource = new ReportDataSource("dsR1", proc);

            IList<ReportParameter> paramList = new List<ReportParameter>();


            // The report shows the date as day/month/year with a "Date: " prefix.
            paramList.Add(new ReportParameter("rptParam", string.Format("Date: {0}", Date.Value.ToString("dd/MM/yyyy"))));

            LocalReportSourceAndParams sourceAndParams = new LocalReportSourceAndParams();
            sourceAndParams.ReportDataSources = new[] { reportDataSource };
            sourceAndParams.ReportParameters = paramList;

            return sourceAndParams;
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        /// <summary>
        /// Both grids get a hidden ID column, a Name column and a bool Check column shown as a
        /// checkbox. This code also attaches the Load, ValueChanged, CheckStateChanged, ClickCell,
        /// TextChanged and worker handlers used above.
        /// </summary>
        private void InitializeComponent()
        {
            Infragistics.Win.Appearance appearance1 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance2 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance3 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand1 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn1 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ID");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn2 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Name");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn3 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Check", 0);
            Infragistics.Win.Appearance appearance4 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance5 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand2 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn4 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ID");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn5 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Name");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn6 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Check", 0);
            Infragistics.Win.Appearance appearance6 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance7 = new Infragistics.Win.Appearance();
            this.bgWorker = new System.ComponentModel.BackgroundWorker();
            this.uPanelBottom = new Infragistics.Win.Misc.UltraPanel();
            this.lblLoaderMsg = new Infragistics.Win.Misc.UltraLabel();
            this.pictureBoxLoader = new System.Windows.Forms.PictureBox();
            this.uBtnPreview = new Infragistics.Win.Misc.UltraButton();
            this.uBtnClose = new Infragistics.Win.Misc.UltraButton();
            this.uPanelBody = new Infragistics.Win.Misc.UltraPanel();
            this.uCmbExecutiveLevel = new Infragistics.Win.UltraWinEditors.UltraComboEditor();
            this.ultraLabel2 = new Infragistics.Win.Misc.UltraLabel();
            this.panelProduct = new Infragistics.Win.Misc.UltraPanel();
            this.ugCustomers = new Infragistics.Win.UltraWinGrid.UltraGrid();
            this.uTxtCustomerSearch = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.chkCustomers = new Infragistics.Win.UltraWinEditors.UltraCheckEditor();
            this.ultraPanel1 = new Infragistics.Win.Misc.UltraPanel();
            this.ugExecutives = new Infragistics.Win.UltraWinGrid.UltraGrid();
            this.chkExecutives = new Infragistics.Win.UltraWinEditors.UltraCheckEditor();
            this.uPanelBottom.ClientArea.SuspendLayout();
            this.uPanelBottom.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.pictureBoxLoader)).BeginInit();
            this.uPanelBody.ClientArea.SuspendLayout();
            this.uPanelBody.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.uCmbExecutiveLevel)).BeginInit();
            this.panelProduct.ClientArea.SuspendLayout();
            this.panelProduct.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ugCustomers)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtCustomerSearch)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.chkCustomers)).BeginInit();
            this.ultraPanel1.ClientArea.SuspendLayout();
            this.ultraPanel1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ugExecutives)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.chkExecutives)).BeginInit();
            this.SuspendLayout();
            // 
            // bgWorker
            // 
            this.bgWorker.WorkerReportsProgress = true;
            this.bgWorker.DoWork += new System.ComponentModel.DoWorkEventHandler(this.bgWorker_DoWork);
            this.bgWorker.RunWorkerCompleted += new System.ComponentModel.RunWorkerCompletedEventHandler(this.bgWorker_RunWorkerCompleted);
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
            this.uPanelBottom.Location = new System.Drawing.Point(4, 375);
            this.uPanelBottom.Name = "uPanelBottom";
            this.uPanelBottom.Size = new System.Drawing.Size(519, 30);
            this.uPanelBottom.TabIndex = 66;
            // 
            // lblLoaderMsg
            // 
            appearance1.TextVAlignAsString = "Middle";
            this.lblLoaderMsg.Appearance = appearance1;
            this.lblLoaderMsg.AutoSize = true;
            this.lblLoaderMsg.Dock = System.Windows.Forms.DockStyle.Fill;
            this.lblLoaderMsg.Font = new System.Drawing.Font("Tahoma", 9.75F);
            this.lblLoaderMsg.Location = new System.Drawing.Point(106, 0);
            this.lblLoaderMsg.Name = "lblLoaderMsg";
            this.lblLoaderMsg.Size = new System.Drawing.Size(259, 30);
            this.lblLoaderMsg.TabIndex = 45;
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
            this.pictureBoxLoader.TabIndex = 44;
            this.pictureBoxLoader.TabStop = false;
            this.pictureBoxLoader.Visible = false;
            // 
            // uBtnPreview
            // 
            appearance2.Image = global::CMS.Properties.Resources.Preview;
            this.uBtnPreview.Appearance = appearance2;
            this.uBtnPreview.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnPreview.Location = new System.Drawing.Point(365, 0);
            this.uBtnPreview.Name = "uBtnPreview";
            this.uBtnPreview.Size = new System.Drawing.Size(79, 30);
            this.uBtnPreview.TabIndex = 16;
            this.uBtnPreview.Text = "Preview";
            this.uBtnPreview.Click += new System.EventHandler(this.uBtnPreview_Click);
            // 
            // uBtnClose
            // 
            appearance3.Image = global::CMS.Properties.Resources.close;
            this.uBtnClose.Appearance = appearance3;
            this.uBtnClose.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnClose.Location = new System.Drawing.Point(444, 0);
            this.uBtnClose.Name = "uBtnClose";
            this.uBtnClose.Size = new System.Drawing.Size(75, 30);
            this.uBtnClose.TabIndex = 17;
            this.uBtnClose.Text = "Close";
            // 
            // uPanelBody
            // 
            // 
            // uPanelBody.ClientArea
            // 
            this.uPanelBody.ClientArea.Controls.Add(this.uCmbExecutiveLevel);
            this.uPanelBody.ClientArea.Controls.Add(this.ultraLabel2);
            this.uPanelBody.ClientArea.Controls.Add(this.panelProduct);
            this.uPanelBody.ClientArea.Controls.Add(this.ultraPanel1);
            this.uPanelBody.Dock = System.Windows.Forms.DockStyle.Fill;
            this.uPanelBody.Location = new System.Drawing.Point(4, 26);
            this.uPanelBody.Name = "uPanelBody";
            this.uPanelBody.Size = new System.Drawing.Size(519, 349);
            this.uPanelBody.TabIndex = 68;
            // 
            // uCmbExecutiveLevel
            // 
            this.uCmbExecutiveLevel.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList;
            this.uCmbExecutiveLevel.Location = new System.Drawing.Point(9, 29);
            this.uCmbExecutiveLevel.Name = "uCmbExecutiveLevel";
            this.uCmbExecutiveLevel.Size = new System.Drawing.Size(228, 23);
            this.uCmbExecutiveLevel.TabIndex = 75;
            this.uCmbExecutiveLevel.ValueChanged += new System.EventHandler(this.uCmbExecutiveLevel_ValueChanged);
            // 
            // ultraLabel2
            // 
            this.ultraLabel2.AutoSize = true;
            this.ultraLabel2.Location = new System.Drawing.Point(8, 7);
            this.ultraLabel2.Name = "ultraLabel2";
            this.ultraLabel2.Size = new System.Drawing.Size(150, 16);
            this.ultraLabel2.TabIndex = 74;
            this.ultraLabel2.Text = "Sales Representative Level";
            // 
            // panelProduct
            // 
            // 
            // panelProduct.ClientArea
            // 
            this.panelProduct.ClientArea.Controls.Add(this.ugCustomers);
            this.panelProduct.ClientArea.Controls.Add(this.uTxtCustomerSearch);
            this.panelProduct.ClientArea.Controls.Add(this.chkCustomers);
            this.panelProduct.Location = new System.Drawing.Point(258, 58);
            this.panelProduct.Name = "panelProduct";
            this.panelProduct.Size = new System.Drawing.Size(247, 278);
            this.panelProduct.TabIndex = 66;
            // 
            // ugCustomers
            // 
            this.ugCustomers.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns;
            ultraGridColumn1.Header.VisiblePosition = 0;
            ultraGridColumn1.Hidden = true;
            ultraGridColumn2.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.True;
            ultraGridColumn2.Header.Caption = "Customers";
            ultraGridColumn2.Header.VisiblePosition = 2;
            ultraGridColumn2.Width = 225;
            ultraGridColumn3.DataType = typeof(bool);
            ultraGridColumn3.Header.Caption = "";
            ultraGridColumn3.Header.VisiblePosition = 1;
            ultraGridColumn3.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox;
            ultraGridColumn3.Width = 20;
            ultraGridBand1.Columns.AddRange(new object[] {
            ultraGridColumn1,
            ultraGridColumn2,
            ultraGridColumn3});
            this.ugCustomers.DisplayLayout.BandsSerializer.Add(ultraGridBand1);
            appearance4.BackColor = System.Drawing.Color.Transparent;
            appearance4.BackColor2 = System.Drawing.Color.Transparent;
            this.ugCustomers.DisplayLayout.GroupByBox.Appearance = appearance4;
            this.ugCustomers.DisplayLayout.GroupByBox.Hidden = true;
            this.ugCustomers.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No;
            this.ugCustomers.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False;
            this.ugCustomers.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False;
            this.ugCustomers.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            this.ugCustomers.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            this.ugCustomers.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
            this.ugCustomers.Dock = System.Windows.Forms.DockStyle.Fill;
            this.ugCustomers.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ugCustomers.Location = new System.Drawing.Point(0, 42);
            this.ugCustomers.Name = "ugCustomers";
            this.ugCustomers.Size = new System.Drawing.Size(247, 236);
            this.ugCustomers.TabIndex = 1;
            this.ugCustomers.ClickCell += new Infragistics.Win.UltraWinGrid.ClickCellEventHandler(this.ugCustomers_ClickCell);
            // 
            // uTxtCustomerSearch
            // 
            this.uTxtCustomerSearch.Dock = System.Windows.Forms.DockStyle.Top;
            this.uTxtCustomerSearch.Location = new System.Drawing.Point(0, 19);
            this.uTxtCustomerSearch.Name = "uTxtCustomerSearch";
            this.uTxtCustomerSearch.NullText = "Search ...";
            this.uTxtCustomerSearch.Size = new System.Drawing.Size(247, 23);
            this.uTxtCustomerSearch.TabIndex = 11;
            this.uTxtCustomerSearch.TextChanged += new System.EventHandler(this.uTxtCustomerSearch_TextChanged);
            // 
            // chkCustomers
            // 
            appearance5.FontData.Name = "Tahoma";
            appearance5.FontData.SizeInPoints = 9F;
            this.chkCustomers.Appearance = appearance5;
            this.chkCustomers.AutoSize = true;
            this.chkCustomers.Dock = System.Windows.Forms.DockStyle.Top;
            this.chkCustomers.Location = new System.Drawing.Point(0, 0);
            this.chkCustomers.Margin = new System.Windows.Forms.Padding(3, 2, 3, 2);
            this.chkCustomers.Name = "chkCustomers";
            this.chkCustomers.Size = new System.Drawing.Size(247, 19);
            this.chkCustomers.TabIndex = 0;
            this.chkCustomers.Text = "(Check All)";
            this.chkCustomers.CheckStateChanged += new System.EventHandler(this.chkCustomers_CheckStateChanged);
            // 
            // ultraPanel1
            // 
            // 
            // ultraPanel1.ClientArea
            // 
            this.ultraPanel1.ClientArea.Controls.Add(this.ugExecutives);
            this.ultraPanel1.ClientArea.Controls.Add(this.chkExecutives);
            this.ultraPanel1.Location = new System.Drawing.Point(9, 58);
            this.ultraPanel1.Name = "ultraPanel1";
            this.ultraPanel1.Size = new System.Drawing.Size(229, 278);
            this.ultraPanel1.TabIndex = 65;
            // 
            // ugExecutives
            // 
            this.ugExecutives.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns;
            ultraGridColumn4.Header.VisiblePosition = 0;
            ultraGridColumn4.Hidden = true;
            ultraGridColumn5.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.True;
            ultraGridColumn5.Header.Caption = "Executives";
            ultraGridColumn5.Header.VisiblePosition = 2;
            ultraGridColumn5.Width = 208;
            ultraGridColumn6.DataType = typeof(bool);
            ultraGridColumn6.Header.Caption = "";
            ultraGridColumn6.Header.VisiblePosition = 1;
            ultraGridColumn6.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox;
            ultraGridColumn6.Width = 19;
            ultraGridBand2.Columns.AddRange(new object[] {
            ultraGridColumn4,
            ultraGridColumn5,
            ultraGridColumn6});
            this.ugExecutives.DisplayLayout.BandsSerializer.Add(ultraGridBand2);
            appearance6.BackColor = System.Drawing.Color.Transparent;
            appearance6.BackColor2 = System.Drawing.Color.Transparent;
            this.ugExecutives.DisplayLayout.GroupByBox.Appearance = appearance6;
            this.ugExecutives.DisplayLayout.GroupByBox.Hidden = true;
            this.ugExecutives.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No;
            this.ugExecutives.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False;
            this.ugExecutives.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False;
            this.ugExecutives.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            this.ugExecutives.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            this.ugExecutives.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
            this.ugExecutives.Dock = System.Windows.Forms.DockStyle.Fill;
            this.ugExecutives.Font = new System.Drawing.Font("Tahoma", 9F);
            this.ugExecutives.Location = new System.Drawing.Point(0, 19);
            this.ugExecutives.Name = "ugExecutives";
            this.ugExecutives.Size = new System.Drawing.Size(229, 259);
            this.ugExecutives.TabIndex = 1;
            this.ugExecutives.ClickCell += new Infragistics.Win.UltraWinGrid.ClickCellEventHandler(this.ugExecutives_ClickCell);
            // 
            // chkExecutives
            // 
            appearance7.FontData.Name = "Tahoma";
            appearance7.FontData.SizeInPoints = 9F;
            this.chkExecutives.Appearance = appearance7;
            this.chkExecutives.AutoSize = true;
            this.chkExecutives.Dock = System.Windows.Forms.DockStyle.Top;
            this.chkExecutives.Location = new System.Drawing.Point(0, 0);
            this.chkExecutives.Margin = new System.Windows.Forms.Padding(3, 2, 3, 2);
            this.chkExecutives.Name = "chkExecutives";
            this.chkExecutives.Size = new System.Drawing.Size(229, 19);
            this.chkExecutives.TabIndex = 0;
            this.chkExecutives.Text = "(Check All)";
            this.chkExecutives.CheckStateChanged += new System.EventHandler(this.chkExecutives_CheckStateChanged);
            // 
            // CreditLimitReconcileForm
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(7F, 14F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(527, 409);
            this.Controls.Add(this.uPanelBody);
            this.Controls.Add(this.uPanelBottom);
            this.Name = "CreditLimitReconcileForm";
            this.Text = "Credit Limit Reconcile";
            this.Load += new System.EventHandler(this.CreditLimitReconcileForm_Load);
            this.Controls.SetChildIndex(this.uPanelBottom, 0);
            this.Controls.SetChildIndex(this.uPanelBody, 0);
            this.uPanelBottom.ClientArea.ResumeLayout(false);
            this.uPanelBottom.ClientArea.PerformLayout();
            this.uPanelBottom.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.pictureBoxLoader)).EndInit();
            this.uPanelBody.ClientArea.ResumeLayout(false);
            this.uPanelBody.ClientArea.PerformLayout();
            this.uPanelBody.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.uCmbExecutiveLevel)).EndInit();
            this.panelProduct.ClientArea.ResumeLayout(false);
            this.panelProduct.ClientArea.PerformLayout();
            this.panelProduct.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ugCustomers)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.uTxtCustomerSearch)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.chkCustomers)).EndInit();
            this.ultraPanel1.ClientArea.ResumeLayout(false);
            this.ultraPanel1.ClientArea.PerformLayout();
            this.ultraPanel1.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.ugExecutives)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.chkExecutives)).EndInit();
            this.ResumeLayout(false);

        }
    }
}
