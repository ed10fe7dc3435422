/*
 * Links a group to a report type: the two ID fields hold the keys and the two virtual properties
 * hold the linked group and report type.
 */
using System.ComponentModel.DataAnnotations;

namespace CMS.Core
{
    public class GroupRpType
    {
        [Required]
        public int GroupRPTypeID { get; set; }
        [Required]
        public short GroupID { get; set; }
        [Required]
        public byte ReportTypeID { get; set; }

        public virtual ReportType ReportType { get; set; }
        public virtual Group Group { get; set; }
    }
}
