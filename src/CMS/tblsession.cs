/*
 * Entity for one slot of a conference: an Sday int, Stime and Etime TimeSpans, a title and a
 * venue, tied to its tblConference.
 */
using System;
using System.Web;

namespace CMS
{
    public class tblsession
    {
        public int id { get; set; }
        public int conference { get; set; }
        public int Sday { get; set; }
        public TimeSpan Stime { get; set; }
        public TimeSpan Etime { get; set; }
        public string title { get; set; }
        public string venue { get; set; }
    
        public virtual tblConference tblConference { get; set; }
    }
}
