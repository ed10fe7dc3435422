/*
 * Lets the user pick customers by state or by executive level and executive, lists them in a grid
 * of check boxes that can be narrowed by name prefix, and previews a report for the checked ones.
 * Load binds the state list and executive levels, then selects the first filter option, which
 * shows the state panel and fills the grid. Each rebind turns Check All off and then on so that
 * every newly loaded row starts checked. Preview joins the checked, visible IDs, fetches report
 * data on the background worker, and shows the report when the worker completes.
 */
using System;
using Infragistics.Win.UltraWinGrid;
using Microsoft.Reporting.WinForms;
using System.Windows.Forms;
using System.ComponentModel;
using SELRADEX.Services;
using SELRADEX.ServerData;
using SELRADEX.Utils;
using System.Collections.Generic;
using System.Linq;
using System.Collections;

namespace CMS
{
    public partial class CustomerSupportingForm : BaseForm
    {
        public CustomerSupportingForm()
        {
            InitializeComponent();
        }

        private void CustomerSupportingForm_Load(object sender, EventArgs e)
        {
            var states = StateService.GetAllActive();
            // The placeholder at index 0 has ID 0, and BindDistributorsByState reads index 0 as no
            // state filter.
            states.Insert(0, new selradex_state_master() { ID = 0, Name = "--Please Select--" });
            uCmbState.DataSource = states;
            uCmbState.DisplayMember = "Name";
            uCmbState.ValueMember = "ID";
            uCmbState.DataBind();
            uCmbState.SelectedIndex = 0;

            LoadExecutiveLevel(uCmbExecutiveLevel);
            // This runs after both combos are bound, so the handler it raises can safely set their
            // SelectedIndex to 0.
            uOptFilter.CheckedIndex = 0;
        }

        private void uOptFilter_ValueChanged(object sender, EventArgs e)
        {
            // Both panels sit at the same spot on the form, so both are hidden and only the one
            // for the chosen option is shown.
            uPanelExecutive.Visible = uPanelState.Visible = false;
            switch (Convert.ToString(uOptFilter.Value))
            {
                case "State Wise":
                    uPanelState.Visible = true;
                    uCmbState.SelectedIndex = 0;
                    BindDistributorsByState();
                    break;
                case "Executive Wise":
                    uPanelExecutive.Visible = true;
                    uCmbExecutiveLevel.SelectedIndex = 0;
                    uCmbExecutives.SelectedIndex = 0;
                    BindDistributorsByExecutive();
                    break;
            }
        }

        private void uCmbExecutiveLevel_ValueChanged(object sender, EventArgs e)
        {
            var executiveLevel = (int)uCmbExecutiveLevel.Value;
            // Reloads the executives for the chosen level and resets the choice to the first item,
            // which can raise uCmbExecutives_ValueChanged and rebind the grid.
            LoadExecutives(executiveLevel, uCmbExecutives);
            uCmbExecutives.SelectedIndex = 0;
        }

        private void uCmbExecutives_ValueChanged(object sender, EventArgs e)
        {
            BindDistributorsByExecutive();
        }

        private void uCmbState_ValueChanged(object sender, EventArgs e)
        {
            BindDistributorsByState();
        }

        private void uTxtCustomerSearch_TextChanged(object sender, EventArgs e)
        {
            foreach (var row in ugDistributors.Rows)
            {
                row.Hidden = false;
                // The match is a case-insensitive prefix, so "ab" keeps "ABC Traders" but hides
                // "XAB Traders". Empty search text matches every row, so clearing the box shows
                // them all.
                if (!Convert.ToString(row.Cells["Name"].Value).StartsWith(uTxtCustomerSearch.Text, StringComparison.OrdinalIgnoreCase))
                {
                    row.Hidden = true;
                }
            }
        }

        private void BindDistributorsByState()
        {
            // Index 0 is the placeholder and gives null; any other index passes the selected
            // state's ID.
            long? stateId = uCmbState.SelectedIndex > 0 ? (long?)uCmbState.Value : null;

            // Setting Unchecked first makes sure that setting Checked afterwards raises
            // CheckStateChanged, which marks every freshly loaded row. Without the reset, a box
            // that was already checked would raise no event.
            uChkDistributors.CheckState = CheckState.Unchecked;
            LoadDistributorsByState(stateId, ugDistributors);
            uChkDistributors.CheckState = CheckState.Checked;
        }

