/*
 * Event handlers for the form's list-entry sections: market exposure, four field crops (paddy,
 * wheat, mustard, maize) and vegetable crops. Each Add handler checks its input controls in a
 * fixed order, stops at the first failing check with a warning and focus, and otherwise builds a
 * record, appends it to that section's list field and rebinds the section's grid to the list. The
 * grid's Remove cell button deletes from the same list by row index. InitializeRow gives that
 * column its delete image and caption, and Cancel handlers clear the inputs without touching the
 * list.
 */
using System;
using System.Windows.Forms;
using Infragistics.Win.UltraWinGrid;
using SS.ServerData;

namespace CMS
{
	public partial class ManageDistributorshipEditorForm : BaseForm
	{
		#region MarketingExposure
		/// <summary>
		/// Only one warning is shown per click, because the checks form an else-if chain. Turnover
		/// "0" or "-3" is rejected, while "1500.50" passes. Retailer count "12" passes, but "0" is
		/// rejected.
		/// </summary>
		private void uBtnAddMarketExp_Click(object sender, EventArgs e)
		{
			// IsNullOrEmpty treats whitespace-only text as present, so "  " passes this check and
			// goes on to the numeric conversion below.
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
			else if(Convert.ToDecimal(uTxtApproxTurnoverMarketExp.Text) <= 0)
			{
				ShowWarning("Please enter valid approx. turnover from the market/region.");
				uTxtApproxTurnoverMarketExp.Focus();
			}
			else if (string.IsNullOrEmpty(uTxtRetailersNoMarketExp.Text))
			{
				ShowWarning("Please enter approx. no. of your retailers at the market/region.");
				uTxtRetailersNoMarketExp.Focus();
			}
			else if (Convert.ToInt32(uTxtRetailersNoMarketExp.Text) <= 0)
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
				// Every check has passed at this point, so both conversions below succeed on the
				// same text that was just validated.
				var oMarketExp = new DistributorshipMarketExp();
				oMarketExp.MarketOrRegionName = uTxtNameMarketExp.Text;
				oMarketExp.ApproxTurnover = Convert.ToDecimal(uTxtApproxTurnoverMarketExp.Text);
				oMarketExp.NoOfRetailers = Convert.ToInt32(uTxtRetailersNoMarketExp.Text);
				oMarketExp.NameOfKeyRetailers = uTxtRetailersNameMarketExp.Text;
				lDistributorshipMarketExp.Add(oMarketExp);
				// The same list instance is reassigned and bound again so the grid rebuilds its
				// rows from the list, now one entry longer.
				ugMarketExp.DataSource = lDistributorshipMarketExp;
				ugMarketExp.DataBind();
				// A chained assignment clears all four inputs in one statement, ready for the next
				// entry. The list keeps the added record.
				uTxtNameMarketExp.Text = uTxtApproxTurnoverMarketExp.Text = uTxtRetailersNoMarketExp.Text = uTxtRetailersNameMarketExp.Text = string.Empty;
			}
		}
		/// <summary>
		/// This handler only clears the unsaved input boxes. Rows already added to
		/// lDistributorshipMarketExp stay in the list and the grid.
		/// </summary>
		private void uBtnCancelMarketExp_Click(object sender, EventArgs e)
		{
			uTxtNameMarketExp.Text = uTxtApproxTurnoverMarketExp.Text = uTxtRetailersNoMarketExp.Text = uTxtRetailersNameMarketExp.Text = string.Empty;
		}

