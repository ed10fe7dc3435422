/*
 * Checks the database a first start builds, against the entity context and view models that use
 * it. The static constructor points DataDirectory at a new temporary folder before any test opens
 * a context, so every test in the class works on one freshly built database and also sees rows
 * earlier tests added. Most tests write through one CMSDBEntities, sometimes add rows with raw
 * SQL, then read back through a new context so the results come from the database rather than from
 * tracked objects. NewReport supplies the Report rows the entities need.
 */
using CMS;
using CMS.Core;
using System;
using System.Collections;
using System.Collections.Generic;
using System.Data.Entity;
using System.IO;
using System.Linq;
using System.Reflection;
using Xunit;

namespace Wpf.Tests
{
    /// <summary>
    /// The part's database as a first start makes it: the context on a new, empty folder, so
    /// CMSDBInitializer builds it from the shipped CMSDB.sql.
    /// </summary>
    public class DatabaseTests
    {
        /// <summary>
        /// Runs once, before the class's first test, so the folder is set before any context is
        /// made.
        /// </summary>
        static DatabaseTests()
        {
            // A new GUID gives an empty folder, so the initializer finds no database there and
            // builds one.
            string folder = Path.Combine(Path.GetTempPath(), "wpf-tests-" + Guid.NewGuid().ToString("N"));
            Directory.CreateDirectory(folder);
            // Connection strings that use |DataDirectory| resolve to this AppDomain data entry.
            AppDomain.CurrentDomain.SetData("DataDirectory", folder);
        }

        [Fact]
        public void MainWindow_ListsTheSignedInUsersTools()
        {
            // App.OnStartup gives the main window a ViewModel for the signed-in user.
            var tools = new ViewModel(Environment.UserName).UserTools;

            // Assert.Equal compares the sequences in order, so both the tools and their order are
            // checked.
            Assert.Equal(new[]
            {
                "CMS.Views.Engineering.DocManagerView", "CMS.Views.Material.MaterialView",
                "CMS.Views.Piping.JointHistoryView", "CMS.Views.Piping.WelderView",
                "CMS.Views.Piping.TestPackageView", "CMS.Views.Painting.IsoPartView"
            }, tools.Select(t => t.CommandParameter));
            // RunTool runs the ViewModel command the tool names.
            Assert.All(tools, t => Assert.NotNull(typeof(ViewModel).GetProperty(t.CommandName)));
            // Any other user name gets an empty tool list.
            Assert.Empty(new ViewModel("somebody-else").UserTools);
        }

        [Fact]
        public void EveryEntitySet_ReadsItsTable()
        {
            using (var db = new CMSDBEntities())
            {
                foreach (var set in typeof(CMSDBEntities).GetProperties().Where(p => p.PropertyType.IsGenericType
                    && p.PropertyType.GetGenericTypeDefinition() == typeof(DbSet<>)
                    && p.Name != "Packages" && p.Name != "JointReportSources"))
                {
                    // Fails on a table or column the schema lacks.
                    var rows = ((IEnumerable)set.GetValue(db)).GetEnumerator();
                    // One MoveNext is enough to send the query and read a first row; an empty
                    // table still passes.
                    rows.MoveNext();
                    // An open reader would keep its read lock until collected, and a later test's write would wait on it.
                    ((IDisposable)rows).Dispose();
                }
            }
        }

        [Fact]
        public void DeleteRepair_PutsTheJointBackToItsCutOut()
        {
            int jointId;
            using (var db = new CMSDBEntities())
            {
                // NewReport looks types up in ReportTypes.Local, which stays empty until they are
                // loaded.
                db.ReportTypes.Load();
                // The ID 1 values rely on rows with that key in the built database.
                var joint = new JointHistory
                {
                    IsoMetricID = 1, JointNo = 1, ItemCode1ID = 1, ItemCode2ID = 1, ContractorID = 1,
                    Fitup = NewReport(db, "Fitup"), FitupResultID = 1, Weld = NewReport(db, "Weld"), WeldResultID = 1
                };
                // An RT accept and an RT cut-out; only the cut-out has a repair, so its RepairID and NDTRejID differ.
                var first = new NDTPWHT { JointHistory = joint, Request = NewReport(db, "RTRequest"), Report = NewReport(db, "RTReport"), ResultID = 1 };
                var second = new NDTPWHT { JointHistory = joint, Request = NewReport(db, "RTRequest"), Report = NewReport(db, "RTReport"), ResultID = 4 };
                db.NDTPWHTs.Add(first);
                db.NDTPWHTs.Add(second);
                // Saving here gives the NDTs their keys, which the raw insert below needs.
                db.SaveChanges();
                Report repairFitup = NewReport(db, "Fitup");
                // Saved before the insert so repairFitup.ReportID holds its database key.
                db.SaveChanges();
                // Stored as CMSDBEntities.ReportJointHistory stores it.
                db.Database.ExecuteSqlCommand("insert into WeldingRepair(NDTRejID,FitupReportID) values({0},{1})", second.NDTID, repairFitup.ReportID);
                jointId = joint.JointID;
            }
            using (var db = new CMSDBEntities())
            {
                // JointHistoryView: a stored repair is found through its rejected NDT.
                JointHistory joint = db.JointHistories.Find(jointId);
                // The repair has a fitup report but no weld, so after the cut-out the joint waits
                // for a new weld.
                Assert.Equal(JointState.WeldCutOut, joint.FrontState);
                NDTPWHT cutOut = joint.NDTPWHTs.Single(n => n.WeldingRepair != null);
                Assert.Equal((byte?)4, cutOut.ResultID);

                // With the repair gone, the cut-out has no repair and the joint asks for a new
                // fitup again.
                Assert.True(db.Delete(cutOut.WeldingRepair));
                Assert.Equal(JointState.FitupCutOut, joint.FrontState);
            }
            using (var db = new CMSDBEntities())
            {
                // A fresh context shows the delete reached the database; both NDTs remain, so only
                // the repair row was removed.
                Assert.Empty(db.WeldingRepairs.Where(r => r.NDTPWHT.JointID == jointId));
                Assert.Equal(2, db.NDTPWHTs.Count(n => n.JointID == jointId));
            }
        }

