/*
 * Represents one subsystem under a work system, identified by a short name code and a number, and
 * holds the isometrics and equipment linked to it. The constructor starts both collections empty
 * so items can be added at once, while SystemID and WorkSystem point to the parent.
 */
namespace CMS.Core
{
    public class WorkSubSystem
    {
        public WorkSubSystem()
        {
            IsoMetrics = new System.Collections.Generic.HashSet<IsoMetric>();
            Equipments = new System.Collections.Generic.HashSet<Equipment>();
        }

        [System.ComponentModel.DataAnnotations.Required]
        public int SubSystemID { get; set; }
        [System.ComponentModel.DataAnnotations.Required]
        public short SystemID { get; set; }
        /// <summary>
        /// Together, Required and MaxLength(4) demand at least one non-space character and no more
        /// than four characters in all.
        /// </summary>
        [System.ComponentModel.DataAnnotations.MaxLength(4)]
        [System.ComponentModel.DataAnnotations.Required]
        public string Name { get; set; }
        [System.ComponentModel.DataAnnotations.Required]
        public short Number { get; set; }
        [System.ComponentModel.DataAnnotations.MaxLength(100)]
        public string Description { get; set; }
        public System.Nullable<System.DateTime> DataEntryDate { get; set; }

        public virtual System.Collections.Generic.ICollection<IsoMetric> IsoMetrics { get; set; }
        public virtual WorkSystem WorkSystem { get; set; }

        public virtual System.Collections.Generic.ICollection<Equipment> Equipments { get; set; }
    }

}
