using System;
using System.ComponentModel.DataAnnotations;

namespace CMS.Core {
    /// <summary>
    /// One bill-of-material line: an MTO item on a sheet of an isometric.
    /// </summary>
    public class BOM {
        [Key, Required]
        public int BOMID { get; set; }
        [Required]
        public int IsoMetricID { get; set; }
        [Required]
        public int MTOID { get; set; }
        public double? Sheet { get; set; }
        public DateTime? DataEntryDate { get; set; }

        public virtual IsoMetric IsoMetric { get; set; }
        public virtual MTO MTO { get; set; }
    }
}
