/*
 * Handles six entry grids on the editor: crops cultivated, four sold-product grids (herbicides,
 * fungicides, pesticides and micronutrients) and a two-year sales plan. Each grid runs the same
 * cycle. An Add handler checks its input controls in order, builds an entry, appends it to a list
 * field the form keeps for that grid, rebinds the grid to that list and clears the inputs. A
 * Cancel handler only clears the inputs. A cell-button handler deletes the clicked row's entry
 * from the list and rebinds, and an InitializeRow handler gives the Remove column its button. The
 * lists are the shared state: the grids only display them, so every change goes to the list first
 * and is then followed by a rebind.
 */
using Infragistics.Win;
using Infragistics.Win.UltraWinGrid;
using System;
using System.Linq;
using System.Windows.Forms;
using SELRADEX.ServerData;

namespace CMS
{
    public partial class BrandDistributorshipEditorForm : BaseForm
    {
        #region Method(s)
        /// <summary>
        /// The checks run from top to bottom and stop at the first failure, which shows a warning
        /// and moves focus to that control. Nothing is added, and the entered text is kept so the
        /// user can correct it. For example, with a type chosen but the crop name empty, only the
        /// crop name warning appears and the volume is never checked.
        /// </summary>
        private void uBtnAddCropCultivated_Click(object sender, EventArgs e)
        {
            // Index 0 counts as no choice, just like -1 when nothing is selected, so the first
            // combo item acts as a placeholder. The reset after a successful add returns the combo
            // to that item.
            if (uCmbTypeCrop.SelectedIndex <= 0)
            {
                ShowWarning("Please select type.");

                uCmbTypeCrop.Focus();

                return;
            }

            if (string.IsNullOrEmpty(uTxtCropName.Text))
            {
                ShowWarning("Please enter crop name.");

                uTxtCropName.Focus();

                return;
            }
            
            if (string.IsNullOrEmpty(uTxtApproxAreaCrop.Text))
            {
                ShowWarning("Please enter companies offer.");

                uTxtApproxAreaCrop.Focus();

                return;
            }

            if (string.IsNullOrEmpty(uTxtApproxVolumeCrop.Text))
            {
                ShowWarning("Please enter approx. volume.");

                uTxtApproxVolumeCrop.Focus();

                return;
            }

            // The text is parsed with the current culture and text that is not a number is
            // rejected; the empty check above only rules out empty text. The volume
            // must be strictly positive: "0" and "-2" are rejected, "1.5" is accepted.
            if (!IsPositiveDecimal(uTxtApproxVolumeCrop.Text))
            {
                ShowWarning("Please enter valid approx. volume.");

                uTxtApproxVolumeCrop.Focus();

                return;
            }

            // The volume has already passed both checks, so it is expected to convert here; for
            // "2.5" the entry holds 2.5. TypeName stores the combo's selected Value as text, and
            // the area stays free text with no numeric check.
            var lDistributorshipCropsCultivatedNew = new DistributorshipCropsCultivated
            {
                TypeName = uCmbTypeCrop.Value.ToString(),
                Crop = uTxtCropName.Text,
                ApproximateArea = uTxtApproxAreaCrop.Text,
                ApproximateVolumeInMT = Convert.ToDecimal(uTxtApproxVolumeCrop.Text)
            };

            // Try to add
            lDistributorshipCropsCultivated.Add(lDistributorshipCropsCultivatedNew);

            // Try to bind grid
            ugCropCultivated.DataSource = lDistributorshipCropsCultivated;
            // Assigning the same list again and calling DataBind makes the grid rebuild its rows
            // from the list's current contents, which is how the new entry becomes visible.
            ugCropCultivated.DataBind();

            // Reset values
            uCmbTypeCrop.SelectedIndex = 0;
            // The inputs are cleared only after a successful add, leaving the form ready for the
            // next entry. The chained assignment sets all three boxes to the empty string.
            uTxtCropName.Text = uTxtApproxAreaCrop.Text = uTxtApproxVolumeCrop.Text = string.Empty;
        }

        /// <summary>
        /// Discards only the pending input; entries already in the list and grid are left as they
        /// are.
        /// </summary>
        private void uBtnCancelCropCultivated_Click(object sender, EventArgs e)
        {
            uCmbTypeCrop.SelectedIndex = 0;
            uTxtCropName.Text = uTxtApproxAreaCrop.Text = uTxtApproxVolumeCrop.Text = string.Empty;
        }

