/*
 * Lists the events a user organizes, keeping only rows whose auth is true.
 */
using System.Collections.Generic;
using System.Linq;
using System.Web;

namespace CMS.Models
{
    public class organizingEventsModel
    {
        public List<vw_myOrganizingEvent> organizingevents;  
        public organizingEventsModel(int user)
        {
            db_CMSEntities context=new db_CMSEntities();
            // Events whose auth is false are left out, so a user's not yet authenticated
            // conferences do not appear.
            organizingevents = context.vw_myOrganizingEvent.Where(x => x.ouser == user && x.auth==true).ToList<vw_myOrganizingEvent>();
            kuch_nai();
        }
        public void kuch_nai()
        {
        }
    }
}
