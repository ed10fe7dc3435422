/*
 * Holds one contractor record: a required name and abbreviation, an optional manager and entry
 * date, and collections of the documents, contracts, spools, welders, reports and other records
 * linked to that contractor. The constructor gives every collection an empty set, and ToString
 * yields the name for display.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel.DataAnnotations;

namespace CMS.Core {
    public class Contractor {
        /// <summary>
        /// Starting each navigation collection as an empty HashSet lets a new contractor take
        /// related records before it is saved, and code reading these collections on a fresh
        /// instance never meets null.
        /// </summary>
        public Contractor() {
            this.BaseDocuments = new HashSet<BaseDocument>();
            this.Contracts = new HashSet<Contract>();
            this.IsoParts = new HashSet<IsoPart>();
            this.JointHistories = new HashSet<JointHistory>();
            this.MaterialEntrances = new HashSet<MaterialEntrance>();
            this.MaterialOutputs = new HashSet<MaterialOutput>();
            this.Refers = new HashSet<Refer>();
            this.Reports = new HashSet<Report>();
            this.Spools = new HashSet<Spool>();
            this.TestPackages = new HashSet<TestPackage>();
            this.UserAccesses = new HashSet<UserAccess>();
            this.Welders = new HashSet<Welder>();
        }

        [Required]
        public int ContractorID { get; set; }

        [Required, MaxLength(50)]
        public string Name { get; set; }

        /// <summary>
        /// Validation rejects abbreviations over ten characters, while the name above allows up to
        /// fifty.
        /// </summary>
        [Required, MaxLength(10)]
        public string Abbreviation { get; set; }

        [MaxLength(50)]
        public string Manager { get; set; }

        public DateTime? DataEntryDate { get; set; }

        public virtual ICollection<BaseDocument> BaseDocuments { get; set; }
        public virtual ICollection<Contract> Contracts { get; set; }
        public virtual ICollection<IsoPart> IsoParts { get; set; }
        public virtual ICollection<JointHistory> JointHistories { get; set; }
        public virtual ICollection<MaterialEntrance> MaterialEntrances { get; set; }
        public virtual ICollection<MaterialOutput> MaterialOutputs { get; set; }
        public virtual ICollection<Refer> Refers { get; set; }
        public virtual ICollection<Report> Reports { get; set; }
        public virtual ICollection<Spool> Spools { get; set; }
        public virtual ICollection<TestPackage> TestPackages { get; set; }
        public virtual ICollection<UserAccess> UserAccesses { get; set; }
        public virtual ICollection<Welder> Welders { get; set; }
        public override string ToString() {
            return Name;
        }
    }
}
