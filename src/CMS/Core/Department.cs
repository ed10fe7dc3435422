/*
 * Describes a department, keyed by a byte ID, with its name and the base documents, task
 * activities and task works linked to it; ToString shows the name.
 */
using System.Collections.Generic;
using System.ComponentModel.DataAnnotations;

namespace CMS.Core {
    public class Department {
        /// <summary>
        /// All three collections start empty so related items can be added without a null check.
        /// </summary>
        public Department() {
            this.BaseDocuments = new HashSet<BaseDocument>();
            this.TaskActivities = new HashSet<TaskActivity>();
            this.TaskWorks = new HashSet<TaskWork>();
        }

        [Required]
        public byte DepartmentID { get; set; }

        [Required, MaxLength(50)]
        public string Name { get; set; }

        public virtual ICollection<BaseDocument> BaseDocuments { get; set; }
        public virtual ICollection<TaskActivity> TaskActivities { get; set; }
        public virtual ICollection<TaskWork> TaskWorks { get; set; }
        public override string ToString() {
            return Name;
        }
    }
}
