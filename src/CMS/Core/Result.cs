/*
 * Describes a result record keyed by a one-byte ResultID, with a required name, abbreviation and
 * three flags, and holds the sets of the many record types that point at it. Equality depends on
 * the key alone, and the constructor starts every collection as an empty set so callers can add to
 * them at once.
 */
using System.Collections.Generic;

namespace CMS.Core {
    public class Result {

        /// <summary>
        /// Treats two results as equal when their ResultID values match, whatever their names or
        /// flags: two instances that both have ResultID 3 compare equal even if their names differ.
        /// A null argument, or an object that is not a Result, gives false.
        /// </summary>
        public override bool Equals(object obj) {

            Result item = obj as Result;

            if (item == null) return false; else return item.ResultID == ResultID;

        }

        public override string ToString() { return Name; }

        public Result() {

            NDTPWHTs = new HashSet<NDTPWHT>();

            Documents = new HashSet<Document>();

            Documents1 = new HashSet<Document>();

            Documents2 = new HashSet<Document>();

            Documents3 = new HashSet<Document>();

            PackageTests = new HashSet<PackageTest>();

            JointHistories = new HashSet<JointHistory>();

            JointHistories1 = new HashSet<JointHistory>();

            Paintings = new HashSet<Painting>();

            TaskWorks = new HashSet<TaskWork>();

            Spools = new HashSet<Spool>();

            WQTs = new HashSet<WQT>();

            WeldingRepairs = new HashSet<WeldingRepair>();

            WeldingRepairs1 = new HashSet<WeldingRepair>();

        }

        /// <summary>
        /// As a byte, the key ranges from 0 to 255, and WeldingRepair stores its result references
        /// as Nullable&lt;byte&gt; to match.
        /// </summary>
        [System.ComponentModel.DataAnnotations.Key]
        [System.ComponentModel.DataAnnotations.Required]
        public byte ResultID { get; set; }

        [System.ComponentModel.DataAnnotations.MaxLength(50)]
        [System.ComponentModel.DataAnnotations.Required]
        public string Name { get; set; }

        [System.ComponentModel.DataAnnotations.Required]
        public bool NDT { get; set; }

        [System.ComponentModel.DataAnnotations.Required]
        public bool Welding { get; set; }

        [System.ComponentModel.DataAnnotations.MaxLength(50)]
        [System.ComponentModel.DataAnnotations.Required]
        public string Abbreviation { get; set; }

        [System.ComponentModel.DataAnnotations.Required]
        public bool PackageTest { get; set; }

        public virtual ICollection<NDTPWHT> NDTPWHTs { get; set; }
        public virtual ICollection<Document> Documents { get; set; }
        /// <summary>
        /// A set with a number suffix holds the same type as the unnumbered set before it but is
        /// kept separate from it; WeldingRepair, for example, refers to Result twice, through
        /// FitupResult and WeldResult.
        /// </summary>
        public virtual ICollection<Document> Documents1 { get; set; }
        public virtual ICollection<Document> Documents2 { get; set; }
        public virtual ICollection<Document> Documents3 { get; set; }
        public virtual ICollection<PackageTest> PackageTests { get; set; }
        public virtual ICollection<JointHistory> JointHistories { get; set; }
        public virtual ICollection<JointHistory> JointHistories1 { get; set; }
        public virtual ICollection<Painting> Paintings { get; set; }
        public virtual ICollection<TaskWork> TaskWorks { get; set; }
        public virtual ICollection<Spool> Spools { get; set; }
        public virtual ICollection<WQT> WQTs { get; set; }
        public virtual ICollection<WeldingRepair> WeldingRepairs { get; set; }
        public virtual ICollection<WeldingRepair> WeldingRepairs1 { get; set; }
    }
}
