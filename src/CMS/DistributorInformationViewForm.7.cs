/*
 * Handles the form's four in-memory entry lists: maize field crops, vegetable crops, companies in
 * the area, and the coming-year sales plan. Each section follows the same path. An Add handler
 * checks its inputs in a fixed order, stops at the first failure with a warning and focus on that
 * control, then builds one record, appends it to the section's list, rebinds the grid and clears
 * the inputs. Cancel only clears the inputs. A Remove cell button deletes by row index and
 * rebinds. InitializeRow gives each row's Remove cell its image and caption.
 */
using System;
using System.Linq;
using Infragistics.Win.UltraWinGrid;
using SS.ServerData;

namespace CMS
{
    public partial class DistributorInformationViewForm : BaseForm
    {
        #region Maize

        /// <summary>
        /// Checks run top to bottom and return on the first failure, so the user sees one warning
        /// at a time for the earliest field that is wrong.
        /// </summary>
        private void uBtnAddMaize_Click(object sender, EventArgs e)
        {
            // Both -1 (nothing chosen) and index 0 count as no type chosen; the add and cancel
            // handlers reset to index 0 to return to that state.
            if (uCmbTypeMaize.SelectedIndex <= 0)
            {
                ShowWarning("Please select type.");
                uCmbTypeMaize.Focus();
                return;
            }

            if (string.IsNullOrEmpty(uTxtKeyVarietyMaize.Text))
            {
                ShowWarning("Please enter key variety.");
                uTxtKeyVarietyMaize.Focus();
                return;
            }

            if (string.IsNullOrEmpty(uTxtCompaniesOfferMaize.Text))
            {
                ShowWarning("Please enter companies offer.");
                uTxtCompaniesOfferMaize.Focus();
                return;
            }

            // Empty text is rejected before the numeric check below, so it gets its own warning.
            if (string.IsNullOrEmpty(uTxtApproxVolumeMaize.Text))
            {
                ShowWarning("Please enter approx. volume.");
                uTxtApproxVolumeMaize.Focus();
                return;
            }

            // Convert.ToDecimal below runs only on text that has passed this check, so the
            // conversion is gated by IsPositiveDecimal.
            if (!IsPositiveDecimal(uTxtApproxVolumeMaize.Text))
            {
                ShowWarning("Please enter valid approx. volume.");
                uTxtApproxVolumeMaize.Focus();
                return;
            }

            // Category is taken from the grid's own Text, not from an input control, so every row
            // added here carries the same category.
            var oDistributorshipFieldcropsCultivated = new DistributorshipFieldcropsCultivated
            {
                Category = ugMaize.Text,
                TypeName = uCmbTypeMaize.Value.ToString(),
                KeyVariety = uTxtKeyVarietyMaize.Text,
                CompaniesOfferingThem = uTxtCompaniesOfferMaize.Text,
                ApproxVolume = Convert.ToDecimal(uTxtApproxVolumeMaize.Text)
            };

            // The list is the form's working copy of the maize rows; the grid only displays it.
            lDistributorshipFieldcropsCultivatedMaize.Add(oDistributorshipFieldcropsCultivated);

            // The list is reassigned and rebound after each change so the grid shows its current
            // contents.
            ugMaize.DataSource = lDistributorshipFieldcropsCultivatedMaize;
            ugMaize.DataBind();

            // Inputs are reset only after a successful add; every failed check above returns
            // before this point, so the user's entries stay in place for correction.
            uCmbTypeMaize.SelectedIndex = 0;
            // The chained assignment evaluates right to left, so all three text boxes receive
            // string.Empty.
            uTxtKeyVarietyMaize.Text = uTxtCompaniesOfferMaize.Text = uTxtApproxVolumeMaize.Text = string.Empty;
        }

        /// <summary>
        /// Discards the pending entry without touching the list or grid; the combo returns to index
        /// 0 as after an add.
        /// </summary>
        private void uBtnCancelMaize_Click(object sender, EventArgs e)
        {
            uCmbTypeMaize.SelectedIndex = 0;
            uTxtKeyVarietyMaize.Text = uTxtCompaniesOfferMaize.Text = uTxtApproxVolumeMaize.Text = string.Empty;
        }

        /// <summary>
        /// Any other cell button in the grid is ignored, so only the Remove column deletes.
        /// </summary>
        private void ugMaize_ClickCellButton(object sender, CellEventArgs e)
        {
            if (e.Cell.Column.Key != "Remove")
            {
                return;
            }

            // The grid row index is used directly as the list index, which lines up while the grid
            // shows the rows in list order.
            lDistributorshipFieldcropsCultivatedMaize.RemoveAt(e.Cell.Row.Index);

            ugMaize.DataSource = lDistributorshipFieldcropsCultivatedMaize;
            ugMaize.DataBind();
        }

