/*
 * Lets the user pick a date and a set of customers, filtered by state or by executive, then builds
 * a credit-limit report off the UI thread and previews it. Load fills the date, state and
 * executive-level lists, then selects the first filter option so that uOptFilter_ValueChanged
 * shows its panel and binds the customer grid. Each rebind ends with every loaded row checked.
 * Preview joins the checked, visible row IDs with "|" and hands them with the date to bgWorker.
 * DoWork fetches the report data, and RunWorkerCompleted restores the buttons and opens the
 * report.
 */
using Infragistics.Win.UltraWinGrid;
using Microsoft.Reporting.WinForms;
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Linq;
using System.Windows.Forms;
using SELRADEX.ServerData;
using SELRADEX.Services;
using SELRADEX.Utils;

namespace CMS
{
    public partial class CreditLimitAsOnDateForm : BaseForm
    {
        public CreditLimitAsOnDateForm()
        {
            InitializeComponent();
        }

        private void CreditLimitAsOnDateForm_Load(object sender, EventArgs e)
        {
            // Date
            uTxtDate.Text = DateTime.Today.ToString("dd/MM/yyyy");

            // State
            var states = StateService.GetAllActive();
            // The placeholder has ID 0 at index 0; BindDistributorsByState treats index 0 as no
            // state filter.
            states.Insert(0, new selradex_state_master { ID = 0, Name = "--Please Select--" });
            uCmbState.DataSource = states;
            uCmbState.DisplayMember = "Name";
            uCmbState.ValueMember = "ID";
            uCmbState.DataBind();
            uCmbState.SelectedIndex = 0;

            LoadExecutiveLevel(uCmbExecutiveLevel);

            uOptFilter.CheckedIndex = 0;
        }

        private void uOptFilter_ValueChanged(object sender, EventArgs e)
        {
            // Both panels sit at the same location, so both are hidden first and only the chosen
            // one is shown again.
            uPanelExecutive.Visible = uPanelState.Visible =  false;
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
                default:
                    break;
            }
        }

        private void uCmbExecutiveLevel_ValueChanged(object sender, EventArgs e)
        {
            // Value must be a boxed int, because unboxing a null or another type throws.
            var levelId = (int)uCmbExecutiveLevel.Value;
            LoadExecutives(levelId, uCmbExecutives);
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
            // Index 0 (placeholder) or -1 (no selection) gives a null stateId, meaning no state
            // was chosen.
            long? stateId = (uCmbState.SelectedIndex <= 0) ? null : (long?)uCmbState.Value;
            
            // Unchecking and then checking makes CheckStateChanged fire even when the box was
            // already checked, so every newly loaded row ends up checked.
            uChkDistributors.CheckState = CheckState.Unchecked;
            LoadCustomersByState(stateId, ugDistributors);
            uChkDistributors.CheckState = CheckState.Checked;
        }

        private void BindDistributorsByExecutive()
        {
            uChkDistributors.CheckState = CheckState.Unchecked;
            LoadCustomersByExecutives((int)uCmbExecutiveLevel.Value, (long)uCmbExecutives.Value, ugDistributors);
            uChkDistributors.CheckState = CheckState.Checked;
        }

        private void uChkDistributors_CheckStateChanged(object sender, EventArgs e)
        {
            // Rows includes rows hidden by the search box, so they are checked or cleared too.
            foreach (var row in ugDistributors.Rows)
            {
                row.Cells["Check"].Value = uChkDistributors.CheckState;
            }
        }

        private void ugDistributors_ClickCell(object sender, ClickCellEventArgs e)
        {
            // The grid disallows updates, so checkbox cells are toggled here in code and other
            // cells are left alone.
            if (e.Cell.StyleResolved == Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox)
            {
                var selectedValue = (bool)e.Cell.Value;
                if (selectedValue == true)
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
            var date = Common.ConvertToDate(uTxtDate.Text);

            // Get the Distributor Ids from the Grid
            var customerIds = ugDistributors.Rows.Where(r => (bool)r.Cells["Check"].Value && !r.Hidden).Select(r => Convert.ToString(r.Cells["ID"].Value)).ToArray();
            // For example, checked visible IDs 5 and 12 give "5|12"; with no checked rows the
            // result is an empty string.
            var customerIdsString = string.Join("|", customerIds);

            // Disable the Preview Button
            uBtnPreview.Enabled = false;

            // Show the Loader
            pictureBoxLoader.Visible = lblLoaderMsg.Visible = true;

            // The order here (date, then IDs) must match the indexes that bgWorker_DoWork reads.
            object[] parameters = new object[] {date, customerIdsString };
            bgWorker.RunWorkerAsync(parameters);
        }

        private void bgWorker_DoWork(object sender, DoWorkEventArgs e)
        {
            object[] parameters = e.Argument as object[];
            // This runs on the worker thread, so GetReportObjects uses only its arguments and no
            // controls.
            e.Result = GetReportObjects((DateTime?)parameters[0], (string)parameters[1]);
        }

        private void uTxtCustomerSearch_TextChanged(object sender, EventArgs e)
        {
            foreach (var row in ugDistributors.Rows)
            {
                row.Hidden = false;
                // Prefix match that ignores case; an empty search shows every row, because every
                // string starts with "".
                if (!Convert.ToString(row.Cells["Name"].Value).StartsWith(uTxtCustomerSearch.Text, StringComparison.OrdinalIgnoreCase))
                {
                    row.Hidden = true;
                }
            }
        }

        private void bgWorker_RunWorkerCompleted(object sender, RunWorkerCompletedEventArgs e)
        {
            // Enable the Preview Button
            uBtnPreview.Enabled = true;

            // Hide the Loader
            pictureBoxLoader.Visible = lblLoaderMsg.Visible = false;

            // Only one outcome is reported: cancellation, then an error, and only otherwise the
            // result.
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
                    // `as` yields null if the result has another type.
                    var reportObject = e.Result as LocalReportSourceAndParams;

                    // Preview the Report
                    PreviewReport(reportObject, "CMS.Reports.Creditlimit.CreditLimitAsOnDateReport.rdlc");
                }
            }
        }

        #region Grid Objects
        /// <summary>
        /// Date must have a value, since Date.Value is formatted into the report parameter.
        /// </summary>
        protected LocalReportSourceAndParams GetReportObjects(DateTime? Date, string CustomerIds)
        {
            var result = CMSReportingService.GetCreditlimitAsOnDate(Date, CustomerIds);

            // "dsR1" and "rptParam" must match the dataset and parameter names declared in the
            // .rdlc file, or the local report cannot bind them.
            var reportDS = new ReportDataSource("dsR1", result);
            var reportParams = new List<ReportParameter>();
            reportParams.Add(new ReportParameter("rptParam", string.Format("Date: {0}", Date.Value.ToString("dd/MM/yyyy"))));

            return new LocalReportSourceAndParams() { ReportDataSources = new ReportDataSource[] { reportDS }, ReportParameters = reportParams };
        }
        
        #endregion

    }
}
