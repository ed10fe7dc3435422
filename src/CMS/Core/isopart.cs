/*
 * Describes one part of an isometric: its number with an optional suffix of up to 10 characters,
 * its sheet, start and end joints, line surface, remark, contractor and the paintings applied to
 * it. The ID fields hold the keys, and the virtual properties hold the linked isometric, joints,
 * contractor and paintings.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel.DataAnnotations;

namespace CMS.Core
{
    public class IsoPart
    {
        public IsoPart()
        {
            // The set starts empty, so paintings can be added at once.
            this.Paintings = new HashSet<Painting>();
        }
        [Required]
        public int IsoPartID { get; set; }
        [Required]
        public int IsoMetricID { get; set; }
        [Required]
        public int PartNo { get; set; }
        [MaxLength(10)]
        public string PartSuffix { get; set; }
        public Nullable<int> Sheet { get; set; }
        /// <summary>
        /// Both joint IDs are nullable, so a part can be stored with its start or end joint left
        /// unset.
        /// </summary>
        public Nullable<int> FromJointID { get; set; }
        public Nullable<int> ToJointID { get; set; }
        public Nullable<double> LinePartSurface { get; set; }
        [MaxLength(100)]
        public string Remark { get; set; }
        public Nullable<System.DateTime> DataEntryDate { get; set; }
        [Required]
        public int ContractorID { get; set; }

        public virtual IsoMetric IsoMetric { get; set; }
        public virtual ICollection<Painting> Paintings { get; set; }
        public virtual JointHistory FromJoint { get; set; }
        public virtual JointHistory ToJoint { get; set; }
        public virtual Contractor Contractor { get; set; }
    }
}
