/*
 * Pairs a Teacher with a Course; GetAllTeacherCourse builds one for each enrollment of a student.
 */
using System.Web;

namespace CMS.Models
{
    public class TeacherCourse
    {
        private Teacher teacher;

        public Teacher Teacher
        {
            get { return teacher; }
            set { teacher = value; }
        }
        private Course course;

        public Course Course
        {
            get { return course; }
            set { course = value; }
        }
    }
}
