/*
 * Drives the program's report forms end to end: each test opens one form from the ribbon, ticks a
 * single seeded record, presses Preview, and checks the rows the new viewer shows. Seed creates
 * the records once under a lock and keeps their ids in static fields, which the tests read through
 * _distributorOrSeed and _customerOrSeed. Preview builds the step list for ProgramRunner.Run: the
 * admin login, the ribbon click, the ticking and Preview, then collecting either a message-box
 * text or the viewer's rows. It fails the test if any error text was found.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Windows.Forms;
using CMS;
using Infragistics.Win.UltraWinGrid;
using SELRADEX.Services;
using Xunit;

namespace WinForms.Tests
{
    /// <summary>The ribbon's report forms: one record ticked in the form's list, Preview, and the rows the viewer shows.</summary>
    public class ReportTests
    {
        /// <summary>
        /// Guards Seed, so calls from different threads do not both create the customer.
        /// </summary>
        private static readonly object _seedLock = new object();
        /// <summary>
        /// Zero until Seed has run; _customer doubles as the flag that seeding is done.
        /// </summary>
        private static long _customer, _distributor;

        /// <summary>One customer (from an approved distributorship) whose limit went 100000 → 140000 through an approved request.</summary>
        private static void Seed()
        {
            lock (_seedLock)
            {
                if (_customer != 0) return;
                // The customer starts at 100000; the approved request below raises it by 40000 to
                // the 140000 the credit-limit tests expect.
                _customer = Data.Customer("Report Customer Traders", "RPRTC1234K", 100000m);
                // The distributorship is found by the same PAN, and its ID is what the distributor
                // tests tick.
                _distributor = DistributorService.GetByPANNo("RPRTC1234K").ID;
                var request = CreditLimitService.SaveForApproval(_customer, "Increse", 900000m, 40000m, 140000m, "Season demand", 1, 1);
                CreditLimitService.SaveAsApproved(request.ID, 140000m, "Checked", 1);
            }
        }

        /// <summary>
        /// Opens the report form of this ribbon caption, ticks only the row of this id in each named list
        /// (other lists left as the form fills them), presses Preview and returns the viewer's dsR1 rows.
        /// </summary>
        private static List<Dictionary<string, string>> Preview<T>(string caption, long id, params string[] grids) where T : BaseForm
        {
            Seed();
            List<Dictionary<string, string>> rows = null;
            string error = null;
            // Viewers of earlier runs may still be listed among the open forms.
            var earlier = Application.OpenForms.OfType<ViewerForm>().ToList();
            // Each lambda is one step; the form and viewer steps return false while what they wait
            // for is not yet shown.
            ProgramRunner.Run(Ui.LoginAsAdmin().Concat(new Func<bool>[]
            {
                () => Ui.Tool(caption),
                () =>
                {
                    var form = Ui.Child<T>();
                    if (form == null) return false;
                    foreach (var name in grids)
                        foreach (var row in ProgramRunner.Field<UltraGrid>(form, name).Rows)
                            row.Cells["Check"].Value = id.Equals(row.Cells["ID"].Value);
                    return Ui.Click(form, "uBtnPreview");
                },
                () =>
                {
                    // A message box after Preview ends the step with its text as the error, so
                    // Assert.Null below fails with that message.
                    error = Ui.Answer("OK");
                    if (error != null) return true;
                    // Only a viewer opened by this Preview counts, hence the exclusion of those
                    // listed before the run.
                    var viewer = Application.OpenForms.OfType<ViewerForm>().FirstOrDefault(f => f.Visible && !earlier.Contains(f));
                    if (viewer == null) return false;
                    // A dark red label in the viewer is taken as its error text; with none, error
                    // stays null.
                    error = Ui.Descendants(viewer).OfType<Label>().FirstOrDefault(l => l.ForeColor == System.Drawing.Color.DarkRed)?.Text;
                    var grid = Ui.Descendants(viewer).OfType<DataGridView>().First(g => g.Name == "dsR1");
                    // Each row becomes a map of column name to text, so the tests compare strings
                    // such as "140000"; Convert.ToString turns a null cell into an empty string.
                    rows = grid.Rows.Cast<DataGridViewRow>().Select(r => grid.Columns.Cast<DataGridViewColumn>()
                        .ToDictionary(c => c.Name, c => Convert.ToString(r.Cells[c.Index].Value))).ToList();
                    return true;
                },
            }).ToArray());
            Assert.Null(error);
            return rows;
        }

        [Fact]
        public void CustomerDetailsShowsTheDistributorship()
        {
            var rows = Preview<CustomerDetailsForm>("Customer Details", _distributorOrSeed(), "ugDistributors");
            Assert.Equal("Report Customer Traders", Assert.Single(rows)["OrganizationName"]);
        }

        [Fact]
        public void CustomerSupportingShowsTheDistributorship()
        {
            var rows = Preview<CustomerSupportingForm>("Customer Supporting", _distributorOrSeed(), "ugDistributors");
            Assert.Equal("Report Customer Traders", Assert.Single(rows)["OrganizationName"]);
        }

        [Fact]
        public void CustomerProfileQueryShowsTheDistributorship()
        {
            var rows = Preview<CustomerProfileQueryForm>("Customer Profile Query", _distributorOrSeed(), "ugDistributors");
            Assert.Equal("Report Customer Traders", Assert.Single(rows)["OrganizationName"]);
        }

        [Fact]
        public void CreditLimitReconcileShowsTheCustomersLimit()
        {
            var rows = Preview<CreditLimitReconcileForm>("Credit Limit Reconcile", _customerOrSeed(), "ugCustomers");
            var row = Assert.Single(rows);
            Assert.Equal("Report Customer Traders", row["Name"]);
            Assert.Equal("140000", row["CurrentCreditLimit"]);
        }

        [Fact]
        public void CreditLimitHistoryShowsTheApprovedChange()
        {
            // The id ticked here is the customer's, in the list named ugDistributors.
            var rows = Preview<CreditLimitHistoryForm>("Creditlimit History", _customerOrSeed(), "ugDistributors");
            var row = Assert.Single(rows);
            Assert.Equal("Report Customer Traders", row["Name"]);
            Assert.Equal("140000", row["ApprovedLimit"]);
        }

        [Fact]
        public void CreditLimitAsOnDateShowsTheCurrentLimit()
        {
            var rows = Preview<CreditLimitAsOnDateForm>("Creditlimit As On Date", _customerOrSeed(), "ugDistributors");
            var row = Assert.Single(rows);
            Assert.Equal("Report Customer Traders", row["Name"]);
            Assert.Equal("140000", row["CreditLimit"]);
        }

        /// <summary>
        /// Seed runs before the field is read because the argument is evaluated before Preview
        /// calls Seed; without it the first test would tick id 0.
        /// </summary>
        private static long _distributorOrSeed() { Seed(); return _distributor; }

        private static long _customerOrSeed() { Seed(); return _customer; }
    }
}
