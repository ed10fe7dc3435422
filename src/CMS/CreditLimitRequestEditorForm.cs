/*
 * Lets a user raise a credit-limit change request for one customer. Load fills the "send to" combo
 * with employees returned by EmployeeService and fills the read-only customer and sales-hierarchy
 * fields from CustomerService. Editing the amount or switching increase/decrease recomputes the
 * proposed limit from the current limit. Save checks IsValid, stores the request through
 * CreditLimitService, renders the customers-performance report to a PDF and mails it to the chosen
 * approver. The print button runs the same report query on the BackgroundWorker and previews the
 * result when the worker completes.
 */
using Infragistics.Win.UltraWinListView;
using Microsoft.Reporting.WinForms;
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using SELRADEX.ServerData;
using SELRADEX.Services;
using SELRADEX.Utils;

namespace CMS
{
    public partial class CreditLimitRequestEditorForm : BaseForm
    {
        #region Local Variable And Constructor

        /// <summary>
        /// The three numeric editors share the Accept_Only_Numeric key-press handler; it is
        /// attached after InitializeComponent because the editors do not exist before that call.
        /// </summary>
        public CreditLimitRequestEditorForm()
        {
            InitializeComponent();
            uTxtProposedBusinessPlan.KeyPress += new KeyPressEventHandler(Accept_Only_Numeric);
            uTxtAmountOfChange.KeyPress += new KeyPressEventHandler(Accept_Only_Numeric);
            uTxtProposedCreditLimit.KeyPress += new KeyPressEventHandler(Accept_Only_Numeric);
        }

        /// <summary>
        /// Load skips all customer lookups when this is null, but the print and save handlers read
        /// CustomerID.Value, which throws InvalidOperationException on a null value, so it must be
        /// set before the form is used.
        /// </summary>
        public long? CustomerID { get; set; }

        #endregion

        #region Properties

        /// <summary>
        /// Checks run in a fixed order and stop at the first failure, which shows a warning,
        /// focuses the offending field and returns false. The business plan is required only when
        /// the option value is exactly "Increse", the DataValue spelling set in the designer.
        /// </summary>
        private Boolean IsValid
        {
            get
            {
                if (("Increse").Equals(uOptChangeRequired.Value) && String.IsNullOrEmpty(uTxtProposedBusinessPlan.Text))
                {
                    ShowWarning("Please enter proposed business plan for this year");
                    uTxtProposedBusinessPlan.Focus();
                    return false;
                }
                else if (("Increse").Equals(uOptChangeRequired.Value) && Convert.ToDecimal(uTxtProposedBusinessPlan.Value) <= 0)
                {
                    ShowWarning("Proposed business plan should be greater than zero.");
                    uTxtProposedBusinessPlan.Focus();
                    return false;
                }
                else if (String.IsNullOrEmpty(uTxtAmountOfChange.Text))
                {
                    ShowWarning("Please enter amount of change.");
                    uTxtAmountOfChange.Focus();
                    return false;
                }
                else if (Convert.ToDecimal(uTxtAmountOfChange.Value) <= 0)
                {
                    ShowWarning("Amount of change should be greater than zero.");
                    uTxtAmountOfChange.Focus();
                    return false;
                }
                else if (String.IsNullOrEmpty(uTxtRequesterJustification.Text))
                {
                    ShowWarning("Please enter justification.");
                    uTxtRequesterJustification.Focus();
                    return false;
                }
                else if (uCmbVrifier.SelectedIndex <= 0)
                {
                    ShowWarning("Please select approver(send to).");
                    uCmbVrifier.Focus();
                    return false;
                }
                return true;
            }
        }

        /// <summary>
        /// Filled by Load from the customer's location, district and state chain and passed to
        /// SendMail as the state placeholder of the mail body.
        /// </summary>
        private String StateName { get; set; }

        #endregion

        #region Event Handlers