        /// <summary>
        /// Only clicks in the Remove column act; a button in any other column falls through with no
        /// effect.
        /// </summary>
        private void ugCropCultivated_ClickCellButton(object sender, CellEventArgs e)
        {
            if (e.Cell.Column.Key == "Remove")
            {
                // The row's Index is used as the list position, so the grid rows must stay in list
                // order for the clicked entry to be the one removed. With three entries, clicking
                // the second row removes the item at position 1.
                lDistributorshipCropsCultivated.RemoveAt(e.Cell.Row.Index);

                ugCropCultivated.DataSource = lDistributorshipCropsCultivated;
                // Rebinding refreshes the grid from the shortened list. The remaining rows move up
                // one place, so their indexes match the list positions again.
                ugCropCultivated.DataBind();
            }
        }

        /// <summary>
        /// Runs for each row the grid initializes. It does no data work and only gives the Remove
        /// column its button look.
        /// </summary>
        private void ugCropCultivated_InitializeRow(object sender, InitializeRowEventArgs e)
        {
            // The Exists test stops rows of a grid without a Remove column from failing on the
            // indexer below.
            if (e.Row.Cells.Exists("Remove"))
            {
                // The image is set on the column's shared button appearance, so every row writes
                // the same value; the result is the same as setting it once.
                e.Row.Cells["Remove"].Column.CellButtonAppearance.Image = Properties.Resources.Delete;
                // Giving the cell the text "Remove" puts a caption on the button; this value is
                // display only and is not part of the entry.
                e.Row.Cells["Remove"].Value = "Remove";
            }
        }

        /// <summary>
        /// Follows the crop grid's cycle, but with four required text fields instead of a type
        /// combo; entries go to the herbicides list.
        /// </summary>
        private void uBtnAddHerbicides_Click(object sender, EventArgs e)
        {
            if (string.IsNullOrEmpty(uTxtMoleculesHerbicides.Text))
            {
                ShowWarning("Please enter molecules.");

                uTxtMoleculesHerbicides.Focus();

                return;
            }
            
            if (string.IsNullOrEmpty(uTxtCropsHerbicides.Text))
            {
                ShowWarning("Please enter crops.");
                uTxtCropsHerbicides.Focus();
                return;
            }

            if (string.IsNullOrEmpty(uTxtKeyBrandsHerbicides.Text))
            {
                ShowWarning("Please enter key brands.");

                uTxtKeyBrandsHerbicides.Focus();

                return;
            }

            if (string.IsNullOrEmpty(uTxtApproxVolumeHerbicides.Text))
            {
                ShowWarning("Please enter approx. volume.");
                uTxtApproxVolumeHerbicides.Focus();
                return;
            }

            // Same rule as the crop volume: non-numeric text, zero and negative values
            // are rejected.
            if (!IsPositiveDecimal(uTxtApproxVolumeHerbicides.Text))
            {
                ShowWarning("Please enter valid approx. volume.");
                uTxtApproxVolumeHerbicides.Focus();

                return;
            }

            // Category is taken from the target grid's own Text rather than from an input. The
            // same DistributorshipCropsSold type backs all four sold-product grids, and only the
            // Category source and the list the entry joins differ between them.
            var lDistributorshipHerbicidesSoldNew = new DistributorshipCropsSold
            {
                Category = ugHerbicidesSold.Text,
                Molecules = uTxtMoleculesHerbicides.Text,
                Crops = uTxtCropsHerbicides.Text,
                KeyBrands = uTxtKeyBrandsHerbicides.Text,
                ApproximateVolumeInMT = Convert.ToDecimal(uTxtApproxVolumeHerbicides.Text)
            };

            // Try to add
            lDistributorshipHerbicidesSold.Add(lDistributorshipHerbicidesSoldNew);

            // Try to bind grid
            ugHerbicidesSold.DataSource = lDistributorshipHerbicidesSold;
            // As with the crop grid, rebinding the same list is what makes the added entry show.
            ugHerbicidesSold.DataBind();

            // Reset values
            uTxtMoleculesHerbicides.Text = uTxtCropsHerbicides.Text = uTxtKeyBrandsHerbicides.Text = uTxtApproxVolumeHerbicides.Text = string.Empty;
        }

