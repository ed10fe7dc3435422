/*
 * Shows the distributorship requests that are pending approval in a read-only grid. The user can
 * filter the grid by the start of the organization name, and the selected request opens in a brand
 * or non-brand approval editor. On load, the form binds a projection of the pending requests. As
 * the grid initializes each row, a handler fills the GroupIncharge, Senior and RequestedBy
 * columns, which the projection does not supply, from employee lookups. Find and Verify only work
 * on rows already bound to the grid.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using Microsoft.Reporting.WinForms;
using SELRADEX.ServerData;
using SELRADEX.Services;
using SELRADEX.Utils;
using Infragistics.Win;
using Infragistics.Win.UltraWinGrid;

namespace CMS
{
    public class DistributorshipApprovalRequestViewForm : BaseForm
    {
        Infragistics.Win.Misc.UltraPanel uPanelBottom;
        Infragistics.Win.Misc.UltraButton uBtnClose;
        Infragistics.Win.Misc.UltraPanel uPanelBody;
        private Infragistics.Win.UltraWinGrid.UltraGrid ugResult;
        private Infragistics.Win.Misc.UltraPanel uPanelSearch;
        private Infragistics.Win.UltraWinEditors.UltraTextEditor uTxtSearch;
        private Infragistics.Win.Misc.UltraButton uBtnFind;
        Infragistics.Win.Misc.UltraButton uBtnEdit;
        private System.ComponentModel.IContainer components = null;

        public DistributorshipApprovalRequestViewForm()
        {
            InitializeComponent();
        }

        public void BindGridView()
        {
            // The property names here must match the column keys set up in InitializeComponent,
            // because the handlers read cells by those keys. RepresentativeName is null when there
            // is no junior employee record. ApplicationStatus is "REINSTATEMENT" when
            // IsReinstatement is true and "NEW" otherwise.
            var result = DistributorService.GetAllPendingForApproval()
                .Select(r => new
                {
                    r.ID,
                    r.OrganizationName,
                    RepresentativeName = r.selradex_employee_master_junior?.Name,
                    r.JuniorRepresentativeID,
                    r.LastUpdatedBy,
                    RequestedOn = r.LastUpdatedOn,
                    r.DistributorType,
                    ApplicationStatus = r.IsReinstatement? "REINSTATEMENT" : "NEW"
                })
                .ToList();

            ugResult.DataSource = result;
            ugResult.DataBind();
        }

        private void DistributorshipApprovalRequestViewForm_Load(object sender, EventArgs e)
        {
            BindGridView();
        }

        private void uBtnFind_Click(object sender, EventArgs e)
        {
            var rows = ugResult.Rows;

            // All rows are hidden first, then the matches are unhidden. The match is a
            // case-insensitive prefix test: "ab" matches "ABC Traders" but not "Cab Co". An empty
            // search box matches every row, so it shows the whole list again.
            var newrows = ugResult.Rows.Where(
              r => r.Cells["OrganizationName"].Value
                      .ToString()
                      .StartsWith(uTxtSearch.Text, StringComparison.OrdinalIgnoreCase)
            );

            foreach (var r in rows)
                r.Hidden = true;
            foreach (var r in newrows)
                r.Hidden = false;
        }

        private void uBtnEdit_Click(object sender, EventArgs e)
        {
            if (ugResult.Selected.Rows.Count <= 0)
            {
                ShowWarning("Please select at least one distributorship to verify");
            }
            else
            {
                // Only the first selected row is used, even when several are selected. The cast
                // assumes the ID cell holds a boxed long.
                long Id = (long)ugResult.Selected.Rows[0].Cells["ID"].Value;

                string distributorType = Convert.ToString(ugResult.Selected.Rows[0].Cells["DistributorType"].Value);

                // The comparison is exact and case-sensitive, so any other value, such as "Brand"
                // or an empty type, opens the non-brand editor.
                if (distributorType == "BRAND")
                {
                    BaseForm frmApprove = new BrandDistributorshipApprovalRequestEditorForm();
                    frmApprove.Id = Id;
                    this.OpenForm(frmApprove, this);
                }
                else
                {
                    BaseForm frmApprove = new NonBrandDistributorshipApprovalRequestEditorForm();
                    frmApprove.Id = Id;
                    this.OpenForm(frmApprove, this);
                }
            }
        }

        private void ugResult_InitializeRow(object sender, InitializeRowEventArgs e)
        {
            // Runs once for each row as it is bound, so each row costs two service lookups. If a
            // lookup returns null, that row's cells are left empty.
            var juniorRepId = Convert.ToInt64(e.Row.Cells["JuniorRepresentativeID"].Value);
            var juniorRep = EmployeeService.GetEmployeeHierarchyByJunior(juniorRepId);
            if (juniorRep != null)
            {
                e.Row.Cells["GroupIncharge"].Value = juniorRep.GroupIncharge;
                e.Row.Cells["Senior"].Value = juniorRep.Senior;
            }

            var requestedById = Convert.ToInt64(e.Row.Cells["LastUpdatedBy"].Value);
            var requestedBy = EmployeeService.GetById(requestedById);
            if (requestedBy != null)
            {
                e.Row.Cells["RequestedBy"].Value = requestedBy.Name;
            }
        }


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
            Infragistics.Win.Appearance appearance3 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance1 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridBand ultraGridBand1 = new Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1);
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn2 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ID");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn3 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("OrganizationName");
            Infragistics.Win.Appearance appearance8 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn5 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("RepresentativeName");
            Infragistics.Win.Appearance appearance7 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn12 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("JuniorRepresentativeID");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn13 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("RequestedOn");
            Infragistics.Win.Appearance appearance2 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn11 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("LastUpdatedBy");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn14 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("DistributorType");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn15 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("ApplicationStatus");
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn16 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("GroupIncharge", 0, null, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, false);
            Infragistics.Win.Appearance appearance9 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn17 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("Senior", 1);
            Infragistics.Win.Appearance appearance10 = new Infragistics.Win.Appearance();
            Infragistics.Win.UltraWinGrid.UltraGridColumn ultraGridColumn18 = new Infragistics.Win.UltraWinGrid.UltraGridColumn("RequestedBy", 2);
            Infragistics.Win.Appearance appearance11 = new Infragistics.Win.Appearance();
            Infragistics.Win.Appearance appearance12 = new Infragistics.Win.Appearance();
            uPanelBottom = new Infragistics.Win.Misc.UltraPanel();
            uBtnEdit = new Infragistics.Win.Misc.UltraButton();
            uBtnClose = new Infragistics.Win.Misc.UltraButton();
            uPanelBody = new Infragistics.Win.Misc.UltraPanel();
            ugResult = new Infragistics.Win.UltraWinGrid.UltraGrid();
            uPanelSearch = new Infragistics.Win.Misc.UltraPanel();
            uTxtSearch = new Infragistics.Win.UltraWinEditors.UltraTextEditor();
            uBtnFind = new Infragistics.Win.Misc.UltraButton();
            uPanelBottom.ClientArea.SuspendLayout();
            uPanelBottom.SuspendLayout();
            uPanelBody.ClientArea.SuspendLayout();
            uPanelBody.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(ugResult)).BeginInit();
            uPanelSearch.ClientArea.SuspendLayout();
            uPanelSearch.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(uTxtSearch)).BeginInit();
            SuspendLayout();
            // 
            // uPanelBottom
            // 
            // 
            // uPanelBottom.ClientArea
            // 
            uPanelBottom.ClientArea.Controls.Add(uBtnEdit);
            uPanelBottom.ClientArea.Controls.Add(uBtnClose);
            uPanelBottom.Dock = DockStyle.Bottom;
            uPanelBottom.Location = new Point(4, 381);
            uPanelBottom.Name = "uPanelBottom";
            uPanelBottom.Size = new Size(842, 30);
            uPanelBottom.TabIndex = 9;
            // 
            // uBtnEdit
            // 
            appearance1.Image = global::CMS.Properties.Resources.tick_circle;
            uBtnEdit.Appearance = appearance1;
            uBtnEdit.Dock = DockStyle.Left;
            uBtnEdit.Location = new Point(0, 0);
            uBtnEdit.Name = "uBtnEdit";
            uBtnEdit.Size = new Size(70, 30);
            uBtnEdit.TabIndex = 11;
            uBtnEdit.Text = "Verify";
            uBtnEdit.Click += new EventHandler(uBtnEdit_Click);
            // 
            // uBtnClose
            // 
            appearance3.Image = global::CMS.Properties.Resources.close;
            uBtnClose.Appearance = appearance3;
            uBtnClose.Dock = DockStyle.Right;
            uBtnClose.Location = new Point(767, 0);
            uBtnClose.Name = "uBtnClose";
            uBtnClose.Size = new Size(75, 30);
            uBtnClose.TabIndex = 10;
            uBtnClose.Text = "Close";
            // 
            // uPanelBody
            // 
            // 
            // uPanelBody.ClientArea
            // 
            uPanelBody.ClientArea.Controls.Add(ugResult);
            uPanelBody.ClientArea.Controls.Add(uPanelSearch);
            uPanelBody.Dock = DockStyle.Fill;
            uPanelBody.Location = new Point(4, 27);
            uPanelBody.Name = "uPanelBody";
            uPanelBody.Size = new Size(842, 354);
            uPanelBody.TabIndex = 10;
            // 
            // ugResult
            // 
            ugResult.DisplayLayout.AutoFitStyle = AutoFitStyle.ResizeAllColumns;
            ultraGridColumn2.Header.VisiblePosition = 0;
            ultraGridColumn2.Hidden = true;
            appearance8.TextHAlignAsString = "Left";
            ultraGridColumn3.Header.Appearance = appearance8;
            ultraGridColumn3.Header.Caption = "Organization";
            ultraGridColumn3.Header.VisiblePosition = 1;
            ultraGridColumn3.Width = 122;
            appearance7.TextHAlignAsString = "Left";
            ultraGridColumn5.Header.Appearance = appearance7;
            ultraGridColumn5.Header.Caption = "Representative Name";
            ultraGridColumn5.Header.VisiblePosition = 2;
            ultraGridColumn5.Width = 156;
            ultraGridColumn12.Header.VisiblePosition = 3;
            ultraGridColumn12.Hidden = true;
            ultraGridColumn12.Width = 112;
            appearance2.ImageHAlign = HAlign.Right;
            ultraGridColumn13.CellAppearance = appearance2;
            ultraGridColumn13.Format = "dd/MM/yyyy";
            ultraGridColumn13.Header.Caption = "Requested On";
            ultraGridColumn13.Header.VisiblePosition = 8;
            ultraGridColumn13.Width = 108;
            ultraGridColumn11.Header.VisiblePosition = 5;
            ultraGridColumn11.Hidden = true;
            ultraGridColumn11.Width = 94;
            ultraGridColumn14.Header.VisiblePosition = 9;
            ultraGridColumn14.Hidden = true;
            ultraGridColumn14.Width = 90;
            ultraGridColumn15.Header.Caption = "Form Type";
            ultraGridColumn15.Header.VisiblePosition = 10;
            ultraGridColumn15.Width = 118;
            appearance9.TextHAlignAsString = "Left";
            ultraGridColumn16.Header.Appearance = appearance9;
            ultraGridColumn16.Header.Caption = "Group Incharge";
            ultraGridColumn16.Header.VisiblePosition = 4;
            ultraGridColumn16.Width = 125;
            appearance10.TextHAlignAsString = "Left";
            ultraGridColumn17.Header.Appearance = appearance10;
            ultraGridColumn17.Header.VisiblePosition = 6;
            ultraGridColumn17.Width = 85;
            ultraGridColumn18.Header.Caption = "Requested By";
            ultraGridColumn18.Header.VisiblePosition = 7;
            ultraGridColumn18.Width = 126;
            ultraGridBand1.Columns.AddRange(new object[] {
            ultraGridColumn2,
            ultraGridColumn3,
            ultraGridColumn5,
            ultraGridColumn12,
            ultraGridColumn13,
            ultraGridColumn11,
            ultraGridColumn14,
            ultraGridColumn15,
            ultraGridColumn16,
            ultraGridColumn17,
            ultraGridColumn18});
            ugResult.DisplayLayout.BandsSerializer.Add(ultraGridBand1);
            ugResult.DisplayLayout.GroupByBox.Hidden = true;
            ugResult.DisplayLayout.Override.AllowAddNew = AllowAddNew.No;
            ugResult.DisplayLayout.Override.AllowDelete = DefaultableBoolean.False;
            ugResult.DisplayLayout.Override.AllowUpdate = DefaultableBoolean.False;
            ugResult.DisplayLayout.Override.CellClickAction = CellClickAction.RowSelect;
            ugResult.DisplayLayout.Override.RowSelectors = DefaultableBoolean.False;
            ugResult.DisplayLayout.ViewStyleBand = ViewStyleBand.OutlookGroupBy;
            ugResult.Dock = DockStyle.Fill;
            ugResult.Font = new Font("Tahoma", 9F, FontStyle.Regular, GraphicsUnit.Point, 0);
            ugResult.Location = new Point(0, 30);
            ugResult.Name = "ugResult";
            ugResult.Size = new Size(842, 324);
            ugResult.TabIndex = 5;
            ugResult.InitializeRow += new InitializeRowEventHandler(ugResult_InitializeRow);
            // 
            // uPanelSearch
            // 
            // 
            // uPanelSearch.ClientArea
            // 
            uPanelSearch.ClientArea.Controls.Add(uTxtSearch);
            uPanelSearch.ClientArea.Controls.Add(uBtnFind);
            uPanelSearch.Dock = DockStyle.Top;
            uPanelSearch.Location = new Point(0, 0);
            uPanelSearch.Name = "uPanelSearch";
            uPanelSearch.Size = new Size(842, 30);
            uPanelSearch.TabIndex = 2;
            // 
            // uTxtSearch
            // 
            appearance11.Image = global::CMS.Properties.Resources.Search;
            appearance11.ImageHAlign = HAlign.Left;
            appearance11.ImageVAlign = VAlign.Middle;
            uTxtSearch.Appearance = appearance11;
            uTxtSearch.AutoSize = false;
            uTxtSearch.Dock = DockStyle.Fill;
            uTxtSearch.Location = new Point(0, 0);
            uTxtSearch.Name = "uTxtSearch";
            uTxtSearch.Size = new Size(767, 30);
            uTxtSearch.TabIndex = 1;
            // 
            // uBtnFind
            // 
            appearance12.Image = global::CMS.Properties.Resources.Find;
            uBtnFind.Appearance = appearance12;
            uBtnFind.Dock = DockStyle.Right;
            uBtnFind.Location = new Point(767, 0);
            uBtnFind.Name = "uBtnFind";
            uBtnFind.Size = new Size(75, 30);
            uBtnFind.TabIndex = 2;
            uBtnFind.Text = "Find";
            uBtnFind.Click += new EventHandler(uBtnFind_Click);
            // 
            // DistributorshipApprovalRequestViewForm
            // 
            AutoScaleDimensions = new SizeF(7F, 14F);
            AutoScaleMode = AutoScaleMode.Font;
            ClientSize = new Size(850, 415);
            Controls.Add(uPanelBody);
            Controls.Add(uPanelBottom);
            Name = "DistributorshipApprovalRequestViewForm";
            Text = "Approve Distributor Request";
            Load += DistributorshipApprovalRequestViewForm_Load;
            Controls.SetChildIndex(uPanelBottom, 0);
            Controls.SetChildIndex(uPanelBody, 0);
            uPanelBottom.ClientArea.ResumeLayout(false);
            uPanelBottom.ResumeLayout(false);
            uPanelBody.ClientArea.ResumeLayout(false);
            uPanelBody.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(ugResult)).EndInit();
            uPanelSearch.ClientArea.ResumeLayout(false);
            uPanelSearch.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(uTxtSearch)).EndInit();
            ResumeLayout(false);

        }

    }
}
