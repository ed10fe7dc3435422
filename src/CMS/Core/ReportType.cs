/*
 * Maps a report type: a named category whose abbreviation appears in each report's name. It links
 * to groups through GroupRpTypes and lists its reports.
 */
namespace CMS.Core
{
    using System.Collections.Generic;
    using System.Data.Entity.Spatial;
    using System.ComponentModel.DataAnnotations;
    public class ReportType
    {
        /// <summary>
        /// Returns Abbreviation, which is null on a new instance until it is set, because the
        /// constructor leaves it unassigned.
        /// </summary>
        public override string ToString()
        {
            return Abbreviation;
        }

        public ReportType()
        {
            GroupRpTypes = new HashSet<GroupRpType>();
            Reports = new HashSet<Report>();
        }

        /// <summary>
        /// The key is a byte, so report types are limited to IDs 0 through 255.
        /// </summary>
        [Required]
        public byte ReportTypeID { get; set; }
        [MaxLength(50)]
        [Required]
        public string Name { get; set; }
        [MaxLength(50)]
        [Required]
        public string Abbreviation { get; set; }

        public virtual ICollection<GroupRpType> GroupRpTypes { get; set; }
        public virtual ICollection<Report> Reports { get; set; }
    }
}