        /// <summary>
        /// Runs for each row as the grid builds it, so rows added by a rebind also get the button
        /// look.
        /// </summary>
        private void ugMaize_InitializeRow(object sender, InitializeRowEventArgs e)
        {
            // The Exists check skips the work when the grid has no Remove column, rather than
            // indexing a missing cell.
            if (e.Row.Cells.Exists("Remove"))
            {
                // The image is set on the column's shared button appearance, so each row reapplies
                // the same image; the cell value supplies the button caption.
                e.Row.Cells["Remove"].Column.CellButtonAppearance.Image = CMS.Properties.Resources.Delete;
                e.Row.Cells["Remove"].Value = "Remove";
            }
        }

        #endregion

        #region Vegetable crops

        /// <summary>
        /// Same flow as the maize add, but with no type combo: four text fields are required and
        /// the volume must pass the decimal check.
        /// </summary>
        private void uBtnAddVegetablecrops_Click(object sender, EventArgs e)
        {
            if (string.IsNullOrEmpty(uTxtCropsVegetablecrops.Text))
            {
                ShowWarning("Please enter crops.");
                uTxtCropsVegetablecrops.Focus();
                return;
            }

            if (string.IsNullOrEmpty(uTxtKeyVarietyVegetablecrops.Text))
            {
                ShowWarning("Please enter key variety.");
                uTxtKeyVarietyVegetablecrops.Focus();
                return;
            }

            if (string.IsNullOrEmpty(uTxtKeyBrandsVegetablecrops.Text))
            {
                ShowWarning("Please enter key brand.");
                uTxtKeyBrandsVegetablecrops.Focus();
                return;
            }

            if (string.IsNullOrEmpty(uTxtApproxVolumeVegetablecrops.Text))
            {
                ShowWarning("Please enter approx. volume.");
                uTxtApproxVolumeVegetablecrops.Focus();
                return;
            }

            // This check only runs on non-empty text, because the empty case has already returned
            // with its own warning.
            if (!IsPositiveDecimal(uTxtApproxVolumeVegetablecrops.Text))
            {
                ShowWarning("Please enter valid approx. volume.");
                uTxtApproxVolumeVegetablecrops.Focus();
                return;
            }

            // Unlike the maize record, no category is set here; the crop name comes from free
            // text.
            var oDistributorshipVegetablecropsCultivated = new DistributorshipVegetablecropsCultivated
            {
                Crops = uTxtCropsVegetablecrops.Text,
                KeyVariety = uTxtKeyVarietyVegetablecrops.Text,
                KeyBrands = uTxtKeyBrandsVegetablecrops.Text,
                ApproxVolume = Convert.ToDecimal(uTxtApproxVolumeVegetablecrops.Text)
            };

            lDistributorshipVegetablecropsCultivated.Add(oDistributorshipVegetablecropsCultivated);

            ugVegetablecrops.DataSource = lDistributorshipVegetablecropsCultivated;
            ugVegetablecrops.DataBind();

            // Cleared only after the record is stored and the grid rebound.
            uTxtCropsVegetablecrops.Text = uTxtKeyVarietyVegetablecrops.Text = uTxtKeyBrandsVegetablecrops.Text = uTxtApproxVolumeVegetablecrops.Text = string.Empty;
        }

        /// <summary>
        /// There is no combo in this section, so cancel only blanks the four text boxes.
        /// </summary>
        private void uBtnCancelVegetablecrops_Click(object sender, EventArgs e)
        {
            uTxtCropsVegetablecrops.Text = uTxtKeyVarietyVegetablecrops.Text = uTxtKeyBrandsVegetablecrops.Text = uTxtApproxVolumeVegetablecrops.Text = string.Empty;
        }

        /// <summary>
        /// Same removal rule as maize: only the Remove column acts, and the row index is used as
        /// the list index.
        /// </summary>
        private void ugVegetablecrops_ClickCellButton(object sender, CellEventArgs e)
        {
            if (e.Cell.Column.Key != "Remove")
            {
                return;
            }

            // The list and the grid hold the rows in the same order, which is what lets the row
            // index select the list item.
            lDistributorshipVegetablecropsCultivated.RemoveAt(e.Cell.Row.Index);

            ugVegetablecrops.DataSource = lDistributorshipVegetablecropsCultivated;
            ugVegetablecrops.DataBind();
        }

        /// <summary>
        /// Gives each companies grid row's Remove cell the delete image and caption, as in the
        /// other sections.
        /// </summary>
        private void ugVegetablecrops_InitializeRow(object sender, InitializeRowEventArgs e)
        {
            if (e.Row.Cells.Exists("Remove"))
            {
                e.Row.Cells["Remove"].Column.CellButtonAppearance.Image = CMS.Properties.Resources.Delete;
                e.Row.Cells["Remove"].Value = "Remove";
            }
        }

