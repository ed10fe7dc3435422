/*
 * Maps a report stored in the Report table, numbered within a contractor and a report type, and
 * referenced from many other entities. ToString builds the display name from the contractor's and
 * report type's abbreviations plus a zero-padded number, and ReportName exposes that same string.
 * The constructor fills every navigation collection with an empty set so a new report can gather
 * children before it is saved. The name is only produced when both Contractor and ReportType are
 * set; otherwise it is empty.
 */
namespace CMS.Core
{
    using System;
    using System.Collections.Generic;
    using System.Data.Entity.Spatial;
    using System.ComponentModel.DataAnnotations;
    using System.ComponentModel.DataAnnotations.Schema;

    [Table("Report")]
    public class Report
    {
        /// <summary>
        /// Example: contractor abbreviation AB, type abbreviation RT and Number 42 give AB-RT-0042.
        /// The 0000 format pads to four digits but never cuts longer numbers, so 12345 stays 12345.
        /// </summary>
        public override string ToString()
        {
            // Either navigation may be null, for instance on a report not yet linked, and then an
            // empty string is returned rather than an exception.
            if (Contractor==null ||ReportType == null)
            {
                return string.Empty;
            }
            else
                return Contractor.Abbreviation + "-" + ReportType.Abbreviation + "-" + Number.ToString("0000");
        }

        /// <summary>
        /// Read afresh from ToString on each access, so it follows any change to Contractor,
        /// ReportType or Number.
        /// </summary>
        [DatabaseGenerated(DatabaseGeneratedOption.Computed)]        
        public string ReportName => this.ToString();

        public Report()
        {
            DocTransmitals = new HashSet<DocTransmital>();
            NDTPWHTReports = new HashSet<NDTPWHT>();
            NDTPWHTRequests = new HashSet<NDTPWHT>();
            Refers = new HashSet<Refer>();
            PackageTests = new HashSet<PackageTest>();
            PackageTests1 = new HashSet<PackageTest>();
            JointHistories = new HashSet<JointHistory>();
            JointHistories1 = new HashSet<JointHistory>();
            JointHistories2 = new HashSet<JointHistory>();
            Paintings = new HashSet<Painting>();
            Paintings1 = new HashSet<Painting>();
            TaskWorks = new HashSet<TaskWork>();
            TaskWorks1 = new HashSet<TaskWork>();
            Spools = new HashSet<Spool>();
            MaterialEntrances = new HashSet<MaterialEntrance>();
            MaterialOutputs = new HashSet<MaterialOutput>();
            WQTs = new HashSet<WQT>();
            WQTs1 = new HashSet<WQT>();
            WQTs2 = new HashSet<WQT>();
            WeldingRepairFitups = new HashSet<WeldingRepair>();
            WeldingRepairWelds = new HashSet<WeldingRepair>();
        }

        [Required]
        [Key]
        public int ReportID { get; set; }        
        /// <summary>
        /// A byte, matching the ReportType key, so type IDs range from 0 to 255.
        /// </summary>
        [Required]
        public byte ReportTypeID { get; set; }
        /// <summary>
        /// This is the sequence shown in the name; values below 1000 get leading zeros.
        /// </summary>
        [Required]
        public int Number { get; set; }
        [Required]
        public DateTime ReportDate { get; set; }
        [Required]
        public int ContractorID { get; set; }
        public DateTime? DataEntryDate { get; set; }
        [MaxLength(50)]
        public string Remark { get; set; }

        // for filter saving
        public string FilterKey => "{Report.ContractorID}-{Report.ReportTypeID}-{Report.Number}";

        /// <summary>
        /// Each collection here holds rows of another entity that point back to this report.
        /// </summary>
        public virtual ICollection<DocTransmital> DocTransmitals { get; set; }
        public virtual ICollection<NDTPWHT> NDTPWHTReports { get; set; }
        public virtual ICollection<NDTPWHT> NDTPWHTRequests { get; set; }
        public virtual ICollection<Refer> Refers { get; set; }
        public virtual ReportType ReportType { get; set; }
        /// <summary>
        /// Collections of the same type with numbered suffixes, such as PackageTests and
        /// PackageTests1 or the three WQT sets, are separate relations to this report and must not
        /// be merged.
        /// </summary>
        public virtual ICollection<PackageTest> PackageTests { get; set; }
        public virtual ICollection<PackageTest> PackageTests1 { get; set; }
        public virtual ICollection<JointHistory> JointHistories { get; set; }
        public virtual ICollection<JointHistory> JointHistories1 { get; set; }
        public virtual ICollection<JointHistory> JointHistories2 { get; set; }
        public virtual ICollection<Painting> Paintings { get; set; }
        public virtual ICollection<Painting> Paintings1 { get; set; }
        public virtual ICollection<TaskWork> TaskWorks { get; set; }
        public virtual ICollection<TaskWork> TaskWorks1 { get; set; }
        public virtual ICollection<Spool> Spools { get; set; }
        public virtual ICollection<MaterialEntrance> MaterialEntrances { get; set; }
        public virtual ICollection<MaterialOutput> MaterialOutputs { get; set; }
        public virtual Contractor Contractor { get; set; }
        public virtual ICollection<WQT> WQTs { get; set; }
        public virtual ICollection<WQT> WQTs1 { get; set; }
        public virtual ICollection<WQT> WQTs2 { get; set; }
        /// <summary>
        /// WeldingRepairFitups and WeldingRepairWelds are two distinct relations from welding
        /// repairs to this report.
        /// </summary>
        public virtual ICollection<WeldingRepair> WeldingRepairFitups { get; set; }
        public virtual ICollection<WeldingRepair> WeldingRepairWelds { get; set; }
    }
}
