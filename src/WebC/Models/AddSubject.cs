/*
 * One row tying a student, a course and a teacher together by their ids, each with a virtual
 * navigation property.
 */
namespace CMS.Models
{
    public partial class AddSubject
    {
        public int Id { get; set; }
        public int StudentId { get; set; }
        public int CourseId { get; set; }
        public int TeacherId { get; set; }

        public virtual Course Course { get; set; }
        public virtual Student Student { get; set; }
        public virtual Teacher Teacher { get; set; }
    }
}
