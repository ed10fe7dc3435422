/*
 * Flat row holding a name, an ouser int, a conference id and a nullable auth flag.
 */
using System;
using System.Web;

namespace CMS
{
    public class vw_myOrganizingEvent
    {
        public string name { get; set; }
        public int ouser { get; set; }
        public Nullable<bool> auth { get; set; }
        public int conference { get; set; }
    }
}
