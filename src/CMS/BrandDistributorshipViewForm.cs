/*
 * Shows brand distributorships that are submitted or rejected in a read-only grid, where each row
 * gets its status label and colour as it is bound. Find hides rows whose organization name doesn't
 * start with the search text. Add and Edit open the editor form, and Edit passes the selected
 * row's ID.
 */
using System;
using System.Data;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using SELRADEX.Services;

namespace CMS
{
    public partial class BrandDistributorshipViewForm : BaseForm
    {
        public BrandDistributorshipViewForm()
        {
            InitializeComponent();
        }

        private void BrandDistributorshipViewForm_Load(object sender, EventArgs e)
        {
            BindGridView();


        }

        private void ugResult_InitializeRow(object sender, Infragistics.Win.UltraWinGrid.InitializeRowEventArgs e)
        {

            // Status is not in the bound data, so it is filled here; any StatusId other than
            // Rejected shows as SUBMITTED.
            if (((int)StatusEnum.Rejected).Equals(e.Row.Cells["StatusId"].Value))
            {
                e.Row.Cells["Status"].Value = "REJECTED";
                e.Row.CellAppearance.BackColor = Color.FromArgb(255, 224, 130);

            }
            else
            {
                e.Row.Cells["Status"].Value = "SUBMITTED";
                e.Row.CellAppearance.BackColor = Color.White;
            }
        }

        private void uBtnFind_Click(object sender, EventArgs e)
        {
            var visibleRows = ugResult.Rows;
            // The query is lazy and runs in the second loop, after every row is hidden; an empty
            // search box matches and reshows all rows.
            var activatedRows = ugResult.Rows.Where(r => r.Cells["OrganizationName"].Value.ToString().StartsWith(uTxtSearch.Text, StringComparison.OrdinalIgnoreCase));

            foreach (var row in visibleRows)
                row.Hidden = true;
            foreach (var newrow in activatedRows)
                newrow.Hidden = false;
        }

        private void uBtnAdd_Click(object sender, EventArgs e)
        {
            var form = new BrandDistributorshipEditorForm();
            OpenForm(form, this);
        }

        private void uBtnEdit_Click(object sender, EventArgs e)
        {
            if (ugResult.Selected.Rows.Count > 0)
            {
                // Only the first selected row is edited.
                var id = Convert.ToInt64(ugResult.Selected.Rows[0].Cells["ID"].Value);
                BaseForm _form = new BrandDistributorshipEditorForm { Id = id };
                OpenForm(_form, this);
            }
            else
                ShowWarning("Please select at least one distributorship to edit");
        }

        public void BindGridView()
        {
            // The projection's property names must match the grid's designer column keys.
            var list = DistributorService.GetAllBrandSubmittedOrRejected()
                 .Select(r => new { r.ID, r.OrganizationName, r.PANNo, r.StatusId }).ToList();

            ugResult.DataSource = list;
            ugResult.DataBind();
        }
    }
}
