/*
 * Lists the events of a user from vw_myevents. The list stays null until getEvents is called.
 */
using System.Collections.Generic;
using System.Linq;
using System.Web;

namespace CMS.Models
{
    public class myEventsModel
    {
        public int conference_id;
        public List<vw_myevents> listconferences;
        private db_CMSEntities context=new db_CMSEntities();
        public myEventsModel()
        {

        }
        public void getEvents(int user)
        {
            // Each call replaces the list; a user with no rows gets an empty list.
            listconferences = context.vw_myevents.Where(x => x.userid == user).ToList<vw_myevents>();
        }
    }
}