        #endregion

        #region Companies in area

        /// <summary>
        /// Five fields are checked in screen order; turnover and team size each get an empty check
        /// followed by a numeric check.
        /// </summary>
        private void uBtnAddCompaniesInArea_Click(object sender, EventArgs e)
        {
            if (string.IsNullOrEmpty(uTxtCompanyCompaniesInArea.Text))
            {
                ShowWarning("Please enter company.");
                uTxtCompanyCompaniesInArea.Focus();
                return;
            }

            if (string.IsNullOrEmpty(uTxtKeyProductsCompaniesInArea.Text))
            {
                ShowWarning("Please enter key product.");
                uTxtKeyProductsCompaniesInArea.Focus();
                return;
            }

            if (string.IsNullOrEmpty(uTxtApproxTurnoverCompaniesInArea.Text))
            {
                ShowWarning("Please enter approx. turnover.");
                uTxtApproxTurnoverCompaniesInArea.Focus();
                return;
            }

            // Turnover uses the decimal check, while team size below uses the Int32 check because
            // it is stored as an int.
            if (!IsPositiveDecimal(uTxtApproxTurnoverCompaniesInArea.Text))
            {
                ShowWarning("Please enter valid approx. turnover.");
                uTxtApproxTurnoverCompaniesInArea.Focus();
                return;
            }

            if (string.IsNullOrEmpty(uTxtSalesTeamSizeCompaniesInArea.Text))
            {
                ShowWarning("Please enter sales team size.");
                uTxtSalesTeamSizeCompaniesInArea.Focus();
                return;
            }

            // Gates Convert.ToInt32 below, so the conversion only runs on text that passed
            // IsPositiveInt32.
            if (!IsPositiveInt32(uTxtSalesTeamSizeCompaniesInArea.Text))
            {
                ShowWarning("Please enter valid sales team size.");
                uTxtSalesTeamSizeCompaniesInArea.Focus();
                return;
            }

            if (string.IsNullOrEmpty(uTxtModeOfWorkCompaniesInArea.Text))
            {
                ShowWarning("Please enter mode of work.");
                uTxtModeOfWorkCompaniesInArea.Focus();
                return;
            }

            // Both numeric fields are converted from the same text that was validated above.
            var oDistributorshipCompaniesInArea = new DistributorshipCompaniesInArea
            {
                Company = uTxtCompanyCompaniesInArea.Text,
                KeyProducts = uTxtKeyProductsCompaniesInArea.Text,
                ApproxTurnover = Convert.ToDecimal(uTxtApproxTurnoverCompaniesInArea.Text),
                SalesTeamSize = Convert.ToInt32(uTxtSalesTeamSizeCompaniesInArea.Text),
                ModeOfWork = uTxtModeOfWorkCompaniesInArea.Text
            };

            lDistributorshipCompaniesInArea.Add(oDistributorshipCompaniesInArea);

            ugCompaniesInArea.DataSource = lDistributorshipCompaniesInArea;
            ugCompaniesInArea.DataBind();

            // All five inputs are cleared in one chained assignment after the row is stored.
            uTxtCompanyCompaniesInArea.Text = uTxtKeyProductsCompaniesInArea.Text = uTxtApproxTurnoverCompaniesInArea.Text = uTxtSalesTeamSizeCompaniesInArea.Text = uTxtModeOfWorkCompaniesInArea.Text = string.Empty;
        }

        /// <summary>
        /// Clears the five inputs without changing the list.
        /// </summary>
        private void uBtnCancelCompaniesInArea_Click(object sender, EventArgs e)
        {
            uTxtCompanyCompaniesInArea.Text = uTxtKeyProductsCompaniesInArea.Text = uTxtApproxTurnoverCompaniesInArea.Text = uTxtSalesTeamSizeCompaniesInArea.Text = uTxtModeOfWorkCompaniesInArea.Text = string.Empty;
        }

        /// <summary>
        /// Deletes the clicked company row by index and rebinds, ignoring any other cell button in
        /// this grid.
        /// </summary>
        private void ugCompaniesInArea_ClickCellButton(object sender, CellEventArgs e)
        {
            if (e.Cell.Column.Key != "Remove")
            {
                return;
            }

            // The grid row index selects the list entry to remove.
            lDistributorshipCompaniesInArea.RemoveAt(e.Cell.Row.Index);

            ugCompaniesInArea.DataSource = lDistributorshipCompaniesInArea;
            ugCompaniesInArea.DataBind();
        }

