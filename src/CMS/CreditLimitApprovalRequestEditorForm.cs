/*
 * Shows one credit limit change request so a verifier can approve or reject it, and previews a
 * customer performance report. Load fills the read-only fields from the request found by Id and
 * stores the customer's ID, which Print later sends to the report query. Approve and Reject
 * validate the verifier's input, ask for confirmation, save through CreditLimitService, refresh
 * the opening view form's grid and close. Print gathers its parameters on the UI thread, fetches
 * report data on the background worker, and previews the report when the worker completes.
 */
using Microsoft.Reporting.WinForms;
using System;
using System.Collections.Generic;
using System.Linq;
using System.Windows.Forms;
using SELRADEX.ServerData;
using SELRADEX.Services;
using System.ComponentModel;

namespace CMS
{
    public partial class CreditLimitApprovalRequestEditorForm : BaseForm
    {
        /// <summary>
        /// Stays 0 unless Load finds the request and its customer; Print then sends "0" as the
        /// customer list.
        /// </summary>
        long CustomerId { get; set; }
        public CreditLimitApprovalRequestEditorForm()
        {
            InitializeComponent();

            this.uTxtApprovedCreditLimit.KeyPress += new KeyPressEventHandler(Accept_Only_Numeric);
        }

        private void CreditLimitApprovalRequestEditorForm_Load(object sender, EventArgs e)
        {
            // Without an Id nothing is loaded, and Approve and Reject later save nothing.
            if (Id.HasValue)
            {
                var creditLimit = CreditLimitService.GetById(Id.Value);
                if (creditLimit != null)
                {
                    if (creditLimit.selradex_customer_master != null)
                    {
                        this.CustomerId = creditLimit.selradex_customer_master.ID;

                        this.uTxtName.Text = creditLimit.selradex_customer_master.Name;
                        // Missing amounts show as "0.00"; a value of 1500 shows as "1500.00" and
                        // 0.5 as "0.50".
                        this.uTxtCurrentCreditLimit.Text = creditLimit.selradex_customer_master.CurrentCreditLimit.HasValue ? creditLimit.selradex_customer_master.CurrentCreditLimit.Value.ToString("#0.00") : "0.00";

                        // The group incharge, senior and junior names come from the hierarchy
                        // above the customer's junior representative; with no representative or no
                        // hierarchy those boxes stay empty.
                        if (creditLimit.selradex_customer_master.JuniorRepresentativeID.HasValue)
                        {
                            var juniorSalesExecutive = EmployeeService.GetEmployeeHierarchyByJunior(creditLimit.selradex_customer_master.JuniorRepresentativeID.Value);
                            if (juniorSalesExecutive != null)
                            {
                                this.uTxtGroupIncharge.Text = juniorSalesExecutive.GroupIncharge;
                                this.uTxtSenior.Text = juniorSalesExecutive.Senior;
                                this.uTxtJunior.Text = juniorSalesExecutive.Junior;
                            }
                        }

                        this.uOptChangeRequired.Value = creditLimit.ChangeRequired;
                        this.uTxtProposedBusinessPlan.Text = creditLimit.ProposedBusinessPlan.HasValue ? creditLimit.ProposedBusinessPlan.Value.ToString("#0.00") : "0.00";
                        this.uTxtAmountOfChange.Text = creditLimit.AmountOfChnage.HasValue ? creditLimit.AmountOfChnage.Value.ToString("#0.00") : "0.00";
                        this.uTxtProposedCreditLimit.Text = creditLimit.ProposedLimit.HasValue ? creditLimit.ProposedLimit.Value.ToString("#0.00") : "0.00";
                        this.uTxtRequesterJustification.Text = creditLimit.RequesterJustification;
                    }
                }
            }
        }

        private void uBtnPrint_Click(object sender, EventArgs e)
        {
            DateTime? date = DateTime.Today;
            // The names of the checked ledger items, joined with "|". With the designer defaults
            // both items are checked, giving "PESTICIDES|NON PESTICIDES".
            string ledgerNames = string.Join("|", uLvLedgers.CheckedItems.Select(r => r.Text).ToArray());
            string customerIds = Convert.ToString(CustomerId);

            // Clicks while a report is still loading are ignored, because the worker cannot run
            // twice at once.
            if (bgWorker.IsBusy)
                return;

            uaiLoader.Visible = true;
            uaiLoader.AnimationEnabled = true;
            uaiLoader.Start();
            // DoWork reads this array by position, so the order date, ledger names, customer IDs
            // must stay the same in both places.
            object[] parameters = new object[] {date, ledgerNames, customerIds };
            bgWorker.RunWorkerAsync(parameters);

        }

        #region bgWorker Methods
        private void bgWorker_DoWork(object sender, DoWorkEventArgs e)
        {
            object[] parameters = e.Argument as object[];
            // Runs off the UI thread, so it touches no controls; the report data goes back to the
            // completed handler through e.Result, and any exception thrown here arrives there as
            // e.Error.
            e.Result = GetReportObjects(parameters[0] as DateTime?, Convert.ToString(parameters[1]), Convert.ToString(parameters[2]));
        }


