/*
 * Event handlers for the distributorship editor. Cascading combo boxes fill a lower-level
 * executive list from the executive chosen above, and pick the state from the chosen district.
 * Wizard-style buttons move between tabs, and saving or sending is enabled only on the last tab.
 * Before the last tab is reached by Last, or by Next from tab index 10, the existing-customer
 * option is set from a lookup on the PAN text. Other buttons run the PAN, general and PIN checks
 * in turn, or show the stored rejection reason in a dialog.
 */
using System;
using System.Collections.Generic;
using System.Windows.Forms;
using Infragistics.Win;
using Infragistics.Win.UltraWinGrid;
using SS.Core;
using SS.Core.Permission;
using SS.Extension;
using SS.Services;
using SS.Utils;
using SS.Utils.Util;
using SS.ServerData;
using SS.Core.ExceptionHanding;
using SS.Core.Logging;
using SS.Services.Core;

namespace CMS
{
    public partial class ManageDistributorshipEditorForm : BaseForm
	{
		private void uCmbPostalAddressDistrict_ValueChanged(object sender, EventArgs e)
		{
			// Resetting the state to the first entry before any lookup means a cleared district,
			// or one the service does not find, leaves no stale state selected.
			uCmbPostalAddressState.SelectedIndex = 0;
			// Only an index above 0 is looked up, so the first entry is never passed to the
			// service as a district id.
			if(uCmbPostalAddressDistrict.SelectedIndex > 0)
			{
				swarna_district_master district = DistrictService.GetById((long)uCmbPostalAddressDistrict.Value);
				if(district != null)
				{
					uCmbPostalAddressState.Value = district.StateID.Value;
				}
			}
		}
		private void uCmbGIC_ValueChanged(object sender, EventArgs e)
		{

			// The chosen GIC value is the parent employee id at divisional head office level, and
			// the result lists active sector head office executives under it.
			List<Executive> executives = EmployeeService.GetAllActiveByEmployeeId((int)HierarchyLevel.SectorHeadOffice, Convert.ToInt32(EmployeeType.EMPLOYEE), (int)HierarchyLevel.DivisionalHeadOffice, (long)uCmbGIC.Value);
			// A placeholder with ID 0 heads the list, and selecting index 0 below clears any
			// earlier SNR choice whenever GIC changes.
			executives.Insert(0, new Executive { ID = 0, Name = "--Please Select--" });
			uCmbSNR.DataSource = executives;
			uCmbSNR.DisplayMember = "Name";
			uCmbSNR.ValueMember = "ID";
			uCmbSNR.DataBind();
			uCmbSNR.SelectedIndex = 0;
		}

		private void uCmbSNR_ValueChanged(object sender, EventArgs e)
		{
			// Same cascade one level down: TSM executives under the chosen SNR at sector head
			// office level fill uCmbJNR.
			List<Executive> executives = EmployeeService.GetAllActiveByEmployeeId((int)HierarchyLevel.TSM, Convert.ToInt32(EmployeeType.EMPLOYEE), (int)HierarchyLevel.SectorHeadOffice, (long)uCmbSNR.Value);
			executives.Insert(0, new Executive { ID = 0, Name = "--Please Select--" });
			uCmbJNR.DataSource = executives;
			uCmbJNR.DisplayMember = "Name";
			uCmbJNR.ValueMember = "ID";
			uCmbJNR.DataBind();
			uCmbJNR.SelectedIndex = 0;
		}	   
		
		/// <summary>
		/// Buttons start in the middle-tab state, and the two checks below then override it. With a
		/// single tab both checks apply.
		/// </summary>
		private void uTabControlDistributorship_SelectedTabChanged(object sender, Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs e)
		{
			((Control)uBtnFirst).Enabled				= true;
			((Control)uBtnPrevious).Enabled				= true;
			((Control)uBtnNext).Enabled					= true;
			((Control)uBtnLast).Enabled					= true;
			((Control)uBtnSaveAsDraft).Enabled			= false;
			((Control)uBtnSendForApproval).Enabled		= false;

			if(uTabControlDistributorship.SelectedTab.Index == 0)
			{
				((Control)uBtnFirst).Enabled		= false;
				((Control)uBtnPrevious).Enabled		= false;
			}
			if(uTabControlDistributorship.SelectedTab.Index == uTabControlDistributorship.Tabs.Count - 1)
			{
				((Control)uBtnNext).Enabled				= false;
				((Control)uBtnLast).Enabled				= false;
				((Control)uBtnSaveAsDraft).Enabled		= true;
				((Control)uBtnSendForApproval).Enabled	= true;
			}
		}

		private void uBtnFirst_Click(object sender, EventArgs e)
		{
			uTabControlDistributorship.SelectedTab = uTabControlDistributorship.Tabs[0];
		}
		
		private void uBtnLast_Click(object sender, EventArgs e)
		{
			// The PAN lookup runs before the jump, so the last tab shows an answer for the current
			// PAN text.
			if(SS.Services.CommonService.IfExistingCustomerOfUACI(uTxtPANNo.Text.Trim()))
			{
				uOptExistingDistributorOfUACI.Value = "Yes";
			}
			else
			{
				uOptExistingDistributorOfUACI.Value = "No";
			}
			uTabControlDistributorship.SelectedTab = uTabControlDistributorship.Tabs[uTabControlDistributorship.Tabs.Count -1];
		}

		private void uBtnPrevious_Click(object sender, EventArgs e)
		{
			if(uTabControlDistributorship.SelectedTab.Index > 0)
			{
				uTabControlDistributorship.SelectedTab = uTabControlDistributorship.Tabs[uTabControlDistributorship.SelectedTab.Index - 1];
			}
		}
		
		private void uBtnNext_Click(object sender, EventArgs e)
		{
			// Only leaving tab index 10 repeats the PAN lookup done by uBtnLast_Click. Moving Next
			// from other tabs keeps the option as it was.
			if(uTabControlDistributorship.SelectedTab.Index == 10)
			{
				if(SS.Services.CommonService.IfExistingCustomerOfUACI(uTxtPANNo.Text.Trim()))
				{
					uOptExistingDistributorOfUACI.Value = "Yes";
				}
				else
				{
					uOptExistingDistributorOfUACI.Value = "No";
				}
			}
			// This guard keeps Next from indexing past the last tab.
			if(uTabControlDistributorship.SelectedTab.Index < uTabControlDistributorship.Tabs.Count - 1)
			{
				uTabControlDistributorship.SelectedTab = uTabControlDistributorship.Tabs[uTabControlDistributorship.SelectedTab.Index + 1];
			}
		}

		private void uBtnHelp_Click(object sender, EventArgs e)
        {
			// A failed PAN check returns here with no warning of its own. The later checks warn,
			// and each stops at its first failure.
			if(!IsValidPAN)
				return;

			if(!IsValid)
			{
				ShowWarning(_invalidMessage.ToString());
				return;
			}
			if(!IsValidPIN)
			{
				ShowWarning(_validatePINMessage.ToString());
				return;
			}
		}

		private void uBtnRejectionReason_Click(object sender, EventArgs e)
		{
			ApprovalRequestRejectionReasonViewForm frmReasonView = new ApprovalRequestRejectionReasonViewForm();
			// The form's RejectionReason is copied into the dialog's text box before the dialog is
			// shown modally, owned by this form.
			frmReasonView.uTxtReason.Text = RejectionReason;
			frmReasonView.ShowDialog(this);
		}
	}
}
