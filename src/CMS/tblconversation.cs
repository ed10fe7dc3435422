/*
 * Entity holding two user key ints, a conver string and one tbluser navigation for each key.
 */
using System.Web;

namespace CMS
{
    public class tblconversation
    {
        public int user1 { get; set; }
        public int user2 { get; set; }
        public string conver { get; set; }
        public virtual tbluser tbluser { get; set; }
        public virtual tbluser tbluser1 { get; set; }
    }
}