        /// <summary>
        /// Clears the four herbicide inputs and leaves the list and grid alone.
        /// </summary>
        private void uBtnCancelHerbicides_Click(object sender, EventArgs e)
        {
            uTxtMoleculesHerbicides.Text = uTxtCropsHerbicides.Text = uTxtKeyBrandsHerbicides.Text = uTxtApproxVolumeHerbicides.Text = string.Empty;
        }

        /// <summary>
        /// Removes herbicide entries by row index, so the same rule applies: rows must stay in list
        /// order.
        /// </summary>
        private void ugHerbicidesSold_ClickCellButton(object sender, CellEventArgs e)
        {
            if (e.Cell.Column.Key == "Remove")
            {
                lDistributorshipHerbicidesSold.RemoveAt(e.Cell.Row.Index);

                ugHerbicidesSold.DataSource = lDistributorshipHerbicidesSold;
                ugHerbicidesSold.DataBind();
            }
        }

        /// <summary>
        /// Same Remove button setup as the crop grid, applied to the herbicides grid.
        /// </summary>
        private void ugHerbicidesSold_InitializeRow(object sender, InitializeRowEventArgs e)
        {
            if (e.Row.Cells.Exists("Remove"))
            {
                e.Row.Cells["Remove"].Column.CellButtonAppearance.Image = Properties.Resources.Delete;
                e.Row.Cells["Remove"].Value = "Remove";
            }
        }

        /// <summary>
        /// Same flow as the herbicides handler; only the controls, the grid and the list differ.
        /// </summary>
        private void uBtnAddFungicides_Click(object sender, EventArgs e)
        {
            if (string.IsNullOrEmpty(uTxtMoleculesFungicides.Text))
            {
                ShowWarning("Please enter molecules.");
                uTxtMoleculesFungicides.Focus();
                return;
            }

            if (string.IsNullOrEmpty(uTxtCropsFungicides.Text))
            {
                ShowWarning("Please enter crops.");
                uTxtCropsFungicides.Focus();
                return;
            }

            if (string.IsNullOrEmpty(uTxtKeyBrandsFungicides.Text))
            {
                ShowWarning("Please enter key brands.");

                uTxtKeyBrandsFungicides.Focus();

                return;
            }

            if (string.IsNullOrEmpty(uTxtApproxVolumeFungicides.Text))
            {
                ShowWarning("Please enter approx. volume.");
                uTxtApproxVolumeFungicides.Focus();
                return;
            }

            // Zero, negative and non-numeric volumes are rejected here, just as for the other
            // sold-product grids.
            if (!IsPositiveDecimal(uTxtApproxVolumeFungicides.Text))
            {
                ShowWarning("Please enter valid approx. volume.");

                uTxtApproxVolumeFungicides.Focus();

                return;
            }

            // Category comes from the fungicides grid's Text, so entries added here carry that
            // grid's text.
            var lDistributorshipFungicidesSoldNew = new DistributorshipCropsSold
            {
                Category = ugFungicidesSold.Text,
                Molecules = uTxtMoleculesFungicides.Text,
                Crops = uTxtCropsFungicides.Text,
                KeyBrands = uTxtKeyBrandsFungicides.Text,
                ApproximateVolumeInMT = Convert.ToDecimal(uTxtApproxVolumeFungicides.Text)
            };

            // Try to add
            lDistributorshipFungicidesSold.Add(lDistributorshipFungicidesSoldNew);

            // Try to bind grid
            ugFungicidesSold.DataSource = lDistributorshipFungicidesSold;
            ugFungicidesSold.DataBind();

            // Reset values
            uTxtMoleculesFungicides.Text = uTxtCropsFungicides.Text = uTxtKeyBrandsFungicides.Text = uTxtApproxVolumeFungicides.Text = string.Empty;
        }

        /// <summary>
        /// Clears only the fungicide inputs; the list is untouched.
        /// </summary>
        private void uBtnCancelFungicides_Click(object sender, EventArgs e)
        {
            uTxtMoleculesFungicides.Text = uTxtCropsFungicides.Text = uTxtKeyBrandsFungicides.Text = uTxtApproxVolumeFungicides.Text = string.Empty;
        }

