/*
 * Shows credit limit requests in a grid, newest first, with a name search and buttons that open an
 * editor or a history form for the selected customer. On load, BindGridView fetches every request
 * from CreditLimitService and binds a projection of it to the grid. As the grid binds each row,
 * ugResult_InitializeRow fills the display-only LastStatus column from StatusId. The Add and View
 * handlers read only the first selected row and refuse rows whose status is pending.
 */
using Infragistics.Win;
using Infragistics.Win.Misc;
using Infragistics.Win.UltraWinEditors;
using Infragistics.Win.UltraWinGrid;
using Infragistics.Win.UltraWinMaskedEdit;
using System;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Collections.Generic;
using System.Linq;
using System.Windows.Forms;
using SELRADEX.Utils;
using SELRADEX.ServerData;
using SELRADEX.Services;

namespace CMS
{
    public class CreditLimitRequestViewForm : BaseForm
    {
        #region FormEvents

        public CreditLimitRequestViewForm()
        {
            InitializeComponent();
        }

        private void CreditLimitRequestViewForm_Load(object sender, EventArgs e)
        {
            BindGridView();
        }

        #endregion

        #region Event

        /// <summary>
        /// LastStatus is not one of the projected properties, so its text comes only from this
        /// handler. A row whose StatusId matches none of the branches keeps an empty status.
        /// </summary>
        private void ugResult_InitializeRow(object sender, InitializeRowEventArgs e)
        {
            // int.Equals(object) is true only when the cell holds a boxed int of the same value. A
            // StatusId of 0 is shown as APPROVED, the same as the Approved status.
            if (((int)CreditLimitStatus.Rejected).Equals(e.Row.Cells["StatusId"].Value))
            {
                e.Row.Cells["LastStatus"].Value = "REJECTED";
            }
            else if (((int)CreditLimitStatus.Approved).Equals(e.Row.Cells["StatusId"].Value) || 0.Equals(e.Row.Cells["StatusId"].Value))
            {
                e.Row.Cells["LastStatus"].Value = "APPROVED";
            }
            else if (((int)CreditLimitStatus.Pending).Equals(e.Row.Cells["StatusId"].Value))
            {
                e.Row.Cells["LastStatus"].Value = "PENDING";
            }
        }

        private void uBtnFind_Click(object sender, EventArgs e)
        {
            var rows = ugResult.Rows;
            // The match is a case-insensitive prefix of the customer name, so "ab" matches "ABC
            // Ltd". An empty search box matches every row and shows them all again.
            var res = this.ugResult.Rows.Where(r => r.Cells["Name"].Value.ToString().StartsWith(this.uTxtSearch.Text, StringComparison.OrdinalIgnoreCase));
            // Every row is hidden first and the matches are then unhidden, so rows hidden by an
            // earlier search reappear if they match the new text.
            foreach (var row in rows) row.Hidden = true;
            foreach (var row in res) row.Hidden = false;
        }

        private void uBtnAdd_Click(object sender, EventArgs e)
        {
            // Only the first selected row is used, even when several rows are selected.
            if (this.ugResult.Selected.Rows.Count > 0)
            {
                if (((int)CreditLimitStatus.Pending).Equals(this.ugResult.Selected.Rows[0].Cells["StatusId"].Value))
                {
                    ShowWarning("You have already send request for this customer.");
                    return;
                }
                // The editor form receives only the customer id, not the request id.
                var id = (long)this.ugResult.Selected.Rows[0].Cells["CustomerID"].Value;

                CreditLimitRequestEditorForm f = new CreditLimitRequestEditorForm();
                f.CustomerID = id;
                OpenForm(f, this);
                return;
            }
            ShowWarning("Please select at least one customer.");
        }

        public void BindGridView()
        {
            var req = CreditLimitService.GetAll();

            // The projected property names match the column keys set in InitializeComponent, which
            // is how the grid places each value. The list is sorted before binding, so the grid
            // starts in newest-first order.
            var creditRequest = req.Select(r => new
            {
                r.ID,
                r.CustomerID,
                r.Name,
                r.CurrentCreditLimit,
                r.RequestedOn,
                r.StatusId
            }).OrderByDescending(r => r.RequestedOn).ToList();

            ugResult.DataSource = creditRequest;
            ugResult.DataBind();
        }
        
