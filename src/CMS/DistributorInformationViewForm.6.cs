/*
 * Handles six repeating entry panels on the distributor information form: fieldcrops export,
 * vegetable export, market exposure, and paddy, wheat and mustard cultivation. Each panel runs the
 * same cycle. The Add handler checks its inputs in a fixed order and stops at the first failure
 * with a warning and focus on that control. If every check passes, it builds a record, appends it
 * to one of the form's list fields, rebinds the panel's grid to that list and clears the inputs.
 * The grid's InitializeRow handler shows a Remove button on each row, and ClickCellButton deletes
 * the list item at the clicked row's index and rebinds, so grid order must stay the same as list
 * order.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using Infragistics.Win;
using Infragistics.Win.UltraWinGrid;
using SS.ServerData;

namespace CMS
{
    public partial class DistributorInformationViewForm : BaseForm
    {
        #region Fieldcrops Export Form
        /// <summary>
        /// The else-if chain means a click shows at most one warning. The empty check on each field
        /// comes before its numeric check, so an empty box gets the "Please enter" message rather
        /// than the "valid" one.
        /// </summary>
        private void uBtnAddFieldcropsExp_Click(object sender, EventArgs e)
        {
            if (string.IsNullOrEmpty(uTxtCompanyFieldcropsExp.Text))
            {
                ShowWarning("Please enter company name.");
                uTxtCompanyFieldcropsExp.Focus();
            }
            else if (string.IsNullOrEmpty(uTxtVintageOfRelationshipFieldcropsExp.Text))
            {
                ShowWarning("Please enter vintage of relationship.");
                uTxtVintageOfRelationshipFieldcropsExp.Focus();
            }
            else if (!IsPositiveInt32(uTxtVintageOfRelationshipFieldcropsExp.Text))
            {
                ShowWarning("Please enter valid vintage of relationship.");
                uTxtVintageOfRelationshipFieldcropsExp.Focus();
            }
            else if (string.IsNullOrEmpty(uTxtKeyProductsFieldcropsExp.Text))
            {
                ShowWarning("Please enter name of key products.");
                uTxtKeyProductsFieldcropsExp.Focus();
            }
            else if (string.IsNullOrEmpty(uTxtApproxTurnoverFieldcropsExp.Text))
            {
                ShowWarning("Please enter approx. turnover of last year.");
                uTxtApproxTurnoverFieldcropsExp.Focus();
            }
            else if (!IsPositiveDecimal(uTxtApproxTurnoverFieldcropsExp.Text))
            {
                ShowWarning("Please enter valid approx. turnover of last year.");
                uTxtApproxTurnoverFieldcropsExp.Focus();
            }
            else
            {
                // The record is built only after the IsPositiveInt32 and IsPositiveDecimal checks
                // have accepted these same texts, so the Convert calls here read values that
                // already passed validation.
                DistributorshipFieldcropsExp distFieldcropsExp = new DistributorshipFieldcropsExp()
                {
                    CompanyName = uTxtCompanyFieldcropsExp.Text,
                    VintageOfRelationship = Convert.ToInt32(uTxtVintageOfRelationshipFieldcropsExp.Text),
                    KeyProductsSoldLastYear = uTxtKeyProductsFieldcropsExp.Text,
                    ApproxTurnover = Convert.ToDecimal(uTxtApproxTurnoverFieldcropsExp.Text)
                };

                // Items are appended, so grid rows appear in the order they were added, and
                // duplicate entries are kept as separate rows.
                lDistributorshipFieldcropsExp.Add(distFieldcropsExp);
                // Setting DataSource and calling DataBind again after each change makes the grid
                // show the list's current contents; every removal handler repeats the same pair of
                // calls.
                ugFieldcropsExp.DataSource = lDistributorshipFieldcropsExp;
                ugFieldcropsExp.DataBind();
                // The chained assignment sets all four Text properties to empty. This happens only
                // on success, so after a failed check the user's text stays in place to be
                // corrected.
                uTxtCompanyFieldcropsExp.Text = uTxtVintageOfRelationshipFieldcropsExp.Text = uTxtKeyProductsFieldcropsExp.Text = uTxtApproxTurnoverFieldcropsExp.Text = string.Empty;
            }
        }

        /// <summary>
        /// Discards only the input that has not been added; rows already in the list and the grid
        /// are untouched.
        /// </summary>
        private void uBtnCancelFieldcropsExp_Click(object sender, EventArgs e)
        {
            uTxtCompanyFieldcropsExp.Text = uTxtVintageOfRelationshipFieldcropsExp.Text = uTxtKeyProductsFieldcropsExp.Text = uTxtApproxTurnoverFieldcropsExp.Text = string.Empty;
        }

        /// <summary>
        /// Fires for any cell button in the grid, and the key check limits it to the Remove column.
        /// </summary>
        private void ugFieldcropsExp_ClickCellButton(object sender, CellEventArgs e)
        {
            if (e.Cell.Column.Key == "Remove")
            {
                // The grid row's Index is used directly as the list index. For example, clicking
                // Remove on the third row removes list item 2, which is correct only while the
                // grid shows the list unsorted and in its own order.
                lDistributorshipFieldcropsExp.RemoveAt(e.Cell.Row.Index);
                ugFieldcropsExp.DataSource = lDistributorshipFieldcropsExp;
                ugFieldcropsExp.DataBind();
            }
        }

        /// <summary>
        /// Runs for each row as the grid binds. The Exists guard keeps the handler from failing if
        /// the grid has no Remove column.
        /// </summary>
        private void ugFieldcropsExp_InitializeRow(object sender, InitializeRowEventArgs e)
        {
            if (e.Row.Cells.Exists("Remove"))
            {
                // The image is set on the column's appearance, so it is the same for every row and
                // is simply reassigned each time a row initializes.
                e.Row.Cells["Remove"].Column.CellButtonAppearance.Image = Properties.Resources.Delete;
                // Gives the button cell its caption; the cell carries no data from the record.
                e.Row.Cells["Remove"].Value = "Remove";
            }
        }
        #endregion
        #region Vegetable Export Form
        /// <summary>
        /// Same cycle as the fieldcrops export panel, but it works on the vegetable controls and a
        /// separate list, so entries never mix between the two grids.
        /// </summary>
        private void uBtnAddVegetableExp_Click(object sender, EventArgs e)
        {
            if (string.IsNullOrEmpty(uTxtCompanyVegetableExp.Text))
            {
                ShowWarning("Please enter company name.");
                uTxtCompanyVegetableExp.Focus();
            }
            else if (string.IsNullOrEmpty(uTxtVintageOfRelationshipVegetableExp.Text))
            {
                ShowWarning("Please enter vintage of relationship.");
                uTxtVintageOfRelationshipVegetableExp.Focus();
            }
            else if (!IsPositiveInt32(uTxtVintageOfRelationshipVegetableExp.Text))
            {
                ShowWarning("Please enter valid vintage of relationship.");
                uTxtVintageOfRelationshipVegetableExp.Focus();
            }
            else if (string.IsNullOrEmpty(uTxtKeyProductsVegetableExp.Text))
            {
                ShowWarning("Please enter name of key products.");
                uTxtKeyProductsVegetableExp.Focus();
            }
            else if (string.IsNullOrEmpty(uTxtApproxTurnoverVegetableExp.Text))
            {
                ShowWarning("Please enter approx. turnover of last year.");
                uTxtApproxTurnoverVegetableExp.Focus();
            }
            else if (!IsPositiveDecimal(uTxtApproxTurnoverVegetableExp.Text))
            {
                ShowWarning("Please enter valid approx. turnover of last year.");
                uTxtApproxTurnoverVegetableExp.Focus();
            }
            else
            {
                // Same fields as the fieldcrops export record: company, vintage as an integer, key
                // products, and turnover as a decimal.
                DistributorshipVegetableExp distVegetableExp = new DistributorshipVegetableExp()
                {
                    CompanyName = uTxtCompanyVegetableExp.Text,
                    VintageOfRelationship = Convert.ToInt32(uTxtVintageOfRelationshipVegetableExp.Text),
                    KeyProductsSoldLastYear = uTxtKeyProductsVegetableExp.Text,
                    ApproxTurnover = Convert.ToDecimal(uTxtApproxTurnoverVegetableExp.Text)
                };

                // The vegetable list is the only store for these rows, and the grid only displays
                // it.
                lDistributorshipVegetableExp.Add(distVegetableExp);
                ugVegetableExp.DataSource = lDistributorshipVegetableExp;
                ugVegetableExp.DataBind();
                uTxtCompanyVegetableExp.Text = uTxtVintageOfRelationshipVegetableExp.Text = uTxtKeyProductsVegetableExp.Text = uTxtApproxTurnoverVegetableExp.Text = string.Empty;
            }
        }

        /// <summary>
        /// Clears the four vegetable inputs only; the grid keeps its rows.
        /// </summary>
        private void uBtnCancelVegetableExp_Click(object sender, EventArgs e)
        {
            uTxtCompanyVegetableExp.Text = uTxtVintageOfRelationshipVegetableExp.Text = uTxtKeyProductsVegetableExp.Text = uTxtApproxTurnoverVegetableExp.Text = string.Empty;
        }

        private void ugVegetableExp_ClickCellButton(object sender, CellEventArgs e)
        {
            if (e.Cell.Column.Key == "Remove")
            {
                // Row Index maps to the list position in the same way as in the fieldcrops export
                // grid, so sorting the grid would break the mapping.
                lDistributorshipVegetableExp.RemoveAt(e.Cell.Row.Index);
                ugVegetableExp.DataSource = lDistributorshipVegetableExp;
                ugVegetableExp.DataBind();
            }
        }

        /// <summary>
        /// Gives each vegetable grid row the same Remove button image and caption.
        /// </summary>
        private void ugVegetableExp_InitializeRow(object sender, InitializeRowEventArgs e)
        {
            if (e.Row.Cells.Exists("Remove"))
            {
                e.Row.Cells["Remove"].Column.CellButtonAppearance.Image = Properties.Resources.Delete;
                e.Row.Cells["Remove"].Value = "Remove";
            }
        }
        #endregion
        #region Market Exposure Form
        /// <summary>
        /// The checks run in the order the fields are listed: name, turnover (empty, then decimal),
        /// retailer count (empty, then integer), and key retailers. The first failing field gets
        /// the warning and the focus.
        /// </summary>
        private void uBtnAddMarketExp_Click(object sender, EventArgs e)
        {
            if (string.IsNullOrEmpty(uTxtNameMarketExp.Text))
            {
                ShowWarning("Please enter name of the market/region.");
                uTxtNameMarketExp.Focus();
            }
            else if (string.IsNullOrEmpty(uTxtApproxTurnoverMarketExp.Text))
            {
                ShowWarning("Please enter approx. turnover from the market/region.");
                uTxtApproxTurnoverMarketExp.Focus();
            }
            else if (!IsPositiveDecimal(uTxtApproxTurnoverMarketExp.Text))
            {
                ShowWarning("Please enter valid approx. turnover from the market/region.");
                uTxtApproxTurnoverMarketExp.Focus();
            }
            else if (string.IsNullOrEmpty(uTxtRetailersNoMarketExp.Text))
            {
                ShowWarning("Please enter approx. no. of your retailers at the market/region.");
                uTxtRetailersNoMarketExp.Focus();
            }
            else if (!IsPositiveInt32(uTxtRetailersNoMarketExp.Text))
            {
                ShowWarning("Please enter valid approx. no. of your retailers at the market/region.");
                uTxtRetailersNoMarketExp.Focus();
            }
            else if (string.IsNullOrEmpty(uTxtRetailersNameMarketExp.Text))
            {
                ShowWarning("Please enter name of key retailers.");
                uTxtRetailersNameMarketExp.Focus();
            }
            else
            {
                // Unlike the export records, this record takes the turnover as a decimal and the
                // retailer count as an integer, converting each text only after its check has
                // passed.
                DistributorshipMarketExp distMarketExp = new DistributorshipMarketExp()
                {
                    MarketOrRegionName = uTxtNameMarketExp.Text,
                    ApproxTurnover = Convert.ToDecimal(uTxtApproxTurnoverMarketExp.Text),
                    NoOfRetailers = Convert.ToInt32(uTxtRetailersNoMarketExp.Text),
                    NameOfKeyRetailers = uTxtRetailersNameMarketExp.Text
                };

                // Market rows build up in the order they were entered, and the same region may be
                // added more than once.
                lDistributorshipMarketExp.Add(distMarketExp);
                ugMarketExp.DataSource = lDistributorshipMarketExp;
                ugMarketExp.DataBind();
                // All four market inputs are cleared together only after a successful add.
                uTxtNameMarketExp.Text = uTxtApproxTurnoverMarketExp.Text = uTxtRetailersNoMarketExp.Text = uTxtRetailersNameMarketExp.Text = string.Empty;
            }
        }

        private void uBtnCancelMarketExp_Click(object sender, EventArgs e)
        {
            // Resets the market inputs without touching the list.
            uTxtNameMarketExp.Text = uTxtApproxTurnoverMarketExp.Text = uTxtRetailersNoMarketExp.Text = uTxtRetailersNameMarketExp.Text = string.Empty;
        }

        private void ugMarketExp_ClickCellButton(object sender, CellEventArgs e)
        {
            if (e.Cell.Column.Key == "Remove")
            {
                // Deletes by grid row index; the list and grid must stay in the same order for the
                // right market entry to go.
                lDistributorshipMarketExp.RemoveAt(e.Cell.Row.Index);
                ugMarketExp.DataSource = lDistributorshipMarketExp;
                ugMarketExp.DataBind();
            }
        }

        private void ugMarketExp_InitializeRow(object sender, InitializeRowEventArgs e)
        {
            // Same Remove button setup as the other grids.
            if (e.Row.Cells.Exists("Remove"))
            {
                e.Row.Cells["Remove"].Column.CellButtonAppearance.Image = Properties.Resources.Delete;
                e.Row.Cells["Remove"].Value = "Remove";
            }
        }
        #endregion
        #region Paddy Form
        /// <summary>
        /// The type combo counts as missing when SelectedIndex is 0 or -1. Index 0 is treated as
        /// the placeholder entry and -1 means nothing is selected, so only a real pick at index 1
        /// or above passes.
        /// </summary>
        private void uBtnAddPaddy_Click(object sender, EventArgs e)
        {
            if (uCmbTypePaddy.SelectedIndex <= 0)
            {
                ShowWarning("Please select type.");
                uCmbTypePaddy.Focus();
            }
            else if (string.IsNullOrEmpty(uTxtKeyVarietyPaddy.Text))
            {
                ShowWarning("Please enter key variety.");
                uTxtKeyVarietyPaddy.Focus();
            }
            else if (string.IsNullOrEmpty(uTxtCompaniesOfferPaddy.Text))
            {
                ShowWarning("Please enter companies offer.");
                uTxtCompaniesOfferPaddy.Focus();
            }
            else if (string.IsNullOrEmpty(uTxtApproxVolumePaddy.Text))
            {
                ShowWarning("Please enter approx. volume.");
                uTxtApproxVolumePaddy.Focus();
            }
            else if (!IsPositiveDecimal(uTxtApproxVolumePaddy.Text))
            {
                ShowWarning("Please enter valid approx. volume.");
                uTxtApproxVolumePaddy.Focus();
            }
            else
            {
                // Category comes from the paddy grid's own Text property, not from an input
                // control. TypeName comes from the combo's Value, which has already passed the
                // index check.
                DistributorshipFieldcropsCultivated distFieldcrop = new DistributorshipFieldcropsCultivated()
                {
                    Category = ugPaddy.Text,
                    TypeName = (uCmbTypePaddy.Value).ToString(),
                    KeyVariety = uTxtKeyVarietyPaddy.Text,
                    CompaniesOfferingThem = uTxtCompaniesOfferPaddy.Text,
                    ApproxVolume = Convert.ToDecimal(uTxtApproxVolumePaddy.Text)
                };
                // Paddy, wheat and mustard share the DistributorshipFieldcropsCultivated type but
                // each keeps its own list, so a row added here appears only in the paddy grid.
                lDistributorshipFieldcropsCultivatedPaddy.Add(distFieldcrop);
                ugPaddy.DataSource = lDistributorshipFieldcropsCultivatedPaddy;
                ugPaddy.DataBind();
                // Resets the combo to index 0, which the Add check treats as no selection, so the
                // next add needs a fresh type choice.
                uCmbTypePaddy.SelectedIndex = 0;
                uTxtKeyVarietyPaddy.Text = uTxtCompaniesOfferPaddy.Text = uTxtApproxVolumePaddy.Text = string.Empty;
            }
        }

        /// <summary>
        /// Resets the paddy combo and text boxes to the same blank state used after a successful
        /// add.
        /// </summary>
        private void uBtnCancelPaddy_Click(object sender, EventArgs e)
        {
            uCmbTypePaddy.SelectedIndex = 0;
            uTxtKeyVarietyPaddy.Text = uTxtCompaniesOfferPaddy.Text = uTxtApproxVolumePaddy.Text = string.Empty;
        }

        private void ugPaddy_ClickCellButton(object sender, CellEventArgs e)
        {
            if (e.Cell.Column.Key == "Remove")
            {
                // Removes from the paddy list by the clicked row's index, then rebinds so the grid
                // shows the shorter list.
                lDistributorshipFieldcropsCultivatedPaddy.RemoveAt(e.Cell.Row.Index);
                ugPaddy.DataSource = lDistributorshipFieldcropsCultivatedPaddy;
                ugPaddy.DataBind();
            }
        }

        private void ugPaddy_InitializeRow(object sender, InitializeRowEventArgs e)
        {
            // Gives each paddy row the shared Remove button image and caption.
            if (e.Row.Cells.Exists("Remove"))
            {
                e.Row.Cells["Remove"].Column.CellButtonAppearance.Image = Properties.Resources.Delete;
                e.Row.Cells["Remove"].Value = "Remove";
            }
        }
        #endregion
        #region Wheat Form
        /// <summary>
        /// Same validation order and record layout as the paddy panel, using the wheat controls,
        /// grid and list.
        /// </summary>
        private void uBtnAddWheat_Click(object sender, EventArgs e)
        {
            if (uCmbTypeWheat.SelectedIndex <= 0)
            {
                ShowWarning("Please select type.");
                uCmbTypeWheat.Focus();
            }
            else if (string.IsNullOrEmpty(uTxtKeyVarietyWheat.Text))
            {
                ShowWarning("Please enter key variety.");
                uTxtKeyVarietyWheat.Focus();
            }
            else if (string.IsNullOrEmpty(uTxtCompaniesOfferWheat.Text))
            {
                ShowWarning("Please enter companies offer.");
                uTxtCompaniesOfferWheat.Focus();
            }
            else if (string.IsNullOrEmpty(uTxtApproxVolumeWheat.Text))
            {
                ShowWarning("Please enter approx. volume.");
                uTxtApproxVolumeWheat.Focus();
            }
            else if (!IsPositiveDecimal(uTxtApproxVolumeWheat.Text))
            {
                ShowWarning("Please enter valid approx. volume.");
                uTxtApproxVolumeWheat.Focus();
            }
            else
            {
                // Category is read from the wheat grid's Text and TypeName from the wheat combo's
                // selected Value.
                DistributorshipFieldcropsCultivated distFieldcrop = new DistributorshipFieldcropsCultivated()
                {
                    Category = ugWheat.Text,
                    TypeName = (uCmbTypeWheat.Value).ToString(),
                    KeyVariety = uTxtKeyVarietyWheat.Text,
                    CompaniesOfferingThem = uTxtCompaniesOfferWheat.Text,
                    ApproxVolume = Convert.ToDecimal(uTxtApproxVolumeWheat.Text)
                };
                // Appends to the wheat list only, which is kept apart from the paddy and mustard
                // lists.
                lDistributorshipFieldcropsCultivatedWheat.Add(distFieldcrop);
                ugWheat.DataSource = lDistributorshipFieldcropsCultivatedWheat;
                ugWheat.DataBind();
                // Index 0 fails the Add check, so the next add needs a new type selection.
                uCmbTypeWheat.SelectedIndex = 0;
                uTxtKeyVarietyWheat.Text = uTxtCompaniesOfferWheat.Text = uTxtApproxVolumeWheat.Text = string.Empty;
            }
        }

        private void uBtnCancelWheat_Click(object sender, EventArgs e)
        {
            // Clears the wheat inputs and resets the combo to index 0; added rows remain.
            uCmbTypeWheat.SelectedIndex = 0;
            uTxtKeyVarietyWheat.Text = uTxtCompaniesOfferWheat.Text = uTxtApproxVolumeWheat.Text = string.Empty;
        }

        private void ugWheat_ClickCellButton(object sender, CellEventArgs e)
        {
            if (e.Cell.Column.Key == "Remove")
            {
                // The row index doubles as the list index, so grid and list order must match.
                lDistributorshipFieldcropsCultivatedWheat.RemoveAt(e.Cell.Row.Index);
                ugWheat.DataSource = lDistributorshipFieldcropsCultivatedWheat;
                ugWheat.DataBind();
            }
        }

        private void ugWheat_InitializeRow(object sender, InitializeRowEventArgs e)
        {
            // Gives each wheat row the same Remove button setup as the other grids.
            if (e.Row.Cells.Exists("Remove"))
            {
                e.Row.Cells["Remove"].Column.CellButtonAppearance.Image = Properties.Resources.Delete;
                e.Row.Cells["Remove"].Value = "Remove";
            }
        }
        #endregion
        #region Mustard Form
        /// <summary>
        /// Same as the paddy and wheat panels, working on the mustard controls and the mustard
        /// list.
        /// </summary>
        private void uBtnAddMustard_Click(object sender, EventArgs e)
        {
            if (uCmbTypeMustard.SelectedIndex <= 0)
            {
                ShowWarning("Please select type.");
                uCmbTypeMustard.Focus();
            }
            else if (string.IsNullOrEmpty(uTxtKeyVarietyMustard.Text))
            {
                ShowWarning("Please enter key variety.");
                uTxtKeyVarietyMustard.Focus();
            }
            else if (string.IsNullOrEmpty(uTxtCompaniesOfferMustard.Text))
            {
                ShowWarning("Please enter companies offer.");
                uTxtCompaniesOfferMustard.Focus();
            }
            else if (string.IsNullOrEmpty(uTxtApproxVolumeMustard.Text))
            {
                ShowWarning("Please enter approx. volume.");
                uTxtApproxVolumeMustard.Focus();
            }
            else if (!IsPositiveDecimal(uTxtApproxVolumeMustard.Text))
            {
                ShowWarning("Please enter valid approx. volume.");
                uTxtApproxVolumeMustard.Focus();
            }
            else
            {
                // Category comes from the mustard grid's Text, and the approximate volume is
                // converted only after it has passed the decimal check.
                DistributorshipFieldcropsCultivated distFieldcrop = new DistributorshipFieldcropsCultivated()
                {
                    Category = ugMustard.Text,
                    TypeName = (uCmbTypeMustard.Value).ToString(),
                    KeyVariety = uTxtKeyVarietyMustard.Text,
                    CompaniesOfferingThem = uTxtCompaniesOfferMustard.Text,
                    ApproxVolume = Convert.ToDecimal(uTxtApproxVolumeMustard.Text)
                };
                // Mustard rows go into their own list, separate from the other two crop lists.
                lDistributorshipFieldcropsCultivatedMustard.Add(distFieldcrop);
                ugMustard.DataSource = lDistributorshipFieldcropsCultivatedMustard;
                ugMustard.DataBind();
                // Putting the combo back to index 0 leaves the panel in the state the Add check
                // rejects until a type is picked again.
                uCmbTypeMustard.SelectedIndex = 0;
                uTxtKeyVarietyMustard.Text = uTxtCompaniesOfferMustard.Text = uTxtApproxVolumeMustard.Text = string.Empty;
            }
        }

        private void uBtnCancelMustard_Click(object sender, EventArgs e)
        {
            // Resets only the mustard inputs; rows already in the grid stay.
            uCmbTypeMustard.SelectedIndex = 0;
            uTxtKeyVarietyMustard.Text = uTxtCompaniesOfferMustard.Text = uTxtApproxVolumeMustard.Text = string.Empty;
        }

        private void ugMustard_ClickCellButton(object sender, CellEventArgs e)
        {
            if (e.Cell.Column.Key == "Remove")
            {
                // Removes the mustard entry at the clicked row's position, then rebinds the grid.
                lDistributorshipFieldcropsCultivatedMustard.RemoveAt(e.Cell.Row.Index);
                ugMustard.DataSource = lDistributorshipFieldcropsCultivatedMustard;
                ugMustard.DataBind();
            }
        }

        private void ugMustard_InitializeRow(object sender, InitializeRowEventArgs e)
        {
            // Applies the shared Remove button image and caption to each mustard row as it binds.
            if (e.Row.Cells.Exists("Remove"))
            {
                e.Row.Cells["Remove"].Column.CellButtonAppearance.Image = Properties.Resources.Delete;
                e.Row.Cells["Remove"].Value = "Remove";
            }
        }
        #endregion
    }
}