        /// <summary>
        /// Uses the row index as the list position, so it depends on rows staying in list order.
        /// </summary>
        private void ugFungicidesSold_ClickCellButton(object sender, CellEventArgs e)
        {
            if (e.Cell.Column.Key == "Remove")
            {
                lDistributorshipFungicidesSold.RemoveAt(e.Cell.Row.Index);

                ugFungicidesSold.DataSource = lDistributorshipFungicidesSold;
                ugFungicidesSold.DataBind();
            }
        }

        /// <summary>
        /// Same Remove button setup as the other grids.
        /// </summary>
        private void ugFungicidesSold_InitializeRow(object sender, InitializeRowEventArgs e)
        {
            if (e.Row.Cells.Exists("Remove"))
            {
                e.Row.Cells["Remove"].Column.CellButtonAppearance.Image = Properties.Resources.Delete;
                e.Row.Cells["Remove"].Value = "Remove";
            }
        }

        /// <summary>
        /// Same flow as the herbicides handler, targeting the pesticide controls, grid and list.
        /// </summary>
        private void uBtnAddPesticides_Click(object sender, EventArgs e)
        {
            if (string.IsNullOrEmpty(uTxtMoleculesPesticides.Text))
            {
                ShowWarning("Please enter molecules.");

                uTxtMoleculesPesticides.Focus();

                return;
            }

            if (string.IsNullOrEmpty(uTxtCropsPesticides.Text))
            {
                ShowWarning("Please enter crops.");
                uTxtCropsPesticides.Focus();
                return;
            }

            if (string.IsNullOrEmpty(uTxtKeyBrandsPesticides.Text))
            {
                ShowWarning("Please enter key brands.");
                uTxtKeyBrandsPesticides.Focus();
                return;
            }

            if (string.IsNullOrEmpty(uTxtApproxVolumePesticides.Text))
            {
                ShowWarning("Please enter approx. volume.");
                uTxtApproxVolumePesticides.Focus();
                return;
            }

            if (!IsPositiveDecimal(uTxtApproxVolumePesticides.Text))
            {
                ShowWarning("Please enter valid approx. volume.");

                uTxtApproxVolumePesticides.Focus();

                return;
            }

            // Category comes from the pesticides grid's Text; the volume converts after passing
            // the positive check.
            var lDistributorshipPesticidesSoldNew = new DistributorshipCropsSold
            {
                Category = ugPesticidesSold.Text,
                Molecules = uTxtMoleculesPesticides.Text,
                Crops = uTxtCropsPesticides.Text,
                KeyBrands = uTxtKeyBrandsPesticides.Text,
                ApproximateVolumeInMT = Convert.ToDecimal(uTxtApproxVolumePesticides.Text)
            };

            // Try to add
            lDistributorshipPesticidesSold.Add(lDistributorshipPesticidesSoldNew);

            // Try to bind grid
            ugPesticidesSold.DataSource = lDistributorshipPesticidesSold;
            ugPesticidesSold.DataBind();

            // Reset values
            uTxtMoleculesPesticides.Text = uTxtCropsPesticides.Text = uTxtKeyBrandsPesticides.Text = uTxtApproxVolumePesticides.Text = string.Empty;
        }

        /// <summary>
        /// Clears only the pesticide inputs.
        /// </summary>
        private void uBtnCancelPesticides_Click(object sender, EventArgs e)
        {
            uTxtMoleculesPesticides.Text = uTxtCropsPesticides.Text = uTxtKeyBrandsPesticides.Text = uTxtApproxVolumePesticides.Text = string.Empty;
        }

        /// <summary>
        /// Removes pesticide entries by row index; this relies on the grid order matching the list.
        /// </summary>
        private void ugPesticidesSold_ClickCellButton(object sender, CellEventArgs e)
        {
            if (e.Cell.Column.Key == "Remove")
            {
                lDistributorshipPesticidesSold.RemoveAt(e.Cell.Row.Index);

                ugPesticidesSold.DataSource = lDistributorshipPesticidesSold;
                ugPesticidesSold.DataBind();
            }
        }

