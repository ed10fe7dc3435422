/*
 * Lists non-brand distributorships that are submitted or rejected in a grid filled when the form
 * loads. InitializeRow writes a display status and a row colour for each row. Find hides every row
 * whose organization name does not start with the search text. Add opens a blank editor; Edit
 * opens it with the ID of the first selected row.
 */
using System;
using System.Windows.Forms;
using Infragistics.Win.UltraWinGrid;
using System.Linq;
using SELRADEX.Services;

namespace CMS
{
    public partial class NonBrandDistributorshipViewForm : BaseForm
    {
        public NonBrandDistributorshipViewForm()
        {
            InitializeComponent();
        }

        private void NonBrandDistributorshipViewForm_Load(object sender, EventArgs e)
        {
            BindGridView();
        }

        private void ugResult_InitializeRow(object sender, Infragistics.Win.UltraWinGrid.InitializeRowEventArgs e)
        {
            // int.Equals(object) is true only when the cell holds a boxed int of equal value.
            // Every other value, including any other status, shows SUBMITTED with a white
            // background.
            if (((int)StatusEnum.Rejected).Equals(e.Row.Cells["StatusId"].Value))
            {
                e.Row.Cells["Status"].Value = "REJECTED";
                e.Row.CellAppearance.BackColor = System.Drawing.Color.FromArgb(255, 224, 130);
            }
            else
            {
                e.Row.Cells["Status"].Value = "SUBMITTED";
                e.Row.CellAppearance.BackColor = System.Drawing.Color.White;
            }
        }

        private void uBtnFind_Click(object sender, EventArgs e)
        {
            var rows = this.ugResult.Rows;

            // The prefix match ignores case, so an empty search box matches and shows every row.
            // The query is deferred and is evaluated only in the second loop, after all rows are
            // hidden.
            var query = from r in this.ugResult.Rows
                        where r.Cells["OrganizationName"].Value.ToString().StartsWith(uTxtSearch.Text, StringComparison.OrdinalIgnoreCase) == true
                        select r;

            foreach (UltraGridRow row in rows)
                row.Hidden = true;

            foreach (UltraGridRow row in query)
                row.Hidden = false;

        }

        private void uBtnAdd_Click(object sender, EventArgs e)
        {
            BaseForm objForm = new NonBrandDistributorshipEditorForm();
            OpenForm(objForm, this);
        }

        private void uBtnEdit_Click(object sender, EventArgs e)
        {
            if (this.ugResult.Selected.Rows.Count > 0)
            {
                // The unboxing cast requires the ID cell to hold a long; any other type throws
                // InvalidCastException.
                long id = (long)this.ugResult.Selected.Rows[0].Cells["ID"].Value;
                BaseForm objForm = new NonBrandDistributorshipEditorForm();
                objForm.Id = id;
                OpenForm(objForm, this);
            }
            else
            {
                ShowWarning("Please select at least one distributorship to edit");
            }
        }

        public void BindGridView()
        {
            // Only four fields are bound. The Status column's text comes from
            // ugResult_InitializeRow, which runs for each bound row.
            var distributors = from r in DistributorService.GetAllNonBrandSubmittedOrRejected()
                               select new
                               {
                                   r.ID,
                                   r.OrganizationName,
                                   r.PANNo,
                                   r.StatusId
                               };
            this.ugResult.DataSource = distributors.ToList();
            this.ugResult.DataBind();
        }
    }
}
