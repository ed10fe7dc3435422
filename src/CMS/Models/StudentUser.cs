/*
 * Pairs a Student with its User in one object through plain get and set properties.
 */
using System.Web;

namespace CMS.Models
{
    public class StudentUser
    {
        private Student student;

        public Student Student
        {
            get { return student; }
            set { student = value; }
        }
        private User user;

        public User User
        {
            get { return user; }
            set { user = value; }
        }
    }
}
