/*
 * A file's title and stored name for one course and one teacher, with navigation properties to
 * both.
 */
namespace CMS.Models
{
    public partial class File
    {
        public int Id { get; set; }
        public string Title { get; set; }
        public string Name { get; set; }
        public int CourseId { get; set; }
        public int TeacherId { get; set; }

        public virtual Course Course { get; set; }
        public virtual Teacher Teacher { get; set; }
    }
}
