/*
 * Lists the distributorship requests awaiting approval by the current employee in a read-only
 * grid, and lets the user filter them and open one for verification. On load, BindGridView fetches
 * the pending requests and binds five projected fields. The grid then raises InitializeRow for
 * each row, which looks up the representative hierarchy and fills three extra columns. Find
 * filters the rows on screen by organization-name prefix, and Verify passes the first selected
 * row's ID to the editor form.
 */
using Infragistics.Win.Misc;
using Infragistics.Win.UltraWinEditors;
using Infragistics.Win.UltraWinGrid;
using System;
using System.Collections.Generic;
using System.Linq;
using System.Windows.Forms;
using SS.Services;

namespace CMS
{
    public class ApprovalRequestViewForm : BaseForm
    {
        private UltraPanel uPanelBottom;
        private UltraButton uBtnClose;
        private UltraPanel uPanelBody;
        private UltraGrid ugResult;
        private UltraPanel uPanelSearch;
        private UltraTextEditor uTxtSearch;
        private UltraButton uBtnFind;
        private UltraButton uBtnEdit;
        public ApprovalRequestViewForm()
        {
            InitializeComponent();
        }

        public void BindGridView()
        {
            // The anonymous property names must match the column keys set in InitializeComponent;
            // ID and JuniorRepresentativeID are bound to hidden columns.
            var result = DistributorshipService.GetAllPendingForApproval(EmployeeId.Value)
                .Select(r => new { r.ID, r.OrganizationName, r.RepresentativeName, r.JuniorRepresentativeID, r.RequestedOn }).ToList();
            ugResult.DataSource = result; ugResult.DataBind();
        }

        private void ApprovalRequestViewForm_Load(object sender, EventArgs e)
        {
            BindGridView();
        }

        private void uBtnFind_Click(object sender, EventArgs e)
        {
            var rows = ugResult.Rows;
            // The query is lazy, so it is evaluated in the second loop, after every row has been
            // hidden; an empty search box matches every row because StartsWith("") is true.
            var matchingRows = ugResult.Rows.Where(r => r.Cells["OrganizationName"].Value.ToString().StartsWith(uTxtSearch.Text, StringComparison.OrdinalIgnoreCase));
            foreach (var row in rows) row.Hidden = true;
            foreach (var row in matchingRows) row.Hidden = false;
        }

        private void uBtnEdit_Click(object sender, EventArgs e)
        {
            if (ugResult.Selected.Rows.Count <= 0) { ShowWarning("Please select at least one distributorship to verify"); return; }
            // Only the first selected row is used even when several are selected, and the cast
            // requires the cell to hold a boxed long.
            var iD = (long)ugResult.Selected.Rows[0].Cells["ID"].Value;
            BaseForm form = new ApprovalRequestEditorForm() { Id = iD };
            OpenForm(form, this);
        }

        private void ugResult_InitializeRow(object sender, InitializeRowEventArgs e)
        {
            var juniorRepresentativeId = Convert.ToInt64(e.Row.Cells["JuniorRepresentativeID"].Value);
            // This makes one service call per initialized row; when no hierarchy is found, the
            // three cells stay empty.
            var employee = EmployeeService.GetEmployeeHierarchyByJunior(juniorRepresentativeId);
            if (employee != null)
            {
                // These columns were created with an index rather than from the data source, so
                // their values are written here.
                e.Row.Cells["GroupIncharge"].Value = employee.GroupIncharge;
                e.Row.Cells["Senior"].Value = employee.Senior;
                e.Row.Cells["Junior"].Value = employee.Junior;
            }
        }

