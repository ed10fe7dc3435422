/*
 * Handles two editable lists on the distributorship editor: companies operating in the area, and
 * the coming-year sales plan. For each list, an Add button checks the input controls and builds an
 * item. The item is appended to an in-memory list, and the list is rebound to its grid. A Cancel
 * button only clears the inputs. Each grid shows a Remove button per row, which deletes the item
 * at that row's index and rebinds. The lists, not the grids, hold the data.
 */
using System;
using System.Linq;
using System.Windows.Forms;
using Infragistics.Win.UltraWinGrid;
using SS.ServerData;

namespace CMS
{
    public partial class ManageDistributorshipEditorForm : BaseForm
    {
        #region Companies In Area Events

        #region Buttons

        /// <summary>
        /// Checks run in a fixed order. The first failing check shows a warning, moves focus to
        /// that box and returns without adding anything. Turnover and sales team size are first
        /// checked for text, then for a positive number.
        /// </summary>
        private void uBtnAddCompaniesInArea_Click(object sender, EventArgs e)
        {
            #region Validations

            if (String.IsNullOrEmpty(uTxtCompanyCompaniesInArea.Text))
            {
                ShowWarning("Please enter company.");
                uTxtCompanyCompaniesInArea.Focus();
                return;
            }
            else if (String.IsNullOrEmpty(uTxtKeyProductsCompaniesInArea.Text))
            {
                ShowWarning("Please enter key product.");
                uTxtKeyProductsCompaniesInArea.Focus();
                return;
            }
            else if (String.IsNullOrEmpty(uTxtApproxTurnoverCompaniesInArea.Text))
            {
                ShowWarning("Please enter approx. turnover.");
                uTxtApproxTurnoverCompaniesInArea.Focus();
                return;
            }
            else if (!IsPositiveDecimal(uTxtApproxTurnoverCompaniesInArea.Text))
            {
                ShowWarning("Please enter valid approx. turnover.");
                uTxtApproxTurnoverCompaniesInArea.Focus();
                return;
            }
            else if (String.IsNullOrEmpty(uTxtSalesTeamSizeCompaniesInArea.Text))
            {
                ShowWarning("Please enter sales team size.");
                uTxtSalesTeamSizeCompaniesInArea.Focus();
                return;
            }
            else if (!IsPositiveInt32(uTxtSalesTeamSizeCompaniesInArea.Text))
            {
                ShowWarning("Please enter valid sales team size.");
                uTxtSalesTeamSizeCompaniesInArea.Focus();
                return;
            }
            else if (String.IsNullOrEmpty(uTxtModeOfWorkCompaniesInArea.Text))
            {
                ShowWarning("Please enter mode of work.");
                uTxtModeOfWorkCompaniesInArea.Focus();
                return;
            }

            #endregion

            // The conversions run only after the text has passed IsPositiveDecimal and
            // IsPositiveInt32 above; for example, "12.5" becomes 12.5m and "8" becomes 8.
            var item = new DistributorshipCompaniesInArea()
            {
                Company = uTxtCompanyCompaniesInArea.Text,
                KeyProducts = uTxtKeyProductsCompaniesInArea.Text,
                ApproxTurnover = Convert.ToDecimal(uTxtApproxTurnoverCompaniesInArea.Text),
                SalesTeamSize = Convert.ToInt32(uTxtSalesTeamSizeCompaniesInArea.Text),
                ModeOfWork  = uTxtModeOfWorkCompaniesInArea.Text
            };

            lDistributorshipCompaniesInArea.Add(item);

            // Reassigning the same list and calling DataBind makes the grid read the list again,
            // so the new item appears as a row.
            ugCompaniesInArea.DataSource = lDistributorshipCompaniesInArea;
            ugCompaniesInArea.DataBind();

            // The chained assignment clears all five boxes. It runs only after a successful add,
            // so rejected input stays in place for correction.
            uTxtCompanyCompaniesInArea.Text =
            uTxtKeyProductsCompaniesInArea.Text =
            uTxtApproxTurnoverCompaniesInArea.Text =
            uTxtSalesTeamSizeCompaniesInArea.Text =
            uTxtModeOfWorkCompaniesInArea.Text = string.Empty;
        }

        /// <summary>
        /// Only the input boxes are cleared; the list and the grid are left untouched.
        /// </summary>
        private void uBtnCancelCompaniesInArea_Click(object sender, EventArgs e)
        {
            uTxtCompanyCompaniesInArea.Text =
            uTxtKeyProductsCompaniesInArea.Text =
            uTxtApproxTurnoverCompaniesInArea.Text =
            uTxtSalesTeamSizeCompaniesInArea.Text =
            uTxtModeOfWorkCompaniesInArea.Text = string.Empty;
        }