		/// <summary>
		/// Clicks on any other cell-button column are ignored. Only the column keyed "Remove"
		/// deletes a row.
		/// </summary>
		private void ugMarketExp_ClickCellButton(object sender, CellEventArgs e)
		{
			if (e.Cell.Column.Key == "Remove")
			{
				// The grid row index is used directly as the list index. This relies on the grid
				// showing the list's items in list order, so row 2 maps to element 2.
				lDistributorshipMarketExp.RemoveAt(e.Cell.Row.Index);
				// Rebinding after removal keeps the grid rows in step with the shortened list, so
				// later Remove clicks still map to valid indexes.
				ugMarketExp.DataSource = lDistributorshipMarketExp;
				ugMarketExp.DataBind();
			}
		}
		/// <summary>
		/// This runs as the grid initializes each row, including after every DataBind above.
		/// </summary>
		private void ugMarketExp_InitializeRow(object sender, InitializeRowEventArgs e)
		{
			// The Exists guard lets rows of a grid with no "Remove" column pass through instead of
			// failing on the indexer.
			if (e.Row.Cells.Exists("Remove"))
			{
				// The image is set on the column's shared button appearance, so setting it again
				// for each row only repeats the same assignment.
				e.Row.Cells["Remove"].Column.CellButtonAppearance.Image = CMS.Properties.Resources.Delete;
				// The cell value supplies the button's text, because the list items carry no
				// "Remove" data of their own.
				e.Row.Cells["Remove"].Value = "Remove";
			}
		}
		#endregion

