/*
 * Conference entity with optional dates, place, links, a nullable authenticated flag, and
 * collections of related organizing bodies, submissions, attendings and sessions.
 */
using System;
using System.Collections.Generic;
using System.Web;

namespace CMS
{
    public class tblConference
    {
        /// <summary>
        /// Starting each collection as an empty HashSet lets a new conference be enumerated or
        /// added to without null checks.
        /// </summary>
        public tblConference()
        {
            this.organizingBodies = new HashSet<organizingBody>();
            this.submissions = new HashSet<submission>();
            this.attendings = new HashSet<attending>();
            this.tblsessions = new HashSet<tblsession>();
        }
            public int id { get; set; }
        public string name { get; set; }
        public Nullable<System.DateTime> Sdate { get; set; }
        public Nullable<System.DateTime> Edate { get; set; }
        public string country { get; set; }
        public string city { get; set; }
        public string venue { get; set; }
        public string submission_link { get; set; }
        public string agenda { get; set; }
        /// <summary>
        /// Nullable, so a conference can have no value here; the unauthenticated-events model
        /// matches only false.
        /// </summary>
        public Nullable<bool> authenticated { get; set; }
        public string discipline { get; set; }
        public string website { get; set; }
    
        public virtual ICollection<organizingBody> organizingBodies { get; set; }
        public virtual ICollection<submission> submissions { get; set; }
        public virtual ICollection<attending> attendings { get; set; }
        public virtual ICollection<tblsession> tblsessions { get; set; }
    }
}
