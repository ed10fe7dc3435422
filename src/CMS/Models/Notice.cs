/*
 * Entity describing a file posted as a notice by a teacher for a subject and class, with its path,
 * name and type.
 */
using System.Data.Entity;
using System.Web;

namespace cms.Models
{
    public class Notice
    {
        public int Id { get; set; }
        public string TeacherName { get; set; }
        public string subject { get; set; }
        public string claass { get; set; }
        public string filePath { get; set; }
        public string fileName { get; set; }
        public string fieType { get; set; }
    }
}
