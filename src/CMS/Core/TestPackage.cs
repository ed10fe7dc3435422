/*
 * Models one test package and derives its progress from two related collections: its package tests
 * and its joint histories. The stage properties pick the first accepted test of one report type.
 * The remaining-work and joint-count properties filter joint histories by deletion remark, support
 * punch flag, joint type and NDT or PWHT results. Every derived value is recomputed from the
 * collections on each read. The constructor starts both collections as empty sets, so these
 * queries also run on a new package.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel.DataAnnotations;
using System.Linq;
using System.ComponentModel.DataAnnotations.Schema;

namespace CMS.Core
{
    /// <summary>
    /// Maps the class to the TestPackage table.
    /// </summary>
    [Table("TestPackage")]
    public class TestPackage
    {
        [Key]
        [Required]
        public int TPID { get; set; }
        [MaxLength(50)]
        [Required]
        public string TestPackageNo { get; set; }
        public DateTime? IssuedDate { get; set; }
        public bool? UG { get; set; }
        public byte? Unit { get; set; }
        public int? BaseLineID { get; set; }
        public int? TestPressure { get; set; }
        public DateTime? DataEntryDate { get; set; }
        [MaxLength(100)]
        public string Remark { get; set; }
        public int? QCPriority { get; set; }
        public double? InchMeter { get; set; }
        [Required]
        public int ContractorID { get; set; }
        public byte? TestTypeCode { get; set; }

        /// <summary>
        /// Each stage property returns the first package test whose report type abbreviation
        /// matches and whose result name is Accept, or null if there is none. Tests without a
        /// report are skipped, and "first" follows the collection's enumeration order.
        /// </summary>
        public PackageTest LineCheck => PackageTests.Where(m => m.Report!=null && m.Report.ReportType.Abbreviation == "TPLC" && m.Result.Name == "Accept").FirstOrDefault();
        public PackageTest Cleaning => PackageTests.Where(m => m.Report != null && m.Report.ReportType.Abbreviation == "TPClean" && m.Result.Name == "Accept").FirstOrDefault();
        public PackageTest Test => PackageTests.Where(m => m.Report != null && m.Report.ReportType.Abbreviation == "TPTest" && m.Result.Name == "Accept").FirstOrDefault();
        public PackageTest Drying => PackageTests.Where(m => m.Report != null && m.Report.ReportType.Abbreviation == "TPDry" && m.Result.Name == "Accept").FirstOrDefault();
        public PackageTest Flushing => PackageTests.Where(m => m.Report != null && m.Report.ReportType.Abbreviation == "TPFlush" && m.Result.Name == "Accept").FirstOrDefault();
        public PackageTest Rinstatement => PackageTests.Where(m => m.Report != null && m.Report.ReportType.Abbreviation == "TPRins" && m.Result.Name == "Accept").FirstOrDefault();

        /// <summary>
        /// Counts live joints: those not on a support whose PunchB is true and whose DeleteRemark
        /// is null or empty. For example, five histories with one deleted and one on a punched
        /// support give 3.
        /// </summary>
        public int JointNumber => JointHistories.Where(m => (m.SupportID == null || m.Support.PunchB != true) && (m.DeleteRemark == null || m.DeleteRemark == string.Empty)).Count();
        public IEnumerable<JointHistory> FitupRemain {
            get
            {
                // Merges two sources. The first is joints with any CutOut result whose welding
                // repair has no accepted fit-up. The second is live joints, as in JointNumber,
                // whose own fit-up is not accepted. Only the second source applies the deletion
                // and support filter. Union already drops duplicates, and ToList fixes the result
                // at the moment of reading.
                IEnumerable<JointHistory> jhs = JointHistories.Where(jh => jh.NDTPWHTs.Any(m => m.Result != null && m.Result.Name == "CutOut" && (!(m.WeldingRepair != null && m.WeldingRepair.FitupResult != null) || m.WeldingRepair.FitupResult.Name != "Accept"))).Union(JointHistories.Where(jhori => (jhori.SupportID == null || jhori.Support.PunchB != true) && (jhori.DeleteRemark == null || jhori.DeleteRemark == string.Empty) && (jhori.FitupResult == null || jhori.FitupResult.Name != "Accept"))).Distinct().ToList();
                return jhs;
            }
        }
        public IEnumerable<JointHistory> WeldRemain {
            get
            {
                // Has the same shape as FitupRemain, but a Repair result also counts, and the weld
                // result is checked instead of the fit-up result, both on the repair and on the
                // joint.
                IEnumerable<JointHistory> jhs = JointHistories.Where(jh => jh.NDTPWHTs.Any(m => (m.Result != null && (m.Result.Name == "CutOut" || m.Result.Name == "Repair")) && (!(m.WeldingRepair != null && m.WeldingRepair.WeldResult != null) || m.WeldingRepair.WeldResult.Name != "Accept"))).Union(JointHistories.Where(jhori => (jhori.SupportID == null || jhori.Support.PunchB != true) && (jhori.DeleteRemark == null || jhori.DeleteRemark == string.Empty) && (jhori.WeldResult == null || jhori.WeldResult.Name != "Accept"))).Distinct().ToList();
                return jhs;
            }
        }
        /// <summary>
        /// A joint remains for RT when it is not deleted and has any request whose report type name
        /// starts with RT and whose result is missing or not Accept. Support joints are not
        /// excluded here. The PT, UT, MT and PWHT properties below differ only in the prefix, and
        /// they are lazy, so each enumeration reruns the filter.
        /// </summary>
        public IEnumerable<JointHistory> RTRemain => JointHistories.Where(jh => jh.NDTPWHTs.Any(m => m.Request.ReportType.Name.StartsWith("RT") && (m.Result == null || m.Result.Name != "Accept")) && (jh.DeleteRemark == null || jh.DeleteRemark == string.Empty));
        public IEnumerable<JointHistory> PTRemain => JointHistories.Where(jh => jh.NDTPWHTs.Any(m => m.Request.ReportType.Name.StartsWith("PT") && (m.Result == null || m.Result.Name != "Accept")) && (jh.DeleteRemark == null || jh.DeleteRemark == string.Empty));
        public IEnumerable<JointHistory> UTRemain => JointHistories.Where(jh => jh.NDTPWHTs.Any(m => m.Request.ReportType.Name.StartsWith("UT") && (m.Result == null || m.Result.Name != "Accept")) && (jh.DeleteRemark == null || jh.DeleteRemark == string.Empty));
        public IEnumerable<JointHistory> MTRemain => JointHistories.Where(jh => jh.NDTPWHTs.Any(m => m.Request.ReportType.Name.StartsWith("MT") && (m.Result == null || m.Result.Name != "Accept")) && (jh.DeleteRemark == null || jh.DeleteRemark == string.Empty));
        public IEnumerable<JointHistory> PWHTRemain => JointHistories.Where(jh => jh.NDTPWHTs.Any(m => m.Request.ReportType.Name.StartsWith("PWHT") && (m.Result == null || m.Result.Name != "Accept")) && (jh.DeleteRemark == null || jh.DeleteRemark == string.Empty));
        /// <summary>
        /// Each count reruns its query on every read, and FitupRemainCount and WeldRemainCount also
        /// rebuild their lists each time.
        /// </summary>
        public int FitupRemainCount => FitupRemain.Count();
        public int WeldRemainCount => WeldRemain.Count();
        public int RTRemainCount => RTRemain.Count();
        public int PTRemainCount => PTRemain.Count();
        public int UTRemainCount => UTRemain.Count();
        public int MTRemainCount => MTRemain.Count();
        public int PWHTRemainCount => PWHTRemain.Count();



        /// <summary>
        /// The joint-type counts read JointTypeAuto and skip histories where it is null. Deleted
        /// and support joints are not filtered out, and ALLJoints counts every history.
        /// </summary>
        public int SWJoints => JointHistories.Where(m => m.JointTypeAuto != null && m.JointTypeAuto.Name == "SW").Count();
        public int ALLJoints => JointHistories.Count();
        public int BWJoints => JointHistories.Where(m => m.JointTypeAuto != null && m.JointTypeAuto.Name == "BW").Count();
        public int FWJoints => JointHistories.Where(m => m.JointTypeAuto != null && m.JointTypeAuto.Name == "FW").Count();
        /// <summary>
        /// Matches any type name that begins with PAD, so all PAD-prefixed type names are counted
        /// together.
        /// </summary>
        public int PadJoints => JointHistories.Where(m => m.JointTypeAuto != null && m.JointTypeAuto.Name.StartsWith("PAD")).Count();
        public int BrJoints => JointHistories.Where(m => m.JointTypeAuto != null && m.JointTypeAuto.Name == "BR").Count();
        public int OLetJoints => JointHistories.Where(m => m.JointTypeAuto != null && m.JointTypeAuto.Name == "OLET").Count();
        public int ThdJoints => JointHistories.Where(m => m.JointTypeAuto != null && m.JointTypeAuto.Name == "THD").Count();
        /// <summary>
        /// Counts joints of the given type for which IsRTAccept is true.
        /// </summary>
        public int SWRTAcceptJoints => JointHistories.Where(m => m.JointTypeAuto != null && m.IsRTAccept && m.JointTypeAuto.Name == "SW").Count();
        public int BWRTAcceptJoints => JointHistories.Where(m => m.JointTypeAuto != null && m.IsRTAccept && m.JointTypeAuto.Name == "BW").Count();
        /// <summary>
        /// The acceptance and PWHT counts apply no deletion or support filter, so they cover every
        /// history.
        /// </summary>
        public int RTAcceptJoints => JointHistories.Where(m => m.IsRTAccept).Count();
        public int UTAcceptJoints => JointHistories.Where(m => m.IsUTAccept).Count();
        public int PTAcceptJoints => JointHistories.Where(m => m.IsPTAccept).Count();
        public int PWHTDoneJoints => JointHistories.Where(m => m.PWHTTDone).Count();
        public int PWHTNeedJoints => JointHistories.Where(m => m.PWHTNeed).Count();
        public virtual IsoMetric IsoMetric { get; set; }
        public virtual ICollection<PackageTest> PackageTests { get; set; }
        public virtual ICollection<JointHistory> JointHistories { get; set; }
        public virtual Contractor Contractor { get; set; }

        /// <summary>
        /// Starting with empty HashSets keeps both collections non-null, so on a new package the
        /// stage properties return null and the counts return 0 instead of Where throwing on a null
        /// source.
        /// </summary>
        public TestPackage()
        {
            this.PackageTests = new HashSet<PackageTest>();
            this.JointHistories = new HashSet<JointHistory>();
        }
    }
}
