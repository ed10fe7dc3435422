/*
 * Same row shape as vw_myOrganizingEvent but without the auth flag.
 */
using System.Web;

namespace CMS
{
    public class vw_myOrganizingEvents
    {
        public string name { get; set; }
        public int ouser { get; set; }
        public int conference { get; set; }
    }
}