        /// <summary>
        /// Sets the Remove cell's image and caption on each companies grid row as it is built.
        /// </summary>
        private void ugCompaniesInArea_InitializeRow(object sender, InitializeRowEventArgs e)
        {
            if (e.Row.Cells.Exists("Remove"))
            {
                e.Row.Cells["Remove"].Column.CellButtonAppearance.Image = CMS.Properties.Resources.Delete;
                e.Row.Cells["Remove"].Value = "Remove";
            }
        }

        #endregion

        #region Sales plan

        /// <summary>
        /// The product comes from a combo item's bound object rather than typed text, so the
        /// category, id and name are all read from that object.
        /// </summary>
        private void uBtnAddSalesPlan_Click(object sender, EventArgs e)
        {
            // As with the maize type, index 0 and -1 both mean no product has been picked.
            if (uCmbProducts.SelectedIndex <= 0)
            {
                ShowWarning("Please select product.");
                uCmbProducts.Focus();
                return;
            }

            // The || short-circuits, so the parse only runs once the text is known to be
            // non-empty; empty text and values of zero or below both get the same warning.
            if (string.IsNullOrEmpty(uTxtQuantityYear1.Text) || !IsPositiveDecimal(uTxtQuantityYear1.Text))
            {
                ShowWarning("Please enter Quantity (Year1).");
                uTxtQuantityYear1.Focus();
                return;
            }

            if (string.IsNullOrEmpty(uTxtQuantityYear2.Text) || !IsPositiveDecimal(uTxtQuantityYear2.Text))
            {
                ShowWarning("Please enter Quantity (Year2).");
                uTxtQuantityYear2.Focus();
                return;
            }

            // The combo's selected item exposes the bound record through ListObject; it is cast to
            // the product master type to read its fields.
            var oswarna_product_master = (evsaro_product_master)uCmbProducts.SelectedItem.ListObject;

            // When the bound object is null, the handler returns without a warning, and the inputs
            // are left as they were.
            if (oswarna_product_master == null)
            {
                return;
            }

            // Category is read through the product's related category record, so each plan row
            // records the category of the product picked.
            var oDistributorshipSalesPlan = new DistributorshipSalesPlan
            {
                Category = oswarna_product_master.evsaro_product_category_master.Name,
                ProductId = oswarna_product_master.ID,
                Product = oswarna_product_master.Name,
                QuantityYear1 = Convert.ToDecimal(uTxtQuantityYear1.Text),
                QuantityYear2 = Convert.ToDecimal(uTxtQuantityYear2.Text)
            };

            // The record is appended even if the same product is already in the list; nothing here
            // checks for duplicates.
            lDistributorshipSalesPlan.Add(oDistributorshipSalesPlan);

            ugCommingYearSalesPlan.DataSource = lDistributorshipSalesPlan;
            ugCommingYearSalesPlan.DataBind();

            // Resetting to index 0 puts the combo back into the not-chosen state that the first
            // check rejects.
            uCmbProducts.SelectedIndex = 0;
            uTxtQuantityYear1.Text = uTxtQuantityYear2.Text = string.Empty;
        }

        /// <summary>
        /// Clears the product choice and both quantities without touching the plan list.
        /// </summary>
        private void uBtnCancelSalesPlan_Click(object sender, EventArgs e)
        {
            uCmbProducts.SelectedIndex = 0;
            uTxtQuantityYear1.Text = uTxtQuantityYear2.Text = string.Empty;
        }

        /// <summary>
        /// Removes the clicked plan row by its grid index and rebinds, like the other three grids.
        /// </summary>
        private void ugCommingYearSalesPlan_ClickCellButton(object sender, CellEventArgs e)
        {
            if (e.Cell.Column.Key != "Remove")
            {
                return;
            }

            // The row index is used as the list index, as in the other sections.
            lDistributorshipSalesPlan.RemoveAt(e.Cell.Row.Index);

            ugCommingYearSalesPlan.DataSource = lDistributorshipSalesPlan;
            ugCommingYearSalesPlan.DataBind();
        }

        /// <summary>
        /// Applies the delete image and caption to each sales plan row's Remove cell.
        /// </summary>
        private void ugCommingYearSalesPlan_InitializeRow(object sender, InitializeRowEventArgs e)
        {
            if (e.Row.Cells.Exists("Remove"))
            {
                e.Row.Cells["Remove"].Column.CellButtonAppearance.Image = CMS.Properties.Resources.Delete;
                e.Row.Cells["Remove"].Value = "Remove";
            }
        }

        #endregion

        /// <summary>
        /// Clean up any resources being used.
        /// </summary>
        /// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
        protected override void Dispose(bool disposing)
        {
            // Designer-created components are released only on an explicit dispose, and only when
            // the container was created.
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            // The base form is disposed in both cases, after the components.
            base.Dispose(disposing);
        }
    }
}
