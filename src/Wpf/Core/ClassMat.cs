/*
 * Entity for a piping class, linked to the isometrics, MTO items and WQTs that use it. Lists show
 * its material.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel.DataAnnotations;

namespace CMS.Core {
    /// <summary>
    /// A piping class and its material (e.g. "C.S", "LTCS", "A.S", "S.S").
    /// </summary>
    public class ClassMat {
        public ClassMat() {
            // All three collections start empty, so related rows can be added to a new class
            // without null checks.
            IsoMetrics = new HashSet<IsoMetric>();
            MTOes = new HashSet<MTO>();
            WQTs = new HashSet<WQT>();
        }

        [Key, Required]
        public int ClassID { get; set; }
        [MaxLength(50)]
        public string Material { get; set; }
        public DateTime? DataEntryDate { get; set; }

        public virtual ICollection<IsoMetric> IsoMetrics { get; set; }
        public virtual ICollection<MTO> MTOes { get; set; }
        public virtual ICollection<WQT> WQTs { get; set; }

        public override string ToString() {
            // Null when Material is unset.
            return Material;
        }
    }
}
