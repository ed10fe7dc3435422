/*
 * Pairs one Sessional with one Mark in a plain holder. Both references start null because the
 * empty constructor sets nothing.
 */
using System.Web;

namespace CMS.Models
{
    public class SessionalMarks
    {
        public SessionalMarks()
        {
            
        }

        Sessional sessionals;
        public Sessional Sessionals
        {
            get { return sessionals; }
            set { sessionals = value; }
        }

        Mark marks;
        public Mark Marks
        {
            get { return marks; }
            set { marks = value; }
        }
    }
}