        #region form components
        private System.ComponentModel.IContainer components = null; protected override void Dispose(bool disposing) { if (disposing && (components != null)) { components.Dispose(); } base.Dispose(disposing); }
        private void InitializeComponent()
        {
            Infragistics.Win.Appearance appearance2 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance1 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand1 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn1 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ID");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn2 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("OrganizationName");
            Infragistics.Win.Appearance appearance3 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn3 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("RepresentativeName");
            Infragistics.Win.Appearance appearance4 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn4 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("JuniorRepresentativeID");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn5 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("RequestedOn");
            Infragistics.Win.Appearance appearance5 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn6 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("GroupIncharge", 0);
            Infragistics.Win.Appearance appearance6 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn7 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Senior", 1);
            Infragistics.Win.Appearance appearance7 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn8 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Junior", 2);
            Infragistics.Win.Appearance appearance8 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance9 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance10 = new Infragistics.Win.Appearance();
            this.uPanelBottom = new Infragistics.Win.Misc.UltraPanel();
            this.uBtnEdit = new Infragistics.Win.Misc.UltraButton();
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
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnEdit);
            this.uPanelBottom.ClientArea.Controls.Add(this.uBtnClose);
            this.uPanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.uPanelBottom.Location = new System.Drawing.Point(4, 381);
            this.uPanelBottom.Name = "uPanelBottom";
            this.uPanelBottom.Size = new System.Drawing.Size(742, 30);
            this.uPanelBottom.TabIndex = 9;
            // 
            // uBtnEdit
            // 
            appearance2.Image = global::CMS.Properties.Resources.tick_circle;
            this.uBtnEdit.Appearance = appearance2;
            this.uBtnEdit.Dock = System.Windows.Forms.DockStyle.Left;
            this.uBtnEdit.Location = new System.Drawing.Point(0, 0);
            this.uBtnEdit.Name = "uBtnEdit";
            this.uBtnEdit.Size = new System.Drawing.Size(70, 30);
            this.uBtnEdit.TabIndex = 11;
            this.uBtnEdit.Text = "Verify";
            this.uBtnEdit.Click += new System.EventHandler(this.uBtnEdit_Click);
            // 
            // uBtnClose
            // 
            appearance1.Image = global::CMS.Properties.Resources.close;
            this.uBtnClose.Appearance = appearance1;
            this.uBtnClose.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnClose.Location = new System.Drawing.Point(667, 0);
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
            this.uPanelBody.Location = new System.Drawing.Point(4, 26);
            this.uPanelBody.Name = "uPanelBody";
            this.uPanelBody.Size = new System.Drawing.Size(742, 355);
            this.uPanelBody.TabIndex = 10;
            // 
            // ugResult
            // 
            this.ugResult.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns;
            ultraGridColumn1.Header.VisiblePosition = 0;
            ultraGridColumn1.Hidden = true;
            appearance3.TextHAlignAsString = "Left";
            ultraGridColumn2.Header.Appearance = appearance3;
            ultraGridColumn2.Header.Caption = "Organization";
            ultraGridColumn2.Header.VisiblePosition = 1;
            ultraGridColumn2.Width = 175;
            appearance4.TextHAlignAsString = "Left";
            ultraGridColumn3.Header.Appearance = appearance4;
            ultraGridColumn3.Header.Caption = "Representative Name";
            ultraGridColumn3.Header.VisiblePosition = 2;
            ultraGridColumn3.Width = 157;
            ultraGridColumn4.Header.VisiblePosition = 3;
            ultraGridColumn4.Hidden = true;
            ultraGridColumn4.Width = 112;
            appearance5.TextHAlignAsString = "Right";
            ultraGridColumn5.CellAppearance = appearance5;
            ultraGridColumn5.Format = "dd/MM/yyyy";
            ultraGridColumn5.Header.Caption = "Requested On";
            ultraGridColumn5.Header.VisiblePosition = 7;
            ultraGridColumn5.Width = 100;
            appearance6.TextHAlignAsString = "Left";
            ultraGridColumn6.Header.Appearance = appearance6;
            ultraGridColumn6.Header.Caption = "Group Incharge";
            ultraGridColumn6.Header.VisiblePosition = 4;
            ultraGridColumn6.Width = 101;
            appearance7.TextHAlignAsString = "Left";
            ultraGridColumn7.Header.Appearance = appearance7;
            ultraGridColumn7.Header.VisiblePosition = 5;
            ultraGridColumn7.Width = 91;
            appearance8.TextHAlignAsString = "Left";
            ultraGridColumn8.Header.Appearance = appearance8;
            ultraGridColumn8.Header.VisiblePosition = 6;
            ultraGridColumn8.Width = 116;
            ultraGridBand1.Columns.AddRange(new object[] {
            ultraGridColumn1,
            ultraGridColumn2,
            ultraGridColumn3,
            ultraGridColumn4,
            ultraGridColumn5,
            ultraGridColumn6,
            ultraGridColumn7,
            ultraGridColumn8});
            this.ugResult.DisplayLayout.BandsSerializer.Add(ultraGridBand1);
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
            this.ugResult.Size = new System.Drawing.Size(742, 325);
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
            this.uPanelSearch.Size = new System.Drawing.Size(742, 30);
            this.uPanelSearch.TabIndex = 2;
            // 
            // uTxtSearch
            // 
            appearance10.Image = global::CMS.Properties.Resources.Search;
            appearance10.ImageHAlign = Infragistics.Win.HAlign.Left;
            appearance10.ImageVAlign = Infragistics.Win.VAlign.Middle;
            this.uTxtSearch.Appearance = appearance10;
            this.uTxtSearch.AutoSize = false;
            this.uTxtSearch.Dock = System.Windows.Forms.DockStyle.Fill;
            this.uTxtSearch.Location = new System.Drawing.Point(0, 0);
            this.uTxtSearch.Name = "uTxtSearch";
            this.uTxtSearch.Size = new System.Drawing.Size(667, 30);
            this.uTxtSearch.TabIndex = 1;
            // 
            // uBtnFind
            // 
            appearance9.Image = global::CMS.Properties.Resources.Find;
            this.uBtnFind.Appearance = appearance9;
            this.uBtnFind.Dock = System.Windows.Forms.DockStyle.Right;
            this.uBtnFind.Location = new System.Drawing.Point(667, 0);
            this.uBtnFind.Name = "uBtnFind";
            this.uBtnFind.Size = new System.Drawing.Size(75, 30);
            this.uBtnFind.TabIndex = 2;
            this.uBtnFind.Text = "Find";
            this.uBtnFind.Click += new System.EventHandler(this.uBtnFind_Click);
            // 
            // ApprovalRequestViewForm
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(7F, 14F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(750, 415);
            this.Controls.Add(this.uPanelBody);
            this.Controls.Add(this.uPanelBottom);
            this.Name = "ApprovalRequestViewForm";
            this.Text = "Approval Request";
            this.Load += new System.EventHandler(this.ApprovalRequestViewForm_Load);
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
        #endregion
    }
}