        [Fact]
        public void NewReport_IsNumberedAfterTheLastOfItsTypeAndContractor()
        {
            using (var db = new CMSDBEntities())
            {
                db.ReportTypes.Load();
                ReportType fitup = db.ReportTypes.Local.Single(t => t.Name == "Fitup");
                ReportType weld = db.ReportTypes.Local.Single(t => t.Name == "Weld");
                // A second contractor and a second report type give rows the lookup must skip.
                var contractor = db.Contractors.Add(new Contractor { Name = "Numbered", Abbreviation = "NUM" });
                var other = db.Contractors.Add(new Contractor { Name = "Other", Abbreviation = "OTH" });
                foreach (var report in new[] { Tuple.Create(fitup, contractor, 7), Tuple.Create(fitup, contractor, 3), Tuple.Create(weld, contractor, 12), Tuple.Create(fitup, other, 20) })
                    db.Reports.Add(new Report { ReportType = report.Item1, Contractor = report.Item2, Number = report.Item3, ReportDate = DateTime.Today });
                db.SaveChanges();

                // Fitup reports for this contractor are 7 and 3, so the result is the highest, 7,
                // not the later-added 3, the weld's 12 or the other contractor's 20.
                Assert.Equal(7, db.GetLastReportNumber(contractor, fitup));
                // The other contractor has no weld reports, so 0 comes back.
                Assert.Equal(0, db.GetLastReportNumber(other, weld));
            }
        }

        [Fact]
        public void WelderCertificate_HoldsTheChosenWeldersRows()
        {
            int welderId;
            using (var db = new CMSDBEntities())
            {
                db.ReportTypes.Load();
                var chosen = db.Welders.Add(new Welder { Name = "Chosen", Stamp = "C", ContractorID = 1 });
                var other = db.Welders.Add(new Welder { Name = "Other", Stamp = "O", ContractorID = 1 });
                // Chosen gets two WQTs and other gets one; Number counts the WQTs tracked so far,
                // giving 1, 2 and 3.
                foreach (var welder in new[] { chosen, chosen, other })
                    db.WQTs.Add(new WQT { Welder = welder, Number = db.WQTs.Local.Count + 1, JointTypeID = 1, ClassID = 1, Report = NewReport(db, "WQT") });
                db.SaveChanges();
                welderId = chosen.WelderID;
            }
            // WelderView's Certificate button: ViewModel.OpenReport finds the project's report class
            // by name. The part's files are compiled into this assembly, which stands in for CMS.
            AppDomain.CurrentDomain.AssemblyResolve += (s, e) => new AssemblyName(e.Name).Name == "CMS" ? typeof(ViewModel).Assembly : null;
            // The assembly-qualified name makes Type.GetType ask for CMS, which the resolve
            // handler above answers with this test assembly.
            Type type = Type.GetType("CMS.Reports." + new ViewModel(Environment.UserName).ProjectField.Abbreviation + "FitupReport, CMS");
            Assert.NotNull(type);

            var report = (Telerik.Reporting.Report)Activator.CreateInstance(type);
            // The viewer hands on the report source's parameter by name.
            report.ReportParameters["ReportParameter"].Value = welderId;
            // DataSource is read after the parameter is set and holds only the chosen welder's
            // rows: two of the three WQTs.
            var rows = ((IEnumerable<WQT>)report.DataSource).ToList();
            Assert.Equal(2, rows.Count);
            Assert.All(rows, r => Assert.Equal("Chosen", r.Welder.Name));
        }

        [Fact]
        public void EditCommand_WritesOnlyTheItemsChangedColumnsToItsTable()
        {
            using (var db = new CMSDBEntities())
            {
                // ReportID 1 and DocID 1 rely on rows already in the built database; the Remark
                // singles out this row for the lookup below.
                db.Database.ExecuteSqlCommand("insert into DocTransmital(ReportID,DocID,Remark) values(1,1,'Edited')");
                DocTransmital item = db.DocTransmitals.Single(t => t.Remark == "Edited");
                // Another user's change to a column this item leaves alone.
                db.Database.ExecuteSqlCommand("update DocTransmital set Remark='Kept' where DocTransID={0}", item.DocTransID);
                // Only RecieveDate changes on the tracked item, whose Remark still reads Edited.
                item.RecieveDate = DateTime.Today;

                Assert.Equal(1, db.ExecuteEditCommandForItem(item));
            }
            using (var db = new CMSDBEntities())
            {
                // Finding the row by Kept shows the edit left the other user's Remark in place
                // while storing the new date.
                DocTransmital stored = db.DocTransmitals.Single(t => t.Remark == "Kept");
                Assert.Equal(DateTime.Today, stored.RecieveDate);
            }
        }

        /// <summary>
        /// Callers must load ReportTypes first, since Single over an empty Local throws; Number is
        /// one past the Reports this context tracks, e.g. 1 then 2 for the joint's fitup and weld.
        /// </summary>
        private static Report NewReport(CMSDBEntities db, string type)
        {
            return db.Reports.Add(new Report
            {
                ReportTypeID = db.ReportTypes.Local.Single(t => t.Name == type).ReportTypeID,
                Number = db.Reports.Local.Count + 1,
                ReportDate = DateTime.Today,
                ContractorID = 1
            });
        }
    }
}
