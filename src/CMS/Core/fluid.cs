/*
 * Describes a fluid by ID, an optional name and a required abbreviation, and gathers the
 * isometrics that carry it.
 */
using System.Collections.Generic;
using System.ComponentModel.DataAnnotations;

namespace CMS.Core
{
    public class Fluid
    {
        public Fluid()
        {
            // The set starts empty, so IsoMetrics is not null on a new object unless it is
            // reassigned.
            this.IsoMetrics = new HashSet<IsoMetric>();
        }
        [Required]
        public int FluidID { get; set; }
        [MaxLength(50)]
        public string FluidName { get; set; }
        [Required,MaxLength(50)]
        public string Abbreviation { get; set; }

        public virtual ICollection<IsoMetric> IsoMetrics { get; set; }
    }
}