        private void BindDistributorsByExecutive()
        {
            uChkDistributors.CheckState = CheckState.Unchecked;
            LoadDistributorsByExecutives((int)uCmbExecutiveLevel.Value, (long)uCmbExecutives.Value, ugDistributors);
            uChkDistributors.CheckState = CheckState.Checked;
        }

        private void uChkDistributors_CheckStateChanged(object sender, EventArgs e)
        {
            foreach (var row in ugDistributors.Rows)
            {
                // Rows hidden by the search are changed too.
                row.Cells["Check"].Value = uChkDistributors.CheckState;
            }
        }

        private void ugDistributors_ClickCell(object sender, ClickCellEventArgs e)
        {
            // The grid does not allow updates, so clicks on the check column are toggled here in
            // code.
            if (e.Cell.StyleResolved == Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox)
            {
                var checkValue = (bool)e.Cell.Value;
                if (checkValue)
                {
                    e.Cell.SetValue(false, true);
                }
                else
                {
                    e.Cell.SetValue(true, true);
                }
            }
        }

        private void uBtnPreview_Click(object sender, EventArgs e)
        {
            // Takes only rows that are checked and not hidden by the search. For example, IDs 3
            // and 7 become "3|7", and no checked rows give an empty string.
            var distributorIds = ugDistributors.Rows.Where(r => (bool)r.Cells["Check"].Value && !r.Hidden)
                .Select(r => Convert.ToString(r.Cells["ID"].Value)).ToArray();

            var distributorIdsText = string.Join("|", distributorIds);
            // Preview is disabled while the worker runs, because calling RunWorkerAsync on a busy
            // worker throws.
            this.uBtnPreview.Enabled = false;
            this.pictureBoxLoader.Visible = this.lblLoaderMsg.Visible = true;
            object[] parameters = new object[] { distributorIdsText };

            bgWorker.RunWorkerAsync(parameters);
        }

        private void bgWorker_DoWork(object sender, DoWorkEventArgs e)
        {
            object[] parameters = (object[])e.Argument;
            // Runs on the worker thread and uses only the ID string passed in, not the controls.
            e.Result = GetReportObjects((string)parameters[0]);
        }

        private void bgWorker_RunWorkerCompleted(object sender, RunWorkerCompletedEventArgs e)
        {
            // Runs on the UI thread and restores the button and loader whatever the outcome.
            this.uBtnPreview.Enabled = true;
            this.pictureBoxLoader.Visible = this.lblLoaderMsg.Visible = false;

            if (e.Cancelled)
            {
                ShowWarning("Cancelled!");
            }
            else if (e.Error != null)
            {
                ShowError("Error: " + e.Error.Message);
            }
            else
            {
                if (e.Result != null)
                {
                    var reportObjectsAndParams = (e.Result as LocalReportSourceAndParams);
                    PreviewReport(reportObjectsAndParams, "CMS.Reports.Distributorship.CustomerSupportingReport.rdlc");
                }
            }
        }

        protected LocalReportSourceAndParams GetReportObjects(string DistributorIds)
        {
            List<cms_usp_distributor_supporting_Result> distributorships = CMSReportingService.GetDistributorshipSupproting(DistributorIds);

            // The data source name "dsR1" and the parameter "rptParam" must match the names used
            // in the RDLC report passed to PreviewReport.
            ReportDataSource rDS1 = new ReportDataSource("dsR1", distributorships);

            IList<ReportParameter> reportParameters = new List<ReportParameter>();
            reportParameters.Add(new ReportParameter("rptParam", string.Format("{0}", "")));

            var reportObjects = new LocalReportSourceAndParams();
            reportObjects.ReportDataSources = new ReportDataSource[] { rDS1 };
            reportObjects.ReportParameters = reportParameters;

            return reportObjects;
        }
    }
}
