/*
 * Maps a tagged piece of equipment that belongs to one work subsystem through SubSystemID and
 * collects the task works done on it.
 */
namespace CMS.Core
{
    using System;
    using System.Collections.Generic;
    using System.Data.Entity.Spatial;
    using System.ComponentModel.DataAnnotations;
    using System.ComponentModel.DataAnnotations.Schema;

    public class Equipment
    {
        public Equipment()
        {
            // Starting TaskWorks empty lets callers add task works to a new item without a null
            // check.
            TaskWorks = new HashSet<TaskWork>();
        }

        [Required]
        public int EquipmentID { get; set; }
        /// <summary>
        /// The tag is mandatory and at most 20 characters long.
        /// </summary>
        [MaxLength(20)]
        [Required]
        public string EquipmentTag { get; set; }
        /// <summary>
        /// Nullable&lt;DateTime&gt; is the same type as DateTime?, so the entry date may be absent.
        /// </summary>
        public Nullable<DateTime> DataEntryDate { get; set; }
        [Required]
        public int SubSystemID { get; set; }
        [MaxLength(100)]
        public string Description { get; set; }

        public virtual WorkSubSystem WorkSubSystem { get; set; }
        public virtual ICollection<TaskWork> TaskWorks { get; set; }
    }
}
