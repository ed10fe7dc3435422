/*
 * Entity linking a student id to a subject, class and teacher name, used as the enrolment table.
 */
using System.Data.Entity;
using System.ComponentModel.DataAnnotations;

namespace cms.Models
{
    public class AddSubjectToStudent
    {
        public int Id { get; set; }
        public string StudentId { get; set; }
        public string subject { get; set; }
        public string claass { get; set; }
        public string TeacherName { get; set; }
    }
}
