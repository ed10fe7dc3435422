/*
 * Rows come from CreditLimitService.GetAll. They are filtered in memory to Pending status and
 * sorted with the newest RequestedOn first. Find hides and shows existing rows instead of
 * rebinding. Verify passes the first selected row's ID to the editor form.
 */
using System;
using System.Linq;
using System.Windows.Forms;
using Infragistics.Win.Misc;
using Infragistics.Win.UltraWinEditors;
using Infragistics.Win.UltraWinGrid;
using SELRADEX.Services;
using SELRADEX.Utils;

namespace CMS
{
    /// <summary>
    /// Lists the credit-limit requests waiting for approval (status 1) and opens the selected one
    /// in CreditLimitApprovalRequestEditorForm, which rebinds this list after approve or reject.
    /// </summary>
    public class CreditLimitApprovalRequestViewForm : BaseForm
    {
        public CreditLimitApprovalRequestViewForm()
        {
            InitializeComponent();
        }

        private void CreditLimitApprovalRequestViewForm_Load(object sender, EventArgs e)
        {
            BindGridView();
        }

        private void uBtnFind_Click(object sender, EventArgs e)
        {
            var rows = ugResult.Rows;
            // This is a case-insensitive prefix match on Name: searching "ab" keeps "Abc Traders"
            // and hides "Cab Co". An empty search box matches every row, which unhides them all.
            var res = this.ugResult.Rows.Where(r => r.Cells["Name"].Value.ToString().StartsWith(this.uTxtSearch.Text, StringComparison.OrdinalIgnoreCase));
            // All rows are hidden first and the matches are then re-shown. res is evaluated lazily
            // in the second loop, after the hiding, and its filter reads only cell values.
            foreach (var row in rows) row.Hidden = true;
            foreach (var row in res) row.Hidden = false;
        }

        private void uBtnEdit_Click(object sender, EventArgs e)
        {
            if (this.ugResult.Selected.Rows.Count > 0)
            {
                CreditLimitApprovalRequestEditorForm f = new CreditLimitApprovalRequestEditorForm();
                // Only the first selected row is opened. The cell value is unboxed to long?, so
                // the ID column must hold a long.
                f.Id = (long?)this.ugResult.Selected.Rows[0].Cells["ID"].Value;
                OpenForm(f, this);
                return;
            }
            // This point is reached only when no row is selected.
            ShowWarning("Please select at least one request.");
        }

        public void BindGridView()
        {
            // The anonymous projection fixes the grid columns, and the "ID" and "Name" keys used
            // above depend on these property names.
            var creditRequest = CreditLimitService.GetAll()
                .Where(r => r.StatusId == (int)CreditLimitStatus.Pending)
                .Select(r => new
                {
                    r.ID,
                    r.CustomerID,
                    r.Name,
                    r.CurrentCreditLimit,
                    r.RequestedOn
                }).OrderByDescending(r => r.RequestedOn).ToList();

            // Rebinding creates fresh, visible rows, so any Find filter is lost after a refresh.
            ugResult.DataSource = creditRequest;
            ugResult.DataBind();
        }