        /// <summary>
        /// Same Remove button setup as the other grids.
        /// </summary>
        private void ugPesticidesSold_InitializeRow(object sender, InitializeRowEventArgs e)
        {
            if (e.Row.Cells.Exists("Remove"))
            {
                e.Row.Cells["Remove"].Column.CellButtonAppearance.Image = Properties.Resources.Delete;
                e.Row.Cells["Remove"].Value = "Remove";
            }
        }

        /// <summary>
        /// Same flow as the herbicides handler, targeting the micronutrient controls, grid and
        /// list.
        /// </summary>
        private void uBtnAddMicronutrients_Click(object sender, EventArgs e)
        {
            if (string.IsNullOrEmpty(uTxtMoleculesMicronutrients.Text))
            {
                ShowWarning("Please enter molecules.");

                uTxtMoleculesMicronutrients.Focus();

                return;
            }

            if (string.IsNullOrEmpty(uTxtCropsMicronutrients.Text))
            {
                ShowWarning("Please enter crops.");
                uTxtCropsMicronutrients.Focus();
                return;
            }

            if (string.IsNullOrEmpty(uTxtKeyBrandsMicronutrients.Text))
            {
                ShowWarning("Please enter key brands.");
                uTxtKeyBrandsMicronutrients.Focus();
                return;
            }

            if (string.IsNullOrEmpty(uTxtApproxVolumeMicronutrients.Text))
            {
                ShowWarning("Please enter approx. volume.");
                uTxtApproxVolumeMicronutrients.Focus();
                return;
            }

            if (!IsPositiveDecimal(uTxtApproxVolumeMicronutrients.Text))
            {
                ShowWarning("Please enter valid approx. volume.");

                uTxtApproxVolumeMicronutrients.Focus();

                return;
            }

            // Category comes from the micronutrients grid's Text; the volume is already known to
            // be a positive number.
            var lDistributorshipMicronutrientsSoldNew = new DistributorshipCropsSold
            {
                Category = ugMicronutrientsSold.Text,
                Molecules = uTxtMoleculesMicronutrients.Text,
                Crops = uTxtCropsMicronutrients.Text,
                KeyBrands = uTxtKeyBrandsMicronutrients.Text,
                ApproximateVolumeInMT = Convert.ToDecimal(uTxtApproxVolumeMicronutrients.Text)
            };

            // Try to add
            lDistributorshipMicronutrientsSold.Add(lDistributorshipMicronutrientsSoldNew);

            // Try to bind grid
            ugMicronutrientsSold.DataSource = lDistributorshipMicronutrientsSold;
            ugMicronutrientsSold.DataBind();

            // Reset values
            uTxtMoleculesMicronutrients.Text = uTxtCropsMicronutrients.Text = uTxtKeyBrandsMicronutrients.Text = uTxtApproxVolumeMicronutrients.Text = string.Empty;
        }

        /// <summary>
        /// Clears only the micronutrient inputs.
        /// </summary>
        private void uBtnCancelMicronutrients_Click(object sender, EventArgs e)
        {
            uTxtMoleculesMicronutrients.Text = uTxtCropsMicronutrients.Text = uTxtKeyBrandsMicronutrients.Text = uTxtApproxVolumeMicronutrients.Text = string.Empty;
        }

        /// <summary>
        /// Removes micronutrient entries by row index; this relies on the grid order matching the
        /// list.
        /// </summary>
        private void ugMicronutrientsSold_ClickCellButton(object sender, CellEventArgs e)
        {
            if (e.Cell.Column.Key == "Remove")
            {
                lDistributorshipMicronutrientsSold.RemoveAt(e.Cell.Row.Index);

                ugMicronutrientsSold.DataSource = lDistributorshipMicronutrientsSold;
                ugMicronutrientsSold.DataBind();
            }
        }

        /// <summary>
        /// Same Remove button setup as the other grids.
        /// </summary>
        private void ugMicronutrientsSold_InitializeRow(object sender, InitializeRowEventArgs e)
        {
            if (e.Row.Cells.Exists("Remove"))
            {
                e.Row.Cells["Remove"].Column.CellButtonAppearance.Image = Properties.Resources.Delete;
                e.Row.Cells["Remove"].Value = "Remove";
            }
        }

