/*
 * Holds one student's obtained score in one sessional, linked to both by id. The score is
 * nullable, so a row can have no value.
 */
namespace CMS.Models
{
    using System;
    
    public partial class Mark
    {
        public int Id { get; set; }
        public int SessionalId { get; set; }
        public Nullable<double> ObtainedMarks { get; set; }
        public int StudentId { get; set; }
    
        public virtual Sessional Sessional { get; set; }
        public virtual Student Student { get; set; }
    }
}
