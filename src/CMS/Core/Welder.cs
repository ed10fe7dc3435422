namespace CMS.Core
{
    using System;
    using System.Collections.Generic;
    using System.ComponentModel.DataAnnotations;
    using System.ComponentModel.DataAnnotations.Schema;

    [Table("Welder")]
    public class Welder
    {
        /// <summary>
        /// A welder qualifies only when the joint's size and the first thickness of ItemCode2 fall
        /// inside both inclusive ranges and Active is true. A null bound makes its comparison
        /// false, so a welder missing any limit never qualifies.
        /// </summary>
        public bool HasPermission(JointHistory joint)
        {
            // For a reversed connection the second size of the item is checked instead of the
            // first; thickness always uses Thk1.
            var size = joint.ReverseConnection ? joint.ItemCode2.Size2 : joint.ItemCode2.Size1;
            // ItemCode2 must be loaded; a null ItemCode2 throws here.
            return (MaxSize >= size && MinSize <= size && MaxThk >= joint.ItemCode2.Thk1 && MinThk <= joint.ItemCode2.Thk1 && Active == true);
        }
        public Welder()
        {
            JointHistories = new HashSet<JointHistory>();
            JointHistories1 = new HashSet<JointHistory>();
            JointHistories2 = new HashSet<JointHistory>();
            JointHistories3 = new HashSet<JointHistory>();
            JointHistories4 = new HashSet<JointHistory>();
            JointHistories5 = new HashSet<JointHistory>();
            WQTs = new HashSet<WQT>();
            WeldingRepairs = new HashSet<WeldingRepair>();
            WeldingRepairs1 = new HashSet<WeldingRepair>();
            WeldingRepairs2 = new HashSet<WeldingRepair>();
            WeldingRepairs3 = new HashSet<WeldingRepair>();
            WeldingRepairs4 = new HashSet<WeldingRepair>();
            WeldingRepairs5 = new HashSet<WeldingRepair>();
        }

        [Key]
        [Required]
        public int WelderID { get; set; }

        [MaxLength(10)]
        public string WelderCode { get; set; }

        [Required]
        [MaxLength(50)]
        public string Name { get; set; }

        [Required]
        [MaxLength(50)]
        public string Stamp { get; set; }

        public byte? PNo { get; set; }

        public byte? FNo { get; set; }

        public double? MinSize { get; set; }

        public double? MaxSize { get; set; }

        public double? MinThk { get; set; }

        public double? MaxThk { get; set; }

        [MaxLength(80)]
        public string MAT { get; set; }

        [MaxLength(100)]
        public string Remark { get; set; }

        public DateTime? DataEntryDate { get; set; }

        public DateTime? ExpireDate { get; set; }

        public DateTime? StartDate { get; set; }

        public bool? GTAW { get; set; }

        public bool? SMAW { get; set; }

        public bool? TackWelder { get; set; }

        public bool? Active { get; set; }

        public bool? Fitter { get; set; }

        [Required]
        public int ContractorID { get; set; }

        /// <summary>
        /// The numbered JointHistories and WeldingRepairs collections are separate relationships to
        /// different welder columns, so they are not interchangeable.
        /// </summary>
        public virtual ICollection<JointHistory> JointHistories { get; set; }


        public virtual ICollection<JointHistory> JointHistories1 { get; set; }

        public virtual ICollection<JointHistory> JointHistories2 { get; set; }

        public virtual ICollection<JointHistory> JointHistories3 { get; set; }

        public virtual ICollection<JointHistory> JointHistories4 { get; set; }

        public virtual ICollection<JointHistory> JointHistories5 { get; set; }

        public virtual Contractor Contractor { get; set; }

        public virtual ICollection<WQT> WQTs { get; set; }

        public virtual ICollection<WeldingRepair> WeldingRepairs { get; set; }

        public virtual ICollection<WeldingRepair> WeldingRepairs1 { get; set; }

        public virtual ICollection<WeldingRepair> WeldingRepairs2 { get; set; }

        public virtual ICollection<WeldingRepair> WeldingRepairs3 { get; set; }

        public virtual ICollection<WeldingRepair> WeldingRepairs4 { get; set; }

        public virtual ICollection<WeldingRepair> WeldingRepairs5 { get; set; }

    }
}
