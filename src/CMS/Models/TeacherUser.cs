/*
 * Holds a Teacher and a User side by side as plain settable properties so both travel in one
 * object; it does no checking or linking between them.
 */
namespace CMS.Models
{
    public class TeacherUser
    {
        private Teacher teacher;
        public Teacher Teacher
        {
            get
            {
                return teacher;
            }
            set
            {
                teacher = value;
            }
        }

        private User user;
        public User User
        {
            get
            {
                return user;
            }
            set
            {
                user = value;
            }
        }
    }
}
