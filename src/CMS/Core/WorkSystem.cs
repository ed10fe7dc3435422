/*
 * Represents a named work system and the subsystems under it. The constructor starts
 * WorkSubSystems empty so subsystems can be added without a null check.
 */
namespace CMS.Core
{
    public class WorkSystem
    {
        public WorkSystem()
        {
            WorkSubSystems = new System.Collections.Generic.HashSet<WorkSubSystem>();
        }

        /// <summary>
        /// SystemID is a short, the same type as the SystemID field each WorkSubSystem uses to
        /// point back here.
        /// </summary>
        [System.ComponentModel.DataAnnotations.Required]
        public short SystemID { get; set; }
        [System.ComponentModel.DataAnnotations.MaxLength(50)]
        [System.ComponentModel.DataAnnotations.Required]
        public string Name { get; set; }
        [System.ComponentModel.DataAnnotations.MaxLength(50)]
        public string Decription { get; set; }
        public System.Nullable<System.DateTime> DataEntryDate { get; set; }

        public virtual System.Collections.Generic.ICollection<WorkSubSystem> WorkSubSystems { get; set; }
    }
}