        private void uBtnView_Click(object sender, EventArgs e)
        {
            if (this.ugResult.Selected.Rows.Count > 0)
            {
                if (((int)CreditLimitStatus.Pending).Equals(this.ugResult.Selected.Rows[0].Cells["StatusId"].Value))
                {
                    ShowWarning("You have already send request for this customer.");
                    return;
                }
                var customerId = (long)this.ugResult.Selected.Rows[0].Cells["CustomerID"].Value;

                CreditLimitHistoryViewForm f = new CreditLimitHistoryViewForm();
                // Unlike New Request, this passes both the request ID and the customer id to the
                // history form.
                f.Id = (long?)this.ugResult.Selected.Rows[0].Cells["ID"].Value;
                f.CustomerID = customerId;
                OpenForm(f, this);
                return;
            }
            ShowWarning("Please select at least one customer.");
        }

        #endregion

        #region WindowForm Designer generated code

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

        /// <summary>
        /// Required method for Designer support - do not modify
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent()
        {
            Infragistics.Win.Appearance appearance1 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance2 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance3 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand1 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugResultColumn1 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("CustomerID");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugResultColumn2 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Name");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugResultColumn3 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("CurrentCreditLimit");
            Infragistics.Win.Appearance appearance4 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugResultColumn4 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("RequestedOn");
            Infragistics.Win.Appearance appearance5 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugResultColumn5 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("StatusId");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugResultColumn6 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ID");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ugResultColumn7 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("LastStatus", 0);
            Infragistics.Win.Appearance appearance6 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance7 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance8 = new Infragistics.Win.Appearance();
            this.uPanelBottom = new Infragistics.Win.Misc.UltraPanel();
            this.uBtnView = new Infragistics.Win.Misc.UltraButton();
            this.uBtnAdd = new Infragistics.Win.Misc.UltraButton();
            this.uBtnClose = new Infragistics.Win.Misc.UltraButton();
            this.uPanelBody = new Infragistics.Win.Misc.UltraPanel();
            this.ugResult = new Infragistics.Win.UltraWinGrid.UltraGrid();
            this.uPanelSearch = new Infragistics.Win.Misc.UltraPanel();
            this.uTxtSearch = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            this.uBtnFind = new Infragistics.Win.Misc.UltraButton();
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
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnView);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnAdd);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnClose);
            this.uPanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.uPanelBottom.Location = new System.Drawing.Point(4, 381);
            this.uPanelBottom.Name = "uPanelBottom";
            this.uPanelBottom.Size = new System.Drawing.Size(707, 30);
            this.uPanelBottom.TabIndex = 9;
            // 
            // uBtnView
            // 
            appearance1.Image = global::CMS.Properties.Resources.report_icon;
            this.uBtnView.Appearance = appearance1;
            this.uBtnView.Dock = System.Windows.Forms.DockStyle.Left;
            this.uBtnView.Location = new System.Drawing.Point(109, 0);
            this.uBtnView.Name = "uBtnView";
            this.uBtnView.Size = new System.Drawing.Size(140, 30);
            this.uBtnView.TabIndex = 11;
            this.uBtnView.Text = "View Details";
            this.uBtnView.Click += new System.EventHandler(this.uBtnView_Click);
            // 
            // uBtnAdd
            // 
            appearance2.Image = global::CMS.Properties.Resources.Add;
            this.uBtnAdd.Appearance = appearance2;
            this.uBtnAdd.Dock = System.Windows.Forms.DockStyle.Left;
            this.uBtnAdd.Location = new System.Drawing.Point(0, 0);
            this.uBtnAdd.Name = "uBtnAdd";
            this.uBtnAdd.Size = new System.Drawing.Size(109, 30);
            this.uBtnAdd.TabIndex = 6;
            this.uBtnAdd.Text = "New Request";
            this.uBtnAdd.Click += new System.EventHandler(this.uBtnAdd_Click);
            // 
            // uBtnClose
            // 
            appearance3.Image = global::CMS.Properties.Resources.close;
            this.uBtnClose.Appearance = appearance3;
            this.uBtnClose.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnClose.Location = new System.Drawing.Point(632, 0);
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
            this.uPanelBody.Size = new System.Drawing.Size(707, 354);
            this.uPanelBody.TabIndex = 10;
            // 
            // ugResult
            // 
            this.ugResult.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns;
            ugResultColumn1.Header.VisiblePosition = 0;
            ugResultColumn1.Hidden = true;
            ugResultColumn2.Header.Caption = "Customer";
            ugResultColumn2.Header.VisiblePosition = 1;
            ugResultColumn2.Width = 239;
            appearance4.TextHAlignAsString = "Right";
            ugResultColumn3.CellAppearance = appearance4;
            ugResultColumn3.Format = "#0.00";
            ugResultColumn3.Header.Caption = "Last Approved Credit Limit";
            ugResultColumn3.Header.VisiblePosition = 2;
            ugResultColumn3.Width = 217;
            appearance5.TextHAlignAsString = "Right";
            ugResultColumn4.CellAppearance = appearance5;
            ugResultColumn4.Format = "dd/MM/yyyy";
            ugResultColumn4.Header.Caption = "Requested On";
            ugResultColumn4.Header.VisiblePosition = 3;
            ugResultColumn4.Width = 142;
            ugResultColumn5.Header.VisiblePosition = 4;
            ugResultColumn5.Hidden = true;
            ugResultColumn5.Width = 105;
            ugResultColumn6.Header.VisiblePosition = 5;
            ugResultColumn6.Hidden = true;
            ugResultColumn6.Width = 91;
            ugResultColumn7.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.True;
            appearance6.TextHAlignAsString = "Center";
            ugResultColumn7.CellAppearance = appearance6;
            ugResultColumn7.Header.Caption = "Last Status";
            ugResultColumn7.Header.VisiblePosition = 6;
            ugResultColumn7.Width = 107;
            ultraGridBand1.Columns.AddRange(new object[] {
            ugResultColumn1,
            ugResultColumn2,
            ugResultColumn3,
            ugResultColumn4,
            ugResultColumn5,
            ugResultColumn6,
            ugResultColumn7});
            this.ugResult.DisplayLayout.BandsSerializer.Add(ultraGridBand1);
            this.ugResult.DisplayLayout.GroupByBox.Hidden = true;
            this.ugResult.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No;
            this.ugResult.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False;
            this.ugResult.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False;
            this.ugResult.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect;
            this.ugResult.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False;
            this.ugResult.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy;
            this.ugResult.Dock = System.Windows.Forms.DockStyle.Fill;
            this.ugResult.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ugResult.Location = new System.Drawing.Point(0, 30);
            this.ugResult.Name = "ugResult";
            this.ugResult.Size = new System.Drawing.Size(707, 324);
            this.ugResult.TabIndex = 5;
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
            this.uPanelSearch.Size = new System.Drawing.Size(707, 30);
            this.uPanelSearch.TabIndex = 2;
            // 
            // uTxtSearch
            // 
            appearance7.Image = global::CMS.Properties.Resources.Search;
            appearance7.ImageHAlign = Infragistics.Win.HAlign.Left;
            appearance7.ImageVAlign = Infragistics.Win.VAlign.Middle;
            this.uTxtSearch.Appearance = appearance7;
            this.uTxtSearch.AutoSize = false;
            this.uTxtSearch.Dock = System.Windows.Forms.DockStyle.Fill;
            this.uTxtSearch.Location = new System.Drawing.Point(0, 0);
            this.uTxtSearch.Name = "uTxtSearch";
            this.uTxtSearch.Size = new System.Drawing.Size(632, 30);
            this.uTxtSearch.TabIndex = 1;
            // 
            // uBtnFind
            // 
            appearance8.Image = global::CMS.Properties.Resources.Find;
            this.uBtnFind.Appearance = appearance8;
            this.uBtnFind.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnFind.Location = new System.Drawing.Point(632, 0);
            this.uBtnFind.Name = "uBtnFind";
            this.uBtnFind.Size = new System.Drawing.Size(75, 30);
            this.uBtnFind.TabIndex = 2;
            this.uBtnFind.Text = "Find";
            this.uBtnFind.Click += new System.EventHandler(this.uBtnFind_Click);
            // 
            // CreditLimitRequestViewForm
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(7F, 14F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(715, 415);
            this.Controls.Add(this.uPanelBody);
            this.Controls.Add(this.uPanelBottom);
            this.Name = "CreditLimitRequestViewForm";
            this.Text = "Credit Limit Request";
            this.Load += new System.EventHandler(this.CreditLimitRequestViewForm_Load);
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

        private UltraPanel uPanelBottom;
        private UltraPanel uPanelBody;
        private UltraButton uBtnAdd;
        private UltraButton uBtnClose;
        /// <summary>
        /// Its band is built in InitializeComponent. CustomerID, StatusId and ID are hidden
        /// columns, kept so the handlers can read them from the selected row.
        /// </summary>
        private UltraGrid ugResult;
        private UltraPanel uPanelSearch;
        private UltraTextEditor uTxtSearch;
        private UltraButton uBtnFind;
        private UltraButton uBtnView;


        #endregion
    }
}