        private void bgWorker_RunWorkerCompleted(object sender, RunWorkerCompletedEventArgs e)
        {
            // The loader is hidden before any branch, so it also stops when the work failed.
            uaiLoader.Stop();
            uaiLoader.AnimationEnabled = false;
            uaiLoader.Visible = false;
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
                    PreviewReport(result, "CMS.Reports.Creditlimit.CustomersPerformanceReport.rdlc");
                }
            }
        }
        #endregion
        /// <summary>
        /// Showing the warning and focusing the field are side effects of reading this property.
        /// Checks run in order and stop at the first failure: approved limit present, not negative,
        /// then a justification.
        /// </summary>
        private bool IsValidForApprove
        {
            get
            {
                if (string.IsNullOrEmpty(this.uTxtApprovedCreditLimit.Text))
                {
                    ShowWarning("Please enter approved creditLimit.");
                    this.uTxtApprovedCreditLimit.Focus();
                    return false;
                }

                // Zero passes this check; only amounts below zero are refused.
                if (Convert.ToDecimal(this.uTxtApprovedCreditLimit.Value) < 0)
                {
                    ShowWarning("Approved creditLimit should be greater than or equal to zero.");
                    this.uTxtApprovedCreditLimit.Focus();
                    return false;
                }

                if (string.IsNullOrEmpty(this.uTxtVerifierJustification.Text))
                {
                    ShowWarning("Please enter justification.");
                    this.uTxtVerifierJustification.Focus();
                    return false;
                }

                return true;
            }
        }

        /// <summary>
        /// Rejecting needs only a justification; any approved limit that was typed is ignored.
        /// </summary>
        private bool IsValidForReject
        {
            get
            {
                if (string.IsNullOrEmpty(this.uTxtVerifierJustification.Text))
                {
                    ShowWarning("Please enter justification.");
                    this.uTxtVerifierJustification.Focus();
                    return false;
                }

                return true;
            }
        }

        private void uBtnApprove_Click(object sender, EventArgs e)
        {
            if (!this.IsValidForApprove)
                return;

            if (ShowQuestion("Do you want to approve this information?") != DialogResult.Yes)
                return;

            if (Id.HasValue)
            {
                // EmployeeId must hold a value here. A non-null result means the save worked; with
                // null the form stays open and shows no message.
                var result = CreditLimitService.SaveAsApproved(Id.Value, Convert.ToDecimal(this.uTxtApprovedCreditLimit.Value), this.uTxtVerifierJustification.Text, EmployeeId.Value);
                if (result != null)
                {
                    ShowInformation("Information saved successfully.");
                    // The opener is cast to the approval request view form so its grid shows the
                    // new status before this form closes.
                    if (Opener != null)
                        ((CreditLimitApprovalRequestViewForm)Opener).BindGridView();
                    this.Close();
                }
            }
        }

        private void uBtnReject_Click(object sender, EventArgs e)
        {
            if (!this.IsValidForReject)
                return;

            if (ShowQuestion("Do you want to reject this information?") != DialogResult.Yes)
                return;

            if (Id.HasValue)
            {
                // Saves the rejection with the verifier's justification; like Approve, the form
                // closes only when a non-null result returns.
                var result = CreditLimitService.SaveAsRejected(Id.Value, this.uTxtVerifierJustification.Text, EmployeeId.Value);
                if (result != null)
                {
                    ShowInformation("Information saved successfully.");
                    if (Opener != null)
                        ((CreditLimitApprovalRequestViewForm)Opener).BindGridView();
                    this.Close();
                }
            }
        }

        #region for print
        /// <summary>
        /// Builds what PreviewReport needs: one data source and one parameter. Date must have a
        /// value; Print always passes today.
        /// </summary>
        protected LocalReportSourceAndParams GetReportObjects(DateTime? Date, string LedgerNames, string CustomerIds)
        {
            List<faar_usp_customers_performance_Result> rdlDS = FAARReportingService.GetCustomersPerformance(Date, LedgerNames, CustomerIds);
            // "dsR1" has to match the dataset name inside the report definition, or the report
            // gets no rows.
            ReportDataSource rds = new ReportDataSource("dsR1", rdlDS);

            IList<ReportParameter> reportParams = new List<ReportParameter>();
            // The date is formatted day/month/year as text for the report header parameter
            // "rptParam".
            reportParams.Add(new ReportParameter("rptParam", String.Format("Date: {0}", Date.Value.ToString("dd/MM/yyyy"))));

            LocalReportSourceAndParams Result = new LocalReportSourceAndParams();
            Result.ReportDataSources = new ReportDataSource[] { rds };
            Result.ReportParameters = reportParams;

            return Result;
        }
        #endregion
    }
}
