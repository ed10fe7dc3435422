/*
 * Describes a spool of an isometric by a name of up to 20 characters, an optional location and
 * remark, an optional release report and release result, an entry date and its contractor.
 */
using System;
using System.ComponentModel.DataAnnotations;

namespace CMS.Core
{
    public class Spool
    {
        [Required]
        public int SpoolID { get; set; }
        [Required]
        public int IsoMetricID { get; set; }
        [Required,MaxLength(20)]
        public string SpoolName { get; set; }
        [MaxLength(20)]
        public string Location { get; set; }
        [MaxLength(100)]
        public string Remark { get; set; }
        /// <summary>
        /// The release report and release result are both nullable, so a spool can be stored before
        /// either is set.
        /// </summary>
        public Nullable<int> ReleaseReportID { get; set; }
        public Nullable<byte> ReleaseResultID { get; set; }
        public Nullable<System.DateTime> DataEntryDate { get; set; }
        [Required]
        public int ContractorID { get; set; }

        public virtual IsoMetric IsoMetric { get; set; }
        public virtual Report Report { get; set; }
        public virtual Result Result { get; set; }
        public virtual Contractor Contractor { get; set; }
    }
}
