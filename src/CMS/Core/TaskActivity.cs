/*
 * Holds one named task activity, its department and the task works under it. The DataAnnotations
 * attributes set its validation limits, and the constructor starts TaskWorks empty so items can be
 * added at once.
 */
namespace CMS.Core
{
    public class TaskActivity
    {
        public TaskActivity()
        {
            // TaskWork does not override Equals, so this HashSet compares items by reference: two
            // separate objects with the same TaskID both stay.
            TaskWorks = new System.Collections.Generic.HashSet<TaskWork>();
        }

        /// <summary>
        /// Required adds nothing on a value type such as int, since it is never null; 0 still
        /// passes validation.
        /// </summary>
        [System.ComponentModel.DataAnnotations.Required]
        public int TaskActivityID { get; set; }
        [System.ComponentModel.DataAnnotations.MaxLength(50)]
        [System.ComponentModel.DataAnnotations.Required]
        public string Name { get; set; }
        [System.ComponentModel.DataAnnotations.MaxLength(100)]
        public string Description { get; set; }
        public System.Nullable<System.DateTime> DataEntryDate { get; set; }
        [System.ComponentModel.DataAnnotations.Required]
        public byte DepartmentID { get; set; }

        public virtual Department Department { get; set; }
        public virtual System.Collections.Generic.ICollection<TaskWork> TaskWorks { get; set; }
    }
}