        /// <summary>
        /// Builds a sales plan entry from the chosen product and two quantities. Unlike the other
        /// grids, the entry's category and name come from the product object rather than from text
        /// boxes.
        /// </summary>
        private void uBtnAddSalesPlan_Click(object sender, EventArgs e)
        {
            // Same placeholder rule as the crop type combo: index 0 or no selection is refused.
            if (uCmbProducts.SelectedIndex <= 0)
            {
                ShowWarning("Please select product.");

                uCmbProducts.Focus();

                return;
            }

            // The || short-circuits, so the parse runs only on non-empty text. "0" and
            // "-5" both fail with the same message as an empty field.
            if (string.IsNullOrEmpty(uTxtQuantityYear1.Text) || !IsPositiveDecimal(uTxtQuantityYear1.Text))
            {
                ShowWarning("Please enter Quantity (Year1).");

                uTxtQuantityYear1.Focus();

                return;
            }

            // Year 2 is checked only after year 1 passes, so when both are invalid, only the year
            // 1 warning appears.
            if (string.IsNullOrEmpty(uTxtQuantityYear2.Text) || !IsPositiveDecimal(uTxtQuantityYear2.Text))
            {
                ShowWarning("Please enter Quantity (Year2).");

                uTxtQuantityYear2.Focus();

                return;
            }

            var product = (selradex_product_master)uCmbProducts.SelectedItem.ListObject;

            // A null product ends the click with no warning, and the inputs keep their values.
            if (product == null) return;

            // Category is read through the product's selradex_product_category_master reference, so
            // that reference must be populated on the listed products.
            var lDistributorshipSalesPlanNew = new DistributorshipSalesPlan
            {
                Category = product.selradex_product_category_master.Name,
                ProductId = product.ID,
                Product = product.Name,
                QuantityYear1 = Convert.ToDecimal(uTxtQuantityYear1.Text),
                QuantityYear2 = Convert.ToDecimal(uTxtQuantityYear2.Text)
            };

            // Try to add
            lDistributorshipSalesPlan.Add(lDistributorshipSalesPlanNew);

            // Try to bind grid
            ugCommingYearSalesPlan.DataSource = lDistributorshipSalesPlan;
            // Rebinding the sales plan list makes the new row visible.
            ugCommingYearSalesPlan.DataBind();

            // Reset values
            uCmbProducts.SelectedIndex = 0;
            // Together with the line above, this puts the combo back on its placeholder and
            // empties both quantity boxes after a successful add.
            uTxtQuantityYear1.Text = uTxtQuantityYear2.Text = string.Empty;
        }

        /// <summary>
        /// Resets the product combo and both quantities without changing the sales plan list.
        /// </summary>
        private void uBtnCancelSalesPlan_Click(object sender, EventArgs e)
        {
            uCmbProducts.SelectedIndex = 0;
            uTxtQuantityYear1.Text = uTxtQuantityYear2.Text = string.Empty;
        }

        /// <summary>
        /// Only the Remove column acts; every other button click is ignored.
        /// </summary>
        private void ugCommingYearSalesPlan_ClickCellButton(object sender, CellEventArgs e)
        {
            if (e.Cell.Column.Key == "Remove")
            {
                // The row index is used as the list position, so the grid rows must stay in list
                // order for the correct plan entry to be removed.
                lDistributorshipSalesPlan.RemoveAt(e.Cell.Row.Index);

                ugCommingYearSalesPlan.DataSource = lDistributorshipSalesPlan;
                ugCommingYearSalesPlan.DataBind();
            }
        }

        /// <summary>
        /// Same Remove button setup as the other grids.
        /// </summary>
        private void ugCommingYearSalesPlan_InitializeRow(object sender, InitializeRowEventArgs e)
        {
            if (e.Row.Cells.Exists("Remove"))
            {
                e.Row.Cells["Remove"].Column.CellButtonAppearance.Image = Properties.Resources.Delete;
                e.Row.Cells["Remove"].Value = "Remove";
            }
        }

        /// <summary>
        /// Cleans up any resources being used.
        /// </summary>
        /// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
        protected override void Dispose(bool disposing)
        {
            // The designer's components container is released only when disposing is true, meaning
            // the call came from Dispose rather than from finalization; base.Dispose runs in
            // either case.
            if (disposing && components != null)
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }
        #endregion
    }
}