        private void CreditLimitRequestEditorForm_Load(object sender, EventArgs e)
        {
            List<selradex_employee_master> receivers = EmployeeService.GetAllByMenuActive("CMS", "Credit Limit Approval");
            // The placeholder with ID 0 is placed first so that index 0 can mean "no approver" in
            // IsValid.
            receivers.Insert(0, new selradex_employee_master { Name = "--Please Select--", ID = 0 });
            uCmbVrifier.ValueMember = "ID";
            uCmbVrifier.DisplayMember = "Name";
            uCmbVrifier.DataSource = receivers;
            uCmbVrifier.DataBind();
            uCmbVrifier.SelectedIndex = 0;

            if (CustomerID.HasValue)
            {
                selradex_customer_master customer = CustomerService.GetById(CustomerID.Value);
                if (customer != null)
                {
                    uTxtName.Text = customer.Name;
                    uTxtAddress.Text = customer.Address;
                    // Formatted with "#0.00", so 1500 becomes "1500.00"; a null limit leaves the
                    // field empty, which CalculateProposedCreditLimit then parses as 0.
                    uTxtCurrentCreditLimit.Text = customer.CurrentCreditLimit.HasValue ? customer.CurrentCreditLimit.Value.ToString("#0.00") : String.Empty;

                    if (customer.JuniorRepresentativeID.HasValue)
                    {
                        selradex_uvw_junior_sales_executive executive = EmployeeService.GetEmployeeHierarchyByJunior(customer.JuniorRepresentativeID.Value);
                        if (executive != null)
                        {
                            uTxtGroupIncharge.Text = executive.GroupIncharge;
                            uTxtSenior.Text = executive.Senior;
                            uTxtJunior.Text = executive.Junior;
                        }
                    }
                    // Walks location, then district, then state; the first missing link yields
                    // "N/A" instead of a NullReferenceException.
                    StateName = customer.selradex_location_master == null ? "N/A" : (customer.selradex_location_master.selradex_district_master == null ? "N/A" : (customer.selradex_location_master.selradex_district_master.selradex_state_master == null ? "N/A" : customer.selradex_location_master.selradex_district_master.selradex_state_master.Name));
                }
            }
        }

        private void uTxtAmountOfChange_ValueChanged(object sender, EventArgs e)
        {
            CalculateProposedCreditLimit();
        }

        private void uOptChangeRequired_ValueChanged(object sender, EventArgs e)
        {
            CalculateProposedCreditLimit();
        }

        private void uBtnPrint_Click(object sender, EventArgs e)
        {
            DateTime? odate = DateTime.Today;
            // Uses the item Text, not the Key, so with both designer-checked items the filter is
            // "PESTICIDES|NON PESTICIDES".
            string olstLedger = String.Join("|", (from UltraListViewItem r in uLvLedgers.CheckedItems select r.Text).ToArray());
            string ocmbCustomer = Convert.ToString(CustomerID.Value);

            // RunWorkerAsync throws InvalidOperationException on a busy BackgroundWorker, so a
            // second click during a run is ignored.
            if (bgWorker.IsBusy)
                return;

            uaiLoader.Visible = true;
            uaiLoader.AnimationEnabled = true;
            uaiLoader.Start();

            // The order here (date, ledgers, customer id) must match the indexes bgWorker_DoWork
            // reads back.
            object[] args = new object[3];
            args[0] = odate;
            args[1] = olstLedger;
            args[2] = ocmbCustomer;
            bgWorker.RunWorkerAsync(args);
        }

