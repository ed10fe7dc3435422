/*
 * Describes one graded assessment for a course and teacher, with optional weightage and total
 * marks, and owns the Mark rows recorded against it.
 */
namespace CMS.Models
{
    using System;
    using System.Collections.Generic;
    
    public partial class Sessional
    {
        /// <summary>
        /// Marks starts as an empty set, so rows can be added without a null check.
        /// </summary>
        public Sessional()
        {
            this.Marks = new HashSet<Mark>();
        }
        public int Id { get; set; }
        public string Title { get; set; }
        public Nullable<int> Weightage { get; set; }
        public Nullable<int> TotalMarks { get; set; }
        public int CourseId { get; set; }
        public int TeacherId { get; set; }
    
        public virtual Course Course { get; set; }
        public virtual ICollection<Mark> Marks { get; set; }
        public virtual Teacher Teacher { get; set; }
    }
}