		#region FieldcropsCultivated
		/// <summary>
		/// Paddy section. The wheat, mustard and maize handlers below follow the same checks and
		/// steps, each with its own controls, list and grid.
		/// </summary>
		private void uBtnAddPaddy_Click(object sender, EventArgs e)
		{
			// SelectedIndex 0 counts as "nothing chosen", like -1, so the first combo item works
			// as a placeholder. Index 1 or higher passes.
			if (uCmbTypePaddy.SelectedIndex <= 0)
			{
				ShowWarning("Please select type.");
				uCmbTypePaddy.Focus();
			}
			else if(string.IsNullOrEmpty(uTxtKeyVarietyPaddy.Text))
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
			else if (Convert.ToDecimal(uTxtApproxVolumePaddy.Text) <= 0)
			{
				ShowWarning("Please enter valid approx. volume.");
				uTxtApproxVolumePaddy.Focus();
			}
			else
			{
				var oPaddy = new DistributorshipFieldcropsCultivated();
				// The grid's Text, not a separate field, supplies the category. This is what tells
				// paddy, wheat, mustard and maize records apart.
				oPaddy.Category = ugPaddy.Text;
				// Value is read only after SelectedIndex has been checked to be above 0.
				oPaddy.TypeName = uCmbTypePaddy.Value.ToString();
				oPaddy.KeyVariety = uTxtKeyVarietyPaddy.Text;
				oPaddy.CompaniesOfferingThem = uTxtCompaniesOfferPaddy.Text;
				oPaddy.ApproxVolume = Convert.ToDecimal(uTxtApproxVolumePaddy.Text);

				lDistributorshipFieldcropsCultivatedPaddy.Add(oPaddy);
				ugPaddy.DataSource = lDistributorshipFieldcropsCultivatedPaddy;
				ugPaddy.DataBind();
				// Resetting to index 0 puts the combo back on the placeholder, so the next Add
				// fails the type check until a type is chosen again.
				uCmbTypePaddy.SelectedIndex = 0;
				uTxtKeyVarietyPaddy.Text = uTxtCompaniesOfferPaddy.Text = uTxtApproxVolumePaddy.Text = string.Empty;
			}
		}
		/// <summary>
		/// Clears the entry controls only. The paddy list and grid stay unchanged.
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
				// The removal applies to the paddy list alone. Each crop grid is bound to its own
				// list, so its row indexes never point into another section's list.
				lDistributorshipFieldcropsCultivatedPaddy.RemoveAt(e.Cell.Row.Index);
				ugPaddy.DataSource = lDistributorshipFieldcropsCultivatedPaddy;
				ugPaddy.DataBind();
			}
		}

		private void ugPaddy_InitializeRow(object sender, InitializeRowEventArgs e)
		{
			if (e.Row.Cells.Exists("Remove"))
			{
				e.Row.Cells["Remove"].Column.CellButtonAppearance.Image = CMS.Properties.Resources.Delete;
				e.Row.Cells["Remove"].Value = "Remove";
			}
		}

		/// <summary>
		/// Same flow as paddy, but every read and write goes to the wheat controls,
		/// lDistributorshipFieldcropsCultivatedWheat and ugWheat.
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
			else if (Convert.ToDecimal(uTxtApproxVolumeWheat.Text) <= 0)
			{
				ShowWarning("Please enter valid approx. volume.");
				uTxtApproxVolumeWheat.Focus();
			}
			else
			{
				var oWheat = new DistributorshipFieldcropsCultivated();
				// Category comes from ugWheat.Text, which keeps wheat rows distinct from the other
				// crop lists.
				oWheat.Category = ugWheat.Text;
				oWheat.TypeName = uCmbTypeWheat.Value.ToString();
				oWheat.KeyVariety = uTxtKeyVarietyWheat.Text;
				oWheat.CompaniesOfferingThem = uTxtCompaniesOfferWheat.Text;
				oWheat.ApproxVolume = Convert.ToDecimal(uTxtApproxVolumeWheat.Text);

				lDistributorshipFieldcropsCultivatedWheat.Add(oWheat);
				ugWheat.DataSource = lDistributorshipFieldcropsCultivatedWheat;
				ugWheat.DataBind();
				uCmbTypeWheat.SelectedIndex = 0;
				uTxtKeyVarietyWheat.Text = uTxtCompaniesOfferWheat.Text = uTxtApproxVolumeWheat.Text = string.Empty;
			}
		}
		private void uBtnCancelWheat_Click(object sender, EventArgs e)
		{
			uCmbTypeWheat.SelectedIndex = 0;
			uTxtKeyVarietyWheat.Text = uTxtCompaniesOfferWheat.Text = uTxtApproxVolumeWheat.Text = string.Empty;
		}
		private void ugWheat_ClickCellButton(object sender, CellEventArgs e)
		{
			if (e.Cell.Column.Key == "Remove")
			{
				// Row index maps to list index, as in the paddy grid.
				lDistributorshipFieldcropsCultivatedWheat.RemoveAt(e.Cell.Row.Index);
				ugWheat.DataSource = lDistributorshipFieldcropsCultivatedWheat;
				ugWheat.DataBind();
			}
		}

		private void ugWheat_InitializeRow(object sender, InitializeRowEventArgs e)
		{
			if (e.Row.Cells.Exists("Remove"))
			{
				e.Row.Cells["Remove"].Column.CellButtonAppearance.Image = CMS.Properties.Resources.Delete;
				e.Row.Cells["Remove"].Value = "Remove";
			}
		}

		/// <summary>
		/// Mustard version of the crop Add handler. Its validation order is type, key variety,
		/// companies, then volume.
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
			else if (Convert.ToDecimal(uTxtApproxVolumeMustard.Text) <= 0)
			{
				ShowWarning("Please enter valid approx. volume.");
				uTxtApproxVolumeMustard.Focus();
			}
			else
			{
				var oMustard = new DistributorshipFieldcropsCultivated();
				// Category is taken from ugMustard's Text.
				oMustard.Category = ugMustard.Text;
				oMustard.TypeName = uCmbTypeMustard.Value.ToString();
				oMustard.KeyVariety = uTxtKeyVarietyMustard.Text;
				oMustard.CompaniesOfferingThem = uTxtCompaniesOfferMustard.Text;
				oMustard.ApproxVolume = Convert.ToDecimal(uTxtApproxVolumeMustard.Text);

				lDistributorshipFieldcropsCultivatedMustard.Add(oMustard);
				ugMustard.DataSource = lDistributorshipFieldcropsCultivatedMustard;
				ugMustard.DataBind();
				uCmbTypeMustard.SelectedIndex = 0;
				uTxtKeyVarietyMustard.Text = uTxtCompaniesOfferMustard.Text = uTxtApproxVolumeMustard.Text = string.Empty;
			}
		}
		private void uBtnCancelMustard_Click(object sender, EventArgs e)
		{
			uCmbTypeMustard.SelectedIndex = 0;
			uTxtKeyVarietyMustard.Text = uTxtCompaniesOfferMustard.Text = uTxtApproxVolumeMustard.Text = string.Empty;
		}
		private void ugMustard_ClickCellButton(object sender, CellEventArgs e)
		{
			if (e.Cell.Column.Key == "Remove")
			{
				// Removes the mustard entry at the clicked row's index, then rebinds.
				lDistributorshipFieldcropsCultivatedMustard.RemoveAt(e.Cell.Row.Index);
				ugMustard.DataSource = lDistributorshipFieldcropsCultivatedMustard;
				ugMustard.DataBind();
			}
		}

		private void ugMustard_InitializeRow(object sender, InitializeRowEventArgs e)
		{
			if (e.Row.Cells.Exists("Remove"))
			{
				e.Row.Cells["Remove"].Column.CellButtonAppearance.Image = CMS.Properties.Resources.Delete;
				e.Row.Cells["Remove"].Value = "Remove";
			}
		}

		/// <summary>
		/// Maize version of the crop Add handler, writing to
		/// lDistributorshipFieldcropsCultivatedMaize.
		/// </summary>
		private void uBtnAddMaize_Click(object sender, EventArgs e)
		{
			if (uCmbTypeMaize.SelectedIndex <= 0)
			{
				ShowWarning("Please select type.");
				uCmbTypeMaize.Focus();
			}
			else if (string.IsNullOrEmpty(uTxtKeyVarietyMaize.Text))
			{
				ShowWarning("Please enter key variety.");
				uTxtKeyVarietyMaize.Focus();
			}
			else if (string.IsNullOrEmpty(uTxtCompaniesOfferMaize.Text))
			{
				ShowWarning("Please enter companies offer.");
				uTxtCompaniesOfferMaize.Focus();
			}
			else if (string.IsNullOrEmpty(uTxtApproxVolumeMaize.Text))
			{
				ShowWarning("Please enter approx. volume.");
				uTxtApproxVolumeMaize.Focus();
			}
			else if (Convert.ToDecimal(uTxtApproxVolumeMaize.Text) <= 0)
			{
				ShowWarning("Please enter valid approx. volume.");
				uTxtApproxVolumeMaize.Focus();
			}
			else
			{
				var oMaize = new DistributorshipFieldcropsCultivated();
				// Category is taken from ugMaize's Text.
				oMaize.Category = ugMaize.Text;
				oMaize.TypeName = uCmbTypeMaize.Value.ToString();
				oMaize.KeyVariety = uTxtKeyVarietyMaize.Text;
				oMaize.CompaniesOfferingThem = uTxtCompaniesOfferMaize.Text;
				oMaize.ApproxVolume = Convert.ToDecimal(uTxtApproxVolumeMaize.Text);

				lDistributorshipFieldcropsCultivatedMaize.Add(oMaize);
				ugMaize.DataSource = lDistributorshipFieldcropsCultivatedMaize;
				ugMaize.DataBind();
				uCmbTypeMaize.SelectedIndex = 0;
				uTxtKeyVarietyMaize.Text = uTxtCompaniesOfferMaize.Text = uTxtApproxVolumeMaize.Text = string.Empty;
			}
		}
		private void uBtnCancelMaize_Click(object sender, EventArgs e)
		{
			uCmbTypeMaize.SelectedIndex = 0;
			uTxtKeyVarietyMaize.Text = uTxtCompaniesOfferMaize.Text = uTxtApproxVolumeMaize.Text = string.Empty;
		}
		private void ugMaize_ClickCellButton(object sender, CellEventArgs e)
		{
			if (e.Cell.Column.Key == "Remove")
			{
				// Removes the maize entry at the clicked row's index, then rebinds.
				lDistributorshipFieldcropsCultivatedMaize.RemoveAt(e.Cell.Row.Index);
				ugMaize.DataSource = lDistributorshipFieldcropsCultivatedMaize;
				ugMaize.DataBind();
			}
		}

		private void ugMaize_InitializeRow(object sender, InitializeRowEventArgs e)
		{
			if (e.Row.Cells.Exists("Remove"))
			{
				e.Row.Cells["Remove"].Column.CellButtonAppearance.Image = CMS.Properties.Resources.Delete;
				e.Row.Cells["Remove"].Value = "Remove";
			}
		}
		#endregion

		#region VegetablecropsCultivated
		/// <summary>
		/// Vegetable crops are checked with text boxes only, with no type combo. Volume must be
		/// above zero, so "0.5" passes and "0" is rejected.
		/// </summary>
		private void uBtnAddVegetablecrops_Click(object sender, EventArgs e)
		{
			if (string.IsNullOrEmpty(uTxtCropsVegetablecrops.Text))
			{
				ShowWarning("Please enter crops.");
				uTxtCropsVegetablecrops.Focus();
			}
			else if(string.IsNullOrEmpty(uTxtKeyVarietyVegetablecrops.Text))
			{
				ShowWarning("Please enter key variety.");
				uTxtKeyVarietyVegetablecrops.Focus();
			}
			else if (string.IsNullOrEmpty(uTxtKeyBrandsVegetablecrops.Text))
			{
				ShowWarning("Please enter key brand.");
				uTxtKeyBrandsVegetablecrops.Focus();
			}
			else if (string.IsNullOrEmpty(uTxtApproxVolumeVegetablecrops.Text))
			{
				ShowWarning("Please enter approx. volume.");
				uTxtApproxVolumeVegetablecrops.Focus();
			}
			else if (Convert.ToDecimal(uTxtApproxVolumeVegetablecrops.Text) <= 0)
			{
				ShowWarning("Please enter valid approx. volume.");
				uTxtApproxVolumeVegetablecrops.Focus();
			}
			else
			{
				// This record type has Crops and KeyBrands in place of the field crops' Category,
				// TypeName and CompaniesOfferingThem.
				var oVegetablecrops = new DistributorshipVegetablecropsCultivated();
				oVegetablecrops.Crops = uTxtCropsVegetablecrops.Text;
				oVegetablecrops.KeyVariety = uTxtKeyVarietyVegetablecrops.Text;
				oVegetablecrops.KeyBrands = uTxtKeyBrandsVegetablecrops.Text;
				oVegetablecrops.ApproxVolume = Convert.ToDecimal(uTxtApproxVolumeVegetablecrops.Text);

				lDistributorshipVegetablecropsCultivated.Add(oVegetablecrops);
				ugVegetablecrops.DataSource = lDistributorshipVegetablecropsCultivated;
				ugVegetablecrops.DataBind();
				// All four vegetable inputs are cleared once the record is in the list.
				uTxtCropsVegetablecrops.Text = uTxtKeyVarietyVegetablecrops.Text = uTxtKeyBrandsVegetablecrops.Text = uTxtApproxVolumeVegetablecrops.Text = string.Empty;
			}
		}
		private void uBtnCancelVegetablecrops_Click(object sender, EventArgs e)
		{
			uTxtCropsVegetablecrops.Text = uTxtKeyVarietyVegetablecrops.Text = uTxtKeyBrandsVegetablecrops.Text = uTxtApproxVolumeVegetablecrops.Text = string.Empty;
		}
		private void ugVegetablecrops_ClickCellButton(object sender, CellEventArgs e)
		{
			if (e.Cell.Column.Key == "Remove")
			{
				// Row index maps to list index in lDistributorshipVegetablecropsCultivated.
				lDistributorshipVegetablecropsCultivated.RemoveAt(e.Cell.Row.Index);
				ugVegetablecrops.DataSource = lDistributorshipVegetablecropsCultivated;
				ugVegetablecrops.DataBind();
			}
		}

		/// <summary>
		/// Same Remove button setup as the other grids, applied to ugVegetablecrops.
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
	}
}
