/*
 * Builds a credit-limit history report for a date range and a chosen set of customers, picked
 * either by state or by executive. On load the state and executive-level lists are filled, then
 * the filter option is set, which shows one panel and fills the customer grid. Every grid reload
 * ticks all rows through the check-all box. Preview gathers the checked, visible customer IDs and
 * the dates, runs the report query on the background worker, and hands the result to PreviewReport
 * once the worker completes.
 */
using Microsoft.Reporting.WinForms;
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Linq;
using System.Windows.Forms;
using SELRADEX.ServerData;
using SELRADEX.Services;
using SELRADEX.Utils;

namespace CMS
{
    public partial class CreditLimitHistoryForm : BaseForm
    {
        public CreditLimitHistoryForm()
        {
            InitializeComponent();
        }

        private void CreditLimitHistoryForm_Load(object sender, EventArgs e)
        {
            uTxtEndDate.Text = uTxtStartDate.Text = DateTime.Today.ToString("dd/MM/yyyy");

            List<selradex_state_master> states = StateService.GetAllActive();
            // The placeholder has ID 0 and sits at index 0; BindDistributorsByState reads index 0
            // as "no state", passing a null state ID.
            states.Insert(0, new selradex_state_master { ID = 0, Name = "--Please Select--" });
            uCmbState.DataSource = states;
            uCmbState.DisplayMember = "Name";
            uCmbState.ValueMember = "ID";
            uCmbState.DataBind();
            uCmbState.SelectedIndex = 0;

            LoadExecutiveLevel(uCmbExecutiveLevel);

            // Set last, so that when the option's ValueChanged handler runs, the state combo and
            // executive levels it resets are already bound.
            uOptFilter.CheckedIndex = 0;
        }

        private void uOptFilter_ValueChanged(object sender, EventArgs e)
        {
            // Both panels share one position on the form, so both are hidden first and only the
            // selected mode's panel is shown again.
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
            // Unboxes the level as an int, reloads the executives for that level and selects the
            // first one.
            int executiveLevel = (int)uCmbExecutiveLevel.Value;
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

        private void BindDistributorsByState()
        {
            long? stateId = null;

            // Any real state (index above 0) filters the grid; the placeholder leaves stateId
            // null.
            if (uCmbState.SelectedIndex > 0)
            {
                stateId = (long?)uCmbState.Value;
            }

            // Going to Unchecked and then to Checked makes CheckStateChanged fire after the reload
            // even if the box was already checked, so every newly loaded row ends up ticked.
            uChkDistributors.CheckState = CheckState.Unchecked;
            LoadCustomersByState(stateId, ugDistributors);
            uChkDistributors.CheckState = CheckState.Checked;
        }

        private void BindDistributorsByExecutive()
        {
            // Same Unchecked-then-Checked sequence as the state path, so the reloaded rows all
            // start ticked.
            uChkDistributors.CheckState = CheckState.Unchecked;

            LoadCustomersByExecutives((int)uCmbExecutiveLevel.Value, (long)uCmbExecutives.Value, ugDistributors);

            uChkDistributors.CheckState = CheckState.Checked;
        }

        private void uChkDistributors_CheckStateChanged(object sender, EventArgs e)
        {
            // Applies to all rows, including rows hidden by the search box.
            foreach (Infragistics.Win.UltraWinGrid.UltraGridRow row in ugDistributors.Rows)
            {
                row.Cells["Check"].Value = uChkDistributors.CheckState;
            }
        }

        private void ugDistributors_ClickCell(object sender, Infragistics.Win.UltraWinGrid.ClickCellEventArgs e)
        {
            // The grid has AllowUpdate set to False, so check-box cells are flipped here in code
            // on click.
            if (e.Cell.StyleResolved == Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox)
            {
                bool val = (bool)e.Cell.Value;

                if (val)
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
            DateTime? dtFrom = Common.ConvertToDate(uTxtStartDate.Text);

            DateTime? dtTo = Common.ConvertToDate(uTxtEndDate.Text);

            // Only rows that are checked and not hidden by the search filter count; for example,
            // rows with IDs 5 and 9 give "5|9".
            string[] selectedCustomers = ugDistributors.Rows.Where(r => (bool)r.Cells["Check"].Value && !r.Hidden)
                .Select(r => Convert.ToString(r.Cells["ID"].Value)).ToArray();

            string arrSelectedCustomers = string.Join("|", selectedCustomers);

            // Keeps the button disabled while the worker runs, since BackgroundWorker throws if
            // RunWorkerAsync is called again while it is busy.
            uBtnPreview.Enabled = false;
            pictureBoxLoader.Visible = lblLoaderMsg.Visible = true;

            object[] args = new object[]
            {
                dtFrom,
                dtTo,
                arrSelectedCustomers
            };

            bgWorker.RunWorkerAsync(args);
        }

        private void bgWorker_DoWork(object sender, DoWorkEventArgs e)
        {
            object[] args = (object[])e.Argument;

            // Runs off the UI thread and uses only the values packed into args, not the form's
            // controls.
            e.Result = GetReportObjects((DateTime?)args[0], (DateTime?)args[1], (string)args[2]);
        }

        private void bgWorker_RunWorkerCompleted(object sender, RunWorkerCompletedEventArgs e)
        {
            // Restores the button and hides the loader whatever the outcome.
            uBtnPreview.Enabled = true;
            pictureBoxLoader.Visible = lblLoaderMsg.Visible = false;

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
                    LocalReportSourceAndParams result = e.Result as LocalReportSourceAndParams;
                    // The report definition is taken from an embedded resource with this name.
                    PreviewReport(result, "CMS.Reports.Creditlimit.CreditLimitHistoryReport.rdlc");
                }
            }
        }

        protected LocalReportSourceAndParams GetReportObjects(DateTime? StartDate,
            DateTime? EndDate, string CustomerIds)
        {
            var records = CMSReportingService.GetCreditlimitHistory(StartDate, EndDate, CustomerIds);

            // "dsR1" and "rptParam" must match the data set and parameter names defined in the
            // report file.
            var reportSources = new ReportDataSource("dsR1", records);

            IList<ReportParameter> reportParamsList = new List<ReportParameter>();
            reportParamsList.Add(new ReportParameter("rptParam", string.Format("Date Range: {0}-{1}", StartDate.Value.ToString("dd/MM/yyyy"), EndDate.Value.ToString("dd/MM/yyyy"))));

            LocalReportSourceAndParams args = new LocalReportSourceAndParams();
            args.ReportDataSources = new ReportDataSource[] { reportSources };
            args.ReportParameters = reportParamsList;

            return args;
        }

        private void uTxtCustomerSearch_TextChanged(object sender, EventArgs e)
        {
            foreach (Infragistics.Win.UltraWinGrid.UltraGridRow row in ugDistributors.Rows)
            {
                // Each keystroke first unhides the row, then hides it when its Name does not start
                // with the search text, ignoring case. An empty search shows every row, since
                // every string starts with "".
                row.Hidden = false;

                if (!Convert.ToString(row.Cells["Name"].Value).StartsWith(uTxtCustomerSearch.Text, StringComparison.OrdinalIgnoreCase))
                {
                    row.Hidden = true;
                }
            }
        }
    }
}
