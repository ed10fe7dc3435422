/*
 * Lists approved customers in a grid filled from DistributorService when the form loads, and lets
 * the user filter rows and open editors for a selected row. Find hides rows in place rather than
 * querying again. Add and Edit both read the first selected row's ID and DistributorType, set the
 * ID on a new editor's Id property, and show it through OpenForm. Add opens the reinstatement
 * editor only for BRAND customers whose CompanyId is not 1. Edit picks the brand or non-brand
 * editor by type.
 */
using System;
using System.Linq;
using System.Windows.Forms;
using Infragistics.Win.UltraWinGrid;
using SELRADEX.ServerData;
using SELRADEX.Services;

namespace CMS
{
    public partial class ApprovedCustomerViewForm : BaseForm
    {
        public ApprovedCustomerViewForm()
        {
            InitializeComponent();
        }

        private void ApprovedCustomerViewForm_Load(object sender, EventArgs e)
        {
            this.BindGridView();
        }

        private void uBtnFind_Click(object sender, EventArgs e)
        {
            // Matching is a case-insensitive prefix test on the organization name, so an empty
            // search box matches every row and shows them all again.
            var query = from r in this.ugResult.Rows
                        where r.Cells["OrganizationName"].Value.ToString().StartsWith(this.uTxtSearch.Text, System.StringComparison.OrdinalIgnoreCase)
                        select r;

            // Every row is hidden first, so only matching rows end up visible.
            foreach (UltraGridRow row in this.ugResult.Rows)
                row.Hidden = true;

            foreach (UltraGridRow res in query)
                res.Hidden = false;
        }

        private void uBtnAdd_Click(object sender, EventArgs e)
        {
            if (this.ugResult.Selected.Rows.Count == 0)
            {
                this.ShowWarning("Please select at least one distributor to create reinstatement.");
                return;
            }
            
            // Only the first selected row is used, and these casts unbox, so the cells must hold
            // exactly a long, a string and an int.
            var id = (long)this.ugResult.Selected.Rows[0].Cells["ID"].Value;
            var dType = (string)this.ugResult.Selected.Rows[0].Cells["DistributorType"].Value;
            var cId = (int)this.ugResult.Selected.Rows[0].Cells["CompanyId"].Value;

            if (dType == "NON-BRAND")
            {
                this.ShowInformation("You can not create reinstatement of NON-BRAND customer.");
                return;
            }
            if (dType == "BRAND" && cId == 1)
            {
                this.ShowInformation("This customer already registerd in Contoso Agrochem Co.");
                return;
            }

            BaseForm form = new BrandDistributorshipReinstatementEditorForm();
                form.Id = id;

            OpenForm(form, this);
        }

        private void uBtnEdit_Click(object sender, EventArgs e)
        {
            if (this.ugResult.Selected.Rows.Count == 0)
            {
                this.ShowWarning("Please select at least one distributorship to add as customer.");
                return;
            }

            var id = (long)this.ugResult.Selected.Rows[0].Cells["ID"].Value;
            var dType = (string)this.ugResult.Selected.Rows[0].Cells["DistributorType"].Value;

            // Any DistributorType other than these two values opens nothing.
            if (dType == "BRAND")
            {
                BaseForm form = new BrandApprovedDistributorshipEditorForm();
                    form.Id = id;

                    OpenForm(form, this);
            }
            else if (dType == "NON-BRAND")
            {
                BaseForm form = new NonBrandApprovedDistributorshipEditorForm();
                form.Id = id;

                OpenForm(form, this);
            }


        }

        public void BindGridView()
        {
            var data = DistributorService.GetAllApprovedCustomers();

            this.ugResult.DataSource = data;
            this.ugResult.DataBind();
        }
    }
}