        private void uBtnSave_Click(object sender, EventArgs e)
        {
            if (!IsValid)
                return;

            // An empty plan is allowed for a decrease and is sent as 0.
            decimal proposedBusinessPlan = String.IsNullOrEmpty(uTxtProposedBusinessPlan.Text) ? 0 : Convert.ToDecimal(uTxtProposedBusinessPlan.Value);
            cms_customer_creditlimit cms = CreditLimitService.SaveForApproval(CustomerID.Value, (String)uOptChangeRequired.Value, proposedBusinessPlan, Convert.ToDecimal(uTxtAmountOfChange.Value), Convert.ToDecimal(uTxtProposedCreditLimit.Value), uTxtRequesterJustification.Text, EmployeeId, (Int64)uCmbVrifier.Value);
            // A null result means the request was not stored, so no mail is sent and the form
            // stays open.
            if (cms != null)
            {
                ShowInformation("Information saved successfully.");

                selradex_employee_master approver = EmployeeService.GetById((Int64)uCmbVrifier.Value);
                string approverEmail = String.Empty;
                if (approver != null)
                    approverEmail = approver.Email;

                // Same query the print button runs, but synchronously on the UI thread, with
                // today's date and the checked ledger names.
                List<faar_usp_customers_performance_Result> results = FAARReportingService.GetCustomersPerformance(DateTime.Today, String.Join("|", (from UltraListViewItem r in uLvLedgers.CheckedItems select r.Text).ToArray()), Convert.ToString(CustomerID.Value));
                // When the query returns rows the report goes out as a PDF attachment; with no
                // rows the mail is sent without one.
                if (results.Count > 0)
                {
                    Microsoft.Reporting.WinForms.LocalReport report = new Microsoft.Reporting.WinForms.LocalReport();
                    report.ReportEmbeddedResource = "CMS.Reports.Creditlimit.CustomersPerformanceReport.rdlc";
                    report.EnableHyperlinks = true;

                    report.DataSources.Clear();
                    report.DataSources.Add(new ReportDataSource("dsR1", results));

                    report.Refresh();

                    String mimeType, encoding, filenameExtension;
                    Warning[] warnings;
                    String[] streamids;
                    // Renders the whole report as PDF bytes in memory before anything is written
                    // to disk.
                    byte[] bytes = report.Render("PDF", null, out mimeType, out encoding, out filenameExtension, out streamids, out warnings);

                    // The file name is the customer name (characters not allowed in file names become
                    // "_") plus today's date as yyyyMMdd.
                    // FileMode.Create overwrites an earlier file from the same day.
                    String AttachmentFile = Path.Combine(Environment.CurrentDirectory, String.Format("{0}-{1}.pdf", String.Join("_", uTxtName.Text.Split(Path.GetInvalidFileNameChars())), DateTime.Today.ToString("yyyyMMdd")));
                    using (FileStream fs = new FileStream(AttachmentFile, FileMode.Create))
                    {
                        fs.Write(bytes, 0, bytes.Length);
                        fs.Close();
                    }

                    // The mail with attachment is only attempted when the written file is actually
                    // present.
                    if (File.Exists(AttachmentFile))
                    {
                        SendMail(uTxtName.Text, Convert.ToDecimal(uTxtProposedCreditLimit.Value).ToString("#0.00"), uTxtSenior.Text, StateName, approverEmail, AttachmentFile);
                    }
                }
                else
                {
                    // An empty attachment path makes SendMail use the single-recipient overload
                    // without an attachment.
                    SendMail(uTxtName.Text, Convert.ToDecimal(uTxtProposedCreditLimit.Value).ToString("#0.00"), uTxtSenior.Text, StateName, approverEmail, String.Empty);
                }

                // Refreshes the grid of the form that opened this editor so the new request shows
                // up there before this form closes.
                if (Opener != null)
                    ((CreditLimitRequestViewForm)Opener).BindGridView();

                this.Close();
            }
            else
            {
                ShowError("Information does not save due to error.");
            }
        }

        private void bgWorker_DoWork(object sender, DoWorkEventArgs e)
        {
            // Runs on a worker thread, so it uses only the values packed by uBtnPrint_Click and
            // touches no controls; an exception here surfaces as e.Error in
            // bgWorker_RunWorkerCompleted.
            object[] inputs = (object[])e.Argument;
            e.Result = GetReportObjects((DateTime?)inputs[0], Convert.ToString(inputs[1]), Convert.ToString(inputs[2]));
        }

