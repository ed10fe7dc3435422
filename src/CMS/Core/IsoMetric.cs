namespace CMS.Core
{
    using System;
    using System.Collections.Generic;
    using System.ComponentModel.DataAnnotations;
    using System.ComponentModel.DataAnnotations.Schema;
    using System.Linq;

    [Table("IsoMetric")]
    public class IsoMetric
    {

        /// <summary>
        /// The counts enumerate JointHistories on every read, so use them only while the collection
        /// is loaded or can lazy-load. Joints without a JointTypeAuto are left out of all type
        /// counts.
        /// </summary>
        public int SWJoints { get { return JointHistories.Where(m => m.JointTypeAuto != null && m.JointTypeAuto.Name == "SW").Count(); } }
        public int BWJoints { get { return JointHistories.Where(m => m.JointTypeAuto != null && m.JointTypeAuto.Name == "BW").Count(); } }
        public int FWJoints { get { return JointHistories.Where(m => m.JointTypeAuto != null && m.JointTypeAuto.Name == "FW").Count(); } }
        /// <summary>
        /// Counts every type whose name begins with PAD, unlike the other counts, which require an
        /// exact name.
        /// </summary>
        public int PadJoints { get { return JointHistories.Where(m => m.JointTypeAuto != null && m.JointTypeAuto.Name.StartsWith("PAD")).Count(); } }
        public int BrJoints { get { return JointHistories.Where(m => m.JointTypeAuto != null && m.JointTypeAuto.Name == "BR").Count(); } }
        public int OLetJoints { get { return JointHistories.Where(m => m.JointTypeAuto != null && m.JointTypeAuto.Name == "OLET").Count(); } }
        public int ThdJoints { get { return JointHistories.Where(m => m.JointTypeAuto != null && m.JointTypeAuto.Name == "THD").Count(); } }
        /// <summary>
        /// The count is multiplied by a percentage and truncated toward zero. Example: 7 SW joints
        /// at RTSW 20 gives 1.4, reported as 1. A null percentage yields 0.
        /// </summary>
        public int RTNeedSWJoints { get { return (int)(JointHistories.Where(m => m.JointTypeAuto != null && m.JointTypeAuto.Name == "SW").Count() * RTSW.GetValueOrDefault() * 0.01); } }
        public int RTNeedBWJoints { get { return (int)(JointHistories.Where(m => m.JointTypeAuto != null && m.JointTypeAuto.Name == "BW").Count() * RTBW.GetValueOrDefault() * 0.01); } }
        /// <summary>
        /// Counts joints whose type is flagged for PT, whatever the type name, scaled by the PT
        /// percentage.
        /// </summary>
        public int PTNeedJoints { get { return (int)(JointHistories.Where(m => m.JointTypeAuto != null && m.JointTypeAuto.PT == true).Count() * PT.GetValueOrDefault() * 0.01); } }
        public int SWRTAcceptJoints { get { return JointHistories.Where(m => m.JointTypeAuto != null && m.IsRTAccept == true && m.JointTypeAuto.Name == "SW").Count(); } }
        public int BWRTAcceptJoints { get { return JointHistories.Where(m => m.JointTypeAuto != null && m.IsRTAccept == true && m.JointTypeAuto.Name == "BW").Count(); } }
        /// <summary>
        /// Unlike SWRTAcceptJoints and BWRTAcceptJoints, this counts accepted joints of any type,
        /// including those without a JointTypeAuto.
        /// </summary>
        public int RTAcceptJoints { get { return JointHistories.Where(m => m.IsRTAccept == true ).Count(); } }
        public int PTAcceptJoints { get { return JointHistories.Where(m => m.IsPTAccept == true).Count(); } }
        public int PWHTDoneJoints { get { return JointHistories.Where(m => m.PWHTTDone == true).Count(); } }
        public int PWHTNeedJoints { get { return JointHistories.Where(m => m.PWHTNeed == true).Count(); } }
        /// <summary>
        /// Shows a placeholder text while IsoNo is still null.
        /// </summary>
        public override string ToString()
        {
            return this.IsoNo ?? "EnterNew";
        }

        public IsoMetric()
        {
            this.TestPackages = new HashSet<TestPackage>();
            JointHistories = new HashSet<JointHistory>();
            IsoParts = new HashSet<IsoPart>();
            TaskWorks = new HashSet<TaskWork>();
            Spools = new HashSet<Spool>();
            BOMs = new HashSet<BOM>();

        }

        [Key]
        [Required]
        public int IsoMetricID { get; set; }

        [Required]
        [MaxLength(50)]
        public string IsoNo { get; set; }

        [MaxLength(50)]
        public string Rev { get; set; }

        public double? Size { get; set; }

        [Required]
        public int FluidID { get; set; }

        public int? UnitNumber { get; set; }

        public int? LineNumber { get; set; }

        [Required]
        public int ClassID { get; set; }

        [Required]
        public byte InsID { get; set; }

        public int? SheetNumber { get; set; }

        [Required]
        public int DocID { get; set; }

        public DateTime? DeletedDate { get; set; }

        public bool? Ug { get; set; }

        public bool? PWHT { get; set; }

        /// <summary>
        /// Percentages of BW and SW joints that need radiographic testing, used by the RTNeed
        /// counts.
        /// </summary>
        public byte? RTBW { get; set; }

        public byte? RTSW { get; set; }

        public byte? PT { get; set; }

        public byte? MT { get; set; }

        public double? Surface { get; set; }

        public byte? PaintLayer { get; set; }

        [MaxLength(100)]
        public string Remark { get; set; }

        [Required]
        public int SubSystemID { get; set; }

        [Required]
        public byte EquipmentGroupID { get; set; }
        [MaxLength(20)]
        public string UnitName { get; set; }

        public DateTime? DataEntryDate { get; set; }

        public virtual ClassMat ClassMat { get; set; }

        public virtual Document Document { get; set; }

        public virtual ICollection<TestPackage> TestPackages { get; set; }

        public virtual ICollection<JointHistory> JointHistories { get; set; }

        public virtual Fluid Fluid { get; set; }

        public virtual Insulation Insulation { get; set; }
        public virtual ICollection<IsoPart> IsoParts { get; set; }

        public virtual WorkSubSystem WorkSubSystem { get; set; }
        public virtual ICollection<TaskWork> TaskWorks { get; set; }

        public virtual ICollection<Spool> Spools { get; set; }

        public virtual ICollection<BOM> BOMs { get; set; }

    }
}
