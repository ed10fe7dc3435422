/*
 * User entity holding profile fields, a password string and navigation collections for organizing
 * bodies, achievements, attendings, submission links and conversations.
 */
using System.Collections.Generic;
using System.Web;

namespace CMS
{
    public class tbluser
    {
        /// <summary>
        /// Every collection starts as an empty HashSet so that a new user can be enumerated or
        /// added to without null checks.
        /// </summary>
        public tbluser()
        {
            this.organizingBodies = new HashSet<organizingBody>();
            this.achievements = new HashSet<achievement>();
            this.attendings = new HashSet<attending>();
            this.susers = new HashSet<suser>();
            // There are two conversation collections because tblconversation refers to tbluser
            // twice, and each collection covers one of those two references.
            this.tblconversations = new HashSet<tblconversation>();
            this.tblconversations1 = new HashSet<tblconversation>();
        }
            public int id { get; set; }
        public string email { get; set; }
        public string research_area { get; set; }
        public string country { get; set; }
        public string city { get; set; }
        public string biography { get; set; }
        public string workplace { get; set; }
        public string name { get; set; }
        public string password { get; set; }
    
        public virtual ICollection<organizingBody> organizingBodies { get; set; }
        public virtual ICollection<achievement> achievements { get; set; }
        public virtual ICollection<attending> attendings { get; set; }
        public virtual ICollection<suser> susers { get; set; }
        public virtual ICollection<tblconversation> tblconversations { get; set; }
        public virtual ICollection<tblconversation> tblconversations1 { get; set; }
    }
}
