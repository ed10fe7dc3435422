/*
 * Pairs a Student with one Mark. UpdateMarks reads the student's Id and writes the obtained score
 * through this pairing.
 */
using System.Web;

namespace CMS.Models
{
    public class StudentMarks
    {
        public StudentMarks()
        {
            
        }

        Student student;
        public Student Student
        {
            get { return student; }
            set { student = value; }
        }

        Mark marks;
        public Mark Marks
        {
            get { return marks; }
            set { marks = value; }
        }
    }
}