        private System.ComponentModel.IContainer components = null;

        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        private void InitializeComponent()
        {
            Infragistics.Win.Appearance appearance1 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance2 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance3 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance4 = new Infragistics.Win.Appearance();
            this.uPanelBottom = new UltraPanel();
            this.uBtnEdit = new UltraButton();
            this.uBtnClose = new UltraButton();
            this.uPanelBody = new UltraPanel();
            this.ugResult = new UltraGrid();
            this.uPanelSearch = new UltraPanel();
            this.uTxtSearch = new UltraTextEditor();
            this.uBtnFind = new UltraButton();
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
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnEdit);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnClose);
            this.uPanelBottom.Dock = DockStyle.Bottom;
            this.uPanelBottom.Name = "uPanelBottom";
            this.uPanelBottom.Size = new System.Drawing.Size(707, 30);
            this.uPanelBottom.TabIndex = 9;
            // 
            // uBtnEdit
            // 
            appearance1.Image = global::CMS.Properties.Resources.Approve;
            this.uBtnEdit.Appearance = appearance1;
            this.uBtnEdit.Dock = DockStyle.Left;
            this.uBtnEdit.Name = "uBtnEdit";
            this.uBtnEdit.Size = new System.Drawing.Size(109, 30);
            this.uBtnEdit.TabIndex = 6;
            this.uBtnEdit.Text = "Verify";
            this.uBtnEdit.Click += new System.EventHandler(this.uBtnEdit_Click);
            // 
            // uBtnClose
            // 
            appearance2.Image = global::CMS.Properties.Resources.close;
            this.uBtnClose.Appearance = appearance2;
            this.uBtnClose.Dock = DockStyle.Right;
            this.uBtnClose.Name = "uBtnClose";
            this.uBtnClose.Size = new System.Drawing.Size(75, 30);
            this.uBtnClose.TabIndex = 10;
            this.uBtnClose.Text = "Close";
            // 
            // uPanelBody
            // 
            this.uPanelBody.ClientArea.Controls.Add(this.ugResult);
            this.uPanelBody.ClientArea.Controls.Add(this.uPanelSearch);
            this.uPanelBody.Dock = DockStyle.Fill;
            this.uPanelBody.Name = "uPanelBody";
            this.uPanelBody.Size = new System.Drawing.Size(707, 354);
            this.uPanelBody.TabIndex = 10;
            // 
            // ugResult
            // 
            this.ugResult.DisplayLayout.AutoFitStyle = AutoFitStyle.ResizeAllColumns;
            this.ugResult.DisplayLayout.Override.AllowAddNew = AllowAddNew.No;
            this.ugResult.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False;
            this.ugResult.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False;
            this.ugResult.DisplayLayout.Override.CellClickAction = CellClickAction.RowSelect;
            this.ugResult.Dock = DockStyle.Fill;
            this.ugResult.Name = "ugResult";
            this.ugResult.TabIndex = 5;
            // 
            // uPanelSearch
            // 
            this.uPanelSearch.ClientArea.Controls.Add(this.uTxtSearch);
            this.uPanelSearch.ClientArea.Controls.Add(this.uBtnFind);
            this.uPanelSearch.Dock = DockStyle.Top;
            this.uPanelSearch.Name = "uPanelSearch";
            this.uPanelSearch.Size = new System.Drawing.Size(707, 30);
            this.uPanelSearch.TabIndex = 2;
            // 
            // uTxtSearch
            // 
            appearance3.Image = global::CMS.Properties.Resources.Search;
            this.uTxtSearch.Appearance = appearance3;
            this.uTxtSearch.AutoSize = false;
            this.uTxtSearch.Dock = DockStyle.Fill;
            this.uTxtSearch.Name = "uTxtSearch";
            this.uTxtSearch.TabIndex = 1;
            // 
            // uBtnFind
            // 
            appearance4.Image = global::CMS.Properties.Resources.Find;
            this.uBtnFind.Appearance = appearance4;
            this.uBtnFind.Dock = DockStyle.Right;
            this.uBtnFind.Name = "uBtnFind";
            this.uBtnFind.Size = new System.Drawing.Size(75, 30);
            this.uBtnFind.TabIndex = 2;
            this.uBtnFind.Text = "Find";
            this.uBtnFind.Click += new System.EventHandler(this.uBtnFind_Click);
            // 
            // CreditLimitApprovalRequestViewForm
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(7F, 14F);
            this.AutoScaleMode = AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(715, 415);
            this.Controls.Add(this.uPanelBody);
            this.Controls.Add(this.uPanelBottom);
            this.Name = "CreditLimitApprovalRequestViewForm";
            this.Text = "Credit Limit Approval";
            this.Load += new System.EventHandler(this.CreditLimitApprovalRequestViewForm_Load);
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
        private UltraButton uBtnEdit;
        private UltraButton uBtnClose;
        private UltraGrid ugResult;
        private UltraPanel uPanelSearch;
        private UltraTextEditor uTxtSearch;
        private UltraButton uBtnFind;
    }
}