        #endregion

        #region Grid

        private void ugCompaniesInArea_ClickCellButton(object sender, CellEventArgs e)
        {
            // Clicks on any other cell button are ignored.
            if (e.Cell.Column.Key == "Remove")
            {
                // Removal goes by the grid row's index, which relies on the grid showing rows in
                // list order; clicking the third row removes lDistributorshipCompaniesInArea[2].
                lDistributorshipCompaniesInArea.RemoveAt(e.Cell.Row.Index);

                ugCompaniesInArea.DataSource = lDistributorshipCompaniesInArea;
                ugCompaniesInArea.DataBind();
            }
        }

        /// <summary>
        /// Runs as each row is bound. The Exists guard skips rows whose band has no Remove column.
        /// The image is set on the column, so every row shares it, and the cell text is set per
        /// row.
        /// </summary>
        private void ugCompaniesInArea_InitializeRow(object sender, InitializeRowEventArgs e)
        {
            if (e.Row.Cells.Exists("Remove"))
            {
                e.Row.Cells["Remove"].Column.CellButtonAppearance.Image = Properties.Resources.Delete;
                e.Row.Cells["Remove"].Value = "Remove";
            }
        }

        #endregion

        #endregion

        #region Comming Year Sales Plan Events

        #region Buttons

        private void uBtnAddSalesPlan_Click(object sender, EventArgs e)
        {
            #region Validations

            // Testing for <= 0 rejects index 0 as well as -1 (no selection), so the first entry in
            // the combo can never be added.
            if (uCmbProducts.SelectedIndex <= 0)
            {
                ShowWarning("Please select product.");
                uCmbProducts.Focus();
                return;
            }
            else if (!IsPositiveDecimal(uTxtQuantityYear1.Text))
            {
                ShowWarning("Please enter Quantity (Year1).");
                uTxtQuantityYear1.Focus();
                return;
            }
            else if (!IsPositiveDecimal(uTxtQuantityYear2.Text))
            {
                ShowWarning("Please enter Quantity (Year2).");
                uTxtQuantityYear2.Focus();
                return;
            }

            #endregion

            // ListObject is the object bound behind the selected combo row. A null result returns
            // silently, with no warning.
            var v = (evsaro_product_master)uCmbProducts.SelectedItem.ListObject;

            if (v == null) return;

            // Category is read through the product's linked category object. ProductId keeps the
            // key, while Product keeps the display name.
            var item = new DistributorshipSalesPlan()
            {
                Category = v.evsaro_product_category_master.Name,
                ProductId = v.ID,
                Product = v.Name,
                QuantityYear1 = Convert.ToDecimal(uTxtQuantityYear1.Text),
                QuantityYear2 = Convert.ToDecimal(uTxtQuantityYear2.Text)
            };

            lDistributorshipSalesPlan.Add(item);

            ugCommingYearSalesPlan.DataSource = lDistributorshipSalesPlan;
            ugCommingYearSalesPlan.DataBind();

            // Resetting to index 0 puts the combo back on the entry the validation rejects, so the
            // next add needs a fresh selection.
            uCmbProducts.SelectedIndex = 0;
            uTxtQuantityYear1.Text = uTxtQuantityYear2.Text = string.Empty;
        }

        private void uBtnCancelSalesPlan_Click(object sender, EventArgs e)
        {
            uCmbProducts.SelectedIndex = 0;
            uTxtQuantityYear1.Text = uTxtQuantityYear2.Text = string.Empty;
        }
        
        #endregion

        #region Grid

        private void ugCommingYearSalesPlan_ClickCellButton(object sender, CellEventArgs e)
        {
            if (e.Cell.Column.Key == "Remove")
            {
                // Same index rule as the companies grid: row position must match the position in
                // lDistributorshipSalesPlan.
                lDistributorshipSalesPlan.RemoveAt(e.Cell.Row.Index);

                ugCommingYearSalesPlan.DataSource = lDistributorshipSalesPlan;
                ugCommingYearSalesPlan.DataBind();
            }
        }

        private void ugCommingYearSalesPlan_InitializeRow(object sender, InitializeRowEventArgs e)
        {
            if (e.Row.Cells.Exists("Remove"))
            {
                e.Row.Cells["Remove"].Column.CellButtonAppearance.Image = Properties.Resources.Delete;
                e.Row.Cells["Remove"].Value = "Remove";
            }
        }

        #endregion

        #endregion

        /// <summary>
        /// Clean up any resources being used.
        /// </summary>
        /// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
        protected override void Dispose(bool disposing)
        {
            // When disposing is false, the managed components are not touched; base.Dispose runs
            // in both cases.
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }
    }
}