        private void bgWorker_RunWorkerCompleted(object sender, RunWorkerCompletedEventArgs e)
        {
            // The loader is hidden first so it stops in every outcome: cancelled, failed or
            // successful.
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
                    LocalReportSourceAndParams localReport = e.Result as LocalReportSourceAndParams;
                    // The embedded report name must match the one whose "dsR1" dataset and
                    // "rptParam" parameter GetReportObjects supplies.
                    PreviewReport(localReport, "CMS.Reports.Creditlimit.CustomersPerformanceReport.rdlc");
                }
            }
        }

        #endregion

        #region Private Methods

        /// <summary>
        /// TryParse leaves 0 when the text is empty or not a number. For example, a current limit
        /// of 1500.00 and a change of 200 give "1700.00" for Increse and "1300.00" otherwise.
        /// </summary>
        private void CalculateProposedCreditLimit()
        {
            decimal currentCreditLimit, amountOfChange;
            Decimal.TryParse(uTxtCurrentCreditLimit.Text, out currentCreditLimit);
            Decimal.TryParse(uTxtAmountOfChange.Text, out amountOfChange);

            if (("Increse").Equals(uOptChangeRequired.Value))
            {
                uTxtProposedCreditLimit.Text = (currentCreditLimit + amountOfChange).ToString("#0.00");
            }
            else
            {
                uTxtProposedCreditLimit.Text = (currentCreditLimit - amountOfChange).ToString("#0.00");
            }
        }

        /// <summary>
        /// SMTP settings and the mail templates are read from ConfigurationService on every call.
        /// The subject template receives the customer name as {0}; the body receives the name,
        /// required limit, senior and state as {0} to {3}.
        /// </summary>
        private void SendMail(string CustomerName, String RequireCreditlimit, String Senior, String State, string SendTo, string AttachmentFile)
        {
            string SMTP_SERVER = ConfigurationService.GetValueByKey("SMTP_SERVER");
            int SMTP_PORT = Convert.ToInt32(ConfigurationService.GetValueByKey("SMTP_PORT"));
            bool SMTP_SSL = Convert.ToBoolean(ConfigurationService.GetValueByKey("SMTP_SSL"));
            string SMTP_USER = ConfigurationService.GetValueByKey("SMTP_USER");
            string SMTP_PASSWORD = ConfigurationService.GetValueByKey("SMTP_PASSWORD");
            string SMTP_MAIL_FROM = ConfigurationService.GetValueByKey("SMTP_MAIL_FROM");

            string Subject = ConfigurationService.GetValueByKey("CMS_CREDITLIMIT_REQUEST_SUBJECT");
            string Body = ConfigurationService.GetValueByKey("CMS_CREDITLIMIT_REQUEST_MAILBODY");

            Subject = String.Format(Subject, CustomerName);
            Body = String.Format(Body, CustomerName, RequireCreditlimit, Senior, State);

            bool status = false;
            // An empty path selects the overload without an attachment; otherwise the single
            // recipient is wrapped in an array for the overload that takes one.
            if (String.IsNullOrEmpty(AttachmentFile))
                status = EmailHelper.SendMail(SMTP_SERVER, SMTP_PORT, SMTP_SSL, SMTP_USER, SMTP_PASSWORD, SMTP_MAIL_FROM, SendTo, Subject, Body);
            else
                status = EmailHelper.SendMail(SMTP_SERVER, SMTP_PORT, SMTP_SSL, SMTP_USER, SMTP_PASSWORD, SMTP_MAIL_FROM, new string[] { SendTo }, Subject, Body, AttachmentFile);

            if (!status)
            {
                ShowError("Email does not send due to some error");
            }
            else
            {
                // The PDF is deleted only after a successful send; when sending fails it stays in
                // the current directory.
                if (!String.IsNullOrEmpty(AttachmentFile))
                {
                    File.Delete(AttachmentFile);
                }
            }
        }

        /// <summary>
        /// Used by the print path through the worker. Date.Value requires a non-null date; the
        /// print handler always passes today.
        /// </summary>
        protected LocalReportSourceAndParams GetReportObjects(DateTime? Date, string LedgerNames, string CustomerIds)
        {
            List<SELRADEX.ServerData.faar_usp_customers_performance_Result> report = FAARReportingService.GetCustomersPerformance(Date, LedgerNames, CustomerIds);
            // "dsR1" must match the dataset name inside the rdlc, as it does in the save path.
            ReportDataSource dsR1 = new ReportDataSource("dsR1", report);

            IList<ReportParameter> param = new List<ReportParameter>();
            // The report header parameter reads "Date: " followed by the date in dd/MM/yyyy form.
            param.Add(new ReportParameter("rptParam", String.Format("Date: {0}", Date.Value.ToString("dd/MM/yyyy"))));

            LocalReportSourceAndParams sp = new LocalReportSourceAndParams();
            sp.ReportDataSources = new ReportDataSource[1] { dsR1 };
            sp.ReportParameters = param;

            return sp;
        }

        #endregion
    }
}
