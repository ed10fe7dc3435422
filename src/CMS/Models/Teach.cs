/*
 * Row linking a teacher to a course, by ids and navigation properties.
 */
namespace CMS.Models
{
    public class Teach
    {
        public int Id { get; set; }

        public int TeacherId { get; set; }

        public int CourseId { get; set; }

        public virtual Course Course { get; set; }

        public virtual Teacher Teacher { get; set; }
    }
}
