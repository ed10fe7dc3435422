/*
 * Entity holding one attendance mark for a student id, subject, class and date.
 */
using System.Data.Entity;
using System.ComponentModel.DataAnnotations;
using System.Web;

namespace cms.Models
{
    public class Attendance
    {
        public int Id { get; set; }

        public string ids { get; set; }

        public string subject { get; set; }

        public string claass { get; set; }

        /// <summary>
        /// The date is text, so grouping and comparison in the controllers match strings exactly.
        /// </summary>
        public string datee { get; set; }

        public string attendancee { get; set; }
    }
}
