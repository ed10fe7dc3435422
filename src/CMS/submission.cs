/*
 * Submission entity; the tutorial and workshop models query it by conference and by subtype 1 and
 * 2 respectively.
 */
using System.Web;

namespace CMS
{
    public class submission
    {
        public int id { get; set; }
        public string title { get; set; }
        public string discription { get; set; }
        public int conference { get; set; }
        public int subtype { get; set; }
    
        public virtual tblConference tblConference { get; set; }
        public virtual suser suser { get; set; }
    }
}
