/*
 * Turns spool numbers found in an isometric's joint history into saved Spool records. The spool
 * button lists each qualifying spool number as a button in a dialog. Clicking one of those buttons
 * creates a Spool for that isometric with the selected contractor, and optionally a release
 * report, then saves it. The add-report button creates a report and preselects it and its
 * contractor in the two combos that the spool handler reads.
 */
using CMS.Core;
using System;
using System.Collections.Generic;
using System.Linq;
using System.Windows;
using System.Windows.Controls;
using Telerik.Windows.Controls;
using Telerik.Windows.Data;

namespace CMS.Views.Painting
{
    public partial class IsoPartView : System.Windows.Controls.UserControl
    {
        public IsoPartView()
        {
            InitializeComponent();
        }

        private void SpoolGrid_AddingNewDataItem(object sender, Telerik.Windows.Controls.GridView.GridViewAddingNewEventArgs e)
        {

        }

        private void SpoolButton_Click(object sender, RoutedEventArgs e)
        {
            try
            {
                // A contractor must be chosen first. Otherwise the thrown exception reaches the
                // catch below, is shown as an alert, and no dialog opens.
                if (ContractorCombo.SelectedItem != null)
                {
                    Button button = sender as Button;
                    IsoMetric iso = button.DataContext as IsoMetric;
                    var model = this.DataContext as ViewModel;

                    // A spool number qualifies when every joint carrying it on this isometric has
                    // WeldResultID 1 and the isometric has no Spool of that name yet. For example,
                    // spool A with two joints at result 1 and no Spool named A is listed, but a
                    // single joint with another result drops it.
                    IList<string> spools =
                   model.CMSDB.JointHistories
                       .Where(joint => joint.IsoMetricID == iso.IsoMetricID && !string.IsNullOrEmpty(joint.SpoolNo))
                       .GroupBy(j => j.SpoolNo)
                       .Where(g => g.All(j => j.WeldResultID == 1 && !j.IsoMetric.Spools.Any(sp => sp.SpoolName == j.SpoolNo)))
                       .Select(g => g.Key)
                       .ToList();

                    StackPanel stackPanel = new StackPanel() { Orientation = Orientation.Vertical };


                    foreach (string spoolName in spools)
                    {
                        RadButton radButton = new RadButton() { Content = spoolName };
                        // Each handler captures its own spoolName together with iso and model. It
                        // reads the combos when clicked, not when the dialog was built.
                        radButton.Click += (object s, RoutedEventArgs args) =>
                        {
                            // Lazy loading is off only for the add and save; finally turns it back
                            // on whether the save succeeds or fails.
                            model.CMSDB.Configuration.LazyLoadingEnabled = false;
                            Spool spool = new Spool() { IsoMetricID = iso.IsoMetricID, SpoolName = spoolName, ContractorID = (ContractorCombo.SelectedItem as Contractor).ContractorID };
                            Report report = ReportCombo.SelectedItem as Report;
                            // Only a selected report whose type name is "SpoolReleas" is linked;
                            // any other report leaves ReleaseReportID unset.
                            if (report != null && report.ReportType.Name == "SpoolReleas")
                                spool.ReleaseReportID = report.ReportID;
                            try
                            {
                                iso.Spools.Add(spool);
                                // The button is disabled before saving, so the same spool can't be
                                // added twice from this dialog.
                                radButton.IsEnabled = false;
                                model.CMSDB.SaveChanges();
                            }
                            catch (Exception ex)
                            {
                                // On failure the spool is removed from both the context set and
                                // the isometric's collection, and the button is re-enabled so the
                                // user can retry.
                                model.CMSDB.Set<Spool>().Remove(spool);
                                iso.Spools.Remove(spool);
                                radButton.IsEnabled = true;
                                RadWindow.Alert(ex.Message);
                            }
                            finally
                            {
                                model.CMSDB.Configuration.LazyLoadingEnabled = true;
                            }
                        };
                        stackPanel.Children.Add(radButton);
                    }

                    // If no spool number qualifies, the dialog shows an empty panel.
                    RadWindow.Alert(stackPanel);
                }
                else throw new Exception("select Contractor");
            }
            catch (Exception ex)
            {
                RadWindow.Alert(ex.Message);
            }
        }

        private void AddReportBtn_Click(object sender, RoutedEventArgs e)
        {
            // A null result means no report was created, and both combos keep their current
            // selection.
            Report newReport = (this.DataContext as ViewModel).AddNewReportDialog(null, null);
            if (newReport != null)
            {
                this.ReportCombo.SelectedItem = newReport;
                this.ContractorCombo.SelectedItem = newReport.Contractor;
            }
        }
    }
}
