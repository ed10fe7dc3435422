/*
 * Describes an insulation by ID, a required name and a required abbreviation, and gathers the
 * isometrics that use it.
 */
using System.Collections.Generic;
using System.ComponentModel.DataAnnotations;

namespace CMS.Core
{
    public class Insulation
    {
        public Insulation()
        {
            // The set starts empty, so isometrics can be added to a new object without a null
            // check.
            this.IsoMetrics = new HashSet<IsoMetric>();
        }
        [Required]
        public byte InsulationID { get; set; }
        [Required,MaxLength(50)]
        public string Name { get; set; }
        [Required,MaxLength(50)]
        public string Abbreviation { get; set; }

        public virtual ICollection<IsoMetric> IsoMetrics { get; set; }
    }
}
